Partial Class IrsForm1095Buc
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()

        'chkIs23AllMonths
        '
        Me.chkIs23AllMonths.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs23AllMonths.Name = "chkIs23AllMonths"
        Me.chkIs23AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23AllMonths.TabIndex = 482
        Me.chkIs23AllMonths.TabStop = False
        Me.chkIs23AllMonths.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label89.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label89.Location = New System.Drawing.Point(1, 5)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label89.Size = New System.Drawing.Size(77, 58)
        Me.Label89.TabIndex = 400
        Me.Label89.Text = "(c) DOB (If SSN or other TIN is not available)"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel275
        '
        Me.Panel275.BackColor = System.Drawing.Color.Transparent
        Me.Panel275.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel275.Controls.Add(Me.Label89)
        Me.Panel275.Location = New System.Drawing.Point(301, 30)
        Me.Panel275.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel275.Name = "Panel275"
        Me.Panel275.Size = New System.Drawing.Size(82, 67)
        Me.Panel275.TabIndex = 1897
        '
        'Panel278
        '
        Me.Panel278.BackColor = System.Drawing.Color.Transparent
        Me.Panel278.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel278.Controls.Add(Me.txtL23_TIN)
        Me.Panel278.Location = New System.Drawing.Point(220, 97)
        Me.Panel278.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel278.Name = "Panel278"
        Me.Panel278.Size = New System.Drawing.Size(82, 30)
        Me.Panel278.TabIndex = 103
        Me.Panel278.TabStop = True
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label88.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label88.Location = New System.Drawing.Point(1, 5)
        Me.Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label88.Size = New System.Drawing.Size(49, 58)
        Me.Label88.TabIndex = 400
        Me.Label88.Text = "(d) Covered all 12 months"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel274
        '
        Me.Panel274.BackColor = System.Drawing.Color.Transparent
        Me.Panel274.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel274.Controls.Add(Me.Label88)
        Me.Panel274.Location = New System.Drawing.Point(382, 30)
        Me.Panel274.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel274.Name = "Panel274"
        Me.Panel274.Size = New System.Drawing.Size(53, 67)
        Me.Panel274.TabIndex = 1898
        Me.Panel274.TabStop = True
        '
        'Panel279
        '
        Me.Panel279.BackColor = System.Drawing.Color.Transparent
        Me.Panel279.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel279.Controls.Add(Me.Label91)
        Me.Panel279.Location = New System.Drawing.Point(6, 30)
        Me.Panel279.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel279.Name = "Panel279"
        Me.Panel279.Size = New System.Drawing.Size(216, 67)
        Me.Panel279.TabIndex = 1893
        '
        'Panel280
        '
        Me.Panel280.BackColor = System.Drawing.Color.Transparent
        Me.Panel280.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel280.Controls.Add(Me.txtL23_Name)
        Me.Panel280.Controls.Add(Me.Label92)
        Me.Panel280.Location = New System.Drawing.Point(6, 97)
        Me.Panel280.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel280.Name = "Panel280"
        Me.Panel280.Size = New System.Drawing.Size(216, 30)
        Me.Panel280.TabIndex = 102
        Me.Panel280.TabStop = True
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label92.Location = New System.Drawing.Point(0, 5)
        Me.Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label92.Size = New System.Drawing.Size(19, 14)
        Me.Label92.TabIndex = 476
        Me.Label92.Text = "29"
        '
        'Panel276
        '
        Me.Panel276.BackColor = System.Drawing.Color.Transparent
        Me.Panel276.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel276.Controls.Add(Me.DtpL23_Dob)
        Me.Panel276.Location = New System.Drawing.Point(301, 97)
        Me.Panel276.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel276.Name = "Panel276"
        Me.Panel276.Size = New System.Drawing.Size(82, 30)
        Me.Panel276.TabIndex = 104
        Me.Panel276.TabStop = True
        '
        'Panel277
        '
        Me.Panel277.BackColor = System.Drawing.Color.Transparent
        Me.Panel277.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel277.Controls.Add(Me.Label90)
        Me.Panel277.Location = New System.Drawing.Point(220, 30)
        Me.Panel277.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel277.Name = "Panel277"
        Me.Panel277.Size = New System.Drawing.Size(82, 67)
        Me.Panel277.TabIndex = 1895
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label81.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label81.Location = New System.Drawing.Point(5, 5)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label81.Size = New System.Drawing.Size(24, 14)
        Me.Label81.TabIndex = 475
        Me.Label81.Text = "Jun"
        '
        'Panel258
        '
        Me.Panel258.BackColor = System.Drawing.Color.Transparent
        Me.Panel258.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel258.Controls.Add(Me.chkIs23June)
        Me.Panel258.Location = New System.Drawing.Point(617, 97)
        Me.Panel258.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel258.Name = "Panel258"
        Me.Panel258.Size = New System.Drawing.Size(38, 30)
        Me.Panel258.TabIndex = 111
        Me.Panel258.TabStop = True
        '
        'chkIs23June
        '
        Me.chkIs23June.AutoSize = True
        Me.chkIs23June.Enabled = False
        Me.chkIs23June.Location = New System.Drawing.Point(12, 6)
        Me.chkIs23June.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs23June.Name = "chkIs23June"
        Me.chkIs23June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs23June.TabIndex = 483
        Me.chkIs23June.TabStop = False
        Me.chkIs23June.UseVisualStyleBackColor = True
        '
        'Panel149
        '
        Me.Panel149.BackColor = System.Drawing.Color.Transparent
        Me.Panel149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel149.Controls.Add(Me.chkIs19April)
        Me.Panel149.Location = New System.Drawing.Point(537, 220)
        Me.Panel149.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel149.Name = "Panel149"
        Me.Panel149.Size = New System.Drawing.Size(39, 37)
        Me.Panel149.TabIndex = 45
        Me.Panel149.TabStop = True
        '
        'chkIs19April
        '
        Me.chkIs19April.AutoSize = True
        Me.chkIs19April.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs19April.Enabled = False
        Me.chkIs19April.Location = New System.Drawing.Point(10, 10)
        Me.chkIs19April.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs19April.Name = "chkIs19April"
        Me.chkIs19April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs19April.TabIndex = 483
        Me.chkIs19April.TabStop = False
        Me.chkIs19April.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs19April.UseVisualStyleBackColor = True
        '
        'Panel260
        '
        Me.Panel260.BackColor = System.Drawing.Color.Transparent
        Me.Panel260.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel260.Controls.Add(Me.Label76)
        Me.Panel260.Location = New System.Drawing.Point(799, 70)
        Me.Panel260.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel260.Name = "Panel260"
        Me.Panel260.Size = New System.Drawing.Size(38, 27)
        Me.Panel260.TabIndex = 1916
        Me.Panel260.TabStop = True
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label76.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label76.Location = New System.Drawing.Point(5, 5)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label76.Size = New System.Drawing.Size(26, 14)
        Me.Label76.TabIndex = 475
        Me.Label76.Text = "Nov"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label75.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label75.Location = New System.Drawing.Point(5, 5)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label75.Size = New System.Drawing.Size(26, 14)
        Me.Label75.TabIndex = 475
        Me.Label75.Text = "Dec"
        '
        'Panel147
        '
        Me.Panel147.BackColor = System.Drawing.Color.Transparent
        Me.Panel147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel147.Controls.Add(Me.chkIs19July)
        Me.Panel147.Location = New System.Drawing.Point(650, 220)
        Me.Panel147.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel147.Name = "Panel147"
        Me.Panel147.Size = New System.Drawing.Size(39, 37)
        Me.Panel147.TabIndex = 48
        Me.Panel147.TabStop = True
        '
        'chkIs19July
        '
        Me.chkIs19July.AutoSize = True
        Me.chkIs19July.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs19July.Enabled = False
        Me.chkIs19July.Location = New System.Drawing.Point(12, 10)
        Me.chkIs19July.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs19July.Name = "chkIs19July"
        Me.chkIs19July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs19July.TabIndex = 483
        Me.chkIs19July.TabStop = False
        Me.chkIs19July.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs19July.UseVisualStyleBackColor = True
        '
        'Panel148
        '
        Me.Panel148.BackColor = System.Drawing.Color.Transparent
        Me.Panel148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel148.Controls.Add(Me.chkIs19May)
        Me.Panel148.Location = New System.Drawing.Point(575, 220)
        Me.Panel148.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel148.Name = "Panel148"
        Me.Panel148.Size = New System.Drawing.Size(39, 37)
        Me.Panel148.TabIndex = 46
        Me.Panel148.TabStop = True
        '
        'chkIs19May
        '
        Me.chkIs19May.AutoSize = True
        Me.chkIs19May.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs19May.Enabled = False
        Me.chkIs19May.Location = New System.Drawing.Point(12, 10)
        Me.chkIs19May.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs19May.Name = "chkIs19May"
        Me.chkIs19May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs19May.TabIndex = 483
        Me.chkIs19May.TabStop = False
        Me.chkIs19May.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs19May.UseVisualStyleBackColor = True
        '
        'Panel150
        '
        Me.Panel150.BackColor = System.Drawing.Color.Transparent
        Me.Panel150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel150.Controls.Add(Me.chkIs19Mar)
        Me.Panel150.Location = New System.Drawing.Point(499, 220)
        Me.Panel150.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel150.Name = "Panel150"
        Me.Panel150.Size = New System.Drawing.Size(39, 37)
        Me.Panel150.TabIndex = 44
        Me.Panel150.TabStop = True
        '
        'chkIs19Mar
        '
        Me.chkIs19Mar.AutoSize = True
        Me.chkIs19Mar.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs19Mar.Enabled = False
        Me.chkIs19Mar.Location = New System.Drawing.Point(12, 10)
        Me.chkIs19Mar.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs19Mar.Name = "chkIs19Mar"
        Me.chkIs19Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs19Mar.TabIndex = 483
        Me.chkIs19Mar.TabStop = False
        Me.chkIs19Mar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs19Mar.UseVisualStyleBackColor = True
        '
        'Panel152
        '
        Me.Panel152.BackColor = System.Drawing.Color.Transparent
        Me.Panel152.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel152.Controls.Add(Me.chkIs19June)
        Me.Panel152.Location = New System.Drawing.Point(612, 220)
        Me.Panel152.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel152.Name = "Panel152"
        Me.Panel152.Size = New System.Drawing.Size(39, 37)
        Me.Panel152.TabIndex = 47
        Me.Panel152.TabStop = True
        '
        'chkIs19June
        '
        Me.chkIs19June.AutoSize = True
        Me.chkIs19June.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs19June.Enabled = False
        Me.chkIs19June.Location = New System.Drawing.Point(12, 10)
        Me.chkIs19June.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs19June.Name = "chkIs19June"
        Me.chkIs19June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs19June.TabIndex = 483
        Me.chkIs19June.TabStop = False
        Me.chkIs19June.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs19June.UseVisualStyleBackColor = True
        '
        'Panel153
        '
        Me.Panel153.BackColor = System.Drawing.Color.Transparent
        Me.Panel153.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel153.Controls.Add(Me.chkIs19Jan)
        Me.Panel153.Location = New System.Drawing.Point(424, 220)
        Me.Panel153.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel153.Name = "Panel153"
        Me.Panel153.Size = New System.Drawing.Size(39, 37)
        Me.Panel153.TabIndex = 43
        Me.Panel153.TabStop = True
        '
        'chkIs19Jan
        '
        Me.chkIs19Jan.AutoSize = True
        Me.chkIs19Jan.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs19Jan.Enabled = False
        Me.chkIs19Jan.Location = New System.Drawing.Point(12, 10)
        Me.chkIs19Jan.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs19Jan.Name = "chkIs19Jan"
        Me.chkIs19Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs19Jan.TabIndex = 483
        Me.chkIs19Jan.TabStop = False
        Me.chkIs19Jan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs19Jan.UseVisualStyleBackColor = True
        '
        'Panel155
        '
        Me.Panel155.BackColor = System.Drawing.Color.Transparent
        Me.Panel155.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel155.Controls.Add(Me.DtpL19_Dob)
        Me.Panel155.Location = New System.Drawing.Point(293, 220)
        Me.Panel155.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel155.Name = "Panel155"
        Me.Panel155.Size = New System.Drawing.Size(82, 37)
        Me.Panel155.TabIndex = 41
        Me.Panel155.TabStop = True
        '
        'DtpL19_Dob
        '
        Me.DtpL19_Dob.AcceptsReturn = True
        Me.DtpL19_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL19_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL19_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL19_Dob.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.DtpL19_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL19_Dob.Location = New System.Drawing.Point(2, 16)
        Me.DtpL19_Dob.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DtpL19_Dob.MaxLength = 10
        Me.DtpL19_Dob.Name = "DtpL19_Dob"
        Me.DtpL19_Dob.ReadOnly = True
        Me.DtpL19_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL19_Dob.Size = New System.Drawing.Size(75, 14)
        Me.DtpL19_Dob.TabIndex = 24
        Me.DtpL19_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel156
        '
        Me.Panel156.BackColor = System.Drawing.Color.Transparent
        Me.Panel156.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel156.Controls.Add(Me.txtL19_TIN)
        Me.Panel156.Location = New System.Drawing.Point(212, 220)
        Me.Panel156.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel156.Name = "Panel156"
        Me.Panel156.Size = New System.Drawing.Size(82, 37)
        Me.Panel156.TabIndex = 40
        Me.Panel156.TabStop = True
        '
        'txtL19_TIN
        '
        Me.txtL19_TIN.AcceptsReturn = True
        Me.txtL19_TIN.BackColor = System.Drawing.Color.White
        Me.txtL19_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL19_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL19_TIN.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtL19_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL19_TIN.Location = New System.Drawing.Point(1, 16)
        Me.txtL19_TIN.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtL19_TIN.MaxLength = 11
        Me.txtL19_TIN.Name = "txtL19_TIN"
        Me.txtL19_TIN.ReadOnly = True
        Me.txtL19_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL19_TIN.Size = New System.Drawing.Size(78, 14)
        Me.txtL19_TIN.TabIndex = 23
        Me.txtL19_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel151
        '
        Me.Panel151.BackColor = System.Drawing.Color.Transparent
        Me.Panel151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel151.Controls.Add(Me.chkIs19Feb)
        Me.Panel151.Location = New System.Drawing.Point(461, 220)
        Me.Panel151.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel151.Name = "Panel151"
        Me.Panel151.Size = New System.Drawing.Size(39, 37)
        Me.Panel151.TabIndex = 43
        Me.Panel151.TabStop = True
        '
        'chkIs19Feb
        '
        Me.chkIs19Feb.AutoSize = True
        Me.chkIs19Feb.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs19Feb.Enabled = False
        Me.chkIs19Feb.Location = New System.Drawing.Point(12, 10)
        Me.chkIs19Feb.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs19Feb.Name = "chkIs19Feb"
        Me.chkIs19Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs19Feb.TabIndex = 483
        Me.chkIs19Feb.TabStop = False
        Me.chkIs19Feb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs19Feb.UseVisualStyleBackColor = True
        '
        'Panel157
        '
        Me.Panel157.BackColor = System.Drawing.Color.Transparent
        Me.Panel157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel157.Controls.Add(Me.txtL19_Name)
        Me.Panel157.Controls.Add(Me.Label67)
        Me.Panel157.Location = New System.Drawing.Point(5, 220)
        Me.Panel157.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel157.Name = "Panel157"
        Me.Panel157.Size = New System.Drawing.Size(208, 37)
        Me.Panel157.TabIndex = 39
        Me.Panel157.TabStop = True
        '
        'txtL19_Name
        '
        Me.txtL19_Name.BackColor = System.Drawing.Color.White
        Me.txtL19_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL19_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL19_Name.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtL19_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL19_Name.Location = New System.Drawing.Point(2, 16)
        Me.txtL19_Name.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtL19_Name.MaxLength = 47
        Me.txtL19_Name.Name = "txtL19_Name"
        Me.txtL19_Name.ReadOnly = True
        Me.txtL19_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL19_Name.Size = New System.Drawing.Size(202, 14)
        Me.txtL19_Name.TabIndex = 22
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label67.Location = New System.Drawing.Point(0, 0)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label67.Size = New System.Drawing.Size(23, 16)
        Me.Label67.TabIndex = 476
        Me.Label67.Text = "25"
        '
        'Panel259
        '
        Me.Panel259.BackColor = System.Drawing.Color.Transparent
        Me.Panel259.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel259.Controls.Add(Me.Label75)
        Me.Panel259.Location = New System.Drawing.Point(835, 70)
        Me.Panel259.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel259.Name = "Panel259"
        Me.Panel259.Size = New System.Drawing.Size(38, 27)
        Me.Panel259.TabIndex = 1917
        Me.Panel259.TabStop = True
        '
        'Panel154
        '
        Me.Panel154.BackColor = System.Drawing.Color.Transparent
        Me.Panel154.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel154.Controls.Add(Me.chkIs19AllMonths)
        Me.Panel154.Location = New System.Drawing.Point(373, 220)
        Me.Panel154.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel154.Name = "Panel154"
        Me.Panel154.Size = New System.Drawing.Size(52, 37)
        Me.Panel154.TabIndex = 42
        Me.Panel154.TabStop = True
        '
        'chkIs19AllMonths
        '
        Me.chkIs19AllMonths.AutoSize = True
        Me.chkIs19AllMonths.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs19AllMonths.Enabled = False
        Me.chkIs19AllMonths.Location = New System.Drawing.Point(19, 10)
        Me.chkIs19AllMonths.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs19AllMonths.Name = "chkIs19AllMonths"
        Me.chkIs19AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs19AllMonths.TabIndex = 482
        Me.chkIs19AllMonths.TabStop = False
        Me.chkIs19AllMonths.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs19AllMonths.UseVisualStyleBackColor = True
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Transparent
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Controls.Add(Me.chkIs18Nov)
        Me.Panel26.Location = New System.Drawing.Point(801, 185)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(39, 37)
        Me.Panel26.TabIndex = 37
        Me.Panel26.TabStop = True
        '
        'chkIs18Nov
        '
        Me.chkIs18Nov.AutoSize = True
        Me.chkIs18Nov.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs18Nov.Enabled = False
        Me.chkIs18Nov.Location = New System.Drawing.Point(12, 10)
        Me.chkIs18Nov.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs18Nov.Name = "chkIs18Nov"
        Me.chkIs18Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs18Nov.TabIndex = 483
        Me.chkIs18Nov.TabStop = False
        Me.chkIs18Nov.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs18Nov.UseVisualStyleBackColor = True
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Transparent
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.chkIs18Oct)
        Me.Panel28.Location = New System.Drawing.Point(763, 185)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(39, 37)
        Me.Panel28.TabIndex = 36
        Me.Panel28.TabStop = True
        '
        'chkIs18Oct
        '
        Me.chkIs18Oct.AutoSize = True
        Me.chkIs18Oct.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs18Oct.Enabled = False
        Me.chkIs18Oct.Location = New System.Drawing.Point(12, 10)
        Me.chkIs18Oct.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs18Oct.Name = "chkIs18Oct"
        Me.chkIs18Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs18Oct.TabIndex = 483
        Me.chkIs18Oct.TabStop = False
        Me.chkIs18Oct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs18Oct.UseVisualStyleBackColor = True
        '
        'Panel265
        '
        Me.Panel265.BackColor = System.Drawing.Color.Transparent
        Me.Panel265.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel265.Controls.Add(Me.Label81)
        Me.Panel265.Location = New System.Drawing.Point(617, 70)
        Me.Panel265.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel265.Name = "Panel265"
        Me.Panel265.Size = New System.Drawing.Size(38, 27)
        Me.Panel265.TabIndex = 1911
        Me.Panel265.TabStop = True
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Transparent
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.chkIs18Sep)
        Me.Panel29.Location = New System.Drawing.Point(726, 185)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(39, 37)
        Me.Panel29.TabIndex = 35
        Me.Panel29.TabStop = True
        '
        'chkIs18Sep
        '
        Me.chkIs18Sep.AutoSize = True
        Me.chkIs18Sep.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs18Sep.Enabled = False
        Me.chkIs18Sep.Location = New System.Drawing.Point(12, 10)
        Me.chkIs18Sep.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs18Sep.Name = "chkIs18Sep"
        Me.chkIs18Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs18Sep.TabIndex = 483
        Me.chkIs18Sep.TabStop = False
        Me.chkIs18Sep.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs18Sep.UseVisualStyleBackColor = True
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label80.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label80.Location = New System.Drawing.Point(6, 5)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label80.Size = New System.Drawing.Size(20, 14)
        Me.Label80.TabIndex = 475
        Me.Label80.Text = "Jul"
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Transparent
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.chkIs18Aug)
        Me.Panel32.Location = New System.Drawing.Point(688, 185)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(39, 37)
        Me.Panel32.TabIndex = 34
        Me.Panel32.TabStop = True
        '
        'chkIs18Aug
        '
        Me.chkIs18Aug.AutoSize = True
        Me.chkIs18Aug.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs18Aug.Enabled = False
        Me.chkIs18Aug.Location = New System.Drawing.Point(12, 10)
        Me.chkIs18Aug.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs18Aug.Name = "chkIs18Aug"
        Me.chkIs18Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs18Aug.TabIndex = 483
        Me.chkIs18Aug.TabStop = False
        Me.chkIs18Aug.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs18Aug.UseVisualStyleBackColor = True
        '
        'Panel264
        '
        Me.Panel264.BackColor = System.Drawing.Color.Transparent
        Me.Panel264.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel264.Controls.Add(Me.Label80)
        Me.Panel264.Location = New System.Drawing.Point(653, 70)
        Me.Panel264.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel264.Name = "Panel264"
        Me.Panel264.Size = New System.Drawing.Size(38, 27)
        Me.Panel264.TabIndex = 1912
        Me.Panel264.TabStop = True
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.Transparent
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Controls.Add(Me.chkIs18Dec)
        Me.Panel33.Location = New System.Drawing.Point(839, 185)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(39, 37)
        Me.Panel33.TabIndex = 38
        Me.Panel33.TabStop = True
        '
        'chkIs18Dec
        '
        Me.chkIs18Dec.AutoSize = True
        Me.chkIs18Dec.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs18Dec.Enabled = False
        Me.chkIs18Dec.Location = New System.Drawing.Point(12, 10)
        Me.chkIs18Dec.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs18Dec.Name = "chkIs18Dec"
        Me.chkIs18Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs18Dec.TabIndex = 483
        Me.chkIs18Dec.TabStop = False
        Me.chkIs18Dec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs18Dec.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label79.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label79.Location = New System.Drawing.Point(4, 5)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label79.Size = New System.Drawing.Size(27, 14)
        Me.Label79.TabIndex = 475
        Me.Label79.Text = "Aug"
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.Transparent
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel34.Controls.Add(Me.chkIs18July)
        Me.Panel34.Location = New System.Drawing.Point(650, 185)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(39, 37)
        Me.Panel34.TabIndex = 33
        Me.Panel34.TabStop = True
        '
        'chkIs18July
        '
        Me.chkIs18July.AutoSize = True
        Me.chkIs18July.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs18July.Enabled = False
        Me.chkIs18July.Location = New System.Drawing.Point(12, 10)
        Me.chkIs18July.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs18July.Name = "chkIs18July"
        Me.chkIs18July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs18July.TabIndex = 483
        Me.chkIs18July.TabStop = False
        Me.chkIs18July.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs18July.UseVisualStyleBackColor = True
        '
        'Panel263
        '
        Me.Panel263.BackColor = System.Drawing.Color.Transparent
        Me.Panel263.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel263.Controls.Add(Me.Label79)
        Me.Panel263.Location = New System.Drawing.Point(690, 70)
        Me.Panel263.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel263.Name = "Panel263"
        Me.Panel263.Size = New System.Drawing.Size(38, 27)
        Me.Panel263.TabIndex = 1913
        Me.Panel263.TabStop = True
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.Transparent
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel35.Controls.Add(Me.chkIs18May)
        Me.Panel35.Location = New System.Drawing.Point(575, 185)
        Me.Panel35.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(39, 37)
        Me.Panel35.TabIndex = 31
        Me.Panel35.TabStop = True
        '
        'chkIs18May
        '
        Me.chkIs18May.AutoSize = True
        Me.chkIs18May.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs18May.Enabled = False
        Me.chkIs18May.Location = New System.Drawing.Point(12, 10)
        Me.chkIs18May.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs18May.Name = "chkIs18May"
        Me.chkIs18May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs18May.TabIndex = 483
        Me.chkIs18May.TabStop = False
        Me.chkIs18May.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs18May.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label78.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label78.Location = New System.Drawing.Point(5, 5)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label78.Size = New System.Drawing.Size(26, 14)
        Me.Label78.TabIndex = 475
        Me.Label78.Text = "Sep"
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.Transparent
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel36.Controls.Add(Me.chkIs18April)
        Me.Panel36.Location = New System.Drawing.Point(537, 185)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(39, 37)
        Me.Panel36.TabIndex = 30
        Me.Panel36.TabStop = True
        '
        'chkIs18April
        '
        Me.chkIs18April.AutoSize = True
        Me.chkIs18April.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs18April.Enabled = False
        Me.chkIs18April.Location = New System.Drawing.Point(10, 10)
        Me.chkIs18April.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs18April.Name = "chkIs18April"
        Me.chkIs18April.Size = New System.Drawing.Size(15, 14)
        Me.chkIs18April.TabIndex = 483
        Me.chkIs18April.TabStop = False
        Me.chkIs18April.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs18April.UseVisualStyleBackColor = True
        '
        'Panel262
        '
        Me.Panel262.BackColor = System.Drawing.Color.Transparent
        Me.Panel262.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel262.Controls.Add(Me.Label78)
        Me.Panel262.Location = New System.Drawing.Point(726, 70)
        Me.Panel262.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel262.Name = "Panel262"
        Me.Panel262.Size = New System.Drawing.Size(38, 27)
        Me.Panel262.TabIndex = 1914
        Me.Panel262.TabStop = True
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.Transparent
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel39.Controls.Add(Me.chkIs18Mar)
        Me.Panel39.Location = New System.Drawing.Point(499, 185)
        Me.Panel39.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(39, 37)
        Me.Panel39.TabIndex = 29
        Me.Panel39.TabStop = True
        '
        'chkIs18Mar
        '
        Me.chkIs18Mar.AutoSize = True
        Me.chkIs18Mar.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs18Mar.Enabled = False
        Me.chkIs18Mar.Location = New System.Drawing.Point(12, 10)
        Me.chkIs18Mar.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs18Mar.Name = "chkIs18Mar"
        Me.chkIs18Mar.Size = New System.Drawing.Size(15, 14)
        Me.chkIs18Mar.TabIndex = 483
        Me.chkIs18Mar.TabStop = False
        Me.chkIs18Mar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs18Mar.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label77.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label77.Location = New System.Drawing.Point(5, 5)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label77.Size = New System.Drawing.Size(24, 14)
        Me.Label77.TabIndex = 475
        Me.Label77.Text = "Oct"
        '
        'Panel261
        '
        Me.Panel261.BackColor = System.Drawing.Color.Transparent
        Me.Panel261.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel261.Controls.Add(Me.Label77)
        Me.Panel261.Location = New System.Drawing.Point(763, 70)
        Me.Panel261.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel261.Name = "Panel261"
        Me.Panel261.Size = New System.Drawing.Size(38, 27)
        Me.Panel261.TabIndex = 1915
        Me.Panel261.TabStop = True
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.Transparent
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel40.Controls.Add(Me.chkIs18Feb)
        Me.Panel40.Location = New System.Drawing.Point(461, 185)
        Me.Panel40.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(39, 37)
        Me.Panel40.TabIndex = 28
        Me.Panel40.TabStop = True
        '
        'chkIs18Feb
        '
        Me.chkIs18Feb.AutoSize = True
        Me.chkIs18Feb.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs18Feb.Enabled = False
        Me.chkIs18Feb.Location = New System.Drawing.Point(12, 10)
        Me.chkIs18Feb.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs18Feb.Name = "chkIs18Feb"
        Me.chkIs18Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs18Feb.TabIndex = 483
        Me.chkIs18Feb.TabStop = False
        Me.chkIs18Feb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs18Feb.UseVisualStyleBackColor = True
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.Transparent
        Me.Panel46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel46.Controls.Add(Me.txtL18_Name)
        Me.Panel46.Controls.Add(Me.Label65)
        Me.Panel46.Location = New System.Drawing.Point(5, 185)
        Me.Panel46.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(208, 37)
        Me.Panel46.TabIndex = 23
        Me.Panel46.TabStop = True
        '
        'txtL18_Name
        '
        Me.txtL18_Name.BackColor = System.Drawing.Color.White
        Me.txtL18_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL18_Name.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL18_Name.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtL18_Name.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL18_Name.Location = New System.Drawing.Point(2, 16)
        Me.txtL18_Name.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtL18_Name.MaxLength = 47
        Me.txtL18_Name.Name = "txtL18_Name"
        Me.txtL18_Name.ReadOnly = True
        Me.txtL18_Name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL18_Name.Size = New System.Drawing.Size(202, 14)
        Me.txtL18_Name.TabIndex = 19
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
