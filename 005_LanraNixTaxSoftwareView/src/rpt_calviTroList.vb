''' <summary>
''' Report fields read by the bindings: EntityName1, EntityName2, FormType, TIN, FirstName, LastName
''' and CompanyName; the data source must supply each of them.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class rpt_calviTroList
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The constructor builds every band, label and binding through InitializeComponent; no field
    ''' value is read until the expression bindings run at BeforePrint.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer added no components, and is disposed only on
        ' an explicit Dispose, never from a finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case, so the report's own resources are released even when components is
        ' Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim ShapeLine1 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine2 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine3 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.Rectangle1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.name1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.name2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line2 = New DevExpress.XtraReports.UI.XRShape()
        Me.txtDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.TxtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.Details1_table = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.COMPFEDID1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.R_SSN = New DevExpress.XtraReports.UI.XRTableCell()
        Me.R_FNAME = New DevExpress.XtraReports.UI.XRTableCell()
        Me.Line1 = New DevExpress.XtraReports.UI.XRShape()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrShape1 = New DevExpress.XtraReports.UI.XRShape()
        CType(Me.Details1_table,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Line1, Me.Details1_table})
        Me.Detail.HeightF = 37!
        Me.Detail.KeepTogether = true
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 50!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 35!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Line2, Me.txtDate, Me.TxtTitle})
        Me.PageHeader.HeightF = 50!
        Me.PageHeader.Name = "PageHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1})
        Me.PageFooter.HeightF = 50!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Rectangle1})
        Me.GroupHeader1.HeightF = 125!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatEveryPage = true
        '
        'Rectangle1
        '
        Me.Rectangle1.BorderColor = System.Drawing.Color.Black
        Me.Rectangle1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Rectangle1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Rectangle1.BorderWidth = 1!
        Me.Rectangle1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrShape1, Me.XrLabel2, Me.name1, Me.Textbox20, Me.Textbox36, Me.name2, Me.Textbox19})
        Me.Rectangle1.LocationFloat = New DevExpress.Utils.PointFloat(10!, 5!)
        Me.Rectangle1.Name = "Rectangle1"
        Me.Rectangle1.SizeF = New System.Drawing.SizeF(730!, 117!)
        '
        'name1
        '
        Me.name1.BorderColor = System.Drawing.Color.Black
        Me.name1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.name1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.name1.BorderWidth = 1!
        Me.name1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[EntityName1]")})
        Me.name1.Font = New System.Drawing.Font("Arial", 11!, System.Drawing.FontStyle.Bold)
        Me.name1.KeepTogether = true
        Me.name1.LocationFloat = New DevExpress.Utils.PointFloat(112.08!, 15!)
        Me.name1.Multiline = true
        Me.name1.Name = "name1"
        Me.name1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100!)
        Me.name1.SizeF = New System.Drawing.SizeF(447.92!, 22!)
        Me.name1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Textbox20
        '
        Me.Textbox20.BorderColor = System.Drawing.Color.Black
        Me.Textbox20.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox20.BorderWidth = 1!
        Me.Textbox20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Textbox20.KeepTogether = true
        Me.Textbox20.LocationFloat = New DevExpress.Utils.PointFloat(20!, 15!)
        Me.Textbox20.Multiline = true
        Me.Textbox20.Name = "Textbox20"
        Me.Textbox20.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100!)
        Me.Textbox20.SizeF = New System.Drawing.SizeF(64.06!, 20!)
        Me.Textbox20.StylePriority.UseFont = false
        Me.Textbox20.Text = "Payer:"
        Me.Textbox20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox36
        '
        Me.Textbox36.BorderColor = System.Drawing.Color.Black
        Me.Textbox36.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox36.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox36.BorderWidth = 1!
        Me.Textbox36.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "'List of: ' + [FormType]")})
        Me.Textbox36.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.Textbox36.KeepTogether = true
        Me.Textbox36.LocationFloat = New DevExpress.Utils.PointFloat(585!, 15!)
        Me.Textbox36.Multiline = true
        Me.Textbox36.Name = "Textbox36"
        Me.Textbox36.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100!)
        Me.Textbox36.SizeF = New System.Drawing.SizeF(128.47!, 20!)
        Me.Textbox36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'name2
        '
        Me.name2.BorderColor = System.Drawing.Color.Black
        Me.name2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.name2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.name2.BorderWidth = 1!
        Me.name2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[EntityName2]")})
        Me.name2.Font = New System.Drawing.Font("Arial", 11!, System.Drawing.FontStyle.Bold)
        Me.name2.KeepTogether = true
        Me.name2.LocationFloat = New DevExpress.Utils.PointFloat(112.08!, 38!)
        Me.name2.Multiline = true
        Me.name2.Name = "name2"
        Me.name2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100!)
        Me.name2.SizeF = New System.Drawing.SizeF(447.92!, 22!)
        Me.name2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Textbox19
        '
        Me.Textbox19.BorderColor = System.Drawing.Color.Black
        Me.Textbox19.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox19.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox19.BorderWidth = 1!
        Me.Textbox19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Textbox19.KeepTogether = true
        Me.Textbox19.LocationFloat = New DevExpress.Utils.PointFloat(32.0!, 89.5!)
        Me.Textbox19.Multiline = true
        Me.Textbox19.Name = "Textbox19"
        Me.Textbox19.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100!)
        Me.Textbox19.SizeF = New System.Drawing.SizeF(184.1631!, 20.00001!)
        Me.Textbox19.StylePriority.UseFont = false
        Me.Textbox19.Text = "Recipient's Information"
        Me.Textbox19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Line2
        '
        Me.Line2.Angle = 90
        Me.Line2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Line2.ForeColor = System.Drawing.Color.Black
        Me.Line2.LineWidth = 2
        Me.Line2.LocationFloat = New DevExpress.Utils.PointFloat(20!, 42!)
        Me.Line2.Name = "Line2"
        Me.Line2.Shape = ShapeLine1
        Me.Line2.SizeF = New System.Drawing.SizeF(715!, 2!)
        Me.Line2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'txtDate
        '
        Me.txtDate.BorderColor = System.Drawing.Color.Black
        Me.txtDate.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.txtDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.txtDate.BorderWidth = 1!
        Me.txtDate.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Today()")})
        Me.txtDate.Font = New System.Drawing.Font("Arial", 10!, System.Drawing.FontStyle.Bold)
        Me.txtDate.KeepTogether = true
        Me.txtDate.LocationFloat = New DevExpress.Utils.PointFloat(620!, 13!)
        Me.txtDate.Multiline = true
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100!)
        Me.txtDate.SizeF = New System.Drawing.SizeF(106.25!, 25!)
        Me.txtDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.txtDate.TextFormatString = "{0:MM/dd/yyyy}"
        '
        'TxtTitle
        '
        Me.TxtTitle.BorderColor = System.Drawing.Color.Black
        Me.TxtTitle.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.TxtTitle.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.TxtTitle.BorderWidth = 1!
        Me.TxtTitle.CanShrink = true
        Me.TxtTitle.Font = New System.Drawing.Font("Arial", 16!, System.Drawing.FontStyle.Bold)
        Me.TxtTitle.KeepTogether = true
        Me.TxtTitle.LocationFloat = New DevExpress.Utils.PointFloat(120!, 10!)
        Me.TxtTitle.Multiline = true
        Me.TxtTitle.Name = "TxtTitle"
        Me.TxtTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100!)
        Me.TxtTitle.SizeF = New System.Drawing.SizeF(450!, 30!)
        Me.TxtTitle.Text = "E-file List"
        Me.TxtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Details1_table
        '
        Me.Details1_table.LocationFloat = New DevExpress.Utils.PointFloat(50!, 3!)
        Me.Details1_table.Name = "Details1_table"
        Me.Details1_table.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.Details1_table.SizeF = New System.Drawing.SizeF(656.2501!, 25!)
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.COMPFEDID1, Me.R_SSN, Me.R_FNAME})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1
        '
        'COMPFEDID1
        '
        Me.COMPFEDID1.BorderColor = System.Drawing.Color.Black
        Me.COMPFEDID1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.COMPFEDID1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.COMPFEDID1.BorderWidth = 1!
        Me.COMPFEDID1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[EntityName1]")})
        Me.COMPFEDID1.KeepTogether = true
        Me.COMPFEDID1.Name = "COMPFEDID1"
        Me.COMPFEDID1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100!)
        Me.COMPFEDID1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.COMPFEDID1.Weight = 0.0093760869794835283R
        '
        'R_SSN
        '
        Me.R_SSN.BorderColor = System.Drawing.Color.Black
        Me.R_SSN.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.R_SSN.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.R_SSN.BorderWidth = 1!
        Me.R_SSN.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[TIN]")})
        Me.R_SSN.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.R_SSN.KeepTogether = true
        Me.R_SSN.Name = "R_SSN"
        Me.R_SSN.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100!)
        Me.R_SSN.StylePriority.UseFont = false
        Me.R_SSN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.R_SSN.Weight = 0.24512340844571306R
        '
        'R_FNAME
        '
        Me.R_FNAME.BorderColor = System.Drawing.Color.Black
        Me.R_FNAME.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.R_FNAME.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.R_FNAME.BorderWidth = 1!
        Me.R_FNAME.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[FirstName] + ' ' + [LastName] + '   ' + [CompanyName]")})
        Me.R_FNAME.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.R_FNAME.KeepTogether = true
        Me.R_FNAME.Name = "R_FNAME"
        Me.R_FNAME.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100!)
        Me.R_FNAME.StylePriority.UseFont = false
        Me.R_FNAME.StylePriority.UseTextAlignment = false
        Me.R_FNAME.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.R_FNAME.Weight = 0.85607496614776072R
        '
        'Line1
        '
        Me.Line1.Angle = 90
        Me.Line1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.Line1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Line1.ForeColor = System.Drawing.Color.Black
        Me.Line1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.Line1.LocationFloat = New DevExpress.Utils.PointFloat(50!, 32!)
        Me.Line1.Name = "Line1"
        Me.Line1.Shape = ShapeLine2
        Me.Line1.SizeF = New System.Drawing.SizeF(656.2501!, 2!)
        Me.Line1.StylePriority.UseBorderDashStyle = false
        Me.Line1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(630!, 17.00002!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(100!, 23!)
        Me.XrPageInfo1.StylePriority.UseTextAlignment = false
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrPageInfo1.TextFormatString = "Page {0}"
        '
        'XrLabel2
        '
        Me.XrLabel2.BorderColor = System.Drawing.Color.Black
        Me.XrLabel2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.BorderWidth = 1!
        Me.XrLabel2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "'Total Recipients:  ' + sumCount([TIN][].Count())")})
        Me.XrLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.XrLabel2.KeepTogether = true
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(455!, 92!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(247.0784!, 16.00001!)
        Me.XrLabel2.StylePriority.UseFont = false
        Me.XrLabel2.StylePriority.UseTextAlignment = false
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrLabel2.Summary = XrSummary1
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrShape1
        '
        Me.XrShape1.Angle = 90
        Me.XrShape1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.XrShape1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrShape1.ForeColor = System.Drawing.Color.Black
        Me.XrShape1.LocationFloat = New DevExpress.Utils.PointFloat(29.65002!, 111!)
        Me.XrShape1.Name = "XrShape1"
        Me.XrShape1.Shape = ShapeLine3
        Me.XrShape1.SizeF = New System.Drawing.SizeF(675!, 2!)
        Me.XrShape1.StylePriority.UseBorderDashStyle = false
        Me.XrShape1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'rpt_calviTroList
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.PageFooter, Me.GroupHeader1})
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 35)
        Me.Version = "21.2"
        CType(Me.Details1_table,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit

End Sub

    ''' <summary>
    ''' Detail prints one row per data record: the table at y 3 (height 25) and a dotted line at y
    ''' 32 fit within the band's 37 units, and KeepTogether keeps a row from splitting across pages.
    ''' </summary>
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    ''' <summary>
    ''' Holds the fixed "E-file List" title, today's date as MM/dd/yyyy and a 2-unit rule.
    ''' </summary>
    Private WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Private WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    ''' <summary>
    ''' Repeats on every page, so the payer names and recipient count head each page.
    ''' </summary>
    Private WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Private WithEvents Rectangle1 As DevExpress.XtraReports.UI.XRPanel
    Private WithEvents name1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox20 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox36 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents name2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox19 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line2 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents txtDate As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents TxtTitle As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Cell widths follow their weights, which sum to about 1.1106; the 656.25-wide table gives the
    ''' EntityName1 cell about 5.5, TIN about 144.8 and the name cell about 505.9.
    ''' </summary>
    Private WithEvents Details1_table As DevExpress.XtraReports.UI.XRTable
    Private WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents COMPFEDID1 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents R_SSN As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' First and last name are joined by one space and the company name follows three spaces, so
    ''' when both names are empty strings the text starts with four spaces.
    ''' </summary>
    Private WithEvents R_FNAME As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents Line1 As DevExpress.XtraReports.UI.XRShape
    ''' <summary>
    ''' Shows only the current page as "Page {0}", for example "Page 3", with no page total.
    ''' </summary>
    Private WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    ''' <summary>
    ''' The count of TIN values runs per group, so it restarts with each new group.
    ''' </summary>
    Private WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents XrShape1 As DevExpress.XtraReports.UI.XRShape
End Class
