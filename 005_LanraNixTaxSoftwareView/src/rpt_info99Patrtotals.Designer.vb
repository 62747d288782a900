<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rpt_info99Patrtotals
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ShapeLine1 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine2 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim CustomSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_info99Patrtotals))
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
        Me.txtOrdinary = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.CountOfCOMPFEDID = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtQualified = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTotalCapital = New DevExpress.XtraReports.UI.XRLabel()
        Me.txt = New DevExpress.XtraReports.UI.XRLabel()
        Me.txt1250 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txt2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.AmtNonqualified = New DevExpress.XtraReports.UI.XRLabel()
        Me.txt1202 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtNondividend = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.QualifiedPayments = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Adjustment = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtFederal = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtExpenses = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtCash = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line4 = New DevExpress.XtraReports.UI.XRShape()
        Me.TxtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line2 = New DevExpress.XtraReports.UI.XRShape()
        Me.DataSetReports = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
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
        Me.Tablix1.HeightF = 330.0!
        Me.Tablix1.KeepTogether = True
        Me.Tablix1.MultiColumn.ColumnSpacing = 50.0!
        Me.Tablix1.Name = "Tablix1"
        Me.Tablix1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBandExceptFirstEntry
        '
        'PageHeaderBand1
        '
        Me.PageHeaderBand1.BorderColor = System.Drawing.Color.Black
        Me.PageHeaderBand1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.PageHeaderBand1.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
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
        Me.PageFooterBand1.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.PageFooterBand1.BorderWidth = 1.0!
        Me.PageFooterBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1})
        Me.PageFooterBand1.HeightF = 50.0!
        Me.PageFooterBand1.Name = "PageFooterBand1"
        Me.PageFooterBand1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Details_table
        '
        Me.Details_table.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 0.0!)
        Me.Details_table.Name = "Details_table"
        Me.Details_table.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.Details_table.SizeF = New System.Drawing.SizeF(700.0!, 330.0!)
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
        Me.Rectangle1.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.Rectangle1.BorderWidth = 1.0!
        Me.Rectangle1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.Textbox5, Me.FEDERALID, Me.Textbox4, Me.Textbox20, Me.txtOrdinary, Me.Textbox8, Me.CountOfCOMPFEDID, Me.Textbox21, Me.txtQualified, Me.Textbox22, Me.txtTotalCapital, Me.txt, Me.txt1250, Me.txt2, Me.AmtNonqualified, Me.txt1202, Me.Textbox26, Me.txtNondividend, Me.Textbox32, Me.QualifiedPayments, Me.Textbox29, Me.Adjustment, Me.Textbox27, Me.txtFederal, Me.Textbox30, Me.txtExpenses, Me.Textbox31, Me.txtCash, Me.Line4})
        Me.Rectangle1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Rectangle1.Name = "Rectangle1"
        Me.Rectangle1.SizeF = New System.Drawing.SizeF(700.0!, 330.0!)
        '
        'Textbox5
        '
        Me.Textbox5.BorderColor = System.Drawing.Color.Black
        Me.Textbox5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox5.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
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
        Me.FEDERALID.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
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
        Me.Textbox4.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.Textbox4.BorderWidth = 1.0!
        Me.Textbox4.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Textbox4.KeepTogether = True
        Me.Textbox4.LocationFloat = New DevExpress.Utils.PointFloat(20.0!, 77.0!)
        Me.Textbox4.Multiline = True
        Me.Textbox4.Name = "Textbox4"
        Me.Textbox4.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox4.SizeF = New System.Drawing.SizeF(178.12!, 25.0!)
        Me.Textbox4.Text = "1099-PATR  (2024) "
        Me.Textbox4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox20
        '
        Me.Textbox20.BorderColor = System.Drawing.Color.Black
        Me.Textbox20.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox20.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.Textbox20.BorderWidth = 1.0!
        Me.Textbox20.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox20.KeepTogether = True
        Me.Textbox20.LocationFloat = New DevExpress.Utils.PointFloat(260.0!, 98.0!)
        Me.Textbox20.Multiline = True
        Me.Textbox20.Name = "Textbox20"
        Me.Textbox20.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox20.SizeF = New System.Drawing.SizeF(275.05!, 17.0!)
        Me.Textbox20.StylePriority.UseTextAlignment = False
        Me.Textbox20.Text = "Box 1: Patronage dividends "
        Me.Textbox20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'txtOrdinary
        '
        Me.txtOrdinary.BorderColor = System.Drawing.Color.Black
        Me.txtOrdinary.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.txtOrdinary.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.txtOrdinary.BorderWidth = 1.0!
        Me.txtOrdinary.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([Patronage] <> 0, [Patronage], ''))")})
        Me.txtOrdinary.KeepTogether = True
        Me.txtOrdinary.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 98.0!)
        Me.txtOrdinary.Multiline = True
        Me.txtOrdinary.Name = "txtOrdinary"
        Me.txtOrdinary.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.txtOrdinary.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.txtOrdinary.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.txtOrdinary.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox8
        '
        Me.Textbox8.BorderColor = System.Drawing.Color.Black
        Me.Textbox8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox8.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.Textbox8.BorderWidth = 1.0!
        Me.Textbox8.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.Textbox8.KeepTogether = True
        Me.Textbox8.LocationFloat = New DevExpress.Utils.PointFloat(38.0!, 103.0!)
        Me.Textbox8.Multiline = True
        Me.Textbox8.Name = "Textbox8"
        Me.Textbox8.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox8.SizeF = New System.Drawing.SizeF(111.0!, 25.0!)
        Me.Textbox8.Text = "Form(s) Filed:"
        Me.Textbox8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'CountOfCOMPFEDID
        '
        Me.CountOfCOMPFEDID.BorderColor = System.Drawing.Color.Black
        Me.CountOfCOMPFEDID.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.CountOfCOMPFEDID.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.CountOfCOMPFEDID.BorderWidth = 1.0!
        Me.CountOfCOMPFEDID.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CountOfCOMPFEDID]")})
        Me.CountOfCOMPFEDID.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.CountOfCOMPFEDID.KeepTogether = True
        Me.CountOfCOMPFEDID.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 103.0!)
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
        Me.Textbox21.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.Textbox21.BorderWidth = 1.0!
        Me.Textbox21.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox21.KeepTogether = True
        Me.Textbox21.LocationFloat = New DevExpress.Utils.PointFloat(260.0!, 115.5!)
        Me.Textbox21.Multiline = True
        Me.Textbox21.Name = "Textbox21"
        Me.Textbox21.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox21.SizeF = New System.Drawing.SizeF(275.05!, 17.0!)
        Me.Textbox21.StylePriority.UseTextAlignment = False
        Me.Textbox21.Text = "Box 2: Nonpatronage distributions "
        Me.Textbox21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'txtQualified
        '
        Me.txtQualified.BorderColor = System.Drawing.Color.Black
        Me.txtQualified.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.txtQualified.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.txtQualified.BorderWidth = 1.0!
        Me.txtQualified.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([NonPatronage] <> 0, [NonPatronage], ''))")})
        Me.txtQualified.KeepTogether = True
        Me.txtQualified.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 115.5!)
        Me.txtQualified.Multiline = True
        Me.txtQualified.Name = "txtQualified"
        Me.txtQualified.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.txtQualified.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.txtQualified.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.txtQualified.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox22
        '
        Me.Textbox22.BorderColor = System.Drawing.Color.Black
        Me.Textbox22.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox22.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.Textbox22.BorderWidth = 1.0!
        Me.Textbox22.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox22.KeepTogether = True
        Me.Textbox22.LocationFloat = New DevExpress.Utils.PointFloat(260.0!, 133.25!)
        Me.Textbox22.Multiline = True
        Me.Textbox22.Name = "Textbox22"
        Me.Textbox22.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox22.SizeF = New System.Drawing.SizeF(270.0!, 17.0!)
        Me.Textbox22.StylePriority.UseTextAlignment = False
        Me.Textbox22.Text = "Box 3: Per-unit retain allocations "
        Me.Textbox22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'txtTotalCapital
        '
        Me.txtTotalCapital.BorderColor = System.Drawing.Color.Black
        Me.txtTotalCapital.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.txtTotalCapital.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.txtTotalCapital.BorderWidth = 1.0!
        Me.txtTotalCapital.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([PerUnit] <> 0, [PerUnit], ''))")})
        Me.txtTotalCapital.KeepTogether = True
        Me.txtTotalCapital.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 133.25!)
        Me.txtTotalCapital.Multiline = True
        Me.txtTotalCapital.Name = "txtTotalCapital"
        Me.txtTotalCapital.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.txtTotalCapital.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.txtTotalCapital.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.txtTotalCapital.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'txt
        '
        Me.txt.BorderColor = System.Drawing.Color.Black
        Me.txt.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.txt.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.txt.BorderWidth = 1.0!
        Me.txt.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.txt.KeepTogether = True
        Me.txt.LocationFloat = New DevExpress.Utils.PointFloat(260.0!, 151.5!)
        Me.txt.Multiline = True
        Me.txt.Name = "txt"
        Me.txt.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.txt.SizeF = New System.Drawing.SizeF(275.05!, 17.0!)
        Me.txt.StylePriority.UseTextAlignment = False
        Me.txt.Text = "Box 4: Federal income tax withheld  "
        Me.txt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'txt1250
        '
        Me.txt1250.BorderColor = System.Drawing.Color.Black
        Me.txt1250.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.txt1250.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.txt1250.BorderWidth = 1.0!
        Me.txt1250.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([FederalTax] <> 0, [FederalTax], ''))")})
        Me.txt1250.KeepTogether = True
        Me.txt1250.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 151.5!)
        Me.txt1250.Multiline = True
        Me.txt1250.Name = "txt1250"
        Me.txt1250.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.txt1250.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.txt1250.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.txt1250.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'txt2
        '
        Me.txt2.BorderColor = System.Drawing.Color.Black
        Me.txt2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.txt2.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.txt2.BorderWidth = 1.0!
        Me.txt2.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.txt2.KeepTogether = True
        Me.txt2.LocationFloat = New DevExpress.Utils.PointFloat(260.0!, 169.5!)
        Me.txt2.Multiline = True
        Me.txt2.Name = "txt2"
        Me.txt2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.txt2.SizeF = New System.Drawing.SizeF(275.05!, 17.0!)
        Me.txt2.StylePriority.UseTextAlignment = False
        Me.txt2.Text = "Box 5: Redeemed nonqualified notices"
        Me.txt2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'AmtNonqualified
        '
        Me.AmtNonqualified.BorderColor = System.Drawing.Color.Black
        Me.AmtNonqualified.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.AmtNonqualified.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.AmtNonqualified.BorderWidth = 1.0!
        Me.AmtNonqualified.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([AmtNonqualified] <> 0, [AmtNonqualified], ''))")})
        Me.AmtNonqualified.KeepTogether = True
        Me.AmtNonqualified.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 169.5!)
        Me.AmtNonqualified.Multiline = True
        Me.AmtNonqualified.Name = "AmtNonqualified"
        Me.AmtNonqualified.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.AmtNonqualified.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.AmtNonqualified.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.AmtNonqualified.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'txt1202
        '
        Me.txt1202.BorderColor = System.Drawing.Color.Black
        Me.txt1202.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.txt1202.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.txt1202.BorderWidth = 1.0!
        Me.txt1202.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([Redemption] <> 0, [Redemption], ''))")})
        Me.txt1202.KeepTogether = True
        Me.txt1202.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 187.5!)
        Me.txt1202.Multiline = True
        Me.txt1202.Name = "txt1202"
        Me.txt1202.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.txt1202.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.txt1202.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.txt1202.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox26
        '
        Me.Textbox26.BorderColor = System.Drawing.Color.Black
        Me.Textbox26.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox26.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.Textbox26.BorderWidth = 1.0!
        Me.Textbox26.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox26.KeepTogether = True
        Me.Textbox26.LocationFloat = New DevExpress.Utils.PointFloat(260.0!, 205.25!)
        Me.Textbox26.Multiline = True
        Me.Textbox26.Name = "Textbox26"
        Me.Textbox26.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox26.SizeF = New System.Drawing.SizeF(275.05!, 17.0!)
        Me.Textbox26.StylePriority.UseTextAlignment = False
        Me.Textbox26.Text = "Box 7: Qualified payments (Section 199A(b)(7))"
        Me.Textbox26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'txtNondividend
        '
        Me.txtNondividend.BorderColor = System.Drawing.Color.Black
        Me.txtNondividend.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.txtNondividend.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.txtNondividend.BorderWidth = 1.0!
        Me.txtNondividend.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([Domestic] <> 0, [Domestic], ''))")})
        Me.txtNondividend.KeepTogether = True
        Me.txtNondividend.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 205.25!)
        Me.txtNondividend.Multiline = True
        Me.txtNondividend.Name = "txtNondividend"
        Me.txtNondividend.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.txtNondividend.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.txtNondividend.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.txtNondividend.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox32
        '
        Me.Textbox32.BorderColor = System.Drawing.Color.Black
        Me.Textbox32.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox32.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.Textbox32.BorderWidth = 1.0!
        Me.Textbox32.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox32.KeepTogether = True
        Me.Textbox32.LocationFloat = New DevExpress.Utils.PointFloat(260.0!, 223.0!)
        Me.Textbox32.Multiline = True
        Me.Textbox32.Name = "Textbox32"
        Me.Textbox32.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox32.SizeF = New System.Drawing.SizeF(275.05!, 17.0!)
        Me.Textbox32.StylePriority.UseTextAlignment = False
        Me.Textbox32.Text = "Box 8: Section 199A(a) qual. items"
        Me.Textbox32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'QualifiedPayments
        '
        Me.QualifiedPayments.BorderColor = System.Drawing.Color.Black
        Me.QualifiedPayments.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.QualifiedPayments.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.QualifiedPayments.BorderWidth = 1.0!
        Me.QualifiedPayments.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([QualifiedPayements] <> 0, [QualifiedPayements], ''))")})
        Me.QualifiedPayments.KeepTogether = True
        Me.QualifiedPayments.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 223.0!)
        Me.QualifiedPayments.Multiline = True
        Me.QualifiedPayments.Name = "QualifiedPayments"
        Me.QualifiedPayments.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.QualifiedPayments.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.QualifiedPayments.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.QualifiedPayments.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox29
        '
        Me.Textbox29.BorderColor = System.Drawing.Color.Black
        Me.Textbox29.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox29.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.Textbox29.BorderWidth = 1.0!
        Me.Textbox29.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox29.KeepTogether = True
        Me.Textbox29.LocationFloat = New DevExpress.Utils.PointFloat(260.0!, 241.0!)
        Me.Textbox29.Multiline = True
        Me.Textbox29.Name = "Textbox29"
        Me.Textbox29.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox29.SizeF = New System.Drawing.SizeF(275.05!, 17.0!)
        Me.Textbox29.StylePriority.UseTextAlignment = False
        Me.Textbox29.Text = "Box 9: Section 199A(a) SSTB items"
        Me.Textbox29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Adjustment
        '
        Me.Adjustment.BorderColor = System.Drawing.Color.Black
        Me.Adjustment.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Adjustment.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.Adjustment.BorderWidth = 1.0!
        Me.Adjustment.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([Adjustment] <> 0, [Adjustment], ''))")})
        Me.Adjustment.KeepTogether = True
        Me.Adjustment.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 241.0!)
        Me.Adjustment.Multiline = True
        Me.Adjustment.Name = "Adjustment"
        Me.Adjustment.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Adjustment.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Adjustment.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Adjustment.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox27
        '
        Me.Textbox27.BorderColor = System.Drawing.Color.Black
        Me.Textbox27.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox27.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.Textbox27.BorderWidth = 1.0!
        Me.Textbox27.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox27.KeepTogether = True
        Me.Textbox27.LocationFloat = New DevExpress.Utils.PointFloat(260.0!, 258.5!)
        Me.Textbox27.Multiline = True
        Me.Textbox27.Name = "Textbox27"
        Me.Textbox27.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox27.SizeF = New System.Drawing.SizeF(275.05!, 17.0!)
        Me.Textbox27.StylePriority.UseTextAlignment = False
        Me.Textbox27.Text = "Box 10: Investment credit "
        Me.Textbox27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'txtFederal
        '
        Me.txtFederal.BorderColor = System.Drawing.Color.Black
        Me.txtFederal.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.txtFederal.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.txtFederal.BorderWidth = 1.0!
        Me.txtFederal.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([Investment] <> 0, [Investment], ''))")})
        Me.txtFederal.KeepTogether = True
        Me.txtFederal.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 258.5!)
        Me.txtFederal.Multiline = True
        Me.txtFederal.Name = "txtFederal"
        Me.txtFederal.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.txtFederal.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.txtFederal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.txtFederal.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox30
        '
        Me.Textbox30.BorderColor = System.Drawing.Color.Black
        Me.Textbox30.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox30.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.Textbox30.BorderWidth = 1.0!
        Me.Textbox30.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox30.KeepTogether = True
        Me.Textbox30.LocationFloat = New DevExpress.Utils.PointFloat(260.0!, 276.5!)
        Me.Textbox30.Multiline = True
        Me.Textbox30.Name = "Textbox30"
        Me.Textbox30.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox30.SizeF = New System.Drawing.SizeF(275.05!, 17.0!)
        Me.Textbox30.StylePriority.UseTextAlignment = False
        Me.Textbox30.Text = "Box 11: Work opportunity credit "
        Me.Textbox30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'txtExpenses
        '
        Me.txtExpenses.BorderColor = System.Drawing.Color.Black
        Me.txtExpenses.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.txtExpenses.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.txtExpenses.BorderWidth = 1.0!
        Me.txtExpenses.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([WorkCredit] <> 0, [WorkCredit], ''))")})
        Me.txtExpenses.KeepTogether = True
        Me.txtExpenses.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 276.5!)
        Me.txtExpenses.Multiline = True
        Me.txtExpenses.Name = "txtExpenses"
        Me.txtExpenses.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.txtExpenses.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.txtExpenses.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.txtExpenses.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox31
        '
        Me.Textbox31.BorderColor = System.Drawing.Color.Black
        Me.Textbox31.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox31.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.Textbox31.BorderWidth = 1.0!
        Me.Textbox31.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox31.KeepTogether = True
        Me.Textbox31.LocationFloat = New DevExpress.Utils.PointFloat(260.0!, 294.5!)
        Me.Textbox31.Multiline = True
        Me.Textbox31.Name = "Textbox31"
        Me.Textbox31.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox31.SizeF = New System.Drawing.SizeF(275.05!, 17.0!)
        Me.Textbox31.StylePriority.UseTextAlignment = False
        Me.Textbox31.Text = "Box 12: Other credits and deductions "
        Me.Textbox31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'txtCash
        '
        Me.txtCash.BorderColor = System.Drawing.Color.Black
        Me.txtCash.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.txtCash.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.txtCash.BorderWidth = 1.0!
        Me.txtCash.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([OtherCredits] <> 0, [OtherCredits], ''))")})
        Me.txtCash.KeepTogether = True
        Me.txtCash.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 294.5!)
        Me.txtCash.Multiline = True
        Me.txtCash.Name = "txtCash"
        Me.txtCash.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.txtCash.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.txtCash.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.txtCash.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Line4
        '
        Me.Line4.Angle = 90
        Me.Line4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line4.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Line4.ForeColor = System.Drawing.Color.Black
        Me.Line4.LocationFloat = New DevExpress.Utils.PointFloat(17.5!, 325.0!)
        Me.Line4.Name = "Line4"
        Me.Line4.Shape = ShapeLine1
        Me.Line4.SizeF = New System.Drawing.SizeF(662.5!, 2.0!)
        Me.Line4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TxtTitle
        '
        Me.TxtTitle.BorderColor = System.Drawing.Color.Black
        Me.TxtTitle.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.TxtTitle.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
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
        Me.txtDate.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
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
        Me.Line2.Shape = ShapeLine2
        Me.Line2.SizeF = New System.Drawing.SizeF(705.0!, 2.0!)
        Me.Line2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DataSetReports
        '
        Me.DataSetReports.ConnectionName = "TaxSoftware_2024"
        Me.DataSetReports.Name = "DataSetReports"
        CustomSqlQuery1.Name = "vwExcelErrors"
        CustomSqlQuery1.Sql = resources.GetString("CustomSqlQuery1.Sql")
        CustomSqlQuery2.Name = "vwFilers"
        CustomSqlQuery2.Sql = "SELECT [Id], [TaxId], [name1], [name2], [address1], [address2], [city], [state], " &
    "[zip], [location], [Type], [Kind], [contactname], [Phone], [CompContactEmail], " &
    "[EmployerFaxNum] FROM [vwFilers]"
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
        'XrLabel1
        '
        Me.XrLabel1.BorderColor = System.Drawing.Color.Black
        Me.XrLabel1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel1.Borders = CType(DevExpress.XtraPrinting.BorderSide.None, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel1.BorderWidth = 1.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.XrLabel1.KeepTogether = True
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(260.0!, 187.5!)
        Me.XrLabel1.Multiline = True
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(275.05!, 17.0!)
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Box 6: Section 199A(g) deduction"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'rpt_info99Patrtotals
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMarginBand1, Me.BottomMarginBand1, Me.Tablix1, Me.PageHeaderBand1, Me.PageFooterBand1})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.DataSetReports})
        Me.DisplayName = "info99Patrtotals"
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
    Private WithEvents txtOrdinary As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox8 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents CountOfCOMPFEDID As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox21 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtQualified As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox22 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtTotalCapital As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txt As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txt1250 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txt2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents AmtNonqualified As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txt1202 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox26 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtNondividend As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox32 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents QualifiedPayments As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox29 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Adjustment As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox27 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtFederal As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox30 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtExpenses As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox31 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtCash As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line4 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents PageHeaderBand1 As DevExpress.XtraReports.UI.PageHeaderBand
    Private WithEvents TxtTitle As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtDate As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line2 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents PageFooterBand1 As DevExpress.XtraReports.UI.PageFooterBand
    Private WithEvents DataSetReports As DevExpress.DataAccess.Sql.SqlDataSource
    Private WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Private WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel

End Class
