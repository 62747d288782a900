Partial Public Class rpt_info1095c1
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim Shape1 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine
        Dim Shape2 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine
        '
        'L23_Dob8
        '
        Me.L23_Dob8.BorderColor = System.Drawing.Color.Black
        Me.L23_Dob8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.L23_Dob8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.L23_Dob8.BorderWidth = 1.0!
        Me.L23_Dob8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[L24_Dob]")})
        Me.L23_Dob8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.L23_Dob8.KeepTogether = True
        Me.L23_Dob8.LocationFloat = New DevExpress.Utils.PointFloat(261.0!, 565.0!)
        Me.L23_Dob8.Multiline = True
        Me.L23_Dob8.Name = "L23_Dob8"
        Me.L23_Dob8.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.L23_Dob8.SizeF = New System.Drawing.SizeF(67.48!, 20.0!)
        Me.L23_Dob8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23AllMonths8
        '
        Me.Is23AllMonths8.BorderColor = System.Drawing.Color.Black
        Me.Is23AllMonths8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23AllMonths8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23AllMonths8.BorderWidth = 1.0!
        Me.Is23AllMonths8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is24AllMonths], 'X', '')")})
        Me.Is23AllMonths8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23AllMonths8.KeepTogether = True
        Me.Is23AllMonths8.LocationFloat = New DevExpress.Utils.PointFloat(331.0!, 565.0!)
        Me.Is23AllMonths8.Multiline = True
        Me.Is23AllMonths8.Name = "Is23AllMonths8"
        Me.Is23AllMonths8.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23AllMonths8.SizeF = New System.Drawing.SizeF(40.0!, 20.0!)
        Me.Is23AllMonths8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Jan8
        '
        Me.Is23Jan8.BorderColor = System.Drawing.Color.Black
        Me.Is23Jan8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Jan8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Jan8.BorderWidth = 1.0!
        Me.Is23Jan8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is24Jan], 'X', '')")})
        Me.Is23Jan8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Jan8.KeepTogether = True
        Me.Is23Jan8.LocationFloat = New DevExpress.Utils.PointFloat(374.0!, 565.0!)
        Me.Is23Jan8.Multiline = True
        Me.Is23Jan8.Name = "Is23Jan8"
        Me.Is23Jan8.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Jan8.SizeF = New System.Drawing.SizeF(22.0!, 20.0!)
        Me.Is23Jan8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Feb8
        '
        Me.Is23Feb8.BorderColor = System.Drawing.Color.Black
        Me.Is23Feb8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Feb8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Feb8.BorderWidth = 1.0!
        Me.Is23Feb8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is24Feb], 'X', '')")})
        Me.Is23Feb8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Feb8.KeepTogether = True
        Me.Is23Feb8.LocationFloat = New DevExpress.Utils.PointFloat(402.0!, 565.0!)
        Me.Is23Feb8.Multiline = True
        Me.Is23Feb8.Name = "Is23Feb8"
        Me.Is23Feb8.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Feb8.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Feb8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Mar8
        '
        Me.Is23Mar8.BorderColor = System.Drawing.Color.Black
        Me.Is23Mar8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Mar8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Mar8.BorderWidth = 1.0!
        Me.Is23Mar8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is24Mar], 'X', '')")})
        Me.Is23Mar8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Mar8.KeepTogether = True
        Me.Is23Mar8.LocationFloat = New DevExpress.Utils.PointFloat(430.0!, 565.0!)
        Me.Is23Mar8.Multiline = True
        Me.Is23Mar8.Name = "Is23Mar8"
        Me.Is23Mar8.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Mar8.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Mar8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23April8
        '
        Me.Is23April8.BorderColor = System.Drawing.Color.Black
        Me.Is23April8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23April8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23April8.BorderWidth = 1.0!
        Me.Is23April8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is24April], 'X', '')")})
        Me.Is23April8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23April8.KeepTogether = True
        Me.Is23April8.LocationFloat = New DevExpress.Utils.PointFloat(456.78!, 564.0!)
        Me.Is23April8.Multiline = True
        Me.Is23April8.Name = "Is23April8"
        Me.Is23April8.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23April8.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23April8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23May8
        '
        Me.Is23May8.BorderColor = System.Drawing.Color.Black
        Me.Is23May8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23May8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23May8.BorderWidth = 1.0!
        Me.Is23May8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is24May], 'X', '')")})
        Me.Is23May8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23May8.KeepTogether = True
        Me.Is23May8.LocationFloat = New DevExpress.Utils.PointFloat(485.22!, 564.0!)
        Me.Is23May8.Multiline = True
        Me.Is23May8.Name = "Is23May8"
        Me.Is23May8.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23May8.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23May8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23June8
        '
        Me.Is23June8.BorderColor = System.Drawing.Color.Black
        Me.Is23June8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23June8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23June8.BorderWidth = 1.0!
        Me.Is23June8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is24June], 'X', '')")})
        Me.Is23June8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23June8.KeepTogether = True
        Me.Is23June8.LocationFloat = New DevExpress.Utils.PointFloat(513.22!, 564.0!)
        Me.Is23June8.Multiline = True
        Me.Is23June8.Name = "Is23June8"
        Me.Is23June8.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23June8.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23June8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23July8
        '
        Me.Is23July8.BorderColor = System.Drawing.Color.Black
        Me.Is23July8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23July8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23July8.BorderWidth = 1.0!
        Me.Is23July8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is24July], 'X', '')")})
        Me.Is23July8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23July8.KeepTogether = True
        Me.Is23July8.LocationFloat = New DevExpress.Utils.PointFloat(542.0!, 565.0!)
        Me.Is23July8.Multiline = True
        Me.Is23July8.Name = "Is23July8"
        Me.Is23July8.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23July8.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23July8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Aug8
        '
        Me.Is23Aug8.BorderColor = System.Drawing.Color.Black
        Me.Is23Aug8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Aug8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Aug8.BorderWidth = 1.0!
        Me.Is23Aug8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is24Aug], 'X', '')")})
        Me.Is23Aug8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Aug8.KeepTogether = True
        Me.Is23Aug8.LocationFloat = New DevExpress.Utils.PointFloat(571.0!, 565.0!)
        Me.Is23Aug8.Multiline = True
        Me.Is23Aug8.Name = "Is23Aug8"
        Me.Is23Aug8.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Aug8.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Aug8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Sep8
        '
        Me.Is23Sep8.BorderColor = System.Drawing.Color.Black
        Me.Is23Sep8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Sep8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Sep8.BorderWidth = 1.0!
        Me.Is23Sep8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is24Sep], 'X', '')")})
        Me.Is23Sep8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Sep8.KeepTogether = True
        Me.Is23Sep8.LocationFloat = New DevExpress.Utils.PointFloat(598.45!, 565.0!)
        Me.Is23Sep8.Multiline = True
        Me.Is23Sep8.Name = "Is23Sep8"
        Me.Is23Sep8.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Sep8.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Sep8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Oct8
        '
        Me.Is23Oct8.BorderColor = System.Drawing.Color.Black
        Me.Is23Oct8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Oct8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Oct8.BorderWidth = 1.0!
        Me.Is23Oct8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is24Oct], 'X', '')")})
        Me.Is23Oct8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Oct8.KeepTogether = True
        Me.Is23Oct8.LocationFloat = New DevExpress.Utils.PointFloat(626.39!, 565.0!)
        Me.Is23Oct8.Multiline = True
        Me.Is23Oct8.Name = "Is23Oct8"
        Me.Is23Oct8.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Oct8.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Oct8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Nov8
        '
        Me.Is23Nov8.BorderColor = System.Drawing.Color.Black
        Me.Is23Nov8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Nov8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Nov8.BorderWidth = 1.0!
        Me.Is23Nov8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is24Nov], 'X', '')")})
        Me.Is23Nov8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Nov8.KeepTogether = True
        Me.Is23Nov8.LocationFloat = New DevExpress.Utils.PointFloat(655.0!, 565.0!)
        Me.Is23Nov8.Multiline = True
        Me.Is23Nov8.Name = "Is23Nov8"
        Me.Is23Nov8.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Nov8.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Nov8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Dec8
        '
        Me.Is23Dec8.BorderColor = System.Drawing.Color.Black
        Me.Is23Dec8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Dec8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Dec8.BorderWidth = 1.0!
        Me.Is23Dec8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is24Dec], 'X', '')")})
        Me.Is23Dec8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Dec8.KeepTogether = True
        Me.Is23Dec8.LocationFloat = New DevExpress.Utils.PointFloat(683.39!, 565.0!)
        Me.Is23Dec8.Multiline = True
        Me.Is23Dec8.Name = "Is23Dec8"
        Me.Is23Dec8.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Dec8.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Dec8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Line48
        '
        Me.Line48.Angle = 270
        Me.Line48.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line48.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Line48.ForeColor = System.Drawing.Color.Black
        Me.Line48.LocationFloat = New DevExpress.Utils.PointFloat(12.83997!, 587.5!)
        Me.Line48.Name = "Line48"
        Me.Line48.Shape = Shape1
        Me.Line48.SizeF = New System.Drawing.SizeF(697.64!, 2.0!)
        Me.Line48.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox64
        '
        Me.Textbox64.BorderColor = System.Drawing.Color.Black
        Me.Textbox64.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox64.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox64.BorderWidth = 1.0!
        Me.Textbox64.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Textbox64.KeepTogether = True
        Me.Textbox64.LocationFloat = New DevExpress.Utils.PointFloat(13.79!, 590.0!)
        Me.Textbox64.Multiline = True
        Me.Textbox64.Name = "Textbox64"
        Me.Textbox64.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox64.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Textbox64.Text = "25"
        Me.Textbox64.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'L23_FirstName9
        '
        Me.L23_FirstName9.BorderColor = System.Drawing.Color.Black
        Me.L23_FirstName9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.L23_FirstName9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.L23_FirstName9.BorderWidth = 1.0!
        Me.L23_FirstName9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[L25_FirstName] + ' ' + [L25_MI] + ' ' + [L25_LastName]")})
        Me.L23_FirstName9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.L23_FirstName9.KeepTogether = True
        Me.L23_FirstName9.LocationFloat = New DevExpress.Utils.PointFloat(36.1!, 590.0!)
        Me.L23_FirstName9.Multiline = True
        Me.L23_FirstName9.Name = "L23_FirstName9"
        Me.L23_FirstName9.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.L23_FirstName9.SizeF = New System.Drawing.SizeF(145.0!, 20.0!)
        Me.L23_FirstName9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'L23_TIN9
        '
        Me.L23_TIN9.BorderColor = System.Drawing.Color.Black
        Me.L23_TIN9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.L23_TIN9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.L23_TIN9.BorderWidth = 1.0!
        Me.L23_TIN9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[L25_TIN]")})
        Me.L23_TIN9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.L23_TIN9.KeepTogether = True
        Me.L23_TIN9.LocationFloat = New DevExpress.Utils.PointFloat(186.0!, 590.0!)
        Me.L23_TIN9.Multiline = True
        Me.L23_TIN9.Name = "L23_TIN9"
        Me.L23_TIN9.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.L23_TIN9.SizeF = New System.Drawing.SizeF(71.0!, 20.0!)
        Me.L23_TIN9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'L23_Dob9
        '
        Me.L23_Dob9.BorderColor = System.Drawing.Color.Black
        Me.L23_Dob9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.L23_Dob9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.L23_Dob9.BorderWidth = 1.0!
        Me.L23_Dob9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[L25_Dob]")})
        Me.L23_Dob9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.L23_Dob9.KeepTogether = True
        Me.L23_Dob9.LocationFloat = New DevExpress.Utils.PointFloat(261.0!, 590.0!)
        Me.L23_Dob9.Multiline = True
        Me.L23_Dob9.Name = "L23_Dob9"
        Me.L23_Dob9.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.L23_Dob9.SizeF = New System.Drawing.SizeF(67.48!, 20.0!)
        Me.L23_Dob9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23AllMonths9
        '
        Me.Is23AllMonths9.BorderColor = System.Drawing.Color.Black
        Me.Is23AllMonths9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23AllMonths9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23AllMonths9.BorderWidth = 1.0!
        Me.Is23AllMonths9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is25AllMonths], 'X', '')")})
        Me.Is23AllMonths9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23AllMonths9.KeepTogether = True
        Me.Is23AllMonths9.LocationFloat = New DevExpress.Utils.PointFloat(331.0!, 590.0!)
        Me.Is23AllMonths9.Multiline = True
        Me.Is23AllMonths9.Name = "Is23AllMonths9"
        Me.Is23AllMonths9.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23AllMonths9.SizeF = New System.Drawing.SizeF(40.0!, 20.0!)
        Me.Is23AllMonths9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Jan9
        '
        Me.Is23Jan9.BorderColor = System.Drawing.Color.Black
        Me.Is23Jan9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Jan9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Jan9.BorderWidth = 1.0!
        Me.Is23Jan9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is25Jan], 'X', '')")})
        Me.Is23Jan9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Jan9.KeepTogether = True
        Me.Is23Jan9.LocationFloat = New DevExpress.Utils.PointFloat(374.0!, 590.0!)
        Me.Is23Jan9.Multiline = True
        Me.Is23Jan9.Name = "Is23Jan9"
        Me.Is23Jan9.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Jan9.SizeF = New System.Drawing.SizeF(22.0!, 20.0!)
        Me.Is23Jan9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Feb9
        '
        Me.Is23Feb9.BorderColor = System.Drawing.Color.Black
        Me.Is23Feb9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Feb9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Feb9.BorderWidth = 1.0!
        Me.Is23Feb9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is25Feb], 'X', '')")})
        Me.Is23Feb9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Feb9.KeepTogether = True
        Me.Is23Feb9.LocationFloat = New DevExpress.Utils.PointFloat(402.0!, 590.0!)
        Me.Is23Feb9.Multiline = True
        Me.Is23Feb9.Name = "Is23Feb9"
        Me.Is23Feb9.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Feb9.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Feb9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Mar9
        '
        Me.Is23Mar9.BorderColor = System.Drawing.Color.Black
        Me.Is23Mar9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Mar9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Mar9.BorderWidth = 1.0!
        Me.Is23Mar9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is25Mar], 'X', '')")})
        Me.Is23Mar9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Mar9.KeepTogether = True
        Me.Is23Mar9.LocationFloat = New DevExpress.Utils.PointFloat(431.0!, 590.0!)
        Me.Is23Mar9.Multiline = True
        Me.Is23Mar9.Name = "Is23Mar9"
        Me.Is23Mar9.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Mar9.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Mar9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23April9
        '
        Me.Is23April9.BorderColor = System.Drawing.Color.Black
        Me.Is23April9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23April9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23April9.BorderWidth = 1.0!
        Me.Is23April9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is25April], 'X', '')")})
        Me.Is23April9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23April9.KeepTogether = True
        Me.Is23April9.LocationFloat = New DevExpress.Utils.PointFloat(456.78!, 590.0!)
        Me.Is23April9.Multiline = True
        Me.Is23April9.Name = "Is23April9"
        Me.Is23April9.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23April9.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23April9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23May9
        '
        Me.Is23May9.BorderColor = System.Drawing.Color.Black
        Me.Is23May9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23May9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23May9.BorderWidth = 1.0!
        Me.Is23May9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is25May], 'X', '')")})
        Me.Is23May9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23May9.KeepTogether = True
        Me.Is23May9.LocationFloat = New DevExpress.Utils.PointFloat(485.22!, 590.0!)
        Me.Is23May9.Multiline = True
        Me.Is23May9.Name = "Is23May9"
        Me.Is23May9.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23May9.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23May9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23June9
        '
        Me.Is23June9.BorderColor = System.Drawing.Color.Black
        Me.Is23June9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23June9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23June9.BorderWidth = 1.0!
        Me.Is23June9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is25June], 'X', '')")})
        Me.Is23June9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23June9.KeepTogether = True
        Me.Is23June9.LocationFloat = New DevExpress.Utils.PointFloat(513.22!, 590.0!)
        Me.Is23June9.Multiline = True
        Me.Is23June9.Name = "Is23June9"
        Me.Is23June9.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23June9.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23June9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23July9
        '
        Me.Is23July9.BorderColor = System.Drawing.Color.Black
        Me.Is23July9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23July9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23July9.BorderWidth = 1.0!
        Me.Is23July9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is25July], 'X', '')")})
        Me.Is23July9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23July9.KeepTogether = True
        Me.Is23July9.LocationFloat = New DevExpress.Utils.PointFloat(542.0!, 590.0!)
        Me.Is23July9.Multiline = True
        Me.Is23July9.Name = "Is23July9"
        Me.Is23July9.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23July9.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23July9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Aug9
        '
        Me.Is23Aug9.BorderColor = System.Drawing.Color.Black
        Me.Is23Aug9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Aug9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Aug9.BorderWidth = 1.0!
        Me.Is23Aug9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is25Aug], 'X', '')")})
        Me.Is23Aug9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Aug9.KeepTogether = True
        Me.Is23Aug9.LocationFloat = New DevExpress.Utils.PointFloat(571.0!, 590.0!)
        Me.Is23Aug9.Multiline = True
        Me.Is23Aug9.Name = "Is23Aug9"
        Me.Is23Aug9.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Aug9.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Aug9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Sep9
        '
        Me.Is23Sep9.BorderColor = System.Drawing.Color.Black
        Me.Is23Sep9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Sep9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Sep9.BorderWidth = 1.0!
        Me.Is23Sep9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is25Sep], 'X', '')")})
        Me.Is23Sep9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Sep9.KeepTogether = True
        Me.Is23Sep9.LocationFloat = New DevExpress.Utils.PointFloat(598.45!, 590.0!)
        Me.Is23Sep9.Multiline = True
        Me.Is23Sep9.Name = "Is23Sep9"
        Me.Is23Sep9.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Sep9.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Sep9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Oct9
        '
        Me.Is23Oct9.BorderColor = System.Drawing.Color.Black
        Me.Is23Oct9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Oct9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Oct9.BorderWidth = 1.0!
        Me.Is23Oct9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is25Oct], 'X', '')")})
        Me.Is23Oct9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Oct9.KeepTogether = True
        Me.Is23Oct9.LocationFloat = New DevExpress.Utils.PointFloat(626.39!, 590.0!)
        Me.Is23Oct9.Multiline = True
        Me.Is23Oct9.Name = "Is23Oct9"
        Me.Is23Oct9.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Oct9.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Oct9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Nov9
        '
        Me.Is23Nov9.BorderColor = System.Drawing.Color.Black
        Me.Is23Nov9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Nov9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Nov9.BorderWidth = 1.0!
        Me.Is23Nov9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is25Nov], 'X', '')")})
        Me.Is23Nov9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Nov9.KeepTogether = True
        Me.Is23Nov9.LocationFloat = New DevExpress.Utils.PointFloat(655.0!, 590.0!)
        Me.Is23Nov9.Multiline = True
        Me.Is23Nov9.Name = "Is23Nov9"
        Me.Is23Nov9.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Nov9.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Nov9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Dec9
        '
        Me.Is23Dec9.BorderColor = System.Drawing.Color.Black
        Me.Is23Dec9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Dec9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Dec9.BorderWidth = 1.0!
        Me.Is23Dec9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is25Dec], 'X', '')")})
        Me.Is23Dec9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Dec9.KeepTogether = True
        Me.Is23Dec9.LocationFloat = New DevExpress.Utils.PointFloat(683.39!, 590.0!)
        Me.Is23Dec9.Multiline = True
        Me.Is23Dec9.Name = "Is23Dec9"
        Me.Is23Dec9.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Dec9.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Dec9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Line49
        '
        Me.Line49.Angle = 270
        Me.Line49.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line49.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Line49.ForeColor = System.Drawing.Color.Black
        Me.Line49.LocationFloat = New DevExpress.Utils.PointFloat(12.83997!, 612.5!)
        Me.Line49.Name = "Line49"
        Me.Line49.Shape = Shape2
        Me.Line49.SizeF = New System.Drawing.SizeF(695.64!, 2.0!)
        Me.Line49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox65
        '
        Me.Textbox65.BorderColor = System.Drawing.Color.Black
        Me.Textbox65.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox65.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox65.BorderWidth = 1.0!
        Me.Textbox65.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Textbox65.KeepTogether = True
        Me.Textbox65.LocationFloat = New DevExpress.Utils.PointFloat(13.79!, 615.0!)
        Me.Textbox65.Multiline = True
        Me.Textbox65.Name = "Textbox65"
        Me.Textbox65.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox65.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Textbox65.Text = "26"
        Me.Textbox65.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'L23_FirstName10
        '
        Me.L23_FirstName10.BorderColor = System.Drawing.Color.Black
        Me.L23_FirstName10.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.L23_FirstName10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.L23_FirstName10.BorderWidth = 1.0!
        Me.L23_FirstName10.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[L26_FirstName] + ' ' + [L26_MI] + ' ' + [L26_LastName]")})
        Me.L23_FirstName10.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.L23_FirstName10.KeepTogether = True
        Me.L23_FirstName10.LocationFloat = New DevExpress.Utils.PointFloat(36.75!, 615.0!)
        Me.L23_FirstName10.Multiline = True
        Me.L23_FirstName10.Name = "L23_FirstName10"
        Me.L23_FirstName10.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.L23_FirstName10.SizeF = New System.Drawing.SizeF(145.0!, 20.0!)
        Me.L23_FirstName10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'L23_TIN10
        '
        Me.L23_TIN10.BorderColor = System.Drawing.Color.Black
        Me.L23_TIN10.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.L23_TIN10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.L23_TIN10.BorderWidth = 1.0!
        Me.L23_TIN10.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[L26_TIN]")})
        Me.L23_TIN10.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.L23_TIN10.KeepTogether = True
        Me.L23_TIN10.LocationFloat = New DevExpress.Utils.PointFloat(186.0!, 615.0!)
        Me.L23_TIN10.Multiline = True
        Me.L23_TIN10.Name = "L23_TIN10"
        Me.L23_TIN10.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.L23_TIN10.SizeF = New System.Drawing.SizeF(71.0!, 20.0!)
        Me.L23_TIN10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'L23_Dob10
        '
        Me.L23_Dob10.BorderColor = System.Drawing.Color.Black
        Me.L23_Dob10.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.L23_Dob10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.L23_Dob10.BorderWidth = 1.0!
        Me.L23_Dob10.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[L26_Dob]")})
        Me.L23_Dob10.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.L23_Dob10.KeepTogether = True
        Me.L23_Dob10.LocationFloat = New DevExpress.Utils.PointFloat(261.0!, 615.0!)
        Me.L23_Dob10.Multiline = True
        Me.L23_Dob10.Name = "L23_Dob10"
        Me.L23_Dob10.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.L23_Dob10.SizeF = New System.Drawing.SizeF(67.48!, 20.0!)
        Me.L23_Dob10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23AllMonths10
        '
        Me.Is23AllMonths10.BorderColor = System.Drawing.Color.Black
        Me.Is23AllMonths10.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23AllMonths10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23AllMonths10.BorderWidth = 1.0!
    End Sub
End Class
