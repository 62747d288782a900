<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpt_infow3
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Dim ShapeLine1 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine2 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(rpt_infow3))
        TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Tablix1 = New DevExpress.XtraReports.UI.DetailBand()
        Details_table = New DevExpress.XtraReports.UI.XRTable()
        XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Rectangle1 = New DevExpress.XtraReports.UI.XRPanel()
        Textbox5 = New DevExpress.XtraReports.UI.XRLabel()
        FEDERALID = New DevExpress.XtraReports.UI.XRLabel()
        Line3 = New DevExpress.XtraReports.UI.XRShape()
        Textbox4 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox20 = New DevExpress.XtraReports.UI.XRLabel()
        WAGES = New DevExpress.XtraReports.UI.XRLabel()
        Textbox8 = New DevExpress.XtraReports.UI.XRLabel()
        CountOfCOMPFEDID = New DevExpress.XtraReports.UI.XRLabel()
        Textbox21 = New DevExpress.XtraReports.UI.XRLabel()
        FEDTX_WH = New DevExpress.XtraReports.UI.XRLabel()
        Textbox22 = New DevExpress.XtraReports.UI.XRLabel()
        SS_WAGES = New DevExpress.XtraReports.UI.XRLabel()
        Textbox23 = New DevExpress.XtraReports.UI.XRLabel()
        SSTX_WH = New DevExpress.XtraReports.UI.XRLabel()
        Textbox24 = New DevExpress.XtraReports.UI.XRLabel()
        MED_WAGES = New DevExpress.XtraReports.UI.XRLabel()
        Textbox25 = New DevExpress.XtraReports.UI.XRLabel()
        MEDTX_WH = New DevExpress.XtraReports.UI.XRLabel()
        Textbox26 = New DevExpress.XtraReports.UI.XRLabel()
        SS_TIPS = New DevExpress.XtraReports.UI.XRLabel()
        Textbox27 = New DevExpress.XtraReports.UI.XRLabel()
        ALLOC_TPS = New DevExpress.XtraReports.UI.XRLabel()
        Textbox29 = New DevExpress.XtraReports.UI.XRLabel()
        DEP_BENF = New DevExpress.XtraReports.UI.XRLabel()
        Textbox31 = New DevExpress.XtraReports.UI.XRLabel()
        NON_PLAN = New DevExpress.XtraReports.UI.XRLabel()
        Textbox32 = New DevExpress.XtraReports.UI.XRLabel()
        AmtA = New DevExpress.XtraReports.UI.XRLabel()
        Textbox33 = New DevExpress.XtraReports.UI.XRLabel()
        AmtB = New DevExpress.XtraReports.UI.XRLabel()
        Textbox34 = New DevExpress.XtraReports.UI.XRLabel()
        AmtC = New DevExpress.XtraReports.UI.XRLabel()
        Textbox35 = New DevExpress.XtraReports.UI.XRLabel()
        AmtD = New DevExpress.XtraReports.UI.XRLabel()
        Textbox40 = New DevExpress.XtraReports.UI.XRLabel()
        Other1 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox41 = New DevExpress.XtraReports.UI.XRLabel()
        Other2 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox42 = New DevExpress.XtraReports.UI.XRLabel()
        Other3 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox36 = New DevExpress.XtraReports.UI.XRLabel()
        STWGS_LN1 = New DevExpress.XtraReports.UI.XRLabel()
        STWGS_LN2 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox37 = New DevExpress.XtraReports.UI.XRLabel()
        STTX_LN1 = New DevExpress.XtraReports.UI.XRLabel()
        STTX_LN2 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox38 = New DevExpress.XtraReports.UI.XRLabel()
        LOCWG_LN1 = New DevExpress.XtraReports.UI.XRLabel()
        LOCWG_LN2 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox39 = New DevExpress.XtraReports.UI.XRLabel()
        LOCTX_LN2 = New DevExpress.XtraReports.UI.XRLabel()
        LOCTX_LN1 = New DevExpress.XtraReports.UI.XRLabel()
        PageHeaderBand1 = New DevExpress.XtraReports.UI.PageHeaderBand()
        TxtTitle = New DevExpress.XtraReports.UI.XRLabel()
        txtDate = New DevExpress.XtraReports.UI.XRLabel()
        Line2 = New DevExpress.XtraReports.UI.XRShape()
        Me.DataSetReports = New DevExpress.DataAccess.Sql.SqlDataSource(components)
        PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        CType(Details_table, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, ComponentModel.ISupportInitialize).BeginInit()
        '
        'TopMarginBand1
        '
        TopMarginBand1.HeightF = 50.0!
        TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        BottomMarginBand1.HeightF = 50.0!
        BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'Tablix1
        '
        Tablix1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Details_table})
        Tablix1.HeightF = 610.0!
        Tablix1.MultiColumn.ColumnSpacing = 50.0!
        Tablix1.Name = "Tablix1"
        '
        'Details_table
        '
        Details_table.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 0.0!)
        Details_table.Name = "Details_table"
        Details_table.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {XrTableRow1})
        Details_table.SizeF = New Drawing.SizeF(715.0!, 600.0!)
        '
        'XrTableRow1
        '
        XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {XrTableCell1})
        XrTableRow1.Name = "XrTableRow1"
        XrTableRow1.Weight = 1R
        '
        'XrTableCell1
        '
        XrTableCell1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Rectangle1})
        XrTableCell1.Name = "XrTableCell1"
        XrTableCell1.Weight = 1R
        '
        'Rectangle1
        '
        Rectangle1.BorderColor = Drawing.Color.Black
        Rectangle1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Rectangle1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Rectangle1.BorderWidth = 1.0!
        Rectangle1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Textbox5, FEDERALID, Line3, Textbox4, Textbox20, WAGES, Textbox8, CountOfCOMPFEDID, Textbox21, FEDTX_WH, Textbox22, SS_WAGES, Textbox23, SSTX_WH, Textbox24, MED_WAGES, Textbox25, MEDTX_WH, Textbox26, SS_TIPS, Textbox27, ALLOC_TPS, Textbox29, DEP_BENF, Textbox31, NON_PLAN, Textbox32, AmtA, Textbox33, AmtB, Textbox34, AmtC, Textbox35, AmtD, Textbox40, Other1, Textbox41, Other2, Textbox42, Other3, Textbox36, STWGS_LN1, STWGS_LN2, Textbox37, STTX_LN1, STTX_LN2, Textbox38, LOCWG_LN1, LOCWG_LN2, Textbox39, LOCTX_LN2, LOCTX_LN1})
        Rectangle1.LocationFloat = New DevExpress.Utils.PointFloat(9.536743E-07!, 0.0!)
        Rectangle1.Name = "Rectangle1"
        Rectangle1.SizeF = New Drawing.SizeF(705.0!, 592.1802!)
        '
        'Textbox5
        '
        Textbox5.BorderColor = Drawing.Color.Black
        Textbox5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox5.BorderWidth = 1.0!
        Textbox5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Trim([P_NAME] + ' ' + [P_NAME2])")})
        Textbox5.Font = New Drawing.Font("Arial", 12.0!, Drawing.FontStyle.Bold)
        Textbox5.KeepTogether = True
        Textbox5.LocationFloat = New DevExpress.Utils.PointFloat(155.0!, 5.0!)
        Textbox5.Multiline = True
        Textbox5.Name = "Textbox5"
        Textbox5.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox5.SizeF = New Drawing.SizeF(400.0!, 25.0!)
        Textbox5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'FEDERALID
        '
        FEDERALID.BorderColor = Drawing.Color.Black
        FEDERALID.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        FEDERALID.Borders = DevExpress.XtraPrinting.BorderSide.None
        FEDERALID.BorderWidth = 1.0!
        FEDERALID.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[FEDERALID]")})
        FEDERALID.Font = New Drawing.Font("Arial", 11.0!, Drawing.FontStyle.Bold)
        FEDERALID.KeepTogether = True
        FEDERALID.LocationFloat = New DevExpress.Utils.PointFloat(270.0!, 33.0!)
        FEDERALID.Multiline = True
        FEDERALID.Name = "FEDERALID"
        FEDERALID.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        FEDERALID.SizeF = New Drawing.SizeF(150.0!, 25.0!)
        FEDERALID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Line3
        '
        Line3.Angle = 90
        Line3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Line3.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Line3.ForeColor = Drawing.Color.Black
        Line3.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 580.0!)
        Line3.Name = "Line3"
        Line3.Shape = ShapeLine1
        Line3.SizeF = New Drawing.SizeF(648.23!, 2.0!)
        Line3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox4
        '
        Textbox4.BorderColor = Drawing.Color.Black
        Textbox4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox4.BorderWidth = 1.0!
        Textbox4.Font = New Drawing.Font("Arial", 11.0!, Drawing.FontStyle.Bold)
        Textbox4.KeepTogether = True
        Textbox4.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 89.66!)
        Textbox4.Multiline = True
        Textbox4.Name = "Textbox4"
        Textbox4.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox4.SizeF = New Drawing.SizeF(178.12!, 25.0!)
        Textbox4.Text = "W-2  (2024) "
        Textbox4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox20
        '
        Textbox20.BorderColor = Drawing.Color.Black
        Textbox20.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox20.BorderWidth = 1.0!
        Textbox20.Font = New Drawing.Font("Arial", 7.0!)
        Textbox20.KeepTogether = True
        Textbox20.LocationFloat = New DevExpress.Utils.PointFloat(278.0!, 110.78!)
        Textbox20.Multiline = True
        Textbox20.Name = "Textbox20"
        Textbox20.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox20.SizeF = New Drawing.SizeF(243.0!, 17.0!)
        Textbox20.StylePriority.UseTextAlignment = False
        Textbox20.Text = "Box 1: Wages, tips, other compensation "
        Textbox20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'WAGES
        '
        WAGES.BorderColor = Drawing.Color.Black
        WAGES.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        WAGES.Borders = DevExpress.XtraPrinting.BorderSide.None
        WAGES.BorderWidth = 1.0!
        WAGES.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble([WAGES])")})
        WAGES.KeepTogether = True
        WAGES.LocationFloat = New DevExpress.Utils.PointFloat(530.31!, 110.78!)
        WAGES.Multiline = True
        WAGES.Name = "WAGES"
        WAGES.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        WAGES.SizeF = New Drawing.SizeF(120.0!, 17.0!)
        WAGES.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        WAGES.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox8
        '
        Textbox8.BorderColor = Drawing.Color.Black
        Textbox8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox8.BorderWidth = 1.0!
        Textbox8.Font = New Drawing.Font("Arial", 11.0!)
        Textbox8.KeepTogether = True
        Textbox8.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 116.75!)
        Textbox8.Multiline = True
        Textbox8.Name = "Textbox8"
        Textbox8.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox8.SizeF = New Drawing.SizeF(110.42!, 25.0!)
        Textbox8.Text = "Form(s) Filed:"
        Textbox8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'CountOfCOMPFEDID
        '
        CountOfCOMPFEDID.BorderColor = Drawing.Color.Black
        CountOfCOMPFEDID.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        CountOfCOMPFEDID.Borders = DevExpress.XtraPrinting.BorderSide.None
        CountOfCOMPFEDID.BorderWidth = 1.0!
        CountOfCOMPFEDID.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CountOfCOMPFEDID]")})
        CountOfCOMPFEDID.Font = New Drawing.Font("Arial", 11.0!, Drawing.FontStyle.Bold)
        CountOfCOMPFEDID.KeepTogether = True
        CountOfCOMPFEDID.LocationFloat = New DevExpress.Utils.PointFloat(151.0!, 116.75!)
        CountOfCOMPFEDID.Multiline = True
        CountOfCOMPFEDID.Name = "CountOfCOMPFEDID"
        CountOfCOMPFEDID.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        CountOfCOMPFEDID.SizeF = New Drawing.SizeF(100.0!, 25.0!)
        CountOfCOMPFEDID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        CountOfCOMPFEDID.TextFormatString = "{0:#,0;(#,0)}"
        '
        'Textbox21
        '
        Textbox21.BorderColor = Drawing.Color.Black
        Textbox21.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox21.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox21.BorderWidth = 1.0!
        Textbox21.Font = New Drawing.Font("Arial", 7.0!)
        Textbox21.KeepTogether = True
        Textbox21.LocationFloat = New DevExpress.Utils.PointFloat(278.0!, 128.5!)
        Textbox21.Multiline = True
        Textbox21.Name = "Textbox21"
        Textbox21.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox21.SizeF = New Drawing.SizeF(243.0!, 17.0!)
        Textbox21.StylePriority.UseTextAlignment = False
        Textbox21.Text = "Box 2: Federal income tax withheld"
        Textbox21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'FEDTX_WH
        '
        FEDTX_WH.BorderColor = Drawing.Color.Black
        FEDTX_WH.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        FEDTX_WH.Borders = DevExpress.XtraPrinting.BorderSide.None
        FEDTX_WH.BorderWidth = 1.0!
        FEDTX_WH.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble([FEDTX_WH])")})
        FEDTX_WH.KeepTogether = True
        FEDTX_WH.LocationFloat = New DevExpress.Utils.PointFloat(530.31!, 128.5!)
        FEDTX_WH.Multiline = True
        FEDTX_WH.Name = "FEDTX_WH"
        FEDTX_WH.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        FEDTX_WH.SizeF = New Drawing.SizeF(120.0!, 17.0!)
        FEDTX_WH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        FEDTX_WH.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox22
        '
        Textbox22.BorderColor = Drawing.Color.Black
        Textbox22.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox22.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox22.BorderWidth = 1.0!
        Textbox22.Font = New Drawing.Font("Arial", 7.0!)
        Textbox22.KeepTogether = True
        Textbox22.LocationFloat = New DevExpress.Utils.PointFloat(278.0!, 146.5!)
        Textbox22.Multiline = True
        Textbox22.Name = "Textbox22"
        Textbox22.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox22.SizeF = New Drawing.SizeF(243.0!, 17.0!)
        Textbox22.StylePriority.UseTextAlignment = False
        Textbox22.Text = "Box 3: Social security wages"
        Textbox22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'SS_WAGES
        '
        SS_WAGES.BorderColor = Drawing.Color.Black
        SS_WAGES.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        SS_WAGES.Borders = DevExpress.XtraPrinting.BorderSide.None
        SS_WAGES.BorderWidth = 1.0!
        SS_WAGES.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble([SS_WAGES])")})
        SS_WAGES.KeepTogether = True
        SS_WAGES.LocationFloat = New DevExpress.Utils.PointFloat(530.31!, 146.5!)
        SS_WAGES.Multiline = True
        SS_WAGES.Name = "SS_WAGES"
        SS_WAGES.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        SS_WAGES.SizeF = New Drawing.SizeF(120.0!, 17.0!)
        SS_WAGES.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        SS_WAGES.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox23
        '
        Textbox23.BorderColor = Drawing.Color.Black
        Textbox23.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox23.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox23.BorderWidth = 1.0!
        Textbox23.Font = New Drawing.Font("Arial", 7.0!)
        Textbox23.KeepTogether = True
        Textbox23.LocationFloat = New DevExpress.Utils.PointFloat(278.0!, 165.0!)
        Textbox23.Multiline = True
        Textbox23.Name = "Textbox23"
        Textbox23.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox23.SizeF = New Drawing.SizeF(243.0!, 17.0!)
        Textbox23.StylePriority.UseTextAlignment = False
        Textbox23.Text = "Box 4: Social security tax withheld  "
        Textbox23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'SSTX_WH
        '
        SSTX_WH.BorderColor = Drawing.Color.Black
        SSTX_WH.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        SSTX_WH.Borders = DevExpress.XtraPrinting.BorderSide.None
        SSTX_WH.BorderWidth = 1.0!
        SSTX_WH.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble([SSTX_WH])")})
        SSTX_WH.KeepTogether = True
        SSTX_WH.LocationFloat = New DevExpress.Utils.PointFloat(530.31!, 165.0!)
        SSTX_WH.Multiline = True
        SSTX_WH.Name = "SSTX_WH"
        SSTX_WH.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        SSTX_WH.SizeF = New Drawing.SizeF(120.0!, 17.0!)
        SSTX_WH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        SSTX_WH.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox24
        '
        Textbox24.BorderColor = Drawing.Color.Black
        Textbox24.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox24.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox24.BorderWidth = 1.0!
        Textbox24.Font = New Drawing.Font("Arial", 7.0!)
        Textbox24.KeepTogether = True
        Textbox24.LocationFloat = New DevExpress.Utils.PointFloat(278.0!, 183.0!)
        Textbox24.Multiline = True
        Textbox24.Name = "Textbox24"
        Textbox24.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox24.SizeF = New Drawing.SizeF(243.0!, 17.0!)
        Textbox24.StylePriority.UseTextAlignment = False
        Textbox24.Text = "Box 5: Medicare wages and tips  "
        Textbox24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'MED_WAGES
        '
        MED_WAGES.BorderColor = Drawing.Color.Black
        MED_WAGES.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        MED_WAGES.Borders = DevExpress.XtraPrinting.BorderSide.None
        MED_WAGES.BorderWidth = 1.0!
        MED_WAGES.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble([MED_WAGES])")})
        MED_WAGES.KeepTogether = True
        MED_WAGES.LocationFloat = New DevExpress.Utils.PointFloat(530.31!, 183.0!)
        MED_WAGES.Multiline = True
        MED_WAGES.Name = "MED_WAGES"
        MED_WAGES.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        MED_WAGES.SizeF = New Drawing.SizeF(120.0!, 17.0!)
        MED_WAGES.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        MED_WAGES.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox25
        '
        Textbox25.BorderColor = Drawing.Color.Black
        Textbox25.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox25.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox25.BorderWidth = 1.0!
        Textbox25.Font = New Drawing.Font("Arial", 7.0!)
        Textbox25.KeepTogether = True
        Textbox25.LocationFloat = New DevExpress.Utils.PointFloat(278.0!, 201.5!)
        Textbox25.Multiline = True
        Textbox25.Name = "Textbox25"
        Textbox25.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox25.SizeF = New Drawing.SizeF(243.0!, 17.0!)
        Textbox25.StylePriority.UseTextAlignment = False
        Textbox25.Text = "Box 6: Medicare tax withheld   "
        Textbox25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'MEDTX_WH
        '
        MEDTX_WH.BorderColor = Drawing.Color.Black
        MEDTX_WH.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        MEDTX_WH.Borders = DevExpress.XtraPrinting.BorderSide.None
        MEDTX_WH.BorderWidth = 1.0!
        MEDTX_WH.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble([MEDTX_WH])")})
        MEDTX_WH.KeepTogether = True
        MEDTX_WH.LocationFloat = New DevExpress.Utils.PointFloat(530.31!, 201.5!)
        MEDTX_WH.Multiline = True
        MEDTX_WH.Name = "MEDTX_WH"
        MEDTX_WH.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        MEDTX_WH.SizeF = New Drawing.SizeF(120.0!, 17.0!)
        MEDTX_WH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        MEDTX_WH.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox26
        '
        Textbox26.BorderColor = Drawing.Color.Black
        Textbox26.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox26.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox26.BorderWidth = 1.0!
        Textbox26.Font = New Drawing.Font("Arial", 7.0!)
        Textbox26.KeepTogether = True
        Textbox26.LocationFloat = New DevExpress.Utils.PointFloat(278.0!, 219.5!)
        Textbox26.Multiline = True
        Textbox26.Name = "Textbox26"
        Textbox26.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox26.SizeF = New Drawing.SizeF(243.0!, 17.0!)
        Textbox26.StylePriority.UseTextAlignment = False
        Textbox26.Text = "Box 7: Social security tips   "
        Textbox26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'SS_TIPS
        '
        SS_TIPS.BorderColor = Drawing.Color.Black
        SS_TIPS.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        SS_TIPS.Borders = DevExpress.XtraPrinting.BorderSide.None
        SS_TIPS.BorderWidth = 1.0!
        SS_TIPS.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble([SS_TIPS])")})
        SS_TIPS.KeepTogether = True
        SS_TIPS.LocationFloat = New DevExpress.Utils.PointFloat(530.31!, 219.5!)
        SS_TIPS.Multiline = True
        SS_TIPS.Name = "SS_TIPS"
        SS_TIPS.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        SS_TIPS.SizeF = New Drawing.SizeF(120.0!, 17.0!)
        SS_TIPS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        SS_TIPS.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox27
        '
        Textbox27.BorderColor = Drawing.Color.Black
        Textbox27.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox27.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox27.BorderWidth = 1.0!
        Textbox27.Font = New Drawing.Font("Arial", 7.0!)
        Textbox27.KeepTogether = True
        Textbox27.LocationFloat = New DevExpress.Utils.PointFloat(278.0!, 237.5!)
        Textbox27.Multiline = True
        Textbox27.Name = "Textbox27"
        Textbox27.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox27.SizeF = New Drawing.SizeF(243.0!, 17.0!)
        Textbox27.StylePriority.UseTextAlignment = False
        Textbox27.Text = "Box 8: Allocated tips   "
        Textbox27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'ALLOC_TPS
        '
        ALLOC_TPS.BorderColor = Drawing.Color.Black
        ALLOC_TPS.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        ALLOC_TPS.Borders = DevExpress.XtraPrinting.BorderSide.None
        ALLOC_TPS.BorderWidth = 1.0!
        ALLOC_TPS.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble([ALLOC_TPS])")})
        ALLOC_TPS.KeepTogether = True
        ALLOC_TPS.LocationFloat = New DevExpress.Utils.PointFloat(530.31!, 237.5!)
        ALLOC_TPS.Multiline = True
        ALLOC_TPS.Name = "ALLOC_TPS"
        ALLOC_TPS.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        ALLOC_TPS.SizeF = New Drawing.SizeF(120.0!, 17.0!)
        ALLOC_TPS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        ALLOC_TPS.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox29
        '
        Textbox29.BorderColor = Drawing.Color.Black
        Textbox29.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox29.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox29.BorderWidth = 1.0!
        Textbox29.Font = New Drawing.Font("Arial", 7.0!)
        Textbox29.KeepTogether = True
        Textbox29.LocationFloat = New DevExpress.Utils.PointFloat(278.0!, 255.5!)
        Textbox29.Multiline = True
        Textbox29.Name = "Textbox29"
        Textbox29.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox29.SizeF = New Drawing.SizeF(243.0!, 17.0!)
        Textbox29.StylePriority.UseTextAlignment = False
        Textbox29.Text = "Box 10: Dependent care benefits"
        Textbox29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'DEP_BENF
        '
        DEP_BENF.BorderColor = Drawing.Color.Black
        DEP_BENF.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        DEP_BENF.Borders = DevExpress.XtraPrinting.BorderSide.None
        DEP_BENF.BorderWidth = 1.0!
        DEP_BENF.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble([DEP_BENF])")})
        DEP_BENF.KeepTogether = True
        DEP_BENF.LocationFloat = New DevExpress.Utils.PointFloat(530.31!, 255.5!)
        DEP_BENF.Multiline = True
        DEP_BENF.Name = "DEP_BENF"
        DEP_BENF.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        DEP_BENF.SizeF = New Drawing.SizeF(120.0!, 17.0!)
        DEP_BENF.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        DEP_BENF.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox31
        '
        Textbox31.BorderColor = Drawing.Color.Black
        Textbox31.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox31.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox31.BorderWidth = 1.0!
        Textbox31.Font = New Drawing.Font("Arial", 7.0!)
        Textbox31.KeepTogether = True
        Textbox31.LocationFloat = New DevExpress.Utils.PointFloat(278.0!, 274.0!)
        Textbox31.Multiline = True
        Textbox31.Name = "Textbox31"
        Textbox31.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox31.SizeF = New Drawing.SizeF(243.0!, 17.0!)
        Textbox31.StylePriority.UseTextAlignment = False
        Textbox31.Text = "Box 11: Nonqualified plans "
        Textbox31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'NON_PLAN
        '
        NON_PLAN.BorderColor = Drawing.Color.Black
        NON_PLAN.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        NON_PLAN.Borders = DevExpress.XtraPrinting.BorderSide.None
        NON_PLAN.BorderWidth = 1.0!
        NON_PLAN.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble([NON_PLAN])")})
        NON_PLAN.KeepTogether = True
        NON_PLAN.LocationFloat = New DevExpress.Utils.PointFloat(530.31!, 274.0!)
        NON_PLAN.Multiline = True
        NON_PLAN.Name = "NON_PLAN"
        NON_PLAN.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        NON_PLAN.SizeF = New Drawing.SizeF(120.0!, 17.0!)
        NON_PLAN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        NON_PLAN.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox32
        '
        Textbox32.BorderColor = Drawing.Color.Black
        Textbox32.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox32.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox32.BorderWidth = 1.0!
        Textbox32.Font = New Drawing.Font("Arial", 7.0!)
        Textbox32.KeepTogether = True
        Textbox32.LocationFloat = New DevExpress.Utils.PointFloat(278.0!, 292.0!)
        Textbox32.Multiline = True
        Textbox32.Name = "Textbox32"
        Textbox32.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox32.SizeF = New Drawing.SizeF(243.0!, 17.0!)
        Textbox32.StylePriority.UseTextAlignment = False
        Textbox32.Text = "Box 12a  "
        Textbox32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'AmtA
        '
        AmtA.BorderColor = Drawing.Color.Black
        AmtA.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        AmtA.Borders = DevExpress.XtraPrinting.BorderSide.None
        AmtA.BorderWidth = 1.0!
        AmtA.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble([AmtA])")})
        AmtA.KeepTogether = True
        AmtA.LocationFloat = New DevExpress.Utils.PointFloat(530.31!, 292.0!)
        AmtA.Multiline = True
        AmtA.Name = "AmtA"
        AmtA.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        AmtA.SizeF = New Drawing.SizeF(120.0!, 17.0!)
        AmtA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        AmtA.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox33
        '
        Textbox33.BorderColor = Drawing.Color.Black
        Textbox33.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox33.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox33.BorderWidth = 1.0!
        Textbox33.Font = New Drawing.Font("Arial", 7.0!)
        Textbox33.KeepTogether = True
        Textbox33.LocationFloat = New DevExpress.Utils.PointFloat(278.0!, 310.0!)
        Textbox33.Multiline = True
        Textbox33.Name = "Textbox33"
        Textbox33.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox33.SizeF = New Drawing.SizeF(243.0!, 17.0!)
        Textbox33.StylePriority.UseTextAlignment = False
        Textbox33.Text = "Box 12b  "
        Textbox33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'AmtB
        '
        AmtB.BorderColor = Drawing.Color.Black
        AmtB.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        AmtB.Borders = DevExpress.XtraPrinting.BorderSide.None
        AmtB.BorderWidth = 1.0!
        AmtB.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble([AmtB])")})
        AmtB.KeepTogether = True
        AmtB.LocationFloat = New DevExpress.Utils.PointFloat(530.31!, 310.0!)
        AmtB.Multiline = True
        AmtB.Name = "AmtB"
        AmtB.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        AmtB.SizeF = New Drawing.SizeF(120.0!, 17.0!)
        AmtB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        AmtB.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox34
        '
        Textbox34.BorderColor = Drawing.Color.Black
        Textbox34.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox34.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox34.BorderWidth = 1.0!
        Textbox34.Font = New Drawing.Font("Arial", 7.0!)
        Textbox34.KeepTogether = True
        Textbox34.LocationFloat = New DevExpress.Utils.PointFloat(278.0!, 328.0!)
        Textbox34.Multiline = True
        Textbox34.Name = "Textbox34"
        Textbox34.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox34.SizeF = New Drawing.SizeF(243.0!, 17.0!)
        Textbox34.StylePriority.UseTextAlignment = False
        Textbox34.Text = "Box 12c  "
        Textbox34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'AmtC
        '
        AmtC.BorderColor = Drawing.Color.Black
        AmtC.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        AmtC.Borders = DevExpress.XtraPrinting.BorderSide.None
        AmtC.BorderWidth = 1.0!
        AmtC.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble([AmtC])")})
        AmtC.KeepTogether = True
        AmtC.LocationFloat = New DevExpress.Utils.PointFloat(530.31!, 328.0!)
        AmtC.Multiline = True
        AmtC.Name = "AmtC"
        AmtC.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        AmtC.SizeF = New Drawing.SizeF(120.0!, 17.0!)
        AmtC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        AmtC.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox35
        '
        Textbox35.BorderColor = Drawing.Color.Black
        Textbox35.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox35.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox35.BorderWidth = 1.0!
        Textbox35.Font = New Drawing.Font("Arial", 7.0!)
        Textbox35.KeepTogether = True
        Textbox35.LocationFloat = New DevExpress.Utils.PointFloat(278.0!, 346.0!)
        Textbox35.Multiline = True
        Textbox35.Name = "Textbox35"
        Textbox35.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox35.SizeF = New Drawing.SizeF(243.0!, 17.0!)
        Textbox35.StylePriority.UseTextAlignment = False
        Textbox35.Text = "Box 12d  "
        Textbox35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'AmtD
        '
        AmtD.BorderColor = Drawing.Color.Black
        AmtD.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        AmtD.Borders = DevExpress.XtraPrinting.BorderSide.None
        AmtD.BorderWidth = 1.0!
        AmtD.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble([AmtD])")})
        AmtD.KeepTogether = True
        AmtD.LocationFloat = New DevExpress.Utils.PointFloat(530.31!, 346.0!)
        AmtD.Multiline = True
        AmtD.Name = "AmtD"
        AmtD.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        AmtD.SizeF = New Drawing.SizeF(120.0!, 17.0!)
        AmtD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        AmtD.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox40
        '
        Textbox40.BorderColor = Drawing.Color.Black
        Textbox40.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox40.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox40.BorderWidth = 1.0!
        Textbox40.Font = New Drawing.Font("Arial", 7.0!)
        Textbox40.KeepTogether = True
        Textbox40.LocationFloat = New DevExpress.Utils.PointFloat(278.0!, 364.0!)
        Textbox40.Multiline = True
        Textbox40.Name = "Textbox40"
        Textbox40.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox40.SizeF = New Drawing.SizeF(243.0!, 17.0!)
        Textbox40.StylePriority.UseTextAlignment = False
        Textbox40.Text = "Box 14a  "
        Textbox40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Other1
        '
        Other1.BorderColor = Drawing.Color.Black
        Other1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Other1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Other1.BorderWidth = 1.0!
        Other1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble([Other1])")})
        Other1.KeepTogether = True
        Other1.LocationFloat = New DevExpress.Utils.PointFloat(530.31!, 364.0!)
        Other1.Multiline = True
        Other1.Name = "Other1"
        Other1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Other1.SizeF = New Drawing.SizeF(120.0!, 17.0!)
        Other1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Other1.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox41
        '
        Textbox41.BorderColor = Drawing.Color.Black
        Textbox41.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox41.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox41.BorderWidth = 1.0!
        Textbox41.Font = New Drawing.Font("Arial", 7.0!)
        Textbox41.KeepTogether = True
        Textbox41.LocationFloat = New DevExpress.Utils.PointFloat(278.0!, 382.0!)
        Textbox41.Multiline = True
        Textbox41.Name = "Textbox41"
        Textbox41.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox41.SizeF = New Drawing.SizeF(243.0!, 17.0!)
        Textbox41.StylePriority.UseTextAlignment = False
        Textbox41.Text = "Box 14b "
        Textbox41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Other2
        '
        Other2.BorderColor = Drawing.Color.Black
        Other2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Other2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Other2.BorderWidth = 1.0!
        Other2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble([Other2])")})
        Other2.KeepTogether = True
        Other2.LocationFloat = New DevExpress.Utils.PointFloat(530.31!, 382.0!)
        Other2.Multiline = True
        Other2.Name = "Other2"
        Other2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Other2.SizeF = New Drawing.SizeF(120.0!, 17.0!)
        Other2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Other2.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox42
        '
        Textbox42.BorderColor = Drawing.Color.Black
        Textbox42.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox42.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox42.BorderWidth = 1.0!
        Textbox42.Font = New Drawing.Font("Arial", 7.0!)
        Textbox42.KeepTogether = True
        Textbox42.LocationFloat = New DevExpress.Utils.PointFloat(278.0!, 400.0!)
        Textbox42.Multiline = True
        Textbox42.Name = "Textbox42"
        Textbox42.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox42.SizeF = New Drawing.SizeF(243.0!, 17.0!)
        Textbox42.StylePriority.UseTextAlignment = False
        Textbox42.Text = "Box 14c "
        Textbox42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Other3
        '
        Other3.BorderColor = Drawing.Color.Black
        Other3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Other3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Other3.BorderWidth = 1.0!
        Other3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble([Other3])")})
        Other3.KeepTogether = True
        Other3.LocationFloat = New DevExpress.Utils.PointFloat(530.31!, 400.0!)
        Other3.Multiline = True
        Other3.Name = "Other3"
        Other3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Other3.SizeF = New Drawing.SizeF(120.0!, 17.0!)
        Other3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Other3.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox36
        '
        Textbox36.BorderColor = Drawing.Color.Black
        Textbox36.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox36.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox36.BorderWidth = 1.0!
        Textbox36.Font = New Drawing.Font("Arial", 7.0!)
        Textbox36.KeepTogether = True
        Textbox36.LocationFloat = New DevExpress.Utils.PointFloat(278.0!, 418.0!)
        Textbox36.Multiline = True
        Textbox36.Name = "Textbox36"
        Textbox36.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox36.SizeF = New Drawing.SizeF(243.0!, 17.0!)
        Textbox36.StylePriority.UseTextAlignment = False
        Textbox36.Text = "Box 16: State wages, tips, etc.  "
        Textbox36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'STWGS_LN1
        '
        STWGS_LN1.BorderColor = Drawing.Color.Black
        STWGS_LN1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        STWGS_LN1.Borders = DevExpress.XtraPrinting.BorderSide.None
        STWGS_LN1.BorderWidth = 1.0!
        STWGS_LN1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble([STWGS_LN1])")})
        STWGS_LN1.KeepTogether = True
        STWGS_LN1.LocationFloat = New DevExpress.Utils.PointFloat(530.31!, 418.0!)
        STWGS_LN1.Multiline = True
        STWGS_LN1.Name = "STWGS_LN1"
        STWGS_LN1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        STWGS_LN1.SizeF = New Drawing.SizeF(120.0!, 17.0!)
        STWGS_LN1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        STWGS_LN1.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'STWGS_LN2
        '
        STWGS_LN2.BorderColor = Drawing.Color.Black
        STWGS_LN2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        STWGS_LN2.Borders = DevExpress.XtraPrinting.BorderSide.None
        STWGS_LN2.BorderWidth = 1.0!
        STWGS_LN2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble([STWGS_LN2])")})
        STWGS_LN2.KeepTogether = True
        STWGS_LN2.LocationFloat = New DevExpress.Utils.PointFloat(530.31!, 436.5!)
        STWGS_LN2.Multiline = True
        STWGS_LN2.Name = "STWGS_LN2"
        STWGS_LN2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        STWGS_LN2.SizeF = New Drawing.SizeF(120.0!, 17.0!)
        STWGS_LN2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        STWGS_LN2.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox37
        '
        Textbox37.BorderColor = Drawing.Color.Black
        Textbox37.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox37.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox37.BorderWidth = 1.0!
        Textbox37.Font = New Drawing.Font("Arial", 7.0!)
        Textbox37.KeepTogether = True
        Textbox37.LocationFloat = New DevExpress.Utils.PointFloat(278.0!, 455.0!)
        Textbox37.Multiline = True
        Textbox37.Name = "Textbox37"
        Textbox37.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox37.SizeF = New Drawing.SizeF(243.0!, 17.0!)
        Textbox37.StylePriority.UseTextAlignment = False
        Textbox37.Text = "Box 17: State income tax  "
        Textbox37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'STTX_LN1
        '
        STTX_LN1.BorderColor = Drawing.Color.Black
        STTX_LN1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        STTX_LN1.Borders = DevExpress.XtraPrinting.BorderSide.None
        STTX_LN1.BorderWidth = 1.0!
        STTX_LN1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble([STTX_LN1])")})
        STTX_LN1.KeepTogether = True
        STTX_LN1.LocationFloat = New DevExpress.Utils.PointFloat(530.31!, 455.0!)
        STTX_LN1.Multiline = True
        STTX_LN1.Name = "STTX_LN1"
        STTX_LN1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        STTX_LN1.SizeF = New Drawing.SizeF(120.0!, 17.0!)
        STTX_LN1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        STTX_LN1.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'STTX_LN2
        '
        STTX_LN2.BorderColor = Drawing.Color.Black
        STTX_LN2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        STTX_LN2.Borders = DevExpress.XtraPrinting.BorderSide.None
        STTX_LN2.BorderWidth = 1.0!
        STTX_LN2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble([STTX_LN2])")})
        STTX_LN2.KeepTogether = True
        STTX_LN2.LocationFloat = New DevExpress.Utils.PointFloat(530.31!, 473.0!)
        STTX_LN2.Multiline = True
        STTX_LN2.Name = "STTX_LN2"
        STTX_LN2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        STTX_LN2.SizeF = New Drawing.SizeF(120.0!, 17.0!)
        STTX_LN2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        STTX_LN2.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox38
        '
        Textbox38.BorderColor = Drawing.Color.Black
        Textbox38.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox38.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox38.BorderWidth = 1.0!
        Textbox38.Font = New Drawing.Font("Arial", 7.0!)
        Textbox38.KeepTogether = True
        Textbox38.LocationFloat = New DevExpress.Utils.PointFloat(278.0!, 492.0!)
        Textbox38.Multiline = True
        Textbox38.Name = "Textbox38"
        Textbox38.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox38.SizeF = New Drawing.SizeF(243.0!, 17.0!)
        Textbox38.StylePriority.UseTextAlignment = False
        Textbox38.Text = "Box 18: Local wages, tips, etc.    "
        Textbox38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'LOCWG_LN1
        '
        LOCWG_LN1.BorderColor = Drawing.Color.Black
        LOCWG_LN1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        LOCWG_LN1.Borders = DevExpress.XtraPrinting.BorderSide.None
        LOCWG_LN1.BorderWidth = 1.0!
        LOCWG_LN1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble([LOCWG_LN1])")})
        LOCWG_LN1.KeepTogether = True
        LOCWG_LN1.LocationFloat = New DevExpress.Utils.PointFloat(530.31!, 492.0!)
        LOCWG_LN1.Multiline = True
        LOCWG_LN1.Name = "LOCWG_LN1"
        LOCWG_LN1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        LOCWG_LN1.SizeF = New Drawing.SizeF(120.0!, 17.0!)
        LOCWG_LN1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        LOCWG_LN1.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'LOCWG_LN2
        '
        LOCWG_LN2.BorderColor = Drawing.Color.Black
        LOCWG_LN2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        LOCWG_LN2.Borders = DevExpress.XtraPrinting.BorderSide.None
        LOCWG_LN2.BorderWidth = 1.0!
        LOCWG_LN2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble([LOCWG_LN2])")})
        LOCWG_LN2.KeepTogether = True
        LOCWG_LN2.LocationFloat = New DevExpress.Utils.PointFloat(530.31!, 510.0!)
        LOCWG_LN2.Multiline = True
        LOCWG_LN2.Name = "LOCWG_LN2"
        LOCWG_LN2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        LOCWG_LN2.SizeF = New Drawing.SizeF(120.0!, 17.0!)
        LOCWG_LN2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        LOCWG_LN2.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox39
        '
        Textbox39.BorderColor = Drawing.Color.Black
        Textbox39.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox39.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox39.BorderWidth = 1.0!
        Textbox39.Font = New Drawing.Font("Arial", 7.0!)
        Textbox39.KeepTogether = True
        Textbox39.LocationFloat = New DevExpress.Utils.PointFloat(278.0!, 528.5!)
        Textbox39.Multiline = True
        Textbox39.Name = "Textbox39"
        Textbox39.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox39.SizeF = New Drawing.SizeF(243.0!, 17.0!)
        Textbox39.StylePriority.UseTextAlignment = False
        Textbox39.Text = "Box 19: Local income tax      "
        Textbox39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'LOCTX_LN2
        '
        LOCTX_LN2.BorderColor = Drawing.Color.Black
        LOCTX_LN2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        LOCTX_LN2.Borders = DevExpress.XtraPrinting.BorderSide.None
        LOCTX_LN2.BorderWidth = 1.0!
        LOCTX_LN2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble([LOCTX_LN2])")})
        LOCTX_LN2.KeepTogether = True
        LOCTX_LN2.LocationFloat = New DevExpress.Utils.PointFloat(530.31!, 528.5!)
        LOCTX_LN2.Multiline = True
        LOCTX_LN2.Name = "LOCTX_LN2"
        LOCTX_LN2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        LOCTX_LN2.SizeF = New Drawing.SizeF(120.0!, 17.0!)
        LOCTX_LN2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        LOCTX_LN2.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'LOCTX_LN1
        '
        LOCTX_LN1.BorderColor = Drawing.Color.Black
        LOCTX_LN1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        LOCTX_LN1.Borders = DevExpress.XtraPrinting.BorderSide.None
        LOCTX_LN1.BorderWidth = 1.0!
        LOCTX_LN1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "ToDouble([LOCTX_LN1])")})
        LOCTX_LN1.KeepTogether = True
        LOCTX_LN1.LocationFloat = New DevExpress.Utils.PointFloat(530.31!, 546.5!)
        LOCTX_LN1.Multiline = True
        LOCTX_LN1.Name = "LOCTX_LN1"
        LOCTX_LN1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        LOCTX_LN1.SizeF = New Drawing.SizeF(120.0!, 18.0!)
        LOCTX_LN1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        LOCTX_LN1.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'PageHeaderBand1
        '
        PageHeaderBand1.BorderColor = Drawing.Color.Black
        PageHeaderBand1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        PageHeaderBand1.Borders = DevExpress.XtraPrinting.BorderSide.None
        PageHeaderBand1.BorderWidth = 1.0!
        PageHeaderBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {TxtTitle, txtDate, Line2})
        PageHeaderBand1.HeightF = 45.0!
        PageHeaderBand1.Name = "PageHeaderBand1"
        PageHeaderBand1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TxtTitle
        '
        TxtTitle.BorderColor = Drawing.Color.Black
        TxtTitle.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        TxtTitle.Borders = DevExpress.XtraPrinting.BorderSide.None
        TxtTitle.BorderWidth = 1.0!
        TxtTitle.CanShrink = True
        TxtTitle.Font = New Drawing.Font("Arial", 16.0!, Drawing.FontStyle.Bold)
        TxtTitle.KeepTogether = True
        TxtTitle.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 7.0!)
        TxtTitle.Multiline = True
        TxtTitle.Name = "TxtTitle"
        TxtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        TxtTitle.SizeF = New Drawing.SizeF(266.67!, 32.0!)
        TxtTitle.Text = "Totals Report"
        TxtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'txtDate
        '
        txtDate.BorderColor = Drawing.Color.Black
        txtDate.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        txtDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        txtDate.BorderWidth = 1.0!
        txtDate.CanShrink = True
        txtDate.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Today()")})
        txtDate.Font = New Drawing.Font("Arial", 10.0!, Drawing.FontStyle.Bold)
        txtDate.KeepTogether = True
        txtDate.LocationFloat = New DevExpress.Utils.PointFloat(600.0!, 10.0!)
        txtDate.Multiline = True
        txtDate.Name = "txtDate"
        txtDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        txtDate.SizeF = New Drawing.SizeF(106.25!, 22.0!)
        txtDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        txtDate.TextFormatString = "{0:MM/dd/yyyy}"
        '
        'Line2
        '
        Line2.Angle = 90
        Line2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Line2.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Line2.ForeColor = Drawing.Color.Black
        Line2.LineWidth = 2
        Line2.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 40.0!)
        Line2.Name = "Line2"
        Line2.Shape = ShapeLine2
        Line2.SizeF = New Drawing.SizeF(705.0!, 2.0!)
        Line2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DataSetReports
        '
        Me.DataSetReports.ConnectionName = "TaxSoftware_2024"
        Me.DataSetReports.Name = "DataSetReports"
        Me.DataSetReports.ResultSchemaSerializable = resources.GetString("DataSetReports.ResultSchemaSerializable")
        '
        'PageFooter
        '
        PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrPageInfo1})
        PageFooter.HeightF = 50.0!
        PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(630.0!, 14.5!)
        XrPageInfo1.Name = "XrPageInfo1"
        XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrPageInfo1.SizeF = New Drawing.SizeF(100.0!, 23.0!)
        XrPageInfo1.StylePriority.UseTextAlignment = False
        XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        XrPageInfo1.TextFormatString = "Page {0} of {1}"
        '
        'rpt_infow3
        '
        Bands.AddRange(New DevExpress.XtraReports.UI.Band() {TopMarginBand1, BottomMarginBand1, Tablix1, PageHeaderBand1, PageFooter})
        ComponentStorage.AddRange(New ComponentModel.IComponent() {Me.DataSetReports})
        DisplayName = "infow3"
        Font = New Drawing.Font("Arial", 10.0!)
        Margins = New Drawing.Printing.Margins(50, 50, 50, 50)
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
    Private WithEvents Line3 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents Textbox4 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox20 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents WAGES As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox8 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents CountOfCOMPFEDID As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox21 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents FEDTX_WH As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox22 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents SS_WAGES As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox23 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents SSTX_WH As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox24 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents MED_WAGES As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox25 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents MEDTX_WH As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox26 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents SS_TIPS As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox27 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents ALLOC_TPS As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox29 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents DEP_BENF As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox31 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents NON_PLAN As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox32 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents AmtA As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox33 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents AmtB As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox34 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents AmtC As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox35 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents AmtD As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox40 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Other1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox41 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Other2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox42 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Other3 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox36 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents STWGS_LN1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents STWGS_LN2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox37 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents STTX_LN1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents STTX_LN2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox38 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents LOCWG_LN1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents LOCWG_LN2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox39 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents LOCTX_LN2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents LOCTX_LN1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents PageHeaderBand1 As DevExpress.XtraReports.UI.PageHeaderBand
    Private WithEvents TxtTitle As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtDate As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line2 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents DataSetReports As DevExpress.DataAccess.Sql.SqlDataSource
    Private WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Private WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
End Class
