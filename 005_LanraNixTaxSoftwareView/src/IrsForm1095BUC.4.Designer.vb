Partial Class IrsForm1095Buc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'chkIs31Mar
        '
        chkIs31Mar.Size = New Size(15, 14)
        chkIs31Mar.TabIndex = 483
        chkIs31Mar.TabStop = False
        chkIs31Mar.UseVisualStyleBackColor = True
        '
        'txtL31_Name
        '
        txtL31_Name.BackColor = Color.White
        txtL31_Name.BorderStyle = BorderStyle.None
        txtL31_Name.Cursor = Cursors.IBeam
        txtL31_Name.Font = New Font("Courier New", 9F)
        txtL31_Name.ForeColor = SystemColors.WindowText
        txtL31_Name.Location = New Point(20, 6)
        txtL31_Name.Margin = New Padding(4, 3, 4, 3)
        txtL31_Name.MaxLength = 47
        txtL31_Name.Name = "txtL31_Name"
        txtL31_Name.ReadOnly = True
        txtL31_Name.RightToLeft = RightToLeft.No
        txtL31_Name.Size = New Size(191, 14)
        txtL31_Name.TabIndex = 58
        '
        'Panel338
        '
        Panel338.BackColor = Color.Transparent
        Panel338.BorderStyle = BorderStyle.FixedSingle
        Panel338.Controls.Add(chkIs31Feb)
        Panel338.Location = New Point(470, 328)
        Panel338.Margin = New Padding(4, 3, 4, 3)
        Panel338.Name = "Panel338"
        Panel338.Size = New Size(38, 30)
        Panel338.TabIndex = 235
        Panel338.TabStop = True
        '
        'chkIs31Feb
        '
        chkIs31Feb.AutoSize = True
        chkIs31Feb.Enabled = False
        chkIs31Feb.Location = New Point(12, 6)
        chkIs31Feb.Margin = New Padding(4, 3, 4, 3)
        chkIs31Feb.Name = "chkIs31Feb"
        chkIs31Feb.Size = New Size(15, 14)
        chkIs31Feb.TabIndex = 483
        chkIs31Feb.TabStop = False
        chkIs31Feb.UseVisualStyleBackColor = True
        '
        'txtL31_TIN
        '
        txtL31_TIN.AcceptsReturn = True
        txtL31_TIN.BackColor = Color.White
        txtL31_TIN.BorderStyle = BorderStyle.None
        txtL31_TIN.Cursor = Cursors.IBeam
        txtL31_TIN.Font = New Font("Courier New", 9F)
        txtL31_TIN.ForeColor = SystemColors.WindowText
        txtL31_TIN.Location = New Point(1, 6)
        txtL31_TIN.Margin = New Padding(4, 3, 4, 3)
        txtL31_TIN.MaxLength = 11
        txtL31_TIN.Name = "txtL31_TIN"
        txtL31_TIN.ReadOnly = True
        txtL31_TIN.RightToLeft = RightToLeft.No
        txtL31_TIN.Size = New Size(78, 14)
        txtL31_TIN.TabIndex = 59
        txtL31_TIN.TextAlign = HorizontalAlignment.Center
        '
        'Panel339
        '
        Panel339.BackColor = Color.Transparent
        Panel339.BorderStyle = BorderStyle.FixedSingle
        Panel339.Controls.Add(chkIs31June)
        Panel339.Location = New Point(617, 328)
        Panel339.Margin = New Padding(4, 3, 4, 3)
        Panel339.Name = "Panel339"
        Panel339.Size = New Size(38, 30)
        Panel339.TabIndex = 239
        Panel339.TabStop = True
        '
        'chkIs31June
        '
        chkIs31June.AutoSize = True
        chkIs31June.Enabled = False
        chkIs31June.Location = New Point(12, 6)
        chkIs31June.Margin = New Padding(4, 3, 4, 3)
        chkIs31June.Name = "chkIs31June"
        chkIs31June.Size = New Size(15, 14)
        chkIs31June.TabIndex = 483
        chkIs31June.TabStop = False
        chkIs31June.UseVisualStyleBackColor = True
        '
        'DtpL31_Dob
        '
        DtpL31_Dob.AcceptsReturn = True
        DtpL31_Dob.BackColor = Color.White
        DtpL31_Dob.BorderStyle = BorderStyle.None
        DtpL31_Dob.Cursor = Cursors.IBeam
        DtpL31_Dob.Font = New Font("Courier New", 9F)
        DtpL31_Dob.ForeColor = SystemColors.WindowText
        DtpL31_Dob.Location = New Point(2, 6)
        DtpL31_Dob.Margin = New Padding(4, 3, 4, 3)
        DtpL31_Dob.MaxLength = 10
        DtpL31_Dob.Name = "DtpL31_Dob"
        DtpL31_Dob.ReadOnly = True
        DtpL31_Dob.RightToLeft = RightToLeft.No
        DtpL31_Dob.Size = New Size(76, 14)
        DtpL31_Dob.TabIndex = 60
        DtpL31_Dob.TextAlign = HorizontalAlignment.Center
        '
        'Panel340
        '
        Panel340.BackColor = Color.Transparent
        Panel340.BorderStyle = BorderStyle.FixedSingle
        Panel340.Controls.Add(chkIs31Jan)
        Panel340.Location = New Point(433, 328)
        Panel340.Margin = New Padding(4, 3, 4, 3)
        Panel340.Name = "Panel340"
        Panel340.Size = New Size(38, 30)
        Panel340.TabIndex = 234
        Panel340.TabStop = True
        '
        'chkIs31Jan
        '
        chkIs31Jan.AutoSize = True
        chkIs31Jan.Enabled = False
        chkIs31Jan.Location = New Point(12, 6)
        chkIs31Jan.Margin = New Padding(4, 3, 4, 3)
        chkIs31Jan.Name = "chkIs31Jan"
        chkIs31Jan.Size = New Size(15, 14)
        chkIs31Jan.TabIndex = 483
        chkIs31Jan.TabStop = False
        chkIs31Jan.UseVisualStyleBackColor = True
        '
        'chkIs31AllMonths
        '
        chkIs31AllMonths.AutoSize = True
        chkIs31AllMonths.Enabled = False
        chkIs31AllMonths.Location = New Point(19, 6)
        chkIs31AllMonths.Margin = New Padding(4, 3, 4, 3)
        chkIs31AllMonths.Name = "chkIs31AllMonths"
        chkIs31AllMonths.Size = New Size(15, 14)
        chkIs31AllMonths.TabIndex = 482
        chkIs31AllMonths.TabStop = False
        chkIs31AllMonths.UseVisualStyleBackColor = True
        '
        'Panel341
        '
        Panel341.BackColor = Color.Transparent
        Panel341.BorderStyle = BorderStyle.FixedSingle
        Panel341.Controls.Add(chkIs31AllMonths)
        Panel341.Location = New Point(382, 328)
        Panel341.Margin = New Padding(4, 3, 4, 3)
        Panel341.Name = "Panel341"
        Panel341.Size = New Size(53, 30)
        Panel341.TabIndex = 233
        Panel341.TabStop = True
        '
        'Panel342
        '
        Panel342.BackColor = Color.Transparent
        Panel342.BorderStyle = BorderStyle.FixedSingle
        Panel342.Controls.Add(DtpL31_Dob)
        Panel342.Location = New Point(301, 328)
        Panel342.Margin = New Padding(4, 3, 4, 3)
        Panel342.Name = "Panel342"
        Panel342.Size = New Size(82, 30)
        Panel342.TabIndex = 232
        Panel342.TabStop = True
        '
        'Panel343
        '
        Panel343.BackColor = Color.Transparent
        Panel343.BorderStyle = BorderStyle.FixedSingle
        Panel343.Controls.Add(txtL31_TIN)
        Panel343.Location = New Point(220, 328)
        Panel343.Margin = New Padding(4, 3, 4, 3)
        Panel343.Name = "Panel343"
        Panel343.Size = New Size(82, 30)
        Panel343.TabIndex = 231
        Panel343.TabStop = True
        '
        'Panel344
        '
        Panel344.BackColor = Color.Transparent
        Panel344.BorderStyle = BorderStyle.FixedSingle
        Panel344.Controls.Add(txtL31_Name)
        Panel344.Controls.Add(Label97)
        Panel344.Location = New Point(6, 328)
        Panel344.Margin = New Padding(4, 3, 4, 3)
        Panel344.Name = "Panel344"
        Panel344.Size = New Size(216, 30)
        Panel344.TabIndex = 230
        Panel344.TabStop = True
        '
        'Label97
        '
        Label97.AutoSize = True
        Label97.BackColor = Color.Transparent
        Label97.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label97.ForeColor = SystemColors.WindowText
        Label97.Location = New Point(0, 5)
        Label97.Margin = New Padding(4, 0, 4, 0)
        Label97.Name = "Label97"
        Label97.RightToLeft = RightToLeft.No
        Label97.Size = New Size(19, 14)
        Label97.TabIndex = 476
        Label97.Text = "37"
        '
        'Panel345
        '
        Panel345.BackColor = Color.Transparent
        Panel345.BorderStyle = BorderStyle.FixedSingle
        Panel345.Controls.Add(chkIs30Nov)
        Panel345.Location = New Point(799, 299)
        Panel345.Margin = New Padding(4, 3, 4, 3)
        Panel345.Name = "Panel345"
        Panel345.Size = New Size(38, 30)
        Panel345.TabIndex = 228
        Panel345.TabStop = True
        '
        'chkIs30Nov
        '
        chkIs30Nov.AutoSize = True
        chkIs30Nov.Enabled = False
        chkIs30Nov.Location = New Point(12, 6)
        chkIs30Nov.Margin = New Padding(4, 3, 4, 3)
        chkIs30Nov.Name = "chkIs30Nov"
        chkIs30Nov.Size = New Size(15, 14)
        chkIs30Nov.TabIndex = 483
        chkIs30Nov.TabStop = False
        chkIs30Nov.UseVisualStyleBackColor = True
        '
        'txtL32_TIN
        '
        txtL32_TIN.AcceptsReturn = True
        txtL32_TIN.BackColor = Color.White
        txtL32_TIN.BorderStyle = BorderStyle.None
        txtL32_TIN.Cursor = Cursors.IBeam
        txtL32_TIN.Font = New Font("Courier New", 9F)
        txtL32_TIN.ForeColor = SystemColors.WindowText
        txtL32_TIN.Location = New Point(1, 6)
        txtL32_TIN.Margin = New Padding(4, 3, 4, 3)
        txtL32_TIN.MaxLength = 11
        txtL32_TIN.Name = "txtL32_TIN"
        txtL32_TIN.ReadOnly = True
        txtL32_TIN.RightToLeft = RightToLeft.No
        txtL32_TIN.Size = New Size(78, 14)
        txtL32_TIN.TabIndex = 62
        txtL32_TIN.TextAlign = HorizontalAlignment.Center
        '
        'Panel317
        '
        Panel317.BackColor = Color.Transparent
        Panel317.BorderStyle = BorderStyle.FixedSingle
        Panel317.Controls.Add(chkIs32Dec)
        Panel317.Location = New Point(835, 357)
        Panel317.Margin = New Padding(4, 3, 4, 3)
        Panel317.Name = "Panel317"
        Panel317.Size = New Size(38, 30)
        Panel317.TabIndex = 261
        Panel317.TabStop = True
        '
        'chkIs32Dec
        '
        chkIs32Dec.AutoSize = True
        chkIs32Dec.Enabled = False
        chkIs32Dec.Location = New Point(12, 6)
        chkIs32Dec.Margin = New Padding(4, 3, 4, 3)
        chkIs32Dec.Name = "chkIs32Dec"
        chkIs32Dec.Size = New Size(15, 14)
        chkIs32Dec.TabIndex = 483
        chkIs32Dec.TabStop = False
        chkIs32Dec.UseVisualStyleBackColor = True
        '
        'Panel318
        '
        Panel318.BackColor = Color.Transparent
        Panel318.BorderStyle = BorderStyle.FixedSingle
        Panel318.Controls.Add(chkIs32July)
        Panel318.Location = New Point(653, 357)
        Panel318.Margin = New Padding(4, 3, 4, 3)
        Panel318.Name = "Panel318"
        Panel318.Size = New Size(38, 30)
        Panel318.TabIndex = 256
        Panel318.TabStop = True
        '
        'chkIs32July
        '
        chkIs32July.AutoSize = True
        chkIs32July.Enabled = False
        chkIs32July.Location = New Point(12, 6)
        chkIs32July.Margin = New Padding(4, 3, 4, 3)
        chkIs32July.Name = "chkIs32July"
        chkIs32July.Size = New Size(15, 14)
        chkIs32July.TabIndex = 483
        chkIs32July.TabStop = False
        chkIs32July.UseVisualStyleBackColor = True
        '
        'chkIs32Aug
        '
        chkIs32Aug.AutoSize = True
        chkIs32Aug.Enabled = False
        chkIs32Aug.Location = New Point(12, 6)
        chkIs32Aug.Margin = New Padding(4, 3, 4, 3)
        chkIs32Aug.Name = "chkIs32Aug"
        chkIs32Aug.Size = New Size(15, 14)
        chkIs32Aug.TabIndex = 483
        chkIs32Aug.TabStop = False
        chkIs32Aug.UseVisualStyleBackColor = True
        '
        'Panel316
        '
        Panel316.BackColor = Color.Transparent
        Panel316.BorderStyle = BorderStyle.FixedSingle
        Panel316.Controls.Add(chkIs32Aug)
        Panel316.Location = New Point(690, 357)
        Panel316.Margin = New Padding(4, 3, 4, 3)
        Panel316.Name = "Panel316"
        Panel316.Size = New Size(38, 30)
        Panel316.TabIndex = 257
        Panel316.TabStop = True
        '
        'Panel320
        '
        Panel320.BackColor = Color.Transparent
        Panel320.BorderStyle = BorderStyle.FixedSingle
        Panel320.Controls.Add(chkIs32April)
        Panel320.Location = New Point(544, 357)
        Panel320.Margin = New Padding(4, 3, 4, 3)
        Panel320.Name = "Panel320"
        Panel320.Size = New Size(38, 30)
        Panel320.TabIndex = 253
        Panel320.TabStop = True
        '
        'chkIs32April
        '
        chkIs32April.AutoSize = True
        chkIs32April.Enabled = False
        chkIs32April.Location = New Point(12, 6)
        chkIs32April.Margin = New Padding(4, 3, 4, 3)
        chkIs32April.Name = "chkIs32April"
        chkIs32April.Size = New Size(15, 14)
        chkIs32April.TabIndex = 483
        chkIs32April.TabStop = False
        chkIs32April.UseVisualStyleBackColor = True
        '
        'chkIs32Sep
        '
        chkIs32Sep.AutoSize = True
        chkIs32Sep.Enabled = False
        chkIs32Sep.Location = New Point(12, 6)
        chkIs32Sep.Margin = New Padding(4, 3, 4, 3)
        chkIs32Sep.Name = "chkIs32Sep"
        chkIs32Sep.Size = New Size(15, 14)
        chkIs32Sep.TabIndex = 483
        chkIs32Sep.TabStop = False
        chkIs32Sep.UseVisualStyleBackColor = True
        '
        'Panel315
        '
        Panel315.BackColor = Color.Transparent
        Panel315.BorderStyle = BorderStyle.FixedSingle
        Panel315.Controls.Add(chkIs32Sep)
        Panel315.Location = New Point(726, 357)
        Panel315.Margin = New Padding(4, 3, 4, 3)
        Panel315.Name = "Panel315"
        Panel315.Size = New Size(38, 30)
        Panel315.TabIndex = 258
        Panel315.TabStop = True
        '
        'Panel321
        '
        Panel321.BackColor = Color.Transparent
        Panel321.BorderStyle = BorderStyle.FixedSingle
        Panel321.Controls.Add(chkIs32Mar)
        Panel321.Location = New Point(507, 357)
        Panel321.Margin = New Padding(4, 3, 4, 3)
        Panel321.Name = "Panel321"
        Panel321.Size = New Size(38, 30)
        Panel321.TabIndex = 252
        Panel321.TabStop = True
        '
        'chkIs32Mar
        '
        chkIs32Mar.AutoSize = True
        chkIs32Mar.Enabled = False
        chkIs32Mar.Location = New Point(12, 6)
        chkIs32Mar.Margin = New Padding(4, 3, 4, 3)
        chkIs32Mar.Name = "chkIs32Mar"
        chkIs32Mar.Size = New Size(15, 14)
        chkIs32Mar.TabIndex = 483
        chkIs32Mar.TabStop = False
        chkIs32Mar.UseVisualStyleBackColor = True
        '
        'Panel322
        '
        Panel322.BackColor = Color.Transparent
        Panel322.BorderStyle = BorderStyle.FixedSingle
        Panel322.Controls.Add(chkIs32Feb)
        Panel322.Location = New Point(470, 357)
        Panel322.Margin = New Padding(4, 3, 4, 3)
        Panel322.Name = "Panel322"
        Panel322.Size = New Size(38, 30)
        Panel322.TabIndex = 251
        Panel322.TabStop = True
        '
        'chkIs32Feb
        '
        chkIs32Feb.AutoSize = True
        chkIs32Feb.Enabled = False
        chkIs32Feb.Location = New Point(12, 6)
        chkIs32Feb.Margin = New Padding(4, 3, 4, 3)
        chkIs32Feb.Name = "chkIs32Feb"
        chkIs32Feb.Size = New Size(15, 14)
        chkIs32Feb.TabIndex = 483
        chkIs32Feb.TabStop = False
        chkIs32Feb.UseVisualStyleBackColor = True
        '
        'chkIs32Oct
        '
        chkIs32Oct.AutoSize = True
        chkIs32Oct.Enabled = False
        chkIs32Oct.Location = New Point(12, 6)
        chkIs32Oct.Margin = New Padding(4, 3, 4, 3)
        chkIs32Oct.Name = "chkIs32Oct"
        chkIs32Oct.Size = New Size(15, 14)
        chkIs32Oct.TabIndex = 483
        chkIs32Oct.TabStop = False
        chkIs32Oct.UseVisualStyleBackColor = True
        '
        'Panel314
        '
        Panel314.BackColor = Color.Transparent
        Panel314.BorderStyle = BorderStyle.FixedSingle
        Panel314.Controls.Add(chkIs32Oct)
        Panel314.Location = New Point(763, 357)
        Panel314.Margin = New Padding(4, 3, 4, 3)
        Panel314.Name = "Panel314"
        Panel314.Size = New Size(38, 30)
        Panel314.TabIndex = 259
        Panel314.TabStop = True
        '
        'Panel323
        '
        Panel323.BackColor = Color.Transparent
        Panel323.BorderStyle = BorderStyle.FixedSingle
        Panel323.Controls.Add(chkIs32June)
        Panel323.Location = New Point(617, 357)
        Panel323.Margin = New Padding(4, 3, 4, 3)
        Panel323.Name = "Panel323"
        Panel323.Size = New Size(38, 30)
        Panel323.TabIndex = 255
        Panel323.TabStop = True
        '
        'chkIs32June
        '
        chkIs32June.AutoSize = True
        chkIs32June.Enabled = False
        chkIs32June.Location = New Point(12, 6)
        chkIs32June.Margin = New Padding(4, 3, 4, 3)
        chkIs32June.Name = "chkIs32June"
        chkIs32June.Size = New Size(15, 14)
        chkIs32June.TabIndex = 483
        chkIs32June.TabStop = False
        chkIs32June.UseVisualStyleBackColor = True
        '
        'Panel324
        '
        Panel324.BackColor = Color.Transparent
        Panel324.BorderStyle = BorderStyle.FixedSingle
        Panel324.Controls.Add(chkIs32Jan)
        Panel324.Location = New Point(433, 357)
        Panel324.Margin = New Padding(4, 3, 4, 3)
        Panel324.Name = "Panel324"
        Panel324.Size = New Size(38, 30)
        Panel324.TabIndex = 250
        Panel324.TabStop = True
        '
        'chkIs32Jan
        '
        chkIs32Jan.AutoSize = True
        chkIs32Jan.Enabled = False
        chkIs32Jan.Location = New Point(12, 6)
        chkIs32Jan.Margin = New Padding(4, 3, 4, 3)
        chkIs32Jan.Name = "chkIs32Jan"
        chkIs32Jan.Size = New Size(15, 14)
        chkIs32Jan.TabIndex = 483
        chkIs32Jan.TabStop = False
        chkIs32Jan.UseVisualStyleBackColor = True
        '
        'chkIs32Nov
        '
        chkIs32Nov.AutoSize = True
        chkIs32Nov.Enabled = False
        chkIs32Nov.Location = New Point(12, 6)
        chkIs32Nov.Margin = New Padding(4, 3, 4, 3)
        chkIs32Nov.Name = "chkIs32Nov"
        chkIs32Nov.Size = New Size(15, 14)
        chkIs32Nov.TabIndex = 483
        chkIs32Nov.TabStop = False
        chkIs32Nov.UseVisualStyleBackColor = True
        '
        'Panel313
        '
        Panel313.BackColor = Color.Transparent
        Panel313.BorderStyle = BorderStyle.FixedSingle
        Panel313.Controls.Add(chkIs32Nov)
        Panel313.Location = New Point(799, 357)
        Panel313.Margin = New Padding(4, 3, 4, 3)
        Panel313.Name = "Panel313"
        Panel313.Size = New Size(38, 30)
        Panel313.TabIndex = 260
        Panel313.TabStop = True
        '
        'Panel325
        '
        Panel325.BackColor = Color.Transparent
        Panel325.BorderStyle = BorderStyle.FixedSingle
        Panel325.Controls.Add(chkIs32AllMonths)
        Panel325.Location = New Point(382, 357)
        Panel325.Margin = New Padding(4, 3, 4, 3)
        Panel325.Name = "Panel325"
        Panel325.Size = New Size(53, 29)
        Panel325.TabIndex = 249
        Panel325.TabStop = True
        '
        'chkIs32AllMonths
        '
        chkIs32AllMonths.AutoSize = True
        chkIs32AllMonths.Enabled = False
        chkIs32AllMonths.Location = New Point(19, 6)
        chkIs32AllMonths.Margin = New Padding(4, 3, 4, 3)
        chkIs32AllMonths.Name = "chkIs32AllMonths"
        chkIs32AllMonths.Size = New Size(15, 14)
        chkIs32AllMonths.TabIndex = 482
        chkIs32AllMonths.TabStop = False
        chkIs32AllMonths.UseVisualStyleBackColor = True
        '
        'Panel326
        '
        Panel326.BackColor = Color.Transparent
        Panel326.BorderStyle = BorderStyle.FixedSingle
        Panel326.Controls.Add(DtpL32_Dob)
        Panel326.Location = New Point(301, 357)
        Panel326.Margin = New Padding(4, 3, 4, 3)
        Panel326.Name = "Panel326"
        Panel326.Size = New Size(82, 30)
        Panel326.TabIndex = 248
        Panel326.TabStop = True
        '
        'DtpL32_Dob
        '
        DtpL32_Dob.AcceptsReturn = True
        DtpL32_Dob.BackColor = Color.White
        DtpL32_Dob.BorderStyle = BorderStyle.None
        DtpL32_Dob.Cursor = Cursors.IBeam
        DtpL32_Dob.Font = New Font("Courier New", 9F)
        DtpL32_Dob.ForeColor = SystemColors.WindowText
        DtpL32_Dob.Location = New Point(2, 6)
        DtpL32_Dob.Margin = New Padding(4, 3, 4, 3)
        DtpL32_Dob.MaxLength = 10
        DtpL32_Dob.Name = "DtpL32_Dob"
        DtpL32_Dob.ReadOnly = True
        DtpL32_Dob.RightToLeft = RightToLeft.No
        DtpL32_Dob.Size = New Size(76, 14)
        DtpL32_Dob.TabIndex = 63
        DtpL32_Dob.TextAlign = HorizontalAlignment.Center
        '
        'Panel319
        '
        Panel319.BackColor = Color.Transparent
        Panel319.BorderStyle = BorderStyle.FixedSingle
        Panel319.Controls.Add(chkIs32May)
        Panel319.Location = New Point(581, 357)
        Panel319.Margin = New Padding(4, 3, 4, 3)
        Panel319.Name = "Panel319"
        Panel319.Size = New Size(38, 30)
        Panel319.TabIndex = 254
        Panel319.TabStop = True
        '
        'chkIs32May
        '
        chkIs32May.AutoSize = True
        chkIs32May.Enabled = False
        chkIs32May.Location = New Point(12, 6)
        chkIs32May.Margin = New Padding(4, 3, 4, 3)
        chkIs32May.Name = "chkIs32May"
        chkIs32May.Size = New Size(15, 14)
        chkIs32May.TabIndex = 483
        chkIs32May.TabStop = False
        chkIs32May.UseVisualStyleBackColor = True
        '
        'Panel327
        '
        Panel327.BackColor = Color.Transparent
        Panel327.BorderStyle = BorderStyle.FixedSingle
        Panel327.Controls.Add(txtL32_TIN)
        Panel327.Location = New Point(220, 357)
        Panel327.Margin = New Padding(4, 3, 4, 3)
        Panel327.Name = "Panel327"
        Panel327.Size = New Size(82, 30)
        Panel327.TabIndex = 247
        Panel327.TabStop = True
        '
        'Panel72
        '
        Panel72.BackColor = Color.Transparent
        Panel72.BorderStyle = BorderStyle.FixedSingle
        Panel72.Controls.Add(chkIs27Dec)
        Panel72.Location = New Point(835, 212)
        Panel72.Margin = New Padding(4, 3, 4, 3)
        Panel72.Name = "Panel72"
        Panel72.Size = New Size(38, 30)
        Panel72.TabIndex = 181
        Panel72.TabStop = True
        '
        'Panel71
        '
        Panel71.BackColor = Color.Transparent
        Panel71.BorderStyle = BorderStyle.FixedSingle
        Panel71.Controls.Add(chkIs27Aug)
        Panel71.Location = New Point(690, 212)
        Panel71.Margin = New Padding(4, 3, 4, 3)
        Panel71.Name = "Panel71"
        Panel71.Size = New Size(38, 30)
        Panel71.TabIndex = 177
        Panel71.TabStop = True
        '
        'Panel73
        '
        Panel73.BackColor = Color.Transparent
        Panel73.BorderStyle = BorderStyle.FixedSingle
        Panel73.Controls.Add(chkIs27July)
        Panel73.Location = New Point(653, 212)
        Panel73.Margin = New Padding(4, 3, 4, 3)
        Panel73.Name = "Panel73"
        Panel73.Size = New Size(38, 30)
        Panel73.TabIndex = 176
        Panel73.TabStop = True
        '
        'Panel70
        '
        Panel70.BackColor = Color.Transparent
        Panel70.BorderStyle = BorderStyle.FixedSingle
        Panel70.Controls.Add(chkIs27Sep)
        Panel70.Location = New Point(726, 212)
        Panel70.Margin = New Padding(4, 3, 4, 3)
        Panel70.Name = "Panel70"
        Panel70.Size = New Size(38, 30)
        Panel70.TabIndex = 178
        Panel70.TabStop = True
        '
        'Panel74
        '
        Panel74.BackColor = Color.Transparent
        Panel74.BorderStyle = BorderStyle.FixedSingle
        Panel74.Controls.Add(chkIs27May)
        Panel74.Location = New Point(581, 212)
        Panel74.Margin = New Padding(4, 3, 4, 3)
        Panel74.Name = "Panel74"
        Panel74.Size = New Size(38, 30)
        Panel74.TabIndex = 174
        Panel74.TabStop = True
        '
        'Panel363
        '
        Panel363.BackColor = Color.Transparent
        Panel363.BorderStyle = BorderStyle.FixedSingle
        Panel363.Controls.Add(chkIs29Sep)
        Panel363.Location = New Point(726, 270)
        Panel363.Margin = New Padding(4, 3, 4, 3)
        Panel363.Name = "Panel363"
        Panel363.Size = New Size(38, 30)
        Panel363.TabIndex = 210
        Panel363.TabStop = True
        '
        'chkIs29Sep
        '
        chkIs29Sep.AutoSize = True
        chkIs29Sep.Enabled = False
        chkIs29Sep.Location = New Point(12, 6)
        chkIs29Sep.Margin = New Padding(4, 3, 4, 3)
        chkIs29Sep.Name = "chkIs29Sep"
        chkIs29Sep.Size = New Size(15, 14)
        chkIs29Sep.TabIndex = 483
        chkIs29Sep.TabStop = False
        chkIs29Sep.UseVisualStyleBackColor = True
        '
        'Panel364
        '
        Panel364.BackColor = Color.Transparent
        Panel364.BorderStyle = BorderStyle.FixedSingle
        Panel364.Controls.Add(chkIs29Aug)
        Panel364.Location = New Point(690, 270)
        Panel364.Margin = New Padding(4, 3, 4, 3)
        Panel364.Name = "Panel364"
        Panel364.Size = New Size(38, 30)
        Panel364.TabIndex = 209
        Panel364.TabStop = True
        '
        'chkIs29Aug
        '
        chkIs29Aug.AutoSize = True
        chkIs29Aug.Enabled = False
        chkIs29Aug.Location = New Point(12, 6)
        chkIs29Aug.Margin = New Padding(4, 3, 4, 3)
        chkIs29Aug.Name = "chkIs29Aug"
        chkIs29Aug.Size = New Size(15, 14)
        chkIs29Aug.TabIndex = 483
        chkIs29Aug.TabStop = False
        chkIs29Aug.UseVisualStyleBackColor = True
        '
        'chkIs29Oct
        '
        chkIs29Oct.AutoSize = True
        chkIs29Oct.Enabled = False
        chkIs29Oct.Location = New Point(12, 6)
        chkIs29Oct.Margin = New Padding(4, 3, 4, 3)
        chkIs29Oct.Name = "chkIs29Oct"
        chkIs29Oct.Size = New Size(15, 14)
        chkIs29Oct.TabIndex = 483
        chkIs29Oct.TabStop = False
        chkIs29Oct.UseVisualStyleBackColor = True
        '
        'Panel361
        '
        Panel361.BackColor = Color.Transparent
        Panel361.BorderStyle = BorderStyle.FixedSingle
        Panel361.Controls.Add(chkIs29Nov)
        Panel361.Location = New Point(799, 270)
        Panel361.Margin = New Padding(4, 3, 4, 3)
        Panel361.Name = "Panel361"
        Panel361.Size = New Size(38, 30)
        Panel361.TabIndex = 212
        Panel361.TabStop = True
        '
        'chkIs29Nov
        '
        chkIs29Nov.AutoSize = True
        chkIs29Nov.Enabled = False
        chkIs29Nov.Location = New Point(12, 6)
        chkIs29Nov.Margin = New Padding(4, 3, 4, 3)
        chkIs29Nov.Name = "chkIs29Nov"
        chkIs29Nov.Size = New Size(15, 14)
        chkIs29Nov.TabIndex = 483
        chkIs29Nov.TabStop = False
        chkIs29Nov.UseVisualStyleBackColor = True
        '
        'Panel362
        '
        Panel362.BackColor = Color.Transparent
        Panel362.BorderStyle = BorderStyle.FixedSingle
        Panel362.Controls.Add(chkIs29Oct)
        Panel362.Location = New Point(763, 270)
        Panel362.Margin = New Padding(4, 3, 4, 3)
        Panel362.Name = "Panel362"
        Panel362.Size = New Size(38, 30)
        Panel362.TabIndex = 211
        Panel362.TabStop = True
        '
        'Panel365
        '
        Panel365.BackColor = Color.Transparent
        Panel365.BorderStyle = BorderStyle.FixedSingle
        Panel365.Controls.Add(chkIs29Dec)
        Panel365.Location = New Point(835, 270)
        Panel365.Margin = New Padding(4, 3, 4, 3)
        Panel365.Name = "Panel365"
        Panel365.Size = New Size(38, 30)
        Panel365.TabIndex = 213
        Panel365.TabStop = True
        '
        'chkIs29Dec
        '
        chkIs29Dec.AutoSize = True
        chkIs29Dec.Enabled = False
        chkIs29Dec.Location = New Point(12, 6)
        chkIs29Dec.Margin = New Padding(4, 3, 4, 3)
        chkIs29Dec.Name = "chkIs29Dec"
        chkIs29Dec.Size = New Size(15, 14)
        chkIs29Dec.TabIndex = 483
        chkIs29Dec.TabStop = False
        chkIs29Dec.UseVisualStyleBackColor = True
        '
        'Panel366
        '
        Panel366.BackColor = Color.Transparent
        Panel366.BorderStyle = BorderStyle.FixedSingle
        Panel366.Controls.Add(chkIs29July)
        Panel366.Location = New Point(653, 270)
        Panel366.Margin = New Padding(4, 3, 4, 3)
        Panel366.Name = "Panel366"
        Panel366.Size = New Size(38, 30)
        Panel366.TabIndex = 208
        Panel366.TabStop = True
        '
        'chkIs29July
        '
        chkIs29July.AutoSize = True
        chkIs29July.Enabled = False
        chkIs29July.Location = New Point(12, 6)
        chkIs29July.Margin = New Padding(4, 3, 4, 3)
        chkIs29July.Name = "chkIs29July"
        chkIs29July.Size = New Size(15, 14)
        chkIs29July.TabIndex = 483
        chkIs29July.TabStop = False
        chkIs29July.UseVisualStyleBackColor = True
        '
        'Panel367
        '
        Panel367.BackColor = Color.Transparent
        Panel367.BorderStyle = BorderStyle.FixedSingle
        Panel367.Controls.Add(chkIs29May)
        Panel367.Location = New Point(581, 270)
        Panel367.Margin = New Padding(4, 3, 4, 3)
        Panel367.Name = "Panel367"
        Panel367.Size = New Size(38, 30)
        Panel367.TabIndex = 206
        Panel367.TabStop = True
        '
        'chkIs29May
        '
        chkIs29May.AutoSize = True
        chkIs29May.Enabled = False
        chkIs29May.Location = New Point(12, 6)
        chkIs29May.Margin = New Padding(4, 3, 4, 3)
        chkIs29May.Name = "chkIs29May"
        chkIs29May.Size = New Size(15, 14)
        chkIs29May.TabIndex = 483
        chkIs29May.TabStop = False
        chkIs29May.UseVisualStyleBackColor = True
        '
        'Panel368
        '
        Panel368.BackColor = Color.Transparent
        Panel368.BorderStyle = BorderStyle.FixedSingle
        Panel368.Controls.Add(chkIs29April)
        Panel368.Location = New Point(544, 270)
        Panel368.Margin = New Padding(4, 3, 4, 3)
        Panel368.Name = "Panel368"
        Panel368.Size = New Size(38, 30)
        Panel368.TabIndex = 205
        Panel368.TabStop = True
        '
        'chkIs29April
        '
        chkIs29April.AutoSize = True
        chkIs29April.Enabled = False
        chkIs29April.Location = New Point(12, 6)
        chkIs29April.Margin = New Padding(4, 3, 4, 3)
        chkIs29April.Name = "chkIs29April"
        chkIs29April.Size = New Size(15, 14)
        chkIs29April.TabIndex = 483
        chkIs29April.TabStop = False
        chkIs29April.UseVisualStyleBackColor = True
        '
        'Panel369
        '
        Panel369.BackColor = Color.Transparent
        Panel369.BorderStyle = BorderStyle.FixedSingle
        Panel369.Controls.Add(chkIs29Mar)
        Panel369.Location = New Point(507, 270)
        Panel369.Margin = New Padding(4, 3, 4, 3)
        Panel369.Name = "Panel369"
        Panel369.Size = New Size(38, 30)
        Panel369.TabIndex = 204
        Panel369.TabStop = True
        '
        'chkIs29Mar
        '
        chkIs29Mar.AutoSize = True
        chkIs29Mar.Enabled = False
        chkIs29Mar.Location = New Point(12, 6)
        chkIs29Mar.Margin = New Padding(4, 3, 4, 3)
        chkIs29Mar.Name = "chkIs29Mar"
        chkIs29Mar.Size = New Size(15, 14)
        chkIs29Mar.TabIndex = 483
        chkIs29Mar.TabStop = False
        chkIs29Mar.UseVisualStyleBackColor = True
        '
        'Panel371
        '
        Panel371.BackColor = Color.Transparent
        Panel371.BorderStyle = BorderStyle.FixedSingle
        Panel371.Controls.Add(chkIs29June)
        Panel371.Location = New Point(617, 270)
        Panel371.Margin = New Padding(4, 3, 4, 3)
        Panel371.Name = "Panel371"
        Panel371.Size = New Size(38, 30)
        Panel371.TabIndex = 207
        Panel371.TabStop = True
        '
        'Panel372
        '
        Panel372.BackColor = Color.Transparent
        Panel372.BorderStyle = BorderStyle.FixedSingle
        Panel372.Controls.Add(chkIs29Jan)
        Panel372.Location = New Point(433, 270)
        Panel372.Margin = New Padding(4, 3, 4, 3)
        Panel372.Name = "Panel372"
        Panel372.Size = New Size(38, 30)
        Panel372.TabIndex = 202
        Panel372.TabStop = True
        '
        'Panel373
        '
        Panel373.BackColor = Color.Transparent
        Panel373.BorderStyle = BorderStyle.FixedSingle
        Panel373.Controls.Add(chkIs29AllMonths)
        Panel373.Location = New Point(382, 270)
        Panel373.Margin = New Padding(4, 3, 4, 3)
        Panel373.Name = "Panel373"
        Panel373.Size = New Size(53, 30)
        Panel373.TabIndex = 201
        Panel373.TabStop = True
        '
        'Panel374
        '
        Panel374.BackColor = Color.Transparent
        Panel374.BorderStyle = BorderStyle.FixedSingle
        Panel374.Controls.Add(DtpL29_Dob)
        Panel374.Location = New Point(301, 270)
        Panel374.Margin = New Padding(4, 3, 4, 3)
        Panel374.Name = "Panel374"
        Panel374.Size = New Size(82, 30)
        Panel374.TabIndex = 200
        Panel374.TabStop = True
        '
        'Panel375
        '
        Panel375.BackColor = Color.Transparent
        Panel375.BorderStyle = BorderStyle.FixedSingle
        Panel375.Controls.Add(txtL29_TIN)
        Panel375.Location = New Point(220, 270)
        Panel375.Margin = New Padding(4, 3, 4, 3)
        Panel375.Name = "Panel375"
        Panel375.Size = New Size(82, 30)
        Panel375.TabIndex = 199
        Panel375.TabStop = True
        '
        'Panel376
        '
        Panel376.BackColor = Color.Transparent
        Panel376.BorderStyle = BorderStyle.FixedSingle
        Panel376.Controls.Add(txtL29_Name)
        Panel376.Controls.Add(Label99)
        Panel376.Location = New Point(6, 270)
        Panel376.Margin = New Padding(4, 3, 4, 3)
        Panel376.Name = "Panel376"
        Panel376.Size = New Size(216, 30)
        Panel376.TabIndex = 198
        Panel376.TabStop = True
        '
        'Panel52
        '
        Panel52.BackColor = Color.Transparent
    End Sub
End Class
