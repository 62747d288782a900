Imports DevExpress.XtraReports.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rpt_info99Patr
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
        components = New System.ComponentModel.Container()
        Dim ShapeLine1 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim SelectQuery28 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column29 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression29 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table28 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column30 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression30 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column21 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression21 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column18 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression18 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column16 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression16 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column15 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression15 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column10 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression10 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column13 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression13 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column5 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression5 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column2 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression2 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column3 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column23 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression23 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column24 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression24 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column39 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression39 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column25 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression25 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column26 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression26 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column31 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression31 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column33 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression33 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column43 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression43 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column35 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression35 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column37 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression37 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column19 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression19 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column9 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression9 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column11 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression11 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column27 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression27 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column14 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression14 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column41 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression41 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column40 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression40 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column32 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression32 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column34 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression34 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column36 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression36 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column38 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression38 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column20 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression20 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column22 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression22 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column6 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression6 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column7 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression7 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column8 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression8 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column4 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression4 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column28 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression28 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column12 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression12 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column17 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression17 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column42 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression42 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim ComponentResourceManager1 As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_info99Patr))
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim ShapeLine2 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine3 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Detail = New DevExpress.XtraReports.UI.DetailBand()
        Textbox14 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox16 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox20 = New DevExpress.XtraReports.UI.XRLabel()
        RENTS = New DevExpress.XtraReports.UI.XRLabel()
        R_SSN = New DevExpress.XtraReports.UI.XRLabel()
        ACCT_NO = New DevExpress.XtraReports.UI.XRLabel()
        Textbox21 = New DevExpress.XtraReports.UI.XRLabel()
        ROYALTY = New DevExpress.XtraReports.UI.XRLabel()
        PERSID = New DevExpress.XtraReports.UI.XRLabel()
        ID_CLIENT = New DevExpress.XtraReports.UI.XRLabel()
        Textbox22 = New DevExpress.XtraReports.UI.XRLabel()
        OTHER_INC = New DevExpress.XtraReports.UI.XRLabel()
        Textbox13 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox23 = New DevExpress.XtraReports.UI.XRLabel()
        FEDTX_WH = New DevExpress.XtraReports.UI.XRLabel()
        Textbox151 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox32 = New DevExpress.XtraReports.UI.XRLabel()
        AmtNonqualified = New DevExpress.XtraReports.UI.XRLabel()
        R_NAME2 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox24 = New DevExpress.XtraReports.UI.XRLabel()
        FISH_BOAT = New DevExpress.XtraReports.UI.XRLabel()
        Textbox15 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox25 = New DevExpress.XtraReports.UI.XRLabel()
        MED_PMTS = New DevExpress.XtraReports.UI.XRLabel()
        Textbox153 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox29 = New DevExpress.XtraReports.UI.XRLabel()
        QualifiedPayment = New DevExpress.XtraReports.UI.XRLabel()
        Textbox154 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox28 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox166 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox26 = New DevExpress.XtraReports.UI.XRLabel()
        NONEE_COM = New DevExpress.XtraReports.UI.XRLabel()
        Textbox27 = New DevExpress.XtraReports.UI.XRLabel()
        SUB_PMTS = New DevExpress.XtraReports.UI.XRLabel()
        Textbox30 = New DevExpress.XtraReports.UI.XRLabel()
        CROP_INS = New DevExpress.XtraReports.UI.XRLabel()
        Textbox19 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox157 = New DevExpress.XtraReports.UI.XRLabel()
        DescriptionBox = New DevExpress.XtraReports.UI.XRLabel()
        Textbox31 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox18 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox155 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox158 = New DevExpress.XtraReports.UI.XRLabel()
        Textbox33 = New DevExpress.XtraReports.UI.XRLabel()
        Line3 = New DevExpress.XtraReports.UI.XRShape()
        TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(components)
        GroupHeaderBand1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Line1 = New DevExpress.XtraReports.UI.XRShape()
        TxtTitle2 = New DevExpress.XtraReports.UI.XRLabel()
        P_NAME = New DevExpress.XtraReports.UI.XRLabel()
        FEDERALID = New DevExpress.XtraReports.UI.XRLabel()
        GroupFooterBand1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Line2 = New DevExpress.XtraReports.UI.XRShape()
        txtDate = New DevExpress.XtraReports.UI.XRLabel()
        TxtTitle = New DevExpress.XtraReports.UI.XRLabel()
        PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Detail.Controls.AddRange(New XRControl() {Textbox14, Textbox16, Textbox20, RENTS, R_SSN, ACCT_NO, Textbox21, ROYALTY, PERSID, ID_CLIENT, Textbox22, OTHER_INC, Textbox13, Textbox23, FEDTX_WH, Textbox151, Textbox32, AmtNonqualified, R_NAME2, Textbox24, FISH_BOAT, Textbox15, Textbox25, MED_PMTS, Textbox153, Textbox29, QualifiedPayment, Textbox154, Textbox28, Textbox166, Textbox26, NONEE_COM, Textbox27, SUB_PMTS, Textbox30, CROP_INS, Textbox19, Textbox157, DescriptionBox, Textbox31, Textbox18, Textbox155, Textbox158, Textbox33, Line3})
        Detail.HeightF = 290.0!
        Detail.KeepTogether = True
        Detail.Name = "Detail"
        Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox14
        '
        Textbox14.BorderColor = Color.Black
        Textbox14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox14.BorderWidth = 1.0!
        Textbox14.Font = New Font("Arial", 7.0!)
        Textbox14.KeepTogether = True
        Textbox14.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 11.18!)
        Textbox14.Multiline = True
        Textbox14.Name = "Textbox14"
        Textbox14.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox14.SizeF = New SizeF(113.02!, 17.0!)
        Textbox14.StylePriority.UseTextAlignment = False
        Textbox14.Text = "Recipient's TIN"
        Textbox14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox16
        '
        Textbox16.BorderColor = Color.Black
        Textbox16.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox16.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox16.BorderWidth = 1.0!
        Textbox16.Font = New Font("Arial", 7.0!)
        Textbox16.KeepTogether = True
        Textbox16.LocationFloat = New DevExpress.Utils.PointFloat(160.0!, 11.18!)
        Textbox16.Multiline = True
        Textbox16.Name = "Textbox16"
        Textbox16.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox16.SizeF = New SizeF(130.0!, 17.0!)
        Textbox16.StylePriority.UseTextAlignment = False
        Textbox16.Text = "Account number"
        Textbox16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox20
        '
        Textbox20.BorderColor = Color.Black
        Textbox20.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox20.BorderWidth = 1.0!
        Textbox20.Font = New Font("Arial", 7.0!)
        Textbox20.KeepTogether = True
        Textbox20.LocationFloat = New DevExpress.Utils.PointFloat(326.37!, 18.0!)
        Textbox20.Multiline = True
        Textbox20.Name = "Textbox20"
        Textbox20.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox20.SizeF = New SizeF(250.0!, 17.0!)
        Textbox20.StylePriority.UseTextAlignment = False
        Textbox20.Text = "Box 1: Patronage dividends "
        Textbox20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'RENTS
        '
        RENTS.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[Patronage]")})
        RENTS.BorderColor = Color.Black
        RENTS.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        RENTS.Borders = DevExpress.XtraPrinting.BorderSide.None
        RENTS.BorderWidth = 1.0!
        RENTS.Font = New Font("Arial", 9.0!)
        RENTS.KeepTogether = True
        RENTS.LocationFloat = New DevExpress.Utils.PointFloat(582.41!, 18.0!)
        RENTS.Multiline = True
        RENTS.Name = "RENTS"
        RENTS.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        RENTS.SizeF = New SizeF(110.0!, 17.0!)
        RENTS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        RENTS.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'R_SSN
        '
        R_SSN.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[R_SSN]")})
        R_SSN.BorderColor = Color.Black
        R_SSN.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        R_SSN.Borders = DevExpress.XtraPrinting.BorderSide.None
        R_SSN.BorderWidth = 1.0!
        R_SSN.Font = New Font("Arial", 9.0!)
        R_SSN.KeepTogether = True
        R_SSN.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 28.5!)
        R_SSN.Multiline = True
        R_SSN.Name = "R_SSN"
        R_SSN.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        R_SSN.SizeF = New SizeF(113.02!, 17.0!)
        R_SSN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ACCT_NO
        '
        ACCT_NO.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[ACCT_NO]")})
        ACCT_NO.BorderColor = Color.Black
        ACCT_NO.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        ACCT_NO.Borders = DevExpress.XtraPrinting.BorderSide.None
        ACCT_NO.BorderWidth = 1.0!
        ACCT_NO.Font = New Font("Arial", 9.0!)
        ACCT_NO.KeepTogether = True
        ACCT_NO.LocationFloat = New DevExpress.Utils.PointFloat(160.0!, 28.5!)
        ACCT_NO.Multiline = True
        ACCT_NO.Name = "ACCT_NO"
        ACCT_NO.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        ACCT_NO.SizeF = New SizeF(150.0!, 17.0!)
        ACCT_NO.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox21
        '
        Textbox21.BorderColor = Color.Black
        Textbox21.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox21.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox21.BorderWidth = 1.0!
        Textbox21.Font = New Font("Arial", 7.0!)
        Textbox21.KeepTogether = True
        Textbox21.LocationFloat = New DevExpress.Utils.PointFloat(326.37!, 36.0!)
        Textbox21.Multiline = True
        Textbox21.Name = "Textbox21"
        Textbox21.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox21.SizeF = New SizeF(250.0!, 17.0!)
        Textbox21.StylePriority.UseTextAlignment = False
        Textbox21.Text = "Box 2: Nonpatronage distributions "
        Textbox21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'ROYALTY
        '
        ROYALTY.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[NonPatronage]")})
        ROYALTY.BorderColor = Color.Black
        ROYALTY.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        ROYALTY.Borders = DevExpress.XtraPrinting.BorderSide.None
        ROYALTY.BorderWidth = 1.0!
        ROYALTY.Font = New Font("Arial", 9.0!)
        ROYALTY.KeepTogether = True
        ROYALTY.LocationFloat = New DevExpress.Utils.PointFloat(582.41!, 36.0!)
        ROYALTY.Multiline = True
        ROYALTY.Name = "ROYALTY"
        ROYALTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        ROYALTY.SizeF = New SizeF(110.0!, 17.0!)
        ROYALTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        ROYALTY.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'PERSID
        '
        PERSID.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[PERSID]")})
        PERSID.BorderColor = Color.Black
        PERSID.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        PERSID.Borders = DevExpress.XtraPrinting.BorderSide.None
        PERSID.BorderWidth = 1.0!
        PERSID.KeepTogether = True
        PERSID.LocationFloat = New DevExpress.Utils.PointFloat(140.54!, 52.0!)
        PERSID.Multiline = True
        PERSID.Name = "PERSID"
        PERSID.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        PERSID.SizeF = New SizeF(70.83!, 17.0!)
        PERSID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        PERSID.Visible = False
        '
        'ID_CLIENT
        '
        ID_CLIENT.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[ID_CLIENT]")})
        ID_CLIENT.BorderColor = Color.Black
        ID_CLIENT.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        ID_CLIENT.Borders = DevExpress.XtraPrinting.BorderSide.None
        ID_CLIENT.BorderWidth = 1.0!
        ID_CLIENT.KeepTogether = True
        ID_CLIENT.LocationFloat = New DevExpress.Utils.PointFloat(218.31!, 52.0!)
        ID_CLIENT.Multiline = True
        ID_CLIENT.Name = "ID_CLIENT"
        ID_CLIENT.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        ID_CLIENT.SizeF = New SizeF(70.83!, 17.0!)
        ID_CLIENT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        ID_CLIENT.Visible = False
        '
        'Textbox22
        '
        Textbox22.BorderColor = Color.Black
        Textbox22.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox22.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox22.BorderWidth = 1.0!
        Textbox22.Font = New Font("Arial", 7.0!)
        Textbox22.KeepTogether = True
        Textbox22.LocationFloat = New DevExpress.Utils.PointFloat(326.37!, 54.0!)
        Textbox22.Multiline = True
        Textbox22.Name = "Textbox22"
        Textbox22.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox22.SizeF = New SizeF(250.0!, 17.0!)
        Textbox22.StylePriority.UseTextAlignment = False
        Textbox22.Text = "Box 3: Per-unit retain allocations "
        Textbox22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'OTHER_INC
        '
        OTHER_INC.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[PerUnit]")})
        OTHER_INC.BorderColor = Color.Black
        OTHER_INC.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        OTHER_INC.Borders = DevExpress.XtraPrinting.BorderSide.None
        OTHER_INC.BorderWidth = 1.0!
        OTHER_INC.Font = New Font("Arial", 9.0!)
        OTHER_INC.KeepTogether = True
        OTHER_INC.LocationFloat = New DevExpress.Utils.PointFloat(582.41!, 54.0!)
        OTHER_INC.Multiline = True
        OTHER_INC.Name = "OTHER_INC"
        OTHER_INC.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        OTHER_INC.SizeF = New SizeF(110.0!, 17.0!)
        OTHER_INC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        OTHER_INC.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox13
        '
        Textbox13.BorderColor = Color.Black
        Textbox13.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox13.BorderWidth = 1.0!
        Textbox13.Font = New Font("Arial", 7.0!)
        Textbox13.KeepTogether = True
        Textbox13.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 56.0!)
        Textbox13.Multiline = True
        Textbox13.Name = "Textbox13"
        Textbox13.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox13.SizeF = New SizeF(45.0!, 17.0!)
        Textbox13.StylePriority.UseTextAlignment = False
        Textbox13.Text = "Name:"
        Textbox13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox23
        '
        Textbox23.BorderColor = Color.Black
        Textbox23.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox23.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox23.BorderWidth = 1.0!
        Textbox23.Font = New Font("Arial", 7.0!)
        Textbox23.KeepTogether = True
        Textbox23.LocationFloat = New DevExpress.Utils.PointFloat(326.37!, 72.0!)
        Textbox23.Multiline = True
        Textbox23.Name = "Textbox23"
        Textbox23.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox23.SizeF = New SizeF(250.0!, 17.0!)
        Textbox23.StylePriority.UseTextAlignment = False
        Textbox23.Text = "Box 4: Federal income tax withheld  "
        Textbox23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'FEDTX_WH
        '
        FEDTX_WH.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[FederalTax]")})
        FEDTX_WH.BorderColor = Color.Black
        FEDTX_WH.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        FEDTX_WH.Borders = DevExpress.XtraPrinting.BorderSide.None
        FEDTX_WH.BorderWidth = 1.0!
        FEDTX_WH.Font = New Font("Arial", 9.0!)
        FEDTX_WH.KeepTogether = True
        FEDTX_WH.LocationFloat = New DevExpress.Utils.PointFloat(582.41!, 72.0!)
        FEDTX_WH.Multiline = True
        FEDTX_WH.Name = "FEDTX_WH"
        FEDTX_WH.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        FEDTX_WH.SizeF = New SizeF(110.0!, 17.0!)
        FEDTX_WH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        FEDTX_WH.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox151
        '
        Textbox151.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[R_FNAME] + ' ' + [R_MNAME] + ' ' + [R_LNAME]")})
        Textbox151.BorderColor = Color.Black
        Textbox151.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox151.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox151.BorderWidth = 1.0!
        Textbox151.Font = New Font("Arial", 9.0!)
        Textbox151.KeepTogether = True
        Textbox151.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 73.5!)
        Textbox151.Multiline = True
        Textbox151.Name = "Textbox151"
        Textbox151.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox151.SizeF = New SizeF(255.99!, 17.0!)
        Textbox151.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox32
        '
        Textbox32.BorderColor = Color.Black
        Textbox32.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox32.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox32.BorderWidth = 1.0!
        Textbox32.Font = New Font("Arial", 7.0!)
        Textbox32.KeepTogether = True
        Textbox32.LocationFloat = New DevExpress.Utils.PointFloat(326.37!, 90.0!)
        Textbox32.Multiline = True
        Textbox32.Name = "Textbox32"
        Textbox32.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox32.SizeF = New SizeF(250.0!, 17.0!)
        Textbox32.StylePriority.UseTextAlignment = False
        Textbox32.Text = "Box 5: Redeemed nonqualified notices"
        Textbox32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'AmtNonqualified
        '
        AmtNonqualified.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[AmtNonqualified]")})
        AmtNonqualified.BorderColor = Color.Black
        AmtNonqualified.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        AmtNonqualified.Borders = DevExpress.XtraPrinting.BorderSide.None
        AmtNonqualified.BorderWidth = 1.0!
        AmtNonqualified.Font = New Font("Arial", 9.0!)
        AmtNonqualified.KeepTogether = True
        AmtNonqualified.LocationFloat = New DevExpress.Utils.PointFloat(582.41!, 90.0!)
        AmtNonqualified.Multiline = True
        AmtNonqualified.Name = "AmtNonqualified"
        AmtNonqualified.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        AmtNonqualified.SizeF = New SizeF(110.0!, 17.0!)
        AmtNonqualified.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        AmtNonqualified.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'R_NAME2
        '
        R_NAME2.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[R_NAME2]")})
        R_NAME2.BorderColor = Color.Black
        R_NAME2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        R_NAME2.Borders = DevExpress.XtraPrinting.BorderSide.None
        R_NAME2.BorderWidth = 1.0!
        R_NAME2.Font = New Font("Arial", 9.0!)
        R_NAME2.KeepTogether = True
        R_NAME2.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 91.0!)
        R_NAME2.Multiline = True
        R_NAME2.Name = "R_NAME2"
        R_NAME2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        R_NAME2.SizeF = New SizeF(255.99!, 17.0!)
        R_NAME2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox24
        '
        Textbox24.BorderColor = Color.Black
        Textbox24.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox24.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox24.BorderWidth = 1.0!
        Textbox24.Font = New Font("Arial", 7.0!)
        Textbox24.KeepTogether = True
        Textbox24.LocationFloat = New DevExpress.Utils.PointFloat(326.37!, 108.0!)
        Textbox24.Multiline = True
        Textbox24.Name = "Textbox24"
        Textbox24.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox24.SizeF = New SizeF(250.0!, 17.0!)
        Textbox24.StylePriority.UseTextAlignment = False
        Textbox24.Text = "Box 6: Section 199A(g) deduction"
        Textbox24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'FISH_BOAT
        '
        FISH_BOAT.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[Redemption]")})
        FISH_BOAT.BorderColor = Color.Black
        FISH_BOAT.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        FISH_BOAT.Borders = DevExpress.XtraPrinting.BorderSide.None
        FISH_BOAT.BorderWidth = 1.0!
        FISH_BOAT.Font = New Font("Arial", 9.0!)
        FISH_BOAT.KeepTogether = True
        FISH_BOAT.LocationFloat = New DevExpress.Utils.PointFloat(582.41!, 108.0!)
        FISH_BOAT.Multiline = True
        FISH_BOAT.Name = "FISH_BOAT"
        FISH_BOAT.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        FISH_BOAT.SizeF = New SizeF(110.0!, 17.0!)
        FISH_BOAT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        FISH_BOAT.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox15
        '
        Textbox15.BorderColor = Color.Black
        Textbox15.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox15.BorderWidth = 1.0!
        Textbox15.Font = New Font("Arial", 7.0!)
        Textbox15.KeepTogether = True
        Textbox15.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 118.0!)
        Textbox15.Multiline = True
        Textbox15.Name = "Textbox15"
        Textbox15.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox15.SizeF = New SizeF(63.54!, 17.0!)
        Textbox15.StylePriority.UseTextAlignment = False
        Textbox15.Text = "Address:"
        Textbox15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox25
        '
        Textbox25.BorderColor = Color.Black
        Textbox25.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox25.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox25.BorderWidth = 1.0!
        Textbox25.Font = New Font("Arial", 7.0!)
        Textbox25.KeepTogether = True
        Textbox25.LocationFloat = New DevExpress.Utils.PointFloat(326.37!, 126.0!)
        Textbox25.Multiline = True
        Textbox25.Name = "Textbox25"
        Textbox25.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox25.SizeF = New SizeF(250.0!, 17.0!)
        Textbox25.StylePriority.UseTextAlignment = False
        Textbox25.Text = "Box 7: Qualified payments (Section 199A(b)(7))"
        Textbox25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'MED_PMTS
        '
        MED_PMTS.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[Domestic]")})
        MED_PMTS.BorderColor = Color.Black
        MED_PMTS.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        MED_PMTS.Borders = DevExpress.XtraPrinting.BorderSide.None
        MED_PMTS.BorderWidth = 1.0!
        MED_PMTS.Font = New Font("Arial", 9.0!)
        MED_PMTS.KeepTogether = True
        MED_PMTS.LocationFloat = New DevExpress.Utils.PointFloat(582.41!, 126.0!)
        MED_PMTS.Multiline = True
        MED_PMTS.Name = "MED_PMTS"
        MED_PMTS.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        MED_PMTS.SizeF = New SizeF(110.0!, 17.0!)
        MED_PMTS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        MED_PMTS.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox153
        '
        Textbox153.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[RecAddress1] + ' ' + [RecAddress2]")})
        Textbox153.BorderColor = Color.Black
        Textbox153.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox153.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox153.BorderWidth = 1.0!
        Textbox153.Font = New Font("Arial", 9.0!)
        Textbox153.KeepTogether = True
        Textbox153.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 135.5!)
        Textbox153.Multiline = True
        Textbox153.Name = "Textbox153"
        Textbox153.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox153.SizeF = New SizeF(255.99!, 17.0!)
        Textbox153.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox29
        '
        Textbox29.BorderColor = Color.Black
        Textbox29.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox29.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox29.BorderWidth = 1.0!
        Textbox29.Font = New Font("Arial", 7.0!)
        Textbox29.KeepTogether = True
        Textbox29.LocationFloat = New DevExpress.Utils.PointFloat(326.37!, 143.75!)
        Textbox29.Multiline = True
        Textbox29.Name = "Textbox29"
        Textbox29.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox29.SizeF = New SizeF(250.0!, 17.0!)
        Textbox29.StylePriority.UseTextAlignment = False
        Textbox29.Text = "Box 8: Section 199A(a) qual. items"
        Textbox29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'QualifiedPayment
        '
        QualifiedPayment.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[QualifiedPayment]")})
        QualifiedPayment.BorderColor = Color.Black
        QualifiedPayment.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        QualifiedPayment.Borders = DevExpress.XtraPrinting.BorderSide.None
        QualifiedPayment.BorderWidth = 1.0!
        QualifiedPayment.Font = New Font("Arial", 9.0!)
        QualifiedPayment.KeepTogether = True
        QualifiedPayment.LocationFloat = New DevExpress.Utils.PointFloat(582.41!, 143.75!)
        QualifiedPayment.Multiline = True
        QualifiedPayment.Name = "QualifiedPayment"
        QualifiedPayment.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        QualifiedPayment.SizeF = New SizeF(110.0!, 17.0!)
        QualifiedPayment.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        QualifiedPayment.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox154
        '
        Textbox154.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[RecCity] + ', ' + [RecState] + ' ' + replace([RecZip], 'US,  ', '')")})
        Textbox154.BorderColor = Color.Black
        Textbox154.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox154.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox154.BorderWidth = 1.0!
        Textbox154.Font = New Font("Arial", 9.0!)
        Textbox154.KeepTogether = True
        Textbox154.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 153.0!)
        Textbox154.Multiline = True
        Textbox154.Name = "Textbox154"
        Textbox154.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox154.SizeF = New SizeF(255.99!, 17.0!)
        Textbox154.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox28
        '
        Textbox28.BorderColor = Color.Black
        Textbox28.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox28.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox28.BorderWidth = 1.0!
        Textbox28.Font = New Font("Arial", 7.0!)
        Textbox28.KeepTogether = True
        Textbox28.LocationFloat = New DevExpress.Utils.PointFloat(326.37!, 161.75!)
        Textbox28.Multiline = True
        Textbox28.Name = "Textbox28"
        Textbox28.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox28.SizeF = New SizeF(250.0!, 17.0!)
        Textbox28.StylePriority.UseTextAlignment = False
        Textbox28.Text = "Box 9: Section 199A(a) SSTB items"
        Textbox28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox166
        '
        Textbox166.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[Adjustment]")})
        Textbox166.BorderColor = Color.Black
        Textbox166.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox166.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox166.BorderWidth = 1.0!
        Textbox166.Font = New Font("Arial", 9.0!)
        Textbox166.KeepTogether = True
        Textbox166.LocationFloat = New DevExpress.Utils.PointFloat(582.41!, 161.75!)
        Textbox166.Multiline = True
        Textbox166.Name = "Textbox166"
        Textbox166.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox166.SizeF = New SizeF(110.0!, 17.0!)
        Textbox166.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Textbox166.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox26
        '
        Textbox26.BorderColor = Color.Black
        Textbox26.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox26.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox26.BorderWidth = 1.0!
        Textbox26.Font = New Font("Arial", 7.0!)
        Textbox26.KeepTogether = True
        Textbox26.LocationFloat = New DevExpress.Utils.PointFloat(326.37!, 179.75!)
        Textbox26.Multiline = True
        Textbox26.Name = "Textbox26"
        Textbox26.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox26.SizeF = New SizeF(250.0!, 17.0!)
        Textbox26.StylePriority.UseTextAlignment = False
        Textbox26.Text = "Box 10: Investment credit "
        Textbox26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'NONEE_COM
        '
        NONEE_COM.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[Investment]")})
        NONEE_COM.BorderColor = Color.Black
        NONEE_COM.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        NONEE_COM.Borders = DevExpress.XtraPrinting.BorderSide.None
        NONEE_COM.BorderWidth = 1.0!
        NONEE_COM.Font = New Font("Arial", 9.0!)
        NONEE_COM.KeepTogether = True
        NONEE_COM.LocationFloat = New DevExpress.Utils.PointFloat(582.41!, 179.75!)
        NONEE_COM.Multiline = True
        NONEE_COM.Name = "NONEE_COM"
        NONEE_COM.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        NONEE_COM.SizeF = New SizeF(110.0!, 17.0!)
        NONEE_COM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        NONEE_COM.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox27
        '
        Textbox27.BorderColor = Color.Black
        Textbox27.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox27.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox27.BorderWidth = 1.0!
        Textbox27.Font = New Font("Arial", 7.0!)
        Textbox27.KeepTogether = True
        Textbox27.LocationFloat = New DevExpress.Utils.PointFloat(326.37!, 197.5!)
        Textbox27.Multiline = True
        Textbox27.Name = "Textbox27"
        Textbox27.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox27.SizeF = New SizeF(250.0!, 17.0!)
        Textbox27.StylePriority.UseTextAlignment = False
        Textbox27.Text = "Box 11: Work opportunity credit "
        Textbox27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'SUB_PMTS
        '
        SUB_PMTS.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[WorkCredit]")})
        SUB_PMTS.BorderColor = Color.Black
        SUB_PMTS.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        SUB_PMTS.Borders = DevExpress.XtraPrinting.BorderSide.None
        SUB_PMTS.BorderWidth = 1.0!
        SUB_PMTS.Font = New Font("Arial", 9.0!)
        SUB_PMTS.KeepTogether = True
        SUB_PMTS.LocationFloat = New DevExpress.Utils.PointFloat(582.41!, 197.5!)
        SUB_PMTS.Multiline = True
        SUB_PMTS.Name = "SUB_PMTS"
        SUB_PMTS.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        SUB_PMTS.SizeF = New SizeF(110.0!, 17.0!)
        SUB_PMTS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        SUB_PMTS.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox30
        '
        Textbox30.BorderColor = Color.Black
        Textbox30.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox30.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox30.BorderWidth = 1.0!
        Textbox30.Font = New Font("Arial", 7.0!)
        Textbox30.KeepTogether = True
        Textbox30.LocationFloat = New DevExpress.Utils.PointFloat(326.37!, 215.0!)
        Textbox30.Multiline = True
        Textbox30.Name = "Textbox30"
        Textbox30.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox30.SizeF = New SizeF(250.0!, 17.0!)
        Textbox30.StylePriority.UseTextAlignment = False
        Textbox30.Text = "Box 12: Other credits and deductions "
        Textbox30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'CROP_INS
        '
        CROP_INS.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[OtherCredits]")})
        CROP_INS.BorderColor = Color.Black
        CROP_INS.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        CROP_INS.Borders = DevExpress.XtraPrinting.BorderSide.None
        CROP_INS.BorderWidth = 1.0!
        CROP_INS.Font = New Font("Arial", 9.0!)
        CROP_INS.KeepTogether = True
        CROP_INS.LocationFloat = New DevExpress.Utils.PointFloat(582.41!, 215.0!)
        CROP_INS.Multiline = True
        CROP_INS.Name = "CROP_INS"
        CROP_INS.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        CROP_INS.SizeF = New SizeF(110.0!, 17.0!)
        CROP_INS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        CROP_INS.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox19
        '
        Textbox19.BorderColor = Color.Black
        Textbox19.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox19.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox19.BorderWidth = 1.0!
        Textbox19.Font = New Font("Arial", 7.0!)
        Textbox19.KeepTogether = True
        Textbox19.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 219.5!)
        Textbox19.Multiline = True
        Textbox19.Name = "Textbox19"
        Textbox19.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox19.SizeF = New SizeF(130.0!, 17.0!)
        Textbox19.StylePriority.UseTextAlignment = False
        Textbox19.Text = "2nd. TIN notice "
        Textbox19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox157
        '
        Textbox157.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "Iif([IsSecondNoticed], 'True', 'False')")})
        Textbox157.BorderColor = Color.Black
        Textbox157.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox157.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox157.BorderWidth = 1.0!
        Textbox157.Font = New Font("Arial", 9.0!)
        Textbox157.KeepTogether = True
        Textbox157.LocationFloat = New DevExpress.Utils.PointFloat(170.5!, 219.5!)
        Textbox157.Multiline = True
        Textbox157.Name = "Textbox157"
        Textbox157.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox157.SizeF = New SizeF(50.0!, 17.0!)
        Textbox157.StylePriority.UseTextAlignment = False
        Textbox157.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'DescriptionBox
        '
        DescriptionBox.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[OtherDesc]")})
        DescriptionBox.BorderColor = Color.Black
        DescriptionBox.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        DescriptionBox.Borders = DevExpress.XtraPrinting.BorderSide.None
        DescriptionBox.BorderWidth = 1.0!
        DescriptionBox.Font = New Font("Arial", 9.0!)
        DescriptionBox.KeepTogether = True
        DescriptionBox.LocationFloat = New DevExpress.Utils.PointFloat(528.66!, 232.75!)
        DescriptionBox.Multiline = True
        DescriptionBox.Name = "DescriptionBox"
        DescriptionBox.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        DescriptionBox.SizeF = New SizeF(163.75!, 17.0!)
        DescriptionBox.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox31
        '
        Textbox31.BorderColor = Color.Black
        Textbox31.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox31.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox31.BorderWidth = 1.0!
        Textbox31.Font = New Font("Arial", 7.0!)
        Textbox31.KeepTogether = True
        Textbox31.LocationFloat = New DevExpress.Utils.PointFloat(361.37!, 232.75!)
        Textbox31.Multiline = True
        Textbox31.Name = "Textbox31"
        Textbox31.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox31.SizeF = New SizeF(140.0!, 17.0!)
        Textbox31.StylePriority.UseTextAlignment = False
        Textbox31.Text = "Box 12 Description"
        Textbox31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox18
        '
        Textbox18.BorderColor = Color.Black
        Textbox18.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox18.BorderWidth = 1.0!
        Textbox18.Font = New Font("Arial", 7.0!)
        Textbox18.KeepTogether = True
        Textbox18.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 237.0!)
        Textbox18.Multiline = True
        Textbox18.Name = "Textbox18"
        Textbox18.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox18.SizeF = New SizeF(130.0!, 16.0!)
        Textbox18.StylePriority.UseTextAlignment = False
        Textbox18.Text = "Corrected"
        Textbox18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox155
        '
        Textbox155.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "Iif([IsCorrected], 'True', 'False')")})
        Textbox155.BorderColor = Color.Black
        Textbox155.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox155.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox155.BorderWidth = 1.0!
        Textbox155.Font = New Font("Arial", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Textbox155.KeepTogether = True
        Textbox155.LocationFloat = New DevExpress.Utils.PointFloat(170.5!, 237.0!)
        Textbox155.Multiline = True
        Textbox155.Name = "Textbox155"
        Textbox155.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox155.SizeF = New SizeF(50.0!, 16.0!)
        Textbox155.StylePriority.UseFont = False
        Textbox155.StylePriority.UseTextAlignment = False
        Textbox155.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox158
        '
        Textbox158.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "Iif([IsCoop], 'True', 'False')")})
        Textbox158.BorderColor = Color.Black
        Textbox158.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox158.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox158.BorderWidth = 1.0!
        Textbox158.Font = New Font("Arial", 9.0!)
        Textbox158.KeepTogether = True
        Textbox158.LocationFloat = New DevExpress.Utils.PointFloat(642.41!, 250.75!)
        Textbox158.Multiline = True
        Textbox158.Name = "Textbox158"
        Textbox158.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox158.SizeF = New SizeF(50.0!, 17.0!)
        Textbox158.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox33
        '
        Textbox33.BorderColor = Color.Black
        Textbox33.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Textbox33.Borders = DevExpress.XtraPrinting.BorderSide.None
        Textbox33.BorderWidth = 1.0!
        Textbox33.Font = New Font("Arial", 7.0!)
        Textbox33.KeepTogether = True
        Textbox33.LocationFloat = New DevExpress.Utils.PointFloat(326.37!, 250.75!)
        Textbox33.Multiline = True
        Textbox33.Name = "Textbox33"
        Textbox33.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Textbox33.SizeF = New SizeF(150.0!, 17.0!)
        Textbox33.StylePriority.UseTextAlignment = False
        Textbox33.Text = "Box 13: Specified Coop"
        Textbox33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Line3
        '
        Line3.Angle = 90
        Line3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Line3.Borders = DevExpress.XtraPrinting.BorderSide.All
        Line3.ForeColor = Color.Black
        Line3.LocationFloat = New DevExpress.Utils.PointFloat(40.0!, 280.0!)
        Line3.Name = "Line3"
        Line3.Shape = ShapeLine1
        Line3.SizeF = New SizeF(655.0!, 2.0!)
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
        ColumnExpression29.ColumnName = "COMPFEDID"
        Table28.Name = "viewForm1099PatrPerRecipientPerFiler"
        ColumnExpression29.Table = Table28
        Column29.Expression = ColumnExpression29
        ColumnExpression30.ColumnName = "P_NAME"
        ColumnExpression30.Table = Table28
        Column30.Expression = ColumnExpression30
        ColumnExpression21.ColumnName = "R_SSN"
        ColumnExpression21.Table = Table28
        Column21.Expression = ColumnExpression21
        ColumnExpression18.ColumnName = "R_NAME2"
        ColumnExpression18.Table = Table28
        Column18.Expression = ColumnExpression18
        ColumnExpression16.ColumnName = "R_FNAME"
        ColumnExpression16.Table = Table28
        Column16.Expression = ColumnExpression16
        ColumnExpression15.ColumnName = "FINISHED"
        ColumnExpression15.Table = Table28
        Column15.Expression = ColumnExpression15
        ColumnExpression10.ColumnName = "P_NAME2"
        ColumnExpression10.Table = Table28
        Column10.Expression = ColumnExpression10
        ColumnExpression13.ColumnName = "Location"
        ColumnExpression13.Table = Table28
        Column13.Expression = ColumnExpression13
        ColumnExpression5.ColumnName = "FEDERALID"
        ColumnExpression5.Table = Table28
        Column5.Expression = ColumnExpression5
        ColumnExpression1.ColumnName = "P_ADDRLN1"
        ColumnExpression1.Table = Table28
        Column1.Expression = ColumnExpression1
        ColumnExpression2.ColumnName = "P_ADDRLN2"
        ColumnExpression2.Table = Table28
        Column2.Expression = ColumnExpression2
        ColumnExpression3.ColumnName = "FilerCity"
        ColumnExpression3.Table = Table28
        Column3.Expression = ColumnExpression3
        ColumnExpression23.ColumnName = "FilerState"
        ColumnExpression23.Table = Table28
        Column23.Expression = ColumnExpression23
        ColumnExpression24.ColumnName = "FilerZip"
        ColumnExpression24.Table = Table28
        Column24.Expression = ColumnExpression24
        ColumnExpression39.ColumnName = "Phone"
        ColumnExpression39.Table = Table28
        Column39.Expression = ColumnExpression39
        ColumnExpression25.ColumnName = "R_LNAME"
        ColumnExpression25.Table = Table28
        Column25.Expression = ColumnExpression25
        ColumnExpression26.ColumnName = "PERSID"
        ColumnExpression26.Table = Table28
        Column26.Expression = ColumnExpression26
        ColumnExpression31.ColumnName = "RecAddress1"
        ColumnExpression31.Table = Table28
        Column31.Expression = ColumnExpression31
        ColumnExpression33.ColumnName = "RecAddress2"
        ColumnExpression33.Table = Table28
        Column33.Expression = ColumnExpression33
        ColumnExpression43.ColumnName = "RecCity"
        ColumnExpression43.Table = Table28
        Column43.Expression = ColumnExpression43
        ColumnExpression35.ColumnName = "RecState"
        ColumnExpression35.Table = Table28
        Column35.Expression = ColumnExpression35
        ColumnExpression37.ColumnName = "RecZip"
        ColumnExpression37.Table = Table28
        Column37.Expression = ColumnExpression37
        ColumnExpression19.ColumnName = "R_MNAME"
        ColumnExpression19.Table = Table28
        Column19.Expression = ColumnExpression19
        ColumnExpression9.ColumnName = "R_SUFFIX"
        ColumnExpression9.Table = Table28
        Column9.Expression = ColumnExpression9
        ColumnExpression11.ColumnName = "ID_CLIENT"
        ColumnExpression11.Table = Table28
        Column11.Expression = ColumnExpression11
        ColumnExpression27.ColumnName = "ACCT_NO"
        ColumnExpression27.Table = Table28
        Column27.Expression = ColumnExpression27
        ColumnExpression14.ColumnName = "IsSecondNoticed"
        ColumnExpression14.Table = Table28
        Column14.Expression = ColumnExpression14
        ColumnExpression41.ColumnName = "Patronage"
        ColumnExpression41.Table = Table28
        Column41.Expression = ColumnExpression41
        ColumnExpression40.ColumnName = "NonPatronage"
        ColumnExpression40.Table = Table28
        Column40.Expression = ColumnExpression40
        ColumnExpression32.ColumnName = "PerUnit"
        ColumnExpression32.Table = Table28
        Column32.Expression = ColumnExpression32
        ColumnExpression34.ColumnName = "FederalTax"
        ColumnExpression34.Table = Table28
        Column34.Expression = ColumnExpression34
        ColumnExpression36.ColumnName = "Redemption"
        ColumnExpression36.Table = Table28
        Column36.Expression = ColumnExpression36
        ColumnExpression38.ColumnName = "Domestic"
        ColumnExpression38.Table = Table28
        Column38.Expression = ColumnExpression38
        ColumnExpression20.ColumnName = "QualifiedPayment"
        ColumnExpression20.Table = Table28
        Column20.Expression = ColumnExpression20
        ColumnExpression22.ColumnName = "Investment"
        ColumnExpression22.Table = Table28
        Column22.Expression = ColumnExpression22
        ColumnExpression6.ColumnName = "AmtNonqualified"
        ColumnExpression6.Table = Table28
        Column6.Expression = ColumnExpression6
        ColumnExpression7.ColumnName = "WorkCredit"
        ColumnExpression7.Table = Table28
        Column7.Expression = ColumnExpression7
        ColumnExpression8.ColumnName = "Adjustment"
        ColumnExpression8.Table = Table28
        Column8.Expression = ColumnExpression8
        ColumnExpression4.ColumnName = "OtherCredits"
        ColumnExpression4.Table = Table28
        Column4.Expression = ColumnExpression4
        ColumnExpression28.ColumnName = "OtherDesc"
        ColumnExpression28.Table = Table28
        Column28.Expression = ColumnExpression28
        ColumnExpression12.ColumnName = "IsVoid"
        ColumnExpression12.Table = Table28
        Column12.Expression = ColumnExpression12
        ColumnExpression17.ColumnName = "IsCorrected"
        ColumnExpression17.Table = Table28
        Column17.Expression = ColumnExpression17
        ColumnExpression42.ColumnName = "IsCoop"
        ColumnExpression42.Table = Table28
        Column42.Expression = ColumnExpression42
        SelectQuery28.Columns.Add(Column29)
        SelectQuery28.Columns.Add(Column30)
        SelectQuery28.Columns.Add(Column21)
        SelectQuery28.Columns.Add(Column18)
        SelectQuery28.Columns.Add(Column16)
        SelectQuery28.Columns.Add(Column15)
        SelectQuery28.Columns.Add(Column10)
        SelectQuery28.Columns.Add(Column13)
        SelectQuery28.Columns.Add(Column5)
        SelectQuery28.Columns.Add(Column1)
        SelectQuery28.Columns.Add(Column2)
        SelectQuery28.Columns.Add(Column3)
        SelectQuery28.Columns.Add(Column23)
        SelectQuery28.Columns.Add(Column24)
        SelectQuery28.Columns.Add(Column39)
        SelectQuery28.Columns.Add(Column25)
        SelectQuery28.Columns.Add(Column26)
        SelectQuery28.Columns.Add(Column31)
        SelectQuery28.Columns.Add(Column33)
        SelectQuery28.Columns.Add(Column43)
        SelectQuery28.Columns.Add(Column35)
        SelectQuery28.Columns.Add(Column37)
        SelectQuery28.Columns.Add(Column19)
        SelectQuery28.Columns.Add(Column9)
        SelectQuery28.Columns.Add(Column11)
        SelectQuery28.Columns.Add(Column27)
        SelectQuery28.Columns.Add(Column14)
        SelectQuery28.Columns.Add(Column41)
        SelectQuery28.Columns.Add(Column40)
        SelectQuery28.Columns.Add(Column32)
        SelectQuery28.Columns.Add(Column34)
        SelectQuery28.Columns.Add(Column36)
        SelectQuery28.Columns.Add(Column38)
        SelectQuery28.Columns.Add(Column20)
        SelectQuery28.Columns.Add(Column22)
        SelectQuery28.Columns.Add(Column6)
        SelectQuery28.Columns.Add(Column7)
        SelectQuery28.Columns.Add(Column8)
        SelectQuery28.Columns.Add(Column4)
        SelectQuery28.Columns.Add(Column28)
        SelectQuery28.Columns.Add(Column12)
        SelectQuery28.Columns.Add(Column17)
        SelectQuery28.Columns.Add(Column42)
        SelectQuery28.Name = "viewForm1099PatrPerRecipientPerFiler"
        SelectQuery28.Tables.Add(Table28)
        SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery28})
        SqlDataSource1.ResultSchemaSerializable = ComponentResourceManager1.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'GroupHeaderBand1
        '
        GroupHeaderBand1.Controls.AddRange(New XRControl() {XrLabel2, Line1, TxtTitle2, P_NAME, FEDERALID})
        GroupHeaderBand1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("P_NAME", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending), New DevExpress.XtraReports.UI.GroupField("FEDERALID", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        GroupHeaderBand1.GroupUnion = DevExpress.XtraReports.UI.GroupUnion.WithFirstDetail
        GroupHeaderBand1.HeightF = 65.0!
        GroupHeaderBand1.KeepTogether = True
        GroupHeaderBand1.Name = "GroupHeaderBand1"
        GroupHeaderBand1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
        GroupHeaderBand1.RepeatEveryPage = True
        '
        'XrLabel2
        '
        XrLabel2.BorderColor = Color.Black
        XrLabel2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        XrLabel2.BorderWidth = 1.0!
        XrLabel2.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "Iif(sumCount([R_SSN][].Count()) > 1, 'Record Counts:  ' + sumCount([R_SSN][].Count()), 'Record Count:  ' + sumCount([R_SSN][].Count()))")})
        XrLabel2.Font = New Font("Arial", 9.0!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        XrLabel2.KeepTogether = True
        XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(572.0!, 30.0!)
        XrLabel2.Name = "XrLabel2"
        XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        XrLabel2.SizeF = New SizeF(143.0!, 16.0!)
        XrLabel2.StylePriority.UseFont = False
        XrLabel2.StylePriority.UseTextAlignment = False
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        XrLabel2.Summary = XrSummary1
        XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Line1
        '
        Line1.Angle = 90
        Line1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Line1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Line1.ForeColor = Color.Black
        Line1.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 53.0!)
        Line1.Name = "Line1"
        Line1.Shape = ShapeLine2
        Line1.SizeF = New SizeF(690.0!, 2.0!)
        Line1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TxtTitle2
        '
        TxtTitle2.BorderColor = Color.Black
        TxtTitle2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        TxtTitle2.Borders = DevExpress.XtraPrinting.BorderSide.None
        TxtTitle2.BorderWidth = 1.0!
        TxtTitle2.CanShrink = True
        TxtTitle2.Font = New Font("Arial", 11.0!, FontStyle.Bold)
        TxtTitle2.KeepTogether = True
        TxtTitle2.LocationFloat = New DevExpress.Utils.PointFloat(35.0!, 5.0!)
        TxtTitle2.Multiline = True
        TxtTitle2.Name = "TxtTitle2"
        TxtTitle2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        TxtTitle2.SizeF = New SizeF(90.0!, 44.0!)
        TxtTitle2.Text = "1099-PATR 2024"
        TxtTitle2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'P_NAME
        '
        P_NAME.BorderColor = Color.Black
        P_NAME.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        P_NAME.Borders = DevExpress.XtraPrinting.BorderSide.None
        P_NAME.BorderWidth = 1.0!
        P_NAME.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[P_NAME] + ' ' + [P_NAME2]")})
        P_NAME.Font = New Font("Arial", 12.0!, FontStyle.Bold)
        P_NAME.KeepTogether = True
        P_NAME.LocationFloat = New DevExpress.Utils.PointFloat(175.0!, 5.0!)
        P_NAME.Multiline = True
        P_NAME.Name = "P_NAME"
        P_NAME.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        P_NAME.SizeF = New SizeF(400.0!, 24.0!)
        P_NAME.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'FEDERALID
        '
        FEDERALID.BorderColor = Color.Black
        FEDERALID.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        FEDERALID.Borders = DevExpress.XtraPrinting.BorderSide.None
        FEDERALID.BorderWidth = 1.0!
        FEDERALID.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "[FEDERALID]")})
        FEDERALID.Font = New Font("Arial", 11.0!, FontStyle.Bold)
        FEDERALID.KeepTogether = True
        FEDERALID.LocationFloat = New DevExpress.Utils.PointFloat(295.0!, 30.0!)
        FEDERALID.Multiline = True
        FEDERALID.Name = "FEDERALID"
        FEDERALID.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        FEDERALID.SizeF = New SizeF(145.0!, 22.0!)
        FEDERALID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'GroupFooterBand1
        '
        GroupFooterBand1.GroupUnion = DevExpress.XtraReports.UI.GroupFooterUnion.WithLastDetail
        GroupFooterBand1.HeightF = 0.0!
        GroupFooterBand1.KeepTogether = True
        GroupFooterBand1.Name = "GroupFooterBand1"
        GroupFooterBand1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBandExceptFirstEntry
        '
        'PageHeader
        '
        PageHeader.Controls.AddRange(New XRControl() {Line2, txtDate, TxtTitle})
        PageHeader.HeightF = 45.0!
        PageHeader.Name = "PageHeader"
        '
        'Line2
        '
        Line2.Angle = 90
        Line2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Line2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Line2.ForeColor = Color.Black
        Line2.LineWidth = 2
        Line2.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 40.0!)
        Line2.Name = "Line2"
        Line2.Shape = ShapeLine3
        Line2.SizeF = New SizeF(723.12!, 3.999989!)
        Line2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'txtDate
        '
        txtDate.BorderColor = Color.Black
        txtDate.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        txtDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        txtDate.BorderWidth = 1.0!
        txtDate.ExpressionBindings.AddRange(New ExpressionBinding() {New ExpressionBinding("BeforePrint", "Text", "Today()")})
        txtDate.Font = New Font("Arial", 10.0!, FontStyle.Bold)
        txtDate.KeepTogether = True
        txtDate.LocationFloat = New DevExpress.Utils.PointFloat(616.87!, 10.0!)
        txtDate.Multiline = True
        txtDate.Name = "txtDate"
        txtDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        txtDate.SizeF = New SizeF(106.25!, 22.0!)
        txtDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        txtDate.TextFormatString = "{0:MM/dd/yyyy}"
        '
        'TxtTitle
        '
        TxtTitle.BorderColor = Color.Black
        TxtTitle.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        TxtTitle.Borders = DevExpress.XtraPrinting.BorderSide.None
        TxtTitle.BorderWidth = 1.0!
        TxtTitle.CanShrink = True
        TxtTitle.Font = New Font("Arial", 16.0!, FontStyle.Bold)
        TxtTitle.KeepTogether = True
        TxtTitle.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 7.0!)
        TxtTitle.Multiline = True
        TxtTitle.Name = "TxtTitle"
        TxtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        TxtTitle.SizeF = New SizeF(266.67!, 31.0!)
        TxtTitle.Text = "Summary Report"
        TxtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageFooter
        '
        PageFooter.Controls.AddRange(New XRControl() {XrPageInfo1})
        PageFooter.HeightF = 45.0!
        PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(630.0!, 10.0!)
        XrPageInfo1.Name = "XrPageInfo1"
        XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        XrPageInfo1.SizeF = New SizeF(100.0!, 23.0!)
        XrPageInfo1.StylePriority.UseTextAlignment = False
        XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        XrPageInfo1.TextFormatString = "Page {0} of {1}"
        '
        'rpt_info99Patr
        '
        Bands.AddRange(New Band() {Detail, TopMargin, BottomMargin, GroupHeaderBand1, GroupFooterBand1, PageHeader, PageFooter})
        ComponentStorage.AddRange(New System.ComponentModel.IComponent() {SqlDataSource1})
        Margins = New System.Drawing.Printing.Margins(50, 50, 37, 37)
        Version = "21.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DetailBand
    Friend WithEvents TopMargin As TopMarginBand
    Friend WithEvents BottomMargin As BottomMarginBand
    Private WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Private WithEvents GroupHeaderBand1 As GroupHeaderBand
    Private WithEvents GroupFooterBand1 As GroupFooterBand
    Private WithEvents PageHeader As PageHeaderBand
    Private WithEvents PageFooter As PageFooterBand
    Private WithEvents XrPageInfo1 As XRPageInfo
    Private WithEvents Line2 As XRShape
    Private WithEvents txtDate As XRLabel
    Private WithEvents TxtTitle As XRLabel
    Private WithEvents TxtTitle2 As XRLabel
    Private WithEvents P_NAME As XRLabel
    Private WithEvents FEDERALID As XRLabel
    Private WithEvents XrLabel2 As XRLabel
    Private WithEvents Line1 As XRShape
    Private WithEvents Textbox14 As XRLabel
    Private WithEvents Textbox16 As XRLabel
    Private WithEvents Textbox20 As XRLabel
    Private WithEvents RENTS As XRLabel
    Private WithEvents R_SSN As XRLabel
    Private WithEvents ACCT_NO As XRLabel
    Private WithEvents Textbox21 As XRLabel
    Private WithEvents ROYALTY As XRLabel
    Private WithEvents PERSID As XRLabel
    Private WithEvents ID_CLIENT As XRLabel
    Private WithEvents Textbox22 As XRLabel
    Private WithEvents OTHER_INC As XRLabel
    Private WithEvents Textbox13 As XRLabel
    Private WithEvents Textbox23 As XRLabel
    Private WithEvents FEDTX_WH As XRLabel
    Private WithEvents Textbox151 As XRLabel
    Private WithEvents Textbox32 As XRLabel
    Private WithEvents AmtNonqualified As XRLabel
    Private WithEvents R_NAME2 As XRLabel
    Private WithEvents Textbox24 As XRLabel
    Private WithEvents FISH_BOAT As XRLabel
    Private WithEvents Textbox15 As XRLabel
    Private WithEvents Textbox25 As XRLabel
    Private WithEvents MED_PMTS As XRLabel
    Private WithEvents Textbox153 As XRLabel
    Private WithEvents Textbox29 As XRLabel
    Private WithEvents QualifiedPayment As XRLabel
    Private WithEvents Textbox154 As XRLabel
    Private WithEvents Textbox28 As XRLabel
    Private WithEvents Textbox166 As XRLabel
    Private WithEvents Textbox26 As XRLabel
    Private WithEvents NONEE_COM As XRLabel
    Private WithEvents Textbox27 As XRLabel
    Private WithEvents SUB_PMTS As XRLabel
    Private WithEvents Textbox30 As XRLabel
    Private WithEvents CROP_INS As XRLabel
    Private WithEvents Textbox19 As XRLabel
    Private WithEvents Textbox157 As XRLabel
    Private WithEvents DescriptionBox As XRLabel
    Private WithEvents Textbox31 As XRLabel
    Private WithEvents Textbox18 As XRLabel
    Private WithEvents Textbox155 As XRLabel
    Private WithEvents Textbox158 As XRLabel
    Private WithEvents Textbox33 As XRLabel
    Private WithEvents Line3 As XRShape
End Class
