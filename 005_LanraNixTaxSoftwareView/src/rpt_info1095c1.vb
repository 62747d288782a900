Partial Public Class rpt_info1095c1
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim ShapeLine1 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine2 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine3 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine4 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine5 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine6 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine7 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine8 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine9 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine10 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine11 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine12 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine13 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine14 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine18 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        '
        'Textbox158
        '
        Me.Textbox158.BorderColor = System.Drawing.Color.Black
        Me.Textbox158.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox158.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Textbox158.BorderWidth = 0.35!
        Me.Textbox158.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CurrentAge]")})
        Me.Textbox158.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox158.KeepTogether = True
        Me.Textbox158.LocationFloat = New DevExpress.Utils.PointFloat(451.0!, 129.0!)
        Me.Textbox158.Multiline = True
        Me.Textbox158.Name = "Textbox158"
        Me.Textbox158.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox158.SizeF = New System.Drawing.SizeF(33.34!, 16.0!)
        Me.Textbox158.StylePriority.UseFont = False
        Me.Textbox158.StylePriority.UseTextAlignment = False
        Me.Textbox158.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Textbox158.TextFormatString = "{0:0;(0)}"
        '
        'Textbox13
        '
        Me.Textbox13.AutoWidth = True
        Me.Textbox13.BorderColor = System.Drawing.Color.Black
        Me.Textbox13.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox13.BorderWidth = 1.0!
        Me.Textbox13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox13.KeepTogether = True
        Me.Textbox13.LocationFloat = New DevExpress.Utils.PointFloat(515.0!, 130.62!)
        Me.Textbox13.Multiline = True
        Me.Textbox13.Name = "Textbox13"
        Me.Textbox13.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox13.SizeF = New System.Drawing.SizeF(124.0!, 20.0!)
        Me.Textbox13.StylePriority.UseFont = False
        Me.Textbox13.Text = "Plan Start Month: "
        Me.Textbox13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox37
        '
        Me.Textbox37.BorderColor = System.Drawing.Color.Black
        Me.Textbox37.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox37.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox37.BorderWidth = 1.0!
        Me.Textbox37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox37.KeepTogether = True
        Me.Textbox37.LocationFloat = New DevExpress.Utils.PointFloat(11.67!, 130.62!)
        Me.Textbox37.Multiline = True
        Me.Textbox37.Name = "Textbox37"
        Me.Textbox37.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox37.SizeF = New System.Drawing.SizeF(246.85!, 21.0!)
        Me.Textbox37.StylePriority.UseFont = False
        Me.Textbox37.Text = "Part II:  Employee Offer of Coverage "
        Me.Textbox37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox61
        '
        Me.Textbox61.AutoWidth = True
        Me.Textbox61.BorderColor = System.Drawing.Color.Black
        Me.Textbox61.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox61.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox61.BorderWidth = 1.0!
        Me.Textbox61.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox61.KeepTogether = True
        Me.Textbox61.LocationFloat = New DevExpress.Utils.PointFloat(275.0!, 130.62!)
        Me.Textbox61.Multiline = True
        Me.Textbox61.Name = "Textbox61"
        Me.Textbox61.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox61.SizeF = New System.Drawing.SizeF(175.0!, 20.0!)
        Me.Textbox61.StylePriority.UseFont = False
        Me.Textbox61.Text = "Employee’s Age on Jan 1: "
        Me.Textbox61.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Line7
        '
        Me.Line7.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line7.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Line7.ForeColor = System.Drawing.Color.Black
        Me.Line7.LocationFloat = New DevExpress.Utils.PointFloat(11.66998!, 154.4!)
        Me.Line7.Name = "Line7"
        Me.Line7.Shape = ShapeLine1
        Me.Line7.SizeF = New System.Drawing.SizeF(663.9!, 2.0!)
        Me.Line7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Line33
        '
        Me.Line33.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line33.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Line33.ForeColor = System.Drawing.Color.Black
        Me.Line33.LocationFloat = New DevExpress.Utils.PointFloat(119.02!, 156.0!)
        Me.Line33.Name = "Line33"
        Me.Line33.Shape = ShapeLine2
        Me.Line33.SizeF = New System.Drawing.SizeF(2.0!, 136.0!)
        Me.Line33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Line34
        '
        Me.Line34.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line34.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Line34.ForeColor = System.Drawing.Color.Black
        Me.Line34.LocationFloat = New DevExpress.Utils.PointFloat(166.73!, 156.0!)
        Me.Line34.Name = "Line34"
        Me.Line34.Shape = ShapeLine3
        Me.Line34.SizeF = New System.Drawing.SizeF(2.0!, 136.0!)
        Me.Line34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Line35
        '
        Me.Line35.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line35.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Line35.ForeColor = System.Drawing.Color.Black
        Me.Line35.LocationFloat = New DevExpress.Utils.PointFloat(212.0!, 156.0!)
        Me.Line35.Name = "Line35"
        Me.Line35.Shape = ShapeLine4
        Me.Line35.SizeF = New System.Drawing.SizeF(2.0!, 136.0!)
        Me.Line35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Line36
        '
        Me.Line36.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line36.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Line36.ForeColor = System.Drawing.Color.Black
        Me.Line36.LocationFloat = New DevExpress.Utils.PointFloat(259.0!, 156.0!)
        Me.Line36.Name = "Line36"
        Me.Line36.Shape = ShapeLine5
        Me.Line36.SizeF = New System.Drawing.SizeF(2.0!, 136.0!)
        Me.Line36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Line37
        '
        Me.Line37.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line37.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Line37.ForeColor = System.Drawing.Color.Black
        Me.Line37.LocationFloat = New DevExpress.Utils.PointFloat(305.0!, 156.0!)
        Me.Line37.Name = "Line37"
        Me.Line37.Shape = ShapeLine6
        Me.Line37.SizeF = New System.Drawing.SizeF(2.0!, 136.0!)
        Me.Line37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Line38
        '
        Me.Line38.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line38.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Line38.ForeColor = System.Drawing.Color.Black
        Me.Line38.LocationFloat = New DevExpress.Utils.PointFloat(351.0!, 156.0!)
        Me.Line38.Name = "Line38"
        Me.Line38.Shape = ShapeLine7
        Me.Line38.SizeF = New System.Drawing.SizeF(2.0!, 136.0!)
        Me.Line38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Line39
        '
        Me.Line39.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line39.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Line39.ForeColor = System.Drawing.Color.Black
        Me.Line39.LocationFloat = New DevExpress.Utils.PointFloat(396.5!, 156.0!)
        Me.Line39.Name = "Line39"
        Me.Line39.Shape = ShapeLine8
        Me.Line39.SizeF = New System.Drawing.SizeF(2.0!, 136.0!)
        Me.Line39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Line40
        '
        Me.Line40.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line40.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Line40.ForeColor = System.Drawing.Color.Black
        Me.Line40.LocationFloat = New DevExpress.Utils.PointFloat(443.0!, 156.0!)
        Me.Line40.Name = "Line40"
        Me.Line40.Shape = ShapeLine9
        Me.Line40.SizeF = New System.Drawing.SizeF(2.0!, 136.0!)
        Me.Line40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Line41
        '
        Me.Line41.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line41.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Line41.ForeColor = System.Drawing.Color.Black
        Me.Line41.LocationFloat = New DevExpress.Utils.PointFloat(490.0!, 156.0!)
        Me.Line41.Name = "Line41"
        Me.Line41.Shape = ShapeLine10
        Me.Line41.SizeF = New System.Drawing.SizeF(2.0!, 136.0!)
        Me.Line41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Line42
        '
        Me.Line42.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line42.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Line42.ForeColor = System.Drawing.Color.Black
        Me.Line42.LocationFloat = New DevExpress.Utils.PointFloat(536.5!, 156.0!)
        Me.Line42.Name = "Line42"
        Me.Line42.Shape = ShapeLine11
        Me.Line42.SizeF = New System.Drawing.SizeF(2.0!, 136.0!)
        Me.Line42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Line43
        '
        Me.Line43.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line43.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Line43.ForeColor = System.Drawing.Color.Black
        Me.Line43.LocationFloat = New DevExpress.Utils.PointFloat(582.0!, 156.0!)
        Me.Line43.Name = "Line43"
        Me.Line43.Shape = ShapeLine12
        Me.Line43.SizeF = New System.Drawing.SizeF(2.0!, 136.0!)
        Me.Line43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Line44
        '
        Me.Line44.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line44.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Line44.ForeColor = System.Drawing.Color.Black
        Me.Line44.LocationFloat = New DevExpress.Utils.PointFloat(630.0!, 156.0!)
        Me.Line44.Name = "Line44"
        Me.Line44.Shape = ShapeLine13
        Me.Line44.SizeF = New System.Drawing.SizeF(2.0!, 136.0!)
        Me.Line44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Line46
        '
        Me.Line46.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line46.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Line46.ForeColor = System.Drawing.Color.Black
        Me.Line46.LocationFloat = New DevExpress.Utils.PointFloat(41.89!, 156.34!)
        Me.Line46.Name = "Line46"
        Me.Line46.Shape = ShapeLine14
        Me.Line46.SizeF = New System.Drawing.SizeF(2.0!, 136.0!)
        Me.Line46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox14
        '
        Me.Textbox14.BorderColor = System.Drawing.Color.Black
        Me.Textbox14.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox14.BorderWidth = 1.0!
        Me.Textbox14.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Textbox14.KeepTogether = True
        Me.Textbox14.LocationFloat = New DevExpress.Utils.PointFloat(43.89!, 158.69!)
        Me.Textbox14.Multiline = True
        Me.Textbox14.Name = "Textbox14"
        Me.Textbox14.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox14.SizeF = New System.Drawing.SizeF(75.0!, 18.0!)
        Me.Textbox14.Text = "All 12 months"
        Me.Textbox14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Textbox47
        '
        Me.Textbox47.BorderColor = System.Drawing.Color.Black
        Me.Textbox47.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox47.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox47.BorderWidth = 1.0!
        Me.Textbox47.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Textbox47.KeepTogether = True
        Me.Textbox47.LocationFloat = New DevExpress.Utils.PointFloat(122.63!, 158.69!)
        Me.Textbox47.Multiline = True
        Me.Textbox47.Name = "Textbox47"
        Me.Textbox47.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox47.SizeF = New System.Drawing.SizeF(42.0!, 18.0!)
        Me.Textbox47.Text = "Jan"
        Me.Textbox47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Textbox49
        '
        Me.Textbox49.BorderColor = System.Drawing.Color.Black
        Me.Textbox49.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox49.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox49.BorderWidth = 1.0!
        Me.Textbox49.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Textbox49.KeepTogether = True
        Me.Textbox49.LocationFloat = New DevExpress.Utils.PointFloat(169.57!, 158.69!)
        Me.Textbox49.Multiline = True
        Me.Textbox49.Name = "Textbox49"
        Me.Textbox49.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox49.SizeF = New System.Drawing.SizeF(40.0!, 18.0!)
        Me.Textbox49.Text = "Feb"
        Me.Textbox49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Textbox50
        '
        Me.Textbox50.BorderColor = System.Drawing.Color.Black
        Me.Textbox50.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox50.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox50.BorderWidth = 1.0!
        Me.Textbox50.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Textbox50.KeepTogether = True
        Me.Textbox50.LocationFloat = New DevExpress.Utils.PointFloat(215.0!, 158.69!)
        Me.Textbox50.Multiline = True
        Me.Textbox50.Name = "Textbox50"
        Me.Textbox50.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox50.SizeF = New System.Drawing.SizeF(42.0!, 18.0!)
        Me.Textbox50.Text = "Mar"
        Me.Textbox50.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Textbox51
        '
        Me.Textbox51.BorderColor = System.Drawing.Color.Black
        Me.Textbox51.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox51.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox51.BorderWidth = 1.0!
        Me.Textbox51.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Textbox51.KeepTogether = True
        Me.Textbox51.LocationFloat = New DevExpress.Utils.PointFloat(261.5!, 158.69!)
        Me.Textbox51.Multiline = True
        Me.Textbox51.Name = "Textbox51"
        Me.Textbox51.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox51.SizeF = New System.Drawing.SizeF(42.0!, 18.0!)
        Me.Textbox51.Text = "Apr"
        Me.Textbox51.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Textbox52
        '
        Me.Textbox52.BorderColor = System.Drawing.Color.Black
        Me.Textbox52.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox52.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox52.BorderWidth = 1.0!
        Me.Textbox52.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Textbox52.KeepTogether = True
        Me.Textbox52.LocationFloat = New DevExpress.Utils.PointFloat(307.0!, 158.69!)
        Me.Textbox52.Multiline = True
        Me.Textbox52.Name = "Textbox52"
        Me.Textbox52.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox52.SizeF = New System.Drawing.SizeF(42.0!, 18.0!)
        Me.Textbox52.Text = "May"
        Me.Textbox52.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Textbox53
        '
        Me.Textbox53.BorderColor = System.Drawing.Color.Black
        Me.Textbox53.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox53.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox53.BorderWidth = 1.0!
        Me.Textbox53.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Textbox53.KeepTogether = True
        Me.Textbox53.LocationFloat = New DevExpress.Utils.PointFloat(353.0!, 158.69!)
        Me.Textbox53.Multiline = True
        Me.Textbox53.Name = "Textbox53"
        Me.Textbox53.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox53.SizeF = New System.Drawing.SizeF(42.0!, 18.0!)
        Me.Textbox53.Text = "June"
        Me.Textbox53.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Textbox54
        '
        Me.Textbox54.BorderColor = System.Drawing.Color.Black
        Me.Textbox54.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox54.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox54.BorderWidth = 1.0!
        Me.Textbox54.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Textbox54.KeepTogether = True
        Me.Textbox54.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 158.69!)
        Me.Textbox54.Multiline = True
        Me.Textbox54.Name = "Textbox54"
        Me.Textbox54.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox54.SizeF = New System.Drawing.SizeF(42.0!, 18.0!)
        Me.Textbox54.Text = "July"
        Me.Textbox54.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Textbox55
        '
        Me.Textbox55.BorderColor = System.Drawing.Color.Black
        Me.Textbox55.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox55.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox55.BorderWidth = 1.0!
        Me.Textbox55.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Textbox55.KeepTogether = True
        Me.Textbox55.LocationFloat = New DevExpress.Utils.PointFloat(446.0!, 158.69!)
        Me.Textbox55.Multiline = True
        Me.Textbox55.Name = "Textbox55"
        Me.Textbox55.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox55.SizeF = New System.Drawing.SizeF(42.0!, 18.0!)
        Me.Textbox55.Text = "Aug"
        Me.Textbox55.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Textbox56
        '
        Me.Textbox56.BorderColor = System.Drawing.Color.Black
        Me.Textbox56.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox56.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox56.BorderWidth = 1.0!
        Me.Textbox56.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Textbox56.KeepTogether = True
        Me.Textbox56.LocationFloat = New DevExpress.Utils.PointFloat(493.0!, 158.69!)
        Me.Textbox56.Multiline = True
        Me.Textbox56.Name = "Textbox56"
        Me.Textbox56.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox56.SizeF = New System.Drawing.SizeF(42.0!, 18.0!)
        Me.Textbox56.Text = "Sept"
        Me.Textbox56.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Textbox57
        '
        Me.Textbox57.BorderColor = System.Drawing.Color.Black
        Me.Textbox57.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox57.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox57.BorderWidth = 1.0!
        Me.Textbox57.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Textbox57.KeepTogether = True
        Me.Textbox57.LocationFloat = New DevExpress.Utils.PointFloat(539.0!, 158.69!)
        Me.Textbox57.Multiline = True
        Me.Textbox57.Name = "Textbox57"
        Me.Textbox57.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox57.SizeF = New System.Drawing.SizeF(42.0!, 18.0!)
        Me.Textbox57.Text = "Oct"
        Me.Textbox57.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Textbox58
        '
        Me.Textbox58.BorderColor = System.Drawing.Color.Black
        Me.Textbox58.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox58.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox58.BorderWidth = 1.0!
        Me.Textbox58.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Textbox58.KeepTogether = True
        Me.Textbox58.LocationFloat = New DevExpress.Utils.PointFloat(585.0!, 158.69!)
        Me.Textbox58.Multiline = True
        Me.Textbox58.Name = "Textbox58"
        Me.Textbox58.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox58.SizeF = New System.Drawing.SizeF(42.0!, 18.0!)
        Me.Textbox58.Text = "Nov"
        Me.Textbox58.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Textbox59
        '
        Me.Textbox59.BorderColor = System.Drawing.Color.Black
        Me.Textbox59.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox59.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox59.BorderWidth = 1.0!
        Me.Textbox59.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Textbox59.KeepTogether = True
        Me.Textbox59.LocationFloat = New DevExpress.Utils.PointFloat(633.0!, 158.69!)
        Me.Textbox59.Multiline = True
        Me.Textbox59.Name = "Textbox59"
        Me.Textbox59.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox59.SizeF = New System.Drawing.SizeF(42.0!, 18.0!)
        Me.Textbox59.Text = "Dec"
        Me.Textbox59.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Line31
        '
        Me.Line31.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line31.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Line31.ForeColor = System.Drawing.Color.Black
        Me.Line31.LocationFloat = New DevExpress.Utils.PointFloat(42.51001!, 178.35!)
        Me.Line31.Name = "Line31"
        Me.Line31.Shape = ShapeLine18
        Me.Line31.SizeF = New System.Drawing.SizeF(633.06!, 2.0!)
        Me.Line31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'CoverageAllMonths
        '
        Me.CoverageAllMonths.BorderColor = System.Drawing.Color.Black
        Me.CoverageAllMonths.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.CoverageAllMonths.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CoverageAllMonths.BorderWidth = 1.0!
        Me.CoverageAllMonths.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CoverageAllMonths]")})
        Me.CoverageAllMonths.KeepTogether = True
        Me.CoverageAllMonths.LocationFloat = New DevExpress.Utils.PointFloat(49.0!, 181.0!)
        Me.CoverageAllMonths.Multiline = True
        Me.CoverageAllMonths.Name = "CoverageAllMonths"
        Me.CoverageAllMonths.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.CoverageAllMonths.SizeF = New System.Drawing.SizeF(63.73!, 20.0!)
        Me.CoverageAllMonths.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Textbox15
        '
        Me.Textbox15.BorderColor = System.Drawing.Color.Black
        Me.Textbox15.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox15.BorderWidth = 1.0!
        Me.Textbox15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Textbox15.KeepTogether = True
        Me.Textbox15.LocationFloat = New DevExpress.Utils.PointFloat(16.36!, 181.0!)
        Me.Textbox15.Multiline = True
        Me.Textbox15.Name = "Textbox15"
        Me.Textbox15.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox15.SizeF = New System.Drawing.SizeF(18.58!, 20.0!)
        Me.Textbox15.Text = "14"
        Me.Textbox15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'CoverageJan
        '
        Me.CoverageJan.BorderColor = System.Drawing.Color.Black
        Me.CoverageJan.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.CoverageJan.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CoverageJan.BorderWidth = 1.0!
        Me.CoverageJan.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CoverageJan]")})
        Me.CoverageJan.KeepTogether = True
        Me.CoverageJan.LocationFloat = New DevExpress.Utils.PointFloat(122.63!, 182.0!)
        Me.CoverageJan.Multiline = True
        Me.CoverageJan.Name = "CoverageJan"
        Me.CoverageJan.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.CoverageJan.SizeF = New System.Drawing.SizeF(40.0!, 20.0!)
        Me.CoverageJan.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'CoverageFeb
        '
        Me.CoverageFeb.BorderColor = System.Drawing.Color.Black
        Me.CoverageFeb.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.CoverageFeb.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CoverageFeb.BorderWidth = 1.0!
        Me.CoverageFeb.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CoverageFeb]")})
        Me.CoverageFeb.KeepTogether = True
        Me.CoverageFeb.LocationFloat = New DevExpress.Utils.PointFloat(169.57!, 182.0!)
        Me.CoverageFeb.Multiline = True
        Me.CoverageFeb.Name = "CoverageFeb"
        Me.CoverageFeb.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.CoverageFeb.SizeF = New System.Drawing.SizeF(40.0!, 20.0!)
        Me.CoverageFeb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'CoverageMar
        '
        Me.CoverageMar.BorderColor = System.Drawing.Color.Black
        Me.CoverageMar.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.CoverageMar.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CoverageMar.BorderWidth = 1.0!
        Me.CoverageMar.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CoverageMar]")})
        Me.CoverageMar.KeepTogether = True
        Me.CoverageMar.LocationFloat = New DevExpress.Utils.PointFloat(215.0!, 182.0!)
        Me.CoverageMar.Multiline = True
        Me.CoverageMar.Name = "CoverageMar"
        Me.CoverageMar.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.CoverageMar.SizeF = New System.Drawing.SizeF(40.0!, 20.0!)
        Me.CoverageMar.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'CoverageApril
        '
        Me.CoverageApril.BorderColor = System.Drawing.Color.Black
        Me.CoverageApril.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.CoverageApril.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CoverageApril.BorderWidth = 1.0!
        Me.CoverageApril.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CoverageApril]")})
        Me.CoverageApril.KeepTogether = True
        Me.CoverageApril.LocationFloat = New DevExpress.Utils.PointFloat(261.5!, 182.0!)
        Me.CoverageApril.Multiline = True
        Me.CoverageApril.Name = "CoverageApril"
        Me.CoverageApril.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.CoverageApril.SizeF = New System.Drawing.SizeF(40.0!, 20.0!)
        Me.CoverageApril.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'CoverageMay
        '
        Me.CoverageMay.BorderColor = System.Drawing.Color.Black
        Me.CoverageMay.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.CoverageMay.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CoverageMay.BorderWidth = 1.0!
        Me.CoverageMay.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CoverageMay]")})
        Me.CoverageMay.KeepTogether = True
        Me.CoverageMay.LocationFloat = New DevExpress.Utils.PointFloat(307.0!, 182.0!)
        Me.CoverageMay.Multiline = True
        Me.CoverageMay.Name = "CoverageMay"
        Me.CoverageMay.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.CoverageMay.SizeF = New System.Drawing.SizeF(40.0!, 20.0!)
        Me.CoverageMay.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'CoverageJune
        '
        Me.CoverageJune.BorderColor = System.Drawing.Color.Black
        Me.CoverageJune.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.CoverageJune.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CoverageJune.BorderWidth = 1.0!
        Me.CoverageJune.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CoverageJune]")})
        Me.CoverageJune.KeepTogether = True
        Me.CoverageJune.LocationFloat = New DevExpress.Utils.PointFloat(353.0!, 182.0!)
        Me.CoverageJune.Multiline = True
        Me.CoverageJune.Name = "CoverageJune"
        Me.CoverageJune.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.CoverageJune.SizeF = New System.Drawing.SizeF(40.0!, 20.0!)
        Me.CoverageJune.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'CoverageJuly
        '
        Me.CoverageJuly.BorderColor = System.Drawing.Color.Black
        Me.CoverageJuly.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.CoverageJuly.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CoverageJuly.BorderWidth = 1.0!
        Me.CoverageJuly.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CoverageJuly]")})
        Me.CoverageJuly.KeepTogether = True
        Me.CoverageJuly.LocationFloat = New DevExpress.Utils.PointFloat(399.0!, 182.0!)
        Me.CoverageJuly.Multiline = True
        Me.CoverageJuly.Name = "CoverageJuly"
        Me.CoverageJuly.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.CoverageJuly.SizeF = New System.Drawing.SizeF(40.0!, 20.0!)
        Me.CoverageJuly.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'CoverageAug
        '
        Me.CoverageAug.BorderColor = System.Drawing.Color.Black
        Me.CoverageAug.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.CoverageAug.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CoverageAug.BorderWidth = 1.0!
        Me.CoverageAug.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CoverageAug]")})
        Me.CoverageAug.KeepTogether = True
        Me.CoverageAug.LocationFloat = New DevExpress.Utils.PointFloat(445.17!, 182.0!)
        Me.CoverageAug.Multiline = True
        Me.CoverageAug.Name = "CoverageAug"
        Me.CoverageAug.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.CoverageAug.SizeF = New System.Drawing.SizeF(40.0!, 20.0!)
        Me.CoverageAug.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'CoverageSep
        '
        Me.CoverageSep.BorderColor = System.Drawing.Color.Black
        Me.CoverageSep.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.CoverageSep.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CoverageSep.BorderWidth = 1.0!
        Me.CoverageSep.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CoverageSep]")})
        Me.CoverageSep.KeepTogether = True
        Me.CoverageSep.LocationFloat = New DevExpress.Utils.PointFloat(492.5!, 182.0!)
        Me.CoverageSep.Multiline = True
        Me.CoverageSep.Name = "CoverageSep"
        Me.CoverageSep.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.CoverageSep.SizeF = New System.Drawing.SizeF(40.0!, 20.0!)
        Me.CoverageSep.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'CoverageOct
        '
        Me.CoverageOct.BorderColor = System.Drawing.Color.Black
        Me.CoverageOct.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.CoverageOct.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CoverageOct.BorderWidth = 1.0!
        Me.CoverageOct.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CoverageOct]")})
        Me.CoverageOct.KeepTogether = True
        Me.CoverageOct.LocationFloat = New DevExpress.Utils.PointFloat(539.0!, 182.0!)
        Me.CoverageOct.Multiline = True
        Me.CoverageOct.Name = "CoverageOct"
        Me.CoverageOct.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.CoverageOct.SizeF = New System.Drawing.SizeF(40.0!, 20.0!)
        Me.CoverageOct.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'CoverageNov
        '
        Me.CoverageNov.BorderColor = System.Drawing.Color.Black
        Me.CoverageNov.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.CoverageNov.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CoverageNov.BorderWidth = 1.0!
        Me.CoverageNov.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CoverageNov]")})
        Me.CoverageNov.KeepTogether = True
        Me.CoverageNov.LocationFloat = New DevExpress.Utils.PointFloat(585.0!, 182.0!)
        Me.CoverageNov.Multiline = True
        Me.CoverageNov.Name = "CoverageNov"
        Me.CoverageNov.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.CoverageNov.SizeF = New System.Drawing.SizeF(40.0!, 20.0!)
        Me.CoverageNov.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'CoverageDec
        '
        Me.CoverageDec.BorderColor = System.Drawing.Color.Black
        Me.CoverageDec.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.CoverageDec.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CoverageDec.BorderWidth = 1.0!
        Me.CoverageDec.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[CoverageDec]")})
        Me.CoverageDec.KeepTogether = True
        Me.CoverageDec.LocationFloat = New DevExpress.Utils.PointFloat(632.0!, 182.0!)
    End Sub
End Class
