Partial Class IrsForm1095Buc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()

        Panel221.Controls.Add(Me.chkIs25July)
        Panel221.Location = New System.Drawing.Point(653, 155)
        Panel221.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel221.Name = "Panel221"
        Panel221.Size = New System.Drawing.Size(38, 30)
        Panel221.TabIndex = 144
        Panel221.TabStop = True
        '
        'chkIs25July
        '
        Me.chkIs25July.AutoSize = True
        Me.chkIs25July.Enabled = False
        Me.chkIs25July.Location = New System.Drawing.Point(12, 6)
        Me.chkIs25July.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs25July.Name = "chkIs25July"
        Me.chkIs25July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25July.TabIndex = 483
        Me.chkIs25July.TabStop = False
        Me.chkIs25July.UseVisualStyleBackColor = True
        '
        'Panel135
        '
        Panel135.BackColor = System.Drawing.Color.Transparent
        Panel135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel135.Controls.Add(Me.Label56)
        Panel135.Location = New System.Drawing.Point(499, 122)
        Panel135.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel135.Name = "Panel135"
        Panel135.Size = New System.Drawing.Size(39, 27)
        Panel135.TabIndex = 1795
        Panel135.TabStop = True
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label56.Location = New System.Drawing.Point(5, 5)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(25, 14)
        Me.Label56.TabIndex = 475
        Me.Label56.Text = "Mar"
        '
        'Panel220
        '
        Panel220.BackColor = System.Drawing.Color.Transparent
        Panel220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel220.Controls.Add(Me.chkIs25Dec)
        Panel220.Location = New System.Drawing.Point(835, 155)
        Panel220.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel220.Name = "Panel220"
        Panel220.Size = New System.Drawing.Size(38, 30)
        Panel220.TabIndex = 149
        Panel220.TabStop = True
        '
        'chkIs25Dec
        '
        Me.chkIs25Dec.AutoSize = True
        Me.chkIs25Dec.Enabled = False
        Me.chkIs25Dec.Location = New System.Drawing.Point(12, 6)
        Me.chkIs25Dec.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs25Dec.Name = "chkIs25Dec"
        Me.chkIs25Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25Dec.TabIndex = 483
        Me.chkIs25Dec.TabStop = False
        Me.chkIs25Dec.UseVisualStyleBackColor = True
        '
        'Panel132
        '
        Panel132.BackColor = System.Drawing.Color.Transparent
        Panel132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel132.Controls.Add(Me.Label125)
        Panel132.Location = New System.Drawing.Point(424, 122)
        Panel132.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel132.Name = "Panel132"
        Panel132.Size = New System.Drawing.Size(39, 27)
        Panel132.TabIndex = 1793
        Panel132.TabStop = True
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label125.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label125.Location = New System.Drawing.Point(5, 5)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label125.Size = New System.Drawing.Size(24, 14)
        Me.Label125.TabIndex = 475
        Me.Label125.Text = "Jan"
        '
        'Panel219
        '
        Panel219.BackColor = System.Drawing.Color.Transparent
        Panel219.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel219.Controls.Add(Me.chkIs25Aug)
        Panel219.Location = New System.Drawing.Point(690, 155)
        Panel219.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel219.Name = "Panel219"
        Panel219.Size = New System.Drawing.Size(38, 30)
        Panel219.TabIndex = 145
        Panel219.TabStop = True
        '
        'chkIs25Aug
        '
        Me.chkIs25Aug.AutoSize = True
        Me.chkIs25Aug.Enabled = False
        Me.chkIs25Aug.Location = New System.Drawing.Point(12, 6)
        Me.chkIs25Aug.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs25Aug.Name = "chkIs25Aug"
        Me.chkIs25Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25Aug.TabIndex = 483
        Me.chkIs25Aug.TabStop = False
        Me.chkIs25Aug.UseVisualStyleBackColor = True
        '
        'Panel134
        '
        Panel134.BackColor = System.Drawing.Color.Transparent
        Panel134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel134.Controls.Add(Me.Label55)
        Panel134.Location = New System.Drawing.Point(537, 122)
        Panel134.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel134.Name = "Panel134"
        Panel134.Size = New System.Drawing.Size(39, 27)
        Panel134.TabIndex = 1796
        Panel134.TabStop = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label55.Location = New System.Drawing.Point(6, 5)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(25, 14)
        Me.Label55.TabIndex = 475
        Me.Label55.Text = "Apr"
        '
        'Panel222
        '
        Panel222.BackColor = System.Drawing.Color.Transparent
        Panel222.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel222.Controls.Add(Me.chkIs25May)
        Panel222.Location = New System.Drawing.Point(581, 155)
        Panel222.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel222.Name = "Panel222"
        Panel222.Size = New System.Drawing.Size(38, 30)
        Panel222.TabIndex = 142
        Panel222.TabStop = True
        '
        'chkIs25May
        '
        Me.chkIs25May.AutoSize = True
        Me.chkIs25May.Enabled = False
        Me.chkIs25May.Location = New System.Drawing.Point(12, 6)
        Me.chkIs25May.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs25May.Name = "chkIs25May"
        Me.chkIs25May.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25May.TabIndex = 483
        Me.chkIs25May.TabStop = False
        Me.chkIs25May.UseVisualStyleBackColor = True
        '
        'Panel133
        '
        Panel133.BackColor = System.Drawing.Color.Transparent
        Panel133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel133.Controls.Add(Me.Label53)
        Panel133.Location = New System.Drawing.Point(461, 122)
        Panel133.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel133.Name = "Panel133"
        Panel133.Size = New System.Drawing.Size(39, 27)
        Panel133.TabIndex = 1794
        Panel133.TabStop = True
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label53.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label53.Location = New System.Drawing.Point(5, 5)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(25, 14)
        Me.Label53.TabIndex = 475
        Me.Label53.Text = "Feb"
        '
        'Panel226
        '
        Panel226.BackColor = System.Drawing.Color.Transparent
        Panel226.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel226.Controls.Add(Me.chkIs25June)
        Panel226.Location = New System.Drawing.Point(617, 155)
        Panel226.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel226.Name = "Panel226"
        Panel226.Size = New System.Drawing.Size(38, 30)
        Panel226.TabIndex = 143
        Panel226.TabStop = True
        '
        'chkIs25June
        '
        Me.chkIs25June.AutoSize = True
        Me.chkIs25June.Enabled = False
        Me.chkIs25June.Location = New System.Drawing.Point(12, 6)
        Me.chkIs25June.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs25June.Name = "chkIs25June"
        Me.chkIs25June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25June.TabIndex = 483
        Me.chkIs25June.TabStop = False
        Me.chkIs25June.UseVisualStyleBackColor = True
        '
        'Panel227
        '
        Panel227.BackColor = System.Drawing.Color.Transparent
        Panel227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel227.Controls.Add(Me.chkIs25Jan)
        Panel227.Location = New System.Drawing.Point(433, 155)
        Panel227.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel227.Name = "Panel227"
        Panel227.Size = New System.Drawing.Size(38, 30)
        Panel227.TabIndex = 138
        Panel227.TabStop = True
        '
        'chkIs25Jan
        '
        Me.chkIs25Jan.AutoSize = True
        Me.chkIs25Jan.Enabled = False
        Me.chkIs25Jan.Location = New System.Drawing.Point(12, 6)
        Me.chkIs25Jan.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs25Jan.Name = "chkIs25Jan"
        Me.chkIs25Jan.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25Jan.TabIndex = 483
        Me.chkIs25Jan.TabStop = False
        Me.chkIs25Jan.UseVisualStyleBackColor = True
        '
        'Panel138
        '
        Panel138.BackColor = System.Drawing.Color.Transparent
        Panel138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel138.Controls.Add(Me.Label59)
        Panel138.Location = New System.Drawing.Point(612, 122)
        Panel138.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel138.Name = "Panel138"
        Panel138.Size = New System.Drawing.Size(39, 27)
        Panel138.TabIndex = 1798
        Panel138.TabStop = True
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label59.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label59.Location = New System.Drawing.Point(5, 5)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(24, 14)
        Me.Label59.TabIndex = 475
        Me.Label59.Text = "Jun"
        '
        'txtL25_TIN
        '
        Me.txtL25_TIN.AcceptsReturn = True
        Me.txtL25_TIN.BackColor = System.Drawing.Color.White
        Me.txtL25_TIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtL25_TIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtL25_TIN.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtL25_TIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtL25_TIN.Location = New System.Drawing.Point(1, 6)
        Me.txtL25_TIN.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtL25_TIN.MaxLength = 11
        Me.txtL25_TIN.Name = "txtL25_TIN"
        Me.txtL25_TIN.ReadOnly = True
        Me.txtL25_TIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtL25_TIN.Size = New System.Drawing.Size(78, 14)
        Me.txtL25_TIN.TabIndex = 41
        Me.txtL25_TIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label71.Location = New System.Drawing.Point(0, 5)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label71.Size = New System.Drawing.Size(19, 14)
        Me.Label71.TabIndex = 476
        Me.Label71.Text = "31"
        '
        'Panel228
        '
        Panel228.BackColor = System.Drawing.Color.Transparent
        Panel228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel228.Controls.Add(Me.chkIs25AllMonths)
        Panel228.Location = New System.Drawing.Point(382, 155)
        Panel228.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel228.Name = "Panel228"
        Panel228.Size = New System.Drawing.Size(53, 29)
        Panel228.TabIndex = 137
        Panel228.TabStop = True
        '
        'chkIs25AllMonths
        '
        Me.chkIs25AllMonths.AutoSize = True
        Me.chkIs25AllMonths.Enabled = False
        Me.chkIs25AllMonths.Location = New System.Drawing.Point(19, 6)
        Me.chkIs25AllMonths.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs25AllMonths.Name = "chkIs25AllMonths"
        Me.chkIs25AllMonths.Size = New System.Drawing.Size(15, 14)
        Me.chkIs25AllMonths.TabIndex = 482
        Me.chkIs25AllMonths.TabStop = False
        Me.chkIs25AllMonths.UseVisualStyleBackColor = True
        '
        'Panel19
        '
        Panel19.BackColor = System.Drawing.Color.Transparent
        Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel19.Controls.Add(Me.chkIs17Feb)
        Panel19.Location = New System.Drawing.Point(461, 149)
        Panel19.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel19.Name = "Panel19"
        Panel19.Size = New System.Drawing.Size(39, 37)
        Panel19.TabIndex = 12
        Panel19.TabStop = True
        '
        'chkIs17Feb
        '
        Me.chkIs17Feb.AutoSize = True
        Me.chkIs17Feb.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs17Feb.Enabled = False
        Me.chkIs17Feb.Location = New System.Drawing.Point(12, 10)
        Me.chkIs17Feb.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs17Feb.Name = "chkIs17Feb"
        Me.chkIs17Feb.Size = New System.Drawing.Size(15, 14)
        Me.chkIs17Feb.TabIndex = 483
        Me.chkIs17Feb.TabStop = False
        Me.chkIs17Feb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs17Feb.UseVisualStyleBackColor = True
        '
        'Panel9
        '
        Panel9.BackColor = System.Drawing.Color.Transparent
        Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel9.Controls.Add(Me.chkIs17June)
        Panel9.Location = New System.Drawing.Point(612, 149)
        Panel9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel9.Name = "Panel9"
        Panel9.Size = New System.Drawing.Size(39, 37)
        Panel9.TabIndex = 16
        Panel9.TabStop = True
        '
        'chkIs17June
        '
        Me.chkIs17June.AutoSize = True
        Me.chkIs17June.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs17June.Enabled = False
        Me.chkIs17June.Location = New System.Drawing.Point(12, 10)
        Me.chkIs17June.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs17June.Name = "chkIs17June"
        Me.chkIs17June.Size = New System.Drawing.Size(15, 14)
        Me.chkIs17June.TabIndex = 483
        Me.chkIs17June.TabStop = False
        Me.chkIs17June.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs17June.UseVisualStyleBackColor = True
        '
        'Panel140
        '
        Panel140.BackColor = System.Drawing.Color.Transparent
        Panel140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel140.Controls.Add(Me.Label61)
        Panel140.Location = New System.Drawing.Point(839, 122)
        Panel140.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel140.Name = "Panel140"
        Panel140.Size = New System.Drawing.Size(39, 27)
        Panel140.TabIndex = 1804
        Panel140.TabStop = True
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label61.Location = New System.Drawing.Point(5, 5)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(26, 14)
        Me.Label61.TabIndex = 475
        Me.Label61.Text = "Dec"
        '
        'Panel142
        '
        Panel142.BackColor = System.Drawing.Color.Transparent
        Panel142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel142.Controls.Add(Me.Label63)
        Panel142.Location = New System.Drawing.Point(763, 122)
        Panel142.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel142.Name = "Panel142"
        Panel142.Size = New System.Drawing.Size(39, 27)
        Panel142.TabIndex = 1802
        Panel142.TabStop = True
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label63.Location = New System.Drawing.Point(5, 5)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(24, 14)
        Me.Label63.TabIndex = 475
        Me.Label63.Text = "Oct"
        '
        'Panel143
        '
        Panel143.BackColor = System.Drawing.Color.Transparent
        Panel143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel143.Controls.Add(Me.Label64)
        Panel143.Location = New System.Drawing.Point(726, 122)
        Panel143.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel143.Name = "Panel143"
        Panel143.Size = New System.Drawing.Size(39, 27)
        Panel143.TabIndex = 1801
        Panel143.TabStop = True
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label64.Location = New System.Drawing.Point(5, 5)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(26, 14)
        Me.Label64.TabIndex = 475
        Me.Label64.Text = "Sep"
        '
        'Panel136
        '
        Panel136.BackColor = System.Drawing.Color.Transparent
        Panel136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel136.Controls.Add(Me.Label57)
        Panel136.Location = New System.Drawing.Point(688, 122)
        Panel136.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel136.Name = "Panel136"
        Panel136.Size = New System.Drawing.Size(39, 27)
        Panel136.TabIndex = 1800
        Panel136.TabStop = True
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label57.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label57.Location = New System.Drawing.Point(5, 5)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(27, 14)
        Me.Label57.TabIndex = 475
        Me.Label57.Text = "Aug"
        '
        'Panel137
        '
        Panel137.BackColor = System.Drawing.Color.Transparent
        Panel137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel137.Controls.Add(Me.Label58)
        Panel137.Location = New System.Drawing.Point(650, 122)
        Panel137.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel137.Name = "Panel137"
        Panel137.Size = New System.Drawing.Size(39, 27)
        Panel137.TabIndex = 1799
        Panel137.TabStop = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label58.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label58.Location = New System.Drawing.Point(6, 5)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(20, 14)
        Me.Label58.TabIndex = 475
        Me.Label58.Text = "Jul"
        '
        'chkIs24Nov
        '
        Me.chkIs24Nov.AutoSize = True
        Me.chkIs24Nov.Enabled = False
        Me.chkIs24Nov.Location = New System.Drawing.Point(12, 6)
        Me.chkIs24Nov.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs24Nov.Name = "chkIs24Nov"
        Me.chkIs24Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs24Nov.TabIndex = 483
        Me.chkIs24Nov.TabStop = False
        Me.chkIs24Nov.UseVisualStyleBackColor = True
        '
        'Panel229
        '
        Panel229.BackColor = System.Drawing.Color.Transparent
        Panel229.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel229.Controls.Add(Me.DtpL25_Dob)
        Panel229.Location = New System.Drawing.Point(301, 155)
        Panel229.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel229.Name = "Panel229"
        Panel229.Size = New System.Drawing.Size(82, 30)
        Panel229.TabIndex = 136
        Panel229.TabStop = True
        '
        'DtpL25_Dob
        '
        Me.DtpL25_Dob.AcceptsReturn = True
        Me.DtpL25_Dob.BackColor = System.Drawing.Color.White
        Me.DtpL25_Dob.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DtpL25_Dob.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DtpL25_Dob.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.DtpL25_Dob.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DtpL25_Dob.Location = New System.Drawing.Point(2, 6)
        Me.DtpL25_Dob.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DtpL25_Dob.MaxLength = 10
        Me.DtpL25_Dob.Name = "DtpL25_Dob"
        Me.DtpL25_Dob.ReadOnly = True
        Me.DtpL25_Dob.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DtpL25_Dob.Size = New System.Drawing.Size(76, 14)
        Me.DtpL25_Dob.TabIndex = 42
        Me.DtpL25_Dob.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel232
        '
        Panel232.BackColor = System.Drawing.Color.Transparent
        Panel232.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel232.Controls.Add(Me.chkIs24Nov)
        Panel232.Location = New System.Drawing.Point(799, 126)
        Panel232.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel232.Name = "Panel232"
        Panel232.Size = New System.Drawing.Size(38, 30)
        Panel232.TabIndex = 132
        Panel232.TabStop = True
        '
        'Panel20
        '
        Panel20.BackColor = System.Drawing.Color.Transparent
        Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel20.Controls.Add(Me.chkIs17Nov)
        Panel20.Location = New System.Drawing.Point(801, 149)
        Panel20.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel20.Name = "Panel20"
        Panel20.Size = New System.Drawing.Size(39, 37)
        Panel20.TabIndex = 21
        Panel20.TabStop = True
        '
        'chkIs17Nov
        '
        Me.chkIs17Nov.AutoSize = True
        Me.chkIs17Nov.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs17Nov.Enabled = False
        Me.chkIs17Nov.Location = New System.Drawing.Point(12, 10)
        Me.chkIs17Nov.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs17Nov.Name = "chkIs17Nov"
        Me.chkIs17Nov.Size = New System.Drawing.Size(15, 14)
        Me.chkIs17Nov.TabIndex = 483
        Me.chkIs17Nov.TabStop = False
        Me.chkIs17Nov.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs17Nov.UseVisualStyleBackColor = True
        '
        'Panel21
        '
        Panel21.BackColor = System.Drawing.Color.Transparent
        Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel21.Controls.Add(Me.chkIs17Oct)
        Panel21.Location = New System.Drawing.Point(763, 149)
        Panel21.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel21.Name = "Panel21"
        Panel21.Size = New System.Drawing.Size(39, 37)
        Panel21.TabIndex = 20
        Panel21.TabStop = True
        '
        'chkIs17Oct
        '
        Me.chkIs17Oct.AutoSize = True
        Me.chkIs17Oct.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs17Oct.Enabled = False
        Me.chkIs17Oct.Location = New System.Drawing.Point(12, 10)
        Me.chkIs17Oct.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs17Oct.Name = "chkIs17Oct"
        Me.chkIs17Oct.Size = New System.Drawing.Size(15, 14)
        Me.chkIs17Oct.TabIndex = 483
        Me.chkIs17Oct.TabStop = False
        Me.chkIs17Oct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs17Oct.UseVisualStyleBackColor = True
        '
        'Panel22
        '
        Panel22.BackColor = System.Drawing.Color.Transparent
        Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel22.Controls.Add(Me.chkIs17Sep)
        Panel22.Location = New System.Drawing.Point(726, 149)
        Panel22.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel22.Name = "Panel22"
        Panel22.Size = New System.Drawing.Size(39, 37)
        Panel22.TabIndex = 19
        Panel22.TabStop = True
        '
        'chkIs17Sep
        '
        Me.chkIs17Sep.AutoSize = True
        Me.chkIs17Sep.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs17Sep.Enabled = False
        Me.chkIs17Sep.Location = New System.Drawing.Point(12, 10)
        Me.chkIs17Sep.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs17Sep.Name = "chkIs17Sep"
        Me.chkIs17Sep.Size = New System.Drawing.Size(15, 14)
        Me.chkIs17Sep.TabIndex = 483
        Me.chkIs17Sep.TabStop = False
        Me.chkIs17Sep.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs17Sep.UseVisualStyleBackColor = True
        '
        'Panel231
        '
        Panel231.BackColor = System.Drawing.Color.Transparent
        Panel231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel231.Controls.Add(Me.txtL25_Name)
        Panel231.Controls.Add(Me.Label71)
        Panel231.Location = New System.Drawing.Point(6, 155)
        Panel231.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel231.Name = "Panel231"
        Panel231.Size = New System.Drawing.Size(216, 30)
        Panel231.TabIndex = 134
        Panel231.TabStop = True
        '
        'Panel23
        '
        Panel23.BackColor = System.Drawing.Color.Transparent
        Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel23.Controls.Add(Me.chkIs17Aug)
        Panel23.Location = New System.Drawing.Point(688, 149)
        Panel23.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel23.Name = "Panel23"
        Panel23.Size = New System.Drawing.Size(39, 37)
        Panel23.TabIndex = 18
        Panel23.TabStop = True
        '
        'chkIs17Aug
        '
        Me.chkIs17Aug.AutoSize = True
        Me.chkIs17Aug.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs17Aug.Enabled = False
        Me.chkIs17Aug.Location = New System.Drawing.Point(12, 10)
        Me.chkIs17Aug.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs17Aug.Name = "chkIs17Aug"
        Me.chkIs17Aug.Size = New System.Drawing.Size(15, 14)
        Me.chkIs17Aug.TabIndex = 483
        Me.chkIs17Aug.TabStop = False
        Me.chkIs17Aug.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs17Aug.UseVisualStyleBackColor = True
        '
        'Panel24
        '
        Panel24.BackColor = System.Drawing.Color.Transparent
        Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel24.Controls.Add(Me.chkIs17Dec)
        Panel24.Location = New System.Drawing.Point(839, 149)
        Panel24.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel24.Name = "Panel24"
        Panel24.Size = New System.Drawing.Size(39, 37)
        Panel24.TabIndex = 22
        Panel24.TabStop = True
        '
        'chkIs17Dec
        '
        Me.chkIs17Dec.AutoSize = True
        Me.chkIs17Dec.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs17Dec.Enabled = False
        Me.chkIs17Dec.Location = New System.Drawing.Point(12, 10)
        Me.chkIs17Dec.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs17Dec.Name = "chkIs17Dec"
        Me.chkIs17Dec.Size = New System.Drawing.Size(15, 14)
        Me.chkIs17Dec.TabIndex = 483
        Me.chkIs17Dec.TabStop = False
        Me.chkIs17Dec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs17Dec.UseVisualStyleBackColor = True
        '
        'Panel230
        '
        Panel230.BackColor = System.Drawing.Color.Transparent
        Panel230.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel230.Controls.Add(Me.txtL25_TIN)
        Panel230.Location = New System.Drawing.Point(220, 155)
        Panel230.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel230.Name = "Panel230"
        Panel230.Size = New System.Drawing.Size(82, 30)
        Panel230.TabIndex = 135
        Panel230.TabStop = True
        '
        'Panel25
        '
        Panel25.BackColor = System.Drawing.Color.Transparent
        Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel25.Controls.Add(Me.chkIs17July)
        Panel25.Location = New System.Drawing.Point(650, 149)
        Panel25.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel25.Name = "Panel25"
        Panel25.Size = New System.Drawing.Size(39, 37)
        Panel25.TabIndex = 17
        Panel25.TabStop = True
        '
        'chkIs17July
        '
        Me.chkIs17July.AutoSize = True
        Me.chkIs17July.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs17July.Enabled = False
        Me.chkIs17July.Location = New System.Drawing.Point(12, 10)
        Me.chkIs17July.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.chkIs17July.Name = "chkIs17July"
        Me.chkIs17July.Size = New System.Drawing.Size(15, 14)
        Me.chkIs17July.TabIndex = 483
        Me.chkIs17July.TabStop = False
        Me.chkIs17July.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIs17July.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Panel7.BackColor = System.Drawing.Color.Transparent
        Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel7.Controls.Add(Me.Label52)
        Panel7.Location = New System.Drawing.Point(424, 82)
        Panel7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Panel7.Name = "Panel7"
        Panel7.Size = New System.Drawing.Size(454, 41)
        Panel7.TabIndex = 1792
        Panel7.TabStop = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label52.Location = New System.Drawing.Point(146, 12)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(122, 14)
        Me.Label52.TabIndex = 400
        Me.Label52.Text = "(e) Months of Coverage"
        '
        'TabPage2
        '
        TabPage2.BackColor = System.Drawing.SystemColors.ControlLight
        TabPage2.Controls.Add(Me.Label51)
        TabPage2.Controls.Add(Me.lblL34_Suffix)
        TabPage2.Controls.Add(Me.lblL34_LastName)
        TabPage2.Controls.Add(Me.lblL34_MI)
        TabPage2.Controls.Add(Me.lblL34_FirstName)
        TabPage2.Controls.Add(Me.lblL33_Suffix)
        TabPage2.Controls.Add(Me.lblL33_LastName)
        TabPage2.Controls.Add(Me.lblL33_MI)
        TabPage2.Controls.Add(Me.lblL33_FirstName)
        TabPage2.Controls.Add(Me.lblL32_Suffix)
        TabPage2.Controls.Add(Me.lblL32_LastName)
        TabPage2.Controls.Add(Me.lblL32_MI)
        TabPage2.Controls.Add(Me.lblL32_FirstName)
        TabPage2.Controls.Add(Me.lblL31_Suffix)
        TabPage2.Controls.Add(Me.lblL31_LastName)
        TabPage2.Controls.Add(Me.lblL31_MI)
        TabPage2.Controls.Add(Me.lblL31_FirstName)
        TabPage2.Controls.Add(Me.lblL30_Suffix)
        TabPage2.Controls.Add(Me.lblL30_LastName)
        TabPage2.Controls.Add(Me.lblL30_MI)
        TabPage2.Controls.Add(Me.lblL30_FirstName)
        TabPage2.Controls.Add(Me.lblL29_Suffix)
        TabPage2.Controls.Add(Me.lblL29_LastName)
        TabPage2.Controls.Add(Me.lblL29_MI)
        TabPage2.Controls.Add(Me.lblL29_FirstName)
        TabPage2.Controls.Add(Me.lblL28_Suffix)
        TabPage2.Controls.Add(Me.lblL28_LastName)
        TabPage2.Controls.Add(Me.lblL28_MI)
        TabPage2.Controls.Add(Me.lblL28_FirstName)
        TabPage2.Controls.Add(Me.lblL27_Suffix)
        TabPage2.Controls.Add(Me.lblL27_LastName)
        TabPage2.Controls.Add(Me.lblL27_MI)
        TabPage2.Controls.Add(Me.lblL27_FirstName)
        TabPage2.Controls.Add(Me.lblL26_Suffix)
        TabPage2.Controls.Add(Me.lblL26_LastName)
        TabPage2.Controls.Add(Me.lblL26_MI)
        TabPage2.Controls.Add(Me.lblL26_FirstName)
        TabPage2.Controls.Add(Me.lblL25_Suffix)
        TabPage2.Controls.Add(Me.lblL25_LastName)
        TabPage2.Controls.Add(Me.lblL25_MI)
        TabPage2.Controls.Add(Me.lblL25_FirstName)
        TabPage2.Controls.Add(Me.lblL24_Suffix)
        TabPage2.Controls.Add(Me.lblL24_LastName)
        TabPage2.Controls.Add(Me.lblL24_MI)
        TabPage2.Controls.Add(Me.lblL24_FirstName)
        TabPage2.Controls.Add(Me.lblL23_Suffix)
        TabPage2.Controls.Add(Me.lblL23_LastName)
        TabPage2.Controls.Add(Me.lblL23_MI)
        TabPage2.Controls.Add(Me.lblL23_FirstName)
        TabPage2.Controls.Add(Me.lblL22_Suffix)
        TabPage2.Controls.Add(Me.lblL22_LastName)
        TabPage2.Controls.Add(Me.lblL22_MI)
        TabPage2.Controls.Add(Me.lblL22_FirstName)
        TabPage2.Controls.Add(Me.lblL21_Suffix)
        TabPage2.Controls.Add(Me.lblL21_LastName)
        TabPage2.Controls.Add(Me.lblL21_MI)
        TabPage2.Controls.Add(Me.lblL21_FirstName)
        TabPage2.Controls.Add(Me.lblL20_Suffix)
        TabPage2.Controls.Add(Me.lblL20_LastName)
        TabPage2.Controls.Add(Me.lblL20_MI)
        TabPage2.Controls.Add(Me.lblL20_FirstName)
        TabPage2.Controls.Add(Me.lblL19_Suffix)
        TabPage2.Controls.Add(Me.lblL19_LastName)
        TabPage2.Controls.Add(Me.lblL19_MI)
        TabPage2.Controls.Add(Me.lblL19_FirstName)
        TabPage2.Controls.Add(Me.lblL18_Suffix)
        TabPage2.Controls.Add(Me.lblL18_LastName)
        TabPage2.Controls.Add(Me.lblL18_MI)
        TabPage2.Controls.Add(Me.lblL18_FirstName)
        TabPage2.Controls.Add(Me.lblL17_Suffix)
        TabPage2.Controls.Add(Me.lblL17_LastName)
        TabPage2.Controls.Add(Me.lblL17_MI)
        TabPage2.Controls.Add(Me.Label100)
        TabPage2.Controls.Add(Me.lblL17_FirstName)
        TabPage2.Controls.Add(Me.Panel190)
        TabPage2.Controls.Add(Me.Panel191)
        TabPage2.Controls.Add(Me.Panel192)
        TabPage2.Controls.Add(Me.Panel193)
        TabPage2.Controls.Add(Me.Panel194)
        TabPage2.Controls.Add(Me.Panel195)
        TabPage2.Controls.Add(Me.Panel196)
        TabPage2.Controls.Add(Me.Panel197)
        TabPage2.Controls.Add(Me.Panel198)
        TabPage2.Controls.Add(Me.Panel199)
        TabPage2.Controls.Add(Me.Panel200)
        TabPage2.Controls.Add(Me.Panel201)
        TabPage2.Controls.Add(Me.Panel202)
        TabPage2.Controls.Add(Me.Panel203)
        TabPage2.Controls.Add(Me.Panel204)
        TabPage2.Controls.Add(Me.Panel205)
        TabPage2.Controls.Add(Me.Panel174)
        TabPage2.Controls.Add(Me.Panel175)
        TabPage2.Controls.Add(Me.Panel176)
        TabPage2.Controls.Add(Me.Panel177)
        TabPage2.Controls.Add(Me.Panel178)
        TabPage2.Controls.Add(Me.Panel179)
        TabPage2.Controls.Add(Me.Panel180)
        TabPage2.Controls.Add(Me.Panel181)
        TabPage2.Controls.Add(Me.Panel182)
        TabPage2.Controls.Add(Me.Panel183)
        TabPage2.Controls.Add(Me.Panel184)
        TabPage2.Controls.Add(Me.Panel185)
        TabPage2.Controls.Add(Me.Panel186)
        TabPage2.Controls.Add(Me.Panel187)
        TabPage2.Controls.Add(Me.Panel188)
        TabPage2.Controls.Add(Me.Panel189)
        TabPage2.Controls.Add(Me.Panel158)
    End Sub

End Class
