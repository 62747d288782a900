<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rpt_infoW2gtotals
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Dim ShapeLine5 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine1 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim CustomSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_infoW2gtotals))
        Dim CustomSqlQuery3 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery4 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery5 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery6 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery7 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery8 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery9 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery10 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery11 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery12 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery13 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery14 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery15 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery16 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery17 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery18 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery19 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery20 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery21 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery22 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery23 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery24 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery25 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery26 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery27 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery28 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery29 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery30 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery31 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery32 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery33 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery34 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery35 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery36 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery37 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery38 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery39 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery40 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery41 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery42 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery43 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery44 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery45 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery46 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery47 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery48 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery49 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery50 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery51 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery52 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery53 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery54 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery55 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery56 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery57 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery58 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim CustomSqlQuery59 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Tablix1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.PageHeaderBand1 = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.PageFooterBand1 = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.Details_table = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Rectangle1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.Textbox5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.FEDERALID = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Box1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.CountOfCOMPFEDID = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Box4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Box7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Box14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Box15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Box16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Box17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line4 = New DevExpress.XtraReports.UI.XRShape()
        Me.TxtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line2 = New DevExpress.XtraReports.UI.XRShape()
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
        Me.Tablix1.HeightF = 275.0!
        Me.Tablix1.KeepTogether = True
        Me.Tablix1.MultiColumn.ColumnSpacing = 50.0!
        Me.Tablix1.Name = "Tablix1"
        Me.Tablix1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBandExceptFirstEntry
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
        'Details_table
        '
        Me.Details_table.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 5.000006!)
        Me.Details_table.Name = "Details_table"
        Me.Details_table.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.Details_table.SizeF = New System.Drawing.SizeF(705.0!, 260.0!)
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
        Me.Rectangle1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Textbox5, Me.FEDERALID, Me.Textbox4, Me.Textbox20, Me.Box1, Me.Textbox8, Me.CountOfCOMPFEDID, Me.Textbox21, Me.Box4, Me.Textbox22, Me.Box7, Me.Textbox23, Me.Box14, Me.Textbox24, Me.Box15, Me.Textbox25, Me.Box16, Me.Textbox26, Me.Box17, Me.Line4})
        Me.Rectangle1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 1.478195E-05!)
        Me.Rectangle1.Name = "Rectangle1"
        Me.Rectangle1.SizeF = New System.Drawing.SizeF(691.25!, 246.5201!)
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
        Me.Textbox5.LocationFloat = New DevExpress.Utils.PointFloat(155.0!, 5.0!)
        Me.Textbox5.Multiline = True
        Me.Textbox5.Name = "Textbox5"
        Me.Textbox5.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox5.SizeF = New System.Drawing.SizeF(400.0!, 25.0!)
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
        Me.FEDERALID.LocationFloat = New DevExpress.Utils.PointFloat(275.0!, 33.0!)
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
        Me.Textbox4.Text = "W-2G  (2024) "
        Me.Textbox4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox20
        '
        Me.Textbox20.BorderColor = System.Drawing.Color.Black
        Me.Textbox20.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox20.BorderWidth = 1.0!
        Me.Textbox20.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox20.KeepTogether = True
        Me.Textbox20.LocationFloat = New DevExpress.Utils.PointFloat(278.53!, 98.28!)
        Me.Textbox20.Multiline = True
        Me.Textbox20.Name = "Textbox20"
        Me.Textbox20.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox20.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox20.Text = "Box 1: Reportable winnings "
        Me.Textbox20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Box1
        '
        Me.Box1.BorderColor = System.Drawing.Color.Black
        Me.Box1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Box1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Box1.BorderWidth = 1.0!
        Me.Box1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([ReportWinnings] <> 0, [ReportWinnings], ''))")})
        Me.Box1.KeepTogether = True
        Me.Box1.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 98.28!)
        Me.Box1.Multiline = True
        Me.Box1.Name = "Box1"
        Me.Box1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Box1.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Box1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Box1.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox8
        '
        Me.Textbox8.BorderColor = System.Drawing.Color.Black
        Me.Textbox8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox8.BorderWidth = 1.0!
        Me.Textbox8.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.Textbox8.KeepTogether = True
        Me.Textbox8.LocationFloat = New DevExpress.Utils.PointFloat(33.78!, 111.0!)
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
        Me.CountOfCOMPFEDID.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CountOfCOMPFEDID]")})
        Me.CountOfCOMPFEDID.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.CountOfCOMPFEDID.KeepTogether = True
        Me.CountOfCOMPFEDID.LocationFloat = New DevExpress.Utils.PointFloat(145.0!, 111.0!)
        Me.CountOfCOMPFEDID.Multiline = True
        Me.CountOfCOMPFEDID.Name = "CountOfCOMPFEDID"
        Me.CountOfCOMPFEDID.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.CountOfCOMPFEDID.SizeF = New System.Drawing.SizeF(100.0!, 25.0!)
        Me.CountOfCOMPFEDID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.CountOfCOMPFEDID.TextFormatString = "{0:#,0;(#,0)}"
        '
        'Textbox21
        '
        Me.Textbox21.BorderColor = System.Drawing.Color.Black
        Me.Textbox21.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox21.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox21.BorderWidth = 1.0!
        Me.Textbox21.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox21.KeepTogether = True
        Me.Textbox21.LocationFloat = New DevExpress.Utils.PointFloat(278.53!, 116.0!)
        Me.Textbox21.Multiline = True
        Me.Textbox21.Name = "Textbox21"
        Me.Textbox21.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox21.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox21.Text = "Box 4: Federal income tax withheld "
        Me.Textbox21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Box4
        '
        Me.Box4.BorderColor = System.Drawing.Color.Black
        Me.Box4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Box4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Box4.BorderWidth = 1.0!
        Me.Box4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([FederalTax] <> 0, [FederalTax], ''))")})
        Me.Box4.KeepTogether = True
        Me.Box4.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 116.0!)
        Me.Box4.Multiline = True
        Me.Box4.Name = "Box4"
        Me.Box4.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Box4.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Box4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Box4.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox22
        '
        Me.Textbox22.BorderColor = System.Drawing.Color.Black
        Me.Textbox22.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox22.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox22.BorderWidth = 1.0!
        Me.Textbox22.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox22.KeepTogether = True
        Me.Textbox22.LocationFloat = New DevExpress.Utils.PointFloat(278.53!, 134.0!)
        Me.Textbox22.Multiline = True
        Me.Textbox22.Name = "Textbox22"
        Me.Textbox22.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox22.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox22.Text = "Box 7: Winnings from identical wagers"
        Me.Textbox22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Box7
        '
        Me.Box7.BorderColor = System.Drawing.Color.Black
        Me.Box7.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Box7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Box7.BorderWidth = 1.0!
        Me.Box7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([WagerWinnings] <> 0, [WagerWinnings], ''))")})
        Me.Box7.KeepTogether = True
        Me.Box7.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 134.0!)
        Me.Box7.Multiline = True
        Me.Box7.Name = "Box7"
        Me.Box7.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Box7.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Box7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Box7.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox23
        '
        Me.Textbox23.BorderColor = System.Drawing.Color.Black
        Me.Textbox23.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox23.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox23.BorderWidth = 1.0!
        Me.Textbox23.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox23.KeepTogether = True
        Me.Textbox23.LocationFloat = New DevExpress.Utils.PointFloat(278.53!, 152.0!)
        Me.Textbox23.Multiline = True
        Me.Textbox23.Name = "Textbox23"
        Me.Textbox23.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox23.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox23.Text = "Box 14: State winnings "
        Me.Textbox23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Box14
        '
        Me.Box14.BorderColor = System.Drawing.Color.Black
        Me.Box14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Box14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Box14.BorderWidth = 1.0!
        Me.Box14.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([StateWinnings] <> 0, [StateWinnings], ''))")})
        Me.Box14.KeepTogether = True
        Me.Box14.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 152.0!)
        Me.Box14.Multiline = True
        Me.Box14.Name = "Box14"
        Me.Box14.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Box14.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Box14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Box14.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox24
        '
        Me.Textbox24.BorderColor = System.Drawing.Color.Black
        Me.Textbox24.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox24.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox24.BorderWidth = 1.0!
        Me.Textbox24.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox24.KeepTogether = True
        Me.Textbox24.LocationFloat = New DevExpress.Utils.PointFloat(278.53!, 170.0!)
        Me.Textbox24.Multiline = True
        Me.Textbox24.Name = "Textbox24"
        Me.Textbox24.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox24.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox24.Text = "Box 15: State income tax withheld "
        Me.Textbox24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Box15
        '
        Me.Box15.BorderColor = System.Drawing.Color.Black
        Me.Box15.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Box15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Box15.BorderWidth = 1.0!
        Me.Box15.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([StateTaxWithheld] <> 0, [StateTaxWithheld], ''))")})
        Me.Box15.KeepTogether = True
        Me.Box15.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 170.0!)
        Me.Box15.Multiline = True
        Me.Box15.Name = "Box15"
        Me.Box15.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Box15.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Box15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Box15.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox25
        '
        Me.Textbox25.BorderColor = System.Drawing.Color.Black
        Me.Textbox25.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox25.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox25.BorderWidth = 1.0!
        Me.Textbox25.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox25.KeepTogether = True
        Me.Textbox25.LocationFloat = New DevExpress.Utils.PointFloat(278.53!, 188.0!)
        Me.Textbox25.Multiline = True
        Me.Textbox25.Name = "Textbox25"
        Me.Textbox25.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox25.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox25.Text = "Box 16: Local winnings "
        Me.Textbox25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Box16
        '
        Me.Box16.BorderColor = System.Drawing.Color.Black
        Me.Box16.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Box16.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Box16.BorderWidth = 1.0!
        Me.Box16.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([LocalWinnings] <> 0, [LocalWinnings], ''))")})
        Me.Box16.KeepTogether = True
        Me.Box16.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 188.0!)
        Me.Box16.Multiline = True
        Me.Box16.Name = "Box16"
        Me.Box16.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Box16.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Box16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Box16.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox26
        '
        Me.Textbox26.BorderColor = System.Drawing.Color.Black
        Me.Textbox26.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox26.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox26.BorderWidth = 1.0!
        Me.Textbox26.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox26.KeepTogether = True
        Me.Textbox26.LocationFloat = New DevExpress.Utils.PointFloat(278.53!, 205.75!)
        Me.Textbox26.Multiline = True
        Me.Textbox26.Name = "Textbox26"
        Me.Textbox26.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox26.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox26.Text = "Box 17: Local income tax withheld "
        Me.Textbox26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Box17
        '
        Me.Box17.BorderColor = System.Drawing.Color.Black
        Me.Box17.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Box17.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Box17.BorderWidth = 1.0!
        Me.Box17.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([LocalTaxWithheld] <> 0, [LocalTaxWithheld], ''))")})
        Me.Box17.KeepTogether = True
        Me.Box17.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 205.75!)
        Me.Box17.Multiline = True
        Me.Box17.Name = "Box17"
        Me.Box17.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Box17.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Box17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Box17.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Line4
        '
        Me.Line4.Angle = 90
        Me.Line4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line4.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Line4.ForeColor = System.Drawing.Color.Black
        Me.Line4.LocationFloat = New DevExpress.Utils.PointFloat(17.71!, 232.5!)
        Me.Line4.Name = "Line4"
        ShapeLine5.StartPoint = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Line4.Shape = ShapeLine5
        Me.Line4.SizeF = New System.Drawing.SizeF(667.29!, 2.0!)
        Me.Line4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        Me.Line2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Line2.ForeColor = System.Drawing.Color.Black
        Me.Line2.LineWidth = 2
        Me.Line2.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 40.0!)
        Me.Line2.Name = "Line2"
        ShapeLine1.StartPoint = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Line2.Shape = ShapeLine1
        Me.Line2.SizeF = New System.Drawing.SizeF(705.0!, 2.0!)
        Me.Line2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DataSetReports
        '
        Me.DataSetReports.ConnectionName = "TaxSoftware_2024"
        Me.DataSetReports.Name = "DataSetReports"
        CustomSqlQuery1.Name = "vwExcelErrors"
        CustomSqlQuery1.Sql = resources.GetString("CustomSqlQuery1.Sql")
        CustomSqlQuery3.Name = "vwFilers"
        CustomSqlQuery3.Sql = "SELECT [Id], [TaxId], [name1], [name2], [address1], [address2], [city], [state], " &
    "[zip], [location], [Type], [Kind], [contactname], [Phone], [CompContactEmail], [E" &
    "mployerFaxNum] FROM [vwFilers]"
        CustomSqlQuery4.Name = "vwRecipients"
        CustomSqlQuery4.Sql = resources.GetString("CustomSqlQuery3.Sql")
        CustomSqlQuery5.Name = "viewForm1099miscPerRecipientPerFiler"
        CustomSqlQuery5.Sql = resources.GetString("CustomSqlQuery4.Sql")
        CustomSqlQuery6.Name = "IrsForm1099miscTotals"
        CustomSqlQuery6.Sql = resources.GetString("CustomSqlQuery5.Sql")
        CustomSqlQuery7.Name = "viewFormW2PerRecipientPerFiler"
        CustomSqlQuery7.Sql = resources.GetString("CustomSqlQuery6.Sql")
        CustomSqlQuery8.Name = "IrsFormW2Totals"
        CustomSqlQuery8.Sql = resources.GetString("CustomSqlQuery7.Sql")
        CustomSqlQuery9.Name = "viewForm1098tPerRecipientPerFiler"
        CustomSqlQuery9.Sql = resources.GetString("CustomSqlQuery8.Sql")
        CustomSqlQuery10.Name = "viewForm1098PerRecipientPerFiler"
        CustomSqlQuery10.Sql = resources.GetString("CustomSqlQuery9.Sql")
        CustomSqlQuery11.Name = "IrsForm1098Totals"
        CustomSqlQuery11.Sql = resources.GetString("CustomSqlQuery10.Sql")
        CustomSqlQuery12.Name = "IrsForm1098tTotals"
        CustomSqlQuery12.Sql = resources.GetString("CustomSqlQuery11.Sql")
        CustomSqlQuery13.Name = "viewForm1099bPerRecipientPerFiler"
        CustomSqlQuery13.Sql = resources.GetString("CustomSqlQuery12.Sql")
        CustomSqlQuery14.Name = "IrsForm1099bTotals"
        CustomSqlQuery14.Sql = resources.GetString("CustomSqlQuery13.Sql")
        CustomSqlQuery15.Name = "viewForm1099cPerRecipientPerFiler"
        CustomSqlQuery15.Sql = "SELECT * FROM viewForm1099cPerRecipientPerFiler"
        CustomSqlQuery16.Name = "IrsForm1099cTotals"
        CustomSqlQuery16.Sql = "SELECT * FROM IrsForm1099cTotals"
        CustomSqlQuery17.Name = "viewForm1099divPerRecipientPerFiler"
        CustomSqlQuery17.Sql = resources.GetString("CustomSqlQuery16.Sql")
        CustomSqlQuery18.Name = "IrsForm1099DivTotals"
        CustomSqlQuery18.Sql = resources.GetString("CustomSqlQuery17.Sql")
        CustomSqlQuery19.Name = "viewForm1099intPerRecipientPerFiler"
        CustomSqlQuery19.Sql = resources.GetString("CustomSqlQuery18.Sql")
        CustomSqlQuery20.Name = "IrsForm1099IntTotals"
        CustomSqlQuery20.Sql = resources.GetString("CustomSqlQuery19.Sql")
        CustomSqlQuery21.Name = "viewForm1099sPerRecipientPerFiler"
        CustomSqlQuery21.Sql = resources.GetString("CustomSqlQuery20.Sql")
        CustomSqlQuery22.Name = "IrsForm1099sTotals"
        CustomSqlQuery22.Sql = resources.GetString("CustomSqlQuery21.Sql")
        CustomSqlQuery23.Name = "viewForm1099rPerRecipientPerFiler"
        CustomSqlQuery23.Sql = resources.GetString("CustomSqlQuery22.Sql")
        CustomSqlQuery24.Name = "IrsForm1099rTotals"
        CustomSqlQuery24.Sql = resources.GetString("CustomSqlQuery23.Sql")
        CustomSqlQuery25.Name = "viewForm1098ePerRecipientPerFiler"
        CustomSqlQuery25.Sql = resources.GetString("CustomSqlQuery24.Sql")
        CustomSqlQuery26.Name = "IrsForm1098eTotals"
        CustomSqlQuery26.Sql = resources.GetString("CustomSqlQuery25.Sql")
        CustomSqlQuery27.Name = "viewForm1099CapPerRecipientPerFiler"
        CustomSqlQuery27.Sql = resources.GetString("CustomSqlQuery26.Sql")
        CustomSqlQuery28.Name = "IrsForm1099CapTotals"
        CustomSqlQuery28.Sql = resources.GetString("CustomSqlQuery27.Sql")
        CustomSqlQuery29.Name = "viewForm1099gPerRecipientPerFiler"
        CustomSqlQuery29.Sql = resources.GetString("CustomSqlQuery28.Sql")
        CustomSqlQuery30.Name = "IrsForm1099gTotals"
        CustomSqlQuery30.Sql = resources.GetString("CustomSqlQuery29.Sql")
        CustomSqlQuery31.Name = "viewForm1099aPerRecipientPerFiler"
        CustomSqlQuery31.Sql = resources.GetString("CustomSqlQuery30.Sql")
        CustomSqlQuery32.Name = "IrsForm1099aTotals"
        CustomSqlQuery32.Sql = resources.GetString("CustomSqlQuery31.Sql")
        CustomSqlQuery33.Name = "viewForm1099LtcPerRecipientPerFiler"
        CustomSqlQuery33.Sql = resources.GetString("CustomSqlQuery32.Sql")
        CustomSqlQuery34.Name = "IrsForm1099LtcTotals"
        CustomSqlQuery34.Sql = resources.GetString("CustomSqlQuery33.Sql")
        CustomSqlQuery35.Name = "viewForm1099OidPerRecipientPerFiler"
        CustomSqlQuery35.Sql = resources.GetString("CustomSqlQuery34.Sql")
        CustomSqlQuery36.Name = "IrsForm1099OidTotals"
        CustomSqlQuery36.Sql = resources.GetString("CustomSqlQuery35.Sql")
        CustomSqlQuery37.Name = "viewForm1099PatrPerRecipientPerFiler"
        CustomSqlQuery37.Sql = resources.GetString("CustomSqlQuery36.Sql")
        CustomSqlQuery38.Name = "IrsForm1099PatrTotals"
        CustomSqlQuery38.Sql = resources.GetString("CustomSqlQuery37.Sql")
        CustomSqlQuery39.Name = "viewForm1099QPerRecipientPerFiler"
        CustomSqlQuery39.Sql = resources.GetString("CustomSqlQuery38.Sql")
        CustomSqlQuery40.Name = "IrsForm1099QTotals"
        CustomSqlQuery40.Sql = resources.GetString("CustomSqlQuery39.Sql")
        CustomSqlQuery41.Name = "viewForm1099SaPerRecipientPerFiler"
        CustomSqlQuery41.Sql = resources.GetString("CustomSqlQuery40.Sql")
        CustomSqlQuery42.Name = "IrsForm1099SaTotals"
        CustomSqlQuery42.Sql = resources.GetString("CustomSqlQuery41.Sql")
        CustomSqlQuery43.Name = "viewForm3921PerRecipientPerFiler"
        CustomSqlQuery43.Sql = resources.GetString("CustomSqlQuery42.Sql")
        CustomSqlQuery44.Name = "IrsForm3921Totals"
        CustomSqlQuery44.Sql = resources.GetString("CustomSqlQuery43.Sql")
        CustomSqlQuery45.Name = "viewForm3922PerRecipientPerFiler"
        CustomSqlQuery45.Sql = resources.GetString("CustomSqlQuery44.Sql")
        CustomSqlQuery46.Name = "IrsForm3922Totals"
        CustomSqlQuery46.Sql = resources.GetString("CustomSqlQuery45.Sql")
        CustomSqlQuery47.Name = "viewFormW2gPerRecipientPerFiler"
        CustomSqlQuery47.Sql = resources.GetString("CustomSqlQuery46.Sql")
        CustomSqlQuery48.Name = "IrsFormW2gTotals"
        CustomSqlQuery48.Sql = resources.GetString("CustomSqlQuery47.Sql")
        CustomSqlQuery49.Name = "viewForm5498PerRecipientPerFiler"
        CustomSqlQuery49.Sql = resources.GetString("CustomSqlQuery48.Sql")
        CustomSqlQuery50.Name = "IrsForm5498Totals"
        CustomSqlQuery50.Sql = resources.GetString("CustomSqlQuery49.Sql")
        CustomSqlQuery51.Name = "viewForm5498EsaPerRecipientPerFiler"
        CustomSqlQuery51.Sql = resources.GetString("CustomSqlQuery50.Sql")
        CustomSqlQuery52.Name = "IrsForm5498EsaTotals"
        CustomSqlQuery52.Sql = resources.GetString("CustomSqlQuery51.Sql")
        CustomSqlQuery53.Name = "viewForm5498SaPerRecipientPerFiler"
        CustomSqlQuery53.Sql = resources.GetString("CustomSqlQuery52.Sql")
        CustomSqlQuery54.Name = "IrsForm5498SaTotals"
        CustomSqlQuery54.Sql = resources.GetString("CustomSqlQuery53.Sql")
        CustomSqlQuery55.Name = "TempExported"
        CustomSqlQuery55.Sql = "SELECT        PId, Id, PFIN, PName, RFIN, RName1, RName2" & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            TempExportPayer"
        CustomSqlQuery56.Name = "viewForm1095BPerRecipientPerFiler"
        CustomSqlQuery56.Sql = resources.GetString("CustomSqlQuery55.Sql")
        CustomSqlQuery57.Name = "IrsForm1099NecTotals"
        CustomSqlQuery57.Sql = resources.GetString("CustomSqlQuery56.Sql")
        CustomSqlQuery58.Name = "viewForm1099NecRecipientPerFiler"
        CustomSqlQuery58.Sql = resources.GetString("CustomSqlQuery57.Sql")
        CustomSqlQuery59.Name = "viewForm1095CPerRecipientPerFiler"
        CustomSqlQuery59.Sql = resources.GetString("CustomSqlQuery58.Sql")
        Me.DataSetReports.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery1, CustomSqlQuery3, CustomSqlQuery4, CustomSqlQuery5, CustomSqlQuery6, CustomSqlQuery7, CustomSqlQuery8, CustomSqlQuery9, CustomSqlQuery10, CustomSqlQuery11, CustomSqlQuery12, CustomSqlQuery13, CustomSqlQuery14, CustomSqlQuery15, CustomSqlQuery16, CustomSqlQuery17, CustomSqlQuery18, CustomSqlQuery19, CustomSqlQuery20, CustomSqlQuery21, CustomSqlQuery22, CustomSqlQuery23, CustomSqlQuery24, CustomSqlQuery25, CustomSqlQuery26, CustomSqlQuery27, CustomSqlQuery28, CustomSqlQuery29, CustomSqlQuery30, CustomSqlQuery31, CustomSqlQuery32, CustomSqlQuery33, CustomSqlQuery34, CustomSqlQuery35, CustomSqlQuery36, CustomSqlQuery37, CustomSqlQuery38, CustomSqlQuery39, CustomSqlQuery40, CustomSqlQuery41, CustomSqlQuery42, CustomSqlQuery43, CustomSqlQuery44, CustomSqlQuery45, CustomSqlQuery46, CustomSqlQuery47, CustomSqlQuery48, CustomSqlQuery49, CustomSqlQuery50, CustomSqlQuery51, CustomSqlQuery52, CustomSqlQuery53, CustomSqlQuery54, CustomSqlQuery55, CustomSqlQuery56, CustomSqlQuery57, CustomSqlQuery58, CustomSqlQuery59})
        Me.DataSetReports.ResultSchemaSerializable = resources.GetString("DataSetReports.ResultSchemaSerializable")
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
        'rpt_infoW2gtotals
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMarginBand1, Me.BottomMarginBand1, Me.Tablix1, Me.PageHeaderBand1, Me.PageFooterBand1})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.DataSetReports})
        Me.DisplayName = "infoW2gtotals"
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
    Private WithEvents Textbox20 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Box1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox8 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents CountOfCOMPFEDID As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox21 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Box4 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox22 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Box7 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox23 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Box14 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox24 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Box15 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox25 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Box16 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox26 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Box17 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line4 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents PageHeaderBand1 As DevExpress.XtraReports.UI.PageHeaderBand
    Private WithEvents TxtTitle As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtDate As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line2 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents PageFooterBand1 As DevExpress.XtraReports.UI.PageFooterBand
    Private WithEvents DataSetReports As DevExpress.DataAccess.Sql.SqlDataSource
    Private WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
End Class
