<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpt_ErrorList
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the DevExpress - Report Designer
    'It can be modified using the DevExpress - Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ShapeLine1 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim SelectQuery2 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column2 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression2 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table2 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column3 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_ErrorList))
        Dim ShapeLine2 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine3 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.DetailBand1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.Details_table = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Rectangle1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.Textbox13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.FirstName1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TaxId1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.CompanyName1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Address11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.City1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ValidationError1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line1 = New DevExpress.XtraReports.UI.XRShape()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.DataSetReports = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.PageHeaderBand1 = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.TxtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line2 = New DevExpress.XtraReports.UI.XRShape()
        Me.PageFooterBand1 = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.TxtTitle3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line3 = New DevExpress.XtraReports.UI.XRShape()
        Me.Textbox2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.FileType = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TxtTitle2 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.Details_table, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.HeightF = 50.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.HeightF = 35.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'DetailBand1
        '
        Me.DetailBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Details_table})
        Me.DetailBand1.HeightF = 150.0!
        Me.DetailBand1.KeepTogetherWithDetailReports = True
        Me.DetailBand1.MultiColumn.ColumnSpacing = 50.0!
        Me.DetailBand1.Name = "DetailBand1"
        '
        'Details_table
        '
        Me.Details_table.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 0.0!)
        Me.Details_table.Name = "Details_table"
        Me.Details_table.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.Details_table.SizeF = New System.Drawing.SizeF(687.5!, 145.0!)
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0226146216569534R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Rectangle1})
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Weight = 1.0R
        '
        'Rectangle1
        '
        Me.Rectangle1.BorderColor = System.Drawing.Color.Black
        Me.Rectangle1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Rectangle1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Rectangle1.BorderWidth = 1.0!
        Me.Rectangle1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Textbox13, Me.Textbox14, Me.FirstName1, Me.TaxId1, Me.CompanyName1, Me.Address11, Me.Textbox15, Me.City1, Me.Textbox7, Me.ValidationError1, Me.Line1})
        Me.Rectangle1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.Rectangle1.Name = "Rectangle1"
        Me.Rectangle1.SizeF = New System.Drawing.SizeF(682.5!, 140.0!)
        '
        'Textbox13
        '
        Me.Textbox13.BorderColor = System.Drawing.Color.Black
        Me.Textbox13.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox13.BorderWidth = 1.0!
        Me.Textbox13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Textbox13.KeepTogether = True
        Me.Textbox13.LocationFloat = New DevExpress.Utils.PointFloat(33.12!, 11.38!)
        Me.Textbox13.Multiline = True
        Me.Textbox13.Name = "Textbox13"
        Me.Textbox13.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox13.SizeF = New System.Drawing.SizeF(45.0!, 21.0!)
        Me.Textbox13.StylePriority.UseTextAlignment = False
        Me.Textbox13.Text = "Name:"
        Me.Textbox13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox14
        '
        Me.Textbox14.BorderColor = System.Drawing.Color.Black
        Me.Textbox14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox14.BorderWidth = 1.0!
        Me.Textbox14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Textbox14.KeepTogether = True
        Me.Textbox14.LocationFloat = New DevExpress.Utils.PointFloat(343.12!, 11.38!)
        Me.Textbox14.Multiline = True
        Me.Textbox14.Name = "Textbox14"
        Me.Textbox14.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox14.SizeF = New System.Drawing.SizeF(63.54!, 21.0!)
        Me.Textbox14.StylePriority.UseTextAlignment = False
        Me.Textbox14.Text = "Tax Id:  "
        Me.Textbox14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'FirstName1
        '
        Me.FirstName1.BorderColor = System.Drawing.Color.Black
        Me.FirstName1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.FirstName1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.FirstName1.BorderWidth = 1.0!
        Me.FirstName1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[FirstName] + ' ' + [LastName]")})
        Me.FirstName1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FirstName1.KeepTogether = True
        Me.FirstName1.LocationFloat = New DevExpress.Utils.PointFloat(79.99999!, 12.0!)
        Me.FirstName1.Multiline = True
        Me.FirstName1.Name = "FirstName1"
        Me.FirstName1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.FirstName1.SizeF = New System.Drawing.SizeF(250.0!, 20.0!)
        Me.FirstName1.StylePriority.UseTextAlignment = False
        Me.FirstName1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TaxId1
        '
        Me.TaxId1.BorderColor = System.Drawing.Color.Black
        Me.TaxId1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.TaxId1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.TaxId1.BorderWidth = 1.0!
        Me.TaxId1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[TaxId]")})
        Me.TaxId1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.TaxId1.KeepTogether = True
        Me.TaxId1.LocationFloat = New DevExpress.Utils.PointFloat(413.12!, 12.0!)
        Me.TaxId1.Multiline = True
        Me.TaxId1.Name = "TaxId1"
        Me.TaxId1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.TaxId1.SizeF = New System.Drawing.SizeF(125.0!, 20.0!)
        Me.TaxId1.StylePriority.UseTextAlignment = False
        Me.TaxId1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'CompanyName1
        '
        Me.CompanyName1.BorderColor = System.Drawing.Color.Black
        Me.CompanyName1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.CompanyName1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CompanyName1.BorderWidth = 1.0!
        Me.CompanyName1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CompanyName]")})
        Me.CompanyName1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.CompanyName1.KeepTogether = True
        Me.CompanyName1.LocationFloat = New DevExpress.Utils.PointFloat(79.99999!, 33.0!)
        Me.CompanyName1.Multiline = True
        Me.CompanyName1.Name = "CompanyName1"
        Me.CompanyName1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.CompanyName1.SizeF = New System.Drawing.SizeF(250.0!, 20.0!)
        Me.CompanyName1.StylePriority.UseTextAlignment = False
        Me.CompanyName1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Address11
        '
        Me.Address11.BorderColor = System.Drawing.Color.Black
        Me.Address11.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Address11.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Address11.BorderWidth = 1.0!
        Me.Address11.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[Address1] + ' ' + [Address2]")})
        Me.Address11.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Address11.KeepTogether = True
        Me.Address11.LocationFloat = New DevExpress.Utils.PointFloat(413.12!, 33.0!)
        Me.Address11.Multiline = True
        Me.Address11.Name = "Address11"
        Me.Address11.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Address11.SizeF = New System.Drawing.SizeF(245.0!, 20.0!)
        Me.Address11.StylePriority.UseTextAlignment = False
        Me.Address11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox15
        '
        Me.Textbox15.BorderColor = System.Drawing.Color.Black
        Me.Textbox15.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox15.BorderWidth = 1.0!
        Me.Textbox15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Textbox15.KeepTogether = True
        Me.Textbox15.LocationFloat = New DevExpress.Utils.PointFloat(343.12!, 33.0!)
        Me.Textbox15.Multiline = True
        Me.Textbox15.Name = "Textbox15"
        Me.Textbox15.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox15.SizeF = New System.Drawing.SizeF(63.54!, 21.0!)
        Me.Textbox15.StylePriority.UseTextAlignment = False
        Me.Textbox15.Text = "Address:"
        Me.Textbox15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'City1
        '
        Me.City1.BorderColor = System.Drawing.Color.Black
        Me.City1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.City1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.City1.BorderWidth = 1.0!
        Me.City1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[City] + ', ' + [State] + ' ' + [Zip]")})
        Me.City1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.City1.KeepTogether = True
        Me.City1.LocationFloat = New DevExpress.Utils.PointFloat(413.12!, 54.0!)
        Me.City1.Multiline = True
        Me.City1.Name = "City1"
        Me.City1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.City1.SizeF = New System.Drawing.SizeF(245.0!, 20.0!)
        Me.City1.StylePriority.UseTextAlignment = False
        Me.City1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox7
        '
        Me.Textbox7.BorderColor = System.Drawing.Color.Black
        Me.Textbox7.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox7.BorderWidth = 1.0!
        Me.Textbox7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Textbox7.KeepTogether = True
        Me.Textbox7.LocationFloat = New DevExpress.Utils.PointFloat(118.12!, 82.0!)
        Me.Textbox7.Multiline = True
        Me.Textbox7.Name = "Textbox7"
        Me.Textbox7.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox7.SizeF = New System.Drawing.SizeF(100.0!, 20.0!)
        Me.Textbox7.StylePriority.UseTextAlignment = False
        Me.Textbox7.Text = "Errors:"
        Me.Textbox7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ValidationError1
        '
        Me.ValidationError1.BorderColor = System.Drawing.Color.Black
        Me.ValidationError1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.ValidationError1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.ValidationError1.BorderWidth = 1.0!
        Me.ValidationError1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Replace(Replace([ValidationError], 'Error |', ''), '.|', NewLine()) " & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.ValidationError1.KeepTogether = True
        Me.ValidationError1.LocationFloat = New DevExpress.Utils.PointFloat(138.12!, 103.0!)
        Me.ValidationError1.Multiline = True
        Me.ValidationError1.Name = "ValidationError1"
        Me.ValidationError1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.ValidationError1.SizeF = New System.Drawing.SizeF(516.67!, 22.0!)
        Me.ValidationError1.StylePriority.UseTextAlignment = False
        Me.ValidationError1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Line1
        '
        Me.Line1.Angle = 90
        Me.Line1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.Line1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Line1.ForeColor = System.Drawing.Color.Black
        Me.Line1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.Line1.LocationFloat = New DevExpress.Utils.PointFloat(33.12!, 132.0!)
        Me.Line1.Name = "Line1"
        Me.Line1.Shape = ShapeLine1
        Me.Line1.SizeF = New System.Drawing.SizeF(636.0!, 2.0!)
        Me.Line1.StylePriority.UseBorderDashStyle = False
        Me.Line1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "TaxSoftware_2024"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        ColumnExpression2.ColumnName = "Id"
        Table2.Name = "vwExcelErrors"
        ColumnExpression2.Table = Table2
        Column2.Expression = ColumnExpression2
        ColumnExpression3.ColumnName = "P_NAME"
        ColumnExpression3.Table = Table2
        Column3.Expression = ColumnExpression3
        ColumnExpression11.ColumnName = "P_NAME2"
        ColumnExpression11.Table = Table2
        Column11.Expression = ColumnExpression11
        ColumnExpression12.ColumnName = "Location"
        ColumnExpression12.Table = Table2
        Column12.Expression = ColumnExpression12
        ColumnExpression13.ColumnName = "FEDERALID"
        ColumnExpression13.Table = Table2
        Column13.Expression = ColumnExpression13
        ColumnExpression14.ColumnName = "TaxId"
        ColumnExpression14.Table = Table2
        Column14.Expression = ColumnExpression14
        ColumnExpression15.ColumnName = "FirstName"
        ColumnExpression15.Table = Table2
        Column15.Expression = ColumnExpression15
        ColumnExpression16.ColumnName = "LastName"
        ColumnExpression16.Table = Table2
        Column16.Expression = ColumnExpression16
        ColumnExpression17.ColumnName = "CompanyName"
        ColumnExpression17.Table = Table2
        Column17.Expression = ColumnExpression17
        ColumnExpression18.ColumnName = "Address1"
        ColumnExpression18.Table = Table2
        Column18.Expression = ColumnExpression18
        ColumnExpression19.ColumnName = "Address2"
        ColumnExpression19.Table = Table2
        Column19.Expression = ColumnExpression19
        ColumnExpression20.ColumnName = "City"
        ColumnExpression20.Table = Table2
        Column20.Expression = ColumnExpression20
        ColumnExpression21.ColumnName = "State"
        ColumnExpression21.Table = Table2
        Column21.Expression = ColumnExpression21
        ColumnExpression22.ColumnName = "Zip"
        ColumnExpression22.Table = Table2
        Column22.Expression = ColumnExpression22
        ColumnExpression23.ColumnName = "FileType"
        ColumnExpression23.Table = Table2
        Column23.Expression = ColumnExpression23
        ColumnExpression24.ColumnName = "ValidationError"
        ColumnExpression24.Table = Table2
        Column24.Expression = ColumnExpression24
        SelectQuery2.Columns.Add(Column2)
        SelectQuery2.Columns.Add(Column3)
        SelectQuery2.Columns.Add(Column11)
        SelectQuery2.Columns.Add(Column12)
        SelectQuery2.Columns.Add(Column13)
        SelectQuery2.Columns.Add(Column14)
        SelectQuery2.Columns.Add(Column15)
        SelectQuery2.Columns.Add(Column16)
        SelectQuery2.Columns.Add(Column17)
        SelectQuery2.Columns.Add(Column18)
        SelectQuery2.Columns.Add(Column19)
        SelectQuery2.Columns.Add(Column20)
        SelectQuery2.Columns.Add(Column21)
        SelectQuery2.Columns.Add(Column22)
        SelectQuery2.Columns.Add(Column23)
        SelectQuery2.Columns.Add(Column24)
        SelectQuery2.Name = "vwExcelErrors"
        SelectQuery2.Tables.Add(Table2)
        Me.SqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery2})
        Me.SqlDataSource1.ResultSchemaSerializable = resources.GetString("SqlDataSource1.ResultSchemaSerializable")
        '
        'DataSetReports
        '
        Me.DataSetReports.ConnectionName = "Connection"
        Me.DataSetReports.Name = "DataSetReports"
        Me.DataSetReports.ResultSchemaSerializable = resources.GetString("DataSetReports.ResultSchemaSerializable")
        '
        'PageHeaderBand1
        '
        Me.PageHeaderBand1.BorderColor = System.Drawing.Color.Black
        Me.PageHeaderBand1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.PageHeaderBand1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PageHeaderBand1.BorderWidth = 1.0!
        Me.PageHeaderBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.TxtTitle, Me.txtDate, Me.Line2})
        Me.PageHeaderBand1.HeightF = 50.0!
        Me.PageHeaderBand1.Name = "PageHeaderBand1"
        Me.PageHeaderBand1.PrintOn = DevExpress.XtraReports.UI.PrintOnPages.NotWithReportHeaderAndReportFooter
        Me.PageHeaderBand1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        Me.TxtTitle.LocationFloat = New DevExpress.Utils.PointFloat(125.0!, 7.0!)
        Me.TxtTitle.Multiline = True
        Me.TxtTitle.Name = "TxtTitle"
        Me.TxtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.TxtTitle.SizeF = New System.Drawing.SizeF(450.0!, 30.0!)
        Me.TxtTitle.StylePriority.UseFont = False
        Me.TxtTitle.StylePriority.UseTextAlignment = False
        Me.TxtTitle.Text = "Import Errors List"
        Me.TxtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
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
        Me.txtDate.LocationFloat = New DevExpress.Utils.PointFloat(623.75!, 10.0!)
        Me.txtDate.Multiline = True
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.txtDate.SizeF = New System.Drawing.SizeF(106.25!, 25.0!)
        Me.txtDate.StylePriority.UseFont = False
        Me.txtDate.StylePriority.UseTextAlignment = False
        Me.txtDate.Text = "date"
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
        Me.Line2.LocationFloat = New DevExpress.Utils.PointFloat(20.0!, 41.0!)
        Me.Line2.Name = "Line2"
        Me.Line2.Shape = ShapeLine2
        Me.Line2.SizeF = New System.Drawing.SizeF(710.0!, 2.0!)
        Me.Line2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageFooterBand1
        '
        Me.PageFooterBand1.BorderColor = System.Drawing.Color.Black
        Me.PageFooterBand1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.PageFooterBand1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PageFooterBand1.BorderWidth = 1.0!
        Me.PageFooterBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1})
        Me.PageFooterBand1.HeightF = 50.0!
        Me.PageFooterBand1.Name = "PageFooterBand1"
        Me.PageFooterBand1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(630.0!, 17.00002!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrPageInfo1.TextFormatString = "Page {0}"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.TxtTitle3, Me.Line3, Me.Textbox2, Me.FileType, Me.Textbox1, Me.TxtTitle2})
        Me.GroupHeader1.HeightF = 113.8333!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'TxtTitle3
        '
        Me.TxtTitle3.BorderColor = System.Drawing.Color.Black
        Me.TxtTitle3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.TxtTitle3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.TxtTitle3.BorderWidth = 1.0!
        Me.TxtTitle3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TxtTitle3.KeepTogether = True
        Me.TxtTitle3.LocationFloat = New DevExpress.Utils.PointFloat(50.0!, 88.0!)
        Me.TxtTitle3.Multiline = True
        Me.TxtTitle3.Name = "TxtTitle3"
        Me.TxtTitle3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.TxtTitle3.SizeF = New System.Drawing.SizeF(193.75!, 23.0!)
        Me.TxtTitle3.StylePriority.UseFont = False
        Me.TxtTitle3.StylePriority.UseTextAlignment = False
        Me.TxtTitle3.Text = "Recipient's Information"
        Me.TxtTitle3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Line3
        '
        Me.Line3.Angle = 90
        Me.Line3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line3.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Line3.ForeColor = System.Drawing.Color.Black
        Me.Line3.LocationFloat = New DevExpress.Utils.PointFloat(30.0!, 75.0!)
        Me.Line3.Name = "Line3"
        Me.Line3.Shape = ShapeLine3
        Me.Line3.SizeF = New System.Drawing.SizeF(677.0!, 2.0!)
        Me.Line3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox2
        '
        Me.Textbox2.BorderColor = System.Drawing.Color.Black
        Me.Textbox2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox2.BorderWidth = 1.0!
        Me.Textbox2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[P_NAME2]")})
        Me.Textbox2.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Textbox2.KeepTogether = True
        Me.Textbox2.LocationFloat = New DevExpress.Utils.PointFloat(187.5!, 42.0!)
        Me.Textbox2.Name = "Textbox2"
        Me.Textbox2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox2.SizeF = New System.Drawing.SizeF(350.0!, 25.0!)
        Me.Textbox2.StylePriority.UseTextAlignment = False
        Me.Textbox2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'FileType
        '
        Me.FileType.BorderColor = System.Drawing.Color.Black
        Me.FileType.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.FileType.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.FileType.BorderWidth = 1.0!
        Me.FileType.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "'List of:  ' + [FileType]")})
        Me.FileType.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.FileType.KeepTogether = True
        Me.FileType.LocationFloat = New DevExpress.Utils.PointFloat(555.37!, 16.0!)
        Me.FileType.Multiline = True
        Me.FileType.Name = "FileType"
        Me.FileType.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.FileType.SizeF = New System.Drawing.SizeF(143.38!, 22.0!)
        Me.FileType.StylePriority.UseTextAlignment = False
        Me.FileType.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'Textbox1
        '
        Me.Textbox1.BorderColor = System.Drawing.Color.Black
        Me.Textbox1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox1.BorderWidth = 1.0!
        Me.Textbox1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[P_NAME]")})
        Me.Textbox1.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Textbox1.KeepTogether = True
        Me.Textbox1.LocationFloat = New DevExpress.Utils.PointFloat(187.5!, 15.0!)
        Me.Textbox1.Name = "Textbox1"
        Me.Textbox1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox1.SizeF = New System.Drawing.SizeF(350.0!, 23.0!)
        Me.Textbox1.StylePriority.UseTextAlignment = False
        Me.Textbox1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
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
        Me.TxtTitle2.LocationFloat = New DevExpress.Utils.PointFloat(45.0!, 15.0!)
        Me.TxtTitle2.Multiline = True
        Me.TxtTitle2.Name = "TxtTitle2"
        Me.TxtTitle2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.TxtTitle2.SizeF = New System.Drawing.SizeF(135.0!, 24.0!)
        Me.TxtTitle2.StylePriority.UseFont = False
        Me.TxtTitle2.StylePriority.UseTextAlignment = False
        Me.TxtTitle2.Text = "Payer's Name:"
        Me.TxtTitle2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'rpt_ErrorList
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMarginBand1, Me.BottomMarginBand1, Me.DetailBand1, Me.PageHeaderBand1, Me.PageFooterBand1, Me.GroupHeader1})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.SqlDataSource1})
        Me.DisplayName = "ErrorList"
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 35)
        Me.Version = "21.2"
        CType(Me.Details_table, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Private WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Private WithEvents DetailBand1 As DevExpress.XtraReports.UI.DetailBand
    Private WithEvents DataSetReports As DevExpress.DataAccess.Sql.SqlDataSource
    Private WithEvents PageHeaderBand1 As DevExpress.XtraReports.UI.PageHeaderBand
    Private WithEvents TxtTitle As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtDate As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line2 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents PageFooterBand1 As DevExpress.XtraReports.UI.PageFooterBand
    Private WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Private WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Private WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Private WithEvents TxtTitle3 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line3 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents Textbox2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents FileType As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents TxtTitle2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Details_table As DevExpress.XtraReports.UI.XRTable
    Private WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents Rectangle1 As DevExpress.XtraReports.UI.XRPanel
    Private WithEvents Textbox13 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox14 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents FirstName1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents TaxId1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents CompanyName1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Address11 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox15 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents City1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox7 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents ValidationError1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line1 As DevExpress.XtraReports.UI.XRShape
End Class
