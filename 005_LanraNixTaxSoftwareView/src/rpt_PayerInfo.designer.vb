<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class rpt_PayerInfo
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_PayerInfo))
        Dim XrGroupSortingSummary1 As DevExpress.XtraReports.UI.XRGroupSortingSummary = New DevExpress.XtraReports.UI.XRGroupSortingSummary()
        Dim GroupHeaderBand1_SummaryItem1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim OtherShape1 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim OtherShape2 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ReportFooter_SummaryItem1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim ReportFooter_SummaryItem2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.Details1_table = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.COMPFEDID1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.R_SSN = New DevExpress.XtraReports.UI.XRTableCell()
        Me.R_FNAME = New DevExpress.XtraReports.UI.XRTableCell()
        Me.RecAddress1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PERSID = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.GroupHeaderBand1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.Rectangle1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line3 = New DevExpress.XtraReports.UI.XRShape()
        Me.Textbox20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TaxId = New DevExpress.XtraReports.UI.XRLabel()
        Me.officeCode = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Kind = New DevExpress.XtraReports.UI.XRLabel()
        Me.name1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Type = New DevExpress.XtraReports.UI.XRLabel()
        Me.name2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.contactname = New DevExpress.XtraReports.UI.XRLabel()
        Me.address1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Phone = New DevExpress.XtraReports.UI.XRLabel()
        Me.city = New DevExpress.XtraReports.UI.XRLabel()
        Me.CompContactEmail = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooterBand1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.Line2 = New DevExpress.XtraReports.UI.XRShape()
        Me.txtDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.TxtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.Details1_table, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Details1_table})
        Me.Detail.HeightF = 29.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Details1_table
        '
        Me.Details1_table.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 0.0!)
        Me.Details1_table.Name = "Details1_table"
        Me.Details1_table.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.Details1_table.SizeF = New System.Drawing.SizeF(725.0!, 28.51!)
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.COMPFEDID1, Me.R_SSN, Me.R_FNAME, Me.RecAddress1, Me.PERSID})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'COMPFEDID1
        '
        Me.COMPFEDID1.BorderColor = System.Drawing.Color.Black
        Me.COMPFEDID1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.COMPFEDID1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.COMPFEDID1.BorderWidth = 1.0!
        Me.COMPFEDID1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[COMPFEDID]")})
        Me.COMPFEDID1.KeepTogether = True
        Me.COMPFEDID1.Name = "COMPFEDID1"
        Me.COMPFEDID1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.COMPFEDID1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.COMPFEDID1.Visible = False
        Me.COMPFEDID1.Weight = 0.01064100728885157R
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
        Me.R_SSN.Name = "R_SSN"
        Me.R_SSN.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.R_SSN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.R_SSN.Weight = 0.12039054812713104R
        '
        'R_FNAME
        '
        Me.R_FNAME.BorderColor = System.Drawing.Color.Black
        Me.R_FNAME.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.R_FNAME.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.R_FNAME.BorderWidth = 1.0!
        Me.R_FNAME.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[R_FNAME] + ' ' + [R_MNAME] + ' ' + [R_LNAME] + ' ' + [R_SUFFIX] + '   ' + [R_NAME2" &
                "]")})
        Me.R_FNAME.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.R_FNAME.KeepTogether = True
        Me.R_FNAME.Name = "R_FNAME"
        Me.R_FNAME.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.R_FNAME.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.R_FNAME.Weight = 0.4113343673697959R
        '
        'RecAddress1
        '
        Me.RecAddress1.BorderColor = System.Drawing.Color.Black
        Me.RecAddress1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.RecAddress1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.RecAddress1.BorderWidth = 1.0!
        Me.RecAddress1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[RecAddress1] + ' ' + [RecAddress2] + ', ' + [RecCity] + ', ' + [RecState] + ' ' + [" &
                "RecZip]")})
        Me.RecAddress1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.RecAddress1.KeepTogether = True
        Me.RecAddress1.Name = "RecAddress1"
        Me.RecAddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.RecAddress1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.RecAddress1.Weight = 0.4552427711418323R
        '
        'PERSID
        '
        Me.PERSID.BorderColor = System.Drawing.Color.Black
        Me.PERSID.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.PERSID.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PERSID.BorderWidth = 1.0!
        Me.PERSID.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PERSID]")})
        Me.PERSID.KeepTogether = True
        Me.PERSID.Name = "PERSID"
        Me.PERSID.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.PERSID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.PERSID.Visible = False
        Me.PERSID.Weight = 0.002405446550883408R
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
        Table1.Name = "vwRecipients"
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
        ColumnExpression12.ColumnName = "PERSID"
        ColumnExpression12.Table = Table1
        Column12.Expression = ColumnExpression12
        ColumnExpression13.ColumnName = "R_SSN"
        ColumnExpression13.Table = Table1
        Column13.Expression = ColumnExpression13
        ColumnExpression14.ColumnName = "R_NAME2"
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
        ColumnExpression19.ColumnName = "RecAddress1"
        ColumnExpression19.Table = Table1
        Column19.Expression = ColumnExpression19
        ColumnExpression20.ColumnName = "RecAddress2"
        ColumnExpression20.Table = Table1
        Column20.Expression = ColumnExpression20
        ColumnExpression21.ColumnName = "RecCity"
        ColumnExpression21.Table = Table1
        Column21.Expression = ColumnExpression21
        ColumnExpression22.ColumnName = "RecState"
        ColumnExpression22.Table = Table1
        Column22.Expression = ColumnExpression22
        ColumnExpression23.ColumnName = "RecZip"
        ColumnExpression23.Table = Table1
        Column23.Expression = ColumnExpression23
        ColumnExpression24.ColumnName = "CompContactName"
        ColumnExpression24.Table = Table1
        Column24.Expression = ColumnExpression24
        ColumnExpression25.ColumnName = "CompKindOfPayer"
        ColumnExpression25.Table = Table1
        Column25.Expression = ColumnExpression25
        ColumnExpression26.ColumnName = "CompKindOfEmployer"
        ColumnExpression26.Table = Table1
        Column26.Expression = ColumnExpression26
        ColumnExpression27.ColumnName = "EMail"
        ColumnExpression27.Table = Table1
        Column27.Expression = ColumnExpression27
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
        SelectQuery1.Name = "vwRecipients"
        SelectQuery1.Tables.Add(Table1)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery1})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'GroupHeaderBand1
        '
        Me.GroupHeaderBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Rectangle1})
        Me.GroupHeaderBand1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("P_NAME", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending), New DevExpress.XtraReports.UI.GroupField("FEDERALID", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeaderBand1.GroupUnion = DevExpress.XtraReports.UI.GroupUnion.WithFirstDetail
        Me.GroupHeaderBand1.HeightF = 195.0!
        Me.GroupHeaderBand1.KeepTogether = True
        Me.GroupHeaderBand1.Name = "GroupHeaderBand1"
        Me.GroupHeaderBand1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
        XrGroupSortingSummary1.Enabled = True
        XrGroupSortingSummary1.Function = DevExpress.XtraReports.UI.SortingSummaryFunction.Count
        Me.GroupHeaderBand1.SortingSummary = XrGroupSortingSummary1
        '
        'Rectangle1
        '
        Me.Rectangle1.BorderColor = System.Drawing.Color.Black
        Me.Rectangle1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Rectangle1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Rectangle1.BorderWidth = 1.0!
        Me.Rectangle1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2, Me.Line3, Me.Textbox20, Me.Textbox3, Me.Textbox6, Me.TaxId, Me.officeCode, Me.Textbox8, Me.Kind, Me.name1, Me.Textbox4, Me.Type, Me.name2, Me.Textbox7, Me.contactname, Me.address1, Me.Textbox5, Me.Phone, Me.city, Me.CompContactEmail, Me.Textbox19})
        Me.Rectangle1.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 5.0!)
        Me.Rectangle1.Name = "Rectangle1"
        Me.Rectangle1.SizeF = New System.Drawing.SizeF(730.0!, 188.0!)
        '
        'XrLabel2
        '
        Me.XrLabel2.BorderColor = System.Drawing.Color.Black
        Me.XrLabel2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.BorderWidth = 1.0!
        Me.XrLabel2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(sumCount([R_SSN][].Count()) > 1, 'Recipients:  ' + sumCount([R_SSN][].Count()), 'Rec" &
                "ipient:  ' + sumCount([R_SSN][].Count()))")})
        Me.XrLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.KeepTogether = True
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(568.9!, 165.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(143.0!, 16.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        GroupHeaderBand1_SummaryItem1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel2.Summary = GroupHeaderBand1_SummaryItem1
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Line3
        '
        Me.Line3.Angle = 90
        Me.Line3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line3.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Line3.ForeColor = System.Drawing.Color.Black
        Me.Line3.LocationFloat = New DevExpress.Utils.PointFloat(20.0!, 182.0!)
        Me.Line3.Name = "Line3"
        Me.Line3.Shape = OtherShape1
        Me.Line3.SizeF = New System.Drawing.SizeF(700.0!, 2.0!)
        Me.Line3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox20
        '
        Me.Textbox20.BorderColor = System.Drawing.Color.Black
        Me.Textbox20.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox20.BorderWidth = 1.0!
        Me.Textbox20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Textbox20.KeepTogether = True
        Me.Textbox20.LocationFloat = New DevExpress.Utils.PointFloat(7.5!, 0.0!)
        Me.Textbox20.Multiline = True
        Me.Textbox20.Name = "Textbox20"
        Me.Textbox20.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox20.SizeF = New System.Drawing.SizeF(243.75!, 20.0!)
        Me.Textbox20.Text = "Payer's Information"
        Me.Textbox20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox3
        '
        Me.Textbox3.BorderColor = System.Drawing.Color.Black
        Me.Textbox3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox3.BorderWidth = 1.0!
        Me.Textbox3.KeepTogether = True
        Me.Textbox3.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 20.0!)
        Me.Textbox3.Multiline = True
        Me.Textbox3.Name = "Textbox3"
        Me.Textbox3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox3.SizeF = New System.Drawing.SizeF(70.0!, 20.0!)
        Me.Textbox3.Text = "Tax Id:"
        Me.Textbox3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox6
        '
        Me.Textbox6.BorderColor = System.Drawing.Color.Black
        Me.Textbox6.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox6.BorderWidth = 1.0!
        Me.Textbox6.KeepTogether = True
        Me.Textbox6.LocationFloat = New DevExpress.Utils.PointFloat(389.3!, 20.0!)
        Me.Textbox6.Multiline = True
        Me.Textbox6.Name = "Textbox6"
        Me.Textbox6.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox6.SizeF = New System.Drawing.SizeF(95.0!, 20.0!)
        Me.Textbox6.Text = "Office Code:"
        Me.Textbox6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TaxId
        '
        Me.TaxId.BorderColor = System.Drawing.Color.Black
        Me.TaxId.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.TaxId.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.TaxId.BorderWidth = 1.0!
        Me.TaxId.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[FEDERALID]")})
        Me.TaxId.Font = New System.Drawing.Font("Times New Roman", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxId.KeepTogether = True
        Me.TaxId.LocationFloat = New DevExpress.Utils.PointFloat(90.0!, 20.0!)
        Me.TaxId.Multiline = True
        Me.TaxId.Name = "TaxId"
        Me.TaxId.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.TaxId.SizeF = New System.Drawing.SizeF(150.0!, 20.0!)
        Me.TaxId.StylePriority.UseFont = False
        Me.TaxId.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'officeCode
        '
        Me.officeCode.BorderColor = System.Drawing.Color.Black
        Me.officeCode.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.officeCode.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.officeCode.BorderWidth = 1.0!
        Me.officeCode.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Location]")})
        Me.officeCode.KeepTogether = True
        Me.officeCode.LocationFloat = New DevExpress.Utils.PointFloat(486.9!, 20.0!)
        Me.officeCode.Multiline = True
        Me.officeCode.Name = "officeCode"
        Me.officeCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.officeCode.SizeF = New System.Drawing.SizeF(100.0!, 20.0!)
        Me.officeCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox8
        '
        Me.Textbox8.BorderColor = System.Drawing.Color.Black
        Me.Textbox8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox8.BorderWidth = 1.0!
        Me.Textbox8.KeepTogether = True
        Me.Textbox8.LocationFloat = New DevExpress.Utils.PointFloat(389.3!, 41.0!)
        Me.Textbox8.Multiline = True
        Me.Textbox8.Name = "Textbox8"
        Me.Textbox8.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox8.SizeF = New System.Drawing.SizeF(95.0!, 22.0!)
        Me.Textbox8.Text = "Payer Type:"
        Me.Textbox8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Kind
        '
        Me.Kind.BorderColor = System.Drawing.Color.Black
        Me.Kind.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Kind.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Kind.BorderWidth = 1.0!
        Me.Kind.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CompKindOfPayer]")})
        Me.Kind.KeepTogether = True
        Me.Kind.LocationFloat = New DevExpress.Utils.PointFloat(486.9!, 41.0!)
        Me.Kind.Multiline = True
        Me.Kind.Name = "Kind"
        Me.Kind.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Kind.SizeF = New System.Drawing.SizeF(220.0!, 22.0!)
        Me.Kind.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'name1
        '
        Me.name1.BorderColor = System.Drawing.Color.Black
        Me.name1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.name1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.name1.BorderWidth = 1.0!
        Me.name1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[P_NAME]")})
        Me.name1.Font = New System.Drawing.Font("Times New Roman", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.name1.KeepTogether = True
        Me.name1.LocationFloat = New DevExpress.Utils.PointFloat(90.0!, 41.0!)
        Me.name1.Multiline = True
        Me.name1.Name = "name1"
        Me.name1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.name1.SizeF = New System.Drawing.SizeF(275.0!, 20.0!)
        Me.name1.StylePriority.UseFont = False
        Me.name1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox4
        '
        Me.Textbox4.BorderColor = System.Drawing.Color.Black
        Me.Textbox4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox4.BorderWidth = 1.0!
        Me.Textbox4.KeepTogether = True
        Me.Textbox4.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 41.0!)
        Me.Textbox4.Multiline = True
        Me.Textbox4.Name = "Textbox4"
        Me.Textbox4.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox4.SizeF = New System.Drawing.SizeF(70.0!, 20.0!)
        Me.Textbox4.Text = "Name:"
        Me.Textbox4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Type
        '
        Me.Type.BorderColor = System.Drawing.Color.Black
        Me.Type.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Type.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Type.BorderWidth = 1.0!
        Me.Type.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CompKindOfEmployer]")})
        Me.Type.KeepTogether = True
        Me.Type.LocationFloat = New DevExpress.Utils.PointFloat(486.9!, 64.0!)
        Me.Type.Multiline = True
        Me.Type.Name = "Type"
        Me.Type.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Type.SizeF = New System.Drawing.SizeF(220.0!, 22.0!)
        Me.Type.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'name2
        '
        Me.name2.BorderColor = System.Drawing.Color.Black
        Me.name2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.name2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.name2.BorderWidth = 1.0!
        Me.name2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[P_NAME2]")})
        Me.name2.Font = New System.Drawing.Font("Times New Roman", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.name2.KeepTogether = True
        Me.name2.LocationFloat = New DevExpress.Utils.PointFloat(90.0!, 62.0!)
        Me.name2.Multiline = True
        Me.name2.Name = "name2"
        Me.name2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.name2.SizeF = New System.Drawing.SizeF(275.0!, 20.0!)
        Me.name2.StylePriority.UseFont = False
        Me.name2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox7
        '
        Me.Textbox7.BorderColor = System.Drawing.Color.Black
        Me.Textbox7.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox7.BorderWidth = 1.0!
        Me.Textbox7.KeepTogether = True
        Me.Textbox7.LocationFloat = New DevExpress.Utils.PointFloat(389.3!, 89.0!)
        Me.Textbox7.Multiline = True
        Me.Textbox7.Name = "Textbox7"
        Me.Textbox7.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox7.SizeF = New System.Drawing.SizeF(95.0!, 22.0!)
        Me.Textbox7.Text = "Contact Info:"
        Me.Textbox7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'contactname
        '
        Me.contactname.BorderColor = System.Drawing.Color.Black
        Me.contactname.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.contactname.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.contactname.BorderWidth = 1.0!
        Me.contactname.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CompContactName]")})
        Me.contactname.KeepTogether = True
        Me.contactname.LocationFloat = New DevExpress.Utils.PointFloat(486.9!, 89.0!)
        Me.contactname.Multiline = True
        Me.contactname.Name = "contactname"
        Me.contactname.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.contactname.SizeF = New System.Drawing.SizeF(220.0!, 22.0!)
        Me.contactname.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'address1
        '
        Me.address1.BorderColor = System.Drawing.Color.Black
        Me.address1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.address1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.address1.BorderWidth = 1.0!
        Me.address1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[P_ADDRLN1] + ' ' + [P_ADDRLN2]")})
        Me.address1.KeepTogether = True
        Me.address1.LocationFloat = New DevExpress.Utils.PointFloat(90.0!, 90.0!)
        Me.address1.Multiline = True
        Me.address1.Name = "address1"
        Me.address1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.address1.SizeF = New System.Drawing.SizeF(275.0!, 20.0!)
        Me.address1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox5
        '
        Me.Textbox5.BorderColor = System.Drawing.Color.Black
        Me.Textbox5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox5.BorderWidth = 1.0!
        Me.Textbox5.KeepTogether = True
        Me.Textbox5.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 90.0!)
        Me.Textbox5.Multiline = True
        Me.Textbox5.Name = "Textbox5"
        Me.Textbox5.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox5.SizeF = New System.Drawing.SizeF(70.0!, 20.0!)
        Me.Textbox5.Text = "Address:"
        Me.Textbox5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Phone
        '
        Me.Phone.BorderColor = System.Drawing.Color.Black
        Me.Phone.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Phone.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Phone.BorderWidth = 1.0!
        Me.Phone.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Phone]")})
        Me.Phone.KeepTogether = True
        Me.Phone.LocationFloat = New DevExpress.Utils.PointFloat(486.9!, 112.0!)
        Me.Phone.Multiline = True
        Me.Phone.Name = "Phone"
        Me.Phone.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Phone.SizeF = New System.Drawing.SizeF(220.0!, 22.0!)
        Me.Phone.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'city
        '
        Me.city.BorderColor = System.Drawing.Color.Black
        Me.city.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.city.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.city.BorderWidth = 1.0!
        Me.city.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[FilerCity] + ', ' + [FilerState] + ' ' + [FilerZip]")})
        Me.city.KeepTogether = True
        Me.city.LocationFloat = New DevExpress.Utils.PointFloat(90.0!, 111.0!)
        Me.city.Multiline = True
        Me.city.Name = "city"
        Me.city.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.city.SizeF = New System.Drawing.SizeF(275.0!, 20.0!)
        Me.city.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'CompContactEmail
        '
        Me.CompContactEmail.BorderColor = System.Drawing.Color.Black
        Me.CompContactEmail.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.CompContactEmail.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CompContactEmail.BorderWidth = 1.0!
        Me.CompContactEmail.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[EMail]")})
        Me.CompContactEmail.KeepTogether = True
        Me.CompContactEmail.LocationFloat = New DevExpress.Utils.PointFloat(486.9!, 135.0!)
        Me.CompContactEmail.Multiline = True
        Me.CompContactEmail.Name = "CompContactEmail"
        Me.CompContactEmail.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.CompContactEmail.SizeF = New System.Drawing.SizeF(220.0!, 22.0!)
        Me.CompContactEmail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox19
        '
        Me.Textbox19.BorderColor = System.Drawing.Color.Black
        Me.Textbox19.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox19.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox19.BorderWidth = 1.0!
        Me.Textbox19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Textbox19.KeepTogether = True
        Me.Textbox19.LocationFloat = New DevExpress.Utils.PointFloat(20.0!, 163.0!)
        Me.Textbox19.Multiline = True
        Me.Textbox19.Name = "Textbox19"
        Me.Textbox19.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox19.SizeF = New System.Drawing.SizeF(243.75!, 17.0!)
        Me.Textbox19.Text = "Recipient's Information"
        Me.Textbox19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        Me.PageHeader.HeightF = 50.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Line2
        '
        Me.Line2.Angle = 90
        Me.Line2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Line2.ForeColor = System.Drawing.Color.Black
        Me.Line2.LineWidth = 2
        Me.Line2.LocationFloat = New DevExpress.Utils.PointFloat(16.27!, 45.0!)
        Me.Line2.Name = "Line2"
        Me.Line2.Shape = OtherShape2
        Me.Line2.SizeF = New System.Drawing.SizeF(716.46!, 2.0!)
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
        Me.txtDate.LocationFloat = New DevExpress.Utils.PointFloat(621.95!, 15.0!)
        Me.txtDate.Multiline = True
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.txtDate.SizeF = New System.Drawing.SizeF(106.25!, 25.0!)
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
        Me.TxtTitle.LocationFloat = New DevExpress.Utils.PointFloat(150.0!, 10.0!)
        Me.TxtTitle.Multiline = True
        Me.TxtTitle.Name = "TxtTitle"
        Me.TxtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.TxtTitle.SizeF = New System.Drawing.SizeF(450.0!, 30.0!)
        Me.TxtTitle.Text = "Payer/Recipient List"
        Me.TxtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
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
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3, Me.Textbox12, Me.XrLabel1})
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLabel3
        '
        Me.XrLabel3.CanShrink = True
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(45.0!, 15.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(234.5!, 23.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "In this report,  "
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Textbox12
        '
        Me.Textbox12.BorderColor = System.Drawing.Color.Black
        Me.Textbox12.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox12.BorderWidth = 1.0!
        Me.Textbox12.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "'Total Recipients:  ' + sumCount([R_SSN].count())")})
        Me.Textbox12.Font = New System.Drawing.Font("Times New Roman", 10.2!, System.Drawing.FontStyle.Bold)
        Me.Textbox12.KeepTogether = True
        Me.Textbox12.LocationFloat = New DevExpress.Utils.PointFloat(143.748!, 68.0!)
        Me.Textbox12.Multiline = True
        Me.Textbox12.Name = "Textbox12"
        Me.Textbox12.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox12.SizeF = New System.Drawing.SizeF(234.502!, 22.0!)
        Me.Textbox12.StylePriority.UseFont = False
        Me.Textbox12.StylePriority.UseTextAlignment = False
        ReportFooter_SummaryItem1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.Textbox12.Summary = ReportFooter_SummaryItem1
        Me.Textbox12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "'Total Payers:  ' + sumDCount([COMPFEDID])")})
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(143.75!, 42.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(234.5!, 23.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        ReportFooter_SummaryItem2.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.XrLabel1.Summary = ReportFooter_SummaryItem2
        Me.XrLabel1.Text = "XrLabel1"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'rpt_PayerInfo
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GroupHeaderBand1, Me.GroupFooterBand1, Me.PageHeader, Me.PageFooter, Me.ReportFooter})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1})
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 37, 37)
        Me.Version = "21.2"
        CType(Me.Details1_table, System.ComponentModel.ISupportInitialize).EndInit()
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
    Private WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Private WithEvents Rectangle1 As DevExpress.XtraReports.UI.XRPanel
    Private WithEvents Textbox20 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox3 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox6 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents TaxId As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents officeCode As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox8 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Kind As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents name1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox4 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Type As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents name2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox7 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents contactname As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents address1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox5 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Phone As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents city As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents CompContactEmail As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox19 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Details1_table As DevExpress.XtraReports.UI.XRTable
    Private WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents COMPFEDID1 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents R_SSN As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents R_FNAME As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents RecAddress1 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents PERSID As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents Line2 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents txtDate As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents TxtTitle As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line3 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Private WithEvents Textbox12 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
End Class
