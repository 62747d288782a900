<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpt_info1098
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Report overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
        Me.components = New System.ComponentModel.Container()
        Dim ShapeLine1 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_info1098))
        Dim XrGroupSortingSummary1 As DevExpress.XtraReports.UI.XRGroupSortingSummary = New DevExpress.XtraReports.UI.XRGroupSortingSummary()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim ShapeLine2 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim SelectQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column4 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression24 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column5 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression27 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column6 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression29 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column7 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression30 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column8 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression31 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column9 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression32 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column10 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression33 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column11 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression34 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column12 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression35 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column13 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression5 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column14 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression36 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column15 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression37 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column16 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression38 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column17 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression39 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column18 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression40 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column19 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression41 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column20 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression42 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column21 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression43 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column22 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression44 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column23 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression45 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column24 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression46 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column25 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression47 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column26 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression48 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column27 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression49 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column28 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression50 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column29 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression51 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column30 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression52 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column31 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression53 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column32 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression54 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column33 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression55 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column34 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression56 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column35 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression57 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column36 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression58 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column37 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression59 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column38 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression60 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column39 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression61 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column40 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression62 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column41 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression63 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column42 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression64 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column43 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression65 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column44 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression66 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column45 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression67 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column46 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression68 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column47 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression69 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column48 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression70 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column49 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression71 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column50 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression72 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column51 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression73 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim XrShape2 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.Line3 = New DevExpress.XtraReports.UI.XRShape()
        Me.Textbox20 = New DevExpress.XtraReports.UI.XRRichText()
        Me.RENTS = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.R_SSN = New DevExpress.XtraReports.UI.XRLabel()
        Me.ACCT_NO = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ROYALTY = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.OrigDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.FEDTX_WH = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox151 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.FISH_BOAT = New DevExpress.XtraReports.UI.XRLabel()
        Me.R_NAME2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MED_PMTS = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox166 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox153 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox154 = New DevExpress.XtraReports.UI.XRLabel()
        Me.DESC1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.DESC2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PERSID = New DevExpress.XtraReports.UI.XRLabel()
        Me.ID_CLIENT = New DevExpress.XtraReports.UI.XRLabel()
        Me.DESC3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.DESC4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Box9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox155 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Income409A = New DevExpress.XtraReports.UI.XRLabel()
        Me.Other2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.AcquisitionDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.Rectangle1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrShape1 = New DevExpress.XtraReports.UI.XRShape()
        Me.TxtTitle2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.P_NAME = New DevExpress.XtraReports.UI.XRLabel()
        Me.FEDERALID = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.Line2 = New DevExpress.XtraReports.UI.XRShape()
        Me.txtDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.TxtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        CType(Me.Textbox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Expanded = False
        Me.Detail.HeightF = 405.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 50.0!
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
        'DetailReport
        '
        Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1, Me.GroupHeader1, Me.GroupFooter1})
        Me.DetailReport.DataSource = Me.SqlDataSource1
        Me.DetailReport.Level = 0
        Me.DetailReport.Name = "DetailReport"
        Me.DetailReport.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBandExceptFirstEntry
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Line3, Me.Textbox20, Me.RENTS, Me.Textbox14, Me.Textbox16, Me.R_SSN, Me.ACCT_NO, Me.Textbox21, Me.ROYALTY, Me.Textbox22, Me.OrigDate, Me.Textbox13, Me.Textbox23, Me.FEDTX_WH, Me.Textbox151, Me.Textbox24, Me.FISH_BOAT, Me.R_NAME2, Me.Textbox25, Me.MED_PMTS, Me.Textbox28, Me.Textbox15, Me.Textbox166, Me.Textbox153, Me.Textbox30, Me.Textbox154, Me.DESC1, Me.DESC2, Me.PERSID, Me.ID_CLIENT, Me.DESC3, Me.DESC4, Me.Textbox32, Me.Box9, Me.Textbox155, Me.Textbox33, Me.Income409A, Me.Other2, Me.Textbox26, Me.AcquisitionDate})
        Me.Detail1.HeightF = 325.0!
        Me.Detail1.KeepTogether = True
        Me.Detail1.KeepTogetherWithDetailReports = True
        Me.Detail1.Name = "Detail1"
        '
        'Line3
        '
        Me.Line3.Angle = 90
        Me.Line3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.Line3.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Line3.ForeColor = System.Drawing.Color.Black
        Me.Line3.LocationFloat = New DevExpress.Utils.PointFloat(26.63!, 310.0!)
        Me.Line3.Name = "Line3"
        Me.Line3.Shape = ShapeLine1
        Me.Line3.SizeF = New System.Drawing.SizeF(676.37!, 2.0!)
        Me.Line3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox20
        '
        Me.Textbox20.BorderColor = System.Drawing.Color.Black
        Me.Textbox20.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox20.BorderWidth = 1.0!
        Me.Textbox20.KeepTogether = True
        Me.Textbox20.LocationFloat = New DevExpress.Utils.PointFloat(297.17!, 11.0!)
        Me.Textbox20.Name = "Textbox20"
        Me.Textbox20.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox20.SerializableRtfString = resources.GetString("Textbox20.SerializableRtfString")
        Me.Textbox20.SizeF = New System.Drawing.SizeF(271.87!, 17.0!)
        '
        'RENTS
        '
        Me.RENTS.BorderColor = System.Drawing.Color.Black
        Me.RENTS.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.RENTS.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.RENTS.BorderWidth = 1.0!
        Me.RENTS.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[INTEREST]")})
        Me.RENTS.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.RENTS.KeepTogether = True
        Me.RENTS.LocationFloat = New DevExpress.Utils.PointFloat(569.04!, 11.0!)
        Me.RENTS.Multiline = True
        Me.RENTS.Name = "RENTS"
        Me.RENTS.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.RENTS.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.RENTS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.RENTS.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox14
        '
        Me.Textbox14.BorderColor = System.Drawing.Color.Black
        Me.Textbox14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox14.BorderWidth = 1.0!
        Me.Textbox14.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox14.KeepTogether = True
        Me.Textbox14.LocationFloat = New DevExpress.Utils.PointFloat(26.63!, 11.18!)
        Me.Textbox14.Multiline = True
        Me.Textbox14.Name = "Textbox14"
        Me.Textbox14.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox14.SizeF = New System.Drawing.SizeF(110.0!, 15.0!)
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
        Me.Textbox16.LocationFloat = New DevExpress.Utils.PointFloat(140.0!, 11.18!)
        Me.Textbox16.Multiline = True
        Me.Textbox16.Name = "Textbox16"
        Me.Textbox16.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox16.SizeF = New System.Drawing.SizeF(130.0!, 15.0!)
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
        Me.R_SSN.LocationFloat = New DevExpress.Utils.PointFloat(26.63!, 27.0!)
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
        Me.ACCT_NO.LocationFloat = New DevExpress.Utils.PointFloat(140.0!, 27.0!)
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
        Me.Textbox21.LocationFloat = New DevExpress.Utils.PointFloat(297.17!, 29.1!)
        Me.Textbox21.Multiline = True
        Me.Textbox21.Name = "Textbox21"
        Me.Textbox21.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox21.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox21.Text = "Box 2: Outstanding mortgage principal "
        Me.Textbox21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ROYALTY
        '
        Me.ROYALTY.BorderColor = System.Drawing.Color.Black
        Me.ROYALTY.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.ROYALTY.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.ROYALTY.BorderWidth = 1.0!
        Me.ROYALTY.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[OutstandingMortgage]")})
        Me.ROYALTY.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.ROYALTY.KeepTogether = True
        Me.ROYALTY.LocationFloat = New DevExpress.Utils.PointFloat(569.04!, 29.1!)
        Me.ROYALTY.Multiline = True
        Me.ROYALTY.Name = "ROYALTY"
        Me.ROYALTY.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.ROYALTY.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.ROYALTY.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.ROYALTY.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox22
        '
        Me.Textbox22.BorderColor = System.Drawing.Color.Black
        Me.Textbox22.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox22.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox22.BorderWidth = 1.0!
        Me.Textbox22.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox22.KeepTogether = True
        Me.Textbox22.LocationFloat = New DevExpress.Utils.PointFloat(297.17!, 46.5!)
        Me.Textbox22.Multiline = True
        Me.Textbox22.Name = "Textbox22"
        Me.Textbox22.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox22.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox22.Text = "Box 3: Mortgage origination date"
        Me.Textbox22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'OrigDate
        '
        Me.OrigDate.BorderColor = System.Drawing.Color.Black
        Me.OrigDate.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.OrigDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.OrigDate.BorderWidth = 1.0!
        Me.OrigDate.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[OriginationDate]")})
        Me.OrigDate.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.OrigDate.KeepTogether = True
        Me.OrigDate.LocationFloat = New DevExpress.Utils.PointFloat(569.04!, 46.5!)
        Me.OrigDate.Multiline = True
        Me.OrigDate.Name = "OrigDate"
        Me.OrigDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.OrigDate.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.OrigDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.OrigDate.TextFormatString = "{0:MM/dd/yyyy}"
        '
        'Textbox13
        '
        Me.Textbox13.BorderColor = System.Drawing.Color.Black
        Me.Textbox13.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox13.BorderWidth = 1.0!
        Me.Textbox13.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox13.KeepTogether = True
        Me.Textbox13.LocationFloat = New DevExpress.Utils.PointFloat(26.63!, 50.0!)
        Me.Textbox13.Multiline = True
        Me.Textbox13.Name = "Textbox13"
        Me.Textbox13.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox13.SizeF = New System.Drawing.SizeF(45.0!, 15.0!)
        Me.Textbox13.Text = "Name:"
        Me.Textbox13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox23
        '
        Me.Textbox23.BorderColor = System.Drawing.Color.Black
        Me.Textbox23.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox23.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox23.BorderWidth = 1.0!
        Me.Textbox23.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox23.KeepTogether = True
        Me.Textbox23.LocationFloat = New DevExpress.Utils.PointFloat(297.17!, 64.0!)
        Me.Textbox23.Multiline = True
        Me.Textbox23.Name = "Textbox23"
        Me.Textbox23.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox23.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox23.Text = "Box 4: Refund of overpaid interest"
        Me.Textbox23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'FEDTX_WH
        '
        Me.FEDTX_WH.BorderColor = System.Drawing.Color.Black
        Me.FEDTX_WH.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.FEDTX_WH.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.FEDTX_WH.BorderWidth = 1.0!
        Me.FEDTX_WH.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[OVERPAID]")})
        Me.FEDTX_WH.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FEDTX_WH.KeepTogether = True
        Me.FEDTX_WH.LocationFloat = New DevExpress.Utils.PointFloat(569.04!, 64.0!)
        Me.FEDTX_WH.Multiline = True
        Me.FEDTX_WH.Name = "FEDTX_WH"
        Me.FEDTX_WH.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.FEDTX_WH.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.FEDTX_WH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.FEDTX_WH.TextFormatString = "{0:#,0.00;(#,0.00)}"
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
        Me.Textbox151.LocationFloat = New DevExpress.Utils.PointFloat(26.63!, 66.0!)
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
        Me.Textbox24.LocationFloat = New DevExpress.Utils.PointFloat(297.17!, 81.5!)
        Me.Textbox24.Multiline = True
        Me.Textbox24.Name = "Textbox24"
        Me.Textbox24.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox24.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox24.Text = "Box 5: Mortgage insurance premiums "
        Me.Textbox24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'FISH_BOAT
        '
        Me.FISH_BOAT.BorderColor = System.Drawing.Color.Black
        Me.FISH_BOAT.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.FISH_BOAT.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.FISH_BOAT.BorderWidth = 1.0!
        Me.FISH_BOAT.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[INSURANCE]")})
        Me.FISH_BOAT.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FISH_BOAT.KeepTogether = True
        Me.FISH_BOAT.LocationFloat = New DevExpress.Utils.PointFloat(569.04!, 81.5!)
        Me.FISH_BOAT.Multiline = True
        Me.FISH_BOAT.Name = "FISH_BOAT"
        Me.FISH_BOAT.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.FISH_BOAT.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.FISH_BOAT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.FISH_BOAT.TextFormatString = "{0:#,0.00;(#,0.00)}"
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
        Me.R_NAME2.LocationFloat = New DevExpress.Utils.PointFloat(26.63!, 84.0!)
        Me.R_NAME2.Multiline = True
        Me.R_NAME2.Name = "R_NAME2"
        Me.R_NAME2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.R_NAME2.SizeF = New System.Drawing.SizeF(255.99!, 17.0!)
        Me.R_NAME2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox25
        '
        Me.Textbox25.BorderColor = System.Drawing.Color.Black
        Me.Textbox25.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox25.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox25.BorderWidth = 1.0!
        Me.Textbox25.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox25.KeepTogether = True
        Me.Textbox25.LocationFloat = New DevExpress.Utils.PointFloat(297.17!, 99.0!)
        Me.Textbox25.Multiline = True
        Me.Textbox25.Name = "Textbox25"
        Me.Textbox25.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox25.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox25.Text = "Box 6: Points paid on purchase of principal residence"
        Me.Textbox25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'MED_PMTS
        '
        Me.MED_PMTS.BorderColor = System.Drawing.Color.Black
        Me.MED_PMTS.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.MED_PMTS.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.MED_PMTS.BorderWidth = 1.0!
        Me.MED_PMTS.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[POINTPAID]")})
        Me.MED_PMTS.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.MED_PMTS.KeepTogether = True
        Me.MED_PMTS.LocationFloat = New DevExpress.Utils.PointFloat(569.04!, 99.0!)
        Me.MED_PMTS.Multiline = True
        Me.MED_PMTS.Name = "MED_PMTS"
        Me.MED_PMTS.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.MED_PMTS.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.MED_PMTS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.MED_PMTS.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox28
        '
        Me.Textbox28.BorderColor = System.Drawing.Color.Black
        Me.Textbox28.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox28.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox28.BorderWidth = 1.0!
        Me.Textbox28.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox28.KeepTogether = True
        Me.Textbox28.LocationFloat = New DevExpress.Utils.PointFloat(297.17!, 117.0!)
        Me.Textbox28.Multiline = True
        Me.Textbox28.Name = "Textbox28"
        Me.Textbox28.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox28.SizeF = New System.Drawing.SizeF(284.37!, 30.0!)
        Me.Textbox28.Text = "Box 7: Address of property securing mortgage is same as                    PAYER'S/BORROWER'S address? "
        Me.Textbox28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox15
        '
        Me.Textbox15.BorderColor = System.Drawing.Color.Black
        Me.Textbox15.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox15.BorderWidth = 1.0!
        Me.Textbox15.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox15.KeepTogether = True
        Me.Textbox15.LocationFloat = New DevExpress.Utils.PointFloat(26.63!, 110.0!)
        Me.Textbox15.Multiline = True
        Me.Textbox15.Name = "Textbox15"
        Me.Textbox15.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox15.SizeF = New System.Drawing.SizeF(63.54!, 15.0!)
        Me.Textbox15.Text = "Address:"
        Me.Textbox15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox166
        '
        Me.Textbox166.BorderColor = System.Drawing.Color.Black
        Me.Textbox166.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox166.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox166.BorderWidth = 1.0!
        Me.Textbox166.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([SameAddress], 'Yes', 'No')")})
        Me.Textbox166.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox166.KeepTogether = True
        Me.Textbox166.LocationFloat = New DevExpress.Utils.PointFloat(615.7!, 122.0!)
        Me.Textbox166.Multiline = True
        Me.Textbox166.Name = "Textbox166"
        Me.Textbox166.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox166.SizeF = New System.Drawing.SizeF(73.33!, 17.0!)
        Me.Textbox166.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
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
        Me.Textbox153.LocationFloat = New DevExpress.Utils.PointFloat(26.63!, 126.0!)
        Me.Textbox153.Multiline = True
        Me.Textbox153.Name = "Textbox153"
        Me.Textbox153.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox153.SizeF = New System.Drawing.SizeF(255.99!, 17.0!)
        Me.Textbox153.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox30
        '
        Me.Textbox30.BorderColor = System.Drawing.Color.Black
        Me.Textbox30.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox30.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox30.BorderWidth = 1.0!
        Me.Textbox30.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox30.KeepTogether = True
        Me.Textbox30.LocationFloat = New DevExpress.Utils.PointFloat(297.17!, 147.5!)
        Me.Textbox30.Multiline = True
        Me.Textbox30.Name = "Textbox30"
        Me.Textbox30.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox30.SizeF = New System.Drawing.SizeF(284.37!, 17.0!)
        Me.Textbox30.Text = "Box 8: Address or description of property securing mortgage  "
        Me.Textbox30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        Me.Textbox154.LocationFloat = New DevExpress.Utils.PointFloat(26.63!, 144.0!)
        Me.Textbox154.Multiline = True
        Me.Textbox154.Name = "Textbox154"
        Me.Textbox154.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox154.SizeF = New System.Drawing.SizeF(255.99!, 17.0!)
        Me.Textbox154.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DESC1
        '
        Me.DESC1.BorderColor = System.Drawing.Color.Black
        Me.DESC1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.DESC1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.DESC1.BorderWidth = 1.0!
        Me.DESC1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[DESC1]")})
        Me.DESC1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DESC1.KeepTogether = True
        Me.DESC1.LocationFloat = New DevExpress.Utils.PointFloat(334.67!, 165.0!)
        Me.DESC1.Multiline = True
        Me.DESC1.Name = "DESC1"
        Me.DESC1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.DESC1.SizeF = New System.Drawing.SizeF(271.87!, 16.0!)
        Me.DESC1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DESC2
        '
        Me.DESC2.BorderColor = System.Drawing.Color.Black
        Me.DESC2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.DESC2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.DESC2.BorderWidth = 1.0!
        Me.DESC2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[DESC2]")})
        Me.DESC2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DESC2.KeepTogether = True
        Me.DESC2.LocationFloat = New DevExpress.Utils.PointFloat(334.67!, 181.5!)
        Me.DESC2.Multiline = True
        Me.DESC2.Name = "DESC2"
        Me.DESC2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.DESC2.SizeF = New System.Drawing.SizeF(271.87!, 16.0!)
        Me.DESC2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        Me.PERSID.LocationFloat = New DevExpress.Utils.PointFloat(36.0!, 195.91!)
        Me.PERSID.Multiline = True
        Me.PERSID.Name = "PERSID"
        Me.PERSID.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.PERSID.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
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
        Me.ID_CLIENT.LocationFloat = New DevExpress.Utils.PointFloat(151.62!, 195.91!)
        Me.ID_CLIENT.Multiline = True
        Me.ID_CLIENT.Name = "ID_CLIENT"
        Me.ID_CLIENT.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.ID_CLIENT.SizeF = New System.Drawing.SizeF(100.0!, 16.0!)
        Me.ID_CLIENT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.ID_CLIENT.Visible = False
        '
        'DESC3
        '
        Me.DESC3.BorderColor = System.Drawing.Color.Black
        Me.DESC3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.DESC3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.DESC3.BorderWidth = 1.0!
        Me.DESC3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[DESC3]")})
        Me.DESC3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DESC3.KeepTogether = True
        Me.DESC3.LocationFloat = New DevExpress.Utils.PointFloat(334.67!, 199.0!)
        Me.DESC3.Multiline = True
        Me.DESC3.Name = "DESC3"
        Me.DESC3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.DESC3.SizeF = New System.Drawing.SizeF(271.87!, 16.0!)
        Me.DESC3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DESC4
        '
        Me.DESC4.BorderColor = System.Drawing.Color.Black
        Me.DESC4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.DESC4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.DESC4.BorderWidth = 1.0!
        Me.DESC4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[DESC4]")})
        Me.DESC4.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.DESC4.KeepTogether = True
        Me.DESC4.LocationFloat = New DevExpress.Utils.PointFloat(334.67!, 216.0!)
        Me.DESC4.Multiline = True
        Me.DESC4.Name = "DESC4"
        Me.DESC4.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.DESC4.SizeF = New System.Drawing.SizeF(271.87!, 16.0!)
        Me.DESC4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox32
        '
        Me.Textbox32.BorderColor = System.Drawing.Color.Black
        Me.Textbox32.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox32.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox32.BorderWidth = 1.0!
        Me.Textbox32.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox32.KeepTogether = True
        Me.Textbox32.LocationFloat = New DevExpress.Utils.PointFloat(297.17!, 233.0!)
        Me.Textbox32.Multiline = True
        Me.Textbox32.Name = "Textbox32"
        Me.Textbox32.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox32.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox32.Text = "Box 9: Number of properties securing the mortgage"
        Me.Textbox32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Box9
        '
        Me.Box9.BorderColor = System.Drawing.Color.Black
        Me.Box9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Box9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Box9.BorderWidth = 1.0!
        Me.Box9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "iif([NUMBERMORTGAGE]>1,[NUMBERMORTGAGE],1)")})
        Me.Box9.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Box9.KeepTogether = True
        Me.Box9.LocationFloat = New DevExpress.Utils.PointFloat(569.04!, 233.0!)
        Me.Box9.Multiline = True
        Me.Box9.Name = "Box9"
        Me.Box9.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Box9.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.Box9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.Box9.TextFormatString = "{0:#,0;(#,0)}"
        '
        'Textbox155
        '
        Me.Textbox155.BorderColor = System.Drawing.Color.Black
        Me.Textbox155.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox155.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox155.BorderWidth = 1.0!
        Me.Textbox155.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([IsCorrected], 'Corrected:  True', 'Corrected:  False')")})
        Me.Textbox155.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox155.KeepTogether = True
        Me.Textbox155.LocationFloat = New DevExpress.Utils.PointFloat(26.63!, 233.0!)
        Me.Textbox155.Multiline = True
        Me.Textbox155.Name = "Textbox155"
        Me.Textbox155.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox155.SizeF = New System.Drawing.SizeF(120.0!, 16.0!)
        Me.Textbox155.StylePriority.UseFont = False
        Me.Textbox155.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox33
        '
        Me.Textbox33.BorderColor = System.Drawing.Color.Black
        Me.Textbox33.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox33.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox33.BorderWidth = 1.0!
        Me.Textbox33.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox33.KeepTogether = True
        Me.Textbox33.LocationFloat = New DevExpress.Utils.PointFloat(297.17!, 251.0!)
        Me.Textbox33.Multiline = True
        Me.Textbox33.Name = "Textbox33"
        Me.Textbox33.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox33.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox33.Text = "Box 10: Other"
        Me.Textbox33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Income409A
        '
        Me.Income409A.BorderColor = System.Drawing.Color.Black
        Me.Income409A.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Income409A.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Income409A.BorderWidth = 1.0!
        Me.Income409A.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Other1]")})
        Me.Income409A.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Income409A.KeepTogether = True
        Me.Income409A.LocationFloat = New DevExpress.Utils.PointFloat(569.04!, 251.0!)
        Me.Income409A.Multiline = True
        Me.Income409A.Name = "Income409A"
        Me.Income409A.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Income409A.SizeF = New System.Drawing.SizeF(120.0!, 16.0!)
        Me.Income409A.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Other2
        '
        Me.Other2.BorderColor = System.Drawing.Color.Black
        Me.Other2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Other2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Other2.BorderWidth = 1.0!
        Me.Other2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Other2]")})
        Me.Other2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Other2.KeepTogether = True
        Me.Other2.LocationFloat = New DevExpress.Utils.PointFloat(569.04!, 268.0!)
        Me.Other2.Multiline = True
        Me.Other2.Name = "Other2"
        Me.Other2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Other2.SizeF = New System.Drawing.SizeF(120.0!, 16.0!)
        Me.Other2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox26
        '
        Me.Textbox26.BorderColor = System.Drawing.Color.Black
        Me.Textbox26.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox26.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox26.BorderWidth = 1.0!
        Me.Textbox26.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox26.KeepTogether = True
        Me.Textbox26.LocationFloat = New DevExpress.Utils.PointFloat(297.17!, 285.0!)
        Me.Textbox26.Multiline = True
        Me.Textbox26.Name = "Textbox26"
        Me.Textbox26.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox26.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox26.Text = "Box 11: Mortgage acquisition date"
        Me.Textbox26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'AcquisitionDate
        '
        Me.AcquisitionDate.BorderColor = System.Drawing.Color.Black
        Me.AcquisitionDate.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.AcquisitionDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.AcquisitionDate.BorderWidth = 1.0!
        Me.AcquisitionDate.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AcquisitionDate]")})
        Me.AcquisitionDate.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.AcquisitionDate.KeepTogether = True
        Me.AcquisitionDate.LocationFloat = New DevExpress.Utils.PointFloat(569.04!, 285.0!)
        Me.AcquisitionDate.Multiline = True
        Me.AcquisitionDate.Name = "AcquisitionDate"
        Me.AcquisitionDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.AcquisitionDate.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.AcquisitionDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.AcquisitionDate.TextFormatString = "{0:MM/dd/yyyy}"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Rectangle1})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("P_NAME", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending), New DevExpress.XtraReports.UI.GroupField("FEDERALID", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.GroupUnion = DevExpress.XtraReports.UI.GroupUnion.WithFirstDetail
        Me.GroupHeader1.HeightF = 65.0!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
        Me.GroupHeader1.RepeatEveryPage = True
        XrGroupSortingSummary1.Enabled = True
        XrGroupSortingSummary1.FieldName = "R_SSN"
        XrGroupSortingSummary1.Function = CType(1, DevExpress.XtraReports.UI.SortingSummaryFunction)
        XrGroupSortingSummary1.IgnoreNullValues = True
        Me.GroupHeader1.SortingSummary = XrGroupSortingSummary1
        '
        'Rectangle1
        '
        Me.Rectangle1.BorderColor = System.Drawing.Color.Black
        Me.Rectangle1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Rectangle1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Rectangle1.BorderWidth = 1.0!
        Me.Rectangle1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.XrShape1, Me.TxtTitle2, Me.P_NAME, Me.FEDERALID})
        Me.Rectangle1.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 5.0!)
        Me.Rectangle1.Name = "Rectangle1"
        Me.Rectangle1.SizeF = New System.Drawing.SizeF(710.0!, 56.0!)
        '
        'XrLabel1
        '
        Me.XrLabel1.BorderColor = System.Drawing.Color.Black
        Me.XrLabel1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.BorderWidth = 1.0!
        Me.XrLabel1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(sumCount([R_SSN][].Count()) > 1, 'Record Counts:  ' + sumCount([R_SSN][].Co" &
                    "unt()), 'Record Count:  ' + sumCount([R_SSN][].Count()))")})
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.KeepTogether = True
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(557.0!, 30.0!)
        Me.XrLabel1.Multiline = True
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(143.0!, 16.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel1.Summary = XrSummary1
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrShape1
        '
        Me.XrShape1.Angle = 90
        Me.XrShape1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrShape1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrShape1.ForeColor = System.Drawing.Color.Black
        Me.XrShape1.LocationFloat = New DevExpress.Utils.PointFloat(10.0!, 52.0!)
        Me.XrShape1.Name = "XrShape1"
        Me.XrShape1.Shape = ShapeLine2
        Me.XrShape1.SizeF = New System.Drawing.SizeF(688.0!, 2.0!)
        Me.XrShape1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        Me.TxtTitle2.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 5.0!)
        Me.TxtTitle2.Multiline = True
        Me.TxtTitle2.Name = "TxtTitle2"
        Me.TxtTitle2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.TxtTitle2.SizeF = New System.Drawing.SizeF(56.75001!, 44.0!)
        Me.TxtTitle2.Text = "1098  2024"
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
        Me.P_NAME.SizeF = New System.Drawing.SizeF(400.0!, 25.0!)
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
        Me.FEDERALID.LocationFloat = New DevExpress.Utils.PointFloat(280.0!, 31.0!)
        Me.FEDERALID.Multiline = True
        Me.FEDERALID.Name = "FEDERALID"
        Me.FEDERALID.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.FEDERALID.SizeF = New System.Drawing.SizeF(145.0!, 20.0!)
        Me.FEDERALID.StylePriority.UseTextAlignment = False
        Me.FEDERALID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupFooter1
        '
        Me.GroupFooter1.GroupUnion = DevExpress.XtraReports.UI.GroupFooterUnion.WithLastDetail
        Me.GroupFooter1.HeightF = 0.0!
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBandExceptFirstEntry
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "TaxSoftware_2024"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        ColumnExpression3.ColumnName = "COMPFEDID"
        Table1.Name = "viewForm1098PerRecipientPerFiler"
        ColumnExpression3.Table = Table1
        Column1.Expression = ColumnExpression3
        ColumnExpression24.ColumnName = "P_NAME"
        ColumnExpression24.Table = Table1
        Column4.Expression = ColumnExpression24
        ColumnExpression27.ColumnName = "P_NAME2"
        ColumnExpression27.Table = Table1
        Column5.Expression = ColumnExpression27
        ColumnExpression29.ColumnName = "Location"
        ColumnExpression29.Table = Table1
        Column6.Expression = ColumnExpression29
        ColumnExpression30.ColumnName = "FEDERALID"
        ColumnExpression30.Table = Table1
        Column7.Expression = ColumnExpression30
        ColumnExpression31.ColumnName = "P_ADDRLN1"
        ColumnExpression31.Table = Table1
        Column8.Expression = ColumnExpression31
        ColumnExpression32.ColumnName = "P_ADDRLN2"
        ColumnExpression32.Table = Table1
        Column9.Expression = ColumnExpression32
        ColumnExpression33.ColumnName = "FilerCity"
        ColumnExpression33.Table = Table1
        Column10.Expression = ColumnExpression33
        ColumnExpression34.ColumnName = "FilerState"
        ColumnExpression34.Table = Table1
        Column11.Expression = ColumnExpression34
        ColumnExpression35.ColumnName = "FilerZip"
        ColumnExpression35.Table = Table1
        Column12.Expression = ColumnExpression35
        ColumnExpression5.ColumnName = "Phone"
        ColumnExpression5.Table = Table1
        Column13.Expression = ColumnExpression5
        ColumnExpression36.ColumnName = "R_SSN"
        ColumnExpression36.Table = Table1
        Column14.Expression = ColumnExpression36
        ColumnExpression37.ColumnName = "R_NAME2"
        ColumnExpression37.Table = Table1
        Column15.Expression = ColumnExpression37
        ColumnExpression38.ColumnName = "R_FNAME"
        ColumnExpression38.Table = Table1
        Column16.Expression = ColumnExpression38
        ColumnExpression39.ColumnName = "R_LNAME"
        ColumnExpression39.Table = Table1
        Column17.Expression = ColumnExpression39
        ColumnExpression40.ColumnName = "R_MNAME"
        ColumnExpression40.Table = Table1
        Column18.Expression = ColumnExpression40
        ColumnExpression41.ColumnName = "R_SUFFIX"
        ColumnExpression41.Table = Table1
        Column19.Expression = ColumnExpression41
        ColumnExpression42.ColumnName = "FINISHED"
        ColumnExpression42.Table = Table1
        Column20.Expression = ColumnExpression42
        ColumnExpression43.ColumnName = "PERSID"
        ColumnExpression43.Table = Table1
        Column21.Expression = ColumnExpression43
        ColumnExpression44.ColumnName = "RecAddress1"
        ColumnExpression44.Table = Table1
        Column22.Expression = ColumnExpression44
        ColumnExpression45.ColumnName = "RecAddress2"
        ColumnExpression45.Table = Table1
        Column23.Expression = ColumnExpression45
        ColumnExpression46.ColumnName = "RecCity"
        ColumnExpression46.Table = Table1
        Column24.Expression = ColumnExpression46
        ColumnExpression47.ColumnName = "RecState"
        ColumnExpression47.Table = Table1
        Column25.Expression = ColumnExpression47
        ColumnExpression48.ColumnName = "RecZip"
        ColumnExpression48.Table = Table1
        Column26.Expression = ColumnExpression48
        ColumnExpression49.ColumnName = "ID_CLIENT"
        ColumnExpression49.Table = Table1
        Column27.Expression = ColumnExpression49
        ColumnExpression50.ColumnName = "ACCT_NO"
        ColumnExpression50.Table = Table1
        Column28.Expression = ColumnExpression50
        ColumnExpression51.ColumnName = "INTEREST"
        ColumnExpression51.Table = Table1
        Column29.Expression = ColumnExpression51
        ColumnExpression52.ColumnName = "OutstandingMortgage"
        ColumnExpression52.Table = Table1
        Column30.Expression = ColumnExpression52
        ColumnExpression53.ColumnName = "OriginationDate"
        ColumnExpression53.Table = Table1
        Column31.Expression = ColumnExpression53
        ColumnExpression54.ColumnName = "OVERPAID"
        ColumnExpression54.Table = Table1
        Column32.Expression = ColumnExpression54
        ColumnExpression55.ColumnName = "INSURANCE"
        ColumnExpression55.Table = Table1
        Column33.Expression = ColumnExpression55
        ColumnExpression56.ColumnName = "POINTPAID"
        ColumnExpression56.Table = Table1
        Column34.Expression = ColumnExpression56
        ColumnExpression57.ColumnName = "SameAddress"
        ColumnExpression57.Table = Table1
        Column35.Expression = ColumnExpression57
        ColumnExpression58.ColumnName = "PropertyAddress1"
        ColumnExpression58.Table = Table1
        Column36.Expression = ColumnExpression58
        ColumnExpression59.ColumnName = "PropertyAddress2"
        ColumnExpression59.Table = Table1
        Column37.Expression = ColumnExpression59
        ColumnExpression60.ColumnName = "PropertyAddress3"
        ColumnExpression60.Table = Table1
        Column38.Expression = ColumnExpression60
        ColumnExpression61.ColumnName = "DESC1"
        ColumnExpression61.Table = Table1
        Column39.Expression = ColumnExpression61
        ColumnExpression62.ColumnName = "DESC2"
        ColumnExpression62.Table = Table1
        Column40.Expression = ColumnExpression62
        ColumnExpression63.ColumnName = "DESC3"
        ColumnExpression63.Table = Table1
        Column41.Expression = ColumnExpression63
        ColumnExpression64.ColumnName = "DESC4"
        ColumnExpression64.Table = Table1
        Column42.Expression = ColumnExpression64
        ColumnExpression65.ColumnName = "NUMBERMORTGAGE"
        ColumnExpression65.Table = Table1
        Column43.Expression = ColumnExpression65
        ColumnExpression66.ColumnName = "Other1"
        ColumnExpression66.Table = Table1
        Column44.Expression = ColumnExpression66
        ColumnExpression67.ColumnName = "Other2"
        ColumnExpression67.Table = Table1
        Column45.Expression = ColumnExpression67
        ColumnExpression68.ColumnName = "AcquisitionDate"
        ColumnExpression68.Table = Table1
        Column46.Expression = ColumnExpression68
        ColumnExpression69.ColumnName = "IsVoid"
        ColumnExpression69.Table = Table1
        Column47.Expression = ColumnExpression69
        ColumnExpression70.ColumnName = "IsCorrected"
        ColumnExpression70.Table = Table1
        Column48.Expression = ColumnExpression70
        ColumnExpression71.ColumnName = "Id"
        ColumnExpression71.Table = Table1
        Column49.Expression = ColumnExpression71
        ColumnExpression72.ColumnName = "IsCalviTro"
        ColumnExpression72.Table = Table1
        Column50.Expression = ColumnExpression72
        ColumnExpression73.ColumnName = "Email"
        ColumnExpression73.Table = Table1
        Column51.Expression = ColumnExpression73
        SelectQuery1.Columns.Add(Column1)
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
        SelectQuery1.Name = "viewForm1098PerRecipientPerFiler"
        SelectQuery1.Tables.Add(Table1)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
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
        Me.Line2.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 38.0!)
        Me.Line2.Name = "Line2"
        Me.Line2.Shape = XrShape2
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
        'rpt_info1098
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.DetailReport, Me.PageHeader, Me.PageFooter})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1})
        Me.DataMember = "viewForm1098PerRecipientPerFiler"
        Me.DataSource = Me.SqlDataSource1
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 37)
        Me.Version = "21.2"
        CType(Me.Textbox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Private WithEvents DetailReport As DevExpress.XtraReports.UI.DetailReportBand
    Private WithEvents Detail1 As DevExpress.XtraReports.UI.DetailBand
    Private WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Private WithEvents Textbox20 As DevExpress.XtraReports.UI.XRRichText
    Private WithEvents RENTS As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox14 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox16 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents R_SSN As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents ACCT_NO As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox21 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents ROYALTY As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox22 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents OrigDate As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox13 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox23 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents FEDTX_WH As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox151 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox24 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents FISH_BOAT As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents R_NAME2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox25 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents MED_PMTS As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox28 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox15 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox166 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox153 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox30 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox154 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents DESC1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents DESC2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents PERSID As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents ID_CLIENT As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents DESC3 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents DESC4 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox32 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Box9 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox155 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox33 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Income409A As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Other2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox26 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents AcquisitionDate As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Rectangle1 As DevExpress.XtraReports.UI.XRPanel
    Private WithEvents XrShape1 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents TxtTitle2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents P_NAME As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents FEDERALID As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line3 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Private WithEvents Line2 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents txtDate As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents TxtTitle As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Private WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Private WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Private WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
End Class
