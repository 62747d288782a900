<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rpt_info1099INTtotals
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Dim ShapeLine4 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine2 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim CustomSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(rpt_info1099INTtotals))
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
        TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Tablix1 = New DevExpress.XtraReports.UI.DetailBand()
        Details_table = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Rectangle1 = New DevExpress.XtraReports.UI.XRPanel()
        Textbox5 = New DevExpress.XtraReports.UI.XRLabel()
        FEDERALID = New DevExpress.XtraReports.UI.XRLabel()
        Textbox4 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox20 = New DevExpress.XtraReports.UI.XRLabel()
        txtOrdinary = New DevExpress.XtraReports.UI.XRLabel()
        Textbox8 = New DevExpress.XtraReports.UI.XRLabel()
        CountOfCOMPFEDID = New DevExpress.XtraReports.UI.XRLabel()
        Textbox21 = New DevExpress.XtraReports.UI.XRLabel()
        txtQualified = New DevExpress.XtraReports.UI.XRLabel()
        Textbox22 = New DevExpress.XtraReports.UI.XRLabel()
        txtTotalCapital = New DevExpress.XtraReports.UI.XRLabel()
        txt = New DevExpress.XtraReports.UI.XRLabel()
        txt1250 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox24 = New DevExpress.XtraReports.UI.XRLabel()
        txt1202 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox25 = New DevExpress.XtraReports.UI.XRLabel()
        txtCollectibles = New DevExpress.XtraReports.UI.XRLabel()
        Textbox26 = New DevExpress.XtraReports.UI.XRLabel()
        txtNondividend = New DevExpress.XtraReports.UI.XRLabel()
        Textbox27 = New DevExpress.XtraReports.UI.XRLabel()
        txtFederal = New DevExpress.XtraReports.UI.XRLabel()
        Textbox30 = New DevExpress.XtraReports.UI.XRLabel()
        txtExpenses = New DevExpress.XtraReports.UI.XRLabel()
        Textbox29 = New DevExpress.XtraReports.UI.XRLabel()
        txtForeign = New DevExpress.XtraReports.UI.XRLabel()
        Textbox31 = New DevExpress.XtraReports.UI.XRLabel()
        txtCash = New DevExpress.XtraReports.UI.XRLabel()
        Textbox32 = New DevExpress.XtraReports.UI.XRLabel()
        txtNonCash = New DevExpress.XtraReports.UI.XRLabel()
        Textbox36 = New DevExpress.XtraReports.UI.XRLabel()
        txtStateTax1 = New DevExpress.XtraReports.UI.XRLabel()
        txtStateTax2 = New DevExpress.XtraReports.UI.XRLabel()
        Line4 = New DevExpress.XtraReports.UI.XRShape()
        PageHeaderBand1 = New DevExpress.XtraReports.UI.PageHeaderBand()
        TxtTitle = New DevExpress.XtraReports.UI.XRLabel()
        txtDate = New DevExpress.XtraReports.UI.XRLabel()
        Line2 = New DevExpress.XtraReports.UI.XRShape()
        PageFooterBand1 = New DevExpress.XtraReports.UI.PageFooterBand()
        XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        DataSetReports = New DevExpress.DataAccess.Sql.SqlDataSource(components)
        CType(Details_table, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, ComponentModel.ISupportInitialize).BeginInit()
        ' 
        ' TopMarginBand1
        ' 
        TopMarginBand1.HeightF = 50F
        TopMarginBand1.Name = "TopMarginBand1"
        ' 
        ' BottomMarginBand1
        ' 
        BottomMarginBand1.HeightF = 50F
        BottomMarginBand1.Name = "BottomMarginBand1"
        ' 
        ' Tablix1
        ' 
        Tablix1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Details_table})
        Tablix1.HeightF = 399.9209F
        Tablix1.KeepTogether = True
        Tablix1.MultiColumn.ColumnSpacing = 50F
        Tablix1.Name = "Tablix1"
        Tablix1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBandExceptFirstEntry
        ' 
        ' Details_table
        ' 
        Details_table.LocationFloat = New DevExpress.Utils.PointFloat(15F, 5F)
        Details_table.Name = "Details_table"
        Details_table.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {XrTableRow1})
        Details_table.SizeF = New SizeF(700.66F, 388.8849F)
        ' 
        ' XrTableRow1
        ' 
        XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell1})
        XrTableRow1.Name = "XrTableRow1"
        XrTableRow1.Weight = 1.0510401545344172R
        ' 
        ' XrTableCell1
        ' 
        XrTableCell1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Rectangle1})
        XrTableCell1.Name = "XrTableCell1"
        XrTableCell1.Weight = 1R
        ' 
        ' Rectangle1
        ' 
        Rectangle1.BorderColor = Color.Black
        Rectangle1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Rectangle1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Rectangle1.BorderWidth = 1F
        Rectangle1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Textbox5, FEDERALID, Textbox4, Textbox20, txtOrdinary, Textbox8, CountOfCOMPFEDID, Textbox21, txtQualified, Textbox22, txtTotalCapital, txt, txt1250, Textbox24, txt1202, Textbox25, txtCollectibles, Textbox26, txtNondividend, Textbox27, txtFederal, Textbox30, txtExpenses, Textbox29, txtForeign, Textbox31, txtCash, Textbox32, txtNonCash, Textbox36, txtStateTax1, txtStateTax2, Line4})
        Rectangle1.LocationFloat = New DevExpress.Utils.PointFloat(1.049042E-05F, 0F)
        Rectangle1.Name = "Rectangle1"
        Rectangle1.SizeF = New SizeF(691.25F, 378.8849F)
        ' 
        ' Textbox5
        ' 
        Textbox5.BorderColor = Color.Black
        Textbox5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox5.BorderWidth = 1F
        Textbox5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[P_NAME] + ' ' + [P_NAME2]")})
        Textbox5.Font = New Font("Arial", 12F, FontStyle.Bold)
        Textbox5.KeepTogether = True
        Textbox5.LocationFloat = New DevExpress.Utils.PointFloat(155F, 6F)
        Textbox5.Multiline = True
        Textbox5.Name = "Textbox5"
        Textbox5.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        Textbox5.SizeF = New SizeF(400F, 25F)
        Textbox5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        ' 
        ' FEDERALID
        ' 
        FEDERALID.BorderColor = Color.Black
        FEDERALID.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        FEDERALID.Borders = DevExpress.XtraPrinting.BorderSide.None
        FEDERALID.BorderWidth = 1F
        FEDERALID.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[FEDERALID]")})
        FEDERALID.Font = New Font("Arial", 11F, FontStyle.Bold)
        FEDERALID.KeepTogether = True
        FEDERALID.LocationFloat = New DevExpress.Utils.PointFloat(270F, 33F)
        FEDERALID.Multiline = True
        FEDERALID.Name = "FEDERALID"
        FEDERALID.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        FEDERALID.SizeF = New SizeF(150F, 25F)
        FEDERALID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        ' 
        ' Textbox4
        ' 
        Textbox4.BorderColor = Color.Black
        Textbox4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox4.BorderWidth = 1F
        Textbox4.Font = New Font("Arial", 11F, FontStyle.Bold)
        Textbox4.KeepTogether = True
        Textbox4.LocationFloat = New DevExpress.Utils.PointFloat(20F, 77.16F)
        Textbox4.Multiline = True
        Textbox4.Name = "Textbox4"
        Textbox4.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        Textbox4.SizeF = New SizeF(178.12F, 25F)
        Textbox4.Text = "1099-INT  (2024) "
        Textbox4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' Textbox20
        ' 
        Textbox20.BorderColor = Color.Black
        Textbox20.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox20.BorderWidth = 1F
        Textbox20.Font = New Font("Arial", 7F)
        Textbox20.KeepTogether = True
        Textbox20.LocationFloat = New DevExpress.Utils.PointFloat(253.53F, 98.28F)
        Textbox20.Multiline = True
        Textbox20.Name = "Textbox20"
        Textbox20.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        Textbox20.SizeF = New SizeF(275.05F, 17F)
        Textbox20.StylePriority.UseTextAlignment = False
        Textbox20.Text = "Box 1: Interest income "
        Textbox20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        ' 
        ' txtOrdinary
        ' 
        txtOrdinary.BorderColor = Color.Black
        txtOrdinary.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        txtOrdinary.Borders = DevExpress.XtraPrinting.BorderSide.None
        txtOrdinary.BorderWidth = 1F
        txtOrdinary.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([Interest] <> 0, [Interest], ''))")})
        txtOrdinary.KeepTogether = True
        txtOrdinary.LocationFloat = New DevExpress.Utils.PointFloat(545.24F, 98.28F)
        txtOrdinary.Multiline = True
        txtOrdinary.Name = "txtOrdinary"
        txtOrdinary.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        txtOrdinary.SizeF = New SizeF(120F, 17F)
        txtOrdinary.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        txtOrdinary.TextFormatString = "{0:#,0.00;(#,0.00)}"
        ' 
        ' Textbox8
        ' 
        Textbox8.BorderColor = Color.Black
        Textbox8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox8.BorderWidth = 1F
        Textbox8.Font = New Font("Arial", 11F)
        Textbox8.KeepTogether = True
        Textbox8.LocationFloat = New DevExpress.Utils.PointFloat(35F, 103F)
        Textbox8.Multiline = True
        Textbox8.Name = "Textbox8"
        Textbox8.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        Textbox8.SizeF = New SizeF(110.42F, 25F)
        Textbox8.Text = "Form(s) Filed:"
        Textbox8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' CountOfCOMPFEDID
        ' 
        CountOfCOMPFEDID.BorderColor = Color.Black
        CountOfCOMPFEDID.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        CountOfCOMPFEDID.Borders = DevExpress.XtraPrinting.BorderSide.None
        CountOfCOMPFEDID.BorderWidth = 1F
        CountOfCOMPFEDID.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CountOfCOMPFEDID]")})
        CountOfCOMPFEDID.Font = New Font("Arial", 11F, FontStyle.Bold)
        CountOfCOMPFEDID.KeepTogether = True
        CountOfCOMPFEDID.LocationFloat = New DevExpress.Utils.PointFloat(146F, 103F)
        CountOfCOMPFEDID.Multiline = True
        CountOfCOMPFEDID.Name = "CountOfCOMPFEDID"
        CountOfCOMPFEDID.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        CountOfCOMPFEDID.SizeF = New SizeF(100F, 25F)
        CountOfCOMPFEDID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        CountOfCOMPFEDID.TextFormatString = "{0:#,0;(#,0)}"
        ' 
        ' Textbox21
        ' 
        Textbox21.BorderColor = Color.Black
        Textbox21.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox21.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox21.BorderWidth = 1F
        Textbox21.Font = New Font("Arial", 7F)
        Textbox21.KeepTogether = True
        Textbox21.LocationFloat = New DevExpress.Utils.PointFloat(253.53F, 116.28F)
        Textbox21.Multiline = True
        Textbox21.Name = "Textbox21"
        Textbox21.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        Textbox21.SizeF = New SizeF(275.05F, 17F)
        Textbox21.StylePriority.UseTextAlignment = False
        Textbox21.Text = "Box 2: Early withdrawal penalty "
        Textbox21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        ' 
        ' txtQualified
        ' 
        txtQualified.BorderColor = Color.Black
        txtQualified.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        txtQualified.Borders = DevExpress.XtraPrinting.BorderSide.None
        txtQualified.BorderWidth = 1F
        txtQualified.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([Penalty] <> 0, [Penalty], ''))")})
        txtQualified.KeepTogether = True
        txtQualified.LocationFloat = New DevExpress.Utils.PointFloat(545.24F, 116.28F)
        txtQualified.Multiline = True
        txtQualified.Name = "txtQualified"
        txtQualified.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        txtQualified.SizeF = New SizeF(120F, 17F)
        txtQualified.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        txtQualified.TextFormatString = "{0:#,0.00;(#,0.00)}"
        ' 
        ' Textbox22
        ' 
        Textbox22.BorderColor = Color.Black
        Textbox22.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox22.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox22.BorderWidth = 1F
        Textbox22.Font = New Font("Arial", 7F)
        Textbox22.KeepTogether = True
        Textbox22.LocationFloat = New DevExpress.Utils.PointFloat(253.53F, 134.28F)
        Textbox22.Multiline = True
        Textbox22.Name = "Textbox22"
        Textbox22.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        Textbox22.SizeF = New SizeF(290F, 17F)
        Textbox22.StylePriority.UseTextAlignment = False
        Textbox22.Text = "Box 3: Interest on U.S. Savings Bonds and Treasury obligations"
        Textbox22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        ' 
        ' txtTotalCapital
        ' 
        txtTotalCapital.BorderColor = Color.Black
        txtTotalCapital.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        txtTotalCapital.Borders = DevExpress.XtraPrinting.BorderSide.None
        txtTotalCapital.BorderWidth = 1F
        txtTotalCapital.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([SavingBonds] <> 0, [SavingBonds], ''))")})
        txtTotalCapital.KeepTogether = True
        txtTotalCapital.LocationFloat = New DevExpress.Utils.PointFloat(545.24F, 134.28F)
        txtTotalCapital.Multiline = True
        txtTotalCapital.Name = "txtTotalCapital"
        txtTotalCapital.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        txtTotalCapital.SizeF = New SizeF(120F, 17F)
        txtTotalCapital.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        txtTotalCapital.TextFormatString = "{0:#,0.00;(#,0.00)}"
        ' 
        ' txt
        ' 
        txt.BorderColor = Color.Black
        txt.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        txt.Borders = DevExpress.XtraPrinting.BorderSide.None
        txt.BorderWidth = 1F
        txt.Font = New Font("Arial", 7F)
        txt.KeepTogether = True
        txt.LocationFloat = New DevExpress.Utils.PointFloat(253.53F, 152.5F)
        txt.Multiline = True
        txt.Name = "txt"
        txt.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        txt.SizeF = New SizeF(275.05F, 17F)
        txt.StylePriority.UseTextAlignment = False
        txt.Text = "Box 4: Federal income tax withheld  "
        txt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        ' 
        ' txt1250
        ' 
        txt1250.BorderColor = Color.Black
        txt1250.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        txt1250.Borders = DevExpress.XtraPrinting.BorderSide.None
        txt1250.BorderWidth = 1F
        txt1250.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([FederalTax] <> 0, [FederalTax], ''))")})
        txt1250.KeepTogether = True
        txt1250.LocationFloat = New DevExpress.Utils.PointFloat(545.24F, 152.5F)
        txt1250.Multiline = True
        txt1250.Name = "txt1250"
        txt1250.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        txt1250.SizeF = New SizeF(120F, 17F)
        txt1250.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        txt1250.TextFormatString = "{0:#,0.00;(#,0.00)}"
        ' 
        ' Textbox24
        ' 
        Textbox24.BorderColor = Color.Black
        Textbox24.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox24.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox24.BorderWidth = 1F
        Textbox24.Font = New Font("Arial", 7F)
        Textbox24.KeepTogether = True
        Textbox24.LocationFloat = New DevExpress.Utils.PointFloat(253.53F, 170.28F)
        Textbox24.Multiline = True
        Textbox24.Name = "Textbox24"
        Textbox24.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        Textbox24.SizeF = New SizeF(275.05F, 17F)
        Textbox24.StylePriority.UseTextAlignment = False
        Textbox24.Text = "Box 5: Investment expenses "
        Textbox24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        ' 
        ' txt1202
        ' 
        txt1202.BorderColor = Color.Black
        txt1202.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        txt1202.Borders = DevExpress.XtraPrinting.BorderSide.None
        txt1202.BorderWidth = 1F
        txt1202.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([Investment] <> 0, [Investment], ''))")})
        txt1202.KeepTogether = True
        txt1202.LocationFloat = New DevExpress.Utils.PointFloat(545.24F, 170.28F)
        txt1202.Multiline = True
        txt1202.Name = "txt1202"
        txt1202.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        txt1202.SizeF = New SizeF(120F, 17F)
        txt1202.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        txt1202.TextFormatString = "{0:#,0.00;(#,0.00)}"
        ' 
        ' Textbox25
        ' 
        Textbox25.BorderColor = Color.Black
        Textbox25.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox25.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox25.BorderWidth = 1F
        Textbox25.Font = New Font("Arial", 7F)
        Textbox25.KeepTogether = True
        Textbox25.LocationFloat = New DevExpress.Utils.PointFloat(253.53F, 188.28F)
        Textbox25.Multiline = True
        Textbox25.Name = "Textbox25"
        Textbox25.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        Textbox25.SizeF = New SizeF(275.05F, 17F)
        Textbox25.StylePriority.UseTextAlignment = False
        Textbox25.Text = "Box 6: Foreign tax paid "
        Textbox25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        ' 
        ' txtCollectibles
        ' 
        txtCollectibles.BorderColor = Color.Black
        txtCollectibles.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        txtCollectibles.Borders = DevExpress.XtraPrinting.BorderSide.None
        txtCollectibles.BorderWidth = 1F
        txtCollectibles.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([ForeignTax] <> 0, [ForeignTax], ''))")})
        txtCollectibles.KeepTogether = True
        txtCollectibles.LocationFloat = New DevExpress.Utils.PointFloat(545.24F, 188.28F)
        txtCollectibles.Multiline = True
        txtCollectibles.Name = "txtCollectibles"
        txtCollectibles.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        txtCollectibles.SizeF = New SizeF(120F, 17F)
        txtCollectibles.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        txtCollectibles.TextFormatString = "{0:#,0.00;(#,0.00)}"
        ' 
        ' Textbox26
        ' 
        Textbox26.BorderColor = Color.Black
        Textbox26.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox26.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox26.BorderWidth = 1F
        Textbox26.Font = New Font("Arial", 7F)
        Textbox26.KeepTogether = True
        Textbox26.LocationFloat = New DevExpress.Utils.PointFloat(253.53F, 206.28F)
        Textbox26.Multiline = True
        Textbox26.Name = "Textbox26"
        Textbox26.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        Textbox26.SizeF = New SizeF(275.05F, 17F)
        Textbox26.StylePriority.UseTextAlignment = False
        Textbox26.Text = "Box 8: Tax-exempt interest "
        Textbox26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        ' 
        ' txtNondividend
        ' 
        txtNondividend.BorderColor = Color.Black
        txtNondividend.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        txtNondividend.Borders = DevExpress.XtraPrinting.BorderSide.None
        txtNondividend.BorderWidth = 1F
        txtNondividend.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([TaxExempt] <> 0, [TaxExempt], ''))")})
        txtNondividend.KeepTogether = True
        txtNondividend.LocationFloat = New DevExpress.Utils.PointFloat(545.24F, 206.28F)
        txtNondividend.Multiline = True
        txtNondividend.Name = "txtNondividend"
        txtNondividend.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        txtNondividend.SizeF = New SizeF(120F, 17F)
        txtNondividend.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        txtNondividend.TextFormatString = "{0:#,0.00;(#,0.00)}"
        ' 
        ' Textbox27
        ' 
        Textbox27.BorderColor = Color.Black
        Textbox27.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox27.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox27.BorderWidth = 1F
        Textbox27.Font = New Font("Arial", 7F)
        Textbox27.KeepTogether = True
        Textbox27.LocationFloat = New DevExpress.Utils.PointFloat(253.53F, 224.5F)
        Textbox27.Multiline = True
        Textbox27.Name = "Textbox27"
        Textbox27.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        Textbox27.SizeF = New SizeF(275.05F, 17F)
        Textbox27.StylePriority.UseTextAlignment = False
        Textbox27.Text = "Box 9: Specified private activity bond interest "
        Textbox27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        ' 
        ' txtFederal
        ' 
        txtFederal.BorderColor = Color.Black
        txtFederal.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        txtFederal.Borders = DevExpress.XtraPrinting.BorderSide.None
        txtFederal.BorderWidth = 1F
        txtFederal.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([Private] <> 0, [Private], ''))")})
        txtFederal.KeepTogether = True
        txtFederal.LocationFloat = New DevExpress.Utils.PointFloat(545.24F, 224.5F)
        txtFederal.Multiline = True
        txtFederal.Name = "txtFederal"
        txtFederal.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        txtFederal.SizeF = New SizeF(120F, 17F)
        txtFederal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        txtFederal.TextFormatString = "{0:#,0.00;(#,0.00)}"
        ' 
        ' Textbox30
        ' 
        Textbox30.BorderColor = Color.Black
        Textbox30.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox30.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox30.BorderWidth = 1F
        Textbox30.Font = New Font("Arial", 7F)
        Textbox30.KeepTogether = True
        Textbox30.LocationFloat = New DevExpress.Utils.PointFloat(253.53F, 242.5F)
        Textbox30.Multiline = True
        Textbox30.Name = "Textbox30"
        Textbox30.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        Textbox30.SizeF = New SizeF(275.05F, 17F)
        Textbox30.StylePriority.UseTextAlignment = False
        Textbox30.Text = "Box 10: Market discount"
        Textbox30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        ' 
        ' txtExpenses
        ' 
        txtExpenses.BorderColor = Color.Black
        txtExpenses.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        txtExpenses.Borders = DevExpress.XtraPrinting.BorderSide.None
        txtExpenses.BorderWidth = 1F
        txtExpenses.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([Market] <> 0, [Market], ''))")})
        txtExpenses.KeepTogether = True
        txtExpenses.LocationFloat = New DevExpress.Utils.PointFloat(545.24F, 242.5F)
        txtExpenses.Multiline = True
        txtExpenses.Name = "txtExpenses"
        txtExpenses.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        txtExpenses.SizeF = New SizeF(120F, 17F)
        txtExpenses.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        txtExpenses.TextFormatString = "{0:#,0.00;(#,0.00)}"
        ' 
        ' Textbox29
        ' 
        Textbox29.BorderColor = Color.Black
        Textbox29.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox29.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox29.BorderWidth = 1F
        Textbox29.Font = New Font("Arial", 7F)
        Textbox29.KeepTogether = True
        Textbox29.LocationFloat = New DevExpress.Utils.PointFloat(253.53F, 260.28F)
        Textbox29.Multiline = True
        Textbox29.Name = "Textbox29"
        Textbox29.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        Textbox29.SizeF = New SizeF(275.05F, 17F)
        Textbox29.StylePriority.UseTextAlignment = False
        Textbox29.Text = "Box 11: Bond premium"
        Textbox29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        ' 
        ' txtForeign
        ' 
        txtForeign.BorderColor = Color.Black
        txtForeign.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        txtForeign.Borders = DevExpress.XtraPrinting.BorderSide.None
        txtForeign.BorderWidth = 1F
        txtForeign.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([BondPremium] <> 0, [BondPremium], ''))")})
        txtForeign.KeepTogether = True
        txtForeign.LocationFloat = New DevExpress.Utils.PointFloat(545.24F, 260.28F)
        txtForeign.Multiline = True
        txtForeign.Name = "txtForeign"
        txtForeign.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        txtForeign.SizeF = New SizeF(120F, 17F)
        txtForeign.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        txtForeign.TextFormatString = "{0:#,0.00;(#,0.00)}"
        ' 
        ' Textbox31
        ' 
        Textbox31.BorderColor = Color.Black
        Textbox31.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox31.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox31.BorderWidth = 1F
        Textbox31.Font = New Font("Arial", 7F)
        Textbox31.KeepTogether = True
        Textbox31.LocationFloat = New DevExpress.Utils.PointFloat(253.53F, 278.5F)
        Textbox31.Multiline = True
        Textbox31.Name = "Textbox31"
        Textbox31.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        Textbox31.SizeF = New SizeF(275.05F, 17F)
        Textbox31.StylePriority.UseTextAlignment = False
        Textbox31.Text = "Box 12: Bond premium on Treasury obligations "
        Textbox31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        ' 
        ' txtCash
        ' 
        txtCash.BorderColor = Color.Black
        txtCash.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        txtCash.Borders = DevExpress.XtraPrinting.BorderSide.None
        txtCash.BorderWidth = 1F
        txtCash.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([Treasury] <> 0, [Treasury], ''))")})
        txtCash.KeepTogether = True
        txtCash.LocationFloat = New DevExpress.Utils.PointFloat(545.24F, 278.5F)
        txtCash.Multiline = True
        txtCash.Name = "txtCash"
        txtCash.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        txtCash.SizeF = New SizeF(120F, 17F)
        txtCash.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        txtCash.TextFormatString = "{0:#,0.00;(#,0.00)}"
        ' 
        ' Textbox32
        ' 
        Textbox32.BorderColor = Color.Black
        Textbox32.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox32.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox32.BorderWidth = 1F
        Textbox32.Font = New Font("Arial", 7F)
        Textbox32.KeepTogether = True
        Textbox32.LocationFloat = New DevExpress.Utils.PointFloat(253.53F, 296.5F)
        Textbox32.Multiline = True
        Textbox32.Name = "Textbox32"
        Textbox32.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        Textbox32.SizeF = New SizeF(275.05F, 17F)
        Textbox32.StylePriority.UseTextAlignment = False
        Textbox32.Text = "Box 13: Bond premium on tax-exempt bond "
        Textbox32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        ' 
        ' txtNonCash
        ' 
        txtNonCash.BorderColor = Color.Black
        txtNonCash.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        txtNonCash.Borders = DevExpress.XtraPrinting.BorderSide.None
        txtNonCash.BorderWidth = 1F
        txtNonCash.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([TaxExemptBond] <> 0, [TaxExemptBond], ''))")})
        txtNonCash.KeepTogether = True
        txtNonCash.LocationFloat = New DevExpress.Utils.PointFloat(545.24F, 296.5F)
        txtNonCash.Multiline = True
        txtNonCash.Name = "txtNonCash"
        txtNonCash.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        txtNonCash.SizeF = New SizeF(120F, 17F)
        txtNonCash.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        txtNonCash.TextFormatString = "{0:#,0.00;(#,0.00)}"
        ' 
        ' Textbox36
        ' 
        Textbox36.BorderColor = Color.Black
        Textbox36.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox36.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox36.BorderWidth = 1F
        Textbox36.Font = New Font("Arial", 7F)
        Textbox36.KeepTogether = True
        Textbox36.LocationFloat = New DevExpress.Utils.PointFloat(253.53F, 314.5F)
        Textbox36.Multiline = True
        Textbox36.Name = "Textbox36"
        Textbox36.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        Textbox36.SizeF = New SizeF(275.05F, 17F)
        Textbox36.StylePriority.UseTextAlignment = False
        Textbox36.Text = "Box 17: State tax withheld "
        Textbox36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        ' 
        ' txtStateTax1
        ' 
        txtStateTax1.BorderColor = Color.Black
        txtStateTax1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        txtStateTax1.Borders = DevExpress.XtraPrinting.BorderSide.None
        txtStateTax1.BorderWidth = 1F
        txtStateTax1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([StateTax1] <> 0, [StateTax1], ''))")})
        txtStateTax1.KeepTogether = True
        txtStateTax1.LocationFloat = New DevExpress.Utils.PointFloat(545.24F, 314.5F)
        txtStateTax1.Multiline = True
        txtStateTax1.Name = "txtStateTax1"
        txtStateTax1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        txtStateTax1.SizeF = New SizeF(120F, 17F)
        txtStateTax1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        txtStateTax1.TextFormatString = "{0:#,0.00;(#,0.00)}"
        ' 
        ' txtStateTax2
        ' 
        txtStateTax2.BorderColor = Color.Black
        txtStateTax2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        txtStateTax2.Borders = DevExpress.XtraPrinting.BorderSide.None
        txtStateTax2.BorderWidth = 1F
        txtStateTax2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([StateTax2] <> 0, [StateTax2], ''))")})
        txtStateTax2.KeepTogether = True
        txtStateTax2.LocationFloat = New DevExpress.Utils.PointFloat(545.24F, 332.5F)
        txtStateTax2.Multiline = True
        txtStateTax2.Name = "txtStateTax2"
        txtStateTax2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        txtStateTax2.SizeF = New SizeF(120F, 17F)
        txtStateTax2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        txtStateTax2.TextFormatString = "{0:#,0.00;(#,0.00)}"
        ' 
        ' Line4
        ' 
        Line4.Angle = 90
        Line4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Line4.Borders = DevExpress.XtraPrinting.BorderSide.All
        Line4.ForeColor = Color.Black
        Line4.LocationFloat = New DevExpress.Utils.PointFloat(17.71F, 365F)
        Line4.Name = "Line4"
        Line4.Shape = ShapeLine4
        Line4.SizeF = New SizeF(665.24F, 2F)
        Line4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' PageHeaderBand1
        ' 
        PageHeaderBand1.BorderColor = Color.Black
        PageHeaderBand1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        PageHeaderBand1.Borders = DevExpress.XtraPrinting.BorderSide.None
        PageHeaderBand1.BorderWidth = 1F
        PageHeaderBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {TxtTitle, txtDate, Line2})
        PageHeaderBand1.HeightF = 47F
        PageHeaderBand1.Name = "PageHeaderBand1"
        PageHeaderBand1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' TxtTitle
        ' 
        TxtTitle.BorderColor = Color.Black
        TxtTitle.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        TxtTitle.Borders = DevExpress.XtraPrinting.BorderSide.None
        TxtTitle.BorderWidth = 1F
        TxtTitle.CanShrink = True
        TxtTitle.Font = New Font("Arial", 16F, FontStyle.Bold)
        TxtTitle.KeepTogether = True
        TxtTitle.LocationFloat = New DevExpress.Utils.PointFloat(25F, 7F)
        TxtTitle.Multiline = True
        TxtTitle.Name = "TxtTitle"
        TxtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        TxtTitle.SizeF = New SizeF(266.67F, 32F)
        TxtTitle.Text = "Totals Report"
        TxtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' txtDate
        ' 
        txtDate.BorderColor = Color.Black
        txtDate.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        txtDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        txtDate.BorderWidth = 1F
        txtDate.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Today()")})
        txtDate.Font = New Font("Arial", 10F, FontStyle.Bold)
        txtDate.KeepTogether = True
        txtDate.LocationFloat = New DevExpress.Utils.PointFloat(600F, 10F)
        txtDate.Multiline = True
        txtDate.Name = "txtDate"
        txtDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100F)
        txtDate.SizeF = New SizeF(106.25F, 22F)
        txtDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        txtDate.TextFormatString = "{0:MM/dd/yyyy}"
        ' 
        ' Line2
        ' 
        Line2.Angle = 90
        Line2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Line2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Line2.ForeColor = Color.Black
        Line2.LineWidth = 2
        Line2.LocationFloat = New DevExpress.Utils.PointFloat(15F, 40F)
        Line2.Name = "Line2"
        Line2.Shape = ShapeLine2
        Line2.SizeF = New SizeF(705F, 2F)
        Line2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' PageFooterBand1
        ' 
        PageFooterBand1.BorderColor = Color.Black
        PageFooterBand1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        PageFooterBand1.Borders = DevExpress.XtraPrinting.BorderSide.None
        PageFooterBand1.BorderWidth = 1F
        PageFooterBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrPageInfo1})
        PageFooterBand1.HeightF = 50F
        PageFooterBand1.Name = "PageFooterBand1"
        PageFooterBand1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ' 
        ' XrPageInfo1
        ' 
        XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(630F, 14.5F)
        XrPageInfo1.Name = "XrPageInfo1"
        XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100F)
        XrPageInfo1.SizeF = New SizeF(100F, 23F)
        XrPageInfo1.StylePriority.UseTextAlignment = False
        XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        XrPageInfo1.TextFormatString = "Page {0} of {1}"
        ' 
        ' DataSetReports
        ' 
        DataSetReports.ConnectionName = "TaxSoftware_2024"
        DataSetReports.Name = "DataSetReports"
        CustomSqlQuery1.Name = "vwExcelErrors"
        CustomSqlQuery1.Sql = resources.GetString("CustomSqlQuery1.Sql")
        CustomSqlQuery2.Name = "vwFilers"
        CustomSqlQuery2.Sql = "SELECT [Id], [TaxId], [name1], [name2], [address1], [address2], [city], [state], [zip], [location], [Type], [Kind], [contactname], [Phone], [CompContactEmail], [EmployerFaxNum] FROM [vwF" &
    "ilers]"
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
        CustomSqlQuery54.Sql = "SELECT        PId, Id, PFIN, PName, RFIN, RName1, RName2" & vbLf & "FROM            TempExportPayer"
        CustomSqlQuery55.Name = "viewForm1095BPerRecipientPerFiler"
        CustomSqlQuery55.Sql = resources.GetString("CustomSqlQuery55.Sql")
        CustomSqlQuery56.Name = "IrsForm1099NecTotals"
        CustomSqlQuery56.Sql = resources.GetString("CustomSqlQuery56.Sql")
        CustomSqlQuery57.Name = "viewForm1099NecRecipientPerFiler"
        CustomSqlQuery57.Sql = resources.GetString("CustomSqlQuery57.Sql")
        CustomSqlQuery58.Name = "viewForm1095CPerRecipientPerFiler"
        CustomSqlQuery58.Sql = resources.GetString("CustomSqlQuery58.Sql")
        DataSetReports.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery1, CustomSqlQuery2, CustomSqlQuery3, CustomSqlQuery4, CustomSqlQuery5, CustomSqlQuery6, CustomSqlQuery7, CustomSqlQuery8, CustomSqlQuery9, CustomSqlQuery10, CustomSqlQuery11, CustomSqlQuery12, CustomSqlQuery13, CustomSqlQuery14, CustomSqlQuery15, CustomSqlQuery16, CustomSqlQuery17, CustomSqlQuery18, CustomSqlQuery19, CustomSqlQuery20, CustomSqlQuery21, CustomSqlQuery22, CustomSqlQuery23, CustomSqlQuery24, CustomSqlQuery25, CustomSqlQuery26, CustomSqlQuery27, CustomSqlQuery28, CustomSqlQuery29, CustomSqlQuery30, CustomSqlQuery31, CustomSqlQuery32, CustomSqlQuery33, CustomSqlQuery34, CustomSqlQuery35, CustomSqlQuery36, CustomSqlQuery37, CustomSqlQuery38, CustomSqlQuery39, CustomSqlQuery40, CustomSqlQuery41, CustomSqlQuery42, CustomSqlQuery43, CustomSqlQuery44, CustomSqlQuery45, CustomSqlQuery46, CustomSqlQuery47, CustomSqlQuery48, CustomSqlQuery49, CustomSqlQuery50, CustomSqlQuery51, CustomSqlQuery52, CustomSqlQuery53, CustomSqlQuery54, CustomSqlQuery55, CustomSqlQuery56, CustomSqlQuery57, CustomSqlQuery58})
        DataSetReports.ResultSchemaSerializable = resources.GetString("DataSetReports.ResultSchemaSerializable")
        ' 
        ' rpt_info1099INTtotals
        ' 
        Bands.AddRange(New DevExpress.XtraReports.UI.Band() {TopMarginBand1, BottomMarginBand1, Tablix1, PageHeaderBand1, PageFooterBand1})
        ComponentStorage.AddRange(New ComponentModel.IComponent() {DataSetReports})
        DisplayName = "info99inttotals"
        Font = New Font("Arial", 10F)
        Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Version = "21.2"
        CType(Details_table, ComponentModel.ISupportInitialize).EndInit()
        CType(Me, ComponentModel.ISupportInitialize).EndInit()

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
    Private WithEvents Textbox24 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txt1202 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox25 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtCollectibles As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox26 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtNondividend As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox27 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtFederal As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox30 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtExpenses As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox29 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtForeign As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox31 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtCash As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox32 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtNonCash As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox36 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtStateTax1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtStateTax2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line4 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents PageHeaderBand1 As DevExpress.XtraReports.UI.PageHeaderBand
    Private WithEvents TxtTitle As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtDate As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line2 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents PageFooterBand1 As DevExpress.XtraReports.UI.PageFooterBand
    Private WithEvents DataSetReports As DevExpress.DataAccess.Sql.SqlDataSource
    Private WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
End Class
