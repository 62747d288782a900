Partial Class IrsForm1094Cuc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()

        Me.EIN44.Size = New System.Drawing.Size(95, 14)
        Me.EIN44.TabIndex = 18
        Me.EIN44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN49
        '
        Me.EIN49.BackColor = System.Drawing.Color.White
        Me.EIN49.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN49.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN49.Location = New System.Drawing.Point(230, 309)
        Me.EIN49.MaxLength = 10
        Me.EIN49.Name = "EIN49"
        Me.EIN49.Size = New System.Drawing.Size(95, 14)
        Me.EIN49.TabIndex = 28
        Me.EIN49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN48
        '
        Me.EIN48.BackColor = System.Drawing.Color.White
        Me.EIN48.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN48.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN48.Location = New System.Drawing.Point(230, 287)
        Me.EIN48.MaxLength = 10
        Me.EIN48.Name = "EIN48"
        Me.EIN48.Size = New System.Drawing.Size(95, 14)
        Me.EIN48.TabIndex = 26
        Me.EIN48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN47
        '
        Me.EIN47.BackColor = System.Drawing.Color.White
        Me.EIN47.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN47.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN47.Location = New System.Drawing.Point(230, 265)
        Me.EIN47.MaxLength = 10
        Me.EIN47.Name = "EIN47"
        Me.EIN47.Size = New System.Drawing.Size(95, 14)
        Me.EIN47.TabIndex = 24
        Me.EIN47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN46
        '
        Me.EIN46.BackColor = System.Drawing.Color.White
        Me.EIN46.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN46.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN46.Location = New System.Drawing.Point(230, 243)
        Me.EIN46.MaxLength = 10
        Me.EIN46.Name = "EIN46"
        Me.EIN46.Size = New System.Drawing.Size(95, 14)
        Me.EIN46.TabIndex = 22
        Me.EIN46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN45
        '
        Me.EIN45.BackColor = System.Drawing.Color.White
        Me.EIN45.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN45.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN45.Location = New System.Drawing.Point(230, 221)
        Me.EIN45.MaxLength = 10
        Me.EIN45.Name = "EIN45"
        Me.EIN45.Size = New System.Drawing.Size(95, 14)
        Me.EIN45.TabIndex = 20
        Me.EIN45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN43
        '
        Me.EIN43.BackColor = System.Drawing.Color.White
        Me.EIN43.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN43.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN43.Location = New System.Drawing.Point(230, 177)
        Me.EIN43.MaxLength = 10
        Me.EIN43.Name = "EIN43"
        Me.EIN43.Size = New System.Drawing.Size(95, 14)
        Me.EIN43.TabIndex = 16
        Me.EIN43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN37
        '
        Me.EIN37.BackColor = System.Drawing.Color.White
        Me.EIN37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN37.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN37.Location = New System.Drawing.Point(230, 45)
        Me.EIN37.MaxLength = 10
        Me.EIN37.Name = "EIN37"
        Me.EIN37.Size = New System.Drawing.Size(95, 14)
        Me.EIN37.TabIndex = 4
        Me.EIN37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN38
        '
        Me.EIN38.BackColor = System.Drawing.Color.White
        Me.EIN38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN38.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN38.Location = New System.Drawing.Point(230, 67)
        Me.EIN38.MaxLength = 10
        Me.EIN38.Name = "EIN38"
        Me.EIN38.Size = New System.Drawing.Size(95, 14)
        Me.EIN38.TabIndex = 6
        Me.EIN38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN39
        '
        Me.EIN39.BackColor = System.Drawing.Color.White
        Me.EIN39.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN39.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN39.Location = New System.Drawing.Point(230, 89)
        Me.EIN39.MaxLength = 10
        Me.EIN39.Name = "EIN39"
        Me.EIN39.Size = New System.Drawing.Size(95, 14)
        Me.EIN39.TabIndex = 8
        Me.EIN39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN40
        '
        Me.EIN40.BackColor = System.Drawing.Color.White
        Me.EIN40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN40.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN40.Location = New System.Drawing.Point(230, 111)
        Me.EIN40.MaxLength = 10
        Me.EIN40.Name = "EIN40"
        Me.EIN40.Size = New System.Drawing.Size(95, 14)
        Me.EIN40.TabIndex = 10
        Me.EIN40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN41
        '
        Me.EIN41.BackColor = System.Drawing.Color.White
        Me.EIN41.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN41.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN41.Location = New System.Drawing.Point(230, 133)
        Me.EIN41.MaxLength = 10
        Me.EIN41.Name = "EIN41"
        Me.EIN41.Size = New System.Drawing.Size(95, 14)
        Me.EIN41.TabIndex = 12
        Me.EIN41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN42
        '
        Me.EIN42.BackColor = System.Drawing.Color.White
        Me.EIN42.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN42.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN42.Location = New System.Drawing.Point(230, 155)
        Me.EIN42.MaxLength = 10
        Me.EIN42.Name = "EIN42"
        Me.EIN42.Size = New System.Drawing.Size(95, 14)
        Me.EIN42.TabIndex = 14
        Me.EIN42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '   EIN36
        '
        Me.EIN36.BackColor = System.Drawing.Color.White
        Me.EIN36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN36.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN36.Location = New System.Drawing.Point(230, 23)
        Me.EIN36.MaxLength = 10
        Me.EIN36.Name = "EIN36"
        Me.EIN36.Size = New System.Drawing.Size(95, 14)
        Me.EIN36.TabIndex = 2
        Me.EIN36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.Name49.BackColor = System.Drawing.Color.White
        Me.Name49.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name49.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name49.Location = New System.Drawing.Point(43, 309)
        Me.Name49.MaxLength = 40
        Me.Name49.Name = "Name49"
        Me.Name49.Size = New System.Drawing.Size(153, 14)
        Me.Name49.TabIndex = 27
        '
        'Name50
        '
        Me.Name50.BackColor = System.Drawing.Color.White
        Me.Name50.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name50.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name50.Location = New System.Drawing.Point(43, 331)
        Me.Name50.MaxLength = 40
        Me.Name50.Name = "Name50"
        Me.Name50.Size = New System.Drawing.Size(153, 14)
        Me.Name50.TabIndex = 29
        '
        'Name44
        '
        Me.Name44.BackColor = System.Drawing.Color.White
        Me.Name44.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name44.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name44.Location = New System.Drawing.Point(43, 199)
        Me.Name44.MaxLength = 40
        Me.Name44.Name = "Name44"
        Me.Name44.Size = New System.Drawing.Size(153, 14)
        Me.Name44.TabIndex = 17
        '
        'Name45
        '
        Me.Name45.BackColor = System.Drawing.Color.White
        Me.Name45.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name45.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name45.Location = New System.Drawing.Point(43, 221)
        Me.Name45.MaxLength = 40
        Me.Name45.Name = "Name45"
        Me.Name45.Size = New System.Drawing.Size(153, 14)
        Me.Name45.TabIndex = 19
        '
        'Name46
        '
        Me.Name46.BackColor = System.Drawing.Color.White
        Me.Name46.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name46.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name46.Location = New System.Drawing.Point(43, 243)
        Me.Name46.MaxLength = 40
        Me.Name46.Name = "Name46"
        Me.Name46.Size = New System.Drawing.Size(153, 14)
        Me.Name46.TabIndex = 21
        '
        'Name43
        '
        Me.Name43.BackColor = System.Drawing.Color.White
        Me.Name43.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name43.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name43.Location = New System.Drawing.Point(43, 177)
        Me.Name43.MaxLength = 40
        Me.Name43.Name = "Name43"
        Me.Name43.Size = New System.Drawing.Size(153, 14)
        Me.Name43.TabIndex = 15
        '
        'Name48
        '
        Me.Name48.BackColor = System.Drawing.Color.White
        Me.Name48.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name48.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name48.Location = New System.Drawing.Point(43, 287)
        Me.Name48.MaxLength = 40
        Me.Name48.Name = "Name48"
        Me.Name48.Size = New System.Drawing.Size(153, 14)
        Me.Name48.TabIndex = 25
        '
        'Name37
        '
        Me.Name37.BackColor = System.Drawing.Color.White
        Me.Name37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name37.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name37.Location = New System.Drawing.Point(43, 45)
        Me.Name37.MaxLength = 40
        Me.Name37.Name = "Name37"
        Me.Name37.Size = New System.Drawing.Size(153, 14)
        Me.Name37.TabIndex = 3
        '
        'Name38
        '
        Me.Name38.BackColor = System.Drawing.Color.White
        Me.Name38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name38.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name38.Location = New System.Drawing.Point(43, 67)
        Me.Name38.MaxLength = 40
        Me.Name38.Name = "Name38"
        Me.Name38.Size = New System.Drawing.Size(153, 14)
        Me.Name38.TabIndex = 5
        '
        'Name39
        '
        Me.Name39.BackColor = System.Drawing.Color.White
        Me.Name39.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name39.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name39.Location = New System.Drawing.Point(43, 89)
        Me.Name39.MaxLength = 40
        Me.Name39.Name = "Name39"
        Me.Name39.Size = New System.Drawing.Size(153, 14)
        Me.Name39.TabIndex = 7
        '
        'Name40
        '
        Me.Name40.BackColor = System.Drawing.Color.White
        Me.Name40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name40.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name40.Location = New System.Drawing.Point(43, 111)
        Me.Name40.MaxLength = 40
        Me.Name40.Name = "Name40"
        Me.Name40.Size = New System.Drawing.Size(153, 14)
        Me.Name40.TabIndex = 9
        '
        'Name41
        '
        Me.Name41.BackColor = System.Drawing.Color.White
        Me.Name41.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name41.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name41.Location = New System.Drawing.Point(43, 133)
        Me.Name41.MaxLength = 40
        Me.Name41.Name = "Name41"
        Me.Name41.Size = New System.Drawing.Size(153, 14)
        Me.Name41.TabIndex = 11
        '
        'Name47
        '
        Me.Name47.BackColor = System.Drawing.Color.White
        Me.Name47.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name47.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name47.Location = New System.Drawing.Point(43, 265)
        Me.Name47.MaxLength = 40
        Me.Name47.Name = "Name47"
        Me.Name47.Size = New System.Drawing.Size(153, 14)
        Me.Name47.TabIndex = 23
        '
        'Name42
        '
        Me.Name42.BackColor = System.Drawing.Color.White
        Me.Name42.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name42.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name42.Location = New System.Drawing.Point(43, 155)
        Me.Name42.MaxLength = 40
        Me.Name42.Name = "Name42"
        Me.Name42.Size = New System.Drawing.Size(153, 14)
        Me.Name42.TabIndex = 13
        '
        '   Name36
        '
        Me.Name36.BackColor = System.Drawing.Color.White
        Me.Name36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name36.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name36.Location = New System.Drawing.Point(43, 23)
        Me.Name36.MaxLength = 40
        Me.Name36.Name = "Name36"
        Me.Name36.Size = New System.Drawing.Size(153, 14)
        Me.Name36.TabIndex = 1
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label114.Location = New System.Drawing.Point(12, 331)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(19, 14)
        Me.Label114.TabIndex = 11111
        Me.Label114.Text = "50"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label113.Location = New System.Drawing.Point(12, 309)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(19, 14)
        Me.Label113.TabIndex = 111111
        Me.Label113.Text = "49"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label112.Location = New System.Drawing.Point(12, 265)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(19, 14)
        Me.Label112.TabIndex = 11111
        Me.Label112.Text = "47"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label111.Location = New System.Drawing.Point(12, 221)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(19, 14)
        Me.Label111.TabIndex = 111111
        Me.Label111.Text = "45"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label110.Location = New System.Drawing.Point(12, 177)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(19, 14)
        Me.Label110.TabIndex = 11111
        Me.Label110.Text = "43"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label109.Location = New System.Drawing.Point(12, 199)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(19, 14)
        Me.Label109.TabIndex = 11111
        Me.Label109.Text = "44"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label108.Location = New System.Drawing.Point(12, 155)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(19, 14)
        Me.Label108.TabIndex = 111111111
        Me.Label108.Text = "42"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label107.Location = New System.Drawing.Point(12, 287)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(19, 14)
        Me.Label107.TabIndex = 111111
        Me.Label107.Text = "48"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label106.Location = New System.Drawing.Point(12, 243)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(19, 14)
        Me.Label106.TabIndex = 11111
        Me.Label106.Text = "46"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label105.Location = New System.Drawing.Point(12, 111)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(19, 14)
        Me.Label105.TabIndex = 111111
        Me.Label105.Text = "40"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label104.Location = New System.Drawing.Point(12, 133)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(19, 14)
        Me.Label104.TabIndex = 11111
        Me.Label104.Text = "41"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label103.Location = New System.Drawing.Point(12, 67)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(19, 14)
        Me.Label103.TabIndex = 11111
        Me.Label103.Text = "38"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label102.Location = New System.Drawing.Point(12, 89)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(19, 14)
        Me.Label102.TabIndex = 11111
        Me.Label102.Text = "39"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label101.Location = New System.Drawing.Point(12, 45)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(19, 14)
        Me.Label101.TabIndex = 11111
        Me.Label101.Text = "37"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label98.Location = New System.Drawing.Point(12, 23)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(19, 14)
        Me.Label98.TabIndex = 1111
        Me.Label98.Text = "36"
        '
        'Label97
        '
        Me.Label97.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label97.Location = New System.Drawing.Point(230, 5)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(95, 14)
        Me.Label97.TabIndex = 111111
        Me.Label97.Text = "EIN"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label96
        '
        Me.Label96.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label96.Location = New System.Drawing.Point(43, 5)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(153, 14)
        Me.Label96.TabIndex = 11111
        Me.Label96.Text = "Name"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.EIN65)
        Me.Panel13.Controls.Add(Me.EIN59)
        Me.Panel13.Controls.Add(Me.EIN64)
        Me.Panel13.Controls.Add(Me.EIN63)
        Me.Panel13.Controls.Add(Me.EIN62)
        Me.Panel13.Controls.Add(Me.EIN61)
        Me.Panel13.Controls.Add(Me.EIN60)
        Me.Panel13.Controls.Add(Me.EIN58)
        Me.Panel13.Controls.Add(Me.EIN52)
        Me.Panel13.Controls.Add(Me.EIN53)
        Me.Panel13.Controls.Add(Me.EIN54)
        Me.Panel13.Controls.Add(Me.EIN55)
        Me.Panel13.Controls.Add(Me.EIN56)
        Me.Panel13.Controls.Add(Me.EIN57)
        Me.Panel13.Controls.Add(Me.EIN51)
        Me.Panel13.Controls.Add(Me.Name64)
        Me.Panel13.Controls.Add(Me.Name65)
        Me.Panel13.Controls.Add(Me.Name59)
        Me.Panel13.Controls.Add(Me.Name60)
        Me.Panel13.Controls.Add(Me.Name61)
        Me.Panel13.Controls.Add(Me.Name58)
        Me.Panel13.Controls.Add(Me.Name63)
        Me.Panel13.Controls.Add(Me.Name52)
        Me.Panel13.Controls.Add(Me.Name53)
        Me.Panel13.Controls.Add(Me.Name54)
        Me.Panel13.Controls.Add(Me.Name55)
        Me.Panel13.Controls.Add(Me.Name56)
        Me.Panel13.Controls.Add(Me.Name62)
        Me.Panel13.Controls.Add(Me.Name57)
        Me.Panel13.Controls.Add(Me.Name51)
        Me.Panel13.Controls.Add(Me.Label99)
        Me.Panel13.Controls.Add(Me.Label100)
        Me.Panel13.Controls.Add(Me.Label115)
        Me.Panel13.Controls.Add(Me.Label116)
        Me.Panel13.Controls.Add(Me.Label117)
        Me.Panel13.Controls.Add(Me.Label118)
        Me.Panel13.Controls.Add(Me.Label119)
        Me.Panel13.Controls.Add(Me.Label120)
        Me.Panel13.Controls.Add(Me.Label121)
        Me.Panel13.Controls.Add(Me.Label122)
        Me.Panel13.Controls.Add(Me.Label123)
        Me.Panel13.Controls.Add(Me.Label124)
        Me.Panel13.Controls.Add(Me.Label125)
        Me.Panel13.Controls.Add(Me.Label126)
        Me.Panel13.Controls.Add(Me.Label127)
        Me.Panel13.Controls.Add(Me.Label128)
        Me.Panel13.Controls.Add(Me.Label129)
        Me.Panel13.Location = New System.Drawing.Point(375, 55)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(351, 360)
        Me.Panel13.TabIndex = 111111
        '
        'EIN65
        '
        Me.EIN65.BackColor = System.Drawing.Color.White
        Me.EIN65.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN65.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN65.Location = New System.Drawing.Point(234, 331)
        Me.EIN65.MaxLength = 10
        Me.EIN65.Name = "EIN65"
        Me.EIN65.Size = New System.Drawing.Size(95, 14)
        Me.EIN65.TabIndex = 60
        Me.EIN65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN59
        '
        Me.EIN59.BackColor = System.Drawing.Color.White
        Me.EIN59.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN59.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN59.Location = New System.Drawing.Point(234, 199)
        Me.EIN59.MaxLength = 10
        Me.EIN59.Name = "EIN59"
        Me.EIN59.Size = New System.Drawing.Size(95, 14)
        Me.EIN59.TabIndex = 48
        Me.EIN59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN64
        '
        Me.EIN64.BackColor = System.Drawing.Color.White
        Me.EIN64.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN64.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN64.Location = New System.Drawing.Point(234, 309)
        Me.EIN64.MaxLength = 10
        Me.EIN64.Name = "EIN64"
        Me.EIN64.Size = New System.Drawing.Size(95, 14)
        Me.EIN64.TabIndex = 58
        Me.EIN64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN63
        '
        Me.EIN63.BackColor = System.Drawing.Color.White
        Me.EIN63.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN63.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN63.Location = New System.Drawing.Point(234, 287)
        Me.EIN63.MaxLength = 10
        Me.EIN63.Name = "EIN63"
        Me.EIN63.Size = New System.Drawing.Size(95, 14)
        Me.EIN63.TabIndex = 56
        Me.EIN63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN62
        '
        Me.EIN62.BackColor = System.Drawing.Color.White
        Me.EIN62.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN62.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN62.Location = New System.Drawing.Point(234, 265)
        Me.EIN62.MaxLength = 10
        Me.EIN62.Name = "EIN62"
        Me.EIN62.Size = New System.Drawing.Size(95, 14)
        Me.EIN62.TabIndex = 54
        Me.EIN62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN61
        '
        Me.EIN61.BackColor = System.Drawing.Color.White
        Me.EIN61.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN61.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN61.Location = New System.Drawing.Point(234, 243)
        Me.EIN61.MaxLength = 10
        Me.EIN61.Name = "EIN61"
        Me.EIN61.Size = New System.Drawing.Size(95, 14)
        Me.EIN61.TabIndex = 52
        Me.EIN61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN60
        '
        Me.EIN60.BackColor = System.Drawing.Color.White
        Me.EIN60.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN60.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN60.Location = New System.Drawing.Point(234, 221)
        Me.EIN60.MaxLength = 10
        Me.EIN60.Name = "EIN60"
        Me.EIN60.Size = New System.Drawing.Size(95, 14)
        Me.EIN60.TabIndex = 50
        Me.EIN60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN58
        '
        Me.EIN58.BackColor = System.Drawing.Color.White
        Me.EIN58.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN58.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN58.Location = New System.Drawing.Point(234, 177)
        Me.EIN58.MaxLength = 10
        Me.EIN58.Name = "EIN58"
        Me.EIN58.Size = New System.Drawing.Size(95, 14)
        Me.EIN58.TabIndex = 46
        Me.EIN58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN52
        '
        Me.EIN52.BackColor = System.Drawing.Color.White
        Me.EIN52.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN52.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN52.Location = New System.Drawing.Point(234, 45)
        Me.EIN52.MaxLength = 10
        Me.EIN52.Name = "EIN52"
        Me.EIN52.Size = New System.Drawing.Size(95, 14)
        Me.EIN52.TabIndex = 34
        Me.EIN52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN53
        '
        Me.EIN53.BackColor = System.Drawing.Color.White
        Me.EIN53.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN53.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN53.Location = New System.Drawing.Point(234, 67)
        Me.EIN53.MaxLength = 10
        Me.EIN53.Name = "EIN53"
        Me.EIN53.Size = New System.Drawing.Size(95, 14)
        Me.EIN53.TabIndex = 36
        Me.EIN53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN54
        '
        Me.EIN54.BackColor = System.Drawing.Color.White
        Me.EIN54.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN54.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN54.Location = New System.Drawing.Point(234, 89)
        Me.EIN54.MaxLength = 10
        Me.EIN54.Name = "EIN54"
        Me.EIN54.Size = New System.Drawing.Size(95, 14)
        Me.EIN54.TabIndex = 38
        Me.EIN54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN55
        '
        Me.EIN55.BackColor = System.Drawing.Color.White
        Me.EIN55.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN55.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN55.Location = New System.Drawing.Point(234, 111)
        Me.EIN55.MaxLength = 10
        Me.EIN55.Name = "EIN55"
        Me.EIN55.Size = New System.Drawing.Size(95, 14)
        Me.EIN55.TabIndex = 40
        Me.EIN55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN56
        '
        Me.EIN56.BackColor = System.Drawing.Color.White
        Me.EIN56.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN56.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN56.Location = New System.Drawing.Point(234, 133)
        Me.EIN56.MaxLength = 10
        Me.EIN56.Name = "EIN56"
        Me.EIN56.Size = New System.Drawing.Size(95, 14)
        Me.EIN56.TabIndex = 42
        Me.EIN56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN57
        '
        Me.EIN57.BackColor = System.Drawing.Color.White
        Me.EIN57.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN57.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN57.Location = New System.Drawing.Point(234, 155)
        Me.EIN57.MaxLength = 10
        Me.EIN57.Name = "EIN57"
        Me.EIN57.Size = New System.Drawing.Size(95, 14)
        Me.EIN57.TabIndex = 44
        Me.EIN57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EIN51
        '
        Me.EIN51.BackColor = System.Drawing.Color.White
        Me.EIN51.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EIN51.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.EIN51.Location = New System.Drawing.Point(234, 23)
        Me.EIN51.MaxLength = 10
        Me.EIN51.Name = "EIN51"
        Me.EIN51.Size = New System.Drawing.Size(95, 14)
        Me.EIN51.TabIndex = 32
        Me.EIN51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Name64
        '
        Me.Name64.BackColor = System.Drawing.Color.White
        Me.Name64.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name64.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name64.Location = New System.Drawing.Point(46, 309)
        Me.Name64.MaxLength = 40
        Me.Name64.Name = "Name64"
        Me.Name64.Size = New System.Drawing.Size(153, 14)
        Me.Name64.TabIndex = 57
        '
        'Name65
        '
        Me.Name65.BackColor = System.Drawing.Color.White
        Me.Name65.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name65.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name65.Location = New System.Drawing.Point(46, 331)
        Me.Name65.MaxLength = 40
        Me.Name65.Name = "Name65"
        Me.Name65.Size = New System.Drawing.Size(153, 14)
        Me.Name65.TabIndex = 59
        '
        'Name59
        '
        Me.Name59.BackColor = System.Drawing.Color.White
        Me.Name59.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name59.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name59.Location = New System.Drawing.Point(46, 199)
        Me.Name59.MaxLength = 40
        Me.Name59.Name = "Name59"
        Me.Name59.Size = New System.Drawing.Size(153, 14)
        Me.Name59.TabIndex = 47
        '
        'Name60
        '
        Me.Name60.BackColor = System.Drawing.Color.White
        Me.Name60.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name60.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name60.Location = New System.Drawing.Point(46, 221)
        Me.Name60.MaxLength = 40
        Me.Name60.Name = "Name60"
        Me.Name60.Size = New System.Drawing.Size(153, 14)
        Me.Name60.TabIndex = 49
        '
        'Name61
        '
        Me.Name61.BackColor = System.Drawing.Color.White
        Me.Name61.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name61.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name61.Location = New System.Drawing.Point(46, 243)
        Me.Name61.MaxLength = 40
        Me.Name61.Name = "Name61"
        Me.Name61.Size = New System.Drawing.Size(153, 14)
        Me.Name61.TabIndex = 51
        '
        'Name58
        '
        Me.Name58.BackColor = System.Drawing.Color.White
        Me.Name58.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name58.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name58.Location = New System.Drawing.Point(46, 177)
        Me.Name58.MaxLength = 40
        Me.Name58.Name = "Name58"
        Me.Name58.Size = New System.Drawing.Size(153, 14)
        Me.Name58.TabIndex = 45
        '
        'Name63
        '
        Me.Name63.BackColor = System.Drawing.Color.White
        Me.Name63.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name63.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name63.Location = New System.Drawing.Point(46, 287)
        Me.Name63.MaxLength = 40
        Me.Name63.Name = "Name63"
        Me.Name63.Size = New System.Drawing.Size(153, 14)
        Me.Name63.TabIndex = 55
        '
        'Name52
        '
        Me.Name52.BackColor = System.Drawing.Color.White
        Me.Name52.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name52.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name52.Location = New System.Drawing.Point(46, 45)
        Me.Name52.MaxLength = 40
        Me.Name52.Name = "Name52"
        Me.Name52.Size = New System.Drawing.Size(153, 14)
        Me.Name52.TabIndex = 33
        '
        'Name53
        '
        Me.Name53.BackColor = System.Drawing.Color.White
        Me.Name53.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name53.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name53.Location = New System.Drawing.Point(46, 67)
        Me.Name53.MaxLength = 40
        Me.Name53.Name = "Name53"
        Me.Name53.Size = New System.Drawing.Size(153, 14)
        Me.Name53.TabIndex = 35
        '
        'Name54
        '
        Me.Name54.BackColor = System.Drawing.Color.White
        Me.Name54.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name54.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name54.Location = New System.Drawing.Point(46, 89)
        Me.Name54.MaxLength = 40
        Me.Name54.Name = "Name54"
        Me.Name54.Size = New System.Drawing.Size(153, 14)
        Me.Name54.TabIndex = 37
        '
        'Name55
        '
        Me.Name55.BackColor = System.Drawing.Color.White
        Me.Name55.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name55.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name55.Location = New System.Drawing.Point(46, 111)
        Me.Name55.MaxLength = 40
        Me.Name55.Name = "Name55"
        Me.Name55.Size = New System.Drawing.Size(153, 14)
        Me.Name55.TabIndex = 39
        '
        'Name56
        '
        Me.Name56.BackColor = System.Drawing.Color.White
        Me.Name56.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name56.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name56.Location = New System.Drawing.Point(46, 133)
        Me.Name56.MaxLength = 40
        Me.Name56.Name = "Name56"
        Me.Name56.Size = New System.Drawing.Size(153, 14)
        Me.Name56.TabIndex = 41
        '
        'Name62
        '
        Me.Name62.BackColor = System.Drawing.Color.White
        Me.Name62.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name62.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name62.Location = New System.Drawing.Point(46, 265)
        Me.Name62.MaxLength = 40
        Me.Name62.Name = "Name62"
        Me.Name62.Size = New System.Drawing.Size(153, 14)
        Me.Name62.TabIndex = 53
        '
        'Name57
        '
        Me.Name57.BackColor = System.Drawing.Color.White
        Me.Name57.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name57.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name57.Location = New System.Drawing.Point(46, 155)
        Me.Name57.MaxLength = 40
        Me.Name57.Name = "Name57"
        Me.Name57.Size = New System.Drawing.Size(153, 14)
        Me.Name57.TabIndex = 43
        '
        'Name51
        '
        Me.Name51.BackColor = System.Drawing.Color.White
        Me.Name51.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Name51.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.Name51.Location = New System.Drawing.Point(46, 23)
        Me.Name51.MaxLength = 40
        Me.Name51.Name = "Name51"
        Me.Name51.Size = New System.Drawing.Size(153, 14)
        Me.Name51.TabIndex = 31
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label99.Location = New System.Drawing.Point(14, 331)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(19, 14)
        Me.Label99.TabIndex = 111111
        Me.Label99.Text = "65"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label100.Location = New System.Drawing.Point(14, 309)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(19, 14)
        Me.Label100.TabIndex = 111111
        Me.Label100.Text = "64"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label115.Location = New System.Drawing.Point(14, 265)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(19, 14)
        Me.Label115.TabIndex = 111111
        Me.Label115.Text = "62"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)

    End Sub
End Class
