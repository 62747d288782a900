Partial Class rpt_infow2
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report Designer
    'It can be modified using the report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ShapeLine1 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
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
        Dim Column66 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression66 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column67 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression67 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column68 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression68 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column69 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression69 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column70 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression70 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column71 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression71 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column72 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression72 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column73 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression73 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column74 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression74 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column75 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression75 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column76 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression76 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column77 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression77 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column78 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression78 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column79 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression79 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_infow2))
        Dim ShapeLine3 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim shapeLine4 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.Textbox20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.WAGES = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.FEDTX_WH = New DevExpress.XtraReports.UI.XRLabel()
        Me.R_SSN = New DevExpress.XtraReports.UI.XRLabel()
        Me.ACCT_NO = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SS_WAGES = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SSTX_WH = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox151 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MED_WAGES = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MEDTX_WH = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox153 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.SS_TIPS = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox154 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ALLOC_TPS = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.DEP_BENF = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line5 = New DevExpress.XtraReports.UI.XRShape()
        Me.Textbox31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.NON_PLAN = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox43 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox121 = New DevExpress.XtraReports.UI.XRLabel()
        Me.IsStateFiling1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox122 = New DevExpress.XtraReports.UI.XRLabel()
        Me.IsStateFiling2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.AmtA = New DevExpress.XtraReports.UI.XRLabel()
        Me.Code12_1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.STWGS_LN1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.AmtB = New DevExpress.XtraReports.UI.XRLabel()
        Me.Code12_2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.STWGS_LN2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.AmtC = New DevExpress.XtraReports.UI.XRLabel()
        Me.Code12_3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.AmtD = New DevExpress.XtraReports.UI.XRLabel()
        Me.Code12_4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.STTX_LN1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.STTX_LN2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox155 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox156 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.LOCWG_LN1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox157 = New DevExpress.XtraReports.UI.XRLabel()
        Me.LOCWG_LN2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.LOCTX_LN2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Other1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.OtherLine1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.LOCTX_LN1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Other2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.OtherLine2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox42 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Other3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.OtherLine3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox44 = New DevExpress.XtraReports.UI.XRLabel()
        Me.LOCTX_LN3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.LOCTX_LN4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PERSID = New DevExpress.XtraReports.UI.XRLabel()
        Me.ID_CLIENT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line3 = New DevExpress.XtraReports.UI.XRShape()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GroupHeaderBand1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.Line1 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.FEDERALID = New DevExpress.XtraReports.UI.XRLabel()
        Me.P_NAME = New DevExpress.XtraReports.UI.XRLabel()
        Me.TxtTitle2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooterBand1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.Line2 = New DevExpress.XtraReports.UI.XRShape()
        Me.txtDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.TxtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Textbox20, Me.WAGES, Me.Textbox14, Me.Textbox16, Me.Textbox21, Me.FEDTX_WH, Me.R_SSN, Me.ACCT_NO, Me.Textbox22, Me.SS_WAGES, Me.Textbox13, Me.Textbox23, Me.SSTX_WH, Me.Textbox151, Me.Textbox24, Me.MED_WAGES, Me.Textbox15, Me.Textbox25, Me.MEDTX_WH, Me.Textbox153, Me.Textbox26, Me.SS_TIPS, Me.Textbox154, Me.Textbox27, Me.ALLOC_TPS, Me.Textbox29, Me.DEP_BENF, Me.Line5, Me.Textbox31, Me.NON_PLAN, Me.Textbox43, Me.Textbox121, Me.IsStateFiling1, Me.Textbox122, Me.IsStateFiling2, Me.Textbox32, Me.AmtA, Me.Code12_1, Me.Textbox36, Me.STWGS_LN1, Me.Textbox33, Me.AmtB, Me.Code12_2, Me.STWGS_LN2, Me.Textbox34, Me.AmtC, Me.Code12_3, Me.Textbox35, Me.AmtD, Me.Code12_4, Me.Textbox37, Me.STTX_LN1, Me.STTX_LN2, Me.Textbox18, Me.Textbox155, Me.Textbox156, Me.Textbox17, Me.Textbox38, Me.LOCWG_LN1, Me.Textbox19, Me.Textbox157, Me.LOCWG_LN2, Me.Textbox39, Me.LOCTX_LN2, Me.Textbox40, Me.Other1, Me.OtherLine1, Me.LOCTX_LN1, Me.Textbox41, Me.Other2, Me.OtherLine2, Me.Textbox42, Me.Other3, Me.OtherLine3, Me.Textbox44, Me.LOCTX_LN3, Me.LOCTX_LN4, Me.PERSID, Me.ID_CLIENT, Me.Line3})
        Me.Detail.HeightF = 420.0!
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
        Me.Textbox20.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 8.0!)
        Me.Textbox20.Multiline = True
        Me.Textbox20.Name = "Textbox20"
        Me.Textbox20.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox20.SizeF = New System.Drawing.SizeF(220.0!, 17.0!)
        Me.Textbox20.StylePriority.UseTextAlignment = False
        Me.Textbox20.Text = "Box 1: Wages, tips, other compensation "
        Me.Textbox20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'WAGES
        '
        Me.WAGES.BorderColor = System.Drawing.Color.Black
        Me.WAGES.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.WAGES.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.WAGES.BorderWidth = 1.0!
        Me.WAGES.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Wages]")})
        Me.WAGES.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.WAGES.KeepTogether = True
        Me.WAGES.LocationFloat = New DevExpress.Utils.PointFloat(591.78!, 8.0!)
        Me.WAGES.Multiline = True
        Me.WAGES.Name = "WAGES"
        Me.WAGES.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.WAGES.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.WAGES.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.WAGES.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox14
        '
        Me.Textbox14.BorderColor = System.Drawing.Color.Black
        Me.Textbox14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox14.BorderWidth = 1.0!
        Me.Textbox14.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox14.KeepTogether = True
        Me.Textbox14.LocationFloat = New DevExpress.Utils.PointFloat(29.96!, 10.0!)
        Me.Textbox14.Multiline = True
        Me.Textbox14.Name = "Textbox14"
        Me.Textbox14.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox14.SizeF = New System.Drawing.SizeF(110.0!, 17.0!)
        Me.Textbox14.StylePriority.UseTextAlignment = False
        Me.Textbox14.Text = "Employee's TIN"
        Me.Textbox14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox16
        '
        Me.Textbox16.BorderColor = System.Drawing.Color.Black
        Me.Textbox16.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox16.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox16.BorderWidth = 1.0!
        Me.Textbox16.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox16.KeepTogether = True
        Me.Textbox16.LocationFloat = New DevExpress.Utils.PointFloat(144.33!, 10.0!)
        Me.Textbox16.Multiline = True
        Me.Textbox16.Name = "Textbox16"
        Me.Textbox16.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox16.SizeF = New System.Drawing.SizeF(130.0!, 17.0!)
        Me.Textbox16.StylePriority.UseTextAlignment = False
        Me.Textbox16.Text = "Control number"
        Me.Textbox16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox21
        '
        Me.Textbox21.BorderColor = System.Drawing.Color.Black
        Me.Textbox21.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox21.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox21.BorderWidth = 1.0!
        Me.Textbox21.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox21.KeepTogether = True
        Me.Textbox21.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 26.0!)
        Me.Textbox21.Multiline = True
        Me.Textbox21.Name = "Textbox21"
        Me.Textbox21.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox21.SizeF = New System.Drawing.SizeF(220.0!, 17.0!)
        Me.Textbox21.StylePriority.UseTextAlignment = False
        Me.Textbox21.Text = "Box 2: Federal income tax withheld"
        Me.Textbox21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'FEDTX_WH
        '
        Me.FEDTX_WH.BorderColor = System.Drawing.Color.Black
        Me.FEDTX_WH.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.FEDTX_WH.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.FEDTX_WH.BorderWidth = 1.0!
        Me.FEDTX_WH.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[FEDTX_WH]")})
        Me.FEDTX_WH.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FEDTX_WH.KeepTogether = True
        Me.FEDTX_WH.LocationFloat = New DevExpress.Utils.PointFloat(591.78!, 26.0!)
        Me.FEDTX_WH.Multiline = True
        Me.FEDTX_WH.Name = "FEDTX_WH"
        Me.FEDTX_WH.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.FEDTX_WH.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.FEDTX_WH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.FEDTX_WH.TextFormatString = "{0:#,0.00;(#,0.00)}"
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
        Me.R_SSN.LocationFloat = New DevExpress.Utils.PointFloat(29.96!, 28.0!)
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
        Me.ACCT_NO.LocationFloat = New DevExpress.Utils.PointFloat(144.33!, 28.0!)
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
        Me.Textbox22.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 44.0!)
        Me.Textbox22.Multiline = True
        Me.Textbox22.Name = "Textbox22"
        Me.Textbox22.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox22.SizeF = New System.Drawing.SizeF(220.0!, 17.0!)
        Me.Textbox22.StylePriority.UseTextAlignment = False
        Me.Textbox22.Text = "Box 3: Social security wages"
        Me.Textbox22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'SS_WAGES
        '
        Me.SS_WAGES.BorderColor = System.Drawing.Color.Black
        Me.SS_WAGES.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.SS_WAGES.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.SS_WAGES.BorderWidth = 1.0!
        Me.SS_WAGES.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[SS_WAGES]")})
        Me.SS_WAGES.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SS_WAGES.KeepTogether = True
        Me.SS_WAGES.LocationFloat = New DevExpress.Utils.PointFloat(591.78!, 44.0!)
        Me.SS_WAGES.Multiline = True
        Me.SS_WAGES.Name = "SS_WAGES"
        Me.SS_WAGES.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.SS_WAGES.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.SS_WAGES.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.SS_WAGES.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox13
        '
        Me.Textbox13.BorderColor = System.Drawing.Color.Black
        Me.Textbox13.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox13.BorderWidth = 1.0!
        Me.Textbox13.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox13.KeepTogether = True
        Me.Textbox13.LocationFloat = New DevExpress.Utils.PointFloat(29.96!, 52.0!)
        Me.Textbox13.Multiline = True
        Me.Textbox13.Name = "Textbox13"
        Me.Textbox13.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox13.SizeF = New System.Drawing.SizeF(45.0!, 17.0!)
        Me.Textbox13.StylePriority.UseTextAlignment = False
        Me.Textbox13.Text = "Name:"
        Me.Textbox13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox23
        '
        Me.Textbox23.BorderColor = System.Drawing.Color.Black
        Me.Textbox23.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox23.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox23.BorderWidth = 1.0!
        Me.Textbox23.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox23.KeepTogether = True
        Me.Textbox23.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 62.0!)
        Me.Textbox23.Multiline = True
        Me.Textbox23.Name = "Textbox23"
        Me.Textbox23.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox23.SizeF = New System.Drawing.SizeF(220.0!, 17.0!)
        Me.Textbox23.StylePriority.UseTextAlignment = False
        Me.Textbox23.Text = "Box 4: Social security tax withheld  "
        Me.Textbox23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'SSTX_WH
        '
        Me.SSTX_WH.BorderColor = System.Drawing.Color.Black
        Me.SSTX_WH.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.SSTX_WH.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.SSTX_WH.BorderWidth = 1.0!
        Me.SSTX_WH.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[SSTX_WH]")})
        Me.SSTX_WH.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SSTX_WH.KeepTogether = True
        Me.SSTX_WH.LocationFloat = New DevExpress.Utils.PointFloat(591.78!, 62.0!)
        Me.SSTX_WH.Multiline = True
        Me.SSTX_WH.Name = "SSTX_WH"
        Me.SSTX_WH.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.SSTX_WH.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.SSTX_WH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.SSTX_WH.TextFormatString = "{0:#,0.00;(#,0.00)}"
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
        Me.Textbox151.LocationFloat = New DevExpress.Utils.PointFloat(29.96!, 70.0!)
        Me.Textbox151.Multiline = True
        Me.Textbox151.Name = "Textbox151"
        Me.Textbox151.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox151.SizeF = New System.Drawing.SizeF(255.99!, 17.0!)
        Me.Textbox151.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox24
        '
        Me.Textbox24.BorderColor = System.Drawing.Color.Black
        Me.Textbox24.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox24.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox24.BorderWidth = 1.0!
        Me.Textbox24.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox24.KeepTogether = True
        Me.Textbox24.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 80.0!)
        Me.Textbox24.Multiline = True
        Me.Textbox24.Name = "Textbox24"
        Me.Textbox24.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox24.SizeF = New System.Drawing.SizeF(220.0!, 17.0!)
        Me.Textbox24.StylePriority.UseTextAlignment = False
        Me.Textbox24.Text = "Box 5: Medicare wages and tips  "
        Me.Textbox24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'MED_WAGES
        '
        Me.MED_WAGES.BorderColor = System.Drawing.Color.Black
        Me.MED_WAGES.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.MED_WAGES.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.MED_WAGES.BorderWidth = 1.0!
        Me.MED_WAGES.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[MED_WAGES]")})
        Me.MED_WAGES.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.MED_WAGES.KeepTogether = True
        Me.MED_WAGES.LocationFloat = New DevExpress.Utils.PointFloat(591.78!, 80.0!)
        Me.MED_WAGES.Multiline = True
        Me.MED_WAGES.Name = "MED_WAGES"
        Me.MED_WAGES.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.MED_WAGES.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.MED_WAGES.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.MED_WAGES.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox15
        '
        Me.Textbox15.BorderColor = System.Drawing.Color.Black
        Me.Textbox15.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox15.BorderWidth = 1.0!
        Me.Textbox15.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox15.KeepTogether = True
        Me.Textbox15.LocationFloat = New DevExpress.Utils.PointFloat(29.96!, 95.0!)
        Me.Textbox15.Multiline = True
        Me.Textbox15.Name = "Textbox15"
        Me.Textbox15.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox15.SizeF = New System.Drawing.SizeF(63.54!, 17.0!)
        Me.Textbox15.StylePriority.UseTextAlignment = False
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
        Me.Textbox25.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 98.0!)
        Me.Textbox25.Multiline = True
        Me.Textbox25.Name = "Textbox25"
        Me.Textbox25.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox25.SizeF = New System.Drawing.SizeF(220.0!, 17.0!)
        Me.Textbox25.StylePriority.UseTextAlignment = False
        Me.Textbox25.Text = "Box 6: Medicare tax withheld   "
        Me.Textbox25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'MEDTX_WH
        '
        Me.MEDTX_WH.BorderColor = System.Drawing.Color.Black
        Me.MEDTX_WH.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.MEDTX_WH.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.MEDTX_WH.BorderWidth = 1.0!
        Me.MEDTX_WH.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[MEDTX_WH]")})
        Me.MEDTX_WH.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.MEDTX_WH.KeepTogether = True
        Me.MEDTX_WH.LocationFloat = New DevExpress.Utils.PointFloat(591.78!, 98.0!)
        Me.MEDTX_WH.Multiline = True
        Me.MEDTX_WH.Name = "MEDTX_WH"
        Me.MEDTX_WH.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.MEDTX_WH.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.MEDTX_WH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.MEDTX_WH.TextFormatString = "{0:#,0.00;(#,0.00)}"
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
        Me.Textbox153.LocationFloat = New DevExpress.Utils.PointFloat(29.96!, 112.5!)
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
        Me.Textbox26.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 116.0!)
        Me.Textbox26.Multiline = True
        Me.Textbox26.Name = "Textbox26"
        Me.Textbox26.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox26.SizeF = New System.Drawing.SizeF(220.0!, 17.0!)
        Me.Textbox26.StylePriority.UseTextAlignment = False
        Me.Textbox26.Text = "Box 7: Social security tips   "
        Me.Textbox26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'SS_TIPS
        '
        Me.SS_TIPS.BorderColor = System.Drawing.Color.Black
        Me.SS_TIPS.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.SS_TIPS.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.SS_TIPS.BorderWidth = 1.0!
        Me.SS_TIPS.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[SS_TIPS]")})
        Me.SS_TIPS.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.SS_TIPS.KeepTogether = True
        Me.SS_TIPS.LocationFloat = New DevExpress.Utils.PointFloat(591.78!, 116.0!)
        Me.SS_TIPS.Multiline = True
        Me.SS_TIPS.Name = "SS_TIPS"
        Me.SS_TIPS.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.SS_TIPS.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.SS_TIPS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.SS_TIPS.TextFormatString = "{0:#,0.00;(#,0.00)}"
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
        Me.Textbox154.LocationFloat = New DevExpress.Utils.PointFloat(29.96!, 130.0!)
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
        Me.Textbox27.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 134.0!)
        Me.Textbox27.Multiline = True
        Me.Textbox27.Name = "Textbox27"
        Me.Textbox27.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox27.SizeF = New System.Drawing.SizeF(220.0!, 17.0!)
        Me.Textbox27.StylePriority.UseTextAlignment = False
        Me.Textbox27.Text = "Box 8: Allocated tips   "
        Me.Textbox27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'ALLOC_TPS
        '
        Me.ALLOC_TPS.BorderColor = System.Drawing.Color.Black
        Me.ALLOC_TPS.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.ALLOC_TPS.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.ALLOC_TPS.BorderWidth = 1.0!
        Me.ALLOC_TPS.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ALLOC_TIPS]")})
        Me.ALLOC_TPS.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ALLOC_TPS.KeepTogether = True
        Me.ALLOC_TPS.LocationFloat = New DevExpress.Utils.PointFloat(591.78!, 134.0!)
        Me.ALLOC_TPS.Multiline = True
        Me.ALLOC_TPS.Name = "ALLOC_TPS"
        Me.ALLOC_TPS.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.ALLOC_TPS.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.ALLOC_TPS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.ALLOC_TPS.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox29
        '
        Me.Textbox29.BorderColor = System.Drawing.Color.Black
        Me.Textbox29.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox29.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox29.BorderWidth = 1.0!
        Me.Textbox29.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox29.KeepTogether = True
        Me.Textbox29.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 152.0!)
        Me.Textbox29.Multiline = True
        Me.Textbox29.Name = "Textbox29"
        Me.Textbox29.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox29.SizeF = New System.Drawing.SizeF(220.0!, 17.0!)
        Me.Textbox29.StylePriority.UseTextAlignment = False
        Me.Textbox29.Text = "Box 10: Dependent care benefits"
        Me.Textbox29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'DEP_BENF
        '
        Me.DEP_BENF.BorderColor = System.Drawing.Color.Black
        Me.DEP_BENF.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.DEP_BENF.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.DEP_BENF.BorderWidth = 1.0!
        Me.DEP_BENF.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[DEP_BENF]")})
        Me.DEP_BENF.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DEP_BENF.KeepTogether = True
        Me.DEP_BENF.LocationFloat = New DevExpress.Utils.PointFloat(591.78!, 152.0!)
        Me.DEP_BENF.Multiline = True
        Me.DEP_BENF.Name = "DEP_BENF"
        Me.DEP_BENF.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.DEP_BENF.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.DEP_BENF.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.DEP_BENF.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Line5
        '
        Me.Line5.Angle = 90
        Me.Line5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.Line5.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Line5.ForeColor = System.Drawing.Color.Black
        Me.Line5.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.Line5.LocationFloat = New DevExpress.Utils.PointFloat(27.45!, 155.0!)
        Me.Line5.Name = "Line5"
        Me.Line5.Shape = ShapeLine1
        Me.Line5.SizeF = New System.Drawing.SizeF(308.88!, 2.0!)
        Me.Line5.StylePriority.UseBorderDashStyle = False
        Me.Line5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox31
        '
        Me.Textbox31.BorderColor = System.Drawing.Color.Black
        Me.Textbox31.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox31.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox31.BorderWidth = 1.0!
        Me.Textbox31.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox31.KeepTogether = True
        Me.Textbox31.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 170.5!)
        Me.Textbox31.Multiline = True
        Me.Textbox31.Name = "Textbox31"
        Me.Textbox31.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox31.SizeF = New System.Drawing.SizeF(220.0!, 17.0!)
        Me.Textbox31.StylePriority.UseTextAlignment = False
        Me.Textbox31.Text = "Box 11: Nonqualified plans "
        Me.Textbox31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'NON_PLAN
        '
        Me.NON_PLAN.BorderColor = System.Drawing.Color.Black
        Me.NON_PLAN.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.NON_PLAN.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.NON_PLAN.BorderWidth = 1.0!
        Me.NON_PLAN.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[NON_PLAN]")})
        Me.NON_PLAN.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NON_PLAN.KeepTogether = True
        Me.NON_PLAN.LocationFloat = New DevExpress.Utils.PointFloat(591.78!, 170.5!)
        Me.NON_PLAN.Multiline = True
        Me.NON_PLAN.Name = "NON_PLAN"
        Me.NON_PLAN.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.NON_PLAN.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.NON_PLAN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.NON_PLAN.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox43
        '
        Me.Textbox43.BorderColor = System.Drawing.Color.Black
        Me.Textbox43.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox43.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox43.BorderWidth = 1.0!
        Me.Textbox43.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox43.KeepTogether = True
        Me.Textbox43.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 167.89!)
        Me.Textbox43.Multiline = True
        Me.Textbox43.Name = "Textbox43"
        Me.Textbox43.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox43.SizeF = New System.Drawing.SizeF(135.0!, 30.0!)
        Me.Textbox43.StylePriority.UseTextAlignment = False
        Me.Textbox43.Text = "Box 15: File Direct / State & Employer's State ID number "
        Me.Textbox43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox121
        '
        Me.Textbox121.BorderColor = System.Drawing.Color.Black
        Me.Textbox121.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox121.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox121.BorderWidth = 1.0!
        Me.Textbox121.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[StateCode1] + '   ' + [StateId1]")})
        Me.Textbox121.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox121.KeepTogether = True
        Me.Textbox121.LocationFloat = New DevExpress.Utils.PointFloat(193.0!, 167.89!)
        Me.Textbox121.Multiline = True
        Me.Textbox121.Name = "Textbox121"
        Me.Textbox121.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox121.SizeF = New System.Drawing.SizeF(145.0!, 17.0!)
        Me.Textbox121.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'IsStateFiling1
        '
        Me.IsStateFiling1.BorderColor = System.Drawing.Color.Black
        Me.IsStateFiling1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.IsStateFiling1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.IsStateFiling1.BorderWidth = 1.0!
        Me.IsStateFiling1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(IsNullOrEmpty([StateCode1]), '', Iif([IsStateFiling1], 'Yes', 'No'))" & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.IsStateFiling1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.IsStateFiling1.KeepTogether = True
        Me.IsStateFiling1.LocationFloat = New DevExpress.Utils.PointFloat(162.0!, 167.89!)
        Me.IsStateFiling1.Multiline = True
        Me.IsStateFiling1.Name = "IsStateFiling1"
        Me.IsStateFiling1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.IsStateFiling1.SizeF = New System.Drawing.SizeF(28.0!, 17.0!)
        Me.IsStateFiling1.StylePriority.UseTextAlignment = False
        Me.IsStateFiling1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox122
        '
        Me.Textbox122.BorderColor = System.Drawing.Color.Black
        Me.Textbox122.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox122.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox122.BorderWidth = 1.0!
        Me.Textbox122.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[StateCode2] + '   ' + [StateId2]")})
        Me.Textbox122.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox122.KeepTogether = True
        Me.Textbox122.LocationFloat = New DevExpress.Utils.PointFloat(193.0!, 185.39!)
        Me.Textbox122.Multiline = True
        Me.Textbox122.Name = "Textbox122"
        Me.Textbox122.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox122.SizeF = New System.Drawing.SizeF(145.0!, 17.0!)
        Me.Textbox122.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'IsStateFiling2
        '
        Me.IsStateFiling2.BorderColor = System.Drawing.Color.Black
        Me.IsStateFiling2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.IsStateFiling2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.IsStateFiling2.BorderWidth = 1.0!
        Me.IsStateFiling2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(IsNullOrEmpty([StateCode2]), '', Iif([IsStateFiling2], 'Yes', 'No'))" & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.IsStateFiling2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.IsStateFiling2.KeepTogether = True
        Me.IsStateFiling2.LocationFloat = New DevExpress.Utils.PointFloat(162.0!, 185.39!)
        Me.IsStateFiling2.Multiline = True
        Me.IsStateFiling2.Name = "IsStateFiling2"
        Me.IsStateFiling2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.IsStateFiling2.SizeF = New System.Drawing.SizeF(28.0!, 17.0!)
        Me.IsStateFiling2.StylePriority.UseTextAlignment = False
        Me.IsStateFiling2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox32
        '
        Me.Textbox32.BorderColor = System.Drawing.Color.Black
        Me.Textbox32.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox32.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox32.BorderWidth = 1.0!
        Me.Textbox32.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox32.KeepTogether = True
        Me.Textbox32.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 188.5!)
        Me.Textbox32.Multiline = True
        Me.Textbox32.Name = "Textbox32"
        Me.Textbox32.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox32.SizeF = New System.Drawing.SizeF(150.0!, 17.0!)
        Me.Textbox32.StylePriority.UseTextAlignment = False
        Me.Textbox32.Text = "Box 12a  "
        Me.Textbox32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'AmtA
        '
        Me.AmtA.BorderColor = System.Drawing.Color.Black
        Me.AmtA.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.AmtA.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.AmtA.BorderWidth = 1.0!
        Me.AmtA.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AmtA]")})
        Me.AmtA.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.AmtA.KeepTogether = True
        Me.AmtA.LocationFloat = New DevExpress.Utils.PointFloat(612.92!, 188.5!)
        Me.AmtA.Multiline = True
        Me.AmtA.Name = "AmtA"
        Me.AmtA.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.AmtA.SizeF = New System.Drawing.SizeF(98.86!, 17.0!)
        Me.AmtA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.AmtA.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Code12_1
        '
        Me.Code12_1.BorderColor = System.Drawing.Color.Black
        Me.Code12_1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Code12_1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Code12_1.BorderWidth = 1.0!
        Me.Code12_1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CodeA]")})
        Me.Code12_1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Code12_1.KeepTogether = True
        Me.Code12_1.LocationFloat = New DevExpress.Utils.PointFloat(557.66!, 188.5!)
        Me.Code12_1.Multiline = True
        Me.Code12_1.Name = "Code12_1"
        Me.Code12_1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Code12_1.SizeF = New System.Drawing.SizeF(50.0!, 17.0!)
        Me.Code12_1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox36
        '
        Me.Textbox36.BorderColor = System.Drawing.Color.Black
        Me.Textbox36.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox36.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox36.BorderWidth = 1.0!
        Me.Textbox36.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox36.KeepTogether = True
        Me.Textbox36.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 204.0!)
        Me.Textbox36.Multiline = True
        Me.Textbox36.Name = "Textbox36"
        Me.Textbox36.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox36.SizeF = New System.Drawing.SizeF(150.0!, 17.0!)
        Me.Textbox36.StylePriority.UseTextAlignment = False
        Me.Textbox36.Text = "Box 16: State wages, tips, etc.  "
        Me.Textbox36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'STWGS_LN1
        '
        Me.STWGS_LN1.BorderColor = System.Drawing.Color.Black
        Me.STWGS_LN1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.STWGS_LN1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.STWGS_LN1.BorderWidth = 1.0!
        Me.STWGS_LN1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AmtStateWages1]")})
        Me.STWGS_LN1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.STWGS_LN1.KeepTogether = True
        Me.STWGS_LN1.LocationFloat = New DevExpress.Utils.PointFloat(181.94!, 204.0!)
        Me.STWGS_LN1.Multiline = True
        Me.STWGS_LN1.Name = "STWGS_LN1"
        Me.STWGS_LN1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.STWGS_LN1.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.STWGS_LN1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.STWGS_LN1.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox33
        '
        Me.Textbox33.BorderColor = System.Drawing.Color.Black
        Me.Textbox33.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox33.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox33.BorderWidth = 1.0!
        Me.Textbox33.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox33.KeepTogether = True
        Me.Textbox33.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 206.5!)
        Me.Textbox33.Multiline = True
        Me.Textbox33.Name = "Textbox33"
        Me.Textbox33.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox33.SizeF = New System.Drawing.SizeF(150.0!, 17.0!)
        Me.Textbox33.StylePriority.UseTextAlignment = False
        Me.Textbox33.Text = "Box 12b  "
        Me.Textbox33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'AmtB
        '
        Me.AmtB.BorderColor = System.Drawing.Color.Black
        Me.AmtB.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.AmtB.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.AmtB.BorderWidth = 1.0!
        Me.AmtB.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AmtB]")})
        Me.AmtB.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.AmtB.KeepTogether = True
        Me.AmtB.LocationFloat = New DevExpress.Utils.PointFloat(612.92!, 206.5!)
        Me.AmtB.Multiline = True
        Me.AmtB.Name = "AmtB"
        Me.AmtB.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.AmtB.SizeF = New System.Drawing.SizeF(98.86!, 17.0!)
        Me.AmtB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.AmtB.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Code12_2
        '
        Me.Code12_2.BorderColor = System.Drawing.Color.Black
        Me.Code12_2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Code12_2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Code12_2.BorderWidth = 1.0!
        Me.Code12_2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CodeB]")})
        Me.Code12_2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Code12_2.KeepTogether = True
        Me.Code12_2.LocationFloat = New DevExpress.Utils.PointFloat(557.66!, 206.5!)
        Me.Code12_2.Multiline = True
        Me.Code12_2.Name = "Code12_2"
        Me.Code12_2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Code12_2.SizeF = New System.Drawing.SizeF(50.0!, 17.0!)
        Me.Code12_2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'STWGS_LN2
        '
        Me.STWGS_LN2.BorderColor = System.Drawing.Color.Black
        Me.STWGS_LN2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.STWGS_LN2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.STWGS_LN2.BorderWidth = 1.0!
        Me.STWGS_LN2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AmtStateWages2]")})
        Me.STWGS_LN2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.STWGS_LN2.KeepTogether = True
        Me.STWGS_LN2.LocationFloat = New DevExpress.Utils.PointFloat(181.94!, 222.0!)
        Me.STWGS_LN2.Multiline = True
        Me.STWGS_LN2.Name = "STWGS_LN2"
        Me.STWGS_LN2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.STWGS_LN2.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.STWGS_LN2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.STWGS_LN2.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox34
        '
        Me.Textbox34.BorderColor = System.Drawing.Color.Black
        Me.Textbox34.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox34.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox34.BorderWidth = 1.0!
        Me.Textbox34.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox34.KeepTogether = True
        Me.Textbox34.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 224.0!)
        Me.Textbox34.Multiline = True
        Me.Textbox34.Name = "Textbox34"
        Me.Textbox34.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox34.SizeF = New System.Drawing.SizeF(150.0!, 17.0!)
        Me.Textbox34.StylePriority.UseTextAlignment = False
        Me.Textbox34.Text = "Box 12c  "
        Me.Textbox34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'AmtC
        '
        Me.AmtC.BorderColor = System.Drawing.Color.Black
        Me.AmtC.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.AmtC.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.AmtC.BorderWidth = 1.0!
        Me.AmtC.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AmtC]")})
        Me.AmtC.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.AmtC.KeepTogether = True
        Me.AmtC.LocationFloat = New DevExpress.Utils.PointFloat(612.92!, 224.0!)
        Me.AmtC.Multiline = True
        Me.AmtC.Name = "AmtC"
        Me.AmtC.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.AmtC.SizeF = New System.Drawing.SizeF(98.86!, 17.0!)
        Me.AmtC.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.AmtC.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Code12_3
        '
        Me.Code12_3.BorderColor = System.Drawing.Color.Black
        Me.Code12_3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Code12_3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Code12_3.BorderWidth = 1.0!
        Me.Code12_3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CodeC]")})
        Me.Code12_3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Code12_3.KeepTogether = True
        Me.Code12_3.LocationFloat = New DevExpress.Utils.PointFloat(557.66!, 224.0!)
        Me.Code12_3.Multiline = True
        Me.Code12_3.Name = "Code12_3"
        Me.Code12_3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Code12_3.SizeF = New System.Drawing.SizeF(50.0!, 17.0!)
        Me.Code12_3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox35
        '
        Me.Textbox35.BorderColor = System.Drawing.Color.Black
        Me.Textbox35.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox35.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox35.BorderWidth = 1.0!
        Me.Textbox35.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox35.KeepTogether = True
        Me.Textbox35.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 242.0!)
        Me.Textbox35.Multiline = True
        Me.Textbox35.Name = "Textbox35"
        Me.Textbox35.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox35.SizeF = New System.Drawing.SizeF(150.0!, 17.0!)
        Me.Textbox35.StylePriority.UseTextAlignment = False
        Me.Textbox35.Text = "Box 12d  "
        Me.Textbox35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'AmtD
        '
        Me.AmtD.BorderColor = System.Drawing.Color.Black
        Me.AmtD.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.AmtD.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.AmtD.BorderWidth = 1.0!
        Me.AmtD.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AmtD]")})
        Me.AmtD.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.AmtD.KeepTogether = True
        Me.AmtD.LocationFloat = New DevExpress.Utils.PointFloat(612.92!, 242.0!)
        Me.AmtD.Multiline = True
        Me.AmtD.Name = "AmtD"
        Me.AmtD.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.AmtD.SizeF = New System.Drawing.SizeF(98.86!, 17.0!)
        Me.AmtD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.AmtD.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Code12_4
        '
        Me.Code12_4.BorderColor = System.Drawing.Color.Black
        Me.Code12_4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Code12_4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Code12_4.BorderWidth = 1.0!
        Me.Code12_4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CodeD]")})
        Me.Code12_4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Code12_4.KeepTogether = True
        Me.Code12_4.LocationFloat = New DevExpress.Utils.PointFloat(557.66!, 242.0!)
        Me.Code12_4.Multiline = True
        Me.Code12_4.Name = "Code12_4"
        Me.Code12_4.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Code12_4.SizeF = New System.Drawing.SizeF(50.0!, 17.0!)
        Me.Code12_4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox37
        '
        Me.Textbox37.BorderColor = System.Drawing.Color.Black
        Me.Textbox37.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox37.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox37.BorderWidth = 1.0!
        Me.Textbox37.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox37.KeepTogether = True
        Me.Textbox37.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 241.0!)
        Me.Textbox37.Multiline = True
        Me.Textbox37.Name = "Textbox37"
        Me.Textbox37.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox37.SizeF = New System.Drawing.SizeF(150.0!, 17.0!)
        Me.Textbox37.StylePriority.UseTextAlignment = False
        Me.Textbox37.Text = "Box 17: State income tax  "
        Me.Textbox37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'STTX_LN1
        '
        Me.STTX_LN1.BorderColor = System.Drawing.Color.Black
        Me.STTX_LN1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.STTX_LN1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.STTX_LN1.BorderWidth = 1.0!
        Me.STTX_LN1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AmtStateIncome1]")})
        Me.STTX_LN1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.STTX_LN1.KeepTogether = True
        Me.STTX_LN1.LocationFloat = New DevExpress.Utils.PointFloat(181.94!, 241.0!)
        Me.STTX_LN1.Multiline = True
        Me.STTX_LN1.Name = "STTX_LN1"
        Me.STTX_LN1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.STTX_LN1.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.STTX_LN1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.STTX_LN1.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'STTX_LN2
        '
        Me.STTX_LN2.BorderColor = System.Drawing.Color.Black
        Me.STTX_LN2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.STTX_LN2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.STTX_LN2.BorderWidth = 1.0!
        Me.STTX_LN2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AmtStateIncome2]")})
        Me.STTX_LN2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.STTX_LN2.KeepTogether = True
        Me.STTX_LN2.LocationFloat = New DevExpress.Utils.PointFloat(181.94!, 259.0!)
        Me.STTX_LN2.Multiline = True
        Me.STTX_LN2.Name = "STTX_LN2"
        Me.STTX_LN2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.STTX_LN2.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.STTX_LN2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.STTX_LN2.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox18
        '
        Me.Textbox18.BorderColor = System.Drawing.Color.Black
        Me.Textbox18.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox18.BorderWidth = 1.0!
        Me.Textbox18.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox18.ForeColor = System.Drawing.Color.Black
        Me.Textbox18.KeepTogether = True
        Me.Textbox18.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 259.5!)
        Me.Textbox18.Multiline = True
        Me.Textbox18.Name = "Textbox18"
        Me.Textbox18.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox18.SizeF = New System.Drawing.SizeF(150.0!, 17.0!)
        Me.Textbox18.StylePriority.UseTextAlignment = False
        Me.Textbox18.Text = "Statutory employee"
        Me.Textbox18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox155
        '
        Me.Textbox155.BorderColor = System.Drawing.Color.Black
        Me.Textbox155.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox155.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox155.BorderWidth = 1.0!
        Me.Textbox155.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([IsStatutoryEmployee], 'True', 'False')")})
        Me.Textbox155.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox155.KeepTogether = True
        Me.Textbox155.LocationFloat = New DevExpress.Utils.PointFloat(661.5!, 259.5!)
        Me.Textbox155.Multiline = True
        Me.Textbox155.Name = "Textbox155"
        Me.Textbox155.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox155.SizeF = New System.Drawing.SizeF(50.0!, 17.0!)
        Me.Textbox155.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox156
        '
        Me.Textbox156.BorderColor = System.Drawing.Color.Black
        Me.Textbox156.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox156.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox156.BorderWidth = 1.0!
        Me.Textbox156.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([IsRetirementPlan], 'True', 'False')")})
        Me.Textbox156.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox156.KeepTogether = True
        Me.Textbox156.LocationFloat = New DevExpress.Utils.PointFloat(661.5!, 277.0!)
        Me.Textbox156.Multiline = True
        Me.Textbox156.Name = "Textbox156"
        Me.Textbox156.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox156.SizeF = New System.Drawing.SizeF(50.0!, 17.0!)
        Me.Textbox156.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox17
        '
        Me.Textbox17.BorderColor = System.Drawing.Color.Black
        Me.Textbox17.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox17.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox17.BorderWidth = 1.0!
        Me.Textbox17.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox17.ForeColor = System.Drawing.Color.Black
        Me.Textbox17.KeepTogether = True
        Me.Textbox17.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 277.0!)
        Me.Textbox17.Multiline = True
        Me.Textbox17.Name = "Textbox17"
        Me.Textbox17.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox17.SizeF = New System.Drawing.SizeF(150.0!, 17.0!)
        Me.Textbox17.StylePriority.UseTextAlignment = False
        Me.Textbox17.Text = "Retirement plan"
        Me.Textbox17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox38
        '
        Me.Textbox38.BorderColor = System.Drawing.Color.Black
        Me.Textbox38.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox38.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox38.BorderWidth = 1.0!
        Me.Textbox38.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox38.KeepTogether = True
        Me.Textbox38.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 277.39!)
        Me.Textbox38.Multiline = True
        Me.Textbox38.Name = "Textbox38"
        Me.Textbox38.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox38.SizeF = New System.Drawing.SizeF(150.0!, 17.0!)
        Me.Textbox38.StylePriority.UseTextAlignment = False
        Me.Textbox38.Text = "Box 18: Local wages, tips, etc.    "
        Me.Textbox38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'LOCWG_LN1
        '
        Me.LOCWG_LN1.BorderColor = System.Drawing.Color.Black
        Me.LOCWG_LN1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.LOCWG_LN1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.LOCWG_LN1.BorderWidth = 1.0!
        Me.LOCWG_LN1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AmtLocalWages1]")})
        Me.LOCWG_LN1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LOCWG_LN1.KeepTogether = True
        Me.LOCWG_LN1.LocationFloat = New DevExpress.Utils.PointFloat(181.94!, 277.39!)
        Me.LOCWG_LN1.Multiline = True
        Me.LOCWG_LN1.Name = "LOCWG_LN1"
        Me.LOCWG_LN1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.LOCWG_LN1.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.LOCWG_LN1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.LOCWG_LN1.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox19
        '
        Me.Textbox19.BorderColor = System.Drawing.Color.Black
        Me.Textbox19.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox19.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox19.BorderWidth = 1.0!
        Me.Textbox19.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox19.ForeColor = System.Drawing.Color.Black
        Me.Textbox19.KeepTogether = True
        Me.Textbox19.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 295.0!)
        Me.Textbox19.Multiline = True
        Me.Textbox19.Name = "Textbox19"
        Me.Textbox19.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox19.SizeF = New System.Drawing.SizeF(150.0!, 17.0!)
        Me.Textbox19.StylePriority.UseTextAlignment = False
        Me.Textbox19.Text = "Third-party sick pay"
        Me.Textbox19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox157
        '
        Me.Textbox157.BorderColor = System.Drawing.Color.Black
        Me.Textbox157.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox157.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox157.BorderWidth = 1.0!
        Me.Textbox157.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([IsThirdPartySickPay], 'True', 'False')")})
        Me.Textbox157.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox157.KeepTogether = True
        Me.Textbox157.LocationFloat = New DevExpress.Utils.PointFloat(661.5!, 295.0!)
        Me.Textbox157.Multiline = True
        Me.Textbox157.Name = "Textbox157"
        Me.Textbox157.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox157.SizeF = New System.Drawing.SizeF(50.0!, 17.0!)
        Me.Textbox157.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'LOCWG_LN2
        '
        Me.LOCWG_LN2.BorderColor = System.Drawing.Color.Black
        Me.LOCWG_LN2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.LOCWG_LN2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.LOCWG_LN2.BorderWidth = 1.0!
        Me.LOCWG_LN2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AmtLocalWages2]")})
        Me.LOCWG_LN2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LOCWG_LN2.KeepTogether = True
        Me.LOCWG_LN2.LocationFloat = New DevExpress.Utils.PointFloat(181.94!, 295.0!)
        Me.LOCWG_LN2.Multiline = True
        Me.LOCWG_LN2.Name = "LOCWG_LN2"
        Me.LOCWG_LN2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.LOCWG_LN2.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.LOCWG_LN2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.LOCWG_LN2.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox39
        '
        Me.Textbox39.BorderColor = System.Drawing.Color.Black
        Me.Textbox39.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox39.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox39.BorderWidth = 1.0!
        Me.Textbox39.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox39.KeepTogether = True
        Me.Textbox39.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 313.5!)
        Me.Textbox39.Multiline = True
        Me.Textbox39.Name = "Textbox39"
        Me.Textbox39.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox39.SizeF = New System.Drawing.SizeF(150.0!, 17.0!)
        Me.Textbox39.StylePriority.UseTextAlignment = False
        Me.Textbox39.Text = "Box 19: Local income tax      "
        Me.Textbox39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'LOCTX_LN2
        '
        Me.LOCTX_LN2.BorderColor = System.Drawing.Color.Black
        Me.LOCTX_LN2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.LOCTX_LN2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.LOCTX_LN2.BorderWidth = 1.0!
        Me.LOCTX_LN2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AmtLocalIncome1]")})
        Me.LOCTX_LN2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LOCTX_LN2.KeepTogether = True
        Me.LOCTX_LN2.LocationFloat = New DevExpress.Utils.PointFloat(181.94!, 313.5!)
        Me.LOCTX_LN2.Multiline = True
        Me.LOCTX_LN2.Name = "LOCTX_LN2"
        Me.LOCTX_LN2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.LOCTX_LN2.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.LOCTX_LN2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.LOCTX_LN2.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox40
        '
        Me.Textbox40.BorderColor = System.Drawing.Color.Black
        Me.Textbox40.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox40.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox40.BorderWidth = 1.0!
        Me.Textbox40.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox40.KeepTogether = True
        Me.Textbox40.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 314.0!)
        Me.Textbox40.Multiline = True
        Me.Textbox40.Name = "Textbox40"
        Me.Textbox40.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox40.SizeF = New System.Drawing.SizeF(55.0!, 17.0!)
        Me.Textbox40.StylePriority.UseTextAlignment = False
        Me.Textbox40.Text = "Box 14a:  "
        Me.Textbox40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Other1
        '
        Me.Other1.BorderColor = System.Drawing.Color.Black
        Me.Other1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Other1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Other1.BorderWidth = 1.0!
        Me.Other1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[OtherAmtLine1]")})
        Me.Other1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Other1.KeepTogether = True
        Me.Other1.LocationFloat = New DevExpress.Utils.PointFloat(613.54!, 314.0!)
        Me.Other1.Multiline = True
        Me.Other1.Name = "Other1"
        Me.Other1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Other1.SizeF = New System.Drawing.SizeF(99.21!, 17.0!)
        Me.Other1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Other1.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'OtherLine1
        '
        Me.OtherLine1.BorderColor = System.Drawing.Color.Black
        Me.OtherLine1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.OtherLine1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.OtherLine1.BorderWidth = 1.0!
        Me.OtherLine1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[OtherLine1]")})
        Me.OtherLine1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.OtherLine1.KeepTogether = True
        Me.OtherLine1.LocationFloat = New DevExpress.Utils.PointFloat(507.66!, 314.0!)
        Me.OtherLine1.Multiline = True
        Me.OtherLine1.Name = "OtherLine1"
        Me.OtherLine1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.OtherLine1.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.OtherLine1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'LOCTX_LN1
        '
        Me.LOCTX_LN1.BorderColor = System.Drawing.Color.Black
        Me.LOCTX_LN1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.LOCTX_LN1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.LOCTX_LN1.BorderWidth = 1.0!
        Me.LOCTX_LN1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AmtLocalIncome2]")})
        Me.LOCTX_LN1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LOCTX_LN1.KeepTogether = True
        Me.LOCTX_LN1.LocationFloat = New DevExpress.Utils.PointFloat(181.94!, 331.5!)
        Me.LOCTX_LN1.Multiline = True
        Me.LOCTX_LN1.Name = "LOCTX_LN1"
        Me.LOCTX_LN1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.LOCTX_LN1.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.LOCTX_LN1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.LOCTX_LN1.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox41
        '
        Me.Textbox41.BorderColor = System.Drawing.Color.Black
        Me.Textbox41.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox41.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox41.BorderWidth = 1.0!
        Me.Textbox41.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox41.KeepTogether = True
        Me.Textbox41.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 332.0!)
        Me.Textbox41.Multiline = True
        Me.Textbox41.Name = "Textbox41"
        Me.Textbox41.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox41.SizeF = New System.Drawing.SizeF(55.0!, 17.0!)
        Me.Textbox41.StylePriority.UseTextAlignment = False
        Me.Textbox41.Text = "Box 14b: "
        Me.Textbox41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Other2
        '
        Me.Other2.BorderColor = System.Drawing.Color.Black
        Me.Other2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Other2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Other2.BorderWidth = 1.0!
        Me.Other2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[OtherAmtLine2]")})
        Me.Other2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Other2.KeepTogether = True
        Me.Other2.LocationFloat = New DevExpress.Utils.PointFloat(613.54!, 332.0!)
        Me.Other2.Multiline = True
        Me.Other2.Name = "Other2"
        Me.Other2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Other2.SizeF = New System.Drawing.SizeF(99.21!, 17.0!)
        Me.Other2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Other2.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'OtherLine2
        '
        Me.OtherLine2.BorderColor = System.Drawing.Color.Black
        Me.OtherLine2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.OtherLine2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.OtherLine2.BorderWidth = 1.0!
        Me.OtherLine2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[OtherLine2]")})
        Me.OtherLine2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.OtherLine2.KeepTogether = True
        Me.OtherLine2.LocationFloat = New DevExpress.Utils.PointFloat(507.66!, 332.0!)
        Me.OtherLine2.Multiline = True
        Me.OtherLine2.Name = "OtherLine2"
        Me.OtherLine2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.OtherLine2.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.OtherLine2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox42
        '
        Me.Textbox42.BorderColor = System.Drawing.Color.Black
        Me.Textbox42.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox42.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox42.BorderWidth = 1.0!
        Me.Textbox42.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox42.KeepTogether = True
        Me.Textbox42.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 350.0!)
        Me.Textbox42.Multiline = True
        Me.Textbox42.Name = "Textbox42"
        Me.Textbox42.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox42.SizeF = New System.Drawing.SizeF(55.0!, 17.0!)
        Me.Textbox42.StylePriority.UseTextAlignment = False
        Me.Textbox42.Text = "Box 14c: "
        Me.Textbox42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Other3
        '
        Me.Other3.BorderColor = System.Drawing.Color.Black
        Me.Other3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Other3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Other3.BorderWidth = 1.0!
        Me.Other3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[OtherAmtLine3]")})
        Me.Other3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Other3.KeepTogether = True
        Me.Other3.LocationFloat = New DevExpress.Utils.PointFloat(613.54!, 350.0!)
        Me.Other3.Multiline = True
        Me.Other3.Name = "Other3"
        Me.Other3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Other3.SizeF = New System.Drawing.SizeF(99.21!, 17.0!)
        Me.Other3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Other3.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'OtherLine3
        '
        Me.OtherLine3.BorderColor = System.Drawing.Color.Black
        Me.OtherLine3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.OtherLine3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.OtherLine3.BorderWidth = 1.0!
        Me.OtherLine3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[OtherLine3]")})
        Me.OtherLine3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.OtherLine3.KeepTogether = True
        Me.OtherLine3.LocationFloat = New DevExpress.Utils.PointFloat(507.66!, 350.0!)
        Me.OtherLine3.Multiline = True
        Me.OtherLine3.Name = "OtherLine3"
        Me.OtherLine3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.OtherLine3.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.OtherLine3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox44
        '
        Me.Textbox44.BorderColor = System.Drawing.Color.Black
        Me.Textbox44.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox44.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox44.BorderWidth = 1.0!
        Me.Textbox44.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox44.KeepTogether = True
        Me.Textbox44.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 350.0!)
        Me.Textbox44.Multiline = True
        Me.Textbox44.Name = "Textbox44"
        Me.Textbox44.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox44.SizeF = New System.Drawing.SizeF(150.0!, 17.0!)
        Me.Textbox44.StylePriority.UseTextAlignment = False
        Me.Textbox44.Text = "Box 20: Locality name     "
        Me.Textbox44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'LOCTX_LN3
        '
        Me.LOCTX_LN3.BorderColor = System.Drawing.Color.Black
        Me.LOCTX_LN3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.LOCTX_LN3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.LOCTX_LN3.BorderWidth = 1.0!
        Me.LOCTX_LN3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[LocalityName1]")})
        Me.LOCTX_LN3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LOCTX_LN3.KeepTogether = True
        Me.LOCTX_LN3.LocationFloat = New DevExpress.Utils.PointFloat(181.94!, 350.0!)
        Me.LOCTX_LN3.Multiline = True
        Me.LOCTX_LN3.Name = "LOCTX_LN3"
        Me.LOCTX_LN3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.LOCTX_LN3.SizeF = New System.Drawing.SizeF(120.0!, 18.0!)
        Me.LOCTX_LN3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.LOCTX_LN3.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'LOCTX_LN4
        '
        Me.LOCTX_LN4.BorderColor = System.Drawing.Color.Black
        Me.LOCTX_LN4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.LOCTX_LN4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.LOCTX_LN4.BorderWidth = 1.0!
        Me.LOCTX_LN4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[LocalityName2]")})
        Me.LOCTX_LN4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.LOCTX_LN4.KeepTogether = True
        Me.LOCTX_LN4.LocationFloat = New DevExpress.Utils.PointFloat(181.94!, 369.0!)
        Me.LOCTX_LN4.Multiline = True
        Me.LOCTX_LN4.Name = "LOCTX_LN4"
        Me.LOCTX_LN4.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.LOCTX_LN4.SizeF = New System.Drawing.SizeF(120.0!, 18.0!)
        Me.LOCTX_LN4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.LOCTX_LN4.TextFormatString = "{0:#,0.00;(#,0.00)}"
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
        Me.PERSID.LocationFloat = New DevExpress.Utils.PointFloat(509.19!, 371.72!)
        Me.PERSID.Multiline = True
        Me.PERSID.Name = "PERSID"
        Me.PERSID.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.PERSID.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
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
        Me.ID_CLIENT.LocationFloat = New DevExpress.Utils.PointFloat(610.57!, 371.72!)
        Me.ID_CLIENT.Multiline = True
        Me.ID_CLIENT.Name = "ID_CLIENT"
        Me.ID_CLIENT.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.ID_CLIENT.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.ID_CLIENT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.ID_CLIENT.Visible = False
        '
        'Line3
        '
        Me.Line3.Angle = 90
        Me.Line3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.Line3.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Line3.ForeColor = System.Drawing.Color.Black
        Me.Line3.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.Line3.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 405.0!)
        Me.Line3.Name = "Line3"
        Me.Line3.Shape = ShapeLine2
        Me.Line3.SizeF = New System.Drawing.SizeF(692.0!, 2.0!)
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
        Table1.Name = "viewFormW2PerRecipientPerFiler"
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
        ColumnExpression12.ColumnName = "CompKindOfPayer"
        ColumnExpression12.Table = Table1
        Column12.Expression = ColumnExpression12
        ColumnExpression13.ColumnName = "CompKindOfEmployer"
        ColumnExpression13.Table = Table1
        Column13.Expression = ColumnExpression13
        ColumnExpression14.ColumnName = "R_SSN"
        ColumnExpression14.Table = Table1
        Column14.Expression = ColumnExpression14
        ColumnExpression15.ColumnName = "R_FNAME"
        ColumnExpression15.Table = Table1
        Column15.Expression = ColumnExpression15
        ColumnExpression16.ColumnName = "R_LNAME"
        ColumnExpression16.Table = Table1
        Column16.Expression = ColumnExpression16
        ColumnExpression17.ColumnName = "R_MNAME"
        ColumnExpression17.Table = Table1
        Column17.Expression = ColumnExpression17
        ColumnExpression18.ColumnName = "R_SUFFIX"
        ColumnExpression18.Table = Table1
        Column18.Expression = ColumnExpression18
        ColumnExpression19.ColumnName = "PERSID"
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
        ColumnExpression25.ColumnName = "FINISHED"
        ColumnExpression25.Table = Table1
        Column25.Expression = ColumnExpression25
        ColumnExpression26.ColumnName = "ID_CLIENT"
        ColumnExpression26.Table = Table1
        Column26.Expression = ColumnExpression26
        ColumnExpression27.ColumnName = "ACCT_NO"
        ColumnExpression27.Table = Table1
        Column27.Expression = ColumnExpression27
        ColumnExpression28.ColumnName = "Wages"
        ColumnExpression28.Table = Table1
        Column28.Expression = ColumnExpression28
        ColumnExpression29.ColumnName = "FEDTX_WH"
        ColumnExpression29.Table = Table1
        Column29.Expression = ColumnExpression29
        ColumnExpression30.ColumnName = "SS_WAGES"
        ColumnExpression30.Table = Table1
        Column30.Expression = ColumnExpression30
        ColumnExpression31.ColumnName = "SSTX_WH"
        ColumnExpression31.Table = Table1
        Column31.Expression = ColumnExpression31
        ColumnExpression32.ColumnName = "MED_WAGES"
        ColumnExpression32.Table = Table1
        Column32.Expression = ColumnExpression32
        ColumnExpression33.ColumnName = "MEDTX_WH"
        ColumnExpression33.Table = Table1
        Column33.Expression = ColumnExpression33
        ColumnExpression34.ColumnName = "SS_TIPS"
        ColumnExpression34.Table = Table1
        Column34.Expression = ColumnExpression34
        ColumnExpression35.ColumnName = "ALLOC_TIPS"
        ColumnExpression35.Table = Table1
        Column35.Expression = ColumnExpression35
        ColumnExpression36.ColumnName = "DEP_BENF"
        ColumnExpression36.Table = Table1
        Column36.Expression = ColumnExpression36
        ColumnExpression37.ColumnName = "NON_PLAN"
        ColumnExpression37.Table = Table1
        Column37.Expression = ColumnExpression37
        ColumnExpression38.ColumnName = "VerificationCode"
        ColumnExpression38.Table = Table1
        Column38.Expression = ColumnExpression38
        ColumnExpression39.ColumnName = "CodeA"
        ColumnExpression39.Table = Table1
        Column39.Expression = ColumnExpression39
        ColumnExpression40.ColumnName = "CodeB"
        ColumnExpression40.Table = Table1
        Column40.Expression = ColumnExpression40
        ColumnExpression41.ColumnName = "CodeC"
        ColumnExpression41.Table = Table1
        Column41.Expression = ColumnExpression41
        ColumnExpression42.ColumnName = "CodeD"
        ColumnExpression42.Table = Table1
        Column42.Expression = ColumnExpression42
        ColumnExpression43.ColumnName = "AmtA"
        ColumnExpression43.Table = Table1
        Column43.Expression = ColumnExpression43
        ColumnExpression44.ColumnName = "AmtB"
        ColumnExpression44.Table = Table1
        Column44.Expression = ColumnExpression44
        ColumnExpression45.ColumnName = "AmtC"
        ColumnExpression45.Table = Table1
        Column45.Expression = ColumnExpression45
        ColumnExpression46.ColumnName = "AmtD"
        ColumnExpression46.Table = Table1
        Column46.Expression = ColumnExpression46
        ColumnExpression47.ColumnName = "CodeAyear"
        ColumnExpression47.Table = Table1
        Column47.Expression = ColumnExpression47
        ColumnExpression48.ColumnName = "CodeBYear"
        ColumnExpression48.Table = Table1
        Column48.Expression = ColumnExpression48
        ColumnExpression49.ColumnName = "CodeCYear"
        ColumnExpression49.Table = Table1
        Column49.Expression = ColumnExpression49
        ColumnExpression50.ColumnName = "CodeDYear"
        ColumnExpression50.Table = Table1
        Column50.Expression = ColumnExpression50
        ColumnExpression51.ColumnName = "IsStatutoryEmployee"
        ColumnExpression51.Table = Table1
        Column51.Expression = ColumnExpression51
        ColumnExpression52.ColumnName = "IsRetirementPlan"
        ColumnExpression52.Table = Table1
        Column52.Expression = ColumnExpression52
        ColumnExpression53.ColumnName = "IsThirdPartySickPay"
        ColumnExpression53.Table = Table1
        Column53.Expression = ColumnExpression53
        ColumnExpression54.ColumnName = "OtherLine1"
        ColumnExpression54.Table = Table1
        Column54.Expression = ColumnExpression54
        ColumnExpression55.ColumnName = "OtherAmtLine1"
        ColumnExpression55.Table = Table1
        Column55.Expression = ColumnExpression55
        ColumnExpression56.ColumnName = "OtherLine2"
        ColumnExpression56.Table = Table1
        Column56.Expression = ColumnExpression56
        ColumnExpression57.ColumnName = "OtherAmtLine2"
        ColumnExpression57.Table = Table1
        Column57.Expression = ColumnExpression57
        ColumnExpression58.ColumnName = "OtherLine3"
        ColumnExpression58.Table = Table1
        Column58.Expression = ColumnExpression58
        ColumnExpression59.ColumnName = "OtherAmtLine3"
        ColumnExpression59.Table = Table1
        Column59.Expression = ColumnExpression59
        ColumnExpression60.ColumnName = "StateCode1"
        ColumnExpression60.Table = Table1
        Column60.Expression = ColumnExpression60
        ColumnExpression61.ColumnName = "StateCode2"
        ColumnExpression61.Table = Table1
        Column61.Expression = ColumnExpression61
        ColumnExpression62.ColumnName = "StateId1"
        ColumnExpression62.Table = Table1
        Column62.Expression = ColumnExpression62
        ColumnExpression63.ColumnName = "StateId2"
        ColumnExpression63.Table = Table1
        Column63.Expression = ColumnExpression63
        ColumnExpression64.ColumnName = "AmtStateWages1"
        ColumnExpression64.Table = Table1
        Column64.Expression = ColumnExpression64
        ColumnExpression65.ColumnName = "AmtStateWages2"
        ColumnExpression65.Table = Table1
        Column65.Expression = ColumnExpression65
        ColumnExpression66.ColumnName = "AmtStateIncome1"
        ColumnExpression66.Table = Table1
        Column66.Expression = ColumnExpression66
        ColumnExpression67.ColumnName = "AmtStateIncome2"
        ColumnExpression67.Table = Table1
        Column67.Expression = ColumnExpression67
        ColumnExpression68.ColumnName = "AmtLocalWages1"
        ColumnExpression68.Table = Table1
        Column68.Expression = ColumnExpression68
        ColumnExpression69.ColumnName = "AmtLocalWages2"
        ColumnExpression69.Table = Table1
        Column69.Expression = ColumnExpression69
        ColumnExpression70.ColumnName = "AmtLocalIncome1"
        ColumnExpression70.Table = Table1
        Column70.Expression = ColumnExpression70
        ColumnExpression71.ColumnName = "AmtLocalIncome2"
        ColumnExpression71.Table = Table1
        Column71.Expression = ColumnExpression71
        ColumnExpression72.ColumnName = "LocalityName1"
        ColumnExpression72.Table = Table1
        Column72.Expression = ColumnExpression72
        ColumnExpression73.ColumnName = "LocalityName2"
        ColumnExpression73.Table = Table1
        Column73.Expression = ColumnExpression73
        ColumnExpression74.ColumnName = "IsVoid"
        ColumnExpression74.Table = Table1
        Column74.Expression = ColumnExpression74
        ColumnExpression75.ColumnName = "IsCalviTro"
        ColumnExpression75.Table = Table1
        Column75.Expression = ColumnExpression75
        ColumnExpression76.ColumnName = "Id"
        ColumnExpression76.Table = Table1
        Column76.Expression = ColumnExpression76
        ColumnExpression77.ColumnName = "IsStateFiling1"
        ColumnExpression77.Table = Table1
        Column77.Expression = ColumnExpression77
        ColumnExpression78.ColumnName = "IsStateFiling2"
        ColumnExpression78.Table = Table1
        Column78.Expression = ColumnExpression78
        ColumnExpression79.ColumnName = "Email"
        ColumnExpression79.Table = Table1
        Column79.Expression = ColumnExpression79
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
        SelectQuery1.Columns.Add(Column66)
        SelectQuery1.Columns.Add(Column67)
        SelectQuery1.Columns.Add(Column68)
        SelectQuery1.Columns.Add(Column69)
        SelectQuery1.Columns.Add(Column70)
        SelectQuery1.Columns.Add(Column71)
        SelectQuery1.Columns.Add(Column72)
        SelectQuery1.Columns.Add(Column73)
        SelectQuery1.Columns.Add(Column74)
        SelectQuery1.Columns.Add(Column75)
        SelectQuery1.Columns.Add(Column76)
        SelectQuery1.Columns.Add(Column77)
        SelectQuery1.Columns.Add(Column78)
        SelectQuery1.Columns.Add(Column79)
        SelectQuery1.Name = "viewFormW2PerRecipientPerFiler"
        SelectQuery1.Tables.Add(Table1)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'GroupHeaderBand1
        '
        Me.GroupHeaderBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Line1, Me.XrLabel2, Me.FEDERALID, Me.P_NAME, Me.TxtTitle2})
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
        Me.Line1.Shape = ShapeLine3
        Me.Line1.SizeF = New System.Drawing.SizeF(690.0!, 2.0!)
        Me.Line1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.BorderColor = System.Drawing.Color.Black
        Me.XrLabel2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.BorderWidth = 1.0!
        Me.XrLabel2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(sumCount([R_SSN][].Count()) > 1, 'Record Counts:  ' + sumCount([R_SSN][].Count())" & _
            ", 'Record Count:  ' + sumCount([R_SSN][].Count()))")})
        Me.XrLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.KeepTogether = True
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(572.0!, 30.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(143.0!, 16.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.[Group]
        Me.XrLabel2.Summary = XrSummary1
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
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
        Me.FEDERALID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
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
        Me.P_NAME.LocationFloat = New DevExpress.Utils.PointFloat(160.0!, 5.0!)
        Me.P_NAME.Multiline = True
        Me.P_NAME.Name = "P_NAME"
        Me.P_NAME.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.P_NAME.SizeF = New System.Drawing.SizeF(400.0!, 24.0!)
        Me.P_NAME.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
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
        Me.TxtTitle2.SizeF = New System.Drawing.SizeF(60.0!, 44.0!)
        Me.TxtTitle2.Text = "W-2 2024"
        Me.TxtTitle2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Line2, Me.txtDate, Me.TxtTitle})
        Me.PageHeader.HeightF = 45.0!
        Me.PageHeader.Name = "PageHeader"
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
        Me.Line2.Shape = shapeLine4
        Me.Line2.SizeF = New System.Drawing.SizeF(723.12!, 3.999989!)
        Me.Line2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1})
        Me.PageFooter.HeightF = 45.0!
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
        'rpt_infow2
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GroupHeaderBand1, Me.GroupFooterBand1, Me.PageHeader, Me.PageFooter})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1})
        Me.Margins = New System.Drawing.Printing.Margins(50, 49, 37, 37)
        Me.Version = "21.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
