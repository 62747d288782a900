Partial Public Class rpt_info1095c1
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer

    'It can be modified using the report designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim ShapeLine98 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine100 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine99 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        '
        'Textbox17
        '
        Me.Textbox17.BorderWidth = 1.0!
        Me.Textbox17.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.Textbox17.KeepTogether = True
        Me.Textbox17.LocationFloat = New DevExpress.Utils.PointFloat(683.0!, 383.0!)
        Me.Textbox17.Multiline = True
        Me.Textbox17.Name = "Textbox17"
        Me.Textbox17.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox17.SizeF = New System.Drawing.SizeF(25.0!, 20.0!)
        Me.Textbox17.Text = "Dec"
        Me.Textbox17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Line23
        '
        Me.Line23.Angle = 270
        Me.Line23.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line23.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Left
        Me.Line23.ForeColor = System.Drawing.Color.Black
        Me.Line23.LocationFloat = New DevExpress.Utils.PointFloat(12.84998!, 411.13!)
        Me.Line23.Name = "Line23"
        Me.Line23.Shape = ShapeLine98
        Me.Line23.SizeF = New System.Drawing.SizeF(698.82!, 2.0!)
        Me.Line23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox40
        '
        Me.Textbox40.BorderColor = System.Drawing.Color.Black
        Me.Textbox40.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox40.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox40.BorderWidth = 1.0!
        Me.Textbox40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Textbox40.KeepTogether = True
        Me.Textbox40.LocationFloat = New DevExpress.Utils.PointFloat(14.23!, 414.5!)
        Me.Textbox40.Multiline = True
        Me.Textbox40.Name = "Textbox40"
        Me.Textbox40.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox40.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Textbox40.Text = "18"
        Me.Textbox40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'L23_FirstName2
        '
        Me.L23_FirstName2.BorderColor = System.Drawing.Color.Black
        Me.L23_FirstName2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.L23_FirstName2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.L23_FirstName2.BorderWidth = 1.0!
        Me.L23_FirstName2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[L18_FirstName] + ' ' + [L18_MI] + ' ' + [L18_LastName]")})
        Me.L23_FirstName2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.L23_FirstName2.KeepTogether = True
        Me.L23_FirstName2.LocationFloat = New DevExpress.Utils.PointFloat(36.54!, 414.5!)
        Me.L23_FirstName2.Multiline = True
        Me.L23_FirstName2.Name = "L23_FirstName2"
        Me.L23_FirstName2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.L23_FirstName2.SizeF = New System.Drawing.SizeF(145.0!, 20.0!)
        Me.L23_FirstName2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'L23_TIN2
        '
        Me.L23_TIN2.BorderColor = System.Drawing.Color.Black
        Me.L23_TIN2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.L23_TIN2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.L23_TIN2.BorderWidth = 1.0!
        Me.L23_TIN2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[L18_TIN]")})
        Me.L23_TIN2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.L23_TIN2.KeepTogether = True
        Me.L23_TIN2.LocationFloat = New DevExpress.Utils.PointFloat(186.0!, 414.5!)
        Me.L23_TIN2.Multiline = True
        Me.L23_TIN2.Name = "L23_TIN2"
        Me.L23_TIN2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.L23_TIN2.SizeF = New System.Drawing.SizeF(71.0!, 20.0!)
        Me.L23_TIN2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'L23_Dob2
        '
        Me.L23_Dob2.BorderColor = System.Drawing.Color.Black
        Me.L23_Dob2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.L23_Dob2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.L23_Dob2.BorderWidth = 1.0!
        Me.L23_Dob2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[L18_Dob]")})
        Me.L23_Dob2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.L23_Dob2.KeepTogether = True
        Me.L23_Dob2.LocationFloat = New DevExpress.Utils.PointFloat(261.0!, 414.5!)
        Me.L23_Dob2.Multiline = True
        Me.L23_Dob2.Name = "L23_Dob2"
        Me.L23_Dob2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.L23_Dob2.SizeF = New System.Drawing.SizeF(67.48!, 20.0!)
        Me.L23_Dob2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23AllMonths2
        '
        Me.Is23AllMonths2.BorderColor = System.Drawing.Color.Black
        Me.Is23AllMonths2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23AllMonths2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23AllMonths2.BorderWidth = 1.0!
        Me.Is23AllMonths2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is18AllMonths], 'X', '')")})
        Me.Is23AllMonths2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23AllMonths2.KeepTogether = True
        Me.Is23AllMonths2.LocationFloat = New DevExpress.Utils.PointFloat(331.0!, 414.5!)
        Me.Is23AllMonths2.Multiline = True
        Me.Is23AllMonths2.Name = "Is23AllMonths2"
        Me.Is23AllMonths2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23AllMonths2.SizeF = New System.Drawing.SizeF(40.0!, 20.0!)
        Me.Is23AllMonths2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Jan2
        '
        Me.Is23Jan2.BorderColor = System.Drawing.Color.Black
        Me.Is23Jan2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Jan2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Jan2.BorderWidth = 1.0!
        Me.Is23Jan2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is18Jan], 'X', '')")})
        Me.Is23Jan2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Jan2.KeepTogether = True
        Me.Is23Jan2.LocationFloat = New DevExpress.Utils.PointFloat(374.45!, 414.5!)
        Me.Is23Jan2.Multiline = True
        Me.Is23Jan2.Name = "Is23Jan2"
        Me.Is23Jan2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Jan2.SizeF = New System.Drawing.SizeF(22.0!, 20.0!)
        Me.Is23Jan2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Feb2
        '
        Me.Is23Feb2.BorderColor = System.Drawing.Color.Black
        Me.Is23Feb2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Feb2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Feb2.BorderWidth = 1.0!
        Me.Is23Feb2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is18Feb], 'X', '')")})
        Me.Is23Feb2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Feb2.KeepTogether = True
        Me.Is23Feb2.LocationFloat = New DevExpress.Utils.PointFloat(401.72!, 414.5!)
        Me.Is23Feb2.Multiline = True
        Me.Is23Feb2.Name = "Is23Feb2"
        Me.Is23Feb2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Feb2.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Feb2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Mar2
        '
        Me.Is23Mar2.BorderColor = System.Drawing.Color.Black
        Me.Is23Mar2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Mar2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Mar2.BorderWidth = 1.0!
        Me.Is23Mar2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is18Mar], 'X', '')")})
        Me.Is23Mar2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Mar2.KeepTogether = True
        Me.Is23Mar2.LocationFloat = New DevExpress.Utils.PointFloat(430.0!, 414.5!)
        Me.Is23Mar2.Multiline = True
        Me.Is23Mar2.Name = "Is23Mar2"
        Me.Is23Mar2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Mar2.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Mar2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23April2
        '
        Me.Is23April2.BorderColor = System.Drawing.Color.Black
        Me.Is23April2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23April2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23April2.BorderWidth = 1.0!
        Me.Is23April2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is18April], 'X', '')")})
        Me.Is23April2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23April2.KeepTogether = True
        Me.Is23April2.LocationFloat = New DevExpress.Utils.PointFloat(457.22!, 414.5!)
        Me.Is23April2.Multiline = True
        Me.Is23April2.Name = "Is23April2"
        Me.Is23April2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23April2.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23April2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23May2
        '
        Me.Is23May2.BorderColor = System.Drawing.Color.Black
        Me.Is23May2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23May2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23May2.BorderWidth = 1.0!
        Me.Is23May2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is18May], 'X', '')")})
        Me.Is23May2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23May2.KeepTogether = True
        Me.Is23May2.LocationFloat = New DevExpress.Utils.PointFloat(485.67!, 414.5!)
        Me.Is23May2.Multiline = True
        Me.Is23May2.Name = "Is23May2"
        Me.Is23May2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23May2.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23May2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23June2
        '
        Me.Is23June2.BorderColor = System.Drawing.Color.Black
        Me.Is23June2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23June2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23June2.BorderWidth = 1.0!
        Me.Is23June2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is18June], 'X', '')")})
        Me.Is23June2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23June2.KeepTogether = True
        Me.Is23June2.LocationFloat = New DevExpress.Utils.PointFloat(513.67!, 414.5!)
        Me.Is23June2.Multiline = True
        Me.Is23June2.Name = "Is23June2"
        Me.Is23June2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23June2.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23June2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23July2
        '
        Me.Is23July2.BorderColor = System.Drawing.Color.Black
        Me.Is23July2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23July2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23July2.BorderWidth = 1.0!
        Me.Is23July2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is18July], 'X', '')")})
        Me.Is23July2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23July2.KeepTogether = True
        Me.Is23July2.LocationFloat = New DevExpress.Utils.PointFloat(542.0!, 414.5!)
        Me.Is23July2.Multiline = True
        Me.Is23July2.Name = "Is23July2"
        Me.Is23July2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23July2.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23July2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Aug2
        '
        Me.Is23Aug2.BorderColor = System.Drawing.Color.Black
        Me.Is23Aug2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Aug2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Aug2.BorderWidth = 1.0!
        Me.Is23Aug2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is18Aug], 'X', '')")})
        Me.Is23Aug2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Aug2.KeepTogether = True
        Me.Is23Aug2.LocationFloat = New DevExpress.Utils.PointFloat(570.0!, 414.5!)
        Me.Is23Aug2.Multiline = True
        Me.Is23Aug2.Name = "Is23Aug2"
        Me.Is23Aug2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Aug2.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Aug2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Sep2
        '
        Me.Is23Sep2.BorderColor = System.Drawing.Color.Black
        Me.Is23Sep2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Sep2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Sep2.BorderWidth = 1.0!
        Me.Is23Sep2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is18Sep], 'X', '')")})
        Me.Is23Sep2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Sep2.KeepTogether = True
        Me.Is23Sep2.LocationFloat = New DevExpress.Utils.PointFloat(599.0!, 414.5!)
        Me.Is23Sep2.Multiline = True
        Me.Is23Sep2.Name = "Is23Sep2"
        Me.Is23Sep2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Sep2.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Sep2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Oct2
        '
        Me.Is23Oct2.BorderColor = System.Drawing.Color.Black
        Me.Is23Oct2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Oct2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Oct2.BorderWidth = 1.0!
        Me.Is23Oct2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is18Oct], 'X', '')")})
        Me.Is23Oct2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Oct2.KeepTogether = True
        Me.Is23Oct2.LocationFloat = New DevExpress.Utils.PointFloat(627.0!, 414.5!)
        Me.Is23Oct2.Multiline = True
        Me.Is23Oct2.Name = "Is23Oct2"
        Me.Is23Oct2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Oct2.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Oct2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Nov2
        '
        Me.Is23Nov2.BorderColor = System.Drawing.Color.Black
        Me.Is23Nov2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Nov2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Nov2.BorderWidth = 1.0!
        Me.Is23Nov2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is18Nov], 'X', '')")})
        Me.Is23Nov2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Nov2.KeepTogether = True
        Me.Is23Nov2.LocationFloat = New DevExpress.Utils.PointFloat(654.28!, 414.5!)
        Me.Is23Nov2.Multiline = True
        Me.Is23Nov2.Name = "Is23Nov2"
        Me.Is23Nov2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Nov2.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Nov2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Dec2
        '
        Me.Is23Dec2.BorderColor = System.Drawing.Color.Black
        Me.Is23Dec2.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Dec2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Dec2.BorderWidth = 1.0!
        Me.Is23Dec2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is18Dec], 'X', '')")})
        Me.Is23Dec2.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Dec2.KeepTogether = True
        Me.Is23Dec2.LocationFloat = New DevExpress.Utils.PointFloat(682.67!, 414.5!)
        Me.Is23Dec2.Multiline = True
        Me.Is23Dec2.Name = "Is23Dec2"
        Me.Is23Dec2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Dec2.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Dec2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Line24
        '
        Me.Line24.Angle = 270
        Me.Line24.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line24.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Left
        Me.Line24.ForeColor = System.Drawing.Color.Black
        Me.Line24.LocationFloat = New DevExpress.Utils.PointFloat(12.84998!, 437.5!)
        Me.Line24.Name = "Line24"
        Me.Line24.Shape = ShapeLine100
        Me.Line24.SizeF = New System.Drawing.SizeF(698.82!, 2.0!)
        Me.Line24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox41
        '
        Me.Textbox41.BorderColor = System.Drawing.Color.Black
        Me.Textbox41.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox41.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox41.BorderWidth = 1.0!
        Me.Textbox41.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Textbox41.KeepTogether = True
        Me.Textbox41.LocationFloat = New DevExpress.Utils.PointFloat(14.23!, 440.0!)
        Me.Textbox41.Multiline = True
        Me.Textbox41.Name = "Textbox41"
        Me.Textbox41.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox41.SizeF = New System.Drawing.SizeF(20.0!, 20.0!)
        Me.Textbox41.Text = "19"
        Me.Textbox41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'L23_FirstName3
        '
        Me.L23_FirstName3.BorderColor = System.Drawing.Color.Black
        Me.L23_FirstName3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.L23_FirstName3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.L23_FirstName3.BorderWidth = 1.0!
        Me.L23_FirstName3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[L19_FirstName] + ' ' + [L19_MI] + ' ' + [L19_LastName]")})
        Me.L23_FirstName3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.L23_FirstName3.KeepTogether = True
        Me.L23_FirstName3.LocationFloat = New DevExpress.Utils.PointFloat(36.54!, 440.0!)
        Me.L23_FirstName3.Multiline = True
        Me.L23_FirstName3.Name = "L23_FirstName3"
        Me.L23_FirstName3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.L23_FirstName3.SizeF = New System.Drawing.SizeF(145.0!, 20.0!)
        Me.L23_FirstName3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'L23_TIN3
        '
        Me.L23_TIN3.BorderColor = System.Drawing.Color.Black
        Me.L23_TIN3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.L23_TIN3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.L23_TIN3.BorderWidth = 1.0!
        Me.L23_TIN3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[L19_TIN]")})
        Me.L23_TIN3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.L23_TIN3.KeepTogether = True
        Me.L23_TIN3.LocationFloat = New DevExpress.Utils.PointFloat(186.0!, 440.0!)
        Me.L23_TIN3.Multiline = True
        Me.L23_TIN3.Name = "L23_TIN3"
        Me.L23_TIN3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.L23_TIN3.SizeF = New System.Drawing.SizeF(71.0!, 20.0!)
        Me.L23_TIN3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'L23_Dob3
        '
        Me.L23_Dob3.BorderColor = System.Drawing.Color.Black
        Me.L23_Dob3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.L23_Dob3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.L23_Dob3.BorderWidth = 1.0!
        Me.L23_Dob3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[L19_Dob]")})
        Me.L23_Dob3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.L23_Dob3.KeepTogether = True
        Me.L23_Dob3.LocationFloat = New DevExpress.Utils.PointFloat(261.0!, 440.0!)
        Me.L23_Dob3.Multiline = True
        Me.L23_Dob3.Name = "L23_Dob3"
        Me.L23_Dob3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.L23_Dob3.SizeF = New System.Drawing.SizeF(67.48!, 20.0!)
        Me.L23_Dob3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23AllMonths3
        '
        Me.Is23AllMonths3.BorderColor = System.Drawing.Color.Black
        Me.Is23AllMonths3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23AllMonths3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23AllMonths3.BorderWidth = 1.0!
        Me.Is23AllMonths3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is19AllMonths], 'X', '')")})
        Me.Is23AllMonths3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23AllMonths3.KeepTogether = True
        Me.Is23AllMonths3.LocationFloat = New DevExpress.Utils.PointFloat(331.0!, 440.0!)
        Me.Is23AllMonths3.Multiline = True
        Me.Is23AllMonths3.Name = "Is23AllMonths3"
        Me.Is23AllMonths3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23AllMonths3.SizeF = New System.Drawing.SizeF(40.0!, 20.0!)
        Me.Is23AllMonths3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Jan3
        '
        Me.Is23Jan3.BorderColor = System.Drawing.Color.Black
        Me.Is23Jan3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Jan3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Jan3.BorderWidth = 1.0!
        Me.Is23Jan3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is19Jan], 'X', '')")})
        Me.Is23Jan3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Jan3.KeepTogether = True
        Me.Is23Jan3.LocationFloat = New DevExpress.Utils.PointFloat(374.45!, 439.5!)
        Me.Is23Jan3.Multiline = True
        Me.Is23Jan3.Name = "Is23Jan3"
        Me.Is23Jan3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Jan3.SizeF = New System.Drawing.SizeF(22.0!, 20.0!)
        Me.Is23Jan3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Feb3
        '
        Me.Is23Feb3.BorderColor = System.Drawing.Color.Black
        Me.Is23Feb3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Feb3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Feb3.BorderWidth = 1.0!
        Me.Is23Feb3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is19Feb], 'X', '')")})
        Me.Is23Feb3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Feb3.KeepTogether = True
        Me.Is23Feb3.LocationFloat = New DevExpress.Utils.PointFloat(401.72!, 439.5!)
        Me.Is23Feb3.Multiline = True
        Me.Is23Feb3.Name = "Is23Feb3"
        Me.Is23Feb3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Feb3.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Feb3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Dec3
        '
        Me.Is23Dec3.BorderColor = System.Drawing.Color.Black
        Me.Is23Dec3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Dec3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Dec3.BorderWidth = 1.0!
        Me.Is23Dec3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is19Dec], 'X', '')")})
        Me.Is23Dec3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Dec3.KeepTogether = True
        Me.Is23Dec3.LocationFloat = New DevExpress.Utils.PointFloat(682.67!, 439.5!)
        Me.Is23Dec3.Multiline = True
        Me.Is23Dec3.Name = "Is23Dec3"
        Me.Is23Dec3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Dec3.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Dec3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Nov3
        '
        Me.Is23Nov3.BorderColor = System.Drawing.Color.Black
        Me.Is23Nov3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Nov3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Nov3.BorderWidth = 1.0!
        Me.Is23Nov3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is19Nov], 'X', '')")})
        Me.Is23Nov3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Nov3.KeepTogether = True
        Me.Is23Nov3.LocationFloat = New DevExpress.Utils.PointFloat(654.28!, 439.5!)
        Me.Is23Nov3.Multiline = True
        Me.Is23Nov3.Name = "Is23Nov3"
        Me.Is23Nov3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Nov3.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Nov3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Oct3
        '
        Me.Is23Oct3.BorderColor = System.Drawing.Color.Black
        Me.Is23Oct3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Oct3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Oct3.BorderWidth = 1.0!
        Me.Is23Oct3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is19Oct], 'X', '')")})
        Me.Is23Oct3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Oct3.KeepTogether = True
        Me.Is23Oct3.LocationFloat = New DevExpress.Utils.PointFloat(627.0!, 439.5!)
        Me.Is23Oct3.Multiline = True
        Me.Is23Oct3.Name = "Is23Oct3"
        Me.Is23Oct3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Oct3.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Oct3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Sep3
        '
        Me.Is23Sep3.BorderColor = System.Drawing.Color.Black
        Me.Is23Sep3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Sep3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Sep3.BorderWidth = 1.0!
        Me.Is23Sep3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is19Sep], 'X', '')")})
        Me.Is23Sep3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Sep3.KeepTogether = True
        Me.Is23Sep3.LocationFloat = New DevExpress.Utils.PointFloat(599.0!, 439.5!)
        Me.Is23Sep3.Multiline = True
        Me.Is23Sep3.Name = "Is23Sep3"
        Me.Is23Sep3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Sep3.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Sep3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Aug3
        '
        Me.Is23Aug3.BorderColor = System.Drawing.Color.Black
        Me.Is23Aug3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Aug3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Aug3.BorderWidth = 1.0!
        Me.Is23Aug3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is19Aug], 'X', '')")})
        Me.Is23Aug3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Aug3.KeepTogether = True
        Me.Is23Aug3.LocationFloat = New DevExpress.Utils.PointFloat(570.0!, 439.5!)
        Me.Is23Aug3.Multiline = True
        Me.Is23Aug3.Name = "Is23Aug3"
        Me.Is23Aug3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Aug3.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Aug3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23July3
        '
        Me.Is23July3.BorderColor = System.Drawing.Color.Black
        Me.Is23July3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23July3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23July3.BorderWidth = 1.0!
        Me.Is23July3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is19July], 'X', '')")})
        Me.Is23July3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23July3.KeepTogether = True
        Me.Is23July3.LocationFloat = New DevExpress.Utils.PointFloat(542.0!, 439.5!)
        Me.Is23July3.Multiline = True
        Me.Is23July3.Name = "Is23July3"
        Me.Is23July3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23July3.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23July3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23June3
        '
        Me.Is23June3.BorderColor = System.Drawing.Color.Black
        Me.Is23June3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23June3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23June3.BorderWidth = 1.0!
        Me.Is23June3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is19June], 'X', '')")})
        Me.Is23June3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23June3.KeepTogether = True
        Me.Is23June3.LocationFloat = New DevExpress.Utils.PointFloat(513.67!, 439.5!)
        Me.Is23June3.Multiline = True
        Me.Is23June3.Name = "Is23June3"
        Me.Is23June3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23June3.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23June3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23May3
        '
        Me.Is23May3.BorderColor = System.Drawing.Color.Black
        Me.Is23May3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23May3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23May3.BorderWidth = 1.0!
        Me.Is23May3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is19May], 'X', '')")})
        Me.Is23May3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23May3.KeepTogether = True
        Me.Is23May3.LocationFloat = New DevExpress.Utils.PointFloat(485.67!, 439.5!)
        Me.Is23May3.Multiline = True
        Me.Is23May3.Name = "Is23May3"
        Me.Is23May3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23May3.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23May3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23April3
        '
        Me.Is23April3.BorderColor = System.Drawing.Color.Black
        Me.Is23April3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23April3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23April3.BorderWidth = 1.0!
        Me.Is23April3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is19April], 'X', '')")})
        Me.Is23April3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23April3.KeepTogether = True
        Me.Is23April3.LocationFloat = New DevExpress.Utils.PointFloat(457.22!, 439.5!)
        Me.Is23April3.Multiline = True
        Me.Is23April3.Name = "Is23April3"
        Me.Is23April3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23April3.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23April3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Is23Mar3
        '
        Me.Is23Mar3.BorderColor = System.Drawing.Color.Black
        Me.Is23Mar3.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Is23Mar3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Is23Mar3.BorderWidth = 1.0!
        Me.Is23Mar3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif([Is19Mar], 'X', '')")})
        Me.Is23Mar3.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Is23Mar3.KeepTogether = True
        Me.Is23Mar3.LocationFloat = New DevExpress.Utils.PointFloat(430.0!, 439.5!)
        Me.Is23Mar3.Multiline = True
        Me.Is23Mar3.Name = "Is23Mar3"
        Me.Is23Mar3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Is23Mar3.SizeF = New System.Drawing.SizeF(24.0!, 20.0!)
        Me.Is23Mar3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Line25
        '
        Me.Line25.Angle = 270
        Me.Line25.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line25.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom Or DevExpress.XtraPrinting.BorderSide.Left
        Me.Line25.ForeColor = System.Drawing.Color.Black
        Me.Line25.LocationFloat = New DevExpress.Utils.PointFloat(12.84998!, 462.5!)
        Me.Line25.Name = "Line25"
        Me.Line25.Shape = ShapeLine99
        Me.Line25.SizeF = New System.Drawing.SizeF(698.82!, 2.0!)
        Me.Line25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox42
        '
        Me.Textbox42.BorderColor = System.Drawing.Color.Black
        Me.Textbox42.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid

    End Sub

End Class
