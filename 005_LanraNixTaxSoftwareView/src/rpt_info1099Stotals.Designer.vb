<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rpt_info1099Stotals
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim shapeLine1 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim shapeLine2 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim customStringConnectionParameters1 As DevExpress.DataAccess.ConnectionParameters.CustomStringConnectionParameters = New DevExpress.DataAccess.ConnectionParameters.CustomStringConnectionParameters()
        Dim customSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim ResourceFinder1 As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_info1099Stotals))
        Dim customSqlQuery2 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery3 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery4 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery5 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery6 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery7 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery8 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery9 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery10 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery11 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery12 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery13 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery14 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery15 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery16 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery17 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery18 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery19 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery20 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery21 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery22 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery23 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery24 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery25 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery26 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery27 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery28 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery29 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery30 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery31 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery32 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery33 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery34 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery35 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery36 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery37 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery38 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery39 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery40 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery41 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery42 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery43 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery44 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery45 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery46 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery47 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery48 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery49 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery50 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery51 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery52 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery53 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery54 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery55 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery56 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery57 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim customSqlQuery58 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Tablix1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.Details_table = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Rectangle1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.Textbox5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.FEDERALID = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.CountOfCOMPFEDID = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.RENTS = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ROYALTY = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line3 = New DevExpress.XtraReports.UI.XRShape()
        Me.PageHeaderBand1 = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.TxtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line2 = New DevExpress.XtraReports.UI.XRShape()
        Me.PageFooterBand1 = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.DataSetReports = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        CType(Me.Details_table, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.HeightF = 50.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.HeightF = 50.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'Tablix1
        '
        Me.Tablix1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Details_table})
        Me.Tablix1.HeightF = 250.0!
        Me.Tablix1.KeepTogether = True
        Me.Tablix1.MultiColumn.ColumnSpacing = 50.0!
        Me.Tablix1.Name = "Tablix1"
        Me.Tablix1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBandExceptFirstEntry
        '
        'Details_table
        '
        Me.Details_table.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 0.0!)
        Me.Details_table.Name = "Details_table"
        Me.Details_table.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.Details_table.SizeF = New System.Drawing.SizeF(714.9999!, 210.9497!)
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Rectangle1})
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Weight = 1.0R
        '
        'Rectangle1
        '
        Me.Rectangle1.BorderColor = System.Drawing.Color.Black
        Me.Rectangle1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Rectangle1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Rectangle1.BorderWidth = 1.0!
        Me.Rectangle1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Textbox5, Me.FEDERALID, Me.Textbox4, Me.Textbox8, Me.CountOfCOMPFEDID, Me.Textbox20, Me.RENTS, Me.Textbox21, Me.ROYALTY, Me.Line3})
        Me.Rectangle1.LocationFloat = New DevExpress.Utils.PointFloat(9.536743E-06!, 0.0!)
        Me.Rectangle1.Name = "Rectangle1"
        Me.Rectangle1.SizeF = New System.Drawing.SizeF(700.66!, 190.1445!)
        '
        'Textbox5
        '
        Me.Textbox5.BorderColor = System.Drawing.Color.Black
        Me.Textbox5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox5.BorderWidth = 1.0!
        Me.Textbox5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Trim([P_NAME] + ' ' + [P_NAME2])")})
        Me.Textbox5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Textbox5.KeepTogether = True
        Me.Textbox5.LocationFloat = New DevExpress.Utils.PointFloat(155.0!, 6.0!)
        Me.Textbox5.Multiline = True
        Me.Textbox5.Name = "Textbox5"
        Me.Textbox5.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox5.SizeF = New System.Drawing.SizeF(400.0!, 23.0!)
        Me.Textbox5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'FEDERALID
        '
        Me.FEDERALID.BorderColor = System.Drawing.Color.Black
        Me.FEDERALID.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.FEDERALID.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.FEDERALID.BorderWidth = 1.0!
        Me.FEDERALID.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[FEDERALID]")})
        Me.FEDERALID.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.FEDERALID.KeepTogether = True
        Me.FEDERALID.LocationFloat = New DevExpress.Utils.PointFloat(270.0!, 33.0!)
        Me.FEDERALID.Multiline = True
        Me.FEDERALID.Name = "FEDERALID"
        Me.FEDERALID.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.FEDERALID.SizeF = New System.Drawing.SizeF(150.0!, 25.0!)
        Me.FEDERALID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Textbox4
        '
        Me.Textbox4.BorderColor = System.Drawing.Color.Black
        Me.Textbox4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox4.BorderWidth = 1.0!
        Me.Textbox4.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Textbox4.KeepTogether = True
        Me.Textbox4.LocationFloat = New DevExpress.Utils.PointFloat(20.0!, 85.0!)
        Me.Textbox4.Multiline = True
        Me.Textbox4.Name = "Textbox4"
        Me.Textbox4.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox4.SizeF = New System.Drawing.SizeF(178.12!, 25.0!)
        Me.Textbox4.Text = "1099-S  (2024) "
        Me.Textbox4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox8
        '
        Me.Textbox8.BorderColor = System.Drawing.Color.Black
        Me.Textbox8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox8.BorderWidth = 1.0!
        Me.Textbox8.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.Textbox8.KeepTogether = True
        Me.Textbox8.LocationFloat = New DevExpress.Utils.PointFloat(33.78!, 113.0!)
        Me.Textbox8.Multiline = True
        Me.Textbox8.Name = "Textbox8"
        Me.Textbox8.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox8.SizeF = New System.Drawing.SizeF(110.42!, 25.0!)
        Me.Textbox8.Text = "Form(s) Filed:"
        Me.Textbox8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'CountOfCOMPFEDID
        '
        Me.CountOfCOMPFEDID.BorderColor = System.Drawing.Color.Black
        Me.CountOfCOMPFEDID.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.CountOfCOMPFEDID.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CountOfCOMPFEDID.BorderWidth = 1.0!
        Me.CountOfCOMPFEDID.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[FormCount]")})
        Me.CountOfCOMPFEDID.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.CountOfCOMPFEDID.KeepTogether = True
        Me.CountOfCOMPFEDID.LocationFloat = New DevExpress.Utils.PointFloat(146.0!, 113.0!)
        Me.CountOfCOMPFEDID.Multiline = True
        Me.CountOfCOMPFEDID.Name = "CountOfCOMPFEDID"
        Me.CountOfCOMPFEDID.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.CountOfCOMPFEDID.SizeF = New System.Drawing.SizeF(100.0!, 25.0!)
        Me.CountOfCOMPFEDID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.CountOfCOMPFEDID.TextFormatString = "{0:#,0;(#,0)}"
        '
        'Textbox20
        '
        Me.Textbox20.BorderColor = System.Drawing.Color.Black
        Me.Textbox20.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox20.BorderWidth = 1.0!
        Me.Textbox20.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox20.KeepTogether = True
        Me.Textbox20.LocationFloat = New DevExpress.Utils.PointFloat(280.0!, 113.0!)
        Me.Textbox20.Multiline = True
        Me.Textbox20.Name = "Textbox20"
        Me.Textbox20.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox20.SizeF = New System.Drawing.SizeF(250.0!, 17.0!)
        Me.Textbox20.StylePriority.UseTextAlignment = False
        Me.Textbox20.Text = "Box 2: Gross proceeds"
        Me.Textbox20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'RENTS
        '
        Me.RENTS.BorderColor = System.Drawing.Color.Black
        Me.RENTS.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.RENTS.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.RENTS.BorderWidth = 1.0!
        Me.RENTS.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([Proceeds] <> 0, [Proceeds], ''))")})
        Me.RENTS.KeepTogether = True
        Me.RENTS.LocationFloat = New DevExpress.Utils.PointFloat(532.74!, 113.0!)
        Me.RENTS.Multiline = True
        Me.RENTS.Name = "RENTS"
        Me.RENTS.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.RENTS.SizeF = New System.Drawing.SizeF(131.46!, 17.0!)
        Me.RENTS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.RENTS.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox21
        '
        Me.Textbox21.BorderColor = System.Drawing.Color.Black
        Me.Textbox21.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox21.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox21.BorderWidth = 1.0!
        Me.Textbox21.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox21.KeepTogether = True
        Me.Textbox21.LocationFloat = New DevExpress.Utils.PointFloat(280.0!, 133.0!)
        Me.Textbox21.Multiline = True
        Me.Textbox21.Name = "Textbox21"
        Me.Textbox21.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox21.SizeF = New System.Drawing.SizeF(250.0!, 17.0!)
        Me.Textbox21.StylePriority.UseTextAlignment = False
        Me.Textbox21.Text = "Box 6: Buyer's part of real estate tax"
        Me.Textbox21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'ROYALTY
        '
        Me.ROYALTY.BorderColor = System.Drawing.Color.Black
        Me.ROYALTY.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.ROYALTY.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.ROYALTY.BorderWidth = 1.0!
        Me.ROYALTY.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([RealEstate] <> 0, [RealEstate], ''))")})
        Me.ROYALTY.KeepTogether = True
        Me.ROYALTY.LocationFloat = New DevExpress.Utils.PointFloat(532.74!, 133.0!)
        Me.ROYALTY.Multiline = True
        Me.ROYALTY.Name = "ROYALTY"
        Me.ROYALTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.ROYALTY.SizeF = New System.Drawing.SizeF(131.46!, 17.0!)
        Me.ROYALTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.ROYALTY.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Line3
        '
        Me.Line3.Angle = 90
        Me.Line3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Line3.ForeColor = System.Drawing.Color.Black
        Me.Line3.LocationFloat = New DevExpress.Utils.PointFloat(20.0!, 170.0!)
        Me.Line3.Name = "Line3"
        Me.Line3.Shape = shapeLine1
        Me.Line3.SizeF = New System.Drawing.SizeF(645.0!, 2.0!)
        Me.Line3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeaderBand1
        '
        Me.PageHeaderBand1.BorderColor = System.Drawing.Color.Black
        Me.PageHeaderBand1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.PageHeaderBand1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PageHeaderBand1.BorderWidth = 1.0!
        Me.PageHeaderBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.TxtTitle, Me.txtDate, Me.Line2})
        Me.PageHeaderBand1.HeightF = 45.0!
        Me.PageHeaderBand1.Name = "PageHeaderBand1"
        Me.PageHeaderBand1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TxtTitle
        '
        Me.TxtTitle.BorderColor = System.Drawing.Color.Black
        Me.TxtTitle.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.TxtTitle.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.TxtTitle.BorderWidth = 1.0!
        Me.TxtTitle.CanShrink = True
        Me.TxtTitle.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold)
        Me.TxtTitle.KeepTogether = True
        Me.TxtTitle.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 7.0!)
        Me.TxtTitle.Multiline = True
        Me.TxtTitle.Name = "TxtTitle"
        Me.TxtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.TxtTitle.SizeF = New System.Drawing.SizeF(266.67!, 32.0!)
        Me.TxtTitle.Text = "Totals Report"
        Me.TxtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'txtDate
        '
        Me.txtDate.BorderColor = System.Drawing.Color.Black
        Me.txtDate.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.txtDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.txtDate.BorderWidth = 1.0!
        Me.txtDate.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Today()")})
        Me.txtDate.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.txtDate.KeepTogether = True
        Me.txtDate.LocationFloat = New DevExpress.Utils.PointFloat(600.0!, 10.0!)
        Me.txtDate.Multiline = True
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.txtDate.SizeF = New System.Drawing.SizeF(106.25!, 22.0!)
        Me.txtDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.txtDate.TextFormatString = "{0:MM/dd/yyyy}"
        '
        'Line2
        '
        Me.Line2.Angle = 90
        Me.Line2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Line2.ForeColor = System.Drawing.Color.Black
        Me.Line2.LineWidth = 2
        Me.Line2.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 40.0!)
        Me.Line2.Name = "Line2"
        Me.Line2.Shape = shapeLine2
        Me.Line2.SizeF = New System.Drawing.SizeF(705.0!, 2.0!)
        Me.Line2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageFooterBand1
        '
        Me.PageFooterBand1.BorderColor = System.Drawing.Color.Black
        Me.PageFooterBand1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.PageFooterBand1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PageFooterBand1.BorderWidth = 1.0!
        Me.PageFooterBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1})
        Me.PageFooterBand1.HeightF = 50.0!
        Me.PageFooterBand1.Name = "PageFooterBand1"
        Me.PageFooterBand1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DataSetReports
        '
        Me.DataSetReports.ConnectionName = "Connection"
        customStringConnectionParameters1.ConnectionString = "data source=C:\GIT\REPOS\taxsoftware2023\Main\TaxSoftware-2023\LanraNix.TaxSoftw" &
    "are.View\Database\DataFile\TaxSoftware_2023.db"
        Me.DataSetReports.ConnectionParameters = customStringConnectionParameters1
        Me.DataSetReports.Name = "DataSetReports"
        customSqlQuery1.Name = "vwExcelErrors"
        customSqlQuery1.Sql = ResourceFinder1.GetString("CustomSqlQuery1.Sql")
        customSqlQuery2.Name = "vwFilers"
        customSqlQuery2.Sql = "SELECT [Id], [TaxId], [name1], [name2], [address1], [address2], [city], [state], [zip]" &
    ", [location], [Type], [Kind], [contactname], [Phone], [CompContactEmail], [Emplo" &
    "yerFaxNum] FROM [vwFilers]"
        customSqlQuery3.Name = "vwRecipients"
        customSqlQuery3.Sql = ResourceFinder1.GetString("CustomSqlQuery3.Sql")
        customSqlQuery4.Name = "viewForm1099miscPerRecipientPerFiler"
        customSqlQuery4.Sql = ResourceFinder1.GetString("CustomSqlQuery4.Sql")
        customSqlQuery5.Name = "IrsForm1099miscTotals"
        customSqlQuery5.Sql = ResourceFinder1.GetString("CustomSqlQuery5.Sql")
        customSqlQuery6.Name = "viewFormW2PerRecipientPerFiler"
        customSqlQuery6.Sql = ResourceFinder1.GetString("CustomSqlQuery6.Sql")
        customSqlQuery7.Name = "IrsFormW2Totals"
        customSqlQuery7.Sql = ResourceFinder1.GetString("CustomSqlQuery7.Sql")
        customSqlQuery8.Name = "viewForm1098tPerRecipientPerFiler"
        customSqlQuery8.Sql = ResourceFinder1.GetString("CustomSqlQuery8.Sql")
        customSqlQuery9.Name = "viewForm1098PerRecipientPerFiler"
        customSqlQuery9.Sql = ResourceFinder1.GetString("CustomSqlQuery9.Sql")
        customSqlQuery10.Name = "IrsForm1098Totals"
        customSqlQuery10.Sql = ResourceFinder1.GetString("CustomSqlQuery10.Sql")
        customSqlQuery11.Name = "IrsForm1098tTotals"
        customSqlQuery11.Sql = ResourceFinder1.GetString("CustomSqlQuery11.Sql")
        customSqlQuery12.Name = "viewForm1099bPerRecipientPerFiler"
        customSqlQuery12.Sql = ResourceFinder1.GetString("CustomSqlQuery12.Sql")
        customSqlQuery13.Name = "IrsForm1099bTotals"
        customSqlQuery13.Sql = ResourceFinder1.GetString("CustomSqlQuery13.Sql")
        customSqlQuery14.Name = "viewForm1099cPerRecipientPerFiler"
        customSqlQuery14.Sql = "SELECT * FROM viewForm1099cPerRecipientPerFiler"
        customSqlQuery15.Name = "IrsForm1099cTotals"
        customSqlQuery15.Sql = "SELECT * FROM IrsForm1099cTotals"
        customSqlQuery16.Name = "viewForm1099divPerRecipientPerFiler"
        customSqlQuery16.Sql = ResourceFinder1.GetString("CustomSqlQuery16.Sql")
        customSqlQuery17.Name = "IrsForm1099DivTotals"
        customSqlQuery17.Sql = ResourceFinder1.GetString("CustomSqlQuery17.Sql")
        customSqlQuery18.Name = "viewForm1099intPerRecipientPerFiler"
        customSqlQuery18.Sql = ResourceFinder1.GetString("CustomSqlQuery18.Sql")
        customSqlQuery19.Name = "IrsForm1099IntTotals"
        customSqlQuery19.Sql = ResourceFinder1.GetString("CustomSqlQuery19.Sql")
        customSqlQuery20.Name = "viewForm1099sPerRecipientPerFiler"
        customSqlQuery20.Sql = ResourceFinder1.GetString("CustomSqlQuery20.Sql")
        customSqlQuery21.Name = "IrsForm1099sTotals"
        customSqlQuery21.Sql = ResourceFinder1.GetString("CustomSqlQuery21.Sql")
        customSqlQuery22.Name = "viewForm1099rPerRecipientPerFiler"
        customSqlQuery22.Sql = ResourceFinder1.GetString("CustomSqlQuery22.Sql")
        customSqlQuery23.Name = "IrsForm1099rTotals"
        customSqlQuery23.Sql = ResourceFinder1.GetString("CustomSqlQuery23.Sql")
        customSqlQuery24.Name = "viewForm1098ePerRecipientPerFiler"
        customSqlQuery24.Sql = ResourceFinder1.GetString("CustomSqlQuery24.Sql")
        customSqlQuery25.Name = "IrsForm1098eTotals"
        customSqlQuery25.Sql = ResourceFinder1.GetString("CustomSqlQuery25.Sql")
        customSqlQuery26.Name = "viewForm1099CapPerRecipientPerFiler"
        customSqlQuery26.Sql = ResourceFinder1.GetString("CustomSqlQuery26.Sql")
        customSqlQuery27.Name = "IrsForm1099CapTotals"
        customSqlQuery27.Sql = ResourceFinder1.GetString("CustomSqlQuery27.Sql")
        customSqlQuery28.Name = "viewForm1099gPerRecipientPerFiler"
        customSqlQuery28.Sql = ResourceFinder1.GetString("CustomSqlQuery28.Sql")
        customSqlQuery29.Name = "IrsForm1099gTotals"
        customSqlQuery29.Sql = ResourceFinder1.GetString("CustomSqlQuery29.Sql")
        customSqlQuery30.Name = "viewForm1099aPerRecipientPerFiler"
        customSqlQuery30.Sql = ResourceFinder1.GetString("CustomSqlQuery30.Sql")
        customSqlQuery31.Name = "IrsForm1099aTotals"
        customSqlQuery31.Sql = ResourceFinder1.GetString("CustomSqlQuery31.Sql")
        customSqlQuery32.Name = "viewForm1099LtcPerRecipientPerFiler"
        customSqlQuery32.Sql = ResourceFinder1.GetString("CustomSqlQuery32.Sql")
        customSqlQuery33.Name = "IrsForm1099LtcTotals"
        customSqlQuery33.Sql = ResourceFinder1.GetString("CustomSqlQuery33.Sql")
        customSqlQuery34.Name = "viewForm1099OidPerRecipientPerFiler"
        customSqlQuery34.Sql = ResourceFinder1.GetString("CustomSqlQuery34.Sql")
        customSqlQuery35.Name = "IrsForm1099OidTotals"
        customSqlQuery35.Sql = ResourceFinder1.GetString("CustomSqlQuery35.Sql")
        customSqlQuery36.Name = "viewForm1099PatrPerRecipientPerFiler"
        customSqlQuery36.Sql = ResourceFinder1.GetString("CustomSqlQuery36.Sql")
        customSqlQuery37.Name = "IrsForm1099PatrTotals"
        customSqlQuery37.Sql = ResourceFinder1.GetString("CustomSqlQuery37.Sql")
        customSqlQuery38.Name = "viewForm1099QPerRecipientPerFiler"
        customSqlQuery38.Sql = ResourceFinder1.GetString("CustomSqlQuery38.Sql")
        customSqlQuery39.Name = "IrsForm1099QTotals"
        customSqlQuery39.Sql = ResourceFinder1.GetString("CustomSqlQuery39.Sql")
        customSqlQuery40.Name = "viewForm1099SaPerRecipientPerFiler"
        customSqlQuery40.Sql = ResourceFinder1.GetString("CustomSqlQuery40.Sql")
        customSqlQuery41.Name = "IrsForm1099SaTotals"
        customSqlQuery41.Sql = ResourceFinder1.GetString("CustomSqlQuery41.Sql")
        customSqlQuery42.Name = "viewForm3921PerRecipientPerFiler"
        customSqlQuery42.Sql = ResourceFinder1.GetString("CustomSqlQuery42.Sql")
        customSqlQuery43.Name = "IrsForm3921Totals"
        customSqlQuery43.Sql = ResourceFinder1.GetString("CustomSqlQuery43.Sql")
        customSqlQuery44.Name = "viewForm3922PerRecipientPerFiler"
        customSqlQuery44.Sql = ResourceFinder1.GetString("CustomSqlQuery44.Sql")
        customSqlQuery45.Name = "IrsForm3922Totals"
        customSqlQuery45.Sql = ResourceFinder1.GetString("CustomSqlQuery45.Sql")
        customSqlQuery46.Name = "viewFormW2gPerRecipientPerFiler"
        customSqlQuery46.Sql = ResourceFinder1.GetString("CustomSqlQuery46.Sql")
        customSqlQuery47.Name = "IrsFormW2gTotals"
        customSqlQuery47.Sql = ResourceFinder1.GetString("CustomSqlQuery47.Sql")
        customSqlQuery48.Name = "viewForm5498PerRecipientPerFiler"
        customSqlQuery48.Sql = ResourceFinder1.GetString("CustomSqlQuery48.Sql")
        customSqlQuery49.Name = "IrsForm5498Totals"
        customSqlQuery49.Sql = ResourceFinder1.GetString("CustomSqlQuery49.Sql")
        customSqlQuery50.Name = "viewForm5498EsaPerRecipientPerFiler"
        customSqlQuery50.Sql = ResourceFinder1.GetString("CustomSqlQuery50.Sql")
        customSqlQuery51.Name = "IrsForm5498EsaTotals"
        customSqlQuery51.Sql = ResourceFinder1.GetString("CustomSqlQuery51.Sql")
        customSqlQuery52.Name = "viewForm5498SaPerRecipientPerFiler"
        customSqlQuery52.Sql = ResourceFinder1.GetString("CustomSqlQuery52.Sql")
        customSqlQuery53.Name = "IrsForm5498SaTotals"
        customSqlQuery53.Sql = ResourceFinder1.GetString("CustomSqlQuery53.Sql")
        customSqlQuery54.Name = "TempExported"
        customSqlQuery54.Sql = "SELECT        PId, Id, PFIN, PName, RFIN, RName1, RName2" & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            TempExportPayer"
        customSqlQuery55.Name = "viewForm1095BPerRecipientPerFiler"
        customSqlQuery55.Sql = ResourceFinder1.GetString("CustomSqlQuery55.Sql")
        customSqlQuery56.Name = "IrsForm1099NecTotals"
        customSqlQuery56.Sql = ResourceFinder1.GetString("CustomSqlQuery56.Sql")
        customSqlQuery57.Name = "viewForm1099NecRecipientPerFiler"
        customSqlQuery57.Sql = ResourceFinder1.GetString("CustomSqlQuery57.Sql")
        customSqlQuery58.Name = "viewForm1095CPerRecipientPerFiler"
        customSqlQuery58.Sql = ResourceFinder1.GetString("CustomSqlQuery58.Sql")
        Me.DataSetReports.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {customSqlQuery1, customSqlQuery2, customSqlQuery3, customSqlQuery4, customSqlQuery5, customSqlQuery6, customSqlQuery7, customSqlQuery8, customSqlQuery9, customSqlQuery10, customSqlQuery11, customSqlQuery12, customSqlQuery13, customSqlQuery14, customSqlQuery15, customSqlQuery16, customSqlQuery17, customSqlQuery18, customSqlQuery19, customSqlQuery20, customSqlQuery21, customSqlQuery22, customSqlQuery23, customSqlQuery24, customSqlQuery25, customSqlQuery26, customSqlQuery27, customSqlQuery28, customSqlQuery29, customSqlQuery30, customSqlQuery31, customSqlQuery32, customSqlQuery33, customSqlQuery34, customSqlQuery35, customSqlQuery36, customSqlQuery37, customSqlQuery38, customSqlQuery39, customSqlQuery40, customSqlQuery41, customSqlQuery42, customSqlQuery43, customSqlQuery44, customSqlQuery45, customSqlQuery46, customSqlQuery47, customSqlQuery48, customSqlQuery49, customSqlQuery50, customSqlQuery51, customSqlQuery52, customSqlQuery53, customSqlQuery54, customSqlQuery55, customSqlQuery56, customSqlQuery57, customSqlQuery58})
        Me.DataSetReports.ResultSchemaSerializable = ResourceFinder1.GetString("DataSetReports.ResultSchemaSerializable")
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(630.0!, 14.5!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrPageInfo1.TextFormatString = "Page {0} of {1}"
        '
        'rpt_info1099Stotals
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMarginBand1, Me.BottomMarginBand1, Me.Tablix1, Me.PageHeaderBand1, Me.PageFooterBand1})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.DataSetReports})
        Me.DisplayName = "info99stotals"
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.Version = "21.2"
        CType(Me.Details_table, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Private WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Private WithEvents Tablix1 As DevExpress.XtraReports.UI.DetailBand
    Private WithEvents Details_table As DevExpress.XtraReports.UI.XRTable
    Private WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents Rectangle1 As DevExpress.XtraReports.UI.XRPanel
    Private WithEvents Textbox5 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents FEDERALID As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox4 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox8 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents CountOfCOMPFEDID As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox20 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents RENTS As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox21 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents ROYALTY As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line3 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents PageHeaderBand1 As DevExpress.XtraReports.UI.PageHeaderBand
    Private WithEvents TxtTitle As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtDate As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line2 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents PageFooterBand1 As DevExpress.XtraReports.UI.PageFooterBand
    Private WithEvents DataSetReports As DevExpress.DataAccess.Sql.SqlDataSource
    Private WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
End Class
