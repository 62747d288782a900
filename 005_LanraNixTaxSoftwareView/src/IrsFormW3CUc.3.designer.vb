Partial Public Class IrsFormW3CUc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label79.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Location = New System.Drawing.Point(228, 22)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label79.Size = New System.Drawing.Size(61, 14)
        Me.Label79.TabIndex = 617
        Me.Label79.Text = "None apply"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(20, 1)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(142, 14)
        Me.Label19.TabIndex = 467
        Me.Label19.Text = "Federal income tax withheld"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.Color.Transparent
        Me.Label110.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label110.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label110.Location = New System.Drawing.Point(7, 22)
        Me.Label110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label110.Size = New System.Drawing.Size(107, 14)
        Me.Label110.TabIndex = 574
        Me.Label110.Text = "OMB No. 1545-0008"
        '
        'lbCMBNo
        '
        Me.lbCMBNo.AutoSize = True
        Me.lbCMBNo.BackColor = System.Drawing.Color.Transparent
        Me.lbCMBNo.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold)
        Me.lbCMBNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbCMBNo.Location = New System.Drawing.Point(7, 5)
        Me.lbCMBNo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbCMBNo.Name = "lbCMBNo"
        Me.lbCMBNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbCMBNo.Size = New System.Drawing.Size(119, 14)
        Me.lbCMBNo.TabIndex = 488
        Me.lbCMBNo.Text = "For Official Use Only:"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label42.Location = New System.Drawing.Point(1, 1)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(15, 16)
        Me.Label42.TabIndex = 476
        Me.Label42.Text = "e"
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label58.Location = New System.Drawing.Point(235, 0)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(15, 16)
        Me.Label58.TabIndex = 489
        Me.Label58.Text = "a"
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Transparent
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.cbbStateCorrect)
        Me.Panel29.Controls.Add(Me.Label89)
        Me.Panel29.Controls.Add(Me.txtStateIdCorrect)
        Me.Panel29.Controls.Add(Me.Label90)
        Me.Panel29.Location = New System.Drawing.Point(619, 169)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(205, 46)
        Me.Panel29.TabIndex = 633
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Transparent
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.txtEstablishmentCorrect)
        Me.Panel25.Controls.Add(Me.Label36)
        Me.Panel25.Controls.Add(Me.Label32)
        Me.Panel25.Location = New System.Drawing.Point(415, 169)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(205, 46)
        Me.Panel25.TabIndex = 630
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold)
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(251, 1)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(141, 14)
        Me.Label60.TabIndex = 490
        Me.Label60.Text = "Tax year/Form corrected"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(20, 1)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(140, 14)
        Me.Label31.TabIndex = 395
        Me.Label31.Text = "Social security tax withheld"
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Transparent
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.txtThirdPartyTaxReported)
        Me.Panel20.Controls.Add(Me.Label87)
        Me.Panel20.Controls.Add(Me.Label9)
        Me.Panel20.Location = New System.Drawing.Point(8, 509)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(205, 38)
        Me.Panel20.TabIndex = 632
        '
        'lblInstruction
        '
        Me.lblInstruction.AutoSize = True
        Me.lblInstruction.BackColor = System.Drawing.Color.Transparent
        Me.lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInstruction.Font = New System.Drawing.Font("Arial", 10.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblInstruction.ForeColor = System.Drawing.Color.Blue
        Me.lblInstruction.Location = New System.Drawing.Point(8, 828)
        Me.lblInstruction.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInstruction.Size = New System.Drawing.Size(216, 18)
        Me.lblInstruction.TabIndex = 573
        Me.lblInstruction.Text = "Official W-3C IRS Instructions"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(20, 1)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(113, 14)
        Me.Label29.TabIndex = 376
        Me.Label29.Text = "Medicare tax withheld"
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Transparent
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.txtTotalFormCount)
        Me.Panel23.Controls.Add(Me.Label35)
        Me.Panel23.Controls.Add(Me.Label25)
        Me.Panel23.Location = New System.Drawing.Point(8, 169)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(204, 46)
        Me.Panel23.TabIndex = 626
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(20, 1)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(72, 14)
        Me.Label27.TabIndex = 400
        Me.Label27.Text = "Allocated tips"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel38)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.cbbYearCorrect)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.Label60)
        Me.Panel1.Location = New System.Drawing.Point(8, 14)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(448, 43)
        Me.Panel1.TabIndex = 615
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel38.Controls.Add(Me.Label1)
        Me.Panel38.Location = New System.Drawing.Point(-1, -1)
        Me.Panel38.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(223, 43)
        Me.Panel38.TabIndex = 631
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(8, 7)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(210, 28)
        Me.Label1.TabIndex = 576
        Me.Label1.Text = "Click the Tax year drop-down list to select the year for W-3C tax."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(325, 16)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(58, 19)
        Me.Label4.TabIndex = 632
        Me.Label4.Text = "/ W-2C"
        '
        'cbbYearCorrect
        '
        Me.cbbYearCorrect.BackColor = System.Drawing.Color.White
        Me.cbbYearCorrect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbbYearCorrect.Font = New System.Drawing.Font("Courier New", 10.2!)
        Me.cbbYearCorrect.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbbYearCorrect.Location = New System.Drawing.Point(256, 15)
        Me.cbbYearCorrect.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbbYearCorrect.Name = "cbbYearCorrect"
        Me.cbbYearCorrect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbbYearCorrect.Size = New System.Drawing.Size(63, 25)
        Me.cbbYearCorrect.TabIndex = 576
        Me.cbbYearCorrect.TabStop = False
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label86.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label86.Location = New System.Drawing.Point(1, 1)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label86.Size = New System.Drawing.Size(15, 16)
        Me.Label86.TabIndex = 575
        Me.Label86.Text = "7"
        '
        'txtFilerEIN
        '
        Me.txtFilerEIN.AcceptsReturn = True
        Me.txtFilerEIN.BackColor = System.Drawing.Color.White
        Me.txtFilerEIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerEIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerEIN.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerEIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerEIN.Location = New System.Drawing.Point(21, 22)
        Me.txtFilerEIN.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtFilerEIN.MaxLength = 10
        Me.txtFilerEIN.Name = "txtFilerEIN"
        Me.txtFilerEIN.ReadOnly = True
        Me.txtFilerEIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerEIN.Size = New System.Drawing.Size(151, 14)
        Me.txtFilerEIN.TabIndex = 624
        Me.txtFilerEIN.TabStop = False
        Me.txtFilerEIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label41.Location = New System.Drawing.Point(18, 2)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(179, 14)
        Me.Label41.TabIndex = 625
        Me.Label41.Text = "Employer identification number (EIN)"
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Transparent
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label42)
        Me.Panel21.Controls.Add(Me.Label41)
        Me.Panel21.Controls.Add(Me.txtFilerEIN)
        Me.Panel21.Location = New System.Drawing.Point(211, 169)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(205, 46)
        Me.Panel21.TabIndex = 627
        '
        'txtWagesReported
        '
        Me.txtWagesReported.AcceptsReturn = True
        Me.txtWagesReported.BackColor = System.Drawing.Color.White
        Me.txtWagesReported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWagesReported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWagesReported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtWagesReported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWagesReported.Location = New System.Drawing.Point(32, 304)
        Me.txtWagesReported.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtWagesReported.MaxLength = 21
        Me.txtWagesReported.Name = "txtWagesReported"
        Me.txtWagesReported.ReadOnly = True
        Me.txtWagesReported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWagesReported.Size = New System.Drawing.Size(151, 14)
        Me.txtWagesReported.TabIndex = 618
        Me.txtWagesReported.TabStop = False
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Transparent
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Label33)
        Me.Panel18.Controls.Add(Me.txtDependentCareReported)
        Me.Panel18.Controls.Add(Me.Label18)
        Me.Panel18.Location = New System.Drawing.Point(415, 435)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(205, 38)
        Me.Panel18.TabIndex = 613
        '
        'txtDependentCareReported
        '
        Me.txtDependentCareReported.AcceptsReturn = True
        Me.txtDependentCareReported.BackColor = System.Drawing.Color.White
        Me.txtDependentCareReported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDependentCareReported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDependentCareReported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtDependentCareReported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDependentCareReported.Location = New System.Drawing.Point(21, 16)
        Me.txtDependentCareReported.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtDependentCareReported.MaxLength = 21
        Me.txtDependentCareReported.Name = "txtDependentCareReported"
        Me.txtDependentCareReported.ReadOnly = True
        Me.txtDependentCareReported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDependentCareReported.Size = New System.Drawing.Size(151, 14)
        Me.txtDependentCareReported.TabIndex = 507
        Me.txtDependentCareReported.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.txtFilerName)
        Me.Panel2.Controls.Add(Me.txtFilerAddressCityStateZip)
        Me.Panel2.Controls.Add(Me.txtFilerAddressLine2)
        Me.Panel2.Controls.Add(Me.txtFilerAddressLine1)
        Me.Panel2.Location = New System.Drawing.Point(8, 56)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(343, 114)
        Me.Panel2.TabIndex = 602
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(15, 2)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(203, 14)
        Me.Label11.TabIndex = 520
        Me.Label11.Text = "Employer’s name, address, and ZIP code"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(1, 2)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(15, 16)
        Me.Label6.TabIndex = 521
        Me.Label6.Text = "b"
        '
        'txtFilerName
        '
        Me.txtFilerName.AcceptsReturn = True
        Me.txtFilerName.BackColor = System.Drawing.Color.White
        Me.txtFilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerName.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerName.Location = New System.Drawing.Point(7, 26)
        Me.txtFilerName.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtFilerName.MaxLength = 0
        Me.txtFilerName.Name = "txtFilerName"
        Me.txtFilerName.ReadOnly = True
        Me.txtFilerName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerName.Size = New System.Drawing.Size(315, 14)
        Me.txtFilerName.TabIndex = 519
        Me.txtFilerName.TabStop = False
        '
        'txtFilerAddressCityStateZip
        '
        Me.txtFilerAddressCityStateZip.AcceptsReturn = True
        Me.txtFilerAddressCityStateZip.BackColor = System.Drawing.Color.White
        Me.txtFilerAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerAddressCityStateZip.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerAddressCityStateZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerAddressCityStateZip.Location = New System.Drawing.Point(7, 86)
        Me.txtFilerAddressCityStateZip.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtFilerAddressCityStateZip.MaxLength = 0
        Me.txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        Me.txtFilerAddressCityStateZip.ReadOnly = True
        Me.txtFilerAddressCityStateZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressCityStateZip.Size = New System.Drawing.Size(315, 14)
        Me.txtFilerAddressCityStateZip.TabIndex = 592
        Me.txtFilerAddressCityStateZip.TabStop = False
        '
        'txtFilerAddressLine2
        '
        Me.txtFilerAddressLine2.AcceptsReturn = True
        Me.txtFilerAddressLine2.BackColor = System.Drawing.Color.White
        Me.txtFilerAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerAddressLine2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerAddressLine2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerAddressLine2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerAddressLine2.Location = New System.Drawing.Point(7, 66)
        Me.txtFilerAddressLine2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtFilerAddressLine2.MaxLength = 0
        Me.txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        Me.txtFilerAddressLine2.ReadOnly = True
        Me.txtFilerAddressLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressLine2.Size = New System.Drawing.Size(315, 14)
        Me.txtFilerAddressLine2.TabIndex = 591
        Me.txtFilerAddressLine2.TabStop = False
        '
        'txtFilerAddressLine1
        '
        Me.txtFilerAddressLine1.AcceptsReturn = True
        Me.txtFilerAddressLine1.BackColor = System.Drawing.Color.White
        Me.txtFilerAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerAddressLine1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerAddressLine1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerAddressLine1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerAddressLine1.Location = New System.Drawing.Point(7, 46)
        Me.txtFilerAddressLine1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtFilerAddressLine1.MaxLength = 0
        Me.txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        Me.txtFilerAddressLine1.ReadOnly = True
        Me.txtFilerAddressLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressLine1.Size = New System.Drawing.Size(315, 14)
        Me.txtFilerAddressLine1.TabIndex = 590
        Me.txtFilerAddressLine1.TabStop = False
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Transparent
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.txtDeferredCompReported)
        Me.Panel19.Controls.Add(Me.Label7)
        Me.Panel19.Controls.Add(Me.Label21)
        Me.Panel19.Location = New System.Drawing.Point(415, 472)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(205, 38)
        Me.Panel19.TabIndex = 614
        '
        'txtDeferredCompReported
        '
        Me.txtDeferredCompReported.AcceptsReturn = True
        Me.txtDeferredCompReported.BackColor = System.Drawing.Color.White
        Me.txtDeferredCompReported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDeferredCompReported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDeferredCompReported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtDeferredCompReported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDeferredCompReported.Location = New System.Drawing.Point(21, 16)
        Me.txtDeferredCompReported.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtDeferredCompReported.MaxLength = 21
        Me.txtDeferredCompReported.Name = "txtDeferredCompReported"
        Me.txtDeferredCompReported.ReadOnly = True
        Me.txtDeferredCompReported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDeferredCompReported.Size = New System.Drawing.Size(151, 14)
        Me.txtDeferredCompReported.TabIndex = 508
        Me.txtDeferredCompReported.TabStop = False
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(1, 1)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(17, 16)
        Me.Label24.TabIndex = 621
        Me.Label24.Text = "1"
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Transparent
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.Label26)
        Me.Panel22.Controls.Add(Me.Panel66)
        Me.Panel22.Location = New System.Drawing.Point(415, 509)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(205, 38)
        Me.Panel22.TabIndex = 631
        '
        'Panel66
        '
        Me.Panel66.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel66.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel66.Location = New System.Drawing.Point(-1, -1)
        Me.Panel66.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(205, 38)
        Me.Panel66.TabIndex = 1505
        Me.Panel66.TabStop = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label110)
        Me.Panel5.Controls.Add(Me.lbCMBNo)
        Me.Panel5.Location = New System.Drawing.Point(454, 14)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(370, 43)
        Me.Panel5.TabIndex = 616
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(1, 1)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(15, 16)
        Me.Label15.TabIndex = 620
        Me.Label15.Text = "2"
        '
        'txtMedicareWagesReported
        '
        Me.txtMedicareWagesReported.AcceptsReturn = True
        Me.txtMedicareWagesReported.BackColor = System.Drawing.Color.White
        Me.txtMedicareWagesReported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMedicareWagesReported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMedicareWagesReported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtMedicareWagesReported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMedicareWagesReported.Location = New System.Drawing.Point(32, 378)
        Me.txtMedicareWagesReported.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtMedicareWagesReported.MaxLength = 21
        Me.txtMedicareWagesReported.Name = "txtMedicareWagesReported"
        Me.txtMedicareWagesReported.ReadOnly = True
        Me.txtMedicareWagesReported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMedicareWagesReported.Size = New System.Drawing.Size(151, 14)
        Me.txtMedicareWagesReported.TabIndex = 586
        Me.txtMedicareWagesReported.TabStop = False
        '
        'txtSSwagesReported
        '
        Me.txtSSwagesReported.AcceptsReturn = True
        Me.txtSSwagesReported.BackColor = System.Drawing.Color.White
        Me.txtSSwagesReported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSSwagesReported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSSwagesReported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtSSwagesReported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSSwagesReported.Location = New System.Drawing.Point(32, 341)
        Me.txtSSwagesReported.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtSSwagesReported.MaxLength = 21
        Me.txtSSwagesReported.Name = "txtSSwagesReported"
        Me.txtSSwagesReported.ReadOnly = True
        Me.txtSSwagesReported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSSwagesReported.Size = New System.Drawing.Size(151, 14)
        Me.txtSSwagesReported.TabIndex = 585
        Me.txtSSwagesReported.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(0, 1)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(18, 14)
        Me.Label20.TabIndex = 597
        Me.Label20.Text = "11"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(1, 1)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(17, 16)
        Me.Label13.TabIndex = 595
        Me.Label13.Text = "6"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Transparent
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.txtNonqualifiedPlansReported)
        Me.Panel12.Controls.Add(Me.Label57)
        Me.Panel12.Controls.Add(Me.Label125)
        Me.Panel12.Location = New System.Drawing.Point(8, 472)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(205, 38)
        Me.Panel12.TabIndex = 608
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Location = New System.Drawing.Point(20, 1)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(95, 14)
        Me.Label57.TabIndex = 658
        Me.Label57.Text = "Nonqualified plans"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label125.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label125.Location = New System.Drawing.Point(0, 1)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label125.Size = New System.Drawing.Size(18, 14)
        Me.Label125.TabIndex = 657
        Me.Label125.Text = "11"
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label46.Location = New System.Drawing.Point(1, 1)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(17, 16)
        Me.Label46.TabIndex = 599
        Me.Label46.Text = "3"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label45)
        Me.Panel8.Controls.Add(Me.Label46)
        Me.Panel8.Location = New System.Drawing.Point(8, 324)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(205, 38)
        Me.Panel8.TabIndex = 604
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(1, 1)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(15, 16)
        Me.Label16.TabIndex = 600
        Me.Label16.Text = "8"
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label70.Location = New System.Drawing.Point(1, 1)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label70.Size = New System.Drawing.Size(15, 16)
        Me.Label70.TabIndex = 596
        Me.Label70.Text = "4"
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label85.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label85.Location = New System.Drawing.Point(1, 1)
        Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label85.Size = New System.Drawing.Size(15, 16)
        Me.Label85.TabIndex = 594
        Me.Label85.Text = "5"
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Transparent
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label15)
        Me.Panel14.Controls.Add(Me.txtFederalTaxReported)
        Me.Panel14.Controls.Add(Me.Label19)
        Me.Panel14.Location = New System.Drawing.Point(415, 287)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(205, 38)
        Me.Panel14.TabIndex = 623
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Transparent
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.txtSStaxReported)
        Me.Panel15.Controls.Add(Me.Label70)
        Me.Panel15.Controls.Add(Me.Label31)
        Me.Panel15.Location = New System.Drawing.Point(415, 324)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(205, 38)
        Me.Panel15.TabIndex = 610
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Transparent
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.txtMedicareTaxReported)
        Me.Panel16.Controls.Add(Me.Label29)
        Me.Panel16.Controls.Add(Me.Label13)
        Me.Panel16.Location = New System.Drawing.Point(415, 361)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(205, 38)
        Me.Panel16.TabIndex = 611
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Transparent
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Label16)
        Me.Panel17.Controls.Add(Me.txtAllocatedTipsReported)
        Me.Panel17.Controls.Add(Me.Label27)
        Me.Panel17.Location = New System.Drawing.Point(415, 398)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(205, 38)
        Me.Panel17.TabIndex = 612
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label28)
        Me.Panel9.Controls.Add(Me.Label85)
        Me.Panel9.Location = New System.Drawing.Point(8, 361)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(205, 38)
        Me.Panel9.TabIndex = 605
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label22)
        Me.Panel6.Controls.Add(Me.Label24)
        Me.Panel6.Location = New System.Drawing.Point(8, 287)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(205, 38)
        Me.Panel6.TabIndex = 622
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label17)
        Me.Panel11.Controls.Add(Me.Panel26)
        Me.Panel11.Location = New System.Drawing.Point(8, 435)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(205, 38)
        Me.Panel11.TabIndex = 607
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Location = New System.Drawing.Point(-1, -1)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(204, 39)
        Me.Panel26.TabIndex = 1504
        Me.Panel26.TabStop = True
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label86)

    End Sub
End Class
