Partial Class rpt_info1099b
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    'Do not modify the following code
    'It can be modified using the Windows Form Designer.
    'Use Main Menu | View | Toolbox to display the Toolbox window.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ShapeLine1 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim ShapeLine2 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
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
        Dim Column57 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression57 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column58 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression58 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column59 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression59 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column60 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression60 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column61 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression61 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column62 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression62 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column63 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression63 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column64 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression64 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column65 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression65 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_info1099b))
        Dim ShapeLine3 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.Rectangle6 = New DevExpress.XtraReports.UI.XRPanel()
        Me.Textbox14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.RENTS = New DevExpress.XtraReports.UI.XRLabel()
        Me.R_SSN = New DevExpress.XtraReports.UI.XRLabel()
        Me.ACCT_NO = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PropertyDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.OTHER_INC = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox151 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.FEDTX_WH = New DevExpress.XtraReports.UI.XRLabel()
        Me.R_NAME2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.FISH_BOAT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MED_PMTS = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox153 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.NONEE_COM = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox154 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SUB_PMTS = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox166 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox167 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox168 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PERSID = New DevExpress.XtraReports.UI.XRLabel()
        Me.ID_CLIENT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox169 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox51 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox50 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox175 = New DevExpress.XtraReports.UI.XRLabel()
        Me.CROP_INS = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox170 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox42 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox171 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.CUSIP = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox44 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox172 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox156 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox43 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox173 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox157 = New DevExpress.XtraReports.UI.XRLabel()
        Me.CurrentClosed = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox45 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox155 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PriorOpen = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.CurrentOpen = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TotalProfitLoss = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox174 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox46 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PARACHUTE2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox178 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.STATEINC1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox179 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox47 = New DevExpress.XtraReports.UI.XRLabel()
        Me.STATEINC2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line3 = New DevExpress.XtraReports.UI.XRShape()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.GroupHeaderBand1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.Rectangle1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line1 = New DevExpress.XtraReports.UI.XRShape()
        Me.TxtTitle2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.P_NAME = New DevExpress.XtraReports.UI.XRLabel()
        Me.FEDERALID = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooterBand1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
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
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Rectangle6})
        Me.Detail.HeightF = 560.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Rectangle6
        '
        Me.Rectangle6.BorderColor = System.Drawing.Color.Black
        Me.Rectangle6.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Rectangle6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Rectangle6.BorderWidth = 1.0!
        Me.Rectangle6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Textbox14, Me.Textbox16, Me.Textbox20, Me.RENTS, Me.R_SSN, Me.ACCT_NO, Me.Textbox21, Me.PropertyDesc, Me.Textbox13, Me.Textbox22, Me.OTHER_INC, Me.Textbox151, Me.Textbox23, Me.FEDTX_WH, Me.R_NAME2, Me.Textbox24, Me.FISH_BOAT, Me.Textbox15, Me.Textbox25, Me.MED_PMTS, Me.Textbox153, Me.Textbox26, Me.NONEE_COM, Me.Textbox154, Me.Textbox27, Me.SUB_PMTS, Me.Textbox28, Me.Textbox166, Me.Textbox38, Me.Textbox30, Me.Textbox167, Me.Textbox168, Me.Textbox29, Me.PERSID, Me.ID_CLIENT, Me.Textbox39, Me.Textbox169, Me.Textbox51, Me.Textbox50, Me.Textbox175, Me.CROP_INS, Me.Textbox40, Me.Textbox41, Me.Textbox170, Me.Textbox42, Me.Textbox171, Me.Textbox37, Me.CUSIP, Me.Textbox44, Me.Textbox172, Me.Textbox17, Me.Textbox156, Me.Textbox43, Me.Textbox173, Me.Textbox19, Me.Textbox157, Me.CurrentClosed, Me.Textbox45, Me.Textbox18, Me.Textbox155, Me.Textbox31, Me.PriorOpen, Me.Textbox32, Me.CurrentOpen, Me.Textbox33, Me.TotalProfitLoss, Me.Textbox34, Me.Textbox174, Me.Textbox46, Me.PARACHUTE2, Me.Textbox35, Me.Textbox178, Me.Textbox36, Me.STATEINC1, Me.Textbox179, Me.Textbox47, Me.STATEINC2, Me.Textbox49, Me.Line3})
        Me.Rectangle6.LocationFloat = New DevExpress.Utils.PointFloat(16.12!, 0.0!)
        Me.Rectangle6.Name = "Rectangle6"
        Me.Rectangle6.SizeF = New System.Drawing.SizeF(723.88!, 551.6807!)
        '
        'Textbox14
        '
        Me.Textbox14.BorderColor = System.Drawing.Color.Black
        Me.Textbox14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox14.BorderWidth = 1.0!
        Me.Textbox14.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox14.KeepTogether = True
        Me.Textbox14.LocationFloat = New DevExpress.Utils.PointFloat(13.63!, 11.18!)
        Me.Textbox14.Multiline = True
        Me.Textbox14.Name = "Textbox14"
        Me.Textbox14.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox14.SizeF = New System.Drawing.SizeF(110.0!, 17.0!)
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
        Me.Textbox16.LocationFloat = New DevExpress.Utils.PointFloat(127.0!, 11.18!)
        Me.Textbox16.Multiline = True
        Me.Textbox16.Name = "Textbox16"
        Me.Textbox16.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox16.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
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
        Me.Textbox20.LocationFloat = New DevExpress.Utils.PointFloat(282.84!, 11.35!)
        Me.Textbox20.Multiline = True
        Me.Textbox20.Name = "Textbox20"
        Me.Textbox20.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox20.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox20.StylePriority.UseTextAlignment = False
        Me.Textbox20.Text = "Applicable check box on form 8949  "
        Me.Textbox20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'RENTS
        '
        Me.RENTS.BorderColor = System.Drawing.Color.Black
        Me.RENTS.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.RENTS.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.RENTS.BorderWidth = 1.0!
        Me.RENTS.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[FORM8949Code]")})
        Me.RENTS.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.RENTS.KeepTogether = True
        Me.RENTS.LocationFloat = New DevExpress.Utils.PointFloat(568.88!, 11.35!)
        Me.RENTS.Multiline = True
        Me.RENTS.Name = "RENTS"
        Me.RENTS.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.RENTS.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.RENTS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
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
        Me.R_SSN.LocationFloat = New DevExpress.Utils.PointFloat(13.63!, 29.0!)
        Me.R_SSN.Multiline = True
        Me.R_SSN.Name = "R_SSN"
        Me.R_SSN.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.R_SSN.SizeF = New System.Drawing.SizeF(110.0!, 17.0!)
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
        Me.ACCT_NO.LocationFloat = New DevExpress.Utils.PointFloat(127.0!, 29.0!)
        Me.ACCT_NO.Multiline = True
        Me.ACCT_NO.Name = "ACCT_NO"
        Me.ACCT_NO.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.ACCT_NO.SizeF = New System.Drawing.SizeF(150.0!, 17.0!)
        Me.ACCT_NO.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox21
        '
        Me.Textbox21.BorderColor = System.Drawing.Color.Black
        Me.Textbox21.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox21.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox21.BorderWidth = 1.0!
        Me.Textbox21.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox21.KeepTogether = True
        Me.Textbox21.LocationFloat = New DevExpress.Utils.PointFloat(282.84!, 29.35!)
        Me.Textbox21.Multiline = True
        Me.Textbox21.Name = "Textbox21"
        Me.Textbox21.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox21.SizeF = New System.Drawing.SizeF(327.43!, 17.0!)
        Me.Textbox21.StylePriority.UseTextAlignment = False
        Me.Textbox21.Text = "Box 1a: Description of property (Example 100 sh. XYZ Co.) "
        Me.Textbox21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'PropertyDesc
        '
        Me.PropertyDesc.BorderColor = System.Drawing.Color.Black
        Me.PropertyDesc.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.PropertyDesc.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PropertyDesc.BorderWidth = 1.0!
        Me.PropertyDesc.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PropertyDescription]")})
        Me.PropertyDesc.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PropertyDesc.KeepTogether = True
        Me.PropertyDesc.LocationFloat = New DevExpress.Utils.PointFloat(318.88!, 47.0!)
        Me.PropertyDesc.Multiline = True
        Me.PropertyDesc.Name = "PropertyDesc"
        Me.PropertyDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.PropertyDesc.SizeF = New System.Drawing.SizeF(369.0!, 17.0!)
        Me.PropertyDesc.StylePriority.UseTextAlignment = False
        Me.PropertyDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.PropertyDesc.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox13
        '
        Me.Textbox13.BorderColor = System.Drawing.Color.Black
        Me.Textbox13.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox13.BorderWidth = 1.0!
        Me.Textbox13.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox13.KeepTogether = True
        Me.Textbox13.LocationFloat = New DevExpress.Utils.PointFloat(13.63!, 55.0!)
        Me.Textbox13.Multiline = True
        Me.Textbox13.Name = "Textbox13"
        Me.Textbox13.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox13.SizeF = New System.Drawing.SizeF(45.0!, 17.0!)
        Me.Textbox13.Text = "Name:"
        Me.Textbox13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox22
        '
        Me.Textbox22.BorderColor = System.Drawing.Color.Black
        Me.Textbox22.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox22.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox22.BorderWidth = 1.0!
        Me.Textbox22.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox22.KeepTogether = True
        Me.Textbox22.LocationFloat = New DevExpress.Utils.PointFloat(282.84!, 64.5!)
        Me.Textbox22.Multiline = True
        Me.Textbox22.Name = "Textbox22"
        Me.Textbox22.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox22.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox22.StylePriority.UseTextAlignment = False
        Me.Textbox22.Text = "Box 1b: Date acquired "
        Me.Textbox22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'OTHER_INC
        '
        Me.OTHER_INC.BorderColor = System.Drawing.Color.Black
        Me.OTHER_INC.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.OTHER_INC.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.OTHER_INC.BorderWidth = 1.0!
        Me.OTHER_INC.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(IsNullOrEmpty([DateAcquired]), '  ', [DateAcquired])")})
        Me.OTHER_INC.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.OTHER_INC.KeepTogether = True
        Me.OTHER_INC.LocationFloat = New DevExpress.Utils.PointFloat(568.88!, 64.5!)
        Me.OTHER_INC.Multiline = True
        Me.OTHER_INC.Name = "OTHER_INC"
        Me.OTHER_INC.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.OTHER_INC.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.OTHER_INC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.OTHER_INC.TextFormatString = "{0:MM/dd/yyyy}"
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
        Me.Textbox151.LocationFloat = New DevExpress.Utils.PointFloat(13.63!, 73.0!)
        Me.Textbox151.Multiline = True
        Me.Textbox151.Name = "Textbox151"
        Me.Textbox151.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox151.SizeF = New System.Drawing.SizeF(255.99!, 17.0!)
        Me.Textbox151.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox23
        '
        Me.Textbox23.BorderColor = System.Drawing.Color.Black
        Me.Textbox23.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox23.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox23.BorderWidth = 1.0!
        Me.Textbox23.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox23.KeepTogether = True
        Me.Textbox23.LocationFloat = New DevExpress.Utils.PointFloat(282.84!, 82.0!)
        Me.Textbox23.Multiline = True
        Me.Textbox23.Name = "Textbox23"
        Me.Textbox23.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox23.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox23.StylePriority.UseTextAlignment = False
        Me.Textbox23.Text = "Box 1c: Date sold or disposed "
        Me.Textbox23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'FEDTX_WH
        '
        Me.FEDTX_WH.BorderColor = System.Drawing.Color.Black
        Me.FEDTX_WH.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.FEDTX_WH.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.FEDTX_WH.BorderWidth = 1.0!
        Me.FEDTX_WH.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(IsNullOrEmpty([DateSold]), '  ', [DateSold])")})
        Me.FEDTX_WH.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FEDTX_WH.KeepTogether = True
        Me.FEDTX_WH.LocationFloat = New DevExpress.Utils.PointFloat(568.88!, 82.0!)
        Me.FEDTX_WH.Multiline = True
        Me.FEDTX_WH.Name = "FEDTX_WH"
        Me.FEDTX_WH.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.FEDTX_WH.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.FEDTX_WH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.FEDTX_WH.TextFormatString = "{0:MM/dd/yyyy}"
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
        Me.R_NAME2.LocationFloat = New DevExpress.Utils.PointFloat(13.63!, 91.0!)
        Me.R_NAME2.Multiline = True
        Me.R_NAME2.Name = "R_NAME2"
        Me.R_NAME2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.R_NAME2.SizeF = New System.Drawing.SizeF(255.99!, 17.0!)
        Me.R_NAME2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox24
        '
        Me.Textbox24.BorderColor = System.Drawing.Color.Black
        Me.Textbox24.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox24.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox24.BorderWidth = 1.0!
        Me.Textbox24.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox24.KeepTogether = True
        Me.Textbox24.LocationFloat = New DevExpress.Utils.PointFloat(282.84!, 100.0!)
        Me.Textbox24.Multiline = True
        Me.Textbox24.Name = "Textbox24"
        Me.Textbox24.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox24.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox24.StylePriority.UseTextAlignment = False
        Me.Textbox24.Text = "Box 1d: Proceeds "
        Me.Textbox24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'FISH_BOAT
        '
        Me.FISH_BOAT.BorderColor = System.Drawing.Color.Black
        Me.FISH_BOAT.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.FISH_BOAT.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.FISH_BOAT.BorderWidth = 1.0!
        Me.FISH_BOAT.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Proceeds]")})
        Me.FISH_BOAT.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FISH_BOAT.KeepTogether = True
        Me.FISH_BOAT.LocationFloat = New DevExpress.Utils.PointFloat(568.88!, 100.0!)
        Me.FISH_BOAT.Multiline = True
        Me.FISH_BOAT.Name = "FISH_BOAT"
        Me.FISH_BOAT.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.FISH_BOAT.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.FISH_BOAT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.FISH_BOAT.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox15
        '
        Me.Textbox15.BorderColor = System.Drawing.Color.Black
        Me.Textbox15.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox15.BorderWidth = 1.0!
        Me.Textbox15.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox15.KeepTogether = True
        Me.Textbox15.LocationFloat = New DevExpress.Utils.PointFloat(13.63!, 115.0!)
        Me.Textbox15.Multiline = True
        Me.Textbox15.Name = "Textbox15"
        Me.Textbox15.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox15.SizeF = New System.Drawing.SizeF(63.54!, 17.0!)
        Me.Textbox15.Text = "Address:"
        Me.Textbox15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox25
        '
        Me.Textbox25.BorderColor = System.Drawing.Color.Black
        Me.Textbox25.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox25.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox25.BorderWidth = 1.0!
        Me.Textbox25.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox25.KeepTogether = True
        Me.Textbox25.LocationFloat = New DevExpress.Utils.PointFloat(282.84!, 117.5!)
        Me.Textbox25.Multiline = True
        Me.Textbox25.Name = "Textbox25"
        Me.Textbox25.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox25.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox25.StylePriority.UseTextAlignment = False
        Me.Textbox25.Text = "Box 1e: Cost or other basis "
        Me.Textbox25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'MED_PMTS
        '
        Me.MED_PMTS.BorderColor = System.Drawing.Color.Black
        Me.MED_PMTS.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.MED_PMTS.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.MED_PMTS.BorderWidth = 1.0!
        Me.MED_PMTS.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Costs]")})
        Me.MED_PMTS.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.MED_PMTS.KeepTogether = True
        Me.MED_PMTS.LocationFloat = New DevExpress.Utils.PointFloat(568.88!, 117.5!)
        Me.MED_PMTS.Multiline = True
        Me.MED_PMTS.Name = "MED_PMTS"
        Me.MED_PMTS.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.MED_PMTS.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.MED_PMTS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.MED_PMTS.TextFormatString = "{0:#,0.00;(#,0.00)}"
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
        Me.Textbox153.LocationFloat = New DevExpress.Utils.PointFloat(13.63!, 132.5!)
        Me.Textbox153.Multiline = True
        Me.Textbox153.Name = "Textbox153"
        Me.Textbox153.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox153.SizeF = New System.Drawing.SizeF(255.99!, 17.0!)
        Me.Textbox153.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox26
        '
        Me.Textbox26.BorderColor = System.Drawing.Color.Black
        Me.Textbox26.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox26.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox26.BorderWidth = 1.0!
        Me.Textbox26.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox26.KeepTogether = True
        Me.Textbox26.LocationFloat = New DevExpress.Utils.PointFloat(282.84!, 135.0!)
        Me.Textbox26.Multiline = True
        Me.Textbox26.Name = "Textbox26"
        Me.Textbox26.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox26.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox26.StylePriority.UseTextAlignment = False
        Me.Textbox26.Text = "Box 1f: Accrued market discount  "
        Me.Textbox26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'NONEE_COM
        '
        Me.NONEE_COM.BorderColor = System.Drawing.Color.Black
        Me.NONEE_COM.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.NONEE_COM.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.NONEE_COM.BorderWidth = 1.0!
        Me.NONEE_COM.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Market]")})
        Me.NONEE_COM.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NONEE_COM.KeepTogether = True
        Me.NONEE_COM.LocationFloat = New DevExpress.Utils.PointFloat(568.88!, 135.0!)
        Me.NONEE_COM.Multiline = True
        Me.NONEE_COM.Name = "NONEE_COM"
        Me.NONEE_COM.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.NONEE_COM.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.NONEE_COM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.NONEE_COM.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox154
        '
        Me.Textbox154.BorderColor = System.Drawing.Color.Black
        Me.Textbox154.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox154.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox154.BorderWidth = 1.0!
        Me.Textbox154.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[RecCity] + ', ' + [RecState] + ' ' + replace([RecZip], 'US,  ', '') ")})
        Me.Textbox154.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox154.KeepTogether = True
        Me.Textbox154.LocationFloat = New DevExpress.Utils.PointFloat(13.63!, 150.0!)
        Me.Textbox154.Multiline = True
        Me.Textbox154.Name = "Textbox154"
        Me.Textbox154.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox154.SizeF = New System.Drawing.SizeF(255.99!, 17.0!)
        Me.Textbox154.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox27
        '
        Me.Textbox27.BorderColor = System.Drawing.Color.Black
        Me.Textbox27.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox27.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox27.BorderWidth = 1.0!
        Me.Textbox27.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox27.KeepTogether = True
        Me.Textbox27.LocationFloat = New DevExpress.Utils.PointFloat(282.84!, 152.5!)
        Me.Textbox27.Multiline = True
        Me.Textbox27.Name = "Textbox27"
        Me.Textbox27.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox27.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox27.StylePriority.UseTextAlignment = False
        Me.Textbox27.Text = "Box 1g: Wash sale loss disallowed "
        Me.Textbox27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'SUB_PMTS
        '
        Me.SUB_PMTS.BorderColor = System.Drawing.Color.Black
        Me.SUB_PMTS.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.SUB_PMTS.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.SUB_PMTS.BorderWidth = 1.0!
        Me.SUB_PMTS.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[WashSales]")})
        Me.SUB_PMTS.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SUB_PMTS.KeepTogether = True
        Me.SUB_PMTS.LocationFloat = New DevExpress.Utils.PointFloat(568.88!, 152.5!)
        Me.SUB_PMTS.Multiline = True
        Me.SUB_PMTS.Name = "SUB_PMTS"
        Me.SUB_PMTS.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.SUB_PMTS.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.SUB_PMTS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.SUB_PMTS.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox28
        '
        Me.Textbox28.BorderColor = System.Drawing.Color.Black
        Me.Textbox28.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox28.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox28.BorderWidth = 1.0!
        Me.Textbox28.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox28.KeepTogether = True
        Me.Textbox28.LocationFloat = New DevExpress.Utils.PointFloat(282.84!, 170.0!)
        Me.Textbox28.Multiline = True
        Me.Textbox28.Name = "Textbox28"
        Me.Textbox28.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox28.SizeF = New System.Drawing.SizeF(35.76!, 17.0!)
        Me.Textbox28.StylePriority.UseTextAlignment = False
        Me.Textbox28.Text = "Box 2:  "
        Me.Textbox28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox166
        '
        Me.Textbox166.BorderColor = System.Drawing.Color.Black
        Me.Textbox166.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox166.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox166.BorderWidth = 1.0!
        Me.Textbox166.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([ShortTerm], 'True', 'False')")})
        Me.Textbox166.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox166.KeepTogether = True
        Me.Textbox166.LocationFloat = New DevExpress.Utils.PointFloat(568.88!, 170.0!)
        Me.Textbox166.Multiline = True
        Me.Textbox166.Name = "Textbox166"
        Me.Textbox166.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox166.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Textbox166.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox38
        '
        Me.Textbox38.BorderColor = System.Drawing.Color.Black
        Me.Textbox38.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox38.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox38.BorderWidth = 1.0!
        Me.Textbox38.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox38.KeepTogether = True
        Me.Textbox38.LocationFloat = New DevExpress.Utils.PointFloat(322.01!, 170.0!)
        Me.Textbox38.Multiline = True
        Me.Textbox38.Name = "Textbox38"
        Me.Textbox38.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox38.SizeF = New System.Drawing.SizeF(211.8!, 17.0!)
        Me.Textbox38.StylePriority.UseTextAlignment = False
        Me.Textbox38.Text = "Short-term gain or loss:  "
        Me.Textbox38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox30
        '
        Me.Textbox30.BorderColor = System.Drawing.Color.Black
        Me.Textbox30.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox30.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox30.BorderWidth = 1.0!
        Me.Textbox30.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox30.KeepTogether = True
        Me.Textbox30.LocationFloat = New DevExpress.Utils.PointFloat(322.01!, 187.5!)
        Me.Textbox30.Multiline = True
        Me.Textbox30.Name = "Textbox30"
        Me.Textbox30.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox30.SizeF = New System.Drawing.SizeF(211.8!, 17.0!)
        Me.Textbox30.StylePriority.UseTextAlignment = False
        Me.Textbox30.Text = "Long-term gain or loss:      "
        Me.Textbox30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox167
        '
        Me.Textbox167.BorderColor = System.Drawing.Color.Black
        Me.Textbox167.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox167.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox167.BorderWidth = 1.0!
        Me.Textbox167.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([LongTerm], 'True', 'False')")})
        Me.Textbox167.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox167.KeepTogether = True
        Me.Textbox167.LocationFloat = New DevExpress.Utils.PointFloat(568.88!, 187.5!)
        Me.Textbox167.Multiline = True
        Me.Textbox167.Name = "Textbox167"
        Me.Textbox167.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox167.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Textbox167.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox168
        '
        Me.Textbox168.BorderColor = System.Drawing.Color.Black
        Me.Textbox168.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox168.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox168.BorderWidth = 1.0!
        Me.Textbox168.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Ordinary], 'True', 'False')")})
        Me.Textbox168.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox168.KeepTogether = True
        Me.Textbox168.LocationFloat = New DevExpress.Utils.PointFloat(568.88!, 205.0!)
        Me.Textbox168.Multiline = True
        Me.Textbox168.Name = "Textbox168"
        Me.Textbox168.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox168.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Textbox168.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox29
        '
        Me.Textbox29.BorderColor = System.Drawing.Color.Black
        Me.Textbox29.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox29.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox29.BorderWidth = 1.0!
        Me.Textbox29.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox29.KeepTogether = True
        Me.Textbox29.LocationFloat = New DevExpress.Utils.PointFloat(322.01!, 205.5!)
        Me.Textbox29.Multiline = True
        Me.Textbox29.Name = "Textbox29"
        Me.Textbox29.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox29.SizeF = New System.Drawing.SizeF(211.8!, 17.0!)
        Me.Textbox29.StylePriority.UseTextAlignment = False
        Me.Textbox29.Text = "Ordinary: "
        Me.Textbox29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'PERSID
        '
        Me.PERSID.BorderColor = System.Drawing.Color.Black
        Me.PERSID.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.PERSID.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PERSID.BorderWidth = 1.0!
        Me.PERSID.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PERSID]")})
        Me.PERSID.KeepTogether = True
        Me.PERSID.LocationFloat = New DevExpress.Utils.PointFloat(19.25!, 215.85!)
        Me.PERSID.Multiline = True
        Me.PERSID.Name = "PERSID"
        Me.PERSID.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.PERSID.SizeF = New System.Drawing.SizeF(100.0!, 20.0!)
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
        Me.ID_CLIENT.KeepTogether = True
        Me.ID_CLIENT.LocationFloat = New DevExpress.Utils.PointFloat(134.88!, 215.85!)
        Me.ID_CLIENT.Multiline = True
        Me.ID_CLIENT.Name = "ID_CLIENT"
        Me.ID_CLIENT.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.ID_CLIENT.SizeF = New System.Drawing.SizeF(100.0!, 20.0!)
        Me.ID_CLIENT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.ID_CLIENT.Visible = False
        '
        'Textbox39
        '
        Me.Textbox39.BorderColor = System.Drawing.Color.Black
        Me.Textbox39.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox39.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox39.BorderWidth = 1.0!
        Me.Textbox39.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox39.KeepTogether = True
        Me.Textbox39.LocationFloat = New DevExpress.Utils.PointFloat(282.84!, 223.0!)
        Me.Textbox39.Multiline = True
        Me.Textbox39.Name = "Textbox39"
        Me.Textbox39.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox39.SizeF = New System.Drawing.SizeF(150.0!, 17.0!)
        Me.Textbox39.StylePriority.UseTextAlignment = False
        Me.Textbox39.Text = "Box 3: Check if proceeds from: "
        Me.Textbox39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox169
        '
        Me.Textbox169.BorderColor = System.Drawing.Color.Black
        Me.Textbox169.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox169.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox169.BorderWidth = 1.0!
        Me.Textbox169.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Collectibles], 'True', 'False')")})
        Me.Textbox169.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox169.KeepTogether = True
        Me.Textbox169.LocationFloat = New DevExpress.Utils.PointFloat(568.5699!, 223.0!)
        Me.Textbox169.Multiline = True
        Me.Textbox169.Name = "Textbox169"
        Me.Textbox169.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox169.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Textbox169.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox51
        '
        Me.Textbox51.BorderColor = System.Drawing.Color.Black
        Me.Textbox51.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox51.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox51.BorderWidth = 1.0!
        Me.Textbox51.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox51.KeepTogether = True
        Me.Textbox51.LocationFloat = New DevExpress.Utils.PointFloat(462.84!, 223.0!)
        Me.Textbox51.Multiline = True
        Me.Textbox51.Name = "Textbox51"
        Me.Textbox51.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox51.SizeF = New System.Drawing.SizeF(65.0!, 17.0!)
        Me.Textbox51.StylePriority.UseTextAlignment = False
        Me.Textbox51.Text = "Collectibles "
        Me.Textbox51.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox50
        '
        Me.Textbox50.BorderColor = System.Drawing.Color.Black
        Me.Textbox50.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox50.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox50.BorderWidth = 1.0!
        Me.Textbox50.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox50.KeepTogether = True
        Me.Textbox50.LocationFloat = New DevExpress.Utils.PointFloat(462.84!, 240.5!)
        Me.Textbox50.Multiline = True
        Me.Textbox50.Name = "Textbox50"
        Me.Textbox50.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox50.SizeF = New System.Drawing.SizeF(65.0!, 17.0!)
        Me.Textbox50.StylePriority.UseTextAlignment = False
        Me.Textbox50.Text = "QOF"
        Me.Textbox50.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox175
        '
        Me.Textbox175.BorderColor = System.Drawing.Color.Black
        Me.Textbox175.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox175.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox175.BorderWidth = 1.0!
        Me.Textbox175.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([QOF], 'True', 'False')")})
        Me.Textbox175.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox175.KeepTogether = True
        Me.Textbox175.LocationFloat = New DevExpress.Utils.PointFloat(568.88!, 240.5!)
        Me.Textbox175.Multiline = True
        Me.Textbox175.Name = "Textbox175"
        Me.Textbox175.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox175.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Textbox175.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'CROP_INS
        '
        Me.CROP_INS.BorderColor = System.Drawing.Color.Black
        Me.CROP_INS.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.CROP_INS.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CROP_INS.BorderWidth = 1.0!
        Me.CROP_INS.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[FedTax]")})
        Me.CROP_INS.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.CROP_INS.KeepTogether = True
        Me.CROP_INS.LocationFloat = New DevExpress.Utils.PointFloat(568.88!, 258.0!)
        Me.CROP_INS.Multiline = True
        Me.CROP_INS.Name = "CROP_INS"
        Me.CROP_INS.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.CROP_INS.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.CROP_INS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.CROP_INS.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox40
        '
        Me.Textbox40.BorderColor = System.Drawing.Color.Black
        Me.Textbox40.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox40.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox40.BorderWidth = 1.0!
        Me.Textbox40.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox40.KeepTogether = True
        Me.Textbox40.LocationFloat = New DevExpress.Utils.PointFloat(282.84!, 258.0!)
        Me.Textbox40.Multiline = True
        Me.Textbox40.Name = "Textbox40"
        Me.Textbox40.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox40.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox40.StylePriority.UseTextAlignment = False
        Me.Textbox40.Text = "Box 4: Federal income tax withheld  "
        Me.Textbox40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox41
        '
        Me.Textbox41.BorderColor = System.Drawing.Color.Black
        Me.Textbox41.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox41.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox41.BorderWidth = 1.0!
        Me.Textbox41.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox41.KeepTogether = True
        Me.Textbox41.LocationFloat = New DevExpress.Utils.PointFloat(282.84!, 275.5!)
        Me.Textbox41.Multiline = True
        Me.Textbox41.Name = "Textbox41"
        Me.Textbox41.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox41.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox41.StylePriority.UseTextAlignment = False
        Me.Textbox41.Text = "Box 5: Check if noncovered security   "
        Me.Textbox41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox170
        '
        Me.Textbox170.BorderColor = System.Drawing.Color.Black
        Me.Textbox170.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox170.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox170.BorderWidth = 1.0!
        Me.Textbox170.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Noncovered], 'True', 'False')")})
        Me.Textbox170.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox170.KeepTogether = True
        Me.Textbox170.LocationFloat = New DevExpress.Utils.PointFloat(568.5699!, 275.5!)
        Me.Textbox170.Multiline = True
        Me.Textbox170.Name = "Textbox170"
        Me.Textbox170.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox170.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Textbox170.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox42
        '
        Me.Textbox42.BorderColor = System.Drawing.Color.Black
        Me.Textbox42.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox42.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox42.BorderWidth = 1.0!
        Me.Textbox42.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox42.KeepTogether = True
        Me.Textbox42.LocationFloat = New DevExpress.Utils.PointFloat(282.84!, 293.0!)
        Me.Textbox42.Multiline = True
        Me.Textbox42.Name = "Textbox42"
        Me.Textbox42.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox42.SizeF = New System.Drawing.SizeF(256.21!, 17.0!)
        Me.Textbox42.StylePriority.UseTextAlignment = False
        Me.Textbox42.Text = "Box 6: Reported to IRS:  Gross proceeds  "
        Me.Textbox42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox171
        '
        Me.Textbox171.BorderColor = System.Drawing.Color.Black
        Me.Textbox171.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox171.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox171.BorderWidth = 1.0!
        Me.Textbox171.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([GrossProceeds], 'True', 'False')")})
        Me.Textbox171.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox171.KeepTogether = True
        Me.Textbox171.LocationFloat = New DevExpress.Utils.PointFloat(568.5699!, 293.0!)
        Me.Textbox171.Multiline = True
        Me.Textbox171.Name = "Textbox171"
        Me.Textbox171.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox171.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Textbox171.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox37
        '
        Me.Textbox37.BorderColor = System.Drawing.Color.Black
        Me.Textbox37.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox37.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox37.BorderWidth = 1.0!
        Me.Textbox37.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox37.KeepTogether = True
        Me.Textbox37.LocationFloat = New DevExpress.Utils.PointFloat(25.5!, 305.5!)
        Me.Textbox37.Multiline = True
        Me.Textbox37.Name = "Textbox37"
        Me.Textbox37.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox37.SizeF = New System.Drawing.SizeF(86.87!, 17.0!)
        Me.Textbox37.StylePriority.UseTextAlignment = False
        Me.Textbox37.Text = "CUSIP number "
        Me.Textbox37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'CUSIP
        '
        Me.CUSIP.BorderColor = System.Drawing.Color.Black
        Me.CUSIP.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.CUSIP.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CUSIP.BorderWidth = 1.0!
        Me.CUSIP.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CUSIP]")})
        Me.CUSIP.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.CUSIP.KeepTogether = True
        Me.CUSIP.LocationFloat = New DevExpress.Utils.PointFloat(114.0!, 305.5!)
        Me.CUSIP.Multiline = True
        Me.CUSIP.Name = "CUSIP"
        Me.CUSIP.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.CUSIP.SizeF = New System.Drawing.SizeF(126.24!, 17.0!)
        Me.CUSIP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox44
        '
        Me.Textbox44.BorderColor = System.Drawing.Color.Black
        Me.Textbox44.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox44.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox44.BorderWidth = 1.0!
        Me.Textbox44.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox44.KeepTogether = True
        Me.Textbox44.LocationFloat = New DevExpress.Utils.PointFloat(395.84!, 310.5!)
        Me.Textbox44.Multiline = True
        Me.Textbox44.Name = "Textbox44"
        Me.Textbox44.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox44.SizeF = New System.Drawing.SizeF(130.55!, 17.0!)
        Me.Textbox44.StylePriority.UseTextAlignment = False
        Me.Textbox44.Text = "Net proceeds      "
        Me.Textbox44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox172
        '
        Me.Textbox172.BorderColor = System.Drawing.Color.Black
        Me.Textbox172.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox172.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox172.BorderWidth = 1.0!
        Me.Textbox172.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([NetProceeds], 'True', 'False')")})
        Me.Textbox172.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox172.KeepTogether = True
        Me.Textbox172.LocationFloat = New DevExpress.Utils.PointFloat(568.5699!, 310.5!)
        Me.Textbox172.Multiline = True
        Me.Textbox172.Name = "Textbox172"
        Me.Textbox172.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox172.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Textbox172.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox17
        '
        Me.Textbox17.BorderColor = System.Drawing.Color.Black
        Me.Textbox17.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox17.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox17.BorderWidth = 1.0!
        Me.Textbox17.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox17.KeepTogether = True
        Me.Textbox17.LocationFloat = New DevExpress.Utils.PointFloat(25.5!, 323.0!)
        Me.Textbox17.Multiline = True
        Me.Textbox17.Name = "Textbox17"
        Me.Textbox17.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox17.SizeF = New System.Drawing.SizeF(150.0!, 17.0!)
        Me.Textbox17.StylePriority.UseTextAlignment = False
        Me.Textbox17.Text = "FATCA filing requirement "
        Me.Textbox17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox156
        '
        Me.Textbox156.BorderColor = System.Drawing.Color.Black
        Me.Textbox156.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox156.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox156.BorderWidth = 1.0!
        Me.Textbox156.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([FATCA], 'True', 'False')")})
        Me.Textbox156.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox156.KeepTogether = True
        Me.Textbox156.LocationFloat = New DevExpress.Utils.PointFloat(178.7!, 323.0!)
        Me.Textbox156.Multiline = True
        Me.Textbox156.Name = "Textbox156"
        Me.Textbox156.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox156.SizeF = New System.Drawing.SizeF(69.29999!, 17.0!)
        Me.Textbox156.StylePriority.UseTextAlignment = False
        Me.Textbox156.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox43
        '
        Me.Textbox43.BorderColor = System.Drawing.Color.Black
        Me.Textbox43.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox43.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox43.BorderWidth = 1.0!
        Me.Textbox43.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox43.KeepTogether = True
        Me.Textbox43.LocationFloat = New DevExpress.Utils.PointFloat(282.84!, 328.0!)
        Me.Textbox43.Multiline = True
        Me.Textbox43.Name = "Textbox43"
        Me.Textbox43.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox43.SizeF = New System.Drawing.SizeF(272.39!, 17.0!)
        Me.Textbox43.StylePriority.UseTextAlignment = False
        Me.Textbox43.Text = "Box 7: Check if loss not allowed based on amount in box 1d "
        Me.Textbox43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox173
        '
        Me.Textbox173.BorderColor = System.Drawing.Color.Black
        Me.Textbox173.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox173.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox173.BorderWidth = 1.0!
        Me.Textbox173.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([LossNotAllowed], 'True', 'False')")})
        Me.Textbox173.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox173.KeepTogether = True
        Me.Textbox173.LocationFloat = New DevExpress.Utils.PointFloat(568.5699!, 328.0!)
        Me.Textbox173.Multiline = True
        Me.Textbox173.Name = "Textbox173"
        Me.Textbox173.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox173.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Textbox173.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox19
        '
        Me.Textbox19.BorderColor = System.Drawing.Color.Black
        Me.Textbox19.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox19.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox19.BorderWidth = 1.0!
        Me.Textbox19.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox19.KeepTogether = True
        Me.Textbox19.LocationFloat = New DevExpress.Utils.PointFloat(25.5!, 341.0!)
        Me.Textbox19.Multiline = True
        Me.Textbox19.Name = "Textbox19"
        Me.Textbox19.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox19.SizeF = New System.Drawing.SizeF(150.0!, 17.0!)
        Me.Textbox19.StylePriority.UseTextAlignment = False
        Me.Textbox19.Text = "2nd. TIN notice "
        Me.Textbox19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox157
        '
        Me.Textbox157.BorderColor = System.Drawing.Color.Black
        Me.Textbox157.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox157.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox157.BorderWidth = 1.0!
        Me.Textbox157.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([TIN_2], 'True', 'False')")})
        Me.Textbox157.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox157.KeepTogether = True
        Me.Textbox157.LocationFloat = New DevExpress.Utils.PointFloat(178.7!, 341.0!)
        Me.Textbox157.Multiline = True
        Me.Textbox157.Name = "Textbox157"
        Me.Textbox157.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox157.SizeF = New System.Drawing.SizeF(69.29999!, 17.0!)
        Me.Textbox157.StylePriority.UseTextAlignment = False
        Me.Textbox157.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'CurrentClosed
        '
        Me.CurrentClosed.BorderColor = System.Drawing.Color.Black
        Me.CurrentClosed.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.CurrentClosed.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CurrentClosed.BorderWidth = 1.0!
        Me.CurrentClosed.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CurrentClosedContract]")})
        Me.CurrentClosed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.CurrentClosed.KeepTogether = True
        Me.CurrentClosed.LocationFloat = New DevExpress.Utils.PointFloat(568.88!, 346.0!)
        Me.CurrentClosed.Multiline = True
        Me.CurrentClosed.Name = "CurrentClosed"
        Me.CurrentClosed.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.CurrentClosed.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.CurrentClosed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.CurrentClosed.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox45
        '
        Me.Textbox45.BorderColor = System.Drawing.Color.Black
        Me.Textbox45.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox45.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox45.BorderWidth = 1.0!
        Me.Textbox45.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox45.KeepTogether = True
        Me.Textbox45.LocationFloat = New DevExpress.Utils.PointFloat(282.84!, 346.0!)
        Me.Textbox45.Multiline = True
        Me.Textbox45.Name = "Textbox45"
        Me.Textbox45.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox45.SizeF = New System.Drawing.SizeF(272.39!, 17.0!)
        Me.Textbox45.StylePriority.UseTextAlignment = False
        Me.Textbox45.Text = "Box 8: Profit or (loss) realized in 2024 on closed contracts   "
        Me.Textbox45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox18
        '
        Me.Textbox18.BorderColor = System.Drawing.Color.Black
        Me.Textbox18.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox18.BorderWidth = 1.0!
        Me.Textbox18.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox18.KeepTogether = True
        Me.Textbox18.LocationFloat = New DevExpress.Utils.PointFloat(25.5!, 360.0!)
        Me.Textbox18.Multiline = True
        Me.Textbox18.Name = "Textbox18"
        Me.Textbox18.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox18.SizeF = New System.Drawing.SizeF(150.0!, 16.0!)
        Me.Textbox18.StylePriority.UseTextAlignment = False
        Me.Textbox18.Text = "Corrected"
        Me.Textbox18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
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
        Me.Textbox155.LocationFloat = New DevExpress.Utils.PointFloat(178.7!, 360.0!)
        Me.Textbox155.Multiline = True
        Me.Textbox155.Name = "Textbox155"
        Me.Textbox155.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox155.SizeF = New System.Drawing.SizeF(69.29999!, 16.0!)
        Me.Textbox155.StylePriority.UseFont = False
        Me.Textbox155.StylePriority.UseTextAlignment = False
        Me.Textbox155.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox31
        '
        Me.Textbox31.BorderColor = System.Drawing.Color.Black
        Me.Textbox31.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox31.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox31.BorderWidth = 1.0!
        Me.Textbox31.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox31.KeepTogether = True
        Me.Textbox31.LocationFloat = New DevExpress.Utils.PointFloat(282.84!, 363.5!)
        Me.Textbox31.Multiline = True
        Me.Textbox31.Name = "Textbox31"
        Me.Textbox31.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox31.SizeF = New System.Drawing.SizeF(290.0!, 17.0!)
        Me.Textbox31.StylePriority.UseTextAlignment = False
        Me.Textbox31.Text = "Box 9: Unrealized profit or (loss) on open contracts -- 12/31/2023"
        Me.Textbox31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'PriorOpen
        '
        Me.PriorOpen.BorderColor = System.Drawing.Color.Black
        Me.PriorOpen.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.PriorOpen.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PriorOpen.BorderWidth = 1.0!
        Me.PriorOpen.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PriorOpenContract]")})
        Me.PriorOpen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PriorOpen.KeepTogether = True
        Me.PriorOpen.LocationFloat = New DevExpress.Utils.PointFloat(578.88!, 363.5!)
        Me.PriorOpen.Multiline = True
        Me.PriorOpen.Name = "PriorOpen"
        Me.PriorOpen.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.PriorOpen.SizeF = New System.Drawing.SizeF(110.0!, 17.0!)
        Me.PriorOpen.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.PriorOpen.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox32
        '
        Me.Textbox32.BorderColor = System.Drawing.Color.Black
        Me.Textbox32.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox32.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox32.BorderWidth = 1.0!
        Me.Textbox32.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox32.KeepTogether = True
        Me.Textbox32.LocationFloat = New DevExpress.Utils.PointFloat(278.88!, 381.0!)
        Me.Textbox32.Multiline = True
        Me.Textbox32.Name = "Textbox32"
        Me.Textbox32.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox32.SizeF = New System.Drawing.SizeF(300.0!, 17.0!)
        Me.Textbox32.StylePriority.UseTextAlignment = False
        Me.Textbox32.Text = "Box 10: Unrealized profit or (loss) on open contracts -- 12/31/2024"
        Me.Textbox32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'CurrentOpen
        '
        Me.CurrentOpen.BorderColor = System.Drawing.Color.Black
        Me.CurrentOpen.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.CurrentOpen.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CurrentOpen.BorderWidth = 1.0!
        Me.CurrentOpen.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CurrentOpenContract]")})
        Me.CurrentOpen.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.CurrentOpen.KeepTogether = True
        Me.CurrentOpen.LocationFloat = New DevExpress.Utils.PointFloat(578.88!, 381.0!)
        Me.CurrentOpen.Multiline = True
        Me.CurrentOpen.Name = "CurrentOpen"
        Me.CurrentOpen.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.CurrentOpen.SizeF = New System.Drawing.SizeF(110.0!, 17.0!)
        Me.CurrentOpen.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.CurrentOpen.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox33
        '
        Me.Textbox33.BorderColor = System.Drawing.Color.Black
        Me.Textbox33.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox33.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox33.BorderWidth = 1.0!
        Me.Textbox33.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox33.KeepTogether = True
        Me.Textbox33.LocationFloat = New DevExpress.Utils.PointFloat(282.84!, 398.5!)
        Me.Textbox33.Multiline = True
        Me.Textbox33.Name = "Textbox33"
        Me.Textbox33.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox33.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox33.StylePriority.UseTextAlignment = False
        Me.Textbox33.Text = "Box 11: Aggregate profit or (loss) on contracts "
        Me.Textbox33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'TotalProfitLoss
        '
        Me.TotalProfitLoss.BorderColor = System.Drawing.Color.Black
        Me.TotalProfitLoss.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.TotalProfitLoss.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.TotalProfitLoss.BorderWidth = 1.0!
        Me.TotalProfitLoss.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AggregateProfit]")})
        Me.TotalProfitLoss.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.TotalProfitLoss.KeepTogether = True
        Me.TotalProfitLoss.LocationFloat = New DevExpress.Utils.PointFloat(568.88!, 398.5!)
        Me.TotalProfitLoss.Multiline = True
        Me.TotalProfitLoss.Name = "TotalProfitLoss"
        Me.TotalProfitLoss.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.TotalProfitLoss.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.TotalProfitLoss.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.TotalProfitLoss.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox34
        '
        Me.Textbox34.BorderColor = System.Drawing.Color.Black
        Me.Textbox34.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox34.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox34.BorderWidth = 1.0!
        Me.Textbox34.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox34.KeepTogether = True
        Me.Textbox34.LocationFloat = New DevExpress.Utils.PointFloat(282.84!, 416.0!)
        Me.Textbox34.Multiline = True
        Me.Textbox34.Name = "Textbox34"
        Me.Textbox34.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox34.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox34.StylePriority.UseTextAlignment = False
        Me.Textbox34.Text = "Box 12: Check if basis reported to IRS "
        Me.Textbox34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox174
        '
        Me.Textbox174.BorderColor = System.Drawing.Color.Black
        Me.Textbox174.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox174.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox174.BorderWidth = 1.0!
        Me.Textbox174.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([IrsReported], 'True', 'False')")})
        Me.Textbox174.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox174.KeepTogether = True
        Me.Textbox174.LocationFloat = New DevExpress.Utils.PointFloat(568.88!, 416.0!)
        Me.Textbox174.Multiline = True
        Me.Textbox174.Name = "Textbox174"
        Me.Textbox174.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox174.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Textbox174.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox46
        '
        Me.Textbox46.BorderColor = System.Drawing.Color.Black
        Me.Textbox46.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox46.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox46.BorderWidth = 1.0!
        Me.Textbox46.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox46.KeepTogether = True
        Me.Textbox46.LocationFloat = New DevExpress.Utils.PointFloat(282.84!, 433.5!)
        Me.Textbox46.Multiline = True
        Me.Textbox46.Name = "Textbox46"
        Me.Textbox46.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox46.SizeF = New System.Drawing.SizeF(211.8!, 17.0!)
        Me.Textbox46.StylePriority.UseTextAlignment = False
        Me.Textbox46.Text = "Box 13: Bartering "
        Me.Textbox46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'PARACHUTE2
        '
        Me.PARACHUTE2.BorderColor = System.Drawing.Color.Black
        Me.PARACHUTE2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.PARACHUTE2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PARACHUTE2.BorderWidth = 1.0!
        Me.PARACHUTE2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Bartering]")})
        Me.PARACHUTE2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.PARACHUTE2.KeepTogether = True
        Me.PARACHUTE2.LocationFloat = New DevExpress.Utils.PointFloat(568.88!, 433.5!)
        Me.PARACHUTE2.Multiline = True
        Me.PARACHUTE2.Name = "PARACHUTE2"
        Me.PARACHUTE2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.PARACHUTE2.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.PARACHUTE2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.PARACHUTE2.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox35
        '
        Me.Textbox35.BorderColor = System.Drawing.Color.Black
        Me.Textbox35.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox35.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox35.BorderWidth = 1.0!
        Me.Textbox35.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox35.KeepTogether = True
        Me.Textbox35.LocationFloat = New DevExpress.Utils.PointFloat(282.84!, 451.5!)
        Me.Textbox35.Multiline = True
        Me.Textbox35.Name = "Textbox35"
        Me.Textbox35.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox35.SizeF = New System.Drawing.SizeF(211.8!, 17.0!)
        Me.Textbox35.StylePriority.UseTextAlignment = False
        Me.Textbox35.Text = "Box 14: State name & State identification no."
        Me.Textbox35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox178
        '
        Me.Textbox178.BorderColor = System.Drawing.Color.Black
        Me.Textbox178.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox178.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox178.BorderWidth = 1.0!
        Me.Textbox178.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[State1] + '   ' + [StateIdNo1]")})
        Me.Textbox178.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox178.KeepTogether = True
        Me.Textbox178.LocationFloat = New DevExpress.Utils.PointFloat(518.5701!, 451.5!)
        Me.Textbox178.Multiline = True
        Me.Textbox178.Name = "Textbox178"
        Me.Textbox178.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox178.SizeF = New System.Drawing.SizeF(170.0!, 17.0!)
        Me.Textbox178.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox36
        '
        Me.Textbox36.BorderColor = System.Drawing.Color.Black
        Me.Textbox36.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox36.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox36.BorderWidth = 1.0!
        Me.Textbox36.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox36.KeepTogether = True
        Me.Textbox36.LocationFloat = New DevExpress.Utils.PointFloat(282.84!, 469.5!)
        Me.Textbox36.Multiline = True
        Me.Textbox36.Name = "Textbox36"
        Me.Textbox36.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox36.SizeF = New System.Drawing.SizeF(211.8!, 17.0!)
        Me.Textbox36.StylePriority.UseTextAlignment = False
        Me.Textbox36.Text = "Box 16: State tax withheld "
        Me.Textbox36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'STATEINC1
        '
        Me.STATEINC1.BorderColor = System.Drawing.Color.Black
        Me.STATEINC1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.STATEINC1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.STATEINC1.BorderWidth = 1.0!
        Me.STATEINC1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[StateTax1]")})
        Me.STATEINC1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.STATEINC1.KeepTogether = True
        Me.STATEINC1.LocationFloat = New DevExpress.Utils.PointFloat(568.88!, 469.5!)
        Me.STATEINC1.Multiline = True
        Me.STATEINC1.Name = "STATEINC1"
        Me.STATEINC1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.STATEINC1.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.STATEINC1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.STATEINC1.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox179
        '
        Me.Textbox179.BorderColor = System.Drawing.Color.Black
        Me.Textbox179.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox179.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox179.BorderWidth = 1.0!
        Me.Textbox179.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[State2] + '   ' + [StateIdNo2]")})
        Me.Textbox179.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox179.KeepTogether = True
        Me.Textbox179.LocationFloat = New DevExpress.Utils.PointFloat(518.88!, 487.5!)
        Me.Textbox179.Multiline = True
        Me.Textbox179.Name = "Textbox179"
        Me.Textbox179.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox179.SizeF = New System.Drawing.SizeF(170.0!, 17.0!)
        Me.Textbox179.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox47
        '
        Me.Textbox47.BorderColor = System.Drawing.Color.Black
        Me.Textbox47.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox47.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox47.BorderWidth = 1.0!
        Me.Textbox47.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox47.KeepTogether = True
        Me.Textbox47.LocationFloat = New DevExpress.Utils.PointFloat(282.84!, 487.5!)
        Me.Textbox47.Multiline = True
        Me.Textbox47.Name = "Textbox47"
        Me.Textbox47.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox47.SizeF = New System.Drawing.SizeF(211.8!, 17.0!)
        Me.Textbox47.StylePriority.UseTextAlignment = False
        Me.Textbox47.Text = "Box 14: State name & State identification no."
        Me.Textbox47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'STATEINC2
        '
        Me.STATEINC2.BorderColor = System.Drawing.Color.Black
        Me.STATEINC2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.STATEINC2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.STATEINC2.BorderWidth = 1.0!
        Me.STATEINC2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[StateTax2]")})
        Me.STATEINC2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.STATEINC2.KeepTogether = True
        Me.STATEINC2.LocationFloat = New DevExpress.Utils.PointFloat(568.88!, 505.5!)
        Me.STATEINC2.Multiline = True
        Me.STATEINC2.Name = "STATEINC2"
        Me.STATEINC2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.STATEINC2.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.STATEINC2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.STATEINC2.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox49
        '
        Me.Textbox49.BorderColor = System.Drawing.Color.Black
        Me.Textbox49.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox49.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox49.BorderWidth = 1.0!
        Me.Textbox49.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox49.KeepTogether = True
        Me.Textbox49.LocationFloat = New DevExpress.Utils.PointFloat(282.84!, 505.5!)
        Me.Textbox49.Multiline = True
        Me.Textbox49.Name = "Textbox49"
        Me.Textbox49.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox49.SizeF = New System.Drawing.SizeF(211.8!, 17.0!)
        Me.Textbox49.StylePriority.UseTextAlignment = False
        Me.Textbox49.Text = "Box 16: State tax withheld "
        Me.Textbox49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Line3
        '
        Me.Line3.Angle = 90
        Me.Line3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.Line3.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Line3.ForeColor = System.Drawing.Color.Black
        Me.Line3.LocationFloat = New DevExpress.Utils.PointFloat(19.25!, 535.0!)
        Me.Line3.Name = "Line3"
        Me.Line3.Shape = ShapeLine1
        Me.Line3.SizeF = New System.Drawing.SizeF(669.3199!, 2.0!)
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
        'GroupHeaderBand1
        '
        Me.GroupHeaderBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Rectangle1})
        Me.GroupHeaderBand1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("P_NAME", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending), New DevExpress.XtraReports.UI.GroupField("FEDERALID", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeaderBand1.GroupUnion = DevExpress.XtraReports.UI.GroupUnion.WithFirstDetail
        Me.GroupHeaderBand1.HeightF = 65.0!
        Me.GroupHeaderBand1.KeepTogether = True
        Me.GroupHeaderBand1.Name = "GroupHeaderBand1"
        Me.GroupHeaderBand1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
        Me.GroupHeaderBand1.RepeatEveryPage = True
        '
        'Rectangle1
        '
        Me.Rectangle1.BorderColor = System.Drawing.Color.Black
        Me.Rectangle1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Rectangle1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Rectangle1.BorderWidth = 1.0!
        Me.Rectangle1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2, Me.Line1, Me.TxtTitle2, Me.P_NAME, Me.FEDERALID})
        Me.Rectangle1.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 5.0!)
        Me.Rectangle1.Name = "Rectangle1"
        Me.Rectangle1.SizeF = New System.Drawing.SizeF(715.0!, 56.0!)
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
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(557.0!, 30.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(143.0!, 16.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel2.Summary = XrSummary1
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Line1
        '
        Me.Line1.Angle = 90
        Me.Line1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line1.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Line1.ForeColor = System.Drawing.Color.Black
        Me.Line1.LocationFloat = New DevExpress.Utils.PointFloat(10.0!, 53.0!)
        Me.Line1.Name = "Line1"
        Me.Line1.Shape = ShapeLine2
        Me.Line1.SizeF = New System.Drawing.SizeF(690.0!, 2.0!)
        Me.Line1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        Me.TxtTitle2.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 3.94!)
        Me.TxtTitle2.Multiline = True
        Me.TxtTitle2.Name = "TxtTitle2"
        Me.TxtTitle2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.TxtTitle2.SizeF = New System.Drawing.SizeF(80.0!, 44.0!)
        Me.TxtTitle2.Text = "1099-B 2024"
        Me.TxtTitle2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        Me.P_NAME.LocationFloat = New DevExpress.Utils.PointFloat(155.0!, 5.0!)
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
        Me.FEDERALID.LocationFloat = New DevExpress.Utils.PointFloat(280.0!, 30.0!)
        Me.FEDERALID.Multiline = True
        Me.FEDERALID.Name = "FEDERALID"
        Me.FEDERALID.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.FEDERALID.SizeF = New System.Drawing.SizeF(145.0!, 22.0!)
        Me.FEDERALID.StylePriority.UseTextAlignment = False
        Me.FEDERALID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupFooterBand1
        '
        Me.GroupFooterBand1.GroupUnion = DevExpress.XtraReports.UI.GroupFooterUnion.WithLastDetail
        Me.GroupFooterBand1.HeightF = 0.0!
        Me.GroupFooterBand1.KeepTogether = True
        Me.GroupFooterBand1.Name = "GroupFooterBand1"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "TaxSoftware_2024"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        ColumnExpression1.ColumnName = "COMPFEDID"
        Table1.MetaSerializable = "<Meta X=""30"" Y=""30"" Width=""125"" Height=""1364"" />"
        Table1.Name = "viewForm1099bPerRecipientPerFiler"
        ColumnExpression1.Table = Table1
        Column1.Expression = ColumnExpression1
        ColumnExpression2.ColumnName = "P_NAME"
        ColumnExpression2.Table = Table1
        Column2.Expression = ColumnExpression2
        ColumnExpression3.ColumnName = "P_NAME2"
        ColumnExpression3.Table = Table1
        Column3.Expression = ColumnExpression3
        ColumnExpression4.ColumnName = "Location"
        ColumnExpression4.Table = Table1
        Column4.Expression = ColumnExpression4
        ColumnExpression5.ColumnName = "FEDERALID"
        ColumnExpression5.Table = Table1
        Column5.Expression = ColumnExpression5
        ColumnExpression6.ColumnName = "P_ADDRLN1"
        ColumnExpression6.Table = Table1
        Column6.Expression = ColumnExpression6
        ColumnExpression7.ColumnName = "P_ADDRLN2"
        ColumnExpression7.Table = Table1
        Column7.Expression = ColumnExpression7
        ColumnExpression8.ColumnName = "FilerCity"
        ColumnExpression8.Table = Table1
        Column8.Expression = ColumnExpression8
        ColumnExpression9.ColumnName = "FilerState"
        ColumnExpression9.Table = Table1
        Column9.Expression = ColumnExpression9
        ColumnExpression10.ColumnName = "FilerZip"
        ColumnExpression10.Table = Table1
        Column10.Expression = ColumnExpression10
        ColumnExpression11.ColumnName = "Phone"
        ColumnExpression11.Table = Table1
        Column11.Expression = ColumnExpression11
        ColumnExpression12.ColumnName = "R_LNAME"
        ColumnExpression12.Table = Table1
        Column12.Expression = ColumnExpression12
        ColumnExpression13.ColumnName = "R_FNAME"
        ColumnExpression13.Table = Table1
        Column13.Expression = ColumnExpression13
        ColumnExpression14.ColumnName = "R_MNAME"
        ColumnExpression14.Table = Table1
        Column14.Expression = ColumnExpression14
        ColumnExpression15.ColumnName = "R_SUFFIX"
        ColumnExpression15.Table = Table1
        Column15.Expression = ColumnExpression15
        ColumnExpression16.ColumnName = "R_NAME2"
        ColumnExpression16.Table = Table1
        Column16.Expression = ColumnExpression16
        ColumnExpression17.ColumnName = "PERSID"
        ColumnExpression17.Table = Table1
        Column17.Expression = ColumnExpression17
        ColumnExpression18.ColumnName = "R_SSN"
        ColumnExpression18.Table = Table1
        Column18.Expression = ColumnExpression18
        ColumnExpression19.ColumnName = "FINISHED"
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
        ColumnExpression25.ColumnName = "ID_CLIENT"
        ColumnExpression25.Table = Table1
        Column25.Expression = ColumnExpression25
        ColumnExpression26.ColumnName = "ACCT_NO"
        ColumnExpression26.Table = Table1
        Column26.Expression = ColumnExpression26
        ColumnExpression27.ColumnName = "FATCA"
        ColumnExpression27.Table = Table1
        Column27.Expression = ColumnExpression27
        ColumnExpression28.ColumnName = "TIN_2"
        ColumnExpression28.Table = Table1
        Column28.Expression = ColumnExpression28
        ColumnExpression29.ColumnName = "CUSIP"
        ColumnExpression29.Table = Table1
        Column29.Expression = ColumnExpression29
        ColumnExpression30.ColumnName = "FORM8949Code"
        ColumnExpression30.Table = Table1
        Column30.Expression = ColumnExpression30
        ColumnExpression31.ColumnName = "FORM8949CodeDescription"
        ColumnExpression31.Table = Table1
        Column31.Expression = ColumnExpression31
        ColumnExpression32.ColumnName = "PropertyDescription"
        ColumnExpression32.Table = Table1
        Column32.Expression = ColumnExpression32
        ColumnExpression33.ColumnName = "DateAcquired"
        ColumnExpression33.Table = Table1
        Column33.Expression = ColumnExpression33
        ColumnExpression34.ColumnName = "DateSold"
        ColumnExpression34.Table = Table1
        Column34.Expression = ColumnExpression34
        ColumnExpression35.ColumnName = "Proceeds"
        ColumnExpression35.Table = Table1
        Column35.Expression = ColumnExpression35
        ColumnExpression36.ColumnName = "Costs"
        ColumnExpression36.Table = Table1
        Column36.Expression = ColumnExpression36
        ColumnExpression37.ColumnName = "Market"
        ColumnExpression37.Table = Table1
        Column37.Expression = ColumnExpression37
        ColumnExpression38.ColumnName = "WashSales"
        ColumnExpression38.Table = Table1
        Column38.Expression = ColumnExpression38
        ColumnExpression39.ColumnName = "ShortTerm"
        ColumnExpression39.Table = Table1
        Column39.Expression = ColumnExpression39
        ColumnExpression40.ColumnName = "LongTerm"
        ColumnExpression40.Table = Table1
        Column40.Expression = ColumnExpression40
        ColumnExpression41.ColumnName = "Ordinary"
        ColumnExpression41.Table = Table1
        Column41.Expression = ColumnExpression41
        ColumnExpression42.ColumnName = "IrsReported"
        ColumnExpression42.Table = Table1
        Column42.Expression = ColumnExpression42
        ColumnExpression43.ColumnName = "FedTax"
        ColumnExpression43.Table = Table1
        Column43.Expression = ColumnExpression43
        ColumnExpression44.ColumnName = "Noncovered"
        ColumnExpression44.Table = Table1
        Column44.Expression = ColumnExpression44
        ColumnExpression45.ColumnName = "GrossProceeds"
        ColumnExpression45.Table = Table1
        Column45.Expression = ColumnExpression45
        ColumnExpression46.ColumnName = "NetProceeds"
        ColumnExpression46.Table = Table1
        Column46.Expression = ColumnExpression46
        ColumnExpression47.ColumnName = "LossNotAllowed"
        ColumnExpression47.Table = Table1
        Column47.Expression = ColumnExpression47
        ColumnExpression48.ColumnName = "CurrentClosedContract"
        ColumnExpression48.Table = Table1
        Column48.Expression = ColumnExpression48
        ColumnExpression49.ColumnName = "PriorOpenContract"
        ColumnExpression49.Table = Table1
        Column49.Expression = ColumnExpression49
        ColumnExpression50.ColumnName = "CurrentOpenContract"
        ColumnExpression50.Table = Table1
        Column50.Expression = ColumnExpression50
        ColumnExpression51.ColumnName = "AggregateProfit"
        ColumnExpression51.Table = Table1
        Column51.Expression = ColumnExpression51
        ColumnExpression52.ColumnName = "Collectibles"
        ColumnExpression52.Table = Table1
        Column52.Expression = ColumnExpression52
        ColumnExpression53.ColumnName = "QOF"
        ColumnExpression53.Table = Table1
        Column53.Expression = ColumnExpression53
        ColumnExpression54.ColumnName = "Bartering"
        ColumnExpression54.Table = Table1
        Column54.Expression = ColumnExpression54
        ColumnExpression55.ColumnName = "State1"
        ColumnExpression55.Table = Table1
        Column55.Expression = ColumnExpression55
        ColumnExpression56.ColumnName = "State2"
        ColumnExpression56.Table = Table1
        Column56.Expression = ColumnExpression56
        ColumnExpression57.ColumnName = "StateIdNo1"
        ColumnExpression57.Table = Table1
        Column57.Expression = ColumnExpression57
        ColumnExpression58.ColumnName = "StateIdNo2"
        ColumnExpression58.Table = Table1
        Column58.Expression = ColumnExpression58
        ColumnExpression59.ColumnName = "StateTax1"
        ColumnExpression59.Table = Table1
        Column59.Expression = ColumnExpression59
        ColumnExpression60.ColumnName = "StateTax2"
        ColumnExpression60.Table = Table1
        Column60.Expression = ColumnExpression60
        ColumnExpression61.ColumnName = "IsVoid"
        ColumnExpression61.Table = Table1
        Column61.Expression = ColumnExpression61
        ColumnExpression62.ColumnName = "IsCorrected"
        ColumnExpression62.Table = Table1
        Column62.Expression = ColumnExpression62
        ColumnExpression63.ColumnName = "Id"
        ColumnExpression63.Table = Table1
        Column63.Expression = ColumnExpression63
        ColumnExpression64.ColumnName = "IsCalviTro"
        ColumnExpression64.Table = Table1
        Column64.Expression = ColumnExpression64
        ColumnExpression65.ColumnName = "Email"
        ColumnExpression65.Table = Table1
        Column65.Expression = ColumnExpression65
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
        SelectQuery1.Columns.Add(Column57)
        SelectQuery1.Columns.Add(Column58)
        SelectQuery1.Columns.Add(Column59)
        SelectQuery1.Columns.Add(Column60)
        SelectQuery1.Columns.Add(Column61)
        SelectQuery1.Columns.Add(Column62)
        SelectQuery1.Columns.Add(Column63)
        SelectQuery1.Columns.Add(Column64)
        SelectQuery1.Columns.Add(Column65)
        SelectQuery1.Name = "viewForm1099bPerRecipientPerFiler"
        SelectQuery1.Tables.Add(Table1)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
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
        Me.Line2.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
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
        'rpt_info1099b
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GroupHeaderBand1, Me.GroupFooterBand1, Me.PageHeader, Me.PageFooter})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1})
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 37, 37)
        Me.Version = "21.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
