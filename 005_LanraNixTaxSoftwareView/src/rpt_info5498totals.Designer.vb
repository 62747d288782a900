<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpt_info5498totals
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
        Dim ShapeLine5 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine6 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim CustomSqlQuery1 As DevExpress.DataAccess.Sql.CustomSqlQuery = New DevExpress.DataAccess.Sql.CustomSqlQuery()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_info5498totals))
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
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.FEDERALID = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GrossDistrib = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.CountOfCOMPFEDID = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.OTHER_INC = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.FEDTX_WH = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.FISH_BOAT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MED_PMTS = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.NONEE_COM = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SUB_PMTS = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.CROP_INS = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PARACHUTE = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ATTORNEYPAID = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Deferral409A = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Income409A = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.STATETX1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line4 = New DevExpress.XtraReports.UI.XRShape()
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
        Me.Tablix1.HeightF = 400.0!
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
        Me.Details_table.SizeF = New System.Drawing.SizeF(720.0!, 370.0!)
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
        Me.Rectangle1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.Textbox5, Me.FEDERALID, Me.Textbox4, Me.GrossDistrib, Me.Textbox8, Me.CountOfCOMPFEDID, Me.Textbox21, Me.OTHER_INC, Me.Textbox22, Me.FEDTX_WH, Me.Textbox23, Me.FISH_BOAT, Me.Textbox24, Me.MED_PMTS, Me.Textbox25, Me.NONEE_COM, Me.Textbox26, Me.SUB_PMTS, Me.Textbox27, Me.CROP_INS, Me.Textbox30, Me.PARACHUTE, Me.Textbox29, Me.ATTORNEYPAID, Me.Textbox32, Me.Deferral409A, Me.Textbox34, Me.Income409A, Me.Textbox36, Me.STATETX1, Me.Line4})
        Me.Rectangle1.LocationFloat = New DevExpress.Utils.PointFloat(1.25!, 0.0!)
        Me.Rectangle1.Name = "Rectangle1"
        Me.Rectangle1.SizeF = New System.Drawing.SizeF(690.0!, 360.0!)
        '
        'XrLabel1
        '
        Me.XrLabel1.BorderColor = System.Drawing.Color.Black
        Me.XrLabel1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.BorderWidth = 1.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.XrLabel1.KeepTogether = True
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(278.53!, 97.0!)
        Me.XrLabel1.Multiline = True
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(250.0!, 29.0!)
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Box 1: IRA contributions (other than amounts in" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "           boxes 2-4, 8-10, 13a, a" &
    "nd 14a)"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        Me.Textbox4.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 89.66!)
        Me.Textbox4.Multiline = True
        Me.Textbox4.Name = "Textbox4"
        Me.Textbox4.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox4.SizeF = New System.Drawing.SizeF(178.12!, 25.0!)
        Me.Textbox4.Text = "Form 5498  (2024) "
        Me.Textbox4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'GrossDistrib
        '
        Me.GrossDistrib.BorderColor = System.Drawing.Color.Black
        Me.GrossDistrib.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.GrossDistrib.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.GrossDistrib.BorderWidth = 1.0!
        Me.GrossDistrib.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([IraContributions] > 0, [IraContributions], ''))")})
        Me.GrossDistrib.KeepTogether = True
        Me.GrossDistrib.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 98.0!)
        Me.GrossDistrib.Multiline = True
        Me.GrossDistrib.Name = "GrossDistrib"
        Me.GrossDistrib.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.GrossDistrib.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.GrossDistrib.StylePriority.UseTextAlignment = False
        Me.GrossDistrib.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.GrossDistrib.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox8
        '
        Me.Textbox8.BorderColor = System.Drawing.Color.Black
        Me.Textbox8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox8.BorderWidth = 1.0!
        Me.Textbox8.Font = New System.Drawing.Font("Arial", 11.0!)
        Me.Textbox8.KeepTogether = True
        Me.Textbox8.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 116.75!)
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
        Me.CountOfCOMPFEDID.LocationFloat = New DevExpress.Utils.PointFloat(151.0!, 116.75!)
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
        Me.Textbox21.LocationFloat = New DevExpress.Utils.PointFloat(278.53!, 127.0!)
        Me.Textbox21.Multiline = True
        Me.Textbox21.Name = "Textbox21"
        Me.Textbox21.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox21.SizeF = New System.Drawing.SizeF(250.0!, 17.0!)
        Me.Textbox21.StylePriority.UseTextAlignment = False
        Me.Textbox21.Text = "Box 2: Rollover contributions "
        Me.Textbox21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'OTHER_INC
        '
        Me.OTHER_INC.BorderColor = System.Drawing.Color.Black
        Me.OTHER_INC.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.OTHER_INC.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.OTHER_INC.BorderWidth = 1.0!
        Me.OTHER_INC.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([Rollover] > 0, [Rollover], ''))")})
        Me.OTHER_INC.KeepTogether = True
        Me.OTHER_INC.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 127.0!)
        Me.OTHER_INC.Multiline = True
        Me.OTHER_INC.Name = "OTHER_INC"
        Me.OTHER_INC.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.OTHER_INC.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.OTHER_INC.StylePriority.UseTextAlignment = False
        Me.OTHER_INC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.OTHER_INC.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox22
        '
        Me.Textbox22.BorderColor = System.Drawing.Color.Black
        Me.Textbox22.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox22.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox22.BorderWidth = 1.0!
        Me.Textbox22.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox22.KeepTogether = True
        Me.Textbox22.LocationFloat = New DevExpress.Utils.PointFloat(278.53!, 145.0!)
        Me.Textbox22.Multiline = True
        Me.Textbox22.Name = "Textbox22"
        Me.Textbox22.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox22.SizeF = New System.Drawing.SizeF(250.0!, 17.0!)
        Me.Textbox22.StylePriority.UseTextAlignment = False
        Me.Textbox22.Text = "Box 3: Roth IRA conversion amount "
        Me.Textbox22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'FEDTX_WH
        '
        Me.FEDTX_WH.BorderColor = System.Drawing.Color.Black
        Me.FEDTX_WH.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.FEDTX_WH.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.FEDTX_WH.BorderWidth = 1.0!
        Me.FEDTX_WH.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([RothIraConversion] > 0, [RothIraConversion], ''))")})
        Me.FEDTX_WH.KeepTogether = True
        Me.FEDTX_WH.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 145.0!)
        Me.FEDTX_WH.Multiline = True
        Me.FEDTX_WH.Name = "FEDTX_WH"
        Me.FEDTX_WH.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.FEDTX_WH.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.FEDTX_WH.StylePriority.UseTextAlignment = False
        Me.FEDTX_WH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.FEDTX_WH.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox23
        '
        Me.Textbox23.BorderColor = System.Drawing.Color.Black
        Me.Textbox23.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox23.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox23.BorderWidth = 1.0!
        Me.Textbox23.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox23.KeepTogether = True
        Me.Textbox23.LocationFloat = New DevExpress.Utils.PointFloat(278.53!, 163.0!)
        Me.Textbox23.Multiline = True
        Me.Textbox23.Name = "Textbox23"
        Me.Textbox23.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox23.SizeF = New System.Drawing.SizeF(250.0!, 17.0!)
        Me.Textbox23.StylePriority.UseTextAlignment = False
        Me.Textbox23.Text = "Box 4: Recharacterized contributions   "
        Me.Textbox23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'FISH_BOAT
        '
        Me.FISH_BOAT.BorderColor = System.Drawing.Color.Black
        Me.FISH_BOAT.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.FISH_BOAT.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.FISH_BOAT.BorderWidth = 1.0!
        Me.FISH_BOAT.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([Recharacterized] > 0, [Recharacterized], ''))")})
        Me.FISH_BOAT.KeepTogether = True
        Me.FISH_BOAT.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 163.0!)
        Me.FISH_BOAT.Multiline = True
        Me.FISH_BOAT.Name = "FISH_BOAT"
        Me.FISH_BOAT.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.FISH_BOAT.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.FISH_BOAT.StylePriority.UseTextAlignment = False
        Me.FISH_BOAT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.FISH_BOAT.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox24
        '
        Me.Textbox24.BorderColor = System.Drawing.Color.Black
        Me.Textbox24.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox24.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox24.BorderWidth = 1.0!
        Me.Textbox24.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox24.KeepTogether = True
        Me.Textbox24.LocationFloat = New DevExpress.Utils.PointFloat(278.53!, 181.0!)
        Me.Textbox24.Multiline = True
        Me.Textbox24.Name = "Textbox24"
        Me.Textbox24.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox24.SizeF = New System.Drawing.SizeF(250.0!, 17.0!)
        Me.Textbox24.StylePriority.UseTextAlignment = False
        Me.Textbox24.Text = "Box 5: FMV of account "
        Me.Textbox24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'MED_PMTS
        '
        Me.MED_PMTS.BorderColor = System.Drawing.Color.Black
        Me.MED_PMTS.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.MED_PMTS.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.MED_PMTS.BorderWidth = 1.0!
        Me.MED_PMTS.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([FairMarket] > 0, [FairMarket], ''))")})
        Me.MED_PMTS.KeepTogether = True
        Me.MED_PMTS.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 181.0!)
        Me.MED_PMTS.Multiline = True
        Me.MED_PMTS.Name = "MED_PMTS"
        Me.MED_PMTS.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.MED_PMTS.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.MED_PMTS.StylePriority.UseTextAlignment = False
        Me.MED_PMTS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.MED_PMTS.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox25
        '
        Me.Textbox25.BorderColor = System.Drawing.Color.Black
        Me.Textbox25.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox25.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox25.BorderWidth = 1.0!
        Me.Textbox25.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox25.KeepTogether = True
        Me.Textbox25.LocationFloat = New DevExpress.Utils.PointFloat(278.53!, 199.0!)
        Me.Textbox25.Multiline = True
        Me.Textbox25.Name = "Textbox25"
        Me.Textbox25.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox25.SizeF = New System.Drawing.SizeF(250.0!, 17.0!)
        Me.Textbox25.StylePriority.UseTextAlignment = False
        Me.Textbox25.Text = "Box 6: Life insurance cost included in box 1 "
        Me.Textbox25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'NONEE_COM
        '
        Me.NONEE_COM.BorderColor = System.Drawing.Color.Black
        Me.NONEE_COM.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.NONEE_COM.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.NONEE_COM.BorderWidth = 1.0!
        Me.NONEE_COM.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([LifeInsurance] > 0, [LifeInsurance], ''))")})
        Me.NONEE_COM.KeepTogether = True
        Me.NONEE_COM.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 199.0!)
        Me.NONEE_COM.Multiline = True
        Me.NONEE_COM.Name = "NONEE_COM"
        Me.NONEE_COM.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.NONEE_COM.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.NONEE_COM.StylePriority.UseTextAlignment = False
        Me.NONEE_COM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.NONEE_COM.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox26
        '
        Me.Textbox26.BorderColor = System.Drawing.Color.Black
        Me.Textbox26.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox26.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox26.BorderWidth = 1.0!
        Me.Textbox26.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox26.KeepTogether = True
        Me.Textbox26.LocationFloat = New DevExpress.Utils.PointFloat(278.53!, 217.0!)
        Me.Textbox26.Multiline = True
        Me.Textbox26.Name = "Textbox26"
        Me.Textbox26.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox26.SizeF = New System.Drawing.SizeF(250.0!, 17.0!)
        Me.Textbox26.StylePriority.UseTextAlignment = False
        Me.Textbox26.Text = "Box 8: SEP contributions  "
        Me.Textbox26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'SUB_PMTS
        '
        Me.SUB_PMTS.BorderColor = System.Drawing.Color.Black
        Me.SUB_PMTS.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.SUB_PMTS.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.SUB_PMTS.BorderWidth = 1.0!
        Me.SUB_PMTS.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([SEP] > 0, [SEP], ''))")})
        Me.SUB_PMTS.KeepTogether = True
        Me.SUB_PMTS.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 217.0!)
        Me.SUB_PMTS.Multiline = True
        Me.SUB_PMTS.Name = "SUB_PMTS"
        Me.SUB_PMTS.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.SUB_PMTS.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.SUB_PMTS.StylePriority.UseTextAlignment = False
        Me.SUB_PMTS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.SUB_PMTS.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox27
        '
        Me.Textbox27.BorderColor = System.Drawing.Color.Black
        Me.Textbox27.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox27.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox27.BorderWidth = 1.0!
        Me.Textbox27.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox27.KeepTogether = True
        Me.Textbox27.LocationFloat = New DevExpress.Utils.PointFloat(278.53!, 235.0!)
        Me.Textbox27.Multiline = True
        Me.Textbox27.Name = "Textbox27"
        Me.Textbox27.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox27.SizeF = New System.Drawing.SizeF(250.0!, 17.0!)
        Me.Textbox27.StylePriority.UseTextAlignment = False
        Me.Textbox27.Text = "Box 9: SIMPLE contributions "
        Me.Textbox27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'CROP_INS
        '
        Me.CROP_INS.BorderColor = System.Drawing.Color.Black
        Me.CROP_INS.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.CROP_INS.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CROP_INS.BorderWidth = 1.0!
        Me.CROP_INS.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([AmtSIMPLE] > 0, [AmtSIMPLE], ''))")})
        Me.CROP_INS.KeepTogether = True
        Me.CROP_INS.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 235.0!)
        Me.CROP_INS.Multiline = True
        Me.CROP_INS.Name = "CROP_INS"
        Me.CROP_INS.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.CROP_INS.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.CROP_INS.StylePriority.UseTextAlignment = False
        Me.CROP_INS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.CROP_INS.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox30
        '
        Me.Textbox30.BorderColor = System.Drawing.Color.Black
        Me.Textbox30.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox30.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox30.BorderWidth = 1.0!
        Me.Textbox30.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox30.KeepTogether = True
        Me.Textbox30.LocationFloat = New DevExpress.Utils.PointFloat(278.53!, 253.0!)
        Me.Textbox30.Multiline = True
        Me.Textbox30.Name = "Textbox30"
        Me.Textbox30.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox30.SizeF = New System.Drawing.SizeF(250.0!, 17.0!)
        Me.Textbox30.StylePriority.UseTextAlignment = False
        Me.Textbox30.Text = "Box 10: Roth IRA contributions "
        Me.Textbox30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'PARACHUTE
        '
        Me.PARACHUTE.BorderColor = System.Drawing.Color.Black
        Me.PARACHUTE.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.PARACHUTE.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PARACHUTE.BorderWidth = 1.0!
        Me.PARACHUTE.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([RothIRA] > 0, [RothIRA], ''))")})
        Me.PARACHUTE.KeepTogether = True
        Me.PARACHUTE.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 253.0!)
        Me.PARACHUTE.Multiline = True
        Me.PARACHUTE.Name = "PARACHUTE"
        Me.PARACHUTE.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.PARACHUTE.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.PARACHUTE.StylePriority.UseTextAlignment = False
        Me.PARACHUTE.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.PARACHUTE.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox29
        '
        Me.Textbox29.BorderColor = System.Drawing.Color.Black
        Me.Textbox29.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox29.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox29.BorderWidth = 1.0!
        Me.Textbox29.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox29.KeepTogether = True
        Me.Textbox29.LocationFloat = New DevExpress.Utils.PointFloat(278.53!, 271.0!)
        Me.Textbox29.Multiline = True
        Me.Textbox29.Name = "Textbox29"
        Me.Textbox29.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox29.SizeF = New System.Drawing.SizeF(250.0!, 17.0!)
        Me.Textbox29.StylePriority.UseTextAlignment = False
        Me.Textbox29.Text = "Box 12b: RMD amount  "
        Me.Textbox29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'ATTORNEYPAID
        '
        Me.ATTORNEYPAID.BorderColor = System.Drawing.Color.Black
        Me.ATTORNEYPAID.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.ATTORNEYPAID.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.ATTORNEYPAID.BorderWidth = 1.0!
        Me.ATTORNEYPAID.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([AmtRMD] > 0, [AmtRMD], ''))")})
        Me.ATTORNEYPAID.KeepTogether = True
        Me.ATTORNEYPAID.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 271.0!)
        Me.ATTORNEYPAID.Multiline = True
        Me.ATTORNEYPAID.Name = "ATTORNEYPAID"
        Me.ATTORNEYPAID.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.ATTORNEYPAID.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.ATTORNEYPAID.StylePriority.UseTextAlignment = False
        Me.ATTORNEYPAID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.ATTORNEYPAID.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox32
        '
        Me.Textbox32.BorderColor = System.Drawing.Color.Black
        Me.Textbox32.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox32.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox32.BorderWidth = 1.0!
        Me.Textbox32.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox32.KeepTogether = True
        Me.Textbox32.LocationFloat = New DevExpress.Utils.PointFloat(278.53!, 289.0!)
        Me.Textbox32.Multiline = True
        Me.Textbox32.Name = "Textbox32"
        Me.Textbox32.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox32.SizeF = New System.Drawing.SizeF(250.0!, 17.0!)
        Me.Textbox32.StylePriority.UseTextAlignment = False
        Me.Textbox32.Text = "Box 13a: Postponed / late contrib. "
        Me.Textbox32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Deferral409A
        '
        Me.Deferral409A.BorderColor = System.Drawing.Color.Black
        Me.Deferral409A.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Deferral409A.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Deferral409A.BorderWidth = 1.0!
        Me.Deferral409A.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([Postponed] > 0, [Postponed], ''))")})
        Me.Deferral409A.KeepTogether = True
        Me.Deferral409A.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 289.0!)
        Me.Deferral409A.Multiline = True
        Me.Deferral409A.Name = "Deferral409A"
        Me.Deferral409A.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Deferral409A.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Deferral409A.StylePriority.UseTextAlignment = False
        Me.Deferral409A.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Deferral409A.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox34
        '
        Me.Textbox34.BorderColor = System.Drawing.Color.Black
        Me.Textbox34.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox34.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox34.BorderWidth = 1.0!
        Me.Textbox34.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox34.KeepTogether = True
        Me.Textbox34.LocationFloat = New DevExpress.Utils.PointFloat(278.53!, 307.0!)
        Me.Textbox34.Multiline = True
        Me.Textbox34.Name = "Textbox34"
        Me.Textbox34.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox34.SizeF = New System.Drawing.SizeF(250.0!, 17.0!)
        Me.Textbox34.StylePriority.UseTextAlignment = False
        Me.Textbox34.Text = "Box 14a: Repayments "
        Me.Textbox34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Income409A
        '
        Me.Income409A.BorderColor = System.Drawing.Color.Black
        Me.Income409A.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Income409A.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Income409A.BorderWidth = 1.0!
        Me.Income409A.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([Repayments] > 0, [Repayments], ''))")})
        Me.Income409A.KeepTogether = True
        Me.Income409A.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 307.0!)
        Me.Income409A.Multiline = True
        Me.Income409A.Name = "Income409A"
        Me.Income409A.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Income409A.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Income409A.StylePriority.UseTextAlignment = False
        Me.Income409A.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Income409A.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox36
        '
        Me.Textbox36.BorderColor = System.Drawing.Color.Black
        Me.Textbox36.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox36.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox36.BorderWidth = 1.0!
        Me.Textbox36.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox36.KeepTogether = True
        Me.Textbox36.LocationFloat = New DevExpress.Utils.PointFloat(278.53!, 325.0!)
        Me.Textbox36.Multiline = True
        Me.Textbox36.Name = "Textbox36"
        Me.Textbox36.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox36.SizeF = New System.Drawing.SizeF(250.0!, 17.0!)
        Me.Textbox36.StylePriority.UseTextAlignment = False
        Me.Textbox36.Text = "Box 15a: FMV of certain specified assets "
        Me.Textbox36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'STATETX1
        '
        Me.STATETX1.BorderColor = System.Drawing.Color.Black
        Me.STATETX1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.STATETX1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.STATETX1.BorderWidth = 1.0!
        Me.STATETX1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble(Iif([AssetFairMarket] > 0, [AssetFairMarket], ''))")})
        Me.STATETX1.KeepTogether = True
        Me.STATETX1.LocationFloat = New DevExpress.Utils.PointFloat(545.24!, 325.0!)
        Me.STATETX1.Multiline = True
        Me.STATETX1.Name = "STATETX1"
        Me.STATETX1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.STATETX1.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.STATETX1.StylePriority.UseTextAlignment = False
        Me.STATETX1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.STATETX1.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Line4
        '
        Me.Line4.Angle = 90
        Me.Line4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line4.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Line4.ForeColor = System.Drawing.Color.Black
        Me.Line4.LocationFloat = New DevExpress.Utils.PointFloat(30.0!, 355.0!)
        Me.Line4.Name = "Line4"
        Me.Line4.Shape = ShapeLine5
        Me.Line4.SizeF = New System.Drawing.SizeF(640.24!, 2.0!)
        Me.Line4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        Me.TxtTitle.LocationFloat = New DevExpress.Utils.PointFloat(23.0!, 7.0!)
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
        Me.Line2.LocationFloat = New DevExpress.Utils.PointFloat(20.0!, 40.0!)
        Me.Line2.Name = "Line2"
        Me.Line2.Shape = ShapeLine6
        Me.Line2.SizeF = New System.Drawing.SizeF(700.0!, 2.0!)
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
        CustomSqlQuery2.Sql = "SELECT [Id], [TaxId], [name1], [name2], [address1], [address2], [city], [state], " & _
    "[zip], [location], [Type], [Kind], [contactname], [Phone], [CompContactEmail], [" & _
    "EmployerFaxNum] FROM [vwFilers]"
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
        'rpt_info5498totals
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMarginBand1, Me.BottomMarginBand1, Me.Tablix1, Me.PageHeaderBand1, Me.PageFooterBand1})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.DataSetReports})
        Me.DisplayName = "info5498totals"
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
    Private WithEvents GrossDistrib As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox8 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents CountOfCOMPFEDID As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox21 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents OTHER_INC As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox22 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents FEDTX_WH As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox23 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents FISH_BOAT As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox24 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents MED_PMTS As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox25 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents NONEE_COM As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox26 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents SUB_PMTS As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox27 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents CROP_INS As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox30 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents PARACHUTE As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox29 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents ATTORNEYPAID As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox32 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Deferral409A As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox34 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Income409A As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox36 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents STATETX1 As DevExpress.XtraReports.UI.XRLabel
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
