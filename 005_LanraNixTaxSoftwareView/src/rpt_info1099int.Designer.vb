<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rpt_info1099int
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
        components = New System.ComponentModel.Container()
        Dim ShapeLine1 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim SelectQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column2 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression2 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column3 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column4 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression4 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column5 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression5 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column6 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression6 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column7 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression7 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column8 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression8 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column9 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression9 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column10 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression10 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column11 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression11 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column12 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression12 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column13 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression13 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column14 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression14 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column15 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression15 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column16 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression16 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column17 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression17 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column18 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression18 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column19 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression19 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column20 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression20 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column21 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression21 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column22 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression22 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column23 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression23 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column24 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression24 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column25 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression25 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column26 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression26 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column27 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression27 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column28 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression28 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column29 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression29 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column30 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression30 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column31 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression31 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column32 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression32 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column33 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression33 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column34 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression34 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column35 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression35 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column36 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression36 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column37 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression37 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column38 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression38 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column39 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression39 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column40 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression40 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column41 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression41 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column42 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression42 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column43 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression43 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column44 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression44 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column45 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression45 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column46 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression46 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column47 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression47 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim ColumnExpression48 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column48 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim Column49 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression49 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column50 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression50 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column51 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression51 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column52 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression52 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column53 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression53 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column54 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression54 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column55 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression55 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column56 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression56 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim ShapeLine2 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim ShapeLine3 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_info1099int))
        Detail = New DevExpress.XtraReports.UI.DetailBand()
        IsStateFiling1 = New DevExpress.XtraReports.UI.XRLabel()
        IsStateFiling2 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox14 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox16 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox37 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox158 = New DevExpress.XtraReports.UI.XRLabel()
        R_SSN = New DevExpress.XtraReports.UI.XRLabel()
        ACCT_NO = New DevExpress.XtraReports.UI.XRLabel()
        Textbox20 = New DevExpress.XtraReports.UI.XRLabel()
        InterestIncome = New DevExpress.XtraReports.UI.XRLabel()
        Textbox21 = New DevExpress.XtraReports.UI.XRLabel()
        Penalty = New DevExpress.XtraReports.UI.XRLabel()
        Textbox13 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox22 = New DevExpress.XtraReports.UI.XRLabel()
        Box3 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox151 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox23 = New DevExpress.XtraReports.UI.XRLabel()
        FEDTX_WH = New DevExpress.XtraReports.UI.XRLabel()
        R_NAME2 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox24 = New DevExpress.XtraReports.UI.XRLabel()
        Investment = New DevExpress.XtraReports.UI.XRLabel()
        Textbox25 = New DevExpress.XtraReports.UI.XRLabel()
        ForeignTax = New DevExpress.XtraReports.UI.XRLabel()
        Textbox15 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox26 = New DevExpress.XtraReports.UI.XRLabel()
        Country = New DevExpress.XtraReports.UI.XRLabel()
        Textbox153 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox27 = New DevExpress.XtraReports.UI.XRLabel()
        Box8 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox154 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox28 = New DevExpress.XtraReports.UI.XRLabel()
        Box9 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox30 = New DevExpress.XtraReports.UI.XRLabel()
        MarketDiscount = New DevExpress.XtraReports.UI.XRLabel()
        Textbox29 = New DevExpress.XtraReports.UI.XRLabel()
        BondPremium = New DevExpress.XtraReports.UI.XRLabel()
        PERSID = New DevExpress.XtraReports.UI.XRLabel()
        ID_CLIENT = New DevExpress.XtraReports.UI.XRLabel()
        Textbox31 = New DevExpress.XtraReports.UI.XRLabel()
        Box12 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox32 = New DevExpress.XtraReports.UI.XRLabel()
        Box13 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox33 = New DevExpress.XtraReports.UI.XRLabel()
        Box14 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox17 = New DevExpress.XtraReports.UI.XRLabel()
        Fatca = New DevExpress.XtraReports.UI.XRLabel()
        Textbox35 = New DevExpress.XtraReports.UI.XRLabel()
        State1 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox19 = New DevExpress.XtraReports.UI.XRLabel()
        TinNot = New DevExpress.XtraReports.UI.XRLabel()
        State2 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox18 = New DevExpress.XtraReports.UI.XRLabel()
        Corrected = New DevExpress.XtraReports.UI.XRLabel()
        Textbox36 = New DevExpress.XtraReports.UI.XRLabel()
        SateTax1 = New DevExpress.XtraReports.UI.XRLabel()
        StateTax2 = New DevExpress.XtraReports.UI.XRLabel()
        Line3 = New DevExpress.XtraReports.UI.XRShape()
        TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(components)
        GroupHeaderBand1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Rectangle1 = New DevExpress.XtraReports.UI.XRPanel()
        Line1 = New DevExpress.XtraReports.UI.XRShape()
        XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        TxtTitle2 = New DevExpress.XtraReports.UI.XRLabel()
        P_NAME = New DevExpress.XtraReports.UI.XRLabel()
        FEDERALID = New DevExpress.XtraReports.UI.XRLabel()
        GroupFooterBand1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        TxtTitle = New DevExpress.XtraReports.UI.XRLabel()
        txtDate = New DevExpress.XtraReports.UI.XRLabel()
        Line2 = New DevExpress.XtraReports.UI.XRShape()
        PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {IsStateFiling1, IsStateFiling2, Textbox14, Textbox16, Textbox37, Textbox158, R_SSN, ACCT_NO, Textbox20, InterestIncome, Textbox21, Penalty, Textbox13, Textbox22, Box3, Textbox151, Textbox23, FEDTX_WH, R_NAME2, Textbox24, Investment, Textbox25, ForeignTax, Textbox15, Textbox26, Country, Textbox153, Textbox27, Box8, Textbox154, Textbox28, Box9, Textbox30, MarketDiscount, Textbox29, BondPremium, PERSID, ID_CLIENT, Textbox31, Box12, Textbox32, Box13, Textbox33, Box14, Textbox17, Fatca, Textbox35, State1, Textbox19, TinNot, State2, Textbox18, Corrected, Textbox36, SateTax1, StateTax2, Line3})
        Detail.HeightF = 400.0!
        Detail.KeepTogether = True
        Detail.Name = "Detail"
        Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'IsStateFiling1
        '
        IsStateFiling1.BorderColor = System.Drawing.Color.Black
        IsStateFiling1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        IsStateFiling1.Borders = DevExpress.XtraPrinting.BorderSide.None
        IsStateFiling1.BorderWidth = 1.0!
        IsStateFiling1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(IsNullOrEmpty([STATE1]), '', Iif([IsStateFiling1], 'Yes', 'No'))")})
        IsStateFiling1.Font = New System.Drawing.Font("Arial", 9.0!)
        IsStateFiling1.KeepTogether = True
        IsStateFiling1.LocationFloat = New DevExpress.Utils.PointFloat(465.0!, 287.86!)
        IsStateFiling1.Multiline = True
        IsStateFiling1.Name = "IsStateFiling1"
        IsStateFiling1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        IsStateFiling1.SizeF = New System.Drawing.SizeF(50.0!, 17.0!)
        IsStateFiling1.StylePriority.UseTextAlignment = False
        IsStateFiling1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'IsStateFiling2
        '
        IsStateFiling2.BorderColor = System.Drawing.Color.Black
        IsStateFiling2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        IsStateFiling2.Borders = DevExpress.XtraPrinting.BorderSide.None
        IsStateFiling2.BorderWidth = 1.0!
        IsStateFiling2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(IsNullOrEmpty([STATE2]), '', Iif([IsStateFiling2], 'Yes', 'No'))")})
        IsStateFiling2.Font = New System.Drawing.Font("Arial", 9.0!)
        IsStateFiling2.KeepTogether = True
        IsStateFiling2.LocationFloat = New DevExpress.Utils.PointFloat(465.0!, 305.86!)
        IsStateFiling2.Multiline = True
        IsStateFiling2.Name = "IsStateFiling2"
        IsStateFiling2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        IsStateFiling2.SizeF = New System.Drawing.SizeF(50.0!, 17.0!)
        IsStateFiling2.StylePriority.UseTextAlignment = False
        IsStateFiling2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox14
        '
        Textbox14.BorderColor = System.Drawing.Color.Black
        Textbox14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox14.BorderWidth = 1.0!
        Textbox14.Font = New System.Drawing.Font("Arial", 7.0!)
        Textbox14.KeepTogether = True
        Textbox14.LocationFloat = New DevExpress.Utils.PointFloat(30.21!, 10.0!)
        Textbox14.Multiline = True
        Textbox14.Name = "Textbox14"
        Textbox14.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox14.SizeF = New System.Drawing.SizeF(110.0!, 17.0!)
        Textbox14.StylePriority.UseTextAlignment = False
        Textbox14.Text = "Recipient's TIN"
        Textbox14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox16
        '
        Textbox16.BorderColor = System.Drawing.Color.Black
        Textbox16.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox16.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox16.BorderWidth = 1.0!
        Textbox16.Font = New System.Drawing.Font("Arial", 7.0!)
        Textbox16.KeepTogether = True
        Textbox16.LocationFloat = New DevExpress.Utils.PointFloat(143.0!, 10.0!)
        Textbox16.Multiline = True
        Textbox16.Name = "Textbox16"
        Textbox16.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox16.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Textbox16.StylePriority.UseTextAlignment = False
        Textbox16.Text = "Account number"
        Textbox16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox37
        '
        Textbox37.BorderColor = System.Drawing.Color.Black
        Textbox37.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox37.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox37.BorderWidth = 1.0!
        Textbox37.Font = New System.Drawing.Font("Arial", 7.0!)
        Textbox37.KeepTogether = True
        Textbox37.LocationFloat = New DevExpress.Utils.PointFloat(300.63!, 16.82001!)
        Textbox37.Multiline = True
        Textbox37.Name = "Textbox37"
        Textbox37.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox37.SizeF = New System.Drawing.SizeF(280.21!, 17.0!)
        Textbox37.StylePriority.UseTextAlignment = False
        Textbox37.Text = "Payer's RTN"
        Textbox37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox158
        '
        Textbox158.BorderColor = System.Drawing.Color.Black
        Textbox158.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox158.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox158.BorderWidth = 1.0!
        Textbox158.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PayerRTN]")})
        Textbox158.Font = New System.Drawing.Font("Arial", 9.0!)
        Textbox158.KeepTogether = True
        Textbox158.LocationFloat = New DevExpress.Utils.PointFloat(585.0!, 16.82001!)
        Textbox158.Multiline = True
        Textbox158.Name = "Textbox158"
        Textbox158.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox158.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Textbox158.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'R_SSN
        '
        R_SSN.BorderColor = System.Drawing.Color.Black
        R_SSN.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        R_SSN.Borders = DevExpress.XtraPrinting.BorderSide.None
        R_SSN.BorderWidth = 1.0!
        R_SSN.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[R_SSN]")})
        R_SSN.Font = New System.Drawing.Font("Arial", 9.0!)
        R_SSN.KeepTogether = True
        R_SSN.LocationFloat = New DevExpress.Utils.PointFloat(30.21!, 27.82001!)
        R_SSN.Multiline = True
        R_SSN.Name = "R_SSN"
        R_SSN.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        R_SSN.SizeF = New System.Drawing.SizeF(110.0!, 17.0!)
        R_SSN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ACCT_NO
        '
        ACCT_NO.BorderColor = System.Drawing.Color.Black
        ACCT_NO.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        ACCT_NO.Borders = DevExpress.XtraPrinting.BorderSide.None
        ACCT_NO.BorderWidth = 1.0!
        ACCT_NO.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ACCT_NO]")})
        ACCT_NO.Font = New System.Drawing.Font("Arial", 9.0!)
        ACCT_NO.KeepTogether = True
        ACCT_NO.LocationFloat = New DevExpress.Utils.PointFloat(143.0!, 27.82!)
        ACCT_NO.Multiline = True
        ACCT_NO.Name = "ACCT_NO"
        ACCT_NO.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        ACCT_NO.SizeF = New System.Drawing.SizeF(150.0!, 17.0!)
        ACCT_NO.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox20
        '
        Textbox20.BorderColor = System.Drawing.Color.Black
        Textbox20.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox20.BorderWidth = 1.0!
        Textbox20.Font = New System.Drawing.Font("Arial", 7.0!)
        Textbox20.KeepTogether = True
        Textbox20.LocationFloat = New DevExpress.Utils.PointFloat(300.63!, 34.82001!)
        Textbox20.Multiline = True
        Textbox20.Name = "Textbox20"
        Textbox20.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox20.SizeF = New System.Drawing.SizeF(280.21!, 17.0!)
        Textbox20.StylePriority.UseTextAlignment = False
        Textbox20.Text = "Box 1: Interest income "
        Textbox20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'InterestIncome
        '
        InterestIncome.BorderColor = System.Drawing.Color.Black
        InterestIncome.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        InterestIncome.Borders = DevExpress.XtraPrinting.BorderSide.None
        InterestIncome.BorderWidth = 1.0!
        InterestIncome.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[InterestIncome]")})
        InterestIncome.Font = New System.Drawing.Font("Arial", 9.0!)
        InterestIncome.KeepTogether = True
        InterestIncome.LocationFloat = New DevExpress.Utils.PointFloat(585.0!, 34.82001!)
        InterestIncome.Multiline = True
        InterestIncome.Name = "InterestIncome"
        InterestIncome.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        InterestIncome.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        InterestIncome.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        InterestIncome.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox21
        '
        Textbox21.BorderColor = System.Drawing.Color.Black
        Textbox21.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox21.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox21.BorderWidth = 1.0!
        Textbox21.Font = New System.Drawing.Font("Arial", 7.0!)
        Textbox21.KeepTogether = True
        Textbox21.LocationFloat = New DevExpress.Utils.PointFloat(300.63!, 53.0!)
        Textbox21.Multiline = True
        Textbox21.Name = "Textbox21"
        Textbox21.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox21.SizeF = New System.Drawing.SizeF(280.21!, 17.0!)
        Textbox21.StylePriority.UseTextAlignment = False
        Textbox21.Text = "Box 2: Early withdrawal penalty "
        Textbox21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Penalty
        '
        Penalty.BorderColor = System.Drawing.Color.Black
        Penalty.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Penalty.Borders = DevExpress.XtraPrinting.BorderSide.None
        Penalty.BorderWidth = 1.0!
        Penalty.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[EarlyWithdrawal]")})
        Penalty.Font = New System.Drawing.Font("Arial", 9.0!)
        Penalty.KeepTogether = True
        Penalty.LocationFloat = New DevExpress.Utils.PointFloat(585.0!, 53.0!)
        Penalty.Multiline = True
        Penalty.Name = "Penalty"
        Penalty.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Penalty.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Penalty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Penalty.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox13
        '
        Textbox13.BorderColor = System.Drawing.Color.Black
        Textbox13.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox13.BorderWidth = 1.0!
        Textbox13.Font = New System.Drawing.Font("Arial", 7.0!)
        Textbox13.KeepTogether = True
        Textbox13.LocationFloat = New DevExpress.Utils.PointFloat(30.21!, 58.82001!)
        Textbox13.Multiline = True
        Textbox13.Name = "Textbox13"
        Textbox13.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox13.SizeF = New System.Drawing.SizeF(45.0!, 17.0!)
        Textbox13.StylePriority.UseTextAlignment = False
        Textbox13.Text = "Name:"
        Textbox13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox22
        '
        Textbox22.BorderColor = System.Drawing.Color.Black
        Textbox22.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox22.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox22.BorderWidth = 1.0!
        Textbox22.Font = New System.Drawing.Font("Arial", 7.0!)
        Textbox22.KeepTogether = True
        Textbox22.LocationFloat = New DevExpress.Utils.PointFloat(300.63!, 71.0!)
        Textbox22.Multiline = True
        Textbox22.Name = "Textbox22"
        Textbox22.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox22.SizeF = New System.Drawing.SizeF(280.21!, 17.0!)
        Textbox22.StylePriority.UseTextAlignment = False
        Textbox22.Text = "Box 3: Interest on U.S. Savings Bonds and Treasury obligations "
        Textbox22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Box3
        '
        Box3.BorderColor = System.Drawing.Color.Black
        Box3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Box3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Box3.BorderWidth = 1.0!
        Box3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[USSavingsAndTreas]")})
        Box3.Font = New System.Drawing.Font("Arial", 9.0!)
        Box3.KeepTogether = True
        Box3.LocationFloat = New DevExpress.Utils.PointFloat(585.0!, 71.0!)
        Box3.Multiline = True
        Box3.Name = "Box3"
        Box3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Box3.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Box3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Box3.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox151
        '
        Textbox151.BorderColor = System.Drawing.Color.Black
        Textbox151.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox151.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox151.BorderWidth = 1.0!
        Textbox151.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[R_FNAME] + ' ' + [R_MNAME] + ' ' + [R_LNAME]")})
        Textbox151.Font = New System.Drawing.Font("Arial", 9.0!)
        Textbox151.KeepTogether = True
        Textbox151.LocationFloat = New DevExpress.Utils.PointFloat(30.21!, 76.82001!)
        Textbox151.Multiline = True
        Textbox151.Name = "Textbox151"
        Textbox151.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox151.SizeF = New System.Drawing.SizeF(255.99!, 17.0!)
        Textbox151.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox23
        '
        Textbox23.BorderColor = System.Drawing.Color.Black
        Textbox23.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox23.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox23.BorderWidth = 1.0!
        Textbox23.Font = New System.Drawing.Font("Arial", 7.0!)
        Textbox23.KeepTogether = True
        Textbox23.LocationFloat = New DevExpress.Utils.PointFloat(300.63!, 89.0!)
        Textbox23.Multiline = True
        Textbox23.Name = "Textbox23"
        Textbox23.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox23.SizeF = New System.Drawing.SizeF(280.21!, 17.0!)
        Textbox23.StylePriority.UseTextAlignment = False
        Textbox23.Text = "Box 4: Federal income tax withheld  "
        Textbox23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'FEDTX_WH
        '
        FEDTX_WH.BorderColor = System.Drawing.Color.Black
        FEDTX_WH.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        FEDTX_WH.Borders = DevExpress.XtraPrinting.BorderSide.None
        FEDTX_WH.BorderWidth = 1.0!
        FEDTX_WH.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[FederalIncome]")})
        FEDTX_WH.Font = New System.Drawing.Font("Arial", 9.0!)
        FEDTX_WH.KeepTogether = True
        FEDTX_WH.LocationFloat = New DevExpress.Utils.PointFloat(585.0!, 89.0!)
        FEDTX_WH.Multiline = True
        FEDTX_WH.Name = "FEDTX_WH"
        FEDTX_WH.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        FEDTX_WH.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        FEDTX_WH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        FEDTX_WH.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'R_NAME2
        '
        R_NAME2.BorderColor = System.Drawing.Color.Black
        R_NAME2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        R_NAME2.Borders = DevExpress.XtraPrinting.BorderSide.None
        R_NAME2.BorderWidth = 1.0!
        R_NAME2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[R_NAME2]")})
        R_NAME2.Font = New System.Drawing.Font("Arial", 9.0!)
        R_NAME2.KeepTogether = True
        R_NAME2.LocationFloat = New DevExpress.Utils.PointFloat(30.21!, 94.82001!)
        R_NAME2.Multiline = True
        R_NAME2.Name = "R_NAME2"
        R_NAME2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        R_NAME2.SizeF = New System.Drawing.SizeF(255.99!, 17.0!)
        R_NAME2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox24
        '
        Textbox24.BorderColor = System.Drawing.Color.Black
        Textbox24.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox24.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox24.BorderWidth = 1.0!
        Textbox24.Font = New System.Drawing.Font("Arial", 7.0!)
        Textbox24.KeepTogether = True
        Textbox24.LocationFloat = New DevExpress.Utils.PointFloat(300.63!, 107.0!)
        Textbox24.Multiline = True
        Textbox24.Name = "Textbox24"
        Textbox24.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox24.SizeF = New System.Drawing.SizeF(280.21!, 17.0!)
        Textbox24.StylePriority.UseTextAlignment = False
        Textbox24.Text = "Box 5: Investment expenses "
        Textbox24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Investment
        '
        Investment.BorderColor = System.Drawing.Color.Black
        Investment.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Investment.Borders = DevExpress.XtraPrinting.BorderSide.None
        Investment.BorderWidth = 1.0!
        Investment.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Investment]")})
        Investment.Font = New System.Drawing.Font("Arial", 9.0!)
        Investment.KeepTogether = True
        Investment.LocationFloat = New DevExpress.Utils.PointFloat(585.0!, 107.0!)
        Investment.Multiline = True
        Investment.Name = "Investment"
        Investment.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Investment.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Investment.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Investment.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox25
        '
        Textbox25.BorderColor = System.Drawing.Color.Black
        Textbox25.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox25.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox25.BorderWidth = 1.0!
        Textbox25.Font = New System.Drawing.Font("Arial", 7.0!)
        Textbox25.KeepTogether = True
        Textbox25.LocationFloat = New DevExpress.Utils.PointFloat(300.63!, 125.0!)
        Textbox25.Multiline = True
        Textbox25.Name = "Textbox25"
        Textbox25.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox25.SizeF = New System.Drawing.SizeF(280.21!, 17.0!)
        Textbox25.StylePriority.UseTextAlignment = False
        Textbox25.Text = "Box 6: Foreign tax paid "
        Textbox25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'ForeignTax
        '
        ForeignTax.BorderColor = System.Drawing.Color.Black
        ForeignTax.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        ForeignTax.Borders = DevExpress.XtraPrinting.BorderSide.None
        ForeignTax.BorderWidth = 1.0!
        ForeignTax.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ForeignTax]")})
        ForeignTax.Font = New System.Drawing.Font("Arial", 9.0!)
        ForeignTax.KeepTogether = True
        ForeignTax.LocationFloat = New DevExpress.Utils.PointFloat(585.0!, 125.0!)
        ForeignTax.Multiline = True
        ForeignTax.Name = "ForeignTax"
        ForeignTax.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        ForeignTax.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        ForeignTax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        ForeignTax.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox15
        '
        Textbox15.BorderColor = System.Drawing.Color.Black
        Textbox15.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox15.BorderWidth = 1.0!
        Textbox15.Font = New System.Drawing.Font("Arial", 7.0!)
        Textbox15.KeepTogether = True
        Textbox15.LocationFloat = New DevExpress.Utils.PointFloat(30.21!, 123.82!)
        Textbox15.Multiline = True
        Textbox15.Name = "Textbox15"
        Textbox15.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox15.SizeF = New System.Drawing.SizeF(63.54!, 17.0!)
        Textbox15.StylePriority.UseTextAlignment = False
        Textbox15.Text = "Address:"
        Textbox15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox26
        '
        Textbox26.BorderColor = System.Drawing.Color.Black
        Textbox26.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox26.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox26.BorderWidth = 1.0!
        Textbox26.Font = New System.Drawing.Font("Arial", 7.0!)
        Textbox26.KeepTogether = True
        Textbox26.LocationFloat = New DevExpress.Utils.PointFloat(300.63!, 143.0!)
        Textbox26.Multiline = True
        Textbox26.Name = "Textbox26"
        Textbox26.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox26.SizeF = New System.Drawing.SizeF(280.21!, 17.0!)
        Textbox26.StylePriority.UseTextAlignment = False
        Textbox26.Text = "Box 7: Foreign country or U.S. territory "
        Textbox26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Country
        '
        Country.BorderColor = System.Drawing.Color.Black
        Country.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Country.Borders = DevExpress.XtraPrinting.BorderSide.None
        Country.BorderWidth = 1.0!
        Country.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ForeignOrUSpossession]")})
        Country.Font = New System.Drawing.Font("Arial", 9.0!)
        Country.KeepTogether = True
        Country.LocationFloat = New DevExpress.Utils.PointFloat(585.0!, 143.0!)
        Country.Multiline = True
        Country.Name = "Country"
        Country.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Country.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Country.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox153
        '
        Textbox153.BorderColor = System.Drawing.Color.Black
        Textbox153.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox153.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox153.BorderWidth = 1.0!
        Textbox153.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[RecAddress1] + ' ' + [RecAddress2]")})
        Textbox153.Font = New System.Drawing.Font("Arial", 9.0!)
        Textbox153.KeepTogether = True
        Textbox153.LocationFloat = New DevExpress.Utils.PointFloat(30.21!, 141.82!)
        Textbox153.Multiline = True
        Textbox153.Name = "Textbox153"
        Textbox153.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox153.SizeF = New System.Drawing.SizeF(255.99!, 17.0!)
        Textbox153.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox27
        '
        Textbox27.BorderColor = System.Drawing.Color.Black
        Textbox27.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox27.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox27.BorderWidth = 1.0!
        Textbox27.Font = New System.Drawing.Font("Arial", 7.0!)
        Textbox27.KeepTogether = True
        Textbox27.LocationFloat = New DevExpress.Utils.PointFloat(300.63!, 161.0!)
        Textbox27.Multiline = True
        Textbox27.Name = "Textbox27"
        Textbox27.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox27.SizeF = New System.Drawing.SizeF(280.21!, 17.0!)
        Textbox27.StylePriority.UseTextAlignment = False
        Textbox27.Text = "Box 8: Tax-exempt interest "
        Textbox27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Box8
        '
        Box8.BorderColor = System.Drawing.Color.Black
        Box8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Box8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Box8.BorderWidth = 1.0!
        Box8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[TaxExempt]")})
        Box8.Font = New System.Drawing.Font("Arial", 9.0!)
        Box8.KeepTogether = True
        Box8.LocationFloat = New DevExpress.Utils.PointFloat(585.0!, 161.0!)
        Box8.Multiline = True
        Box8.Name = "Box8"
        Box8.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Box8.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Box8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Box8.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox154
        '
        Textbox154.BorderColor = System.Drawing.Color.Black
        Textbox154.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox154.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox154.BorderWidth = 1.0!
        Textbox154.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[RecCity] + ', ' + [RecState] + ' ' + replace([RecZip], 'US,  ', '')")})
        Textbox154.Font = New System.Drawing.Font("Arial", 9.0!)
        Textbox154.KeepTogether = True
        Textbox154.LocationFloat = New DevExpress.Utils.PointFloat(30.21!, 159.82!)
        Textbox154.Multiline = True
        Textbox154.Name = "Textbox154"
        Textbox154.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox154.SizeF = New System.Drawing.SizeF(255.99!, 17.0!)
        Textbox154.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox28
        '
        Textbox28.BorderColor = System.Drawing.Color.Black
        Textbox28.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox28.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox28.BorderWidth = 1.0!
        Textbox28.Font = New System.Drawing.Font("Arial", 7.0!)
        Textbox28.KeepTogether = True
        Textbox28.LocationFloat = New DevExpress.Utils.PointFloat(300.63!, 179.0!)
        Textbox28.Multiline = True
        Textbox28.Name = "Textbox28"
        Textbox28.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox28.SizeF = New System.Drawing.SizeF(280.21!, 17.0!)
        Textbox28.StylePriority.UseTextAlignment = False
        Textbox28.Text = "Box 9: Specified private activity bond interest "
        Textbox28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Box9
        '
        Box9.BorderColor = System.Drawing.Color.Black
        Box9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Box9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Box9.BorderWidth = 1.0!
        Box9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[SpecifiedPrivate]")})
        Box9.Font = New System.Drawing.Font("Arial", 9.0!)
        Box9.KeepTogether = True
        Box9.LocationFloat = New DevExpress.Utils.PointFloat(585.0!, 179.0!)
        Box9.Multiline = True
        Box9.Name = "Box9"
        Box9.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Box9.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Box9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Box9.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox30
        '
        Textbox30.BorderColor = System.Drawing.Color.Black
        Textbox30.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox30.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox30.BorderWidth = 1.0!
        Textbox30.Font = New System.Drawing.Font("Arial", 7.0!)
        Textbox30.KeepTogether = True
        Textbox30.LocationFloat = New DevExpress.Utils.PointFloat(300.63!, 197.0!)
        Textbox30.Multiline = True
        Textbox30.Name = "Textbox30"
        Textbox30.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox30.SizeF = New System.Drawing.SizeF(280.21!, 17.0!)
        Textbox30.StylePriority.UseTextAlignment = False
        Textbox30.Text = "Box 10: Market discount "
        Textbox30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'MarketDiscount
        '
        MarketDiscount.BorderColor = System.Drawing.Color.Black
        MarketDiscount.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        MarketDiscount.Borders = DevExpress.XtraPrinting.BorderSide.None
        MarketDiscount.BorderWidth = 1.0!
        MarketDiscount.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[MarketDiscount]")})
        MarketDiscount.Font = New System.Drawing.Font("Arial", 9.0!)
        MarketDiscount.KeepTogether = True
        MarketDiscount.LocationFloat = New DevExpress.Utils.PointFloat(585.0!, 197.0!)
        MarketDiscount.Multiline = True
        MarketDiscount.Name = "MarketDiscount"
        MarketDiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        MarketDiscount.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        MarketDiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        MarketDiscount.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox29
        '
        Textbox29.BorderColor = System.Drawing.Color.Black
        Textbox29.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox29.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox29.BorderWidth = 1.0!
        Textbox29.Font = New System.Drawing.Font("Arial", 7.0!)
        Textbox29.KeepTogether = True
        Textbox29.LocationFloat = New DevExpress.Utils.PointFloat(300.63!, 215.0!)
        Textbox29.Multiline = True
        Textbox29.Name = "Textbox29"
        Textbox29.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox29.SizeF = New System.Drawing.SizeF(280.21!, 17.0!)
        Textbox29.StylePriority.UseTextAlignment = False
        Textbox29.Text = "Box 11: Bond premium "
        Textbox29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'BondPremium
        '
        BondPremium.BorderColor = System.Drawing.Color.Black
        BondPremium.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        BondPremium.Borders = DevExpress.XtraPrinting.BorderSide.None
        BondPremium.BorderWidth = 1.0!
        BondPremium.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[BondPremium]")})
        BondPremium.Font = New System.Drawing.Font("Arial", 9.0!)
        BondPremium.KeepTogether = True
        BondPremium.LocationFloat = New DevExpress.Utils.PointFloat(585.0!, 215.0!)
        BondPremium.Multiline = True
        BondPremium.Name = "BondPremium"
        BondPremium.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        BondPremium.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        BondPremium.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        BondPremium.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'PERSID
        '
        PERSID.BorderColor = System.Drawing.Color.Black
        PERSID.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        PERSID.Borders = DevExpress.XtraPrinting.BorderSide.None
        PERSID.BorderWidth = 1.0!
        PERSID.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PERSID]")})
        PERSID.KeepTogether = True
        PERSID.LocationFloat = New DevExpress.Utils.PointFloat(55.0!, 194.0!)
        PERSID.Multiline = True
        PERSID.Name = "PERSID"
        PERSID.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        PERSID.SizeF = New System.Drawing.SizeF(70.83!, 20.0!)
        PERSID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        PERSID.Visible = False
        '
        'ID_CLIENT
        '
        ID_CLIENT.BorderColor = System.Drawing.Color.Black
        ID_CLIENT.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        ID_CLIENT.Borders = DevExpress.XtraPrinting.BorderSide.None
        ID_CLIENT.BorderWidth = 1.0!
        ID_CLIENT.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ID_CLIENT]")})
        ID_CLIENT.KeepTogether = True
        ID_CLIENT.LocationFloat = New DevExpress.Utils.PointFloat(133.12!, 194.0!)
        ID_CLIENT.Multiline = True
        ID_CLIENT.Name = "ID_CLIENT"
        ID_CLIENT.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        ID_CLIENT.SizeF = New System.Drawing.SizeF(70.83!, 20.0!)
        ID_CLIENT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ID_CLIENT.Visible = False
        '
        'Textbox31
        '
        Textbox31.BorderColor = System.Drawing.Color.Black
        Textbox31.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox31.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox31.BorderWidth = 1.0!
        Textbox31.Font = New System.Drawing.Font("Arial", 7.0!)
        Textbox31.KeepTogether = True
        Textbox31.LocationFloat = New DevExpress.Utils.PointFloat(300.63!, 233.0!)
        Textbox31.Multiline = True
        Textbox31.Name = "Textbox31"
        Textbox31.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox31.SizeF = New System.Drawing.SizeF(280.21!, 17.0!)
        Textbox31.StylePriority.UseTextAlignment = False
        Textbox31.Text = "Box 12: Bond premium on Treasury obligations "
        Textbox31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Box12
        '
        Box12.BorderColor = System.Drawing.Color.Black
        Box12.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Box12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Box12.BorderWidth = 1.0!
        Box12.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[BondPremiumOnTreasury]")})
        Box12.Font = New System.Drawing.Font("Arial", 9.0!)
        Box12.KeepTogether = True
        Box12.LocationFloat = New DevExpress.Utils.PointFloat(585.0!, 233.0!)
        Box12.Multiline = True
        Box12.Name = "Box12"
        Box12.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Box12.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Box12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Box12.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox32
        '
        Textbox32.BorderColor = System.Drawing.Color.Black
        Textbox32.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox32.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox32.BorderWidth = 1.0!
        Textbox32.Font = New System.Drawing.Font("Arial", 7.0!)
        Textbox32.KeepTogether = True
        Textbox32.LocationFloat = New DevExpress.Utils.PointFloat(300.63!, 251.0!)
        Textbox32.Multiline = True
        Textbox32.Name = "Textbox32"
        Textbox32.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox32.SizeF = New System.Drawing.SizeF(280.21!, 17.0!)
        Textbox32.StylePriority.UseTextAlignment = False
        Textbox32.Text = "Box 13: Bond premium on tax-exempt bond "
        Textbox32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Box13
        '
        Box13.BorderColor = System.Drawing.Color.Black
        Box13.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Box13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Box13.BorderWidth = 1.0!
        Box13.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[BondPremiumOnTaxExempt]")})
        Box13.Font = New System.Drawing.Font("Arial", 9.0!)
        Box13.KeepTogether = True
        Box13.LocationFloat = New DevExpress.Utils.PointFloat(585.0!, 251.0!)
        Box13.Multiline = True
        Box13.Name = "Box13"
        Box13.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Box13.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Box13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Box13.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox33
        '
        Textbox33.BorderColor = System.Drawing.Color.Black
        Textbox33.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox33.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox33.BorderWidth = 1.0!
        Textbox33.Font = New System.Drawing.Font("Arial", 7.0!)
        Textbox33.KeepTogether = True
        Textbox33.LocationFloat = New DevExpress.Utils.PointFloat(300.63!, 269.0!)
        Textbox33.Multiline = True
        Textbox33.Name = "Textbox33"
        Textbox33.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox33.SizeF = New System.Drawing.SizeF(280.21!, 17.0!)
        Textbox33.StylePriority.UseTextAlignment = False
        Textbox33.Text = "Box 14: Tax-exempt and tax credit bond CUSIP no. "
        Textbox33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Box14
        '
        Box14.BorderColor = System.Drawing.Color.Black
        Box14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Box14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Box14.BorderWidth = 1.0!
        Box14.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[TaxExemptAndCUSIPNo]")})
        Box14.Font = New System.Drawing.Font("Arial", 9.0!)
        Box14.KeepTogether = True
        Box14.LocationFloat = New DevExpress.Utils.PointFloat(585.0!, 269.0!)
        Box14.Multiline = True
        Box14.Name = "Box14"
        Box14.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Box14.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Box14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox17
        '
        Textbox17.BorderColor = System.Drawing.Color.Black
        Textbox17.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox17.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox17.BorderWidth = 1.0!
        Textbox17.Font = New System.Drawing.Font("Arial", 7.0!)
        Textbox17.KeepTogether = True
        Textbox17.LocationFloat = New DevExpress.Utils.PointFloat(51.58!, 251.0!)
        Textbox17.Multiline = True
        Textbox17.Name = "Textbox17"
        Textbox17.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox17.SizeF = New System.Drawing.SizeF(130.0!, 17.0!)
        Textbox17.StylePriority.UseTextAlignment = False
        Textbox17.Text = "FATCA filing requirement "
        Textbox17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Fatca
        '
        Fatca.BorderColor = System.Drawing.Color.Black
        Fatca.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Fatca.Borders = DevExpress.XtraPrinting.BorderSide.None
        Fatca.BorderWidth = 1.0!
        Fatca.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([FATCA], 'True', 'False')")})
        Fatca.Font = New System.Drawing.Font("Arial", 9.0!)
        Fatca.KeepTogether = True
        Fatca.LocationFloat = New DevExpress.Utils.PointFloat(182.09!, 251.0!)
        Fatca.Multiline = True
        Fatca.Name = "Fatca"
        Fatca.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Fatca.SizeF = New System.Drawing.SizeF(50.0!, 17.0!)
        Fatca.StylePriority.UseTextAlignment = False
        Fatca.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox35
        '
        Textbox35.BorderColor = System.Drawing.Color.Black
        Textbox35.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox35.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox35.BorderWidth = 1.0!
        Textbox35.Font = New System.Drawing.Font("Arial", 7.0!)
        Textbox35.KeepTogether = True
        Textbox35.LocationFloat = New DevExpress.Utils.PointFloat(300.63!, 287.0!)
        Textbox35.Multiline = True
        Textbox35.Name = "Textbox35"
        Textbox35.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox35.SizeF = New System.Drawing.SizeF(156.0!, 35.0!)
        Textbox35.StylePriority.UseTextAlignment = False
        Textbox35.Text = "Box 15: File Direct / State &                           State identification no."
        Textbox35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'State1
        '
        State1.BorderColor = System.Drawing.Color.Black
        State1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        State1.Borders = DevExpress.XtraPrinting.BorderSide.None
        State1.BorderWidth = 1.0!
        State1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[State1] + '   ' + [StateIDNo1]")})
        State1.Font = New System.Drawing.Font("Arial", 9.0!)
        State1.KeepTogether = True
        State1.LocationFloat = New DevExpress.Utils.PointFloat(533.12!, 287.0!)
        State1.Multiline = True
        State1.Name = "State1"
        State1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        State1.SizeF = New System.Drawing.SizeF(171.88!, 17.0!)
        State1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox19
        '
        Textbox19.BorderColor = System.Drawing.Color.Black
        Textbox19.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox19.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox19.BorderWidth = 1.0!
        Textbox19.Font = New System.Drawing.Font("Arial", 7.0!)
        Textbox19.KeepTogether = True
        Textbox19.LocationFloat = New DevExpress.Utils.PointFloat(51.58!, 269.68!)
        Textbox19.Multiline = True
        Textbox19.Name = "Textbox19"
        Textbox19.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox19.SizeF = New System.Drawing.SizeF(130.0!, 17.0!)
        Textbox19.StylePriority.UseTextAlignment = False
        Textbox19.Text = "2nd. TIN notice "
        Textbox19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'TinNot
        '
        TinNot.BorderColor = System.Drawing.Color.Black
        TinNot.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        TinNot.Borders = DevExpress.XtraPrinting.BorderSide.None
        TinNot.BorderWidth = 1.0!
        TinNot.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([TIN_2], 'True', 'False')")})
        TinNot.Font = New System.Drawing.Font("Arial", 9.0!)
        TinNot.KeepTogether = True
        TinNot.LocationFloat = New DevExpress.Utils.PointFloat(182.09!, 269.68!)
        TinNot.Multiline = True
        TinNot.Name = "TinNot"
        TinNot.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        TinNot.SizeF = New System.Drawing.SizeF(50.0!, 17.0!)
        TinNot.StylePriority.UseTextAlignment = False
        TinNot.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'State2
        '
        State2.BorderColor = System.Drawing.Color.Black
        State2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        State2.Borders = DevExpress.XtraPrinting.BorderSide.None
        State2.BorderWidth = 1.0!
        State2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[State2] + '   ' + [StateIDNo2]")})
        State2.Font = New System.Drawing.Font("Arial", 9.0!)
        State2.KeepTogether = True
        State2.LocationFloat = New DevExpress.Utils.PointFloat(533.12!, 305.0!)
        State2.Multiline = True
        State2.Name = "State2"
        State2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        State2.SizeF = New System.Drawing.SizeF(171.88!, 17.0!)
        State2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox18
        '
        Textbox18.BorderColor = System.Drawing.Color.Black
        Textbox18.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox18.BorderWidth = 1.0!
        Textbox18.Font = New System.Drawing.Font("Arial", 7.0!)
        Textbox18.KeepTogether = True
        Textbox18.LocationFloat = New DevExpress.Utils.PointFloat(51.58!, 287.86!)
        Textbox18.Multiline = True
        Textbox18.Name = "Textbox18"
        Textbox18.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox18.SizeF = New System.Drawing.SizeF(130.0!, 16.0!)
        Textbox18.StylePriority.UseTextAlignment = False
        Textbox18.Text = "Corrected"
        Textbox18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Corrected
        '
        Corrected.BorderColor = System.Drawing.Color.Black
        Corrected.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Corrected.Borders = DevExpress.XtraPrinting.BorderSide.None
        Corrected.BorderWidth = 1.0!
        Corrected.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([IsCorrected], 'True', 'False')")})
        Corrected.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Corrected.KeepTogether = True
        Corrected.LocationFloat = New DevExpress.Utils.PointFloat(182.09!, 287.86!)
        Corrected.Multiline = True
        Corrected.Name = "Corrected"
        Corrected.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Corrected.SizeF = New System.Drawing.SizeF(50.0!, 16.0!)
        Corrected.StylePriority.UseFont = False
        Corrected.StylePriority.UseTextAlignment = False
        Corrected.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox36
        '
        Textbox36.BorderColor = System.Drawing.Color.Black
        Textbox36.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox36.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox36.BorderWidth = 1.0!
        Textbox36.Font = New System.Drawing.Font("Arial", 7.0!)
        Textbox36.KeepTogether = True
        Textbox36.LocationFloat = New DevExpress.Utils.PointFloat(300.63!, 323.0!)
        Textbox36.Multiline = True
        Textbox36.Name = "Textbox36"
        Textbox36.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox36.SizeF = New System.Drawing.SizeF(280.21!, 17.0!)
        Textbox36.StylePriority.UseTextAlignment = False
        Textbox36.Text = "Box 17: State tax withheld "
        Textbox36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'SateTax1
        '
        SateTax1.BorderColor = System.Drawing.Color.Black
        SateTax1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        SateTax1.Borders = DevExpress.XtraPrinting.BorderSide.None
        SateTax1.BorderWidth = 1.0!
        SateTax1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[StateTaxWithheld1]")})
        SateTax1.Font = New System.Drawing.Font("Arial", 9.0!)
        SateTax1.KeepTogether = True
        SateTax1.LocationFloat = New DevExpress.Utils.PointFloat(585.0!, 323.0!)
        SateTax1.Multiline = True
        SateTax1.Name = "SateTax1"
        SateTax1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        SateTax1.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        SateTax1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        SateTax1.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'StateTax2
        '
        StateTax2.BorderColor = System.Drawing.Color.Black
        StateTax2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        StateTax2.Borders = DevExpress.XtraPrinting.BorderSide.None
        StateTax2.BorderWidth = 1.0!
        StateTax2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[StateTaxWithheld2]")})
        StateTax2.Font = New System.Drawing.Font("Arial", 9.0!)
        StateTax2.KeepTogether = True
        StateTax2.LocationFloat = New DevExpress.Utils.PointFloat(585.0!, 341.0!)
        StateTax2.Multiline = True
        StateTax2.Name = "StateTax2"
        StateTax2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        StateTax2.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        StateTax2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        StateTax2.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Line3
        '
        Line3.Angle = 90
        Line3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Line3.Borders = DevExpress.XtraPrinting.BorderSide.All
        Line3.ForeColor = System.Drawing.Color.Black
        Line3.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 368.0!)
        Line3.Name = "Line3"
        Line3.Shape = ShapeLine1
        Line3.SizeF = New System.Drawing.SizeF(690.0!, 2.0!)
        Line3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        TopMargin.HeightF = 37.0!
        TopMargin.Name = "TopMargin"
        TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        BottomMargin.HeightF = 37.0!
        BottomMargin.Name = "BottomMargin"
        BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'SqlDataSource1
        '
        SqlDataSource1.ConnectionName = "TaxSoftware_2024"
        SqlDataSource1.Name = "SqlDataSource1"
        Column1.Expression = ColumnExpression1
        ColumnExpression1.ColumnName = "COMPFEDID"
        ColumnExpression1.Table = Table1
        Column2.Expression = ColumnExpression2
        Table1.Name = "viewForm1099intPerRecipientPerFiler"
        ColumnExpression2.ColumnName = "P_NAME"
        ColumnExpression2.Table = Table1
        Column3.Expression = ColumnExpression3
        ColumnExpression3.ColumnName = "P_NAME2"
        ColumnExpression3.Table = Table1
        Column4.Expression = ColumnExpression4
        ColumnExpression4.ColumnName = "Location"
        ColumnExpression4.Table = Table1
        Column5.Expression = ColumnExpression5
        ColumnExpression5.ColumnName = "FEDERALID"
        ColumnExpression5.Table = Table1
        Column6.Expression = ColumnExpression6
        ColumnExpression6.ColumnName = "P_ADDRLN1"
        ColumnExpression6.Table = Table1
        Column7.Expression = ColumnExpression7
        ColumnExpression7.ColumnName = "P_ADDRLN2"
        ColumnExpression7.Table = Table1
        Column8.Expression = ColumnExpression8
        ColumnExpression8.ColumnName = "FilerCity"
        ColumnExpression8.Table = Table1
        Column9.Expression = ColumnExpression9
        ColumnExpression9.ColumnName = "FilerState"
        ColumnExpression9.Table = Table1
        Column10.Expression = ColumnExpression10
        ColumnExpression10.ColumnName = "FilerZip"
        ColumnExpression10.Table = Table1
        Column11.Expression = ColumnExpression11
        ColumnExpression11.ColumnName = "Phone"
        ColumnExpression11.Table = Table1
        Column12.Expression = ColumnExpression12
        ColumnExpression12.ColumnName = "R_SSN"
        ColumnExpression12.Table = Table1
        Column13.Expression = ColumnExpression13
        ColumnExpression13.ColumnName = "R_FNAME"
        ColumnExpression13.Table = Table1
        Column14.Expression = ColumnExpression14
        ColumnExpression14.ColumnName = "R_MNAME"
        ColumnExpression14.Table = Table1
        Column15.Expression = ColumnExpression15
        ColumnExpression15.ColumnName = "R_LNAME"
        ColumnExpression15.Table = Table1
        Column16.Expression = ColumnExpression16
        ColumnExpression16.ColumnName = "R_SUFFIX"
        ColumnExpression16.Table = Table1
        Column17.Expression = ColumnExpression17
        ColumnExpression17.ColumnName = "R_NAME2"
        ColumnExpression17.Table = Table1
        Column18.Expression = ColumnExpression18
        ColumnExpression18.ColumnName = "RecAddress1"
        ColumnExpression18.Table = Table1
        Column19.Expression = ColumnExpression19
        ColumnExpression19.ColumnName = "RecAddress2"
        ColumnExpression19.Table = Table1
        Column20.Expression = ColumnExpression20
        ColumnExpression20.ColumnName = "RecCity"
        ColumnExpression20.Table = Table1
        Column21.Expression = ColumnExpression21
        ColumnExpression21.ColumnName = "RecState"
        ColumnExpression21.Table = Table1
        Column22.Expression = ColumnExpression22
        ColumnExpression22.ColumnName = "RecZip"
        ColumnExpression22.Table = Table1
        Column23.Expression = ColumnExpression23
        ColumnExpression23.ColumnName = "PERSID"
        ColumnExpression23.Table = Table1
        Column24.Expression = ColumnExpression24
        ColumnExpression24.ColumnName = "ID_CLIENT"
        ColumnExpression24.Table = Table1
        Column25.Expression = ColumnExpression25
        ColumnExpression25.ColumnName = "ACCT_NO"
        ColumnExpression25.Table = Table1
        Column26.Expression = ColumnExpression26
        ColumnExpression26.ColumnName = "FATCA"
        ColumnExpression26.Table = Table1
        Column27.Expression = ColumnExpression27
        ColumnExpression27.ColumnName = "TIN_2"
        ColumnExpression27.Table = Table1
        Column28.Expression = ColumnExpression28
        ColumnExpression28.ColumnName = "PayerRTN"
        ColumnExpression28.Table = Table1
        Column29.Expression = ColumnExpression29
        ColumnExpression29.ColumnName = "InterestIncome"
        ColumnExpression29.Table = Table1
        Column30.Expression = ColumnExpression30
        ColumnExpression30.ColumnName = "EarlyWithdrawal"
        ColumnExpression30.Table = Table1
        Column31.Expression = ColumnExpression31
        ColumnExpression31.ColumnName = "USSavingsAndTreas"
        ColumnExpression31.Table = Table1
        Column32.Expression = ColumnExpression32
        ColumnExpression32.ColumnName = "FederalIncome"
        ColumnExpression32.Table = Table1
        Column33.Expression = ColumnExpression33
        ColumnExpression33.ColumnName = "Investment"
        ColumnExpression33.Table = Table1
        Column34.Expression = ColumnExpression34
        ColumnExpression34.ColumnName = "ForeignTax"
        ColumnExpression34.Table = Table1
        Column35.Expression = ColumnExpression35
        ColumnExpression35.ColumnName = "ForeignOrUSpossession"
        ColumnExpression35.Table = Table1
        Column36.Expression = ColumnExpression36
        ColumnExpression36.ColumnName = "TaxExempt"
        ColumnExpression36.Table = Table1
        Column37.Expression = ColumnExpression37
        ColumnExpression37.ColumnName = "SpecifiedPrivate"
        ColumnExpression37.Table = Table1
        Column38.Expression = ColumnExpression38
        ColumnExpression38.ColumnName = "MarketDiscount"
        ColumnExpression38.Table = Table1
        Column39.Expression = ColumnExpression39
        ColumnExpression39.ColumnName = "BondPremium"
        ColumnExpression39.Table = Table1
        Column40.Expression = ColumnExpression40
        ColumnExpression40.ColumnName = "BondPremiumOnTreasury"
        ColumnExpression40.Table = Table1
        Column41.Expression = ColumnExpression41
        ColumnExpression41.ColumnName = "BondPremiumOnTaxExempt"
        ColumnExpression41.Table = Table1
        Column42.Expression = ColumnExpression42
        ColumnExpression42.ColumnName = "TaxExemptAndCUSIPNo"
        ColumnExpression42.Table = Table1
        Column43.Expression = ColumnExpression43
        ColumnExpression43.ColumnName = "State1"
        ColumnExpression43.Table = Table1
        Column44.Expression = ColumnExpression44
        ColumnExpression44.ColumnName = "State2"
        ColumnExpression44.Table = Table1
        Column45.Expression = ColumnExpression45
        ColumnExpression45.ColumnName = "StateIDNo1"
        ColumnExpression45.Table = Table1
        Column46.Expression = ColumnExpression46
        ColumnExpression46.ColumnName = "StateIDNo2"
        ColumnExpression46.Table = Table1
        Column47.Expression = ColumnExpression47
        ColumnExpression47.ColumnName = "StateTaxWithheld1"
        ColumnExpression47.Table = Table1
        Column48.Expression = ColumnExpression48
        ColumnExpression48.ColumnName = "StateTaxWithheld2"
        ColumnExpression48.Table = Table1
        Column49.Expression = ColumnExpression49
        ColumnExpression49.ColumnName = "IsVoid"
        ColumnExpression49.Table = Table1
        Column50.Expression = ColumnExpression50
        ColumnExpression50.ColumnName = "IsCorrected"
        ColumnExpression50.Table = Table1
        Column51.Expression = ColumnExpression51
        ColumnExpression51.ColumnName = "FINISHED"
        ColumnExpression51.Table = Table1
        Column52.Expression = ColumnExpression52
        ColumnExpression52.ColumnName = "Id"
        ColumnExpression52.Table = Table1
        Column53.Expression = ColumnExpression53
        ColumnExpression53.ColumnName = "IsCalviTro"
        ColumnExpression53.Table = Table1
        Column54.Expression = ColumnExpression54
        ColumnExpression54.ColumnName = "IsStateFiling1"
        ColumnExpression54.Table = Table1
        Column55.Expression = ColumnExpression55
        ColumnExpression55.ColumnName = "IsStateFiling2"
        ColumnExpression55.Table = Table1
        Column56.Expression = ColumnExpression56
        ColumnExpression56.ColumnName = "Email"
        ColumnExpression56.Table = Table1
        SelectQuery1.Columns.Add(Column1)
        SelectQuery1.Columns.Add(Column2)
        SelectQuery1.Columns.Add(Column3)
        SelectQuery1.Columns.Add(Column4)
        SelectQuery1.Columns.Add(Column5)
        SelectQuery1.Columns.Add(Column6)
        SelectQuery1.Columns.Add(Column7)
        SelectQuery1.Columns.Add(Column8)
        SelectQuery1.Columns.Add(Column9)
        SelectQuery1.Columns.Add(Column10)
        SelectQuery1.Columns.Add(Column11)
        SelectQuery1.Columns.Add(Column12)
        SelectQuery1.Columns.Add(Column13)
        SelectQuery1.Columns.Add(Column14)
        SelectQuery1.Columns.Add(Column15)
        SelectQuery1.Columns.Add(Column16)
        SelectQuery1.Columns.Add(Column17)
        SelectQuery1.Columns.Add(Column18)
        SelectQuery1.Columns.Add(Column19)
        SelectQuery1.Columns.Add(Column20)
        SelectQuery1.Columns.Add(Column21)
        SelectQuery1.Columns.Add(Column22)
        SelectQuery1.Columns.Add(Column23)
        SelectQuery1.Columns.Add(Column24)
        SelectQuery1.Columns.Add(Column25)
        SelectQuery1.Columns.Add(Column26)
        SelectQuery1.Columns.Add(Column27)
        SelectQuery1.Columns.Add(Column28)
        SelectQuery1.Columns.Add(Column29)
        SelectQuery1.Columns.Add(Column30)
        SelectQuery1.Columns.Add(Column31)
        SelectQuery1.Columns.Add(Column32)
        SelectQuery1.Columns.Add(Column33)
        SelectQuery1.Columns.Add(Column34)
        SelectQuery1.Columns.Add(Column35)
        SelectQuery1.Columns.Add(Column36)
        SelectQuery1.Columns.Add(Column37)
        SelectQuery1.Columns.Add(Column38)
        SelectQuery1.Columns.Add(Column39)
        SelectQuery1.Columns.Add(Column40)
        SelectQuery1.Columns.Add(Column41)
        SelectQuery1.Columns.Add(Column42)
        SelectQuery1.Columns.Add(Column43)
        SelectQuery1.Columns.Add(Column44)
        SelectQuery1.Columns.Add(Column45)
        SelectQuery1.Columns.Add(Column46)
        SelectQuery1.Columns.Add(Column47)
        SelectQuery1.Columns.Add(Column48)
        SelectQuery1.Columns.Add(Column49)
        SelectQuery1.Columns.Add(Column50)
        SelectQuery1.Columns.Add(Column51)
        SelectQuery1.Columns.Add(Column52)
        SelectQuery1.Columns.Add(Column53)
        SelectQuery1.Columns.Add(Column54)
        SelectQuery1.Columns.Add(Column55)
        SelectQuery1.Columns.Add(Column56)
        SelectQuery1.Name = "viewForm1099intPerRecipientPerFiler"
        SelectQuery1.Tables.Add(Table1)
        SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'GroupHeaderBand1
        '
        GroupHeaderBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Rectangle1})
        GroupHeaderBand1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("P_NAME", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending), New DevExpress.XtraReports.UI.GroupField("FEDERALID", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        GroupHeaderBand1.GroupUnion = DevExpress.XtraReports.UI.GroupUnion.WithFirstDetail
        GroupHeaderBand1.HeightF = 65.0!
        GroupHeaderBand1.KeepTogether = True
        GroupHeaderBand1.Name = "GroupHeaderBand1"
        GroupHeaderBand1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
        GroupHeaderBand1.RepeatEveryPage = True
        '
        'Rectangle1
        '
        Rectangle1.BorderColor = System.Drawing.Color.Black
        Rectangle1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Rectangle1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Rectangle1.BorderWidth = 1.0!
        Rectangle1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Line1, XrLabel2, TxtTitle2, P_NAME, FEDERALID})
        Rectangle1.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 5.0!)
        Rectangle1.Name = "Rectangle1"
        Rectangle1.SizeF = New System.Drawing.SizeF(705.0!, 56.0!)
        '
        'Line1
        '
        Line1.Angle = 90
        Line1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Line1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Line1.ForeColor = System.Drawing.Color.Black
        Line1.LocationFloat = New DevExpress.Utils.PointFloat(10.0!, 53.0!)
        Line1.Name = "Line1"
        Line1.Shape = ShapeLine2
        Line1.SizeF = New System.Drawing.SizeF(690.0!, 2.0!)
        Line1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel2
        '
        XrLabel2.BorderColor = System.Drawing.Color.Black
        XrLabel2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        XrLabel2.BorderWidth = 1.0!
        XrLabel2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(sumCount([R_SSN][].Count()) > 1, 'Record Counts:  ' + sumCount([R_SSN][].Count()), 'Record Count:  ' + sumCount([R_SSN][].Count()))")})
        XrLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        XrLabel2.KeepTogether = True
        XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(557.0!, 30.0!)
        XrLabel2.Name = "XrLabel2"
        XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        XrLabel2.SizeF = New System.Drawing.SizeF(143.0!, 16.0!)
        XrLabel2.StylePriority.UseFont = False
        XrLabel2.StylePriority.UseTextAlignment = False
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        XrLabel2.Summary = XrSummary1
        XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'TxtTitle2
        '
        TxtTitle2.BorderColor = System.Drawing.Color.Black
        TxtTitle2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        TxtTitle2.Borders = DevExpress.XtraPrinting.BorderSide.None
        TxtTitle2.BorderWidth = 1.0!
        TxtTitle2.CanShrink = True
        TxtTitle2.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        TxtTitle2.KeepTogether = True
        TxtTitle2.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 5.0!)
        TxtTitle2.Multiline = True
        TxtTitle2.Name = "TxtTitle2"
        TxtTitle2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        TxtTitle2.SizeF = New System.Drawing.SizeF(80.0!, 44.0!)
        TxtTitle2.Text = "1099-INT 2024"
        TxtTitle2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'P_NAME
        '
        P_NAME.BorderColor = System.Drawing.Color.Black
        P_NAME.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        P_NAME.Borders = DevExpress.XtraPrinting.BorderSide.None
        P_NAME.BorderWidth = 1.0!
        P_NAME.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[P_NAME] + ' ' + [P_NAME2]")})
        P_NAME.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        P_NAME.KeepTogether = True
        P_NAME.LocationFloat = New DevExpress.Utils.PointFloat(155.0!, 5.0!)
        P_NAME.Multiline = True
        P_NAME.Name = "P_NAME"
        P_NAME.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        P_NAME.SizeF = New System.Drawing.SizeF(400.0!, 24.0!)
        P_NAME.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'FEDERALID
        '
        FEDERALID.BorderColor = System.Drawing.Color.Black
        FEDERALID.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        FEDERALID.Borders = DevExpress.XtraPrinting.BorderSide.None
        FEDERALID.BorderWidth = 1.0!
        FEDERALID.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[FEDERALID]")})
        FEDERALID.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        FEDERALID.KeepTogether = True
        FEDERALID.LocationFloat = New DevExpress.Utils.PointFloat(280.0!, 30.0!)
        FEDERALID.Multiline = True
        FEDERALID.Name = "FEDERALID"
        FEDERALID.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        FEDERALID.SizeF = New System.Drawing.SizeF(145.0!, 22.0!)
        FEDERALID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'GroupFooterBand1
        '
        GroupFooterBand1.GroupUnion = DevExpress.XtraReports.UI.GroupFooterUnion.WithLastDetail
        GroupFooterBand1.HeightF = 0.0!
        GroupFooterBand1.KeepTogether = True
        GroupFooterBand1.Name = "GroupFooterBand1"
        GroupFooterBand1.PageBreak = DevExpress.XtraReports.UI.PageBreak.AfterBand
        '
        'PageHeader
        '
        PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {TxtTitle, txtDate, Line2})
        PageHeader.HeightF = 45.0!
        PageHeader.Name = "PageHeader"
        '
        'TxtTitle
        '
        TxtTitle.BorderColor = System.Drawing.Color.Black
        TxtTitle.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        TxtTitle.Borders = DevExpress.XtraPrinting.BorderSide.None
        TxtTitle.BorderWidth = 1.0!
        TxtTitle.CanShrink = True
        TxtTitle.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold)
        TxtTitle.KeepTogether = True
        TxtTitle.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 7.0!)
        TxtTitle.Multiline = True
        TxtTitle.Name = "TxtTitle"
        TxtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        TxtTitle.SizeF = New System.Drawing.SizeF(266.67!, 31.0!)
        TxtTitle.Text = "Summary Report"
        TxtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'txtDate
        '
        txtDate.BorderColor = System.Drawing.Color.Black
        txtDate.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        txtDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        txtDate.BorderWidth = 1.0!
        txtDate.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Today()")})
        txtDate.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        txtDate.KeepTogether = True
        txtDate.LocationFloat = New DevExpress.Utils.PointFloat(616.87!, 10.0!)
        txtDate.Multiline = True
        txtDate.Name = "txtDate"
        txtDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        txtDate.SizeF = New System.Drawing.SizeF(106.25!, 22.0!)
        txtDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        txtDate.TextFormatString = "{0:MM/dd/yyyy}"
        '
        'Line2
        '
        Line2.Angle = 90
        Line2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Line2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Line2.ForeColor = System.Drawing.Color.Black
        Line2.LineWidth = 2
        Line2.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 40.0!)
        Line2.Name = "Line2"
        Line2.Shape = ShapeLine3
        Line2.SizeF = New System.Drawing.SizeF(723.12!, 3.999989!)
        Line2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageFooter
        '
        PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {XrPageInfo1})
        PageFooter.HeightF = 40.0!
        PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(630.0!, 10.0!)
        XrPageInfo1.Name = "XrPageInfo1"
        XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrPageInfo1.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        XrPageInfo1.StylePriority.UseTextAlignment = False
        XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        XrPageInfo1.TextFormatString = "Page {0} of {1}"
        '
        'rpt_info1099int
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Detail, TopMargin, BottomMargin, GroupHeaderBand1, GroupFooterBand1, PageHeader, PageFooter})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {SqlDataSource1})
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 37, 37)
        Me.Version = "21.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Private WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Private WithEvents GroupHeaderBand1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Private WithEvents GroupFooterBand1 As DevExpress.XtraReports.UI.GroupFooterBand
    Private WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Private WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Private WithEvents Textbox14 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox16 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox37 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox158 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents R_SSN As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents ACCT_NO As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox20 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents InterestIncome As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox21 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Penalty As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox13 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox22 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Box3 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox151 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox23 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents FEDTX_WH As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents R_NAME2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox24 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Investment As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox25 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents ForeignTax As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox15 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox26 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Country As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox153 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox27 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Box8 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox154 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox28 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Box9 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox30 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents MarketDiscount As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox29 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents BondPremium As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents PERSID As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents ID_CLIENT As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox31 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Box12 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox32 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Box13 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox33 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Box14 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox17 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Fatca As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox35 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents State1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox19 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents TinNot As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents State2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox18 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Corrected As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox36 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents SateTax1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents StateTax2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line3 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents Rectangle1 As DevExpress.XtraReports.UI.XRPanel
    Private WithEvents Line1 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents TxtTitle2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents P_NAME As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents FEDERALID As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents TxtTitle As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtDate As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line2 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Private WithEvents IsStateFiling1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents IsStateFiling2 As DevExpress.XtraReports.UI.XRLabel

End Class
