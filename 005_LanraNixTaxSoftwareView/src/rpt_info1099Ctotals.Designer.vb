<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpt_info1099Ctotals
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Line1 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim Line2 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim CustomSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_info1099Ctotals))
        Dim CustomSqlQuery2 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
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
        Me.Textbox20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDebt = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.CountOfCOMPFEDID = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtInterest = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtMarket = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line3 = New DevExpress.XtraReports.UI.XRShape()
        Me.PageHeaderBand1 = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.TxtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line2 = New DevExpress.XtraReports.UI.XRShape()
        Me.PageFooterBand1 = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.DataSetReports = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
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
        Me.Tablix1.HeightF = 230.0!
        Me.Tablix1.KeepTogether = True
        Me.Tablix1.MultiColumn.ColumnSpacing = 50.0!
        Me.Tablix1.Name = "Tablix1"
        Me.Tablix1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBandExceptFirstEntry
        '
        'Details_table
        '
        Me.Details_table.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 5.0!)
        Me.Details_table.Name = "Details_table"
        Me.Details_table.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.Details_table.SizeF = New System.Drawing.SizeF(705.0!, 202.0!)
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.2666731872600225R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Rectangle1})
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Weight = 1.0054249547920433R
        '
        'Rectangle1
        '
        Me.Rectangle1.BorderColor = System.Drawing.Color.Black
        Me.Rectangle1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Rectangle1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Rectangle1.BorderWidth = 1.0!
        Me.Rectangle1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Textbox5, Me.FEDERALID, Me.Textbox4, Me.Textbox20, Me.txtDebt, Me.Textbox8, Me.CountOfCOMPFEDID, Me.Textbox21, Me.txtInterest, Me.Textbox22, Me.txtMarket, Me.Line3})
        Me.Rectangle1.LocationFloat = New DevExpress.Utils.PointFloat(7.999997!, 0.0!)
        Me.Rectangle1.Name = "Rectangle1"
        Me.Rectangle1.SizeF = New System.Drawing.SizeF(683.0!, 190.0!)
        '
        'Textbox5
        '
        Me.Textbox5.BorderColor = System.Drawing.Color.Black
        Me.Textbox5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox5.BorderWidth = 1.0!
        Me.Textbox5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[P_NAME] + ' ' + [P_NAME2]")})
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
        Me.Textbox4.CanShrink = True
        Me.Textbox4.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Textbox4.KeepTogether = True
        Me.Textbox4.LocationFloat = New DevExpress.Utils.PointFloat(35.0!, 89.66!)
        Me.Textbox4.Multiline = True
        Me.Textbox4.Name = "Textbox4"
        Me.Textbox4.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox4.SizeF = New System.Drawing.SizeF(178.12!, 23.0!)
        Me.Textbox4.Text = "1099-C  (2024) "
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
        Me.Textbox20.LocationFloat = New DevExpress.Utils.PointFloat(270.0!, 110.78!)
        Me.Textbox20.Multiline = True
        Me.Textbox20.Name = "Textbox20"
        Me.Textbox20.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox20.SizeF = New System.Drawing.SizeF(250.0!, 17.0!)
        Me.Textbox20.StylePriority.UseTextAlignment = False
        Me.Textbox20.Text = "Box 2: Amount of debt discharged "
        Me.Textbox20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'txtDebt
        '
        Me.txtDebt.BorderColor = System.Drawing.Color.Black
        Me.txtDebt.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.txtDebt.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.txtDebt.BorderWidth = 1.0!
        Me.txtDebt.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([Debt] <> 0, [Debt], ''))")})
        Me.txtDebt.KeepTogether = True
        Me.txtDebt.LocationFloat = New DevExpress.Utils.PointFloat(530.0!, 110.78!)
        Me.txtDebt.Multiline = True
        Me.txtDebt.Name = "txtDebt"
        Me.txtDebt.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.txtDebt.SizeF = New System.Drawing.SizeF(131.46!, 17.0!)
        Me.txtDebt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.txtDebt.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox8
        '
        Me.Textbox8.BorderColor = System.Drawing.Color.Black
        Me.Textbox8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox8.BorderWidth = 1.0!
        Me.Textbox8.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.Textbox8.KeepTogether = True
        Me.Textbox8.LocationFloat = New DevExpress.Utils.PointFloat(48.0!, 117.0!)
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
        Me.CountOfCOMPFEDID.LocationFloat = New DevExpress.Utils.PointFloat(160.0!, 117.0!)
        Me.CountOfCOMPFEDID.Multiline = True
        Me.CountOfCOMPFEDID.Name = "CountOfCOMPFEDID"
        Me.CountOfCOMPFEDID.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.CountOfCOMPFEDID.SizeF = New System.Drawing.SizeF(89.58!, 25.0!)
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
        Me.Textbox21.LocationFloat = New DevExpress.Utils.PointFloat(270.0!, 128.9!)
        Me.Textbox21.Multiline = True
        Me.Textbox21.Name = "Textbox21"
        Me.Textbox21.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox21.SizeF = New System.Drawing.SizeF(250.0!, 17.0!)
        Me.Textbox21.StylePriority.UseTextAlignment = False
        Me.Textbox21.Text = "Box 3: Interest if included in box 2"
        Me.Textbox21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'txtInterest
        '
        Me.txtInterest.BorderColor = System.Drawing.Color.Black
        Me.txtInterest.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.txtInterest.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.txtInterest.BorderWidth = 1.0!
        Me.txtInterest.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([Interest] <> 0, [Interest], ''))")})
        Me.txtInterest.KeepTogether = True
        Me.txtInterest.LocationFloat = New DevExpress.Utils.PointFloat(530.0!, 128.9!)
        Me.txtInterest.Multiline = True
        Me.txtInterest.Name = "txtInterest"
        Me.txtInterest.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.txtInterest.SizeF = New System.Drawing.SizeF(131.46!, 17.0!)
        Me.txtInterest.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.txtInterest.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox22
        '
        Me.Textbox22.BorderColor = System.Drawing.Color.Black
        Me.Textbox22.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox22.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox22.BorderWidth = 1.0!
        Me.Textbox22.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox22.KeepTogether = True
        Me.Textbox22.LocationFloat = New DevExpress.Utils.PointFloat(270.0!, 147.0!)
        Me.Textbox22.Multiline = True
        Me.Textbox22.Name = "Textbox22"
        Me.Textbox22.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox22.SizeF = New System.Drawing.SizeF(250.0!, 17.0!)
        Me.Textbox22.StylePriority.UseTextAlignment = False
        Me.Textbox22.Text = "Box 7: Fair market value of property"
        Me.Textbox22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'txtMarket
        '
        Me.txtMarket.BorderColor = System.Drawing.Color.Black
        Me.txtMarket.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.txtMarket.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.txtMarket.BorderWidth = 1.0!
        Me.txtMarket.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([FairMarket] <> 0, [FairMarket], ''))")})
        Me.txtMarket.KeepTogether = True
        Me.txtMarket.LocationFloat = New DevExpress.Utils.PointFloat(530.0!, 147.0!)
        Me.txtMarket.Multiline = True
        Me.txtMarket.Name = "txtMarket"
        Me.txtMarket.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.txtMarket.SizeF = New System.Drawing.SizeF(131.46!, 17.0!)
        Me.txtMarket.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.txtMarket.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Line3
        '
        Me.Line3.Angle = 90
        Me.Line3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line3.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Line3.ForeColor = System.Drawing.Color.Black
        Me.Line3.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 180.0!)
        Me.Line3.Name = "Line3"
        Me.Line3.Shape = Line1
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
        Me.TxtTitle.LocationFloat = New DevExpress.Utils.PointFloat(23.44!, 7.0!)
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
        Me.Line2.Shape = Line2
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
        'DataSetReports
        '
        Me.DataSetReports.ConnectionName = "TaxSoftware_2024"
        Me.DataSetReports.Name = "DataSetReports"
        CustomSqlQuery1.Name = "vwExcelErrors"
        CustomSqlQuery1.Sql = resources.GetString("CustomSqlQuery1.Sql")
        CustomSqlQuery2.Name = "vwFilers"
        CustomSqlQuery2.Sql = "SELECT [Id], [TaxId], [name1], [name2], [address1], [address2], [city], [state]," & " [zip], [location], [Type], [Kind], [contactname], [Phone], [CompContactEmail]," & " [EmployerFaxNum] FROM [vwFilers]"
        CustomSqlQuery3.Name = "vwRecipients"
        CustomSqlQuery3.Sql = resources.GetString("CustomSqlQuery3.Sql")
        CustomSqlQuery4.Name = "viewForm1099miscPerRecipientPerFiler"
        CustomSqlQuery4.Sql = resources.GetString("CustomSqlQuery4.Sql")
        CustomSqlQuery5.Name = "IrsForm1099miscTotals"
        CustomSqlQuery5.Sql = resources.GetString("CustomSqlQuery5.Sql")
        CustomSqlQuery6.Name = "viewFormW2PerRecipientPerFiler"
        CustomSqlQuery6.Sql = resources.GetString("CustomSqlQuery6.Sql")
        CustomSqlQuery7.Name = "IrsFormW2Totals"
        CustomSqlQuery7.Sql = resources.GetString("CustomSqlQuery7.Sql")
        CustomSqlQuery8.Name = "viewForm1098tPerRecipientPerFiler"
        CustomSqlQuery8.Sql = resources.GetString("CustomSqlQuery8.Sql")
        CustomSqlQuery9.Name = "viewForm1098PerRecipientPerFiler"
        CustomSqlQuery9.Sql = resources.GetString("CustomSqlQuery9.Sql")
        CustomSqlQuery10.Name = "IrsForm1098Totals"
        CustomSqlQuery10.Sql = resources.GetString("CustomSqlQuery10.Sql")
        CustomSqlQuery11.Name = "IrsForm1098tTotals"
        CustomSqlQuery11.Sql = resources.GetString("CustomSqlQuery11.Sql")
        CustomSqlQuery12.Name = "viewForm1099bPerRecipientPerFiler"
        CustomSqlQuery12.Sql = resources.GetString("CustomSqlQuery12.Sql")
        CustomSqlQuery13.Name = "IrsForm1099bTotals"
        CustomSqlQuery13.Sql = resources.GetString("CustomSqlQuery13.Sql")
        CustomSqlQuery14.Name = "viewForm1099cPerRecipientPerFiler"
        CustomSqlQuery14.Sql = "SELECT * FROM viewForm1099cPerRecipientPerFiler"
        CustomSqlQuery15.Name = "IrsForm1099cTotals"
        CustomSqlQuery15.Sql = "SELECT * FROM IrsForm1099cTotals"
        CustomSqlQuery16.Name = "viewForm1099divPerRecipientPerFiler"
        CustomSqlQuery16.Sql = resources.GetString("CustomSqlQuery16.Sql")
        CustomSqlQuery17.Name = "IrsForm1099DivTotals"
        CustomSqlQuery17.Sql = resources.GetString("CustomSqlQuery17.Sql")
        CustomSqlQuery18.Name = "viewForm1099intPerRecipientPerFiler"
        CustomSqlQuery18.Sql = resources.GetString("CustomSqlQuery18.Sql")
        CustomSqlQuery19.Name = "IrsForm1099IntTotals"
        CustomSqlQuery19.Sql = resources.GetString("CustomSqlQuery19.Sql")
        CustomSqlQuery20.Name = "viewForm1099sPerRecipientPerFiler"
        CustomSqlQuery20.Sql = resources.GetString("CustomSqlQuery20.Sql")
        CustomSqlQuery21.Name = "IrsForm1099sTotals"
        CustomSqlQuery21.Sql = resources.GetString("CustomSqlQuery21.Sql")
        CustomSqlQuery22.Name = "viewForm1099rPerRecipientPerFiler"
        CustomSqlQuery22.Sql = resources.GetString("CustomSqlQuery22.Sql")
        CustomSqlQuery23.Name = "IrsForm1099rTotals"
        CustomSqlQuery23.Sql = resources.GetString("CustomSqlQuery23.Sql")
        CustomSqlQuery24.Name = "viewForm1098ePerRecipientPerFiler"
        CustomSqlQuery24.Sql = resources.GetString("CustomSqlQuery24.Sql")
        CustomSqlQuery25.Name = "IrsForm1098eTotals"
        CustomSqlQuery25.Sql = resources.GetString("CustomSqlQuery25.Sql")
        CustomSqlQuery26.Name = "viewForm1099CapPerRecipientPerFiler"
        CustomSqlQuery26.Sql = resources.GetString("CustomSqlQuery26.Sql")
        CustomSqlQuery27.Name = "IrsForm1099CapTotals"
        CustomSqlQuery27.Sql = resources.GetString("CustomSqlQuery27.Sql")
        CustomSqlQuery28.Name = "viewForm1099gPerRecipientPerFiler"
        CustomSqlQuery28.Sql = resources.GetString("CustomSqlQuery28.Sql")
        CustomSqlQuery29.Name = "IrsForm1099gTotals"
        CustomSqlQuery29.Sql = resources.GetString("CustomSqlQuery29.Sql")
        CustomSqlQuery30.Name = "viewForm1099aPerRecipientPerFiler"
        CustomSqlQuery30.Sql = resources.GetString("CustomSqlQuery30.Sql")
        CustomSqlQuery31.Name = "IrsForm1099aTotals"
        CustomSqlQuery31.Sql = resources.GetString("CustomSqlQuery31.Sql")
        CustomSqlQuery32.Name = "viewForm1099LtcPerRecipientPerFiler"
        CustomSqlQuery32.Sql = resources.GetString("CustomSqlQuery32.Sql")
        CustomSqlQuery33.Name = "IrsForm1099LtcTotals"
        CustomSqlQuery33.Sql = resources.GetString("CustomSqlQuery33.Sql")
        CustomSqlQuery34.Name = "viewForm1099OidPerRecipientPerFiler"
        CustomSqlQuery34.Sql = resources.GetString("CustomSqlQuery34.Sql")
        CustomSqlQuery35.Name = "IrsForm1099OidTotals"
        CustomSqlQuery35.Sql = resources.GetString("CustomSqlQuery35.Sql")
        CustomSqlQuery36.Name = "viewForm1099PatrPerRecipientPerFiler"
        CustomSqlQuery36.Sql = resources.GetString("CustomSqlQuery36.Sql")
        CustomSqlQuery37.Name = "IrsForm1099PatrTotals"
        CustomSqlQuery37.Sql = resources.GetString("CustomSqlQuery37.Sql")
        CustomSqlQuery38.Name = "viewForm1099QPerRecipientPerFiler"
        CustomSqlQuery38.Sql = resources.GetString("CustomSqlQuery38.Sql")
        CustomSqlQuery39.Name = "IrsForm1099QTotals"
        CustomSqlQuery39.Sql = resources.GetString("CustomSqlQuery39.Sql")
        CustomSqlQuery40.Name = "viewForm1099SaPerRecipientPerFiler"
        CustomSqlQuery40.Sql = resources.GetString("CustomSqlQuery40.Sql")
        CustomSqlQuery41.Name = "IrsForm1099SaTotals"
        CustomSqlQuery41.Sql = resources.GetString("CustomSqlQuery41.Sql")
        CustomSqlQuery42.Name = "viewForm3921PerRecipientPerFiler"
        CustomSqlQuery42.Sql = resources.GetString("CustomSqlQuery42.Sql")
        CustomSqlQuery43.Name = "IrsForm3921Totals"
        CustomSqlQuery43.Sql = resources.GetString("CustomSqlQuery43.Sql")
        CustomSqlQuery44.Name = "viewForm3922PerRecipientPerFiler"
        CustomSqlQuery44.Sql = resources.GetString("CustomSqlQuery44.Sql")
        CustomSqlQuery45.Name = "IrsForm3922Totals"
        CustomSqlQuery45.Sql = resources.GetString("CustomSqlQuery45.Sql")
        CustomSqlQuery46.Name = "viewFormW2gPerRecipientPerFiler"
        CustomSqlQuery46.Sql = resources.GetString("CustomSqlQuery46.Sql")
        CustomSqlQuery47.Name = "IrsFormW2gTotals"
        CustomSqlQuery47.Sql = resources.GetString("CustomSqlQuery47.Sql")
        CustomSqlQuery48.Name = "viewForm5498PerRecipientPerFiler"
        CustomSqlQuery48.Sql = resources.GetString("CustomSqlQuery48.Sql")
        CustomSqlQuery49.Name = "IrsForm5498Totals"
        CustomSqlQuery49.Sql = resources.GetString("CustomSqlQuery49.Sql")
        CustomSqlQuery50.Name = "viewForm5498EsaPerRecipientPerFiler"
        CustomSqlQuery50.Sql = resources.GetString("CustomSqlQuery50.Sql")
        CustomSqlQuery51.Name = "IrsForm5498EsaTotals"
        CustomSqlQuery51.Sql = resources.GetString("CustomSqlQuery51.Sql")
        CustomSqlQuery52.Name = "viewForm5498SaPerRecipientPerFiler"
        CustomSqlQuery52.Sql = resources.GetString("CustomSqlQuery52.Sql")
        CustomSqlQuery53.Name = "IrsForm5498SaTotals"
        CustomSqlQuery53.Sql = resources.GetString("CustomSqlQuery53.Sql")
        CustomSqlQuery54.Name = "TempExported"
        CustomSqlQuery54.Sql = "SELECT        PId, Id, PFIN, PName, RFIN, RName1, RName2" & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            TempExportPayer"
        CustomSqlQuery55.Name = "viewForm1095BPerRecipientPerFiler"
        CustomSqlQuery55.Sql = resources.GetString("CustomSqlQuery55.Sql")
        CustomSqlQuery56.Name = "IrsForm1099NecTotals"
        CustomSqlQuery56.Sql = resources.GetString("CustomSqlQuery56.Sql")
        CustomSqlQuery57.Name = "viewForm1099NecRecipientPerFiler"
        CustomSqlQuery57.Sql = resources.GetString("CustomSqlQuery57.Sql")
        CustomSqlQuery58.Name = "viewForm1095CPerRecipientPerFiler"
        CustomSqlQuery58.Sql = resources.GetString("CustomSqlQuery58.Sql")
        Me.DataSetReports.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery1, CustomSqlQuery2, CustomSqlQuery3, CustomSqlQuery4, CustomSqlQuery5, CustomSqlQuery6, CustomSqlQuery7, CustomSqlQuery8, CustomSqlQuery9, CustomSqlQuery10, CustomSqlQuery11, CustomSqlQuery12, CustomSqlQuery13, CustomSqlQuery14, CustomSqlQuery15, CustomSqlQuery16, CustomSqlQuery17, CustomSqlQuery18, CustomSqlQuery19, CustomSqlQuery20, CustomSqlQuery21, CustomSqlQuery22, CustomSqlQuery23, CustomSqlQuery24, CustomSqlQuery25, CustomSqlQuery26, CustomSqlQuery27, CustomSqlQuery28, CustomSqlQuery29, CustomSqlQuery30, CustomSqlQuery31, CustomSqlQuery32, CustomSqlQuery33, CustomSqlQuery34, CustomSqlQuery35, CustomSqlQuery36, CustomSqlQuery37, CustomSqlQuery38, CustomSqlQuery39, CustomSqlQuery40, CustomSqlQuery41, CustomSqlQuery42, CustomSqlQuery43, CustomSqlQuery44, CustomSqlQuery45, CustomSqlQuery46, CustomSqlQuery47, CustomSqlQuery48, CustomSqlQuery49, CustomSqlQuery50, CustomSqlQuery51, CustomSqlQuery52, CustomSqlQuery53, CustomSqlQuery54, CustomSqlQuery55, CustomSqlQuery56, CustomSqlQuery57, CustomSqlQuery58})
        Me.DataSetReports.ResultSchemaSerializable = resources.GetString("DataSetReports.ResultSchemaSerializable")
        '
        'rpt_info1099Ctotals
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMarginBand1, Me.BottomMarginBand1, Me.Tablix1, Me.PageHeaderBand1, Me.PageFooterBand1})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.DataSetReports})
        Me.DisplayName = "info99ctotals"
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
    Private WithEvents txtDebt As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox8 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents CountOfCOMPFEDID As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox21 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtInterest As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox22 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtMarket As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line3 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents PageHeaderBand1 As DevExpress.XtraReports.UI.PageHeaderBand
    Private WithEvents TxtTitle As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtDate As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line2 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents PageFooterBand1 As DevExpress.XtraReports.UI.PageFooterBand
    Private WithEvents DataSetReports As DevExpress.DataAccess.Sql.SqlDataSource
    Private WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
End Class
