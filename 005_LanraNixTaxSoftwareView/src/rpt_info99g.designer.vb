<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpt_info99g
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the report designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_info99g))
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim ShapeLine2 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine3 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ClosingDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.R_SSN = New DevExpress.XtraReports.UI.XRLabel()
        Me.ACCT_NO = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Proceeds = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox158 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox159 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox151 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox166 = New DevExpress.XtraReports.UI.XRLabel()
        Me.R_NAME2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.EstateTax = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox153 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox154 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox54 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ID_CLIENT = New DevExpress.XtraReports.UI.XRLabel()
        Me.PERSID = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox55 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox157 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox155 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line3 = New DevExpress.XtraReports.UI.XRShape()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GroupHeaderBand1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line1 = New DevExpress.XtraReports.UI.XRShape()
        Me.TxtTitle2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.P_NAME = New DevExpress.XtraReports.UI.XRLabel()
        Me.FEDERALID = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooterBand1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.Line2 = New DevExpress.XtraReports.UI.XRShape()
        Me.txtDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.TxtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 37.0!
        Me.TopMargin.Name = "TopMargin"
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 37.0!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.Textbox14, Me.Textbox16, Me.Textbox20, Me.ClosingDate, Me.R_SSN, Me.ACCT_NO, Me.Textbox21, Me.Proceeds, Me.Textbox22, Me.Textbox158, Me.Textbox13, Me.Textbox32, Me.Textbox159, Me.Textbox151, Me.Textbox30, Me.Textbox166, Me.R_NAME2, Me.Textbox33, Me.Textbox1, Me.Textbox15, Me.EstateTax, Me.Textbox34, Me.Textbox153, Me.Textbox2, Me.Textbox35, Me.Textbox154, Me.Textbox3, Me.Textbox36, Me.Textbox37, Me.Textbox54, Me.ID_CLIENT, Me.PERSID, Me.Textbox55, Me.Textbox41, Me.Textbox10, Me.Textbox157, Me.Textbox18, Me.Textbox155, Me.Textbox11, Me.Line3})
        Me.Detail.HeightF = 255.0!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'XrLabel1
        '
        Me.XrLabel1.BorderColor = System.Drawing.Color.Black
        Me.XrLabel1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.BorderWidth = 1.0!
        Me.XrLabel1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([TIN_2], 'True', 'False')")})
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.XrLabel1.KeepTogether = True
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(170.0!, 206.0!)
        Me.XrLabel1.Multiline = True
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(50.0!, 16.0!)
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Textbox14
        '
        Me.Textbox14.BorderColor = System.Drawing.Color.Black
        Me.Textbox14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox14.BorderWidth = 1.0!
        Me.Textbox14.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox14.KeepTogether = True
        Me.Textbox14.LocationFloat = New DevExpress.Utils.PointFloat(38.63!, 11.18!)
        Me.Textbox14.Multiline = True
        Me.Textbox14.Name = "Textbox14"
        Me.Textbox14.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox14.SizeF = New System.Drawing.SizeF(113.02!, 17.0!)
        Me.Textbox14.StylePriority.UseTextAlignment = False
        Me.Textbox14.Text = "Recipient's TIN"
        Me.Textbox14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox16
        '
        Me.Textbox16.BorderColor = System.Drawing.Color.Black
        Me.Textbox16.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox16.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox16.BorderWidth = 1.0!
        Me.Textbox16.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox16.KeepTogether = True
        Me.Textbox16.LocationFloat = New DevExpress.Utils.PointFloat(154.0!, 11.18!)
        Me.Textbox16.Multiline = True
        Me.Textbox16.Name = "Textbox16"
        Me.Textbox16.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox16.SizeF = New System.Drawing.SizeF(130.0!, 17.0!)
        Me.Textbox16.StylePriority.UseTextAlignment = False
        Me.Textbox16.Text = "Account number"
        Me.Textbox16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox20
        '
        Me.Textbox20.BorderColor = System.Drawing.Color.Black
        Me.Textbox20.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox20.BorderWidth = 1.0!
        Me.Textbox20.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox20.KeepTogether = True
        Me.Textbox20.LocationFloat = New DevExpress.Utils.PointFloat(309.17!, 11.35!)
        Me.Textbox20.Multiline = True
        Me.Textbox20.Name = "Textbox20"
        Me.Textbox20.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox20.SizeF = New System.Drawing.SizeF(271.87!, 17.0!)
        Me.Textbox20.StylePriority.UseTextAlignment = False
        Me.Textbox20.Text = "Box 1: Unemployment compensation "
        Me.Textbox20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ClosingDate
        '
        Me.ClosingDate.BorderColor = System.Drawing.Color.Black
        Me.ClosingDate.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.ClosingDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.ClosingDate.BorderWidth = 1.0!
        Me.ClosingDate.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Unemployment]")})
        Me.ClosingDate.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ClosingDate.KeepTogether = True
        Me.ClosingDate.LocationFloat = New DevExpress.Utils.PointFloat(591.04!, 11.35!)
        Me.ClosingDate.Multiline = True
        Me.ClosingDate.Name = "ClosingDate"
        Me.ClosingDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.ClosingDate.SizeF = New System.Drawing.SizeF(110.0!, 17.0!)
        Me.ClosingDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.ClosingDate.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'R_SSN
        '
        Me.R_SSN.BorderColor = System.Drawing.Color.Black
        Me.R_SSN.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.R_SSN.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.R_SSN.BorderWidth = 1.0!
        Me.R_SSN.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[R_SSN]")})
        Me.R_SSN.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.R_SSN.KeepTogether = True
        Me.R_SSN.LocationFloat = New DevExpress.Utils.PointFloat(38.63!, 28.5!)
        Me.R_SSN.Multiline = True
        Me.R_SSN.Name = "R_SSN"
        Me.R_SSN.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.R_SSN.SizeF = New System.Drawing.SizeF(113.02!, 17.0!)
        Me.R_SSN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ACCT_NO
        '
        Me.ACCT_NO.BorderColor = System.Drawing.Color.Black
        Me.ACCT_NO.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.ACCT_NO.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.ACCT_NO.BorderWidth = 1.0!
        Me.ACCT_NO.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ACCT_NO]")})
        Me.ACCT_NO.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ACCT_NO.KeepTogether = True
        Me.ACCT_NO.LocationFloat = New DevExpress.Utils.PointFloat(154.0!, 28.5!)
        Me.ACCT_NO.Multiline = True
        Me.ACCT_NO.Name = "ACCT_NO"
        Me.ACCT_NO.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.ACCT_NO.SizeF = New System.Drawing.SizeF(150.0!, 17.0!)
        Me.ACCT_NO.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Textbox21
        '
        Me.Textbox21.BorderColor = System.Drawing.Color.Black
        Me.Textbox21.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox21.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox21.BorderWidth = 1.0!
        Me.Textbox21.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox21.KeepTogether = True
        Me.Textbox21.LocationFloat = New DevExpress.Utils.PointFloat(309.17!, 29.35!)
        Me.Textbox21.Multiline = True
        Me.Textbox21.Name = "Textbox21"
        Me.Textbox21.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox21.SizeF = New System.Drawing.SizeF(278.0!, 17.0!)
        Me.Textbox21.StylePriority.UseTextAlignment = False
        Me.Textbox21.Text = "Box 2: State or local income tax refunds, credits, or offsets  "
        Me.Textbox21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Proceeds
        '
        Me.Proceeds.BorderColor = System.Drawing.Color.Black
        Me.Proceeds.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Proceeds.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Proceeds.BorderWidth = 1.0!
        Me.Proceeds.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[StateRefunds]")})
        Me.Proceeds.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Proceeds.KeepTogether = True
        Me.Proceeds.LocationFloat = New DevExpress.Utils.PointFloat(591.04!, 29.35!)
        Me.Proceeds.Multiline = True
        Me.Proceeds.Name = "Proceeds"
        Me.Proceeds.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Proceeds.SizeF = New System.Drawing.SizeF(110.0!, 17.0!)
        Me.Proceeds.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Proceeds.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox22
        '
        Me.Textbox22.BorderColor = System.Drawing.Color.Black
        Me.Textbox22.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox22.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox22.BorderWidth = 1.0!
        Me.Textbox22.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox22.KeepTogether = True
        Me.Textbox22.LocationFloat = New DevExpress.Utils.PointFloat(309.17!, 47.35!)
        Me.Textbox22.Multiline = True
        Me.Textbox22.Name = "Textbox22"
        Me.Textbox22.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox22.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox22.StylePriority.UseTextAlignment = False
        Me.Textbox22.Text = "Box 3: Box 2 amount is for tax year "
        Me.Textbox22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox158
        '
        Me.Textbox158.BorderColor = System.Drawing.Color.Black
        Me.Textbox158.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox158.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox158.BorderWidth = 1.0!
        Me.Textbox158.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Box2TaxYear]")})
        Me.Textbox158.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox158.KeepTogether = True
        Me.Textbox158.LocationFloat = New DevExpress.Utils.PointFloat(581.04!, 47.35!)
        Me.Textbox158.Multiline = True
        Me.Textbox158.Name = "Textbox158"
        Me.Textbox158.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox158.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Textbox158.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Textbox158.TextFormatString = "{0:0;(0)}"
        '
        'Textbox13
        '
        Me.Textbox13.BorderColor = System.Drawing.Color.Black
        Me.Textbox13.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox13.BorderWidth = 1.0!
        Me.Textbox13.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox13.KeepTogether = True
        Me.Textbox13.LocationFloat = New DevExpress.Utils.PointFloat(38.63!, 53.0!)
        Me.Textbox13.Multiline = True
        Me.Textbox13.Name = "Textbox13"
        Me.Textbox13.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox13.SizeF = New System.Drawing.SizeF(45.0!, 17.0!)
        Me.Textbox13.StylePriority.UseTextAlignment = False
        Me.Textbox13.Text = "Name:"
        Me.Textbox13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox32
        '
        Me.Textbox32.BorderColor = System.Drawing.Color.Black
        Me.Textbox32.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox32.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox32.BorderWidth = 1.0!
        Me.Textbox32.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox32.KeepTogether = True
        Me.Textbox32.LocationFloat = New DevExpress.Utils.PointFloat(309.17!, 65.0!)
        Me.Textbox32.Multiline = True
        Me.Textbox32.Name = "Textbox32"
        Me.Textbox32.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox32.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox32.StylePriority.UseTextAlignment = False
        Me.Textbox32.Text = "Box 4: Federal income tax withheld"
        Me.Textbox32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox159
        '
        Me.Textbox159.BorderColor = System.Drawing.Color.Black
        Me.Textbox159.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox159.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox159.BorderWidth = 1.0!
        Me.Textbox159.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[FederalTax]")})
        Me.Textbox159.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox159.KeepTogether = True
        Me.Textbox159.LocationFloat = New DevExpress.Utils.PointFloat(581.04!, 65.0!)
        Me.Textbox159.Multiline = True
        Me.Textbox159.Name = "Textbox159"
        Me.Textbox159.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox159.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Textbox159.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Textbox159.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox151
        '
        Me.Textbox151.BorderColor = System.Drawing.Color.Black
        Me.Textbox151.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox151.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox151.BorderWidth = 1.0!
        Me.Textbox151.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[R_FNAME] + ' ' + [R_MNAME] + ' ' + [R_LNAME]")})
        Me.Textbox151.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox151.KeepTogether = True
        Me.Textbox151.LocationFloat = New DevExpress.Utils.PointFloat(38.63!, 71.0!)
        Me.Textbox151.Multiline = True
        Me.Textbox151.Name = "Textbox151"
        Me.Textbox151.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox151.SizeF = New System.Drawing.SizeF(255.99!, 17.0!)
        Me.Textbox151.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Textbox30
        '
        Me.Textbox30.BorderColor = System.Drawing.Color.Black
        Me.Textbox30.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox30.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox30.BorderWidth = 1.0!
        Me.Textbox30.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox30.KeepTogether = True
        Me.Textbox30.LocationFloat = New DevExpress.Utils.PointFloat(309.17!, 82.5!)
        Me.Textbox30.Multiline = True
        Me.Textbox30.Name = "Textbox30"
        Me.Textbox30.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox30.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox30.StylePriority.UseTextAlignment = False
        Me.Textbox30.Text = "Box 5: RTAA payments "
        Me.Textbox30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox166
        '
        Me.Textbox166.BorderColor = System.Drawing.Color.Black
        Me.Textbox166.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox166.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox166.BorderWidth = 1.0!
        Me.Textbox166.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[RTAA]")})
        Me.Textbox166.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox166.KeepTogether = True
        Me.Textbox166.LocationFloat = New DevExpress.Utils.PointFloat(581.04!, 82.5!)
        Me.Textbox166.Multiline = True
        Me.Textbox166.Name = "Textbox166"
        Me.Textbox166.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox166.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Textbox166.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Textbox166.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'R_NAME2
        '
        Me.R_NAME2.BorderColor = System.Drawing.Color.Black
        Me.R_NAME2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.R_NAME2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.R_NAME2.BorderWidth = 1.0!
        Me.R_NAME2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[R_NAME2]")})
        Me.R_NAME2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.R_NAME2.KeepTogether = True
        Me.R_NAME2.LocationFloat = New DevExpress.Utils.PointFloat(38.63!, 89.0!)
        Me.R_NAME2.Multiline = True
        Me.R_NAME2.Name = "R_NAME2"
        Me.R_NAME2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.R_NAME2.SizeF = New System.Drawing.SizeF(255.99!, 17.0!)
        Me.R_NAME2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Textbox33
        '
        Me.Textbox33.BorderColor = System.Drawing.Color.Black
        Me.Textbox33.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox33.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox33.BorderWidth = 1.0!
        Me.Textbox33.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox33.KeepTogether = True
        Me.Textbox33.LocationFloat = New DevExpress.Utils.PointFloat(309.17!, 100.0!)
        Me.Textbox33.Multiline = True
        Me.Textbox33.Name = "Textbox33"
        Me.Textbox33.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox33.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox33.StylePriority.UseTextAlignment = False
        Me.Textbox33.Text = "Box 6: Taxable grants "
        Me.Textbox33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox1
        '
        Me.Textbox1.BorderColor = System.Drawing.Color.Black
        Me.Textbox1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox1.BorderWidth = 1.0!
        Me.Textbox1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Grants]")})
        Me.Textbox1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox1.KeepTogether = True
        Me.Textbox1.LocationFloat = New DevExpress.Utils.PointFloat(581.04!, 100.0!)
        Me.Textbox1.Multiline = True
        Me.Textbox1.Name = "Textbox1"
        Me.Textbox1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox1.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Textbox1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Textbox1.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox15
        '
        Me.Textbox15.BorderColor = System.Drawing.Color.Black
        Me.Textbox15.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox15.BorderWidth = 1.0!
        Me.Textbox15.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox15.KeepTogether = True
        Me.Textbox15.LocationFloat = New DevExpress.Utils.PointFloat(38.63!, 114.0!)
        Me.Textbox15.Multiline = True
        Me.Textbox15.Name = "Textbox15"
        Me.Textbox15.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox15.SizeF = New System.Drawing.SizeF(63.54!, 17.0!)
        Me.Textbox15.StylePriority.UseTextAlignment = False
        Me.Textbox15.Text = "Address:"
        Me.Textbox15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'EstateTax
        '
        Me.EstateTax.BorderColor = System.Drawing.Color.Black
        Me.EstateTax.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.EstateTax.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.EstateTax.BorderWidth = 1.0!
        Me.EstateTax.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Agriculture]")})
        Me.EstateTax.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EstateTax.KeepTogether = True
        Me.EstateTax.LocationFloat = New DevExpress.Utils.PointFloat(581.04!, 117.5!)
        Me.EstateTax.Multiline = True
        Me.EstateTax.Name = "EstateTax"
        Me.EstateTax.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.EstateTax.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.EstateTax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.EstateTax.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox34
        '
        Me.Textbox34.BorderColor = System.Drawing.Color.Black
        Me.Textbox34.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox34.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox34.BorderWidth = 1.0!
        Me.Textbox34.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox34.KeepTogether = True
        Me.Textbox34.LocationFloat = New DevExpress.Utils.PointFloat(309.17!, 117.5!)
        Me.Textbox34.Multiline = True
        Me.Textbox34.Name = "Textbox34"
        Me.Textbox34.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox34.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox34.StylePriority.UseTextAlignment = False
        Me.Textbox34.Text = "Box 7: Agriculture payments "
        Me.Textbox34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox153
        '
        Me.Textbox153.BorderColor = System.Drawing.Color.Black
        Me.Textbox153.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox153.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox153.BorderWidth = 1.0!
        Me.Textbox153.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[RecAddress1] + ' ' + [RecAddress2]")})
        Me.Textbox153.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox153.KeepTogether = True
        Me.Textbox153.LocationFloat = New DevExpress.Utils.PointFloat(38.63!, 132.0!)
        Me.Textbox153.Multiline = True
        Me.Textbox153.Name = "Textbox153"
        Me.Textbox153.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox153.SizeF = New System.Drawing.SizeF(255.99!, 17.0!)
        Me.Textbox153.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Textbox2
        '
        Me.Textbox2.BorderColor = System.Drawing.Color.Black
        Me.Textbox2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox2.BorderWidth = 1.0!
        Me.Textbox2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([IsTradeIncome], 'True', 'False')")})
        Me.Textbox2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox2.KeepTogether = True
        Me.Textbox2.LocationFloat = New DevExpress.Utils.PointFloat(581.04!, 135.0!)
        Me.Textbox2.Multiline = True
        Me.Textbox2.Name = "Textbox2"
        Me.Textbox2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox2.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Textbox2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Textbox2.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox35
        '
        Me.Textbox35.BorderColor = System.Drawing.Color.Black
        Me.Textbox35.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox35.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox35.BorderWidth = 1.0!
        Me.Textbox35.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox35.KeepTogether = True
        Me.Textbox35.LocationFloat = New DevExpress.Utils.PointFloat(309.17!, 135.0!)
        Me.Textbox35.Multiline = True
        Me.Textbox35.Name = "Textbox35"
        Me.Textbox35.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox35.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox35.StylePriority.UseTextAlignment = False
        Me.Textbox35.Text = "Box 8: Check if box 2 is trade or business income "
        Me.Textbox35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox154
        '
        Me.Textbox154.BorderColor = System.Drawing.Color.Black
        Me.Textbox154.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox154.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox154.BorderWidth = 1.0!
        Me.Textbox154.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[RecCity] + ', ' + [RecState] + ' ' + replace([RecZip], 'US,  ', '')")})
        Me.Textbox154.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox154.KeepTogether = True
        Me.Textbox154.LocationFloat = New DevExpress.Utils.PointFloat(38.63!, 149.5!)
        Me.Textbox154.Multiline = True
        Me.Textbox154.Name = "Textbox154"
        Me.Textbox154.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox154.SizeF = New System.Drawing.SizeF(255.99!, 17.0!)
        Me.Textbox154.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Textbox3
        '
        Me.Textbox3.BorderColor = System.Drawing.Color.Black
        Me.Textbox3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox3.BorderWidth = 1.0!
        Me.Textbox3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[MarketGain]")})
        Me.Textbox3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox3.KeepTogether = True
        Me.Textbox3.LocationFloat = New DevExpress.Utils.PointFloat(581.04!, 152.5!)
        Me.Textbox3.Multiline = True
        Me.Textbox3.Name = "Textbox3"
        Me.Textbox3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox3.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Textbox3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Textbox3.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox36
        '
        Me.Textbox36.BorderColor = System.Drawing.Color.Black
        Me.Textbox36.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox36.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox36.BorderWidth = 1.0!
        Me.Textbox36.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox36.KeepTogether = True
        Me.Textbox36.LocationFloat = New DevExpress.Utils.PointFloat(309.17!, 152.5!)
        Me.Textbox36.Multiline = True
        Me.Textbox36.Name = "Textbox36"
        Me.Textbox36.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox36.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox36.StylePriority.UseTextAlignment = False
        Me.Textbox36.Text = "Box 9:  Market gain "
        Me.Textbox36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox37
        '
        Me.Textbox37.BorderColor = System.Drawing.Color.Black
        Me.Textbox37.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox37.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox37.BorderWidth = 1.0!
        Me.Textbox37.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox37.KeepTogether = True
        Me.Textbox37.LocationFloat = New DevExpress.Utils.PointFloat(309.17!, 170.5!)
        Me.Textbox37.Multiline = True
        Me.Textbox37.Name = "Textbox37"
        Me.Textbox37.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox37.SizeF = New System.Drawing.SizeF(214.93!, 17.0!)
        Me.Textbox37.StylePriority.UseTextAlignment = False
        Me.Textbox37.Text = "Box 10: State / State identification no. "
        Me.Textbox37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox54
        '
        Me.Textbox54.BorderColor = System.Drawing.Color.Black
        Me.Textbox54.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox54.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox54.BorderWidth = 1.0!
        Me.Textbox54.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[State1] + '   ' + [StateIDNo1]")})
        Me.Textbox54.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox54.KeepTogether = True
        Me.Textbox54.LocationFloat = New DevExpress.Utils.PointFloat(526.6!, 170.5!)
        Me.Textbox54.Multiline = True
        Me.Textbox54.Name = "Textbox54"
        Me.Textbox54.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox54.SizeF = New System.Drawing.SizeF(174.44!, 17.0!)
        Me.Textbox54.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ID_CLIENT
        '
        Me.ID_CLIENT.BorderColor = System.Drawing.Color.Black
        Me.ID_CLIENT.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.ID_CLIENT.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.ID_CLIENT.BorderWidth = 1.0!
        Me.ID_CLIENT.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ID_CLIENT]")})
        Me.ID_CLIENT.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.ID_CLIENT.KeepTogether = True
        Me.ID_CLIENT.LocationFloat = New DevExpress.Utils.PointFloat(50.0!, 175.0!)
        Me.ID_CLIENT.Multiline = True
        Me.ID_CLIENT.Name = "ID_CLIENT"
        Me.ID_CLIENT.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.ID_CLIENT.SizeF = New System.Drawing.SizeF(50.0!, 16.0!)
        Me.ID_CLIENT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.ID_CLIENT.Visible = False
        '
        'PERSID
        '
        Me.PERSID.BorderColor = System.Drawing.Color.Black
        Me.PERSID.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.PERSID.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PERSID.BorderWidth = 1.0!
        Me.PERSID.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PERSID]")})
        Me.PERSID.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.PERSID.KeepTogether = True
        Me.PERSID.LocationFloat = New DevExpress.Utils.PointFloat(109.12!, 175.0!)
        Me.PERSID.Multiline = True
        Me.PERSID.Name = "PERSID"
        Me.PERSID.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.PERSID.SizeF = New System.Drawing.SizeF(50.0!, 16.0!)
        Me.PERSID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.PERSID.Visible = False
        '
        'Textbox55
        '
        Me.Textbox55.BorderColor = System.Drawing.Color.Black
        Me.Textbox55.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox55.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox55.BorderWidth = 1.0!
        Me.Textbox55.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[State2] + '   ' + [StateIDNo2]")})
        Me.Textbox55.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox55.KeepTogether = True
        Me.Textbox55.LocationFloat = New DevExpress.Utils.PointFloat(526.6!, 188.0!)
        Me.Textbox55.Multiline = True
        Me.Textbox55.Name = "Textbox55"
        Me.Textbox55.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox55.SizeF = New System.Drawing.SizeF(174.44!, 17.0!)
        Me.Textbox55.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Textbox41
        '
        Me.Textbox41.BorderColor = System.Drawing.Color.Black
        Me.Textbox41.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox41.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox41.BorderWidth = 1.0!
        Me.Textbox41.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox41.KeepTogether = True
        Me.Textbox41.LocationFloat = New DevExpress.Utils.PointFloat(309.47!, 205.5!)
        Me.Textbox41.Multiline = True
        Me.Textbox41.Name = "Textbox41"
        Me.Textbox41.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox41.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox41.StylePriority.UseTextAlignment = False
        Me.Textbox41.Text = "Box 11: State income tax withheld "
        Me.Textbox41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox10
        '
        Me.Textbox10.BorderColor = System.Drawing.Color.Black
        Me.Textbox10.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox10.BorderWidth = 1.0!
        Me.Textbox10.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[StateTaxWithheld1]")})
        Me.Textbox10.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox10.KeepTogether = True
        Me.Textbox10.LocationFloat = New DevExpress.Utils.PointFloat(581.04!, 205.5!)
        Me.Textbox10.Multiline = True
        Me.Textbox10.Name = "Textbox10"
        Me.Textbox10.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox10.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Textbox10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Textbox10.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox157
        '
        Me.Textbox157.BorderColor = System.Drawing.Color.Black
        Me.Textbox157.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox157.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox157.BorderWidth = 1.0!
        Me.Textbox157.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox157.KeepTogether = True
        Me.Textbox157.LocationFloat = New DevExpress.Utils.PointFloat(38.63!, 206.0!)
        Me.Textbox157.Multiline = True
        Me.Textbox157.Name = "Textbox157"
        Me.Textbox157.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox157.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.Textbox157.StylePriority.UseTextAlignment = False
        Me.Textbox157.Text = "2nd. TIN notice"
        Me.Textbox157.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Textbox18
        '
        Me.Textbox18.BorderColor = System.Drawing.Color.Black
        Me.Textbox18.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox18.BorderWidth = 1.0!
        Me.Textbox18.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox18.KeepTogether = True
        Me.Textbox18.LocationFloat = New DevExpress.Utils.PointFloat(38.63!, 223.0!)
        Me.Textbox18.Multiline = True
        Me.Textbox18.Name = "Textbox18"
        Me.Textbox18.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox18.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.Textbox18.StylePriority.UseTextAlignment = False
        Me.Textbox18.Text = "Corrected"
        Me.Textbox18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Textbox155
        '
        Me.Textbox155.BorderColor = System.Drawing.Color.Black
        Me.Textbox155.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox155.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox155.BorderWidth = 1.0!
        Me.Textbox155.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([IsCorrected], 'True', 'False')")})
        Me.Textbox155.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox155.KeepTogether = True
        Me.Textbox155.LocationFloat = New DevExpress.Utils.PointFloat(170.0!, 223.0!)
        Me.Textbox155.Multiline = True
        Me.Textbox155.Name = "Textbox155"
        Me.Textbox155.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox155.SizeF = New System.Drawing.SizeF(50.0!, 16.0!)
        Me.Textbox155.StylePriority.UseFont = False
        Me.Textbox155.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Textbox11
        '
        Me.Textbox11.BorderColor = System.Drawing.Color.Black
        Me.Textbox11.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox11.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox11.BorderWidth = 1.0!
        Me.Textbox11.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[StateTaxWithheld2]")})
        Me.Textbox11.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox11.KeepTogether = True
        Me.Textbox11.LocationFloat = New DevExpress.Utils.PointFloat(581.04!, 223.0!)
        Me.Textbox11.Multiline = True
        Me.Textbox11.Name = "Textbox11"
        Me.Textbox11.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox11.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Textbox11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Textbox11.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Line3
        '
        Me.Line3.Angle = 90
        Me.Line3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.Line3.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Line3.ForeColor = System.Drawing.Color.Black
        Me.Line3.LocationFloat = New DevExpress.Utils.PointFloat(33.0!, 248.0!)
        Me.Line3.Name = "Line3"
        Me.Line3.Shape = ShapeLine1
        Me.Line3.SizeF = New System.Drawing.SizeF(670.0!, 2.0!)
        Me.Line3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "TaxSoftware_2024"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        ColumnExpression1.ColumnName = "COMPFEDID"
        Table1.Name = "viewForm1099gPerRecipientPerFiler"
        ColumnExpression1.Table = Table1
        Column1.Expression = ColumnExpression1
        ColumnExpression2.ColumnName = "P_NAME"
        ColumnExpression2.Table = Table1
        Column2.Expression = ColumnExpression2
        ColumnExpression3.ColumnName = "R_SSN"
        ColumnExpression3.Table = Table1
        Column3.Expression = ColumnExpression3
        ColumnExpression4.ColumnName = "R_NAME2"
        ColumnExpression4.Table = Table1
        Column4.Expression = ColumnExpression4
        ColumnExpression5.ColumnName = "P_NAME2"
        ColumnExpression5.Table = Table1
        Column5.Expression = ColumnExpression5
        ColumnExpression6.ColumnName = "Location"
        ColumnExpression6.Table = Table1
        Column6.Expression = ColumnExpression6
        ColumnExpression7.ColumnName = "FEDERALID"
        ColumnExpression7.Table = Table1
        Column7.Expression = ColumnExpression7
        ColumnExpression8.ColumnName = "P_ADDRLN1"
        ColumnExpression8.Table = Table1
        Column8.Expression = ColumnExpression8
        ColumnExpression9.ColumnName = "P_ADDRLN2"
        ColumnExpression9.Table = Table1
        Column9.Expression = ColumnExpression9
        ColumnExpression10.ColumnName = "FilerCity"
        ColumnExpression10.Table = Table1
        Column10.Expression = ColumnExpression10
        ColumnExpression11.ColumnName = "FilerState"
        ColumnExpression11.Table = Table1
        Column11.Expression = ColumnExpression11
        ColumnExpression12.ColumnName = "FilerZip"
        ColumnExpression12.Table = Table1
        Column12.Expression = ColumnExpression12
        ColumnExpression13.ColumnName = "Phone"
        ColumnExpression13.Table = Table1
        Column13.Expression = ColumnExpression13
        ColumnExpression14.ColumnName = "R_FNAME"
        ColumnExpression14.Table = Table1
        Column14.Expression = ColumnExpression14
        ColumnExpression15.ColumnName = "R_LNAME"
        ColumnExpression15.Table = Table1
        Column15.Expression = ColumnExpression15
        ColumnExpression16.ColumnName = "R_SUFFIX"
        ColumnExpression16.Table = Table1
        Column16.Expression = ColumnExpression16
        ColumnExpression17.ColumnName = "R_MNAME"
        ColumnExpression17.Table = Table1
        Column17.Expression = ColumnExpression17
        ColumnExpression18.ColumnName = "PERSID"
        ColumnExpression18.Table = Table1
        Column18.Expression = ColumnExpression18
        ColumnExpression19.ColumnName = "ID_CLIENT"
        ColumnExpression19.Table = Table1
        Column19.Expression = ColumnExpression19
        ColumnExpression20.ColumnName = "RecAddress1"
        ColumnExpression20.Table = Table1
        Column20.Expression = ColumnExpression20
        ColumnExpression21.ColumnName = "RecAddress2"
        ColumnExpression21.Table = Table1
        Column21.Expression = ColumnExpression21
        ColumnExpression22.ColumnName = "RecCity"
        ColumnExpression22.Table = Table1
        Column22.Expression = ColumnExpression22
        ColumnExpression23.ColumnName = "RecState"
        ColumnExpression23.Table = Table1
        Column23.Expression = ColumnExpression23
        ColumnExpression24.ColumnName = "RecZip"
        ColumnExpression24.Table = Table1
        Column24.Expression = ColumnExpression24
        ColumnExpression25.ColumnName = "ACCT_NO"
        ColumnExpression25.Table = Table1
        Column25.Expression = ColumnExpression25
        ColumnExpression26.ColumnName = "TIN_2"
        ColumnExpression26.Table = Table1
        Column26.Expression = ColumnExpression26
        ColumnExpression27.ColumnName = "Unemployment"
        ColumnExpression27.Table = Table1
        Column27.Expression = ColumnExpression27
        ColumnExpression28.ColumnName = "StateRefunds"
        ColumnExpression28.Table = Table1
        Column28.Expression = ColumnExpression28
        ColumnExpression29.ColumnName = "Box2TaxYear"
        ColumnExpression29.Table = Table1
        Column29.Expression = ColumnExpression29
        ColumnExpression30.ColumnName = "FederalTax"
        ColumnExpression30.Table = Table1
        Column30.Expression = ColumnExpression30
        ColumnExpression31.ColumnName = "RTAA"
        ColumnExpression31.Table = Table1
        Column31.Expression = ColumnExpression31
        ColumnExpression32.ColumnName = "Grants"
        ColumnExpression32.Table = Table1
        Column32.Expression = ColumnExpression32
        ColumnExpression33.ColumnName = "Agriculture"
        ColumnExpression33.Table = Table1
        Column33.Expression = ColumnExpression33
        ColumnExpression34.ColumnName = "IsTradeIncome"
        ColumnExpression34.Table = Table1
        Column34.Expression = ColumnExpression34
        ColumnExpression35.ColumnName = "MarketGain"
        ColumnExpression35.Table = Table1
        Column35.Expression = ColumnExpression35
        ColumnExpression36.ColumnName = "State1"
        ColumnExpression36.Table = Table1
        Column36.Expression = ColumnExpression36
        ColumnExpression37.ColumnName = "State2"
        ColumnExpression37.Table = Table1
        Column37.Expression = ColumnExpression37
        ColumnExpression38.ColumnName = "StateIDNo1"
        ColumnExpression38.Table = Table1
        Column38.Expression = ColumnExpression38
        ColumnExpression39.ColumnName = "StateIDNo2"
        ColumnExpression39.Table = Table1
        Column39.Expression = ColumnExpression39
        ColumnExpression40.ColumnName = "StateTaxWithheld1"
        ColumnExpression40.Table = Table1
        Column40.Expression = ColumnExpression40
        ColumnExpression41.ColumnName = "StateTaxWithheld2"
        ColumnExpression41.Table = Table1
        Column41.Expression = ColumnExpression41
        ColumnExpression42.ColumnName = "IsVoid"
        ColumnExpression42.Table = Table1
        Column42.Expression = ColumnExpression42
        ColumnExpression43.ColumnName = "IsCorrected"
        ColumnExpression43.Table = Table1
        Column43.Expression = ColumnExpression43
        ColumnExpression44.ColumnName = "FINISHED"
        ColumnExpression44.Table = Table1
        Column44.Expression = ColumnExpression44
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
        SelectQuery1.Name = "viewForm1099gPerRecipientPerFiler"
        SelectQuery1.Tables.Add(Table1)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'GroupHeaderBand1
        '
        Me.GroupHeaderBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2, Me.Line1, Me.TxtTitle2, Me.P_NAME, Me.FEDERALID})
        Me.GroupHeaderBand1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("P_NAME", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending), New DevExpress.XtraReports.UI.GroupField("FEDERALID", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeaderBand1.GroupUnion = DevExpress.XtraReports.UI.GroupUnion.WithFirstDetail
        Me.GroupHeaderBand1.HeightF = 65.0!
        Me.GroupHeaderBand1.KeepTogether = True
        Me.GroupHeaderBand1.Name = "GroupHeaderBand1"
        Me.GroupHeaderBand1.RepeatEveryPage = True
        '
        'XrLabel2
        '
        Me.XrLabel2.BorderColor = System.Drawing.Color.Black
        Me.XrLabel2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.BorderWidth = 1.0!
        Me.XrLabel2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(sumCount([R_SSN][].Count()) > 1, 'Record Counts:  ' + sumCount([R_SSN][].Count()" &
            "), 'Record Count:  ' + sumCount([R_SSN][].Count()))")})
        Me.XrLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.KeepTogether = True
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(572.0!, 30.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(143.0!, 16.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel2.Summary = XrSummary1
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'Line1
        '
        Me.Line1.Angle = 90
        Me.Line1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line1.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Line1.ForeColor = System.Drawing.Color.Black
        Me.Line1.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 53.0!)
        Me.Line1.Name = "Line1"
        Me.Line1.Shape = ShapeLine2
        Me.Line1.SizeF = New System.Drawing.SizeF(690.0!, 2.0!)
        Me.Line1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'TxtTitle2
        '
        Me.TxtTitle2.BorderColor = System.Drawing.Color.Black
        Me.TxtTitle2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.TxtTitle2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.TxtTitle2.BorderWidth = 1.0!
        Me.TxtTitle2.CanShrink = True
        Me.TxtTitle2.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.TxtTitle2.KeepTogether = True
        Me.TxtTitle2.LocationFloat = New DevExpress.Utils.PointFloat(30.0!, 5.0!)
        Me.TxtTitle2.Multiline = True
        Me.TxtTitle2.Name = "TxtTitle2"
        Me.TxtTitle2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.TxtTitle2.SizeF = New System.Drawing.SizeF(70.0!, 44.0!)
        Me.TxtTitle2.Text = "1099-G 2024"
        Me.TxtTitle2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'P_NAME
        '
        Me.P_NAME.BorderColor = System.Drawing.Color.Black
        Me.P_NAME.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.P_NAME.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.P_NAME.BorderWidth = 1.0!
        Me.P_NAME.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[P_NAME] + ' ' + [P_NAME2]")})
        Me.P_NAME.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.P_NAME.KeepTogether = True
        Me.P_NAME.LocationFloat = New DevExpress.Utils.PointFloat(175.0!, 5.0!)
        Me.P_NAME.Multiline = True
        Me.P_NAME.Name = "P_NAME"
        Me.P_NAME.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.P_NAME.SizeF = New System.Drawing.SizeF(400.0!, 24.0!)
        Me.P_NAME.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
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
        Me.FEDERALID.LocationFloat = New DevExpress.Utils.PointFloat(290.0!, 30.0!)
        Me.FEDERALID.Multiline = True
        Me.FEDERALID.Name = "FEDERALID"
        Me.FEDERALID.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.FEDERALID.SizeF = New System.Drawing.SizeF(145.0!, 22.0!)
        Me.FEDERALID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupFooterBand1
        '
        Me.GroupFooterBand1.GroupUnion = DevExpress.XtraReports.UI.GroupFooterUnion.WithLastDetail
        Me.GroupFooterBand1.HeightF = 0.0!
        Me.GroupFooterBand1.KeepTogether = True
        Me.GroupFooterBand1.Name = "GroupFooterBand1"
        Me.GroupFooterBand1.PageBreak = DevExpress.XtraReports.UI.PageBreak.AfterBand
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Line2, Me.txtDate, Me.TxtTitle})
        Me.PageHeader.HeightF = 45.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Line2
        '
        Me.Line2.Angle = 90
        Me.Line2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line2.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Line2.ForeColor = System.Drawing.Color.Black
        Me.Line2.LineWidth = 2
        Me.Line2.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 40.0!)
        Me.Line2.Name = "Line2"
        Me.Line2.Shape = ShapeLine3
        Me.Line2.SizeF = New System.Drawing.SizeF(723.12!, 3.999989!)
        Me.Line2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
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
        Me.txtDate.LocationFloat = New DevExpress.Utils.PointFloat(616.87!, 10.0!)
        Me.txtDate.Multiline = True
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.txtDate.SizeF = New System.Drawing.SizeF(106.25!, 22.0!)
        Me.txtDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.txtDate.TextFormatString = "{0:MM/dd/yyyy}"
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
        Me.TxtTitle.SizeF = New System.Drawing.SizeF(266.67!, 31.0!)
        Me.TxtTitle.Text = "Summary Report"
        Me.TxtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1})
        Me.PageFooter.HeightF = 40.80008!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(630.0!, 10.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrPageInfo1.TextFormatString = "Page {0} of {1}"
        '
        'rpt_info99g
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.BottomMargin, Me.Detail, Me.GroupHeaderBand1, Me.GroupFooterBand1, Me.PageHeader, Me.PageFooter})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1})
        Me.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 37, 37)
        Me.Version = "21.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Private WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Private WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Private WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Private WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Private WithEvents GroupHeaderBand1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Private WithEvents GroupFooterBand1 As DevExpress.XtraReports.UI.GroupFooterBand
    Private WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Private WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Private WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Private WithEvents Line2 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents txtDate As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents TxtTitle As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents TxtTitle2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents P_NAME As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents FEDERALID As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line1 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents Textbox14 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox16 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox20 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents ClosingDate As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents R_SSN As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents ACCT_NO As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox21 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Proceeds As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox22 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox158 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox13 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox32 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox159 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox151 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox30 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox166 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents R_NAME2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox33 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox15 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents EstateTax As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox34 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox153 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox35 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox154 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox3 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox36 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox37 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox54 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents ID_CLIENT As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents PERSID As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox55 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox41 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox10 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox157 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox18 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox155 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox11 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line3 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
End Class
