<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class rpt_info1098t
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_info1098t))
        Dim ShapeLine1 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim XrGroupSortingSummary1 As DevExpress.XtraReports.UI.XRGroupSortingSummary = New DevExpress.XtraReports.UI.XRGroupSortingSummary()
        Dim ShapeLine2 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim ShapeLine3 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.Title = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.DetailCaption1 = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.DetailData1 = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.DetailData3_Odd = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.PageInfo = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.Textbox14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.RENTS = New DevExpress.XtraReports.UI.XRLabel()
        Me.R_SSN = New DevExpress.XtraReports.UI.XRLabel()
        Me.ACCT_NO = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.FEDTX_WH = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox158 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.FISH_BOAT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.MED_PMTS = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox151 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.NONEE_COM = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox153 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox156 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox154 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox157 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.CROP_INS = New DevExpress.XtraReports.UI.XRLabel()
        Me.PERSID = New DevExpress.XtraReports.UI.XRLabel()
        Me.ID_CLIENT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox155 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line3 = New DevExpress.XtraReports.UI.XRShape()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrShape1 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.TxtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line2 = New DevExpress.XtraReports.UI.XRShape()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "TaxSoftware_2024"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        ColumnExpression1.ColumnName = "COMPFEDID"
        Table1.Name = "viewForm1098tPerRecipientPerFiler"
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
        ColumnExpression12.ColumnName = "R_FNAME"
        ColumnExpression12.Table = Table1
        Column12.Expression = ColumnExpression12
        ColumnExpression13.ColumnName = "R_LNAME"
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
        ColumnExpression27.ColumnName = "IsValidSsn"
        ColumnExpression27.Table = Table1
        Column27.Expression = ColumnExpression27
        ColumnExpression28.ColumnName = "ServiceProvider"
        ColumnExpression28.Table = Table1
        Column28.Expression = ColumnExpression28
        ColumnExpression29.ColumnName = "Tuition"
        ColumnExpression29.Table = Table1
        Column29.Expression = ColumnExpression29
        ColumnExpression30.ColumnName = "RelatedExpenses"
        ColumnExpression30.Table = Table1
        Column30.Expression = ColumnExpression30
        ColumnExpression31.ColumnName = "IsReportMethod"
        ColumnExpression31.Table = Table1
        Column31.Expression = ColumnExpression31
        ColumnExpression32.ColumnName = "Adjusted"
        ColumnExpression32.Table = Table1
        Column32.Expression = ColumnExpression32
        ColumnExpression33.ColumnName = "Grants"
        ColumnExpression33.Table = Table1
        Column33.Expression = ColumnExpression33
        ColumnExpression34.ColumnName = "AmtAdjustPriorYear"
        ColumnExpression34.Table = Table1
        Column34.Expression = ColumnExpression34
        ColumnExpression35.ColumnName = "IsAcademicPeriod"
        ColumnExpression35.Table = Table1
        Column35.Expression = ColumnExpression35
        ColumnExpression36.ColumnName = "IsHalfTime"
        ColumnExpression36.Table = Table1
        Column36.Expression = ColumnExpression36
        ColumnExpression37.ColumnName = "IsGraduate"
        ColumnExpression37.Table = Table1
        Column37.Expression = ColumnExpression37
        ColumnExpression38.ColumnName = "AmtRefund"
        ColumnExpression38.Table = Table1
        Column38.Expression = ColumnExpression38
        ColumnExpression39.ColumnName = "IsVoid"
        ColumnExpression39.Table = Table1
        Column39.Expression = ColumnExpression39
        ColumnExpression40.ColumnName = "IsCorrected"
        ColumnExpression40.Table = Table1
        Column40.Expression = ColumnExpression40
        ColumnExpression41.ColumnName = "Id"
        ColumnExpression41.Table = Table1
        Column41.Expression = ColumnExpression41
        ColumnExpression42.ColumnName = "IsCalviTro"
        ColumnExpression42.Table = Table1
        Column42.Expression = ColumnExpression42
        ColumnExpression43.ColumnName = "Email"
        ColumnExpression43.Table = Table1
        Column43.Expression = ColumnExpression43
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
        SelectQuery1.Name = "viewForm1098tPerRecipientPerFiler"
        SelectQuery1.Tables.Add(Table1)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'Title
        '
        Me.Title.BackColor = System.Drawing.Color.Transparent
        Me.Title.BorderColor = System.Drawing.Color.Black
        Me.Title.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Title.BorderWidth = 1.0!
        Me.Title.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Title.ForeColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.Title.Name = "Title"
        Me.Title.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 6, 0, 0, 100.0!)
        '
        'DetailCaption1
        '
        Me.DetailCaption1.BackColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.DetailCaption1.BorderColor = System.Drawing.Color.White
        Me.DetailCaption1.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.DetailCaption1.BorderWidth = 2.0!
        Me.DetailCaption1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DetailCaption1.ForeColor = System.Drawing.Color.White
        Me.DetailCaption1.Name = "DetailCaption1"
        Me.DetailCaption1.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 6, 0, 0, 100.0!)
        Me.DetailCaption1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'DetailData1
        '
        Me.DetailData1.BorderColor = System.Drawing.Color.Transparent
        Me.DetailData1.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.DetailData1.BorderWidth = 2.0!
        Me.DetailData1.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.DetailData1.ForeColor = System.Drawing.Color.Black
        Me.DetailData1.Name = "DetailData1"
        Me.DetailData1.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 6, 0, 0, 100.0!)
        Me.DetailData1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'DetailData3_Odd
        '
        Me.DetailData3_Odd.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.DetailData3_Odd.BorderColor = System.Drawing.Color.Transparent
        Me.DetailData3_Odd.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.DetailData3_Odd.BorderWidth = 1.0!
        Me.DetailData3_Odd.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.DetailData3_Odd.ForeColor = System.Drawing.Color.Black
        Me.DetailData3_Odd.Name = "DetailData3_Odd"
        Me.DetailData3_Odd.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 6, 0, 0, 100.0!)
        Me.DetailData3_Odd.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'PageInfo
        '
        Me.PageInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PageInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.PageInfo.Name = "PageInfo"
        Me.PageInfo.Padding = New DevExpress.XtraPrinting.PaddingInfo(6, 6, 0, 0, 100.0!)
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 50.0!
        Me.TopMargin.Name = "TopMargin"
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 37.0!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'Detail
        '
        Me.Detail.HeightF = 0.0!
        Me.Detail.Name = "Detail"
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
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Textbox14, Me.Textbox16, Me.Textbox20, Me.RENTS, Me.R_SSN, Me.ACCT_NO, Me.Textbox23, Me.FEDTX_WH, Me.Textbox21, Me.Textbox158, Me.Textbox24, Me.FISH_BOAT, Me.Textbox13, Me.Textbox25, Me.MED_PMTS, Me.Textbox151, Me.Textbox26, Me.NONEE_COM, Me.Textbox15, Me.Textbox153, Me.Textbox17, Me.Textbox156, Me.Textbox154, Me.Textbox19, Me.Textbox157, Me.Textbox30, Me.CROP_INS, Me.PERSID, Me.ID_CLIENT, Me.Textbox18, Me.Textbox155, Me.Line3})
        Me.Detail1.HeightF = 235.0!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Textbox14
        '
        Me.Textbox14.BorderColor = System.Drawing.Color.Black
        Me.Textbox14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox14.BorderWidth = 1.0!
        Me.Textbox14.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox14.KeepTogether = True
        Me.Textbox14.LocationFloat = New DevExpress.Utils.PointFloat(52.59003!, 10.0!)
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
        Me.Textbox16.LocationFloat = New DevExpress.Utils.PointFloat(165.0!, 10.0!)
        Me.Textbox16.Multiline = True
        Me.Textbox16.Name = "Textbox16"
        Me.Textbox16.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox16.SizeF = New System.Drawing.SizeF(130.0!, 17.0!)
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
        Me.Textbox20.LocationFloat = New DevExpress.Utils.PointFloat(323.13!, 10.17001!)
        Me.Textbox20.Multiline = True
        Me.Textbox20.Name = "Textbox20"
        Me.Textbox20.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox20.SizeF = New System.Drawing.SizeF(250.0!, 30.0!)
        Me.Textbox20.Text = "Box 1: Payments received for qualified tuition and related expenses"
        Me.Textbox20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'RENTS
        '
        Me.RENTS.BorderColor = System.Drawing.Color.Black
        Me.RENTS.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.RENTS.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.RENTS.BorderWidth = 1.0!
        Me.RENTS.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Tuition]")})
        Me.RENTS.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.RENTS.KeepTogether = True
        Me.RENTS.LocationFloat = New DevExpress.Utils.PointFloat(595.0!, 10.17001!)
        Me.RENTS.Multiline = True
        Me.RENTS.Name = "RENTS"
        Me.RENTS.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.RENTS.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.RENTS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.RENTS.TextFormatString = "{0:#,0.00;(#,0.00)}"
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
        Me.R_SSN.LocationFloat = New DevExpress.Utils.PointFloat(52.59003!, 27.82001!)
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
        Me.ACCT_NO.LocationFloat = New DevExpress.Utils.PointFloat(165.0!, 27.82!)
        Me.ACCT_NO.Multiline = True
        Me.ACCT_NO.Name = "ACCT_NO"
        Me.ACCT_NO.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.ACCT_NO.SizeF = New System.Drawing.SizeF(150.0!, 17.0!)
        Me.ACCT_NO.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox23
        '
        Me.Textbox23.BorderColor = System.Drawing.Color.Black
        Me.Textbox23.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox23.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox23.BorderWidth = 1.0!
        Me.Textbox23.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox23.KeepTogether = True
        Me.Textbox23.LocationFloat = New DevExpress.Utils.PointFloat(323.13!, 41.17001!)
        Me.Textbox23.Multiline = True
        Me.Textbox23.Name = "Textbox23"
        Me.Textbox23.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox23.SizeF = New System.Drawing.SizeF(260.0!, 17.0!)
        Me.Textbox23.Text = "Box 4: Adjustments made for a prior year"
        Me.Textbox23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'FEDTX_WH
        '
        Me.FEDTX_WH.BorderColor = System.Drawing.Color.Black
        Me.FEDTX_WH.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.FEDTX_WH.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.FEDTX_WH.BorderWidth = 1.0!
        Me.FEDTX_WH.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Adjusted]")})
        Me.FEDTX_WH.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FEDTX_WH.KeepTogether = True
        Me.FEDTX_WH.LocationFloat = New DevExpress.Utils.PointFloat(595.0!, 41.17001!)
        Me.FEDTX_WH.Multiline = True
        Me.FEDTX_WH.Name = "FEDTX_WH"
        Me.FEDTX_WH.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.FEDTX_WH.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.FEDTX_WH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.FEDTX_WH.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox21
        '
        Me.Textbox21.BorderColor = System.Drawing.Color.Black
        Me.Textbox21.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox21.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox21.BorderWidth = 1.0!
        Me.Textbox21.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([IsValidSsn], 'Has written solicitation for the TIN', '')")})
        Me.Textbox21.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox21.KeepTogether = True
        Me.Textbox21.LocationFloat = New DevExpress.Utils.PointFloat(52.59!, 47.5!)
        Me.Textbox21.Multiline = True
        Me.Textbox21.Name = "Textbox21"
        Me.Textbox21.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox21.SizeF = New System.Drawing.SizeF(190.0!, 17.0!)
        Me.Textbox21.StylePriority.UseTextAlignment = False
        Me.Textbox21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox158
        '
        Me.Textbox158.BorderColor = System.Drawing.Color.Black
        Me.Textbox158.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox158.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox158.BorderWidth = 1.0!
        Me.Textbox158.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([IsValidSsn], 'Yes', '')")})
        Me.Textbox158.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox158.KeepTogether = True
        Me.Textbox158.LocationFloat = New DevExpress.Utils.PointFloat(254.58!, 46.5!)
        Me.Textbox158.Multiline = True
        Me.Textbox158.Name = "Textbox158"
        Me.Textbox158.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox158.SizeF = New System.Drawing.SizeF(54.38!, 17.0!)
        Me.Textbox158.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox24
        '
        Me.Textbox24.BorderColor = System.Drawing.Color.Black
        Me.Textbox24.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox24.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox24.BorderWidth = 1.0!
        Me.Textbox24.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox24.KeepTogether = True
        Me.Textbox24.LocationFloat = New DevExpress.Utils.PointFloat(323.13!, 59.17001!)
        Me.Textbox24.Multiline = True
        Me.Textbox24.Name = "Textbox24"
        Me.Textbox24.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox24.SizeF = New System.Drawing.SizeF(260.0!, 17.0!)
        Me.Textbox24.Text = "Box 5: Scholarships or grants"
        Me.Textbox24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'FISH_BOAT
        '
        Me.FISH_BOAT.BorderColor = System.Drawing.Color.Black
        Me.FISH_BOAT.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.FISH_BOAT.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.FISH_BOAT.BorderWidth = 1.0!
        Me.FISH_BOAT.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Grants]")})
        Me.FISH_BOAT.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FISH_BOAT.KeepTogether = True
        Me.FISH_BOAT.LocationFloat = New DevExpress.Utils.PointFloat(595.0!, 59.17001!)
        Me.FISH_BOAT.Multiline = True
        Me.FISH_BOAT.Name = "FISH_BOAT"
        Me.FISH_BOAT.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.FISH_BOAT.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.FISH_BOAT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.FISH_BOAT.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox13
        '
        Me.Textbox13.BorderColor = System.Drawing.Color.Black
        Me.Textbox13.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox13.BorderWidth = 1.0!
        Me.Textbox13.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox13.KeepTogether = True
        Me.Textbox13.LocationFloat = New DevExpress.Utils.PointFloat(52.59003!, 73.82001!)
        Me.Textbox13.Multiline = True
        Me.Textbox13.Name = "Textbox13"
        Me.Textbox13.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox13.SizeF = New System.Drawing.SizeF(45.0!, 17.0!)
        Me.Textbox13.Text = "Name:"
        Me.Textbox13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox25
        '
        Me.Textbox25.BorderColor = System.Drawing.Color.Black
        Me.Textbox25.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox25.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox25.BorderWidth = 1.0!
        Me.Textbox25.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox25.KeepTogether = True
        Me.Textbox25.LocationFloat = New DevExpress.Utils.PointFloat(323.13!, 76.82001!)
        Me.Textbox25.Multiline = True
        Me.Textbox25.Name = "Textbox25"
        Me.Textbox25.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox25.SizeF = New System.Drawing.SizeF(240.0!, 30.0!)
        Me.Textbox25.Text = "Box 6: Adjustments to scholarships or grants for a prior year"
        Me.Textbox25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'MED_PMTS
        '
        Me.MED_PMTS.BorderColor = System.Drawing.Color.Black
        Me.MED_PMTS.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.MED_PMTS.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.MED_PMTS.BorderWidth = 1.0!
        Me.MED_PMTS.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AmtAdjustPriorYear]")})
        Me.MED_PMTS.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.MED_PMTS.KeepTogether = True
        Me.MED_PMTS.LocationFloat = New DevExpress.Utils.PointFloat(595.0!, 76.82001!)
        Me.MED_PMTS.Multiline = True
        Me.MED_PMTS.Name = "MED_PMTS"
        Me.MED_PMTS.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.MED_PMTS.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.MED_PMTS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.MED_PMTS.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox151
        '
        Me.Textbox151.BorderColor = System.Drawing.Color.Black
        Me.Textbox151.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox151.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox151.BorderWidth = 1.0!
        Me.Textbox151.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Trim([R_FNAME] + ' ' + [R_MNAME] + ' ' + [R_LNAME])")})
        Me.Textbox151.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox151.KeepTogether = True
        Me.Textbox151.LocationFloat = New DevExpress.Utils.PointFloat(52.59003!, 91.82001!)
        Me.Textbox151.Multiline = True
        Me.Textbox151.Name = "Textbox151"
        Me.Textbox151.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox151.SizeF = New System.Drawing.SizeF(255.99!, 17.0!)
        Me.Textbox151.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox26
        '
        Me.Textbox26.BorderColor = System.Drawing.Color.Black
        Me.Textbox26.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox26.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox26.BorderWidth = 1.0!
        Me.Textbox26.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox26.KeepTogether = True
        Me.Textbox26.LocationFloat = New DevExpress.Utils.PointFloat(323.13!, 107.32!)
        Me.Textbox26.Multiline = True
        Me.Textbox26.Name = "Textbox26"
        Me.Textbox26.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox26.SizeF = New System.Drawing.SizeF(264.93!, 30.0!)
        Me.Textbox26.Text = "Box 7: Checked if the amount in box 1 includes amounts for an academic period beg" & _
    "inning January-- March 2025"
        Me.Textbox26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'NONEE_COM
        '
        Me.NONEE_COM.BorderColor = System.Drawing.Color.Black
        Me.NONEE_COM.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.NONEE_COM.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.NONEE_COM.BorderWidth = 1.0!
        Me.NONEE_COM.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([IsAcademicPeriod], 'True', 'False')")})
        Me.NONEE_COM.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.NONEE_COM.KeepTogether = True
        Me.NONEE_COM.LocationFloat = New DevExpress.Utils.PointFloat(640.0!, 107.82!)
        Me.NONEE_COM.Multiline = True
        Me.NONEE_COM.Name = "NONEE_COM"
        Me.NONEE_COM.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.NONEE_COM.SizeF = New System.Drawing.SizeF(75.0!, 17.0!)
        Me.NONEE_COM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.NONEE_COM.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'Textbox15
        '
        Me.Textbox15.BorderColor = System.Drawing.Color.Black
        Me.Textbox15.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox15.BorderWidth = 1.0!
        Me.Textbox15.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox15.KeepTogether = True
        Me.Textbox15.LocationFloat = New DevExpress.Utils.PointFloat(52.59003!, 117.88!)
        Me.Textbox15.Multiline = True
        Me.Textbox15.Name = "Textbox15"
        Me.Textbox15.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox15.SizeF = New System.Drawing.SizeF(63.54!, 17.0!)
        Me.Textbox15.Text = "Address:"
        Me.Textbox15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        Me.Textbox153.LocationFloat = New DevExpress.Utils.PointFloat(52.59003!, 135.82!)
        Me.Textbox153.Multiline = True
        Me.Textbox153.Name = "Textbox153"
        Me.Textbox153.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox153.SizeF = New System.Drawing.SizeF(255.99!, 17.0!)
        Me.Textbox153.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox17
        '
        Me.Textbox17.BorderColor = System.Drawing.Color.Black
        Me.Textbox17.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox17.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox17.BorderWidth = 1.0!
        Me.Textbox17.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox17.KeepTogether = True
        Me.Textbox17.LocationFloat = New DevExpress.Utils.PointFloat(323.13!, 137.82!)
        Me.Textbox17.Multiline = True
        Me.Textbox17.Name = "Textbox17"
        Me.Textbox17.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox17.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox17.Text = "Box 8: Checked if at least half-time student"
        Me.Textbox17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox156
        '
        Me.Textbox156.BorderColor = System.Drawing.Color.Black
        Me.Textbox156.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox156.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox156.BorderWidth = 1.0!
        Me.Textbox156.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([IsHalfTime], 'True', 'False')")})
        Me.Textbox156.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox156.KeepTogether = True
        Me.Textbox156.LocationFloat = New DevExpress.Utils.PointFloat(640.0!, 137.82!)
        Me.Textbox156.Multiline = True
        Me.Textbox156.Name = "Textbox156"
        Me.Textbox156.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox156.SizeF = New System.Drawing.SizeF(75.0!, 17.0!)
        Me.Textbox156.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox154
        '
        Me.Textbox154.BorderColor = System.Drawing.Color.Black
        Me.Textbox154.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox154.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox154.BorderWidth = 1.0!
        Me.Textbox154.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[RecCity] + ', ' + [RecState] + ' ' + replace([RecZip], 'US,  ', '') " & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.Textbox154.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox154.KeepTogether = True
        Me.Textbox154.LocationFloat = New DevExpress.Utils.PointFloat(52.59003!, 153.82!)
        Me.Textbox154.Multiline = True
        Me.Textbox154.Name = "Textbox154"
        Me.Textbox154.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox154.SizeF = New System.Drawing.SizeF(255.99!, 17.0!)
        Me.Textbox154.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox19
        '
        Me.Textbox19.BorderColor = System.Drawing.Color.Black
        Me.Textbox19.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox19.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox19.BorderWidth = 1.0!
        Me.Textbox19.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox19.KeepTogether = True
        Me.Textbox19.LocationFloat = New DevExpress.Utils.PointFloat(323.13!, 155.82!)
        Me.Textbox19.Multiline = True
        Me.Textbox19.Name = "Textbox19"
        Me.Textbox19.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox19.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox19.Text = "Box 9: Checked if a graduate student "
        Me.Textbox19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox157
        '
        Me.Textbox157.BorderColor = System.Drawing.Color.Black
        Me.Textbox157.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox157.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox157.BorderWidth = 1.0!
        Me.Textbox157.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([IsGraduate], 'True', 'False')")})
        Me.Textbox157.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox157.KeepTogether = True
        Me.Textbox157.LocationFloat = New DevExpress.Utils.PointFloat(640.0!, 155.82!)
        Me.Textbox157.Multiline = True
        Me.Textbox157.Name = "Textbox157"
        Me.Textbox157.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox157.SizeF = New System.Drawing.SizeF(75.0!, 17.0!)
        Me.Textbox157.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox30
        '
        Me.Textbox30.BorderColor = System.Drawing.Color.Black
        Me.Textbox30.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox30.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox30.BorderWidth = 1.0!
        Me.Textbox30.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox30.KeepTogether = True
        Me.Textbox30.LocationFloat = New DevExpress.Utils.PointFloat(323.13!, 173.32!)
        Me.Textbox30.Multiline = True
        Me.Textbox30.Name = "Textbox30"
        Me.Textbox30.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox30.SizeF = New System.Drawing.SizeF(264.93!, 17.0!)
        Me.Textbox30.Text = "Box 10: Ins. contract reimb./refund"
        Me.Textbox30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'CROP_INS
        '
        Me.CROP_INS.BorderColor = System.Drawing.Color.Black
        Me.CROP_INS.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.CROP_INS.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CROP_INS.BorderWidth = 1.0!
        Me.CROP_INS.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[AmtRefund]")})
        Me.CROP_INS.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.CROP_INS.KeepTogether = True
        Me.CROP_INS.LocationFloat = New DevExpress.Utils.PointFloat(595.0!, 173.32!)
        Me.CROP_INS.Multiline = True
        Me.CROP_INS.Name = "CROP_INS"
        Me.CROP_INS.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.CROP_INS.SizeF = New System.Drawing.SizeF(120.0!, 17.0!)
        Me.CROP_INS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.CROP_INS.TextFormatString = "{0:#,0.00;(#,0.00)}"
        '
        'PERSID
        '
        Me.PERSID.BorderColor = System.Drawing.Color.Black
        Me.PERSID.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.PERSID.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PERSID.BorderWidth = 1.0!
        Me.PERSID.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PERSID]")})
        Me.PERSID.KeepTogether = True
        Me.PERSID.LocationFloat = New DevExpress.Utils.PointFloat(61.96003!, 177.76!)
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
        Me.ID_CLIENT.LocationFloat = New DevExpress.Utils.PointFloat(163.96!, 177.76!)
        Me.ID_CLIENT.Multiline = True
        Me.ID_CLIENT.Name = "ID_CLIENT"
        Me.ID_CLIENT.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.ID_CLIENT.SizeF = New System.Drawing.SizeF(100.0!, 20.0!)
        Me.ID_CLIENT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.ID_CLIENT.Visible = False
        '
        'Textbox18
        '
        Me.Textbox18.BorderColor = System.Drawing.Color.Black
        Me.Textbox18.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox18.BorderWidth = 1.0!
        Me.Textbox18.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "'Corrected'")})
        Me.Textbox18.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox18.KeepTogether = True
        Me.Textbox18.LocationFloat = New DevExpress.Utils.PointFloat(323.13!, 191.82!)
        Me.Textbox18.Multiline = True
        Me.Textbox18.Name = "Textbox18"
        Me.Textbox18.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox18.SizeF = New System.Drawing.SizeF(150.0!, 16.0!)
        Me.Textbox18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox155
        '
        Me.Textbox155.BorderColor = System.Drawing.Color.Black
        Me.Textbox155.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox155.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox155.BorderWidth = 1.0!
        Me.Textbox155.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([IsCorrected], 'True', 'False')" & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.Textbox155.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox155.KeepTogether = True
        Me.Textbox155.LocationFloat = New DevExpress.Utils.PointFloat(640.0!, 191.82!)
        Me.Textbox155.Multiline = True
        Me.Textbox155.Name = "Textbox155"
        Me.Textbox155.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox155.SizeF = New System.Drawing.SizeF(75.0!, 17.0!)
        Me.Textbox155.StylePriority.UseFont = False
        Me.Textbox155.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Line3
        '
        Me.Line3.Angle = 90
        Me.Line3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.Line3.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Line3.ForeColor = System.Drawing.Color.Black
        Me.Line3.LocationFloat = New DevExpress.Utils.PointFloat(52.59003!, 223.82!)
        Me.Line3.Name = "Line3"
        Me.Line3.Shape = ShapeLine1
        Me.Line3.SizeF = New System.Drawing.SizeF(663.0!, 2.0!)
        Me.Line3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("P_NAME", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending), New DevExpress.XtraReports.UI.GroupField("FEDERALID", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.GroupUnion = DevExpress.XtraReports.UI.GroupUnion.WithFirstDetail
        Me.GroupHeader1.HeightF = 65.0!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
        Me.GroupHeader1.RepeatEveryPage = True
        XrGroupSortingSummary1.Enabled = True
        XrGroupSortingSummary1.FieldName = "viewForm1098tPerRecipientPerFiler.R_SSN"
        XrGroupSortingSummary1.Function = DevExpress.XtraReports.UI.SortingSummaryFunction.Count
        XrGroupSortingSummary1.IgnoreNullValues = True
        Me.GroupHeader1.SortingSummary = XrGroupSortingSummary1
        '
        'XrPanel1
        '
        Me.XrPanel1.BorderColor = System.Drawing.Color.Black
        Me.XrPanel1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrPanel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrPanel1.BorderWidth = 1.0!
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrShape1, Me.XrLabel2, Me.XrLabel3, Me.XrLabel4, Me.XrLabel5})
        Me.XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 5.0!)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.SizeF = New System.Drawing.SizeF(710.0!, 56.0!)
        '
        'XrShape1
        '
        Me.XrShape1.Angle = 90
        Me.XrShape1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrShape1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrShape1.ForeColor = System.Drawing.Color.Black
        Me.XrShape1.LocationFloat = New DevExpress.Utils.PointFloat(10.0!, 53.0!)
        Me.XrShape1.Name = "XrShape1"
        Me.XrShape1.Shape = ShapeLine2
        Me.XrShape1.SizeF = New System.Drawing.SizeF(690.0!, 2.0!)
        Me.XrShape1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.BorderColor = System.Drawing.Color.Black
        Me.XrLabel2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.BorderWidth = 1.0!
        Me.XrLabel2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(sumCount([R_SSN][].Count()) > 1, 'Record Counts:  ' + sumCount([R_SSN][]." & _
                        "Count()), 'Record Count:  ' + sumCount([R_SSN][].Count()))")})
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
        'XrLabel3
        '
        Me.XrLabel3.BorderColor = System.Drawing.Color.Black
        Me.XrLabel3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.BorderWidth = 1.0!
        Me.XrLabel3.CanShrink = True
        Me.XrLabel3.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel3.KeepTogether = True
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 5.0!)
        Me.XrLabel3.Multiline = True
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(80.0!, 44.0!)
        Me.XrLabel3.Text = "1098-T 2024"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.BorderColor = System.Drawing.Color.Black
        Me.XrLabel4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.BorderWidth = 1.0!
        Me.XrLabel4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[P_NAME] + ' ' + [P_NAME2]")})
        Me.XrLabel4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel4.KeepTogether = True
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(155.0!, 5.0!)
        Me.XrLabel4.Multiline = True
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(400.0!, 25.0!)
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel5
        '
        Me.XrLabel5.BorderColor = System.Drawing.Color.Black
        Me.XrLabel5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.BorderWidth = 1.0!
        Me.XrLabel5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[FEDERALID]")})
        Me.XrLabel5.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.XrLabel5.KeepTogether = True
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(280.0!, 31.0!)
        Me.XrLabel5.Multiline = True
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(145.0!, 20.0!)
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupFooter1
        '
        Me.GroupFooter1.GroupUnion = DevExpress.XtraReports.UI.GroupFooterUnion.WithLastDetail
        Me.GroupFooter1.HeightF = 0.0!
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBandExceptFirstEntry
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
        Me.Line2.SizeF = New System.Drawing.SizeF(723.0!, 4.0!)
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
        'rpt_info1098t
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.BottomMargin, Me.Detail, Me.DetailReport, Me.PageHeader, Me.PageFooter})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1})
        Me.DataMember = "viewForm1098tPerRecipientPerFiler"
        Me.DataSource = Me.SqlDataSource1
        Me.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 37)
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.Title, Me.DetailCaption1, Me.DetailData1, Me.DetailData3_Odd, Me.PageInfo})
        Me.Version = "21.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Private WithEvents Title As DevExpress.XtraReports.UI.XRControlStyle
    Private WithEvents DetailCaption1 As DevExpress.XtraReports.UI.XRControlStyle
    Private WithEvents DetailData1 As DevExpress.XtraReports.UI.XRControlStyle
    Private WithEvents DetailData3_Odd As DevExpress.XtraReports.UI.XRControlStyle
    Private WithEvents PageInfo As DevExpress.XtraReports.UI.XRControlStyle
    Private WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Private WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Private WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Private WithEvents DetailReport As DevExpress.XtraReports.UI.DetailReportBand
    Private WithEvents Detail1 As DevExpress.XtraReports.UI.DetailBand
    Private WithEvents Textbox14 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox16 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox20 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents RENTS As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents R_SSN As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents ACCT_NO As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox23 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents FEDTX_WH As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox21 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox158 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox24 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents FISH_BOAT As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox13 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox25 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents MED_PMTS As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox151 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox26 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents NONEE_COM As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox15 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox153 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox17 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox156 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox154 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox19 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox157 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox30 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents CROP_INS As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents PERSID As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents ID_CLIENT As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox18 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox155 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line3 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Private WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Private WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Private WithEvents TxtTitle As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtDate As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line2 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Private WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Private WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Private WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents XrShape1 As DevExpress.XtraReports.UI.XRShape
End Class
