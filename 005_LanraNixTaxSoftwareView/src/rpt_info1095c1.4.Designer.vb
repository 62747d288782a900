Partial Class rpt_info1095c1
  Inherits DevExpress.XtraReports.UI.XtraReport

  'NOTE: The following procedure is required by the report designer
  'It can be modified using the report designer.
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponentPart4()
	  Dim ShapeLine90 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
	  Dim ShapeLine91 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
	  Dim ShapeLine92 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
	  Dim ShapeLine93 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
	  Dim ShapeLine94 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
	  Dim ShapeLine95 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
	  Dim ShapeLine96 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
	  Dim ShapeLine97 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
	  Dim ShapeLine98 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
	  Dim ShapeLine99 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
	  Dim ShapeLine100 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
	  Dim ShapeLine101 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
	  Dim ShapeLine102 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
	  Dim ShapeLine103 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
	  Dim ShapeLine104 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
	  Dim ShapeLine105 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
	  '
	  'Section4980hApril2
	  '
	  Me.Section4980hApril2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ZipCodeApr]")})
	  Me.Section4980hApril2.Font = New System.Drawing.Font("Arial", 9.0!)
	  Me.Section4980hApril2.KeepTogether = True
	  Me.Section4980hApril2.LocationFloat = New DevExpress.Utils.PointFloat(261.0!, 262.0!)
	  Me.Section4980hApril2.Multiline = True
	  Me.Section4980hApril2.Name = "Section4980hApril2"
	  Me.Section4980hApril2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Section4980hApril2.SizeF = New System.Drawing.SizeF(43.0!, 20.0!)
	  Me.Section4980hApril2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
	  '
	  'Section4980hMay2
	  '
	  Me.Section4980hMay2.BorderColor = System.Drawing.Color.Black
	  Me.Section4980hMay2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Section4980hMay2.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Section4980hMay2.BorderWidth = 1.0!
	  Me.Section4980hMay2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ZipCodeMay]")})
	  Me.Section4980hMay2.Font = New System.Drawing.Font("Arial", 9.0!)
	  Me.Section4980hMay2.KeepTogether = True
	  Me.Section4980hMay2.LocationFloat = New DevExpress.Utils.PointFloat(307.0!, 262.0!)
	  Me.Section4980hMay2.Multiline = True
	  Me.Section4980hMay2.Name = "Section4980hMay2"
	  Me.Section4980hMay2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Section4980hMay2.SizeF = New System.Drawing.SizeF(43.0!, 20.0!)
	  Me.Section4980hMay2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
	  '
	  'Section4980hJune2
	  '
	  Me.Section4980hJune2.BorderColor = System.Drawing.Color.Black
	  Me.Section4980hJune2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Section4980hJune2.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Section4980hJune2.BorderWidth = 1.0!
	  Me.Section4980hJune2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ZipCodeJune]")})
	  Me.Section4980hJune2.Font = New System.Drawing.Font("Arial", 9.0!)
	  Me.Section4980hJune2.KeepTogether = True
	  Me.Section4980hJune2.LocationFloat = New DevExpress.Utils.PointFloat(353.0!, 262.0!)
	  Me.Section4980hJune2.Multiline = True
	  Me.Section4980hJune2.Name = "Section4980hJune2"
	  Me.Section4980hJune2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Section4980hJune2.SizeF = New System.Drawing.SizeF(43.0!, 20.0!)
	  Me.Section4980hJune2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
	  '
	  'Section4980hJuly2
	  '
	  Me.Section4980hJuly2.BorderColor = System.Drawing.Color.Black
	  Me.Section4980hJuly2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Section4980hJuly2.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Section4980hJuly2.BorderWidth = 1.0!
	  Me.Section4980hJuly2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ZipCodeJuly]")})
	  Me.Section4980hJuly2.Font = New System.Drawing.Font("Arial", 9.0!)
	  Me.Section4980hJuly2.KeepTogether = True
	  Me.Section4980hJuly2.LocationFloat = New DevExpress.Utils.PointFloat(399.0!, 262.0!)
	  Me.Section4980hJuly2.Multiline = True
	  Me.Section4980hJuly2.Name = "Section4980hJuly2"
	  Me.Section4980hJuly2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Section4980hJuly2.SizeF = New System.Drawing.SizeF(43.0!, 20.0!)
	  Me.Section4980hJuly2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
	  '
	  'Section4980hAug2
	  '
	  Me.Section4980hAug2.BorderColor = System.Drawing.Color.Black
	  Me.Section4980hAug2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Section4980hAug2.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Section4980hAug2.BorderWidth = 1.0!
	  Me.Section4980hAug2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ZipCodeAug]")})
	  Me.Section4980hAug2.Font = New System.Drawing.Font("Arial", 9.0!)
	  Me.Section4980hAug2.KeepTogether = True
	  Me.Section4980hAug2.LocationFloat = New DevExpress.Utils.PointFloat(445.0!, 262.0!)
	  Me.Section4980hAug2.Multiline = True
	  Me.Section4980hAug2.Name = "Section4980hAug2"
	  Me.Section4980hAug2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Section4980hAug2.SizeF = New System.Drawing.SizeF(43.0!, 20.0!)
	  Me.Section4980hAug2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
	  '
	  'Section4980hSep2
	  '
	  Me.Section4980hSep2.BorderColor = System.Drawing.Color.Black
	  Me.Section4980hSep2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Section4980hSep2.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Section4980hSep2.BorderWidth = 1.0!
	  Me.Section4980hSep2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ZipCodeSep]")})
	  Me.Section4980hSep2.Font = New System.Drawing.Font("Arial", 9.0!)
	  Me.Section4980hSep2.KeepTogether = True
	  Me.Section4980hSep2.LocationFloat = New DevExpress.Utils.PointFloat(492.0!, 262.0!)
	  Me.Section4980hSep2.Multiline = True
	  Me.Section4980hSep2.Name = "Section4980hSep2"
	  Me.Section4980hSep2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Section4980hSep2.SizeF = New System.Drawing.SizeF(43.0!, 20.0!)
	  Me.Section4980hSep2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
	  '
	  'Section4980hOct2
	  '
	  Me.Section4980hOct2.BorderColor = System.Drawing.Color.Black
	  Me.Section4980hOct2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Section4980hOct2.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Section4980hOct2.BorderWidth = 1.0!
	  Me.Section4980hOct2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ZipCodeOct]")})
	  Me.Section4980hOct2.Font = New System.Drawing.Font("Arial", 9.0!)
	  Me.Section4980hOct2.KeepTogether = True
	  Me.Section4980hOct2.LocationFloat = New DevExpress.Utils.PointFloat(538.5!, 262.0!)
	  Me.Section4980hOct2.Multiline = True
	  Me.Section4980hOct2.Name = "Section4980hOct2"
	  Me.Section4980hOct2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Section4980hOct2.SizeF = New System.Drawing.SizeF(43.0!, 20.0!)
	  Me.Section4980hOct2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
	  '
	  'Section4980hNov2
	  '
	  Me.Section4980hNov2.BorderColor = System.Drawing.Color.Black
	  Me.Section4980hNov2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Section4980hNov2.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Section4980hNov2.BorderWidth = 1.0!
	  Me.Section4980hNov2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ZipCodeNov]")})
	  Me.Section4980hNov2.Font = New System.Drawing.Font("Arial", 9.0!)
	  Me.Section4980hNov2.KeepTogether = True
	  Me.Section4980hNov2.LocationFloat = New DevExpress.Utils.PointFloat(584.0!, 262.0!)
	  Me.Section4980hNov2.Multiline = True
	  Me.Section4980hNov2.Name = "Section4980hNov2"
	  Me.Section4980hNov2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Section4980hNov2.SizeF = New System.Drawing.SizeF(43.0!, 20.0!)
	  Me.Section4980hNov2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
	  '
	  'Section4980hDec2
	  '
	  Me.Section4980hDec2.BorderColor = System.Drawing.Color.Black
	  Me.Section4980hDec2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Section4980hDec2.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Section4980hDec2.BorderWidth = 1.0!
	  Me.Section4980hDec2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ZipCodeDec]")})
	  Me.Section4980hDec2.Font = New System.Drawing.Font("Arial", 9.0!)
	  Me.Section4980hDec2.KeepTogether = True
	  Me.Section4980hDec2.LocationFloat = New DevExpress.Utils.PointFloat(632.0!, 262.0!)
	  Me.Section4980hDec2.Multiline = True
	  Me.Section4980hDec2.Name = "Section4980hDec2"
	  Me.Section4980hDec2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Section4980hDec2.SizeF = New System.Drawing.SizeF(43.0!, 20.0!)
	  Me.Section4980hDec2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
	  '
	  'Textbox28
	  '
	  Me.Textbox28.BorderColor = System.Drawing.Color.Black
	  Me.Textbox28.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Textbox28.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Textbox28.BorderWidth = 1.0!
	  Me.Textbox28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
	  Me.Textbox28.KeepTogether = True
	  Me.Textbox28.LocationFloat = New DevExpress.Utils.PointFloat(16.36!, 262.0!)
	  Me.Textbox28.Multiline = True
	  Me.Textbox28.Name = "Textbox28"
	  Me.Textbox28.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Textbox28.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
	  Me.Textbox28.Text = "17"
	  Me.Textbox28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
	  '
	  'Line30
	  '
	  Me.Line30.Angle = 90
	  Me.Line30.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Line30.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
	  Me.Line30.ForeColor = System.Drawing.Color.Black
	  Me.Line30.LineWidth = 2
	  Me.Line30.LocationFloat = New DevExpress.Utils.PointFloat(11.67!, 283.0!)
	  Me.Line30.Name = "Line30"
	  Me.Line30.Shape = ShapeLine90
	  Me.Line30.SizeF = New System.Drawing.SizeF(684.84!, 2.0!)
	  Me.Line30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
	  '
	  'Textbox39
	  '
	  Me.Textbox39.BorderColor = System.Drawing.Color.Black
	  Me.Textbox39.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Textbox39.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Textbox39.BorderWidth = 1.0!
	  Me.Textbox39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
	  Me.Textbox39.KeepTogether = True
	  Me.Textbox39.LocationFloat = New DevExpress.Utils.PointFloat(10.33!, 301.0!)
	  Me.Textbox39.Multiline = True
	  Me.Textbox39.Name = "Textbox39"
	  Me.Textbox39.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Textbox39.SizeF = New System.Drawing.SizeF(197.0!, 20.0!)
	  Me.Textbox39.StylePriority.UseFont = False
	  Me.Textbox39.Text = "Part III:  Covered Individuals "
	  Me.Textbox39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
	  '
	  'Textbox157
	  '
	  Me.Textbox157.BorderColor = System.Drawing.Color.Black
	  Me.Textbox157.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Textbox157.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
	  Me.Textbox157.BorderWidth = 0.35!
	  Me.Textbox157.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([IsCOVERAGE], 'True', 'False')")})
	  Me.Textbox157.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
	  Me.Textbox157.KeepTogether = True
	  Me.Textbox157.LocationFloat = New DevExpress.Utils.PointFloat(650.0!, 322.0!)
	  Me.Textbox157.Multiline = True
	  Me.Textbox157.Name = "Textbox157"
	  Me.Textbox157.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Textbox157.SizeF = New System.Drawing.SizeF(50.0!, 16.0!)
	  Me.Textbox157.StylePriority.UseFont = False
	  Me.Textbox157.StylePriority.UseTextAlignment = False
	  Me.Textbox157.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
	  Me.Textbox157.TextFormatString = "{0:0;(0)}"
	  '
	  'Textbox60
	  '
	  Me.Textbox60.BorderColor = System.Drawing.Color.Black
	  Me.Textbox60.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Textbox60.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Textbox60.BorderWidth = 1.0!
	  Me.Textbox60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
	  Me.Textbox60.KeepTogether = True
	  Me.Textbox60.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 322.0!)
	  Me.Textbox60.Multiline = True
	  Me.Textbox60.Name = "Textbox60"
	  Me.Textbox60.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Textbox60.SizeF = New System.Drawing.SizeF(633.0!, 33.0!)
	  Me.Textbox60.StylePriority.UseFont = False
	  Me.Textbox60.Text = "If Employer provided self-insured coverage, check the box and enter the informatio" & _
	  "n for each individual enrolled in coverage, including the employee."
	  Me.Textbox60.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
	  '
	  'Textbox26
	  '
	  Me.Textbox26.BorderColor = System.Drawing.Color.Black
	  Me.Textbox26.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Textbox26.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Textbox26.BorderWidth = 1.0!
	  Me.Textbox26.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
	  Me.Textbox26.KeepTogether = True
	  Me.Textbox26.LocationFloat = New DevExpress.Utils.PointFloat(399.67!, 358.13!)
	  Me.Textbox26.Multiline = True
	  Me.Textbox26.Name = "Textbox26"
	  Me.Textbox26.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Textbox26.SizeF = New System.Drawing.SizeF(280.61!, 20.0!)
	  Me.Textbox26.StylePriority.UseFont = False
	  Me.Textbox26.Text = "(e) Months of coverage  "
	  Me.Textbox26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
	  '
	  'Textbox24
	  '
	  Me.Textbox24.BorderColor = System.Drawing.Color.Black
	  Me.Textbox24.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Textbox24.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Textbox24.BorderWidth = 1.0!
	  Me.Textbox24.Font = New System.Drawing.Font("Arial", 7.0!)
	  Me.Textbox24.KeepTogether = True
	  Me.Textbox24.LocationFloat = New DevExpress.Utils.PointFloat(261.0!, 358.0!)
	  Me.Textbox24.Multiline = True
	  Me.Textbox24.Name = "Textbox24"
	  Me.Textbox24.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Textbox24.SizeF = New System.Drawing.SizeF(67.0!, 52.0!)
	  Me.Textbox24.Text = "(c) DOB (If SSN or other TIN is not available)"
	  Me.Textbox24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
	  '
	  'Textbox23
	  '
	  Me.Textbox23.BorderColor = System.Drawing.Color.Black
	  Me.Textbox23.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Textbox23.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Textbox23.BorderWidth = 1.0!
	  Me.Textbox23.Font = New System.Drawing.Font("Arial", 7.0!)
	  Me.Textbox23.KeepTogether = True
	  Me.Textbox23.LocationFloat = New DevExpress.Utils.PointFloat(192.67!, 358.0!)
	  Me.Textbox23.Multiline = True
	  Me.Textbox23.Name = "Textbox23"
	  Me.Textbox23.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Textbox23.SizeF = New System.Drawing.SizeF(53.74!, 35.0!)
	  Me.Textbox23.Text = "(b) SSN or other TIN "
	  Me.Textbox23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
	  '
	  'Textbox20
	  '
	  Me.Textbox20.BorderColor = System.Drawing.Color.Black
	  Me.Textbox20.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Textbox20.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Textbox20.BorderWidth = 1.0!
	  Me.Textbox20.Font = New System.Drawing.Font("Arial", 7.0!)
	  Me.Textbox20.KeepTogether = True
	  Me.Textbox20.LocationFloat = New DevExpress.Utils.PointFloat(10.67!, 358.0!)
	  Me.Textbox20.Multiline = True
	  Me.Textbox20.Name = "Textbox20"
	  Me.Textbox20.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Textbox20.SizeF = New System.Drawing.SizeF(160.0!, 30.0!)
	  Me.Textbox20.Text = "(a) Name of covered individual(s) First name, middle initial, last name"
	  Me.Textbox20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
	  '
	  'Line8
	  '
	  Me.Line8.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Line8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
	  Me.Line8.ForeColor = System.Drawing.Color.Black
	  Me.Line8.LocationFloat = New DevExpress.Utils.PointFloat(183.67!, 358.13!)
	  Me.Line8.Name = "Line8"
	  Me.Line8.Shape = ShapeLine91
	  Me.Line8.SizeF = New System.Drawing.SizeF(2.0!, 385.0!)
	  Me.Line8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
	  '
	  'Line9
	  '
	  Me.Line9.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Line9.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
	  Me.Line9.ForeColor = System.Drawing.Color.Black
	  Me.Line9.LocationFloat = New DevExpress.Utils.PointFloat(258.67!, 358.13!)
	  Me.Line9.Name = "Line9"
	  Me.Line9.Shape = ShapeLine92
	  Me.Line9.SizeF = New System.Drawing.SizeF(2.0!, 385.0!)
	  Me.Line9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
	  '
	  'Line10
	  '
	  Me.Line10.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Line10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
	  Me.Line10.ForeColor = System.Drawing.Color.Black
	  Me.Line10.LocationFloat = New DevExpress.Utils.PointFloat(328.67!, 358.13!)
	  Me.Line10.Name = "Line10"
	  Me.Line10.Shape = ShapeLine93
	  Me.Line10.SizeF = New System.Drawing.SizeF(2.0!, 385.0!)
	  Me.Line10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
	  '
	  'Line11
	  '
	  Me.Line11.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Line11.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
	  Me.Line11.ForeColor = System.Drawing.Color.Black
	  Me.Line11.LocationFloat = New DevExpress.Utils.PointFloat(371.67!, 358.13!)
	  Me.Line11.Name = "Line11"
	  Me.Line11.Shape = ShapeLine94
	  Me.Line11.SizeF = New System.Drawing.SizeF(2.0!, 385.0!)
	  Me.Line11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
	  '
	  'Textbox25
	  '
	  Me.Textbox25.BorderColor = System.Drawing.Color.Black
	  Me.Textbox25.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Textbox25.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Textbox25.BorderWidth = 1.0!
	  Me.Textbox25.Font = New System.Drawing.Font("Arial", 7.0!)
	  Me.Textbox25.KeepTogether = True
	  Me.Textbox25.LocationFloat = New DevExpress.Utils.PointFloat(329.67!, 358.0!)
	  Me.Textbox25.Multiline = True
	  Me.Textbox25.Name = "Textbox25"
	  Me.Textbox25.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Textbox25.SizeF = New System.Drawing.SizeF(43.0!, 52.0!)
	  Me.Textbox25.Text = "(d) Covered all 12 months"
	  Me.Textbox25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
	  '
	  'Line12
	  '
	  Me.Line12.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Line12.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
	  Me.Line12.ForeColor = System.Drawing.Color.Black
	  Me.Line12.LocationFloat = New DevExpress.Utils.PointFloat(399.67!, 380.69!)
	  Me.Line12.Name = "Line12"
	  Me.Line12.Shape = ShapeLine95
	  Me.Line12.SizeF = New System.Drawing.SizeF(2.0!, 362.0!)
	  Me.Line12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
	  '
	  'Line13
	  '
	  Me.Line13.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Line13.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
	  Me.Line13.ForeColor = System.Drawing.Color.Black
	  Me.Line13.LocationFloat = New DevExpress.Utils.PointFloat(427.72!, 380.69!)
	  Me.Line13.Name = "Line13"
	  Me.Line13.Shape = ShapeLine96
	  Me.Line13.SizeF = New System.Drawing.SizeF(2.0!, 362.0!)
	  Me.Line13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
	  '
	  'Line14
	  '
	  Me.Line14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Line14.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
	  Me.Line14.ForeColor = System.Drawing.Color.Black
	  Me.Line14.LocationFloat = New DevExpress.Utils.PointFloat(455.78!, 380.69!)
	  Me.Line14.Name = "Line14"
	  Me.Line14.Shape = ShapeLine97
	  Me.Line14.SizeF = New System.Drawing.SizeF(2.0!, 362.0!)
	  Me.Line14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
	  '
	  'Line15
	  '
	  Me.Line15.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Line15.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
	  Me.Line15.ForeColor = System.Drawing.Color.Black
	  Me.Line15.LocationFloat = New DevExpress.Utils.PointFloat(483.83!, 380.69!)
	  Me.Line15.Name = "Line15"
	  Me.Line15.Shape = ShapeLine98
	  Me.Line15.SizeF = New System.Drawing.SizeF(2.0!, 362.0!)
	  Me.Line15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
	  '
	  'Line16
	  '
	  Me.Line16.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Line16.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
	  Me.Line16.ForeColor = System.Drawing.Color.Black
	  Me.Line16.LocationFloat = New DevExpress.Utils.PointFloat(511.89!, 380.69!)
	  Me.Line16.Name = "Line16"
	  Me.Line16.Shape = ShapeLine99
	  Me.Line16.SizeF = New System.Drawing.SizeF(2.0!, 362.0!)
	  Me.Line16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
	  '
	  'Line17
	  '
	  Me.Line17.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Line17.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
	  Me.Line17.ForeColor = System.Drawing.Color.Black
	  Me.Line17.LocationFloat = New DevExpress.Utils.PointFloat(539.95!, 380.69!)
	  Me.Line17.Name = "Line17"
	  Me.Line17.Shape = ShapeLine100
	  Me.Line17.SizeF = New System.Drawing.SizeF(2.0!, 362.0!)
	  Me.Line17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
	  '
	  'Line18
	  '
	  Me.Line18.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Line18.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
	  Me.Line18.ForeColor = System.Drawing.Color.Black
	  Me.Line18.LocationFloat = New DevExpress.Utils.PointFloat(568.0!, 380.69!)
	  Me.Line18.Name = "Line18"
	  Me.Line18.Shape = ShapeLine101
	  Me.Line18.SizeF = New System.Drawing.SizeF(2.0!, 362.0!)
	  Me.Line18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
	  '
	  'Line19
	  '
	  Me.Line19.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Line19.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
	  Me.Line19.ForeColor = System.Drawing.Color.Black
	  Me.Line19.LocationFloat = New DevExpress.Utils.PointFloat(596.06!, 380.69!)
	  Me.Line19.Name = "Line19"
	  Me.Line19.Shape = ShapeLine102
	  Me.Line19.SizeF = New System.Drawing.SizeF(2.0!, 362.0!)
	  Me.Line19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
	  '
	  'Line20
	  '
	  Me.Line20.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Line20.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
	  Me.Line20.ForeColor = System.Drawing.Color.Black
	  Me.Line20.LocationFloat = New DevExpress.Utils.PointFloat(624.11!, 380.69!)
	  Me.Line20.Name = "Line20"
	  Me.Line20.Shape = ShapeLine103
	  Me.Line20.SizeF = New System.Drawing.SizeF(2.0!, 362.0!)
	  Me.Line20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
	  '
	  'Line21
	  '
	  Me.Line21.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Line21.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
	  Me.Line21.ForeColor = System.Drawing.Color.Black
	  Me.Line21.LocationFloat = New DevExpress.Utils.PointFloat(652.17!, 380.69!)
	  Me.Line21.Name = "Line21"
	  Me.Line21.Shape = ShapeLine104
	  Me.Line21.SizeF = New System.Drawing.SizeF(2.0!, 362.0!)
	  Me.Line21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
	  '
	  'Line22
	  '
	  Me.Line22.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Line22.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
	  Me.Line22.ForeColor = System.Drawing.Color.Black
	  Me.Line22.LocationFloat = New DevExpress.Utils.PointFloat(680.23!, 380.69!)
	  Me.Line22.Name = "Line22"
	  Me.Line22.Shape = ShapeLine105
	  Me.Line22.SizeF = New System.Drawing.SizeF(2.0!, 362.0!)
	  Me.Line22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
	  '
	  'Textbox36
	  '
	  Me.Textbox36.BorderColor = System.Drawing.Color.Black
	  Me.Textbox36.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Textbox36.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Textbox36.BorderWidth = 1.0!
	  Me.Textbox36.Font = New System.Drawing.Font("Arial", 7.0!)
	  Me.Textbox36.KeepTogether = True
	  Me.Textbox36.LocationFloat = New DevExpress.Utils.PointFloat(655.0!, 383.0!)
	  Me.Textbox36.Multiline = True
	  Me.Textbox36.Name = "Textbox36"
	  Me.Textbox36.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Textbox36.SizeF = New System.Drawing.SizeF(25.0!, 20.0!)
	  Me.Textbox36.Text = "Nov"
	  Me.Textbox36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
	  '
	  'Textbox35
	  '
	  Me.Textbox35.BorderColor = System.Drawing.Color.Black
	  Me.Textbox35.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Textbox35.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Textbox35.BorderWidth = 1.0!
	  Me.Textbox35.Font = New System.Drawing.Font("Arial", 7.0!)
	  Me.Textbox35.KeepTogether = True
	  Me.Textbox35.LocationFloat = New DevExpress.Utils.PointFloat(627.0!, 383.0!)
	  Me.Textbox35.Multiline = True
	  Me.Textbox35.Name = "Textbox35"
	  Me.Textbox35.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Textbox35.SizeF = New System.Drawing.SizeF(25.0!, 20.0!)
	  Me.Textbox35.Text = "Oct"
	  Me.Textbox35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
	  '
	  'Textbox34
	  '
	  Me.Textbox34.BorderColor = System.Drawing.Color.Black
	  Me.Textbox34.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Textbox34.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Textbox34.BorderWidth = 1.0!
	  Me.Textbox34.Font = New System.Drawing.Font("Arial", 7.0!)
	  Me.Textbox34.KeepTogether = True
	  Me.Textbox34.LocationFloat = New DevExpress.Utils.PointFloat(598.5!, 383.0!)
	  Me.Textbox34.Multiline = True
	  Me.Textbox34.Name = "Textbox34"
	  Me.Textbox34.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Textbox34.SizeF = New System.Drawing.SizeF(26.0!, 20.0!)
	  Me.Textbox34.Text = "Sept"
	  Me.Textbox34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
	  '
	  'Textbox33
	  '
	  Me.Textbox33.BorderColor = System.Drawing.Color.Black
	  Me.Textbox33.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Textbox33.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Textbox33.BorderWidth = 1.0!
	  Me.Textbox33.Font = New System.Drawing.Font("Arial", 7.0!)
	  Me.Textbox33.KeepTogether = True
	  Me.Textbox33.LocationFloat = New DevExpress.Utils.PointFloat(571.0!, 383.0!)
	  Me.Textbox33.Multiline = True
	  Me.Textbox33.Name = "Textbox33"
	  Me.Textbox33.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Textbox33.SizeF = New System.Drawing.SizeF(25.0!, 20.0!)
	  Me.Textbox33.Text = "Aug"
	  Me.Textbox33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
	  '
	  'Textbox32
	  '
	  Me.Textbox32.BorderColor = System.Drawing.Color.Black
	  Me.Textbox32.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Textbox32.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Textbox32.BorderWidth = 1.0!
	  Me.Textbox32.Font = New System.Drawing.Font("Arial", 7.0!)
	  Me.Textbox32.KeepTogether = True
	  Me.Textbox32.LocationFloat = New DevExpress.Utils.PointFloat(542.5!, 383.0!)
	  Me.Textbox32.Multiline = True
	  Me.Textbox32.Name = "Textbox32"
	  Me.Textbox32.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Textbox32.SizeF = New System.Drawing.SizeF(25.0!, 20.0!)
	  Me.Textbox32.Text = "July"
	  Me.Textbox32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
	  '
	  'Textbox31
	  '
	  Me.Textbox31.BorderColor = System.Drawing.Color.Black
	  Me.Textbox31.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Textbox31.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Textbox31.BorderWidth = 1.0!
	  Me.Textbox31.Font = New System.Drawing.Font("Arial", 7.0!)
	  Me.Textbox31.KeepTogether = True
	  Me.Textbox31.LocationFloat = New DevExpress.Utils.PointFloat(514.0!, 383.0!)
	  Me.Textbox31.Multiline = True
	  Me.Textbox31.Name = "Textbox31"
	  Me.Textbox31.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Textbox31.SizeF = New System.Drawing.SizeF(25.0!, 20.0!)
	  Me.Textbox31.Text = "Jun"
	  Me.Textbox31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
	  '
	  'Textbox29
	  '
	  Me.Textbox29.BorderColor = System.Drawing.Color.Black
	  Me.Textbox29.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Textbox29.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Textbox29.BorderWidth = 1.0!
	  Me.Textbox29.Font = New System.Drawing.Font("Arial", 7.0!)
	  Me.Textbox29.KeepTogether = True
	  Me.Textbox29.LocationFloat = New DevExpress.Utils.PointFloat(486.0!, 383.0!)
	  Me.Textbox29.Multiline = True
	  Me.Textbox29.Name = "Textbox29"
	  Me.Textbox29.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Textbox29.SizeF = New System.Drawing.SizeF(25.0!, 20.0!)
	  Me.Textbox29.Text = "May"
	  Me.Textbox29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
	  '
	  'Textbox30
	  '
	  Me.Textbox30.BorderColor = System.Drawing.Color.Black
	  Me.Textbox30.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Textbox30.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Textbox30.BorderWidth = 1.0!
	  Me.Textbox30.CanShrink = True
	  Me.Textbox30.Font = New System.Drawing.Font("Arial", 7.0!)
	  Me.Textbox30.KeepTogether = True
	  Me.Textbox30.LocationFloat = New DevExpress.Utils.PointFloat(458.0!, 383.0!)
	  Me.Textbox30.Multiline = True
	  Me.Textbox30.Name = "Textbox30"
	  Me.Textbox30.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Textbox30.SizeF = New System.Drawing.SizeF(25.0!, 20.0!)
	  Me.Textbox30.Text = "Apr"
	  Me.Textbox30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
	  '
	  'Textbox27
	  '
	  Me.Textbox27.BorderColor = System.Drawing.Color.Black
	  Me.Textbox27.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Textbox27.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Textbox27.BorderWidth = 1.0!
	  Me.Textbox27.Font = New System.Drawing.Font("Arial", 7.0!)
	  Me.Textbox27.KeepTogether = True
	  Me.Textbox27.LocationFloat = New DevExpress.Utils.PointFloat(430.0!, 383.0!)
	  Me.Textbox27.Multiline = True
	  Me.Textbox27.Name = "Textbox27"
	  Me.Textbox27.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Textbox27.SizeF = New System.Drawing.SizeF(25.0!, 20.0!)
	  Me.Textbox27.Text = "Mar"
	  Me.Textbox27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
	  '
	  'Textbox22
	  '
	  Me.Textbox22.BorderColor = System.Drawing.Color.Black
	  Me.Textbox22.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Textbox22.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Textbox22.BorderWidth = 1.0!
	  Me.Textbox22.Font = New System.Drawing.Font("Arial", 7.0!)
	  Me.Textbox22.KeepTogether = True
	  Me.Textbox22.LocationFloat = New DevExpress.Utils.PointFloat(402.0!, 383.0!)
	  Me.Textbox22.Multiline = True
	  Me.Textbox22.Name = "Textbox22"
	  Me.Textbox22.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Textbox22.SizeF = New System.Drawing.SizeF(25.0!, 20.0!)
	  Me.Textbox22.Text = "Feb"
	  Me.Textbox22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
	  '
	  'Textbox21
	  '
	  Me.Textbox21.BorderColor = System.Drawing.Color.Black
	  Me.Textbox21.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Textbox21.Borders = DevExpress.XtraPrinting.BorderSide.None
	  Me.Textbox21.BorderWidth = 1.0!
	  Me.Textbox21.Font = New System.Drawing.Font("Arial", 7.0!)
	  Me.Textbox21.KeepTogether = True
	  Me.Textbox21.LocationFloat = New DevExpress.Utils.PointFloat(374.0!, 383.0!)
	  Me.Textbox21.Multiline = True
	  Me.Textbox21.Name = "Textbox21"
	  Me.Textbox21.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
	  Me.Textbox21.SizeF = New System.Drawing.SizeF(25.0!, 20.0!)
	  Me.Textbox21.Text = "Jan"
	  Me.Textbox21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
	  '
	  'Textbox17
	  '
	  Me.Textbox17.BorderColor = System.Drawing.Color.Black
	  Me.Textbox17.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
	  Me.Textbox17.Borders = DevExpress.XtraPrinting.BorderSide.None

  End Sub

End Class
