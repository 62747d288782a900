Partial Class rpt_info5498
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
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
        Dim Column45 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression45 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column46 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression46 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column47 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression47 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column48 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression48 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column49 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression49 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column50 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression50 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column51 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression51 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_info5498))
        Dim ShapeLine2 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim ShapeLine3 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.Textbox20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ClosingDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.R_SSN = New DevExpress.XtraReports.UI.XRLabel()
        Me.ACCT_NO = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox158 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox166 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox151 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.R_NAME2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtFMVacct = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox160 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox153 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox156 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox56 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox154 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox57 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox159 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PERSID = New DevExpress.XtraReports.UI.XRLabel()
        Me.ID_CLIENT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox58 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox161 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox42 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox43 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox44 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox45 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox46 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox157 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox50 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox51 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox52 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox155 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line3 = New DevExpress.XtraReports.UI.XRShape()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GroupHeaderBand1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.Line1 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TxtTitle2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.P_NAME = New DevExpress.XtraReports.UI.XRLabel()
        Me.FEDERALID = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooterBand1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.TxtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line2 = New DevExpress.XtraReports.UI.XRShape()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Textbox20, Me.ClosingDate, Me.Textbox14, Me.Textbox16, Me.R_SSN, Me.ACCT_NO, Me.Textbox22, Me.Textbox158, Me.Textbox13, Me.Textbox30, Me.Textbox166, Me.Textbox151, Me.Textbox32, Me.Textbox1, Me.R_NAME2, Me.Textbox33, Me.txtFMVacct, Me.Textbox34, Me.Textbox2, Me.Textbox15, Me.Textbox35, Me.Textbox24, Me.Textbox160, Me.Textbox153, Me.Textbox156, Me.Textbox56, Me.Textbox154, Me.Textbox57, Me.Textbox159, Me.PERSID, Me.ID_CLIENT, Me.Textbox58, Me.Textbox161, Me.Textbox36, Me.Textbox5, Me.Textbox42, Me.Textbox28, Me.Textbox37, Me.Textbox7, Me.Textbox43, Me.Textbox29, Me.Textbox38, Me.Textbox8, Me.Textbox44, Me.Textbox45, Me.Textbox39, Me.Textbox9, Me.Textbox46, Me.Textbox49, Me.Textbox157, Me.Textbox40, Me.Textbox50, Me.Textbox51, Me.Textbox17, Me.Textbox41, Me.Textbox11, Me.Textbox52, Me.Textbox18, Me.Textbox155, Me.Textbox19, Me.Textbox10, Me.Line3})
        Me.Detail.HeightF = 350.0!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox20
        '
        Me.Textbox20.BorderColor = System.Drawing.Color.Black
        Me.Textbox20.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox20.BorderWidth = 1.0!
        Me.Textbox20.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox20.KeepTogether = True
        Me.Textbox20.LocationFloat = New DevExpress.Utils.PointFloat(380.5!, 10.5!)
        Me.Textbox20.Multiline = True
        Me.Textbox20.Name = "Textbox20"
        Me.Textbox20.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox20.SizeF = New System.Drawing.SizeF(210.0!, 30.0!)
        Me.Textbox20.Text = "Box 1: IRA contributions (other than amounts in boxes 2–4, 8–10, 13a, and 14a)"
        Me.Textbox20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ClosingDate
        '
        Me.ClosingDate.BorderColor = System.Drawing.Color.Black
        Me.ClosingDate.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.ClosingDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.ClosingDate.BorderWidth = 1.0!
        Me.ClosingDate.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[IraContributions]")})
        Me.ClosingDate.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ClosingDate.KeepTogether = True
        Me.ClosingDate.LocationFloat = New DevExpress.Utils.PointFloat(600.0!, 10.5!)
        Me.ClosingDate.Multiline = True
        Me.ClosingDate.Name = "ClosingDate"
        Me.ClosingDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.ClosingDate.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.ClosingDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.ClosingDate.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox14
        '
        Me.Textbox14.BorderColor = System.Drawing.Color.Black
        Me.Textbox14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox14.BorderWidth = 1.0!
        Me.Textbox14.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox14.KeepTogether = True
        Me.Textbox14.LocationFloat = New DevExpress.Utils.PointFloat(26.46!, 11.18!)
        Me.Textbox14.Multiline = True
        Me.Textbox14.Name = "Textbox14"
        Me.Textbox14.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox14.SizeF = New System.Drawing.SizeF(113.02!, 17.0!)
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
        Me.Textbox16.LocationFloat = New DevExpress.Utils.PointFloat(142.83!, 11.18!)
        Me.Textbox16.Multiline = True
        Me.Textbox16.Name = "Textbox16"
        Me.Textbox16.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox16.SizeF = New System.Drawing.SizeF(130.0!, 17.0!)
        Me.Textbox16.Text = "Account number"
        Me.Textbox16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        Me.R_SSN.LocationFloat = New DevExpress.Utils.PointFloat(26.46!, 29.0!)
        Me.R_SSN.Multiline = True
        Me.R_SSN.Name = "R_SSN"
        Me.R_SSN.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.R_SSN.SizeF = New System.Drawing.SizeF(113.02!, 17.0!)
        Me.R_SSN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        Me.ACCT_NO.LocationFloat = New DevExpress.Utils.PointFloat(142.83!, 29.0!)
        Me.ACCT_NO.Multiline = True
        Me.ACCT_NO.Name = "ACCT_NO"
        Me.ACCT_NO.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.ACCT_NO.SizeF = New System.Drawing.SizeF(150.0!, 17.0!)
        Me.ACCT_NO.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox22
        '
        Me.Textbox22.BorderColor = System.Drawing.Color.Black
        Me.Textbox22.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox22.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox22.BorderWidth = 1.0!
        Me.Textbox22.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox22.KeepTogether = True
        Me.Textbox22.LocationFloat = New DevExpress.Utils.PointFloat(380.5!, 41.0!)
        Me.Textbox22.Multiline = True
        Me.Textbox22.Name = "Textbox22"
        Me.Textbox22.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox22.SizeF = New System.Drawing.SizeF(210.0!, 17.0!)
        Me.Textbox22.Text = "Box 2: Rollover contributions "
        Me.Textbox22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox158
        '
        Me.Textbox158.BorderColor = System.Drawing.Color.Black
        Me.Textbox158.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox158.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox158.BorderWidth = 1.0!
        Me.Textbox158.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Rollover]")})
        Me.Textbox158.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox158.KeepTogether = True
        Me.Textbox158.LocationFloat = New DevExpress.Utils.PointFloat(600.0!, 41.0!)
        Me.Textbox158.Multiline = True
        Me.Textbox158.Name = "Textbox158"
        Me.Textbox158.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox158.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.Textbox158.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Textbox158.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox13
        '
        Me.Textbox13.BorderColor = System.Drawing.Color.Black
        Me.Textbox13.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox13.BorderWidth = 1.0!
        Me.Textbox13.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox13.KeepTogether = True
        Me.Textbox13.LocationFloat = New DevExpress.Utils.PointFloat(26.46!, 55.0!)
        Me.Textbox13.Multiline = True
        Me.Textbox13.Name = "Textbox13"
        Me.Textbox13.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox13.SizeF = New System.Drawing.SizeF(45.0!, 17.0!)
        Me.Textbox13.Text = "Name:"
        Me.Textbox13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox30
        '
        Me.Textbox30.BorderColor = System.Drawing.Color.Black
        Me.Textbox30.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox30.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox30.BorderWidth = 1.0!
        Me.Textbox30.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox30.KeepTogether = True
        Me.Textbox30.LocationFloat = New DevExpress.Utils.PointFloat(380.5!, 58.5!)
        Me.Textbox30.Multiline = True
        Me.Textbox30.Name = "Textbox30"
        Me.Textbox30.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox30.SizeF = New System.Drawing.SizeF(210.0!, 17.0!)
        Me.Textbox30.Text = "Box 3: Roth IRA conversion amount "
        Me.Textbox30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox166
        '
        Me.Textbox166.BorderColor = System.Drawing.Color.Black
        Me.Textbox166.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox166.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox166.BorderWidth = 1.0!
        Me.Textbox166.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[RothIraConversion]")})
        Me.Textbox166.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox166.KeepTogether = True
        Me.Textbox166.LocationFloat = New DevExpress.Utils.PointFloat(600.0!, 58.5!)
        Me.Textbox166.Multiline = True
        Me.Textbox166.Name = "Textbox166"
        Me.Textbox166.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox166.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.Textbox166.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Textbox166.TextFormatString = "{0:#,0.00;(#,0.00)}"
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
        Me.Textbox151.LocationFloat = New DevExpress.Utils.PointFloat(26.46!, 72.5!)
        Me.Textbox151.Multiline = True
        Me.Textbox151.Name = "Textbox151"
        Me.Textbox151.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox151.SizeF = New System.Drawing.SizeF(270.0!, 17.0!)
        Me.Textbox151.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox32
        '
        Me.Textbox32.BorderColor = System.Drawing.Color.Black
        Me.Textbox32.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox32.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox32.BorderWidth = 1.0!
        Me.Textbox32.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox32.KeepTogether = True
        Me.Textbox32.LocationFloat = New DevExpress.Utils.PointFloat(380.5!, 76.0!)
        Me.Textbox32.Multiline = True
        Me.Textbox32.Name = "Textbox32"
        Me.Textbox32.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox32.SizeF = New System.Drawing.SizeF(210.0!, 17.0!)
        Me.Textbox32.Text = "Box 4: Recharacterized contributions "
        Me.Textbox32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox1
        '
        Me.Textbox1.BorderColor = System.Drawing.Color.Black
        Me.Textbox1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox1.BorderWidth = 1.0!
        Me.Textbox1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Recharacterized]")})
        Me.Textbox1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox1.KeepTogether = True
        Me.Textbox1.LocationFloat = New DevExpress.Utils.PointFloat(600.0!, 76.0!)
        Me.Textbox1.Multiline = True
        Me.Textbox1.Name = "Textbox1"
        Me.Textbox1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox1.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.Textbox1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Textbox1.TextFormatString = "{0:#,0.00;(#,0.00)}"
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
        Me.R_NAME2.LocationFloat = New DevExpress.Utils.PointFloat(26.46!, 90.5!)
        Me.R_NAME2.Multiline = True
        Me.R_NAME2.Name = "R_NAME2"
        Me.R_NAME2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.R_NAME2.SizeF = New System.Drawing.SizeF(270.0!, 17.0!)
        Me.R_NAME2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox33
        '
        Me.Textbox33.BorderColor = System.Drawing.Color.Black
        Me.Textbox33.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox33.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox33.BorderWidth = 1.0!
        Me.Textbox33.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox33.KeepTogether = True
        Me.Textbox33.LocationFloat = New DevExpress.Utils.PointFloat(380.5!, 93.5!)
        Me.Textbox33.Multiline = True
        Me.Textbox33.Name = "Textbox33"
        Me.Textbox33.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox33.SizeF = New System.Drawing.SizeF(210.0!, 17.0!)
        Me.Textbox33.Text = "Box 5: FMV of account "
        Me.Textbox33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'txtFMVacct
        '
        Me.txtFMVacct.BorderColor = System.Drawing.Color.Black
        Me.txtFMVacct.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.txtFMVacct.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.txtFMVacct.BorderWidth = 1.0!
        Me.txtFMVacct.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[FairMarket]")})
        Me.txtFMVacct.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.txtFMVacct.KeepTogether = True
        Me.txtFMVacct.LocationFloat = New DevExpress.Utils.PointFloat(600.0!, 93.5!)
        Me.txtFMVacct.Multiline = True
        Me.txtFMVacct.Name = "txtFMVacct"
        Me.txtFMVacct.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.txtFMVacct.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.txtFMVacct.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.txtFMVacct.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox34
        '
        Me.Textbox34.BorderColor = System.Drawing.Color.Black
        Me.Textbox34.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox34.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox34.BorderWidth = 1.0!
        Me.Textbox34.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox34.KeepTogether = True
        Me.Textbox34.LocationFloat = New DevExpress.Utils.PointFloat(380.5!, 111.5!)
        Me.Textbox34.Multiline = True
        Me.Textbox34.Name = "Textbox34"
        Me.Textbox34.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox34.SizeF = New System.Drawing.SizeF(210.0!, 17.0!)
        Me.Textbox34.Text = "Box 6: Life insurance cost included in box 1 "
        Me.Textbox34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox2
        '
        Me.Textbox2.BorderColor = System.Drawing.Color.Black
        Me.Textbox2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox2.BorderWidth = 1.0!
        Me.Textbox2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[LifeInsurance]")})
        Me.Textbox2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox2.KeepTogether = True
        Me.Textbox2.LocationFloat = New DevExpress.Utils.PointFloat(600.0!, 111.5!)
        Me.Textbox2.Multiline = True
        Me.Textbox2.Name = "Textbox2"
        Me.Textbox2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox2.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.Textbox2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Textbox2.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox15
        '
        Me.Textbox15.BorderColor = System.Drawing.Color.Black
        Me.Textbox15.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox15.BorderWidth = 1.0!
        Me.Textbox15.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox15.KeepTogether = True
        Me.Textbox15.LocationFloat = New DevExpress.Utils.PointFloat(26.46!, 115.0!)
        Me.Textbox15.Multiline = True
        Me.Textbox15.Name = "Textbox15"
        Me.Textbox15.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox15.SizeF = New System.Drawing.SizeF(63.54!, 17.0!)
        Me.Textbox15.Text = "Address:"
        Me.Textbox15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox35
        '
        Me.Textbox35.BorderColor = System.Drawing.Color.Black
        Me.Textbox35.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox35.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox35.BorderWidth = 1.0!
        Me.Textbox35.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox35.KeepTogether = True
        Me.Textbox35.LocationFloat = New DevExpress.Utils.PointFloat(380.5!, 129.25!)
        Me.Textbox35.Multiline = True
        Me.Textbox35.Name = "Textbox35"
        Me.Textbox35.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox35.SizeF = New System.Drawing.SizeF(34.0!, 17.0!)
        Me.Textbox35.Text = "Box 7: "
        Me.Textbox35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox24
        '
        Me.Textbox24.BorderColor = System.Drawing.Color.Black
        Me.Textbox24.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox24.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox24.BorderWidth = 1.0!
        Me.Textbox24.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox24.KeepTogether = True
        Me.Textbox24.LocationFloat = New DevExpress.Utils.PointFloat(420.5!, 129.25!)
        Me.Textbox24.Multiline = True
        Me.Textbox24.Name = "Textbox24"
        Me.Textbox24.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox24.SizeF = New System.Drawing.SizeF(120.67!, 17.0!)
        Me.Textbox24.Text = "IRA  "
        Me.Textbox24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox160
        '
        Me.Textbox160.BorderColor = System.Drawing.Color.Black
        Me.Textbox160.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox160.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox160.BorderWidth = 1.0!
        Me.Textbox160.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([IsIRA], 'True', 'False')")})
        Me.Textbox160.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox160.KeepTogether = True
        Me.Textbox160.LocationFloat = New DevExpress.Utils.PointFloat(638.89!, 129.25!)
        Me.Textbox160.Multiline = True
        Me.Textbox160.Name = "Textbox160"
        Me.Textbox160.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox160.SizeF = New System.Drawing.SizeF(61.11!, 17.0!)
        Me.Textbox160.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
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
        Me.Textbox153.LocationFloat = New DevExpress.Utils.PointFloat(26.46!, 132.5!)
        Me.Textbox153.Multiline = True
        Me.Textbox153.Name = "Textbox153"
        Me.Textbox153.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox153.SizeF = New System.Drawing.SizeF(270.0!, 17.0!)
        Me.Textbox153.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox156
        '
        Me.Textbox156.BorderColor = System.Drawing.Color.Black
        Me.Textbox156.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox156.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox156.BorderWidth = 1.0!
        Me.Textbox156.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([IsSEP], 'True', 'False')")})
        Me.Textbox156.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox156.KeepTogether = True
        Me.Textbox156.LocationFloat = New DevExpress.Utils.PointFloat(638.89!, 147.0!)
        Me.Textbox156.Multiline = True
        Me.Textbox156.Name = "Textbox156"
        Me.Textbox156.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox156.SizeF = New System.Drawing.SizeF(61.11!, 17.0!)
        Me.Textbox156.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox56
        '
        Me.Textbox56.BorderColor = System.Drawing.Color.Black
        Me.Textbox56.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox56.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox56.BorderWidth = 1.0!
        Me.Textbox56.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox56.KeepTogether = True
        Me.Textbox56.LocationFloat = New DevExpress.Utils.PointFloat(420.5!, 147.0!)
        Me.Textbox56.Multiline = True
        Me.Textbox56.Name = "Textbox56"
        Me.Textbox56.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox56.SizeF = New System.Drawing.SizeF(120.67!, 17.0!)
        Me.Textbox56.Text = "SEP"
        Me.Textbox56.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        Me.Textbox154.LocationFloat = New DevExpress.Utils.PointFloat(26.46!, 150.0!)
        Me.Textbox154.Multiline = True
        Me.Textbox154.Name = "Textbox154"
        Me.Textbox154.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox154.SizeF = New System.Drawing.SizeF(270.0!, 17.0!)
        Me.Textbox154.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox57
        '
        Me.Textbox57.BorderColor = System.Drawing.Color.Black
        Me.Textbox57.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox57.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox57.BorderWidth = 1.0!
        Me.Textbox57.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox57.KeepTogether = True
        Me.Textbox57.LocationFloat = New DevExpress.Utils.PointFloat(420.5!, 164.75!)
        Me.Textbox57.Multiline = True
        Me.Textbox57.Name = "Textbox57"
        Me.Textbox57.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox57.SizeF = New System.Drawing.SizeF(120.67!, 17.0!)
        Me.Textbox57.Text = "SIMPLE "
        Me.Textbox57.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox159
        '
        Me.Textbox159.BorderColor = System.Drawing.Color.Black
        Me.Textbox159.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox159.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox159.BorderWidth = 1.0!
        Me.Textbox159.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([IsSIMPLE], 'True', 'False')")})
        Me.Textbox159.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox159.KeepTogether = True
        Me.Textbox159.LocationFloat = New DevExpress.Utils.PointFloat(638.89!, 164.75!)
        Me.Textbox159.Multiline = True
        Me.Textbox159.Name = "Textbox159"
        Me.Textbox159.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox159.SizeF = New System.Drawing.SizeF(61.11!, 17.0!)
        Me.Textbox159.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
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
        Me.PERSID.LocationFloat = New DevExpress.Utils.PointFloat(123.33!, 171.74!)
        Me.PERSID.Multiline = True
        Me.PERSID.Name = "PERSID"
        Me.PERSID.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.PERSID.SizeF = New System.Drawing.SizeF(50.0!, 16.0!)
        Me.PERSID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.PERSID.Visible = False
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
        Me.ID_CLIENT.LocationFloat = New DevExpress.Utils.PointFloat(176.45!, 171.74!)
        Me.ID_CLIENT.Multiline = True
        Me.ID_CLIENT.Name = "ID_CLIENT"
        Me.ID_CLIENT.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.ID_CLIENT.SizeF = New System.Drawing.SizeF(50.0!, 16.0!)
        Me.ID_CLIENT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.ID_CLIENT.Visible = False
        '
        'Textbox58
        '
        Me.Textbox58.BorderColor = System.Drawing.Color.Black
        Me.Textbox58.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox58.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox58.BorderWidth = 1.0!
        Me.Textbox58.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox58.KeepTogether = True
        Me.Textbox58.LocationFloat = New DevExpress.Utils.PointFloat(420.5!, 182.75!)
        Me.Textbox58.Multiline = True
        Me.Textbox58.Name = "Textbox58"
        Me.Textbox58.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox58.SizeF = New System.Drawing.SizeF(120.67!, 17.0!)
        Me.Textbox58.Text = "Roth IRA  "
        Me.Textbox58.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox161
        '
        Me.Textbox161.BorderColor = System.Drawing.Color.Black
        Me.Textbox161.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox161.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox161.BorderWidth = 1.0!
        Me.Textbox161.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([IsRothIRA], 'True', 'False')")})
        Me.Textbox161.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox161.KeepTogether = True
        Me.Textbox161.LocationFloat = New DevExpress.Utils.PointFloat(638.89!, 182.75!)
        Me.Textbox161.Multiline = True
        Me.Textbox161.Name = "Textbox161"
        Me.Textbox161.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox161.SizeF = New System.Drawing.SizeF(61.11!, 17.0!)
        Me.Textbox161.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox36
        '
        Me.Textbox36.BorderColor = System.Drawing.Color.Black
        Me.Textbox36.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox36.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox36.BorderWidth = 1.0!
        Me.Textbox36.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox36.KeepTogether = True
        Me.Textbox36.LocationFloat = New DevExpress.Utils.PointFloat(380.5!, 201.0!)
        Me.Textbox36.Multiline = True
        Me.Textbox36.Name = "Textbox36"
        Me.Textbox36.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox36.SizeF = New System.Drawing.SizeF(200.0!, 17.0!)
        Me.Textbox36.Text = "Box 8: SEP contributions "
        Me.Textbox36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox5
        '
        Me.Textbox5.BorderColor = System.Drawing.Color.Black
        Me.Textbox5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox5.BorderWidth = 1.0!
        Me.Textbox5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AmtSEP]")})
        Me.Textbox5.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox5.KeepTogether = True
        Me.Textbox5.LocationFloat = New DevExpress.Utils.PointFloat(600.0!, 201.0!)
        Me.Textbox5.Multiline = True
        Me.Textbox5.Name = "Textbox5"
        Me.Textbox5.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox5.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.Textbox5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Textbox5.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox42
        '
        Me.Textbox42.BorderColor = System.Drawing.Color.Black
        Me.Textbox42.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox42.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox42.BorderWidth = 1.0!
        Me.Textbox42.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox42.KeepTogether = True
        Me.Textbox42.LocationFloat = New DevExpress.Utils.PointFloat(30.31!, 200.5!)
        Me.Textbox42.Multiline = True
        Me.Textbox42.Name = "Textbox42"
        Me.Textbox42.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox42.SizeF = New System.Drawing.SizeF(190.0!, 17.0!)
        Me.Textbox42.Text = "Box 13a: Postponed / late contrib."
        Me.Textbox42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox28
        '
        Me.Textbox28.BorderColor = System.Drawing.Color.Black
        Me.Textbox28.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox28.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox28.BorderWidth = 1.0!
        Me.Textbox28.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Postponed]")})
        Me.Textbox28.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox28.KeepTogether = True
        Me.Textbox28.LocationFloat = New DevExpress.Utils.PointFloat(221.37!, 200.5!)
        Me.Textbox28.Multiline = True
        Me.Textbox28.Name = "Textbox28"
        Me.Textbox28.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox28.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.Textbox28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Textbox28.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox37
        '
        Me.Textbox37.BorderColor = System.Drawing.Color.Black
        Me.Textbox37.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox37.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox37.BorderWidth = 1.0!
        Me.Textbox37.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox37.KeepTogether = True
        Me.Textbox37.LocationFloat = New DevExpress.Utils.PointFloat(380.5!, 219.0!)
        Me.Textbox37.Multiline = True
        Me.Textbox37.Name = "Textbox37"
        Me.Textbox37.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox37.SizeF = New System.Drawing.SizeF(210.0!, 17.0!)
        Me.Textbox37.Text = "Box 9: SIMPLE contributions "
        Me.Textbox37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox7
        '
        Me.Textbox7.BorderColor = System.Drawing.Color.Black
        Me.Textbox7.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox7.BorderWidth = 1.0!
        Me.Textbox7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AmtSIMPLE]")})
        Me.Textbox7.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox7.KeepTogether = True
        Me.Textbox7.LocationFloat = New DevExpress.Utils.PointFloat(600.0!, 219.0!)
        Me.Textbox7.Multiline = True
        Me.Textbox7.Name = "Textbox7"
        Me.Textbox7.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox7.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.Textbox7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Textbox7.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox43
        '
        Me.Textbox43.BorderColor = System.Drawing.Color.Black
        Me.Textbox43.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox43.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox43.BorderWidth = 1.0!
        Me.Textbox43.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox43.KeepTogether = True
        Me.Textbox43.LocationFloat = New DevExpress.Utils.PointFloat(30.31!, 218.25!)
        Me.Textbox43.Multiline = True
        Me.Textbox43.Name = "Textbox43"
        Me.Textbox43.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox43.SizeF = New System.Drawing.SizeF(190.0!, 17.0!)
        Me.Textbox43.Text = "Box 13b: Year "
        Me.Textbox43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox29
        '
        Me.Textbox29.BorderColor = System.Drawing.Color.Black
        Me.Textbox29.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox29.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox29.BorderWidth = 1.0!
        Me.Textbox29.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[YearPostponed]")})
        Me.Textbox29.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox29.KeepTogether = True
        Me.Textbox29.LocationFloat = New DevExpress.Utils.PointFloat(221.37!, 218.25!)
        Me.Textbox29.Multiline = True
        Me.Textbox29.Name = "Textbox29"
        Me.Textbox29.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox29.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.Textbox29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Textbox29.TextFormatString = "{0:0;(0)}"
        '
        'Textbox38
        '
        Me.Textbox38.BorderColor = System.Drawing.Color.Black
        Me.Textbox38.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox38.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox38.BorderWidth = 1.0!
        Me.Textbox38.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox38.KeepTogether = True
        Me.Textbox38.LocationFloat = New DevExpress.Utils.PointFloat(380.5!, 236.75!)
        Me.Textbox38.Multiline = True
        Me.Textbox38.Name = "Textbox38"
        Me.Textbox38.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox38.SizeF = New System.Drawing.SizeF(210.0!, 17.0!)
        Me.Textbox38.Text = "Box 10: Roth IRA contributions "
        Me.Textbox38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox8
        '
        Me.Textbox8.BorderColor = System.Drawing.Color.Black
        Me.Textbox8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox8.BorderWidth = 1.0!
        Me.Textbox8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AmtRothIRA]")})
        Me.Textbox8.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox8.KeepTogether = True
        Me.Textbox8.LocationFloat = New DevExpress.Utils.PointFloat(600.0!, 236.75!)
        Me.Textbox8.Multiline = True
        Me.Textbox8.Name = "Textbox8"
        Me.Textbox8.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox8.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.Textbox8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Textbox8.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox44
        '
        Me.Textbox44.BorderColor = System.Drawing.Color.Black
        Me.Textbox44.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox44.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox44.BorderWidth = 1.0!
        Me.Textbox44.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox44.KeepTogether = True
        Me.Textbox44.LocationFloat = New DevExpress.Utils.PointFloat(30.31!, 235.75!)
        Me.Textbox44.Multiline = True
        Me.Textbox44.Name = "Textbox44"
        Me.Textbox44.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox44.SizeF = New System.Drawing.SizeF(190.0!, 17.0!)
        Me.Textbox44.Text = "Box 13c: Code"
        Me.Textbox44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox45
        '
        Me.Textbox45.BorderColor = System.Drawing.Color.Black
        Me.Textbox45.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox45.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox45.BorderWidth = 1.0!
        Me.Textbox45.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CodePostponed]")})
        Me.Textbox45.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox45.KeepTogether = True
        Me.Textbox45.LocationFloat = New DevExpress.Utils.PointFloat(221.37!, 235.75!)
        Me.Textbox45.Multiline = True
        Me.Textbox45.Name = "Textbox45"
        Me.Textbox45.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox45.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.Textbox45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox39
        '
        Me.Textbox39.BorderColor = System.Drawing.Color.Black
        Me.Textbox39.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox39.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox39.BorderWidth = 1.0!
        Me.Textbox39.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox39.KeepTogether = True
        Me.Textbox39.LocationFloat = New DevExpress.Utils.PointFloat(380.5!, 254.5!)
        Me.Textbox39.Multiline = True
        Me.Textbox39.Name = "Textbox39"
        Me.Textbox39.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox39.SizeF = New System.Drawing.SizeF(210.0!, 17.0!)
        Me.Textbox39.Text = "Box 11: Check if RMD for 2025 "
        Me.Textbox39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox9
        '
        Me.Textbox9.BorderColor = System.Drawing.Color.Black
        Me.Textbox9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox9.BorderWidth = 1.0!
        Me.Textbox9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([IsRMD], 'True', 'False')")})
        Me.Textbox9.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox9.KeepTogether = True
        Me.Textbox9.LocationFloat = New DevExpress.Utils.PointFloat(600.0!, 254.5!)
        Me.Textbox9.Multiline = True
        Me.Textbox9.Name = "Textbox9"
        Me.Textbox9.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox9.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.Textbox9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox46
        '
        Me.Textbox46.BorderColor = System.Drawing.Color.Black
        Me.Textbox46.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox46.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox46.BorderWidth = 1.0!
        Me.Textbox46.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox46.KeepTogether = True
        Me.Textbox46.LocationFloat = New DevExpress.Utils.PointFloat(30.0!, 253.5!)
        Me.Textbox46.Multiline = True
        Me.Textbox46.Name = "Textbox46"
        Me.Textbox46.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox46.SizeF = New System.Drawing.SizeF(190.0!, 17.0!)
        Me.Textbox46.Text = "Box 14a: Repayments"
        Me.Textbox46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox49
        '
        Me.Textbox49.BorderColor = System.Drawing.Color.Black
        Me.Textbox49.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox49.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox49.BorderWidth = 1.0!
        Me.Textbox49.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Repayments]")})
        Me.Textbox49.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox49.KeepTogether = True
        Me.Textbox49.LocationFloat = New DevExpress.Utils.PointFloat(221.37!, 253.5!)
        Me.Textbox49.Multiline = True
        Me.Textbox49.Name = "Textbox49"
        Me.Textbox49.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox49.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.Textbox49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Textbox49.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox157
        '
        Me.Textbox157.BorderColor = System.Drawing.Color.Black
        Me.Textbox157.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox157.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox157.BorderWidth = 1.0!
        Me.Textbox157.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(IsNullOrEmpty([DateRMD]), '  ', [DateRMD])")})
        Me.Textbox157.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox157.KeepTogether = True
        Me.Textbox157.LocationFloat = New DevExpress.Utils.PointFloat(600.0!, 272.25!)
        Me.Textbox157.Multiline = True
        Me.Textbox157.Name = "Textbox157"
        Me.Textbox157.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox157.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.Textbox157.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Textbox157.TextFormatString = "{0:MM/dd/yyyy}"
        '
        'Textbox40
        '
        Me.Textbox40.BorderColor = System.Drawing.Color.Black
        Me.Textbox40.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox40.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox40.BorderWidth = 1.0!
        Me.Textbox40.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox40.KeepTogether = True
        Me.Textbox40.LocationFloat = New DevExpress.Utils.PointFloat(380.5!, 272.25!)
        Me.Textbox40.Multiline = True
        Me.Textbox40.Name = "Textbox40"
        Me.Textbox40.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox40.SizeF = New System.Drawing.SizeF(210.0!, 17.0!)
        Me.Textbox40.Text = "Box 12a: RMD date "
        Me.Textbox40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox50
        '
        Me.Textbox50.BorderColor = System.Drawing.Color.Black
        Me.Textbox50.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox50.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox50.BorderWidth = 1.0!
        Me.Textbox50.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox50.KeepTogether = True
        Me.Textbox50.LocationFloat = New DevExpress.Utils.PointFloat(30.0!, 271.0!)
        Me.Textbox50.Multiline = True
        Me.Textbox50.Name = "Textbox50"
        Me.Textbox50.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox50.SizeF = New System.Drawing.SizeF(190.0!, 17.0!)
        Me.Textbox50.Text = "Box 14b: Code"
        Me.Textbox50.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox51
        '
        Me.Textbox51.BorderColor = System.Drawing.Color.Black
        Me.Textbox51.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox51.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox51.BorderWidth = 1.0!
        Me.Textbox51.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CodeRepayments]")})
        Me.Textbox51.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox51.KeepTogether = True
        Me.Textbox51.LocationFloat = New DevExpress.Utils.PointFloat(221.37!, 271.0!)
        Me.Textbox51.Multiline = True
        Me.Textbox51.Name = "Textbox51"
        Me.Textbox51.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox51.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.Textbox51.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox17
        '
        Me.Textbox17.BorderColor = System.Drawing.Color.Black
        Me.Textbox17.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox17.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox17.BorderWidth = 1.0!
        Me.Textbox17.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox17.KeepTogether = True
        Me.Textbox17.LocationFloat = New DevExpress.Utils.PointFloat(30.0!, 288.5!)
        Me.Textbox17.Multiline = True
        Me.Textbox17.Name = "Textbox17"
        Me.Textbox17.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox17.SizeF = New System.Drawing.SizeF(190.0!, 17.0!)
        Me.Textbox17.Text = "Box 15a: FMV of certain specified assets  "
        Me.Textbox17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox41
        '
        Me.Textbox41.BorderColor = System.Drawing.Color.Black
        Me.Textbox41.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox41.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox41.BorderWidth = 1.0!
        Me.Textbox41.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox41.KeepTogether = True
        Me.Textbox41.LocationFloat = New DevExpress.Utils.PointFloat(380.5!, 290.0!)
        Me.Textbox41.Multiline = True
        Me.Textbox41.Name = "Textbox41"
        Me.Textbox41.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox41.SizeF = New System.Drawing.SizeF(210.0!, 17.0!)
        Me.Textbox41.Text = "Box 12b: RMD amount"
        Me.Textbox41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox11
        '
        Me.Textbox11.BorderColor = System.Drawing.Color.Black
        Me.Textbox11.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox11.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox11.BorderWidth = 1.0!
        Me.Textbox11.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AmtRMD]")})
        Me.Textbox11.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox11.KeepTogether = True
        Me.Textbox11.LocationFloat = New DevExpress.Utils.PointFloat(600.0!, 290.0!)
        Me.Textbox11.Multiline = True
        Me.Textbox11.Name = "Textbox11"
        Me.Textbox11.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox11.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.Textbox11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Textbox11.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox52
        '
        Me.Textbox52.BorderColor = System.Drawing.Color.Black
        Me.Textbox52.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox52.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox52.BorderWidth = 1.0!
        Me.Textbox52.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AssetFairMarket]")})
        Me.Textbox52.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox52.KeepTogether = True
        Me.Textbox52.LocationFloat = New DevExpress.Utils.PointFloat(221.37!, 288.5!)
        Me.Textbox52.Multiline = True
        Me.Textbox52.Name = "Textbox52"
        Me.Textbox52.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox52.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.Textbox52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Textbox52.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox18
        '
        Me.Textbox18.BorderColor = System.Drawing.Color.Black
        Me.Textbox18.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox18.BorderWidth = 1.0!
        Me.Textbox18.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox18.KeepTogether = True
        Me.Textbox18.LocationFloat = New DevExpress.Utils.PointFloat(380.5!, 307.75!)
        Me.Textbox18.Multiline = True
        Me.Textbox18.Name = "Textbox18"
        Me.Textbox18.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox18.SizeF = New System.Drawing.SizeF(75.74!, 16.0!)
        Me.Textbox18.Text = "Corrected"
        Me.Textbox18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        Me.Textbox155.LocationFloat = New DevExpress.Utils.PointFloat(638.89!, 307.75!)
        Me.Textbox155.Multiline = True
        Me.Textbox155.Name = "Textbox155"
        Me.Textbox155.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox155.SizeF = New System.Drawing.SizeF(61.11!, 16.0!)
        Me.Textbox155.StylePriority.UseFont = False
        Me.Textbox155.StylePriority.UseTextAlignment = False
        Me.Textbox155.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox19
        '
        Me.Textbox19.BorderColor = System.Drawing.Color.Black
        Me.Textbox19.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox19.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox19.BorderWidth = 1.0!
        Me.Textbox19.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox19.KeepTogether = True
        Me.Textbox19.LocationFloat = New DevExpress.Utils.PointFloat(30.0!, 306.5!)
        Me.Textbox19.Multiline = True
        Me.Textbox19.Name = "Textbox19"
        Me.Textbox19.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox19.SizeF = New System.Drawing.SizeF(190.0!, 17.0!)
        Me.Textbox19.Text = "Box 15b: Code(s)"
        Me.Textbox19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox10
        '
        Me.Textbox10.BorderColor = System.Drawing.Color.Black
        Me.Textbox10.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox10.BorderWidth = 1.0!
        Me.Textbox10.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CodeAsset]")})
        Me.Textbox10.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox10.KeepTogether = True
        Me.Textbox10.LocationFloat = New DevExpress.Utils.PointFloat(221.37!, 306.5!)
        Me.Textbox10.Multiline = True
        Me.Textbox10.Name = "Textbox10"
        Me.Textbox10.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox10.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.Textbox10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Line3
        '
        Me.Line3.Angle = 90
        Me.Line3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.Line3.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Line3.ForeColor = System.Drawing.Color.Black
        Me.Line3.LocationFloat = New DevExpress.Utils.PointFloat(23.0!, 340.0!)
        Me.Line3.Name = "Line3"
        Me.Line3.Shape = ShapeLine1
        Me.Line3.SizeF = New System.Drawing.SizeF(690.0!, 2.0!)
        Me.Line3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 37.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 37.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "TaxSoftware_2024"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        ColumnExpression1.ColumnName = "COMPFEDID"
        Table1.Name = "viewForm5498PerRecipientPerFiler"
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
        ColumnExpression5.ColumnName = "R_FNAME"
        ColumnExpression5.Table = Table1
        Column5.Expression = ColumnExpression5
        ColumnExpression6.ColumnName = "FINISHED"
        ColumnExpression6.Table = Table1
        Column6.Expression = ColumnExpression6
        ColumnExpression7.ColumnName = "P_NAME2"
        ColumnExpression7.Table = Table1
        Column7.Expression = ColumnExpression7
        ColumnExpression8.ColumnName = "Location"
        ColumnExpression8.Table = Table1
        Column8.Expression = ColumnExpression8
        ColumnExpression9.ColumnName = "FEDERALID"
        ColumnExpression9.Table = Table1
        Column9.Expression = ColumnExpression9
        ColumnExpression10.ColumnName = "P_ADDRLN1"
        ColumnExpression10.Table = Table1
        Column10.Expression = ColumnExpression10
        ColumnExpression11.ColumnName = "P_ADDRLN2"
        ColumnExpression11.Table = Table1
        Column11.Expression = ColumnExpression11
        ColumnExpression12.ColumnName = "FilerCity"
        ColumnExpression12.Table = Table1
        Column12.Expression = ColumnExpression12
        ColumnExpression13.ColumnName = "FilerState"
        ColumnExpression13.Table = Table1
        Column13.Expression = ColumnExpression13
        ColumnExpression14.ColumnName = "FilerZip"
        ColumnExpression14.Table = Table1
        Column14.Expression = ColumnExpression14
        ColumnExpression15.ColumnName = "Phone"
        ColumnExpression15.Table = Table1
        Column15.Expression = ColumnExpression15
        ColumnExpression16.ColumnName = "R_LNAME"
        ColumnExpression16.Table = Table1
        Column16.Expression = ColumnExpression16
        ColumnExpression17.ColumnName = "PERSID"
        ColumnExpression17.Table = Table1
        Column17.Expression = ColumnExpression17
        ColumnExpression18.ColumnName = "RecAddress1"
        ColumnExpression18.Table = Table1
        Column18.Expression = ColumnExpression18
        ColumnExpression19.ColumnName = "RecAddress2"
        ColumnExpression19.Table = Table1
        Column19.Expression = ColumnExpression19
        ColumnExpression20.ColumnName = "RecCity"
        ColumnExpression20.Table = Table1
        Column20.Expression = ColumnExpression20
        ColumnExpression21.ColumnName = "RecState"
        ColumnExpression21.Table = Table1
        Column21.Expression = ColumnExpression21
        ColumnExpression22.ColumnName = "RecZip"
        ColumnExpression22.Table = Table1
        Column22.Expression = ColumnExpression22
        ColumnExpression23.ColumnName = "R_MNAME"
        ColumnExpression23.Table = Table1
        Column23.Expression = ColumnExpression23
        ColumnExpression24.ColumnName = "R_SUFFIX"
        ColumnExpression24.Table = Table1
        Column24.Expression = ColumnExpression24
        ColumnExpression25.ColumnName = "ID_CLIENT"
        ColumnExpression25.Table = Table1
        Column25.Expression = ColumnExpression25
        ColumnExpression26.ColumnName = "ACCT_NO"
        ColumnExpression26.Table = Table1
        Column26.Expression = ColumnExpression26
        ColumnExpression27.ColumnName = "IraContributions"
        ColumnExpression27.Table = Table1
        Column27.Expression = ColumnExpression27
        ColumnExpression28.ColumnName = "Rollover"
        ColumnExpression28.Table = Table1
        Column28.Expression = ColumnExpression28
        ColumnExpression29.ColumnName = "RothIraConversion"
        ColumnExpression29.Table = Table1
        Column29.Expression = ColumnExpression29
        ColumnExpression30.ColumnName = "Recharacterized"
        ColumnExpression30.Table = Table1
        Column30.Expression = ColumnExpression30
        ColumnExpression31.ColumnName = "FairMarket"
        ColumnExpression31.Table = Table1
        Column31.Expression = ColumnExpression31
        ColumnExpression32.ColumnName = "LifeInsurance"
        ColumnExpression32.Table = Table1
        Column32.Expression = ColumnExpression32
        ColumnExpression33.ColumnName = "IsIRA"
        ColumnExpression33.Table = Table1
        Column33.Expression = ColumnExpression33
        ColumnExpression34.ColumnName = "IsSEP"
        ColumnExpression34.Table = Table1
        Column34.Expression = ColumnExpression34
        ColumnExpression35.ColumnName = "IsSIMPLE"
        ColumnExpression35.Table = Table1
        Column35.Expression = ColumnExpression35
        ColumnExpression36.ColumnName = "IsRothIRA"
        ColumnExpression36.Table = Table1
        Column36.Expression = ColumnExpression36
        ColumnExpression37.ColumnName = "AmtSEP"
        ColumnExpression37.Table = Table1
        Column37.Expression = ColumnExpression37
        ColumnExpression38.ColumnName = "AmtSIMPLE"
        ColumnExpression38.Table = Table1
        Column38.Expression = ColumnExpression38
        ColumnExpression39.ColumnName = "AmtRothIRA"
        ColumnExpression39.Table = Table1
        Column39.Expression = ColumnExpression39
        ColumnExpression40.ColumnName = "IsRMD"
        ColumnExpression40.Table = Table1
        Column40.Expression = ColumnExpression40
        ColumnExpression41.ColumnName = "DateRMD"
        ColumnExpression41.Table = Table1
        Column41.Expression = ColumnExpression41
        ColumnExpression42.ColumnName = "AmtRMD"
        ColumnExpression42.Table = Table1
        Column42.Expression = ColumnExpression42
        ColumnExpression43.ColumnName = "Postponed"
        ColumnExpression43.Table = Table1
        Column43.Expression = ColumnExpression43
        ColumnExpression44.ColumnName = "YearPostponed"
        ColumnExpression44.Table = Table1
        Column44.Expression = ColumnExpression44
        ColumnExpression45.ColumnName = "CodePostponed"
        ColumnExpression45.Table = Table1
        Column45.Expression = ColumnExpression45
        ColumnExpression46.ColumnName = "Repayments"
        ColumnExpression46.Table = Table1
        Column46.Expression = ColumnExpression46
        ColumnExpression47.ColumnName = "CodeRepayments"
        ColumnExpression47.Table = Table1
        Column47.Expression = ColumnExpression47
        ColumnExpression48.ColumnName = "AssetFairMarket"
        ColumnExpression48.Table = Table1
        Column48.Expression = ColumnExpression48
        ColumnExpression49.ColumnName = "CodeAsset"
        ColumnExpression49.Table = Table1
        Column49.Expression = ColumnExpression49
        ColumnExpression50.ColumnName = "IsVoid"
        ColumnExpression50.Table = Table1
        Column50.Expression = ColumnExpression50
        ColumnExpression51.ColumnName = "IsCorrected"
        ColumnExpression51.Table = Table1
        Column51.Expression = ColumnExpression51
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
        SelectQuery1.Name = "viewForm5498PerRecipientPerFiler"
        SelectQuery1.Tables.Add(Table1)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'GroupHeaderBand1
        '
        Me.GroupHeaderBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Line1, Me.XrLabel2, Me.TxtTitle2, Me.P_NAME, Me.FEDERALID})
        Me.GroupHeaderBand1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("P_NAME", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending), New DevExpress.XtraReports.UI.GroupField("FEDERALID", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeaderBand1.GroupUnion = DevExpress.XtraReports.UI.GroupUnion.WithFirstDetail
        Me.GroupHeaderBand1.HeightF = 65.0!
        Me.GroupHeaderBand1.KeepTogether = True
        Me.GroupHeaderBand1.Name = "GroupHeaderBand1"
        Me.GroupHeaderBand1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
        Me.GroupHeaderBand1.RepeatEveryPage = True
        '
        'Line1
        '
        Me.Line1.Angle = 90
        Me.Line1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Line1.ForeColor = System.Drawing.Color.Black
        Me.Line1.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 53.0!)
        Me.Line1.Name = "Line1"
        Me.Line1.Shape = ShapeLine2
        Me.Line1.SizeF = New System.Drawing.SizeF(690.0!, 2.0!)
        Me.Line1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.BorderColor = System.Drawing.Color.Black
        Me.XrLabel2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.BorderWidth = 1.0!
        Me.XrLabel2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(sumCount([R_SSN][].Count()) > 1, 'Record Counts:  ' + sumCount([R_SSN][].Count()), 'Record Count:  ' + sumCount([R_SSN][].Count()))")})
        Me.XrLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.KeepTogether = True
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(570.0!, 30.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(143.0!, 16.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel2.Summary = XrSummary1
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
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
        Me.TxtTitle2.SizeF = New System.Drawing.SizeF(100.0!, 44.0!)
        Me.TxtTitle2.Text = "Form 5498 2024"
        Me.TxtTitle2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'P_NAME
        '
        Me.P_NAME.BorderColor = System.Drawing.Color.Black
        Me.P_NAME.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.P_NAME.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.P_NAME.BorderWidth = 1.0!
        Me.P_NAME.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Trim([P_NAME] + ' ' + [P_NAME2])")})
        Me.P_NAME.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.P_NAME.KeepTogether = True
        Me.P_NAME.LocationFloat = New DevExpress.Utils.PointFloat(170.0!, 6.0!)
        Me.P_NAME.Multiline = True
        Me.P_NAME.Name = "P_NAME"
        Me.P_NAME.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.P_NAME.SizeF = New System.Drawing.SizeF(400.0!, 24.0!)
        Me.P_NAME.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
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
        Me.FEDERALID.LocationFloat = New DevExpress.Utils.PointFloat(295.0!, 30.0!)
        Me.FEDERALID.Multiline = True
        Me.FEDERALID.Name = "FEDERALID"
        Me.FEDERALID.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.FEDERALID.SizeF = New System.Drawing.SizeF(150.0!, 22.0!)
        Me.FEDERALID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'GroupFooterBand1
        '
        Me.GroupFooterBand1.GroupUnion = DevExpress.XtraReports.UI.GroupFooterUnion.WithLastDetail
        Me.GroupFooterBand1.HeightF = 0.0!
        Me.GroupFooterBand1.KeepTogether = True
        Me.GroupFooterBand1.Name = "GroupFooterBand1"
        Me.GroupFooterBand1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBandExceptFirstEntry
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.TxtTitle, Me.txtDate, Me.Line2})
        Me.PageHeader.HeightF = 45.0!
        Me.PageHeader.Name = "PageHeader"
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
        Me.txtDate.LocationFloat = New DevExpress.Utils.PointFloat(616.87!, 10.0!)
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
        Me.Line2.Shape = ShapeLine3
        Me.Line2.SizeF = New System.Drawing.SizeF(723.12!, 3.999989!)
        Me.Line2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1})
        Me.PageFooter.HeightF = 40.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(630.0!, 10.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrPageInfo1.TextFormatString = "Page {0} of {1}"
        '
        'rpt_info5498
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GroupHeaderBand1, Me.GroupFooterBand1, Me.PageHeader, Me.PageFooter})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1})
        Me.Margins = New System.Drawing.Printing.Margins(50, 48, 37, 37)
        Me.Version = "21.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
