Partial Class IrsForm1095Buc
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Panel245.Name = "Panel245"
        Panel245.Size = New Size(82, 30)
        Panel245.TabIndex = 120
        Panel245.TabStop = True
        ' 
        ' Panel253
        ' 
        Panel253.BackColor = Color.Transparent
        Panel253.BorderStyle = BorderStyle.FixedSingle
        Panel253.Controls.Add(chkIs23July)
        Panel253.Location = New Point(653, 97)
        Panel253.Margin = New Padding(4, 3, 4, 3)
        Panel253.Name = "Panel253"
        Panel253.Size = New Size(38, 30)
        Panel253.TabIndex = 112
        Panel253.TabStop = True
        ' 
        ' Panel256
        ' 
        Panel256.BackColor = Color.Transparent
        Panel256.BorderStyle = BorderStyle.FixedSingle
        Panel256.Controls.Add(chkIs23Mar)
        Panel256.Location = New Point(507, 97)
        Panel256.Margin = New Padding(4, 3, 4, 3)
        Panel256.Name = "Panel256"
        Panel256.Size = New Size(38, 30)
        Panel256.TabIndex = 108
        Panel256.TabStop = True
        ' 
        ' Panel179
        ' 
        Panel179.BackColor = Color.Transparent
        Panel179.BorderStyle = BorderStyle.FixedSingle
        Panel179.Controls.Add(chkIs21July)
        Panel179.Location = New Point(650, 292)
        Panel179.Margin = New Padding(4, 3, 4, 3)
        Panel179.Name = "Panel179"
        Panel179.Size = New Size(39, 37)
        Panel179.TabIndex = 80
        Panel179.TabStop = True
        ' 
        ' chkIs21July
        ' 
        chkIs21July.AutoSize = True
        chkIs21July.CheckAlign = ContentAlignment.MiddleCenter
        chkIs21July.Enabled = False
        chkIs21July.Location = New Point(12, 10)
        chkIs21July.Margin = New Padding(4, 3, 4, 3)
        chkIs21July.Name = "chkIs21July"
        chkIs21July.Size = New Size(15, 14)
        chkIs21July.TabIndex = 483
        chkIs21July.TabStop = False
        chkIs21July.TextAlign = ContentAlignment.MiddleCenter
        chkIs21July.UseVisualStyleBackColor = True
        ' 
        ' Panel184
        ' 
        Panel184.BackColor = Color.Transparent
        Panel184.BorderStyle = BorderStyle.FixedSingle
        Panel184.Controls.Add(chkIs21June)
        Panel184.Location = New Point(612, 292)
        Panel184.Margin = New Padding(4, 3, 4, 3)
        Panel184.Name = "Panel184"
        Panel184.Size = New Size(39, 37)
        Panel184.TabIndex = 79
        Panel184.TabStop = True
        ' 
        ' chkIs21June
        ' 
        chkIs21June.AutoSize = True
        chkIs21June.CheckAlign = ContentAlignment.MiddleCenter
        chkIs21June.Enabled = False
        chkIs21June.Location = New Point(12, 10)
        chkIs21June.Margin = New Padding(4, 3, 4, 3)
        chkIs21June.Name = "chkIs21June"
        chkIs21June.Size = New Size(15, 14)
        chkIs21June.TabIndex = 483
        chkIs21June.TabStop = False
        chkIs21June.TextAlign = ContentAlignment.MiddleCenter
        chkIs21June.UseVisualStyleBackColor = True
        ' 
        ' Panel244
        ' 
        Panel244.BackColor = Color.Transparent
        Panel244.BorderStyle = BorderStyle.FixedSingle
        Panel244.Controls.Add(chkIs24AllMonths)
        Panel244.Location = New Point(382, 126)
        Panel244.Margin = New Padding(4, 3, 4, 3)
        Panel244.Name = "Panel244"
        Panel244.Size = New Size(53, 30)
        Panel244.TabIndex = 121
        Panel244.TabStop = True
        ' 
        ' Panel180
        ' 
        Panel180.BackColor = Color.Transparent
        Panel180.BorderStyle = BorderStyle.FixedSingle
        Panel180.Controls.Add(chkIs21May)
        Panel180.Location = New Point(575, 292)
        Panel180.Margin = New Padding(4, 3, 4, 3)
        Panel180.Name = "Panel180"
        Panel180.Size = New Size(39, 37)
        Panel180.TabIndex = 78
        Panel180.TabStop = True
        ' 
        ' chkIs21May
        ' 
        chkIs21May.AutoSize = True
        chkIs21May.CheckAlign = ContentAlignment.MiddleCenter
        chkIs21May.Enabled = False
        chkIs21May.Location = New Point(12, 10)
        chkIs21May.Margin = New Padding(4, 3, 4, 3)
        chkIs21May.Name = "chkIs21May"
        chkIs21May.Size = New Size(15, 14)
        chkIs21May.TabIndex = 483
        chkIs21May.TabStop = False
        chkIs21May.TextAlign = ContentAlignment.MiddleCenter
        chkIs21May.UseVisualStyleBackColor = True
        ' 
        ' chkIs24June
        ' 
        chkIs24June.AutoSize = True
        chkIs24June.Enabled = False
        chkIs24June.Location = New Point(12, 6)
        chkIs24June.Margin = New Padding(4, 3, 4, 3)
        chkIs24June.Name = "chkIs24June"
        chkIs24June.Size = New Size(15, 14)
        chkIs24June.TabIndex = 483
        chkIs24June.TabStop = False
        chkIs24June.UseVisualStyleBackColor = True
        ' 
        ' Panel181
        ' 
        Panel181.BackColor = Color.Transparent
        Panel181.BorderStyle = BorderStyle.FixedSingle
        Panel181.Controls.Add(chkIs21April)
        Panel181.Location = New Point(537, 292)
        Panel181.Margin = New Padding(4, 3, 4, 3)
        Panel181.Name = "Panel181"
        Panel181.Size = New Size(39, 37)
        Panel181.TabIndex = 77
        Panel181.TabStop = True
        ' 
        ' chkIs21April
        ' 
        chkIs21April.AutoSize = True
        chkIs21April.CheckAlign = ContentAlignment.MiddleCenter
        chkIs21April.Enabled = False
        chkIs21April.Location = New Point(10, 10)
        chkIs21April.Margin = New Padding(4, 3, 4, 3)
        chkIs21April.Name = "chkIs21April"
        chkIs21April.Size = New Size(15, 14)
        chkIs21April.TabIndex = 483
        chkIs21April.TabStop = False
        chkIs21April.TextAlign = ContentAlignment.MiddleCenter
        chkIs21April.UseVisualStyleBackColor = True
        ' 
        ' Panel187
        ' 
        Panel187.BackColor = Color.Transparent
        Panel187.BorderStyle = BorderStyle.FixedSingle
        Panel187.Controls.Add(DtpL21_Dob)
        Panel187.Location = New Point(293, 292)
        Panel187.Margin = New Padding(4, 3, 4, 3)
        Panel187.Name = "Panel187"
        Panel187.Size = New Size(82, 37)
        Panel187.TabIndex = 72
        Panel187.TabStop = True
        ' 
        ' DtpL21_Dob
        ' 
        DtpL21_Dob.AcceptsReturn = True
        DtpL21_Dob.BackColor = Color.White
        DtpL21_Dob.BorderStyle = BorderStyle.None
        DtpL21_Dob.Cursor = Cursors.IBeam
        DtpL21_Dob.Font = New Font("Courier New", 9F)
        DtpL21_Dob.ForeColor = SystemColors.WindowText
        DtpL21_Dob.Location = New Point(2, 16)
        DtpL21_Dob.Margin = New Padding(4, 3, 4, 3)
        DtpL21_Dob.MaxLength = 10
        DtpL21_Dob.Name = "DtpL21_Dob"
        DtpL21_Dob.ReadOnly = True
        DtpL21_Dob.RightToLeft = RightToLeft.No
        DtpL21_Dob.Size = New Size(75, 14)
        DtpL21_Dob.TabIndex = 30
        DtpL21_Dob.TextAlign = HorizontalAlignment.Center
        ' 
        ' Panel242
        ' 
        Panel242.BackColor = Color.Transparent
        Panel242.BorderStyle = BorderStyle.FixedSingle
        Panel242.Controls.Add(chkIs24June)
        Panel242.Location = New Point(617, 126)
        Panel242.Margin = New Padding(4, 3, 4, 3)
        Panel242.Name = "Panel242"
        Panel242.Size = New Size(38, 30)
        Panel242.TabIndex = 127
        Panel242.TabStop = True
        ' 
        ' Panel182
        ' 
        Panel182.BackColor = Color.Transparent
        Panel182.BorderStyle = BorderStyle.FixedSingle
        Panel182.Controls.Add(chkIs21Mar)
        Panel182.Location = New Point(499, 292)
        Panel182.Margin = New Padding(4, 3, 4, 3)
        Panel182.Name = "Panel182"
        Panel182.Size = New Size(39, 37)
        Panel182.TabIndex = 76
        Panel182.TabStop = True
        ' 
        ' chkIs21Mar
        ' 
        chkIs21Mar.AutoSize = True
        chkIs21Mar.CheckAlign = ContentAlignment.MiddleCenter
        chkIs21Mar.Enabled = False
        chkIs21Mar.Location = New Point(12, 10)
        chkIs21Mar.Margin = New Padding(4, 3, 4, 3)
        chkIs21Mar.Name = "chkIs21Mar"
        chkIs21Mar.Size = New Size(15, 14)
        chkIs21Mar.TabIndex = 483
        chkIs21Mar.TabStop = False
        chkIs21Mar.TextAlign = ContentAlignment.MiddleCenter
        chkIs21Mar.UseVisualStyleBackColor = True
        ' 
        ' Panel257
        ' 
        Panel257.BackColor = Color.Transparent
        Panel257.BorderStyle = BorderStyle.FixedSingle
        Panel257.Controls.Add(chkIs23Feb)
        Panel257.Location = New Point(470, 97)
        Panel257.Margin = New Padding(4, 3, 4, 3)
        Panel257.Name = "Panel257"
        Panel257.Size = New Size(38, 30)
        Panel257.TabIndex = 107
        Panel257.TabStop = True
        ' 
        ' Panel183
        ' 
        Panel183.BackColor = Color.Transparent
        Panel183.BorderStyle = BorderStyle.FixedSingle
        Panel183.Controls.Add(chkIs21Feb)
        Panel183.Location = New Point(461, 292)
        Panel183.Margin = New Padding(4, 3, 4, 3)
        Panel183.Name = "Panel183"
        Panel183.Size = New Size(39, 37)
        Panel183.TabIndex = 75
        Panel183.TabStop = True
        ' 
        ' chkIs21Feb
        ' 
        chkIs21Feb.AutoSize = True
        chkIs21Feb.CheckAlign = ContentAlignment.MiddleCenter
        chkIs21Feb.Enabled = False
        chkIs21Feb.Location = New Point(12, 10)
        chkIs21Feb.Margin = New Padding(4, 3, 4, 3)
        chkIs21Feb.Name = "chkIs21Feb"
        chkIs21Feb.Size = New Size(15, 14)
        chkIs21Feb.TabIndex = 483
        chkIs21Feb.TabStop = False
        chkIs21Feb.TextAlign = ContentAlignment.MiddleCenter
        chkIs21Feb.UseVisualStyleBackColor = True
        ' 
        ' Panel186
        ' 
        Panel186.BackColor = Color.Transparent
        Panel186.BorderStyle = BorderStyle.FixedSingle
        Panel186.Controls.Add(chkIs21AllMonths)
        Panel186.Location = New Point(373, 292)
        Panel186.Margin = New Padding(4, 3, 4, 3)
        Panel186.Name = "Panel186"
        Panel186.Size = New Size(52, 37)
        Panel186.TabIndex = 73
        Panel186.TabStop = True
        ' 
        ' chkIs21AllMonths
        ' 
        chkIs21AllMonths.AutoSize = True
        chkIs21AllMonths.CheckAlign = ContentAlignment.MiddleCenter
        chkIs21AllMonths.Enabled = False
        chkIs21AllMonths.Location = New Point(19, 10)
        chkIs21AllMonths.Margin = New Padding(4, 3, 4, 3)
        chkIs21AllMonths.Name = "chkIs21AllMonths"
        chkIs21AllMonths.Size = New Size(15, 14)
        chkIs21AllMonths.TabIndex = 482
        chkIs21AllMonths.TabStop = False
        chkIs21AllMonths.TextAlign = ContentAlignment.MiddleCenter
        chkIs21AllMonths.UseVisualStyleBackColor = True
        ' 
        ' chkIs24Feb
        ' 
        chkIs24Feb.AutoSize = True
        chkIs24Feb.Enabled = False
        chkIs24Feb.Location = New Point(12, 6)
        chkIs24Feb.Margin = New Padding(4, 3, 4, 3)
        chkIs24Feb.Name = "chkIs24Feb"
        chkIs24Feb.Size = New Size(15, 14)
        chkIs24Feb.TabIndex = 483
        chkIs24Feb.TabStop = False
        chkIs24Feb.UseVisualStyleBackColor = True
        ' 
        ' Panel185
        ' 
        Panel185.BackColor = Color.Transparent
        Panel185.BorderStyle = BorderStyle.FixedSingle
        Panel185.Controls.Add(chkIs21Jan)
        Panel185.Location = New Point(424, 292)
        Panel185.Margin = New Padding(4, 3, 4, 3)
        Panel185.Name = "Panel185"
        Panel185.Size = New Size(39, 37)
        Panel185.TabIndex = 74
        Panel185.TabStop = True
        ' 
        ' chkIs21Jan
        ' 
        chkIs21Jan.AutoSize = True
        chkIs21Jan.CheckAlign = ContentAlignment.MiddleCenter
        chkIs21Jan.Enabled = False
        chkIs21Jan.Location = New Point(12, 10)
        chkIs21Jan.Margin = New Padding(4, 3, 4, 3)
        chkIs21Jan.Name = "chkIs21Jan"
        chkIs21Jan.Size = New Size(15, 14)
        chkIs21Jan.TabIndex = 483
        chkIs21Jan.TabStop = False
        chkIs21Jan.TextAlign = ContentAlignment.MiddleCenter
        chkIs21Jan.UseVisualStyleBackColor = True
        ' 
        ' Panel246
        ' 
        Panel246.BackColor = Color.Transparent
        Panel246.BorderStyle = BorderStyle.FixedSingle
        Panel246.Controls.Add(txtL24_TIN)
        Panel246.Location = New Point(220, 126)
        Panel246.Margin = New Padding(4, 3, 4, 3)
        Panel246.Name = "Panel246"
        Panel246.Size = New Size(82, 30)
        Panel246.TabIndex = 119
        Panel246.TabStop = True
        ' 
        ' Panel188
        ' 
        Panel188.BackColor = Color.Transparent
        Panel188.BorderStyle = BorderStyle.FixedSingle
        Panel188.Controls.Add(txtL21_TIN)
        Panel188.Location = New Point(212, 292)
        Panel188.Margin = New Padding(4, 3, 4, 3)
        Panel188.Name = "Panel188"
        Panel188.Size = New Size(82, 37)
        Panel188.TabIndex = 71
        Panel188.TabStop = True
        ' 
        ' txtL21_TIN
        ' 
        txtL21_TIN.AcceptsReturn = True
        txtL21_TIN.BackColor = Color.White
        txtL21_TIN.BorderStyle = BorderStyle.None
        txtL21_TIN.Cursor = Cursors.IBeam
        txtL21_TIN.Font = New Font("Courier New", 9F)
        txtL21_TIN.ForeColor = SystemColors.WindowText
        txtL21_TIN.Location = New Point(1, 16)
        txtL21_TIN.Margin = New Padding(4, 3, 4, 3)
        txtL21_TIN.MaxLength = 11
        txtL21_TIN.Name = "txtL21_TIN"
        txtL21_TIN.ReadOnly = True
        txtL21_TIN.RightToLeft = RightToLeft.No
        txtL21_TIN.Size = New Size(78, 14)
        txtL21_TIN.TabIndex = 29
        txtL21_TIN.TextAlign = HorizontalAlignment.Center
        ' 
        ' Panel243
        ' 
        Panel243.BackColor = Color.Transparent
        Panel243.BorderStyle = BorderStyle.FixedSingle
        Panel243.Controls.Add(chkIs24Jan)
        Panel243.Location = New Point(433, 126)
        Panel243.Margin = New Padding(4, 3, 4, 3)
        Panel243.Name = "Panel243"
        Panel243.Size = New Size(38, 30)
        Panel243.TabIndex = 122
        Panel243.TabStop = True
        ' 
        ' chkIs24Mar
        ' 
        chkIs24Mar.AutoSize = True
        chkIs24Mar.Enabled = False
        chkIs24Mar.Location = New Point(12, 6)
        chkIs24Mar.Margin = New Padding(4, 3, 4, 3)
        chkIs24Mar.Name = "chkIs24Mar"
        chkIs24Mar.Size = New Size(15, 14)
        chkIs24Mar.TabIndex = 483
        chkIs24Mar.TabStop = False
        chkIs24Mar.UseVisualStyleBackColor = True
        ' 
        ' Panel240
        ' 
        Panel240.BackColor = Color.Transparent
        Panel240.BorderStyle = BorderStyle.FixedSingle
        Panel240.Controls.Add(chkIs24Mar)
        Panel240.Location = New Point(507, 126)
        Panel240.Margin = New Padding(4, 3, 4, 3)
        Panel240.Name = "Panel240"
        Panel240.Size = New Size(38, 30)
        Panel240.TabIndex = 124
        Panel240.TabStop = True
        ' 
        ' Panel247
        ' 
        Panel247.BackColor = Color.Transparent
        Panel247.BorderStyle = BorderStyle.FixedSingle
        Panel247.Controls.Add(txtL24_Name)
        Panel247.Controls.Add(Label74)
        Panel247.Location = New Point(6, 126)
        Panel247.Margin = New Padding(4, 3, 4, 3)
        Panel247.Name = "Panel247"
        Panel247.Size = New Size(216, 30)
        Panel247.TabIndex = 118
        Panel247.TabStop = True
        ' 
        ' chkIs24April
        ' 
        chkIs24April.AutoSize = True
        chkIs24April.Enabled = False
        chkIs24April.Location = New Point(12, 6)
        chkIs24April.Margin = New Padding(4, 3, 4, 3)
        chkIs24April.Name = "chkIs24April"
        chkIs24April.Size = New Size(15, 14)
        chkIs24April.TabIndex = 483
        chkIs24April.TabStop = False
        chkIs24April.UseVisualStyleBackColor = True
        ' 
        ' Panel239
        ' 
        Panel239.BackColor = Color.Transparent
        Panel239.BorderStyle = BorderStyle.FixedSingle
        Panel239.Controls.Add(chkIs24April)
        Panel239.Location = New Point(544, 126)
        Panel239.Margin = New Padding(4, 3, 4, 3)
        Panel239.Name = "Panel239"
        Panel239.Size = New Size(38, 30)
        Panel239.TabIndex = 125
        Panel239.TabStop = True
        ' 
        ' Panel248
        ' 
        Panel248.BackColor = Color.Transparent
        Panel248.BorderStyle = BorderStyle.FixedSingle
        Panel248.Controls.Add(chkIs23Nov)
        Panel248.Location = New Point(799, 97)
        Panel248.Margin = New Padding(4, 3, 4, 3)
        Panel248.Name = "Panel248"
        Panel248.Size = New Size(38, 30)
        Panel248.TabIndex = 116
        Panel248.TabStop = True
        ' 
        ' Panel241
        ' 
        Panel241.BackColor = Color.Transparent
        Panel241.BorderStyle = BorderStyle.FixedSingle
        Panel241.Controls.Add(chkIs24Feb)
        Panel241.Location = New Point(470, 126)
        Panel241.Margin = New Padding(4, 3, 4, 3)
        Panel241.Name = "Panel241"
        Panel241.Size = New Size(38, 30)
        Panel241.TabIndex = 123
        Panel241.TabStop = True
        ' 
        ' Panel249
        ' 
        Panel249.BackColor = Color.Transparent
        Panel249.BorderStyle = BorderStyle.FixedSingle
        Panel249.Controls.Add(chkIs23Oct)
        Panel249.Location = New Point(763, 97)
        Panel249.Margin = New Padding(4, 3, 4, 3)
        Panel249.Name = "Panel249"
        Panel249.Size = New Size(38, 30)
        Panel249.TabIndex = 115
        Panel249.TabStop = True
        ' 
        ' Panel146
        ' 
        Panel146.BackColor = Color.Transparent
        Panel146.BorderStyle = BorderStyle.FixedSingle
        Panel146.Controls.Add(chkIs19Dec)
        Panel146.Location = New Point(839, 220)
        Panel146.Margin = New Padding(4, 3, 4, 3)
        Panel146.Name = "Panel146"
        Panel146.Size = New Size(39, 37)
        Panel146.TabIndex = 53
        Panel146.TabStop = True
        ' 
        ' chkIs19Dec
        ' 
        chkIs19Dec.AutoSize = True
        chkIs19Dec.CheckAlign = ContentAlignment.MiddleCenter
        chkIs19Dec.Enabled = False
        chkIs19Dec.Location = New Point(12, 10)
        chkIs19Dec.Margin = New Padding(4, 3, 4, 3)
        chkIs19Dec.Name = "chkIs19Dec"
        chkIs19Dec.Size = New Size(15, 14)
        chkIs19Dec.TabIndex = 483
        chkIs19Dec.TabStop = False
        chkIs19Dec.TextAlign = ContentAlignment.MiddleCenter
        chkIs19Dec.UseVisualStyleBackColor = True
        ' 
        ' Panel268
        ' 
        Panel268.BackColor = Color.Transparent
        Panel268.BorderStyle = BorderStyle.FixedSingle
        Panel268.Controls.Add(Label84)
        Panel268.Location = New Point(507, 70)
        Panel268.Margin = New Padding(4, 3, 4, 3)
        Panel268.Name = "Panel268"
        Panel268.Size = New Size(38, 27)
        Panel268.TabIndex = 1908
        Panel268.TabStop = True
        ' 
        ' Label84
        ' 
        Label84.AutoSize = True
        Label84.BackColor = Color.Transparent
        Label84.Font = New Font("Arial", 8F)
        Label84.ForeColor = SystemColors.WindowText
        Label84.Location = New Point(5, 5)
        Label84.Margin = New Padding(4, 0, 4, 0)
        Label84.Name = "Label84"
        Label84.RightToLeft = RightToLeft.No
        Label84.Size = New Size(25, 14)
        Label84.TabIndex = 475
        Label84.Text = "Mar"
        ' 
        ' Panel271
        ' 
        Panel271.BackColor = Color.Transparent
        Panel271.BorderStyle = BorderStyle.FixedSingle
        Panel271.Controls.Add(Label87)
        Panel271.Location = New Point(433, 30)
        Panel271.Margin = New Padding(4, 3, 4, 3)
        Panel271.Name = "Panel271"
        Panel271.Size = New Size(440, 41)
        Panel271.TabIndex = 1905
        Panel271.TabStop = True
        ' 
        ' Label87
        ' 
        Label87.AutoSize = True
        Label87.BackColor = Color.Transparent
        Label87.Font = New Font("Arial", 8F)
        Label87.ForeColor = SystemColors.WindowText
        Label87.Location = New Point(146, 10)
        Label87.Margin = New Padding(4, 0, 4, 0)
        Label87.Name = "Label87"
        Label87.RightToLeft = RightToLeft.No
        Label87.Size = New Size(122, 14)
        Label87.TabIndex = 400
        Label87.Text = "(e) Months of Coverage"
        ' 
        ' Label86
        ' 
        Label86.AutoSize = True
        Label86.BackColor = Color.Transparent
        Label86.Font = New Font("Arial", 8F)
        Label86.ForeColor = SystemColors.WindowText
        Label86.Location = New Point(5, 5)
        Label86.Margin = New Padding(4, 0, 4, 0)
        Label86.Name = "Label86"
        Label86.RightToLeft = RightToLeft.No
        Label86.Size = New Size(24, 14)
        Label86.TabIndex = 475
        Label86.Text = "Jan"
        ' 
        ' Panel267
        ' 
        Panel267.BackColor = Color.Transparent
        Panel267.BorderStyle = BorderStyle.FixedSingle
        Panel267.Controls.Add(Label83)
        Panel267.Location = New Point(544, 70)
        Panel267.Margin = New Padding(4, 3, 4, 3)
        Panel267.Name = "Panel267"
        Panel267.Size = New Size(38, 27)
        Panel267.TabIndex = 1909
        Panel267.TabStop = True
        ' 
        ' Label83
        ' 
        Label83.AutoSize = True
        Label83.BackColor = Color.Transparent
        Label83.Font = New Font("Arial", 8F)
        Label83.ForeColor = SystemColors.WindowText
        Label83.Location = New Point(5, 5)
        Label83.Margin = New Padding(4, 0, 4, 0)
        Label83.Name = "Label83"
        Label83.RightToLeft = RightToLeft.No
        Label83.Size = New Size(25, 14)
        Label83.TabIndex = 475
        Label83.Text = "Apr"
        ' 
        ' Panel270
        ' 
        Panel270.BackColor = Color.Transparent
        Panel270.BorderStyle = BorderStyle.FixedSingle
        Panel270.Controls.Add(Label86)
        Panel270.Location = New Point(433, 70)
        Panel270.Margin = New Padding(4, 3, 4, 3)
        Panel270.Name = "Panel270"
        Panel270.Size = New Size(38, 27)
        Panel270.TabIndex = 1906
        Panel270.TabStop = True
        ' 
        ' Label85
        ' 
        Label85.AutoSize = True
        Label85.BackColor = Color.Transparent
        Label85.Font = New Font("Arial", 8F)
        Label85.ForeColor = SystemColors.WindowText
        Label85.Location = New Point(5, 5)
        Label85.Margin = New Padding(4, 0, 4, 0)
        Label85.Name = "Label85"
        Label85.RightToLeft = RightToLeft.No
        Label85.Size = New Size(25, 14)
        Label85.TabIndex = 475
        Label85.Text = "Feb"
        ' 
        ' Panel269
        ' 
        Panel269.BackColor = Color.Transparent
        Panel269.BorderStyle = BorderStyle.FixedSingle
        Panel269.Controls.Add(Label85)
        Panel269.Location = New Point(470, 70)
        Panel269.Margin = New Padding(4, 3, 4, 3)
        Panel269.Name = "Panel269"
        Panel269.Size = New Size(38, 27)
        Panel269.TabIndex = 1907
        Panel269.TabStop = True
        ' 
        ' Panel272
        ' 
        Panel272.BackColor = Color.Transparent
        Panel272.BorderStyle = BorderStyle.FixedSingle
        Panel272.Controls.Add(chkIs23Jan)
        Panel272.Location = New Point(433, 97)
        Panel272.Margin = New Padding(4, 3, 4, 3)
        Panel272.Name = "Panel272"
        Panel272.Size = New Size(38, 30)
        Panel272.TabIndex = 106
        Panel272.TabStop = True
        ' 
        ' chkIs23Jan
        ' 
        chkIs23Jan.AutoSize = True
        chkIs23Jan.Enabled = False
        chkIs23Jan.Location = New Point(12, 6)
        chkIs23Jan.Margin = New Padding(4, 3, 4, 3)
        chkIs23Jan.Name = "chkIs23Jan"
        chkIs23Jan.Size = New Size(15, 14)
        chkIs23Jan.TabIndex = 483
        chkIs23Jan.TabStop = False
        chkIs23Jan.UseVisualStyleBackColor = True
        ' 
        ' Panel45
        ' 
        Panel45.BackColor = Color.Transparent
        Panel45.BorderStyle = BorderStyle.FixedSingle
        Panel45.Controls.Add(txtL18_TIN)
        Panel45.Location = New Point(212, 185)
        Panel45.Margin = New Padding(4, 3, 4, 3)
        Panel45.Name = "Panel45"
        Panel45.Size = New Size(82, 37)
        Panel45.TabIndex = 24
        Panel45.TabStop = True
        ' 
        ' txtL18_TIN
        ' 
        txtL18_TIN.AcceptsReturn = True
        txtL18_TIN.BackColor = Color.White
        txtL18_TIN.BorderStyle = BorderStyle.None
        txtL18_TIN.Cursor = Cursors.IBeam
        txtL18_TIN.Font = New Font("Courier New", 9F)
        txtL18_TIN.ForeColor = SystemColors.WindowText
        txtL18_TIN.Location = New Point(1, 16)
        txtL18_TIN.Margin = New Padding(4, 3, 4, 3)
        txtL18_TIN.MaxLength = 11
        txtL18_TIN.Name = "txtL18_TIN"
        txtL18_TIN.ReadOnly = True
        txtL18_TIN.RightToLeft = RightToLeft.No
        txtL18_TIN.Size = New Size(78, 14)
        txtL18_TIN.TabIndex = 20
        txtL18_TIN.TextAlign = HorizontalAlignment.Center
        ' 
        ' Panel43
        ' 
        Panel43.BackColor = Color.Transparent
        Panel43.BorderStyle = BorderStyle.FixedSingle
        Panel43.Controls.Add(chkIs18AllMonths)
        Panel43.Location = New Point(373, 185)
        Panel43.Margin = New Padding(4, 3, 4, 3)
        Panel43.Name = "Panel43"
        Panel43.Size = New Size(52, 37)
        Panel43.TabIndex = 26
        Panel43.TabStop = True
        ' 
        ' chkIs18AllMonths
        ' 
        chkIs18AllMonths.AutoSize = True
        chkIs18AllMonths.CheckAlign = ContentAlignment.MiddleCenter
        chkIs18AllMonths.Enabled = False
        chkIs18AllMonths.Location = New Point(19, 10)
        chkIs18AllMonths.Margin = New Padding(4, 3, 4, 3)
        chkIs18AllMonths.Name = "chkIs18AllMonths"
        chkIs18AllMonths.Size = New Size(15, 14)
        chkIs18AllMonths.TabIndex = 482
        chkIs18AllMonths.TabStop = False
        chkIs18AllMonths.TextAlign = ContentAlignment.MiddleCenter
        chkIs18AllMonths.UseVisualStyleBackColor = True
        ' 
        ' Panel44
        ' 
        Panel44.BackColor = Color.Transparent
        Panel44.BorderStyle = BorderStyle.FixedSingle
        Panel44.Controls.Add(DtpL18_Dob)
        Panel44.Location = New Point(293, 185)
        Panel44.Margin = New Padding(4, 3, 4, 3)
        Panel44.Name = "Panel44"
        Panel44.Size = New Size(82, 37)
        Panel44.TabIndex = 25
        Panel44.TabStop = True
        ' 
        ' DtpL18_Dob
        ' 
        DtpL18_Dob.AcceptsReturn = True
        DtpL18_Dob.BackColor = Color.White
        DtpL18_Dob.BorderStyle = BorderStyle.None
        DtpL18_Dob.Cursor = Cursors.IBeam
        DtpL18_Dob.Font = New Font("Courier New", 9F)
        DtpL18_Dob.ForeColor = SystemColors.WindowText
        DtpL18_Dob.Location = New Point(2, 16)
        DtpL18_Dob.Margin = New Padding(4, 3, 4, 3)
        DtpL18_Dob.MaxLength = 10
        DtpL18_Dob.Name = "DtpL18_Dob"
        DtpL18_Dob.ReadOnly = True
        DtpL18_Dob.RightToLeft = RightToLeft.No
        DtpL18_Dob.Size = New Size(75, 14)
        DtpL18_Dob.TabIndex = 21
        DtpL18_Dob.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label82
        ' 
        Label82.AutoSize = True
        Label82.BackColor = Color.Transparent
        Label82.Font = New Font("Arial", 8F)
        Label82.ForeColor = SystemColors.WindowText
        Label82.Location = New Point(5, 5)
        Label82.Margin = New Padding(4, 0, 4, 0)
        Label82.Name = "Label82"
        Label82.RightToLeft = RightToLeft.No
        Label82.Size = New Size(27, 14)
        Label82.TabIndex = 475
        Label82.Text = "May"
        ' 
        ' Panel42
        ' 
        Panel42.BackColor = Color.Transparent
        Panel42.BorderStyle = BorderStyle.FixedSingle
        Panel42.Controls.Add(chkIs18Jan)
        Panel42.Location = New Point(424, 185)
        Panel42.Margin = New Padding(4, 3, 4, 3)
        Panel42.Name = "Panel42"
        Panel42.Size = New Size(39, 37)
        Panel42.TabIndex = 27
        Panel42.TabStop = True
        ' 
        ' chkIs18Jan
        ' 
        chkIs18Jan.AutoSize = True
        chkIs18Jan.CheckAlign = ContentAlignment.MiddleCenter
        chkIs18Jan.Enabled = False
        chkIs18Jan.Location = New Point(12, 10)
        chkIs18Jan.Margin = New Padding(4, 3, 4, 3)
        chkIs18Jan.Name = "chkIs18Jan"
        chkIs18Jan.Size = New Size(15, 14)
        chkIs18Jan.TabIndex = 483
        chkIs18Jan.TabStop = False
        chkIs18Jan.TextAlign = ContentAlignment.MiddleCenter
        chkIs18Jan.UseVisualStyleBackColor = True
        ' 
        ' Panel41
        ' 
        Panel41.BackColor = Color.Transparent
        Panel41.BorderStyle = BorderStyle.FixedSingle
        Panel41.Controls.Add(chkIs18June)
        Panel41.Location = New Point(612, 185)
        Panel41.Margin = New Padding(4, 3, 4, 3)
        Panel41.Name = "Panel41"
        Panel41.Size = New Size(39, 37)
        Panel41.TabIndex = 32
        Panel41.TabStop = True
        ' 
        ' chkIs18June
        ' 
        chkIs18June.AutoSize = True
        chkIs18June.CheckAlign = ContentAlignment.MiddleCenter
        chkIs18June.Enabled = False
        chkIs18June.Location = New Point(12, 10)
        chkIs18June.Margin = New Padding(4, 3, 4, 3)
        chkIs18June.Name = "chkIs18June"
        chkIs18June.Size = New Size(15, 14)
        chkIs18June.TabIndex = 483
        chkIs18June.TabStop = False
        chkIs18June.TextAlign = ContentAlignment.MiddleCenter
        chkIs18June.UseVisualStyleBackColor = True
        ' 
        ' lblInstruction
        ' 
        lblInstruction.AutoSize = True
        lblInstruction.BackColor = Color.Transparent
        lblInstruction.Cursor = Cursors.Hand
        lblInstruction.Font = New Font("Arial", 10.8F, FontStyle.Bold Or FontStyle.Underline)
        lblInstruction.ForeColor = Color.Blue
        lblInstruction.Location = New Point(6, 546)
        lblInstruction.Margin = New Padding(4, 0, 4, 0)
        lblInstruction.Name = "lblInstruction"
        lblInstruction.RightToLeft = RightToLeft.No
        lblInstruction.Size = New Size(227, 18)
        lblInstruction.TabIndex = 1861
        lblInstruction.Text = "Official 1095-B IRS Instructions"
        ' 
        ' txtL23_Name
        ' 
        txtL23_Name.BackColor = Color.White
        txtL23_Name.BorderStyle = BorderStyle.None
        txtL23_Name.Cursor = Cursors.IBeam
        txtL23_Name.Font = New Font("Courier New", 9F)
        txtL23_Name.ForeColor = SystemColors.WindowText
        txtL23_Name.Location = New Point(20, 6)
        txtL23_Name.Margin = New Padding(4, 3, 4, 3)
        txtL23_Name.MaxLength = 47
        txtL23_Name.Name = "txtL23_Name"
        txtL23_Name.ReadOnly = True
        txtL23_Name.RightToLeft = RightToLeft.No
        txtL23_Name.Size = New Size(191, 14)
        txtL23_Name.TabIndex = 34
        ' 
        ' Label91
        ' 
        Label91.BackColor = Color.Transparent
        Label91.Font = New Font("Arial", 8F)
        Label91.ForeColor = SystemColors.WindowText
        Label91.ImageAlign = ContentAlignment.TopCenter
        Label91.Location = New Point(2, 5)
        Label91.Margin = New Padding(4, 0, 4, 0)
        Label91.Name = "Label91"
        Label91.RightToLeft = RightToLeft.No
        Label91.Size = New Size(201, 40)
        Label91.TabIndex = 400
        Label91.Text = "(a) Name of covered individual(s)" & vbCrLf & "First name, middle initial, last name"
        Label91.TextAlign = ContentAlignment.TopCenter
        ' 
        ' txtL23_TIN
        ' 
        txtL23_TIN.AcceptsReturn = True
        txtL23_TIN.BackColor = Color.White
        txtL23_TIN.BorderStyle = BorderStyle.None
        txtL23_TIN.Cursor = Cursors.IBeam
        txtL23_TIN.Font = New Font("Courier New", 9F)
        txtL23_TIN.ForeColor = SystemColors.WindowText
        txtL23_TIN.Location = New Point(1, 6)
        txtL23_TIN.Margin = New Padding(4, 3, 4, 3)
        txtL23_TIN.MaxLength = 11
        txtL23_TIN.Name = "txtL23_TIN"
        txtL23_TIN.ReadOnly = True
        txtL23_TIN.RightToLeft = RightToLeft.No
        txtL23_TIN.Size = New Size(78, 14)
        txtL23_TIN.TabIndex = 35
        txtL23_TIN.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label90
        ' 
        Label90.BackColor = Color.Transparent
        Label90.Font = New Font("Arial", 8F)
        Label90.ForeColor = SystemColors.WindowText
        Label90.Location = New Point(5, 5)
        Label90.Margin = New Padding(4, 0, 4, 0)
        Label90.Name = "Label90"
        Label90.RightToLeft = RightToLeft.No
        Label90.Size = New Size(70, 35)
        Label90.TabIndex = 400
        Label90.Text = "(b) SSN or other TIN"
        Label90.TextAlign = ContentAlignment.TopCenter
        ' 
        ' Panel266
        ' 
        Panel266.BackColor = Color.Transparent
        Panel266.BorderStyle = BorderStyle.FixedSingle
        Panel266.Controls.Add(Label82)
        Panel266.Location = New Point(581, 70)
        Panel266.Margin = New Padding(4, 3, 4, 3)
        Panel266.Name = "Panel266"
        Panel266.Size = New Size(38, 27)
        Panel266.TabIndex = 1910
        Panel266.TabStop = True
        ' 
        ' DtpL23_Dob
        ' 
        DtpL23_Dob.AcceptsReturn = True
        DtpL23_Dob.BackColor = Color.White
        DtpL23_Dob.BorderStyle = BorderStyle.None
        DtpL23_Dob.Cursor = Cursors.IBeam
        DtpL23_Dob.Font = New Font("Courier New", 9F)
        DtpL23_Dob.ForeColor = SystemColors.WindowText
        DtpL23_Dob.Location = New Point(2, 6)
        DtpL23_Dob.Margin = New Padding(4, 3, 4, 3)
        DtpL23_Dob.MaxLength = 10
        DtpL23_Dob.Name = "DtpL23_Dob"
        DtpL23_Dob.ReadOnly = True
        DtpL23_Dob.RightToLeft = RightToLeft.No
        DtpL23_Dob.Size = New Size(76, 14)
        DtpL23_Dob.TabIndex = 36
        DtpL23_Dob.TextAlign = HorizontalAlignment.Center
        ' 
        ' Panel273
        ' 
        Panel273.BackColor = Color.Transparent
        Panel273.BorderStyle = BorderStyle.FixedSingle
        Panel273.Controls.Add(chkIs23AllMonths)
        Panel273.Location = New Point(382, 97)
        Panel273.Margin = New Padding(4, 3, 4, 3)
        Panel273.Name = "Panel273"
        Panel273.Size = New Size(53, 30)
        Panel273.TabIndex = 105
        Panel273.TabStop = True
        ' 
        ' chkIs23AllMonths
        ' 
        chkIs23AllMonths.AutoSize = True
        chkIs23AllMonths.Enabled = False
        chkIs23AllMonths.Location = New Point(19, 6)
    End Sub

End Class
