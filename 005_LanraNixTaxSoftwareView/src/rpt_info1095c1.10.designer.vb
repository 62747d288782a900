Partial Public Class rpt_info1095c1
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim ShapeLine11 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine12 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine13 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim ShapeLine14 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        '
        'Is23Feb14
        '
        Me.Is23Feb14.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is30Feb], 'X', '')")})
        Me.Is23Feb14.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Feb14.KeepTogether = True
        Me.Is23Feb14.LocationFloat = New DevExpress.Utils.PointFloat(402.0!, 715.0!)
        Me.Is23Feb14.Multiline = True
        Me.Is23Feb14.Name = "Is23Feb14"
        Me.Is23Feb14.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Feb14.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Feb14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Mar14
        '
        Me.Is23Mar14.BorderColor = System.Drawing.Color.Black
        Me.Is23Mar14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Mar14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Mar14.BorderWidth = 1.0!
        Me.Is23Mar14.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is30Mar], 'X', '')")})
        Me.Is23Mar14.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Mar14.KeepTogether = True
        Me.Is23Mar14.LocationFloat = New DevExpress.Utils.PointFloat(431.0!, 715.0!)
        Me.Is23Mar14.Multiline = True
        Me.Is23Mar14.Name = "Is23Mar14"
        Me.Is23Mar14.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Mar14.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Mar14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23April14
        '
        Me.Is23April14.BorderColor = System.Drawing.Color.Black
        Me.Is23April14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23April14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23April14.BorderWidth = 1.0!
        Me.Is23April14.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is30April], 'X', '')")})
        Me.Is23April14.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23April14.KeepTogether = True
        Me.Is23April14.LocationFloat = New DevExpress.Utils.PointFloat(458.0!, 715.0!)
        Me.Is23April14.Multiline = True
        Me.Is23April14.Name = "Is23April14"
        Me.Is23April14.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23April14.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23April14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23May14
        '
        Me.Is23May14.BorderColor = System.Drawing.Color.Black
        Me.Is23May14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23May14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23May14.BorderWidth = 1.0!
        Me.Is23May14.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is30May], 'X', '')")})
        Me.Is23May14.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23May14.KeepTogether = True
        Me.Is23May14.LocationFloat = New DevExpress.Utils.PointFloat(487.0!, 715.0!)
        Me.Is23May14.Multiline = True
        Me.Is23May14.Name = "Is23May14"
        Me.Is23May14.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23May14.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23May14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23June14
        '
        Me.Is23June14.BorderColor = System.Drawing.Color.Black
        Me.Is23June14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23June14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23June14.BorderWidth = 1.0!
        Me.Is23June14.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is30June], 'X', '')")})
        Me.Is23June14.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23June14.KeepTogether = True
        Me.Is23June14.LocationFloat = New DevExpress.Utils.PointFloat(515.0!, 715.0!)
        Me.Is23June14.Multiline = True
        Me.Is23June14.Name = "Is23June14"
        Me.Is23June14.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23June14.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23June14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23July14
        '
        Me.Is23July14.BorderColor = System.Drawing.Color.Black
        Me.Is23July14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23July14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23July14.BorderWidth = 1.0!
        Me.Is23July14.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is30July], 'X', '')")})
        Me.Is23July14.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23July14.KeepTogether = True
        Me.Is23July14.LocationFloat = New DevExpress.Utils.PointFloat(543.0!, 715.0!)
        Me.Is23July14.Multiline = True
        Me.Is23July14.Name = "Is23July14"
        Me.Is23July14.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23July14.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23July14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Aug14
        '
        Me.Is23Aug14.BorderColor = System.Drawing.Color.Black
        Me.Is23Aug14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Aug14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Aug14.BorderWidth = 1.0!
        Me.Is23Aug14.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is30Aug], 'X', '')")})
        Me.Is23Aug14.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Aug14.KeepTogether = True
        Me.Is23Aug14.LocationFloat = New DevExpress.Utils.PointFloat(571.0!, 715.0!)
        Me.Is23Aug14.Multiline = True
        Me.Is23Aug14.Name = "Is23Aug14"
        Me.Is23Aug14.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Aug14.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Aug14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Sep14
        '
        Me.Is23Sep14.BorderColor = System.Drawing.Color.Black
        Me.Is23Sep14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Sep14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Sep14.BorderWidth = 1.0!
        Me.Is23Sep14.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is30Sep], 'X', '')")})
        Me.Is23Sep14.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Sep14.KeepTogether = True
        Me.Is23Sep14.LocationFloat = New DevExpress.Utils.PointFloat(598.45!, 715.0!)
        Me.Is23Sep14.Multiline = True
        Me.Is23Sep14.Name = "Is23Sep14"
        Me.Is23Sep14.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Sep14.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Sep14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Oct14
        '
        Me.Is23Oct14.BorderColor = System.Drawing.Color.Black
        Me.Is23Oct14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Oct14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Oct14.BorderWidth = 1.0!
        Me.Is23Oct14.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is30Oct], 'X', '')")})
        Me.Is23Oct14.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Oct14.KeepTogether = True
        Me.Is23Oct14.LocationFloat = New DevExpress.Utils.PointFloat(626.39!, 715.0!)
        Me.Is23Oct14.Multiline = True
        Me.Is23Oct14.Name = "Is23Oct14"
        Me.Is23Oct14.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Oct14.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Oct14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Nov14
        '
        Me.Is23Nov14.BorderColor = System.Drawing.Color.Black
        Me.Is23Nov14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Nov14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Nov14.BorderWidth = 1.0!
        Me.Is23Nov14.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is30Nov], 'X', '')")})
        Me.Is23Nov14.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Nov14.KeepTogether = True
        Me.Is23Nov14.LocationFloat = New DevExpress.Utils.PointFloat(655.0!, 715.0!)
        Me.Is23Nov14.Multiline = True
        Me.Is23Nov14.Name = "Is23Nov14"
        Me.Is23Nov14.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Nov14.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Nov14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Dec14
        '
        Me.Is23Dec14.BorderColor = System.Drawing.Color.Black
        Me.Is23Dec14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Dec14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Dec14.BorderWidth = 1.0!
        Me.Is23Dec14.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is30Dec], 'X', '')")})
        Me.Is23Dec14.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Dec14.KeepTogether = True
        Me.Is23Dec14.LocationFloat = New DevExpress.Utils.PointFloat(683.39!, 715.0!)
        Me.Is23Dec14.Multiline = True
        Me.Is23Dec14.Name = "Is23Dec14"
        Me.Is23Dec14.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Dec14.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Dec14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Line54
        '
        Me.Line54.Angle = 90
        Me.Line54.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line54.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Line54.ForeColor = System.Drawing.Color.Black
        Me.Line54.LocationFloat = New DevExpress.Utils.PointFloat(13.69995!, 737.5!)
        Me.Line54.Name = "Line54"
        Me.Line54.Shape = ShapeLine11
        Me.Line54.SizeF = New System.Drawing.SizeF(694.53!, 2.0!)
        Me.Line54.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox155
        '
        Me.Textbox155.BorderColor = System.Drawing.Color.Black
        Me.Textbox155.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox155.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Textbox155.BorderWidth = 0.35!
        Me.Textbox155.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([IsCorrected], 'True', 'False')")})
        Me.Textbox155.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Textbox155.KeepTogether = True
        Me.Textbox155.LocationFloat = New DevExpress.Utils.PointFloat(76.0!, 749.0!)
        Me.Textbox155.Multiline = True
        Me.Textbox155.Name = "Textbox155"
        Me.Textbox155.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox155.SizeF = New System.Drawing.SizeF(50.0!, 16.0!)
        Me.Textbox155.StylePriority.UseTextAlignment = False
        Me.Textbox155.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomCenter
        '
        'Textbox18
        '
        Me.Textbox18.BorderColor = System.Drawing.Color.Black
        Me.Textbox18.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox18.BorderWidth = 1.0!
        Me.Textbox18.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Textbox18.KeepTogether = True
        Me.Textbox18.LocationFloat = New DevExpress.Utils.PointFloat(15.31!, 750.0!)
        Me.Textbox18.Multiline = True
        Me.Textbox18.Name = "Textbox18"
        Me.Textbox18.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox18.SizeF = New System.Drawing.SizeF(60.0!, 17.0!)
        Me.Textbox18.StylePriority.UseTextAlignment = False
        Me.Textbox18.Text = "Corrected"
        Me.Textbox18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'Line3
        '
        Me.Line3.Angle = 90
        Me.Line3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.Line3.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Line3.ForeColor = System.Drawing.Color.Black
        Me.Line3.LocationFloat = New DevExpress.Utils.PointFloat(9.31!, 774.0!)
        Me.Line3.Name = "Line3"
        Me.Line3.Shape = ShapeLine12
        Me.Line3.SizeF = New System.Drawing.SizeF(690.39!, 2.0!)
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
        Me.BottomMargin.HeightF = 35.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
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
        Me.Line2.Shape = ShapeLine13
        Me.Line2.SizeF = New System.Drawing.SizeF(723.12!, 3.999989!)
        Me.Line2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2, Me.TxtTitle2, Me.P_NAME, Me.FEDERALID, Me.Line4})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("P_NAME", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending), New DevExpress.XtraReports.UI.GroupField("FEDERALID", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.GroupUnion = DevExpress.XtraReports.UI.GroupUnion.WithFirstDetail
        Me.GroupHeader1.HeightF = 62.0!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
        Me.GroupHeader1.RepeatEveryPage = True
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
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(572.0!, 30.0!)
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
        Me.TxtTitle2.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 3.94!)
        Me.TxtTitle2.Multiline = True
        Me.TxtTitle2.Name = "TxtTitle2"
        Me.TxtTitle2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.TxtTitle2.SizeF = New System.Drawing.SizeF(60.0!, 44.0!)
        Me.TxtTitle2.Text = "1095-C 2024"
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
        Me.FEDERALID.LocationFloat = New DevExpress.Utils.PointFloat(280.0!, 33.0!)
        Me.FEDERALID.Multiline = True
        Me.FEDERALID.Name = "FEDERALID"
        Me.FEDERALID.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.FEDERALID.SizeF = New System.Drawing.SizeF(145.0!, 22.0!)
        Me.FEDERALID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Line4
        '
        Me.Line4.Angle = 90
        Me.Line4.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line4.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Line4.ForeColor = System.Drawing.Color.Black
        Me.Line4.LineWidth = 2
        Me.Line4.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 60.0!)
        Me.Line4.Name = "Line4"
        Me.Line4.Shape = ShapeLine14
        Me.Line4.SizeF = New System.Drawing.SizeF(705.0!, 2.0!)
        Me.Line4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'GroupFooter1
        '
        Me.GroupFooter1.GroupUnion = DevExpress.XtraReports.UI.GroupFooterUnion.WithLastDetail
        Me.GroupFooter1.HeightF = 0.0!
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBandExceptFirstEntry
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
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionName = "TaxSoftware_2024"
        Me.SqlDataSource1.Name = "SqlDataSource1"

    End Sub
End Class
