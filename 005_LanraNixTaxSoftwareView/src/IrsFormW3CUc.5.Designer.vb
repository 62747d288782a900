Partial Class IrsFormW3CUc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Label144.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label144.Size = New Size(19, 14)
        Label144.TabIndex = 369
        Label144.Text = "10"
        '
        'Panel57
        '
        Panel57.BackColor = Color.Transparent
        Panel57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel57.Controls.Add(txtDeferredCompCorrect)
        Panel57.Controls.Add(Label147)
        Panel57.Controls.Add(Label148)
        Panel57.Location = New Point(619, 472)
        Panel57.Margin = New Padding(4)
        Panel57.Name = "Panel57"
        Panel57.Size = New Size(205, 38)
        Panel57.TabIndex = 668
        '
        'txtDeferredCompCorrect
        '
        txtDeferredCompCorrect.AcceptsReturn = True
        txtDeferredCompCorrect.BackColor = Color.White
        txtDeferredCompCorrect.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtDeferredCompCorrect.Cursor = Cursors.IBeam
        txtDeferredCompCorrect.Font = New Font("Courier New", 9.0!)
        txtDeferredCompCorrect.ForeColor = SystemColors.WindowText
        txtDeferredCompCorrect.Location = New Point(21, 16)
        txtDeferredCompCorrect.Margin = New Padding(4)
        txtDeferredCompCorrect.MaxLength = 21
        txtDeferredCompCorrect.Name = "txtDeferredCompCorrect"
        txtDeferredCompCorrect.ReadOnly = True
        txtDeferredCompCorrect.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtDeferredCompCorrect.Size = New Size(151, 14)
        txtDeferredCompCorrect.TabIndex = 508
        txtDeferredCompCorrect.TabStop = False
        '
        'Label147
        '
        Label147.AutoSize = True
        Label147.BackColor = Color.Transparent
        Label147.Font = New Font("Arial", 7.8!)
        Label147.ForeColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label147.Location = New Point(25, 1)
        Label147.Margin = New Padding(4, 0, 4, 0)
        Label147.Name = "Label147"
        Label147.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label147.Size = New Size(120, 14)
        Label147.TabIndex = 427
        Label147.Text = "Deferred compensation"
        '
        'Label148
        '
        Label148.BackColor = Color.Transparent
        Label148.Font = New Font("Arial", 8.25!, FontStyle.Bold)
        Label148.ForeColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label148.Location = New Point(0, 1)
        Label148.Margin = New Padding(4, 0, 4, 0)
        Label148.Name = "Label148"
        Label148.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label148.Size = New Size(31, 16)
        Label148.TabIndex = 371
        Label148.Text = "12a"
        '
        'Panel58
        '
        Panel58.BackColor = Color.Transparent
        Panel58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel58.Controls.Add(Label149)
        Panel58.Controls.Add(Panel67)
        Panel58.Location = New Point(619, 509)
        Panel58.Margin = New Padding(4)
        Panel58.Name = "Panel58"
        Panel58.Size = New Size(205, 38)
        Panel58.TabIndex = 670
        '
        'Label149
        '
        Label149.AutoSize = True
        Label149.BackColor = Color.Transparent
        Label149.Font = New Font("Arial", 8.25!, FontStyle.Bold)
        Label149.ForeColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label149.Location = New Point(0, 0)
        Label149.Margin = New Padding(4, 0, 4, 0)
        Label149.Name = "Label149"
        Label149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label149.Size = New Size(26, 14)
        Label149.TabIndex = 492
        Label149.Text = "12b"
        '
        'Panel67
        '
        Panel67.BackColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Panel67.BackgroundImageLayout = ImageLayout.Zoom
        Panel67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel67.Location = New Point(-1, -1)
        Panel67.Margin = New Padding(4)
        Panel67.Name = "Panel67"
        Panel67.Size = New Size(205, 38)
        Panel67.TabIndex = 1505
        Panel67.TabStop = True
        '
        'Panel59
        '
        Panel59.BackColor = Color.Transparent
        Panel59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel59.Controls.Add(Label150)
        Panel59.Controls.Add(txtFederalTaxCorrect)
        Panel59.Controls.Add(Label152)
        Panel59.Location = New Point(619, 287)
        Panel59.Margin = New Padding(4)
        Panel59.Name = "Panel59"
        Panel59.Size = New Size(205, 38)
        Panel59.TabIndex = 669
        '
        'Label150
        '
        Label150.BackColor = Color.Transparent
        Label150.Font = New Font("Arial", 8.25!, FontStyle.Bold)
        Label150.ForeColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label150.Location = New Point(1, 1)
        Label150.Margin = New Padding(4, 0, 4, 0)
        Label150.Name = "Label150"
        Label150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label150.Size = New Size(15, 16)
        Label150.TabIndex = 620
        Label150.Text = "2"
        '
        'txtFederalTaxCorrect
        '
        txtFederalTaxCorrect.AcceptsReturn = True
        txtFederalTaxCorrect.BackColor = Color.White
        txtFederalTaxCorrect.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtFederalTaxCorrect.Cursor = Cursors.IBeam
        txtFederalTaxCorrect.Font = New Font("Courier New", 9.0!)
        txtFederalTaxCorrect.ForeColor = SystemColors.WindowText
        txtFederalTaxCorrect.Location = New Point(21, 16)
        txtFederalTaxCorrect.Margin = New Padding(4)
        txtFederalTaxCorrect.MaxLength = 21
        txtFederalTaxCorrect.Name = "txtFederalTaxCorrect"
        txtFederalTaxCorrect.ReadOnly = True
        txtFederalTaxCorrect.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtFederalTaxCorrect.Size = New Size(151, 14)
        txtFederalTaxCorrect.TabIndex = 464
        txtFederalTaxCorrect.TabStop = False
        '
        'Label152
        '
        Label152.AutoSize = True
        Label152.BackColor = Color.Transparent
        Label152.Font = New Font("Arial", 7.8!)
        Label152.ForeColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label152.Location = New Point(20, 1)
        Label152.Margin = New Padding(4, 0, 4, 0)
        Label152.Name = "Label152"
        Label152.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label152.Size = New Size(142, 14)
        Label152.TabIndex = 467
        Label152.Text = "Federal income tax withheld"
        '
        'Panel60
        '
        Panel60.BackColor = Color.Transparent
        Panel60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel60.Controls.Add(txtSStaxCorrect)
        Panel60.Controls.Add(Label153)
        Panel60.Controls.Add(Label155)
        Panel60.Location = New Point(619, 324)
        Panel60.Margin = New Padding(4)
        Panel60.Name = "Panel60"
        Panel60.Size = New Size(205, 38)
        Panel60.TabIndex = 664
        '
        'txtSStaxCorrect
        '
        txtSStaxCorrect.AcceptsReturn = True
        txtSStaxCorrect.BackColor = Color.White
        txtSStaxCorrect.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtSStaxCorrect.Cursor = Cursors.IBeam
        txtSStaxCorrect.Font = New Font("Courier New", 9.0!)
        txtSStaxCorrect.ForeColor = SystemColors.WindowText
        txtSStaxCorrect.Location = New Point(21, 16)
        txtSStaxCorrect.Margin = New Padding(4)
        txtSStaxCorrect.MaxLength = 21
        txtSStaxCorrect.Name = "txtSStaxCorrect"
        txtSStaxCorrect.ReadOnly = True
        txtSStaxCorrect.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtSStaxCorrect.Size = New Size(151, 14)
        txtSStaxCorrect.TabIndex = 316
        txtSStaxCorrect.TabStop = False
        '
        'Label153
        '
        Label153.BackColor = Color.Transparent
        Label153.Font = New Font("Arial", 8.25!, FontStyle.Bold)
        Label153.ForeColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label153.Location = New Point(1, 1)
        Label153.Margin = New Padding(4, 0, 4, 0)
        Label153.Name = "Label153"
        Label153.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label153.Size = New Size(15, 16)
        Label153.TabIndex = 596
        Label153.Text = "4"
        '
        'Label155
        '
        Label155.AutoSize = True
        Label155.BackColor = Color.Transparent
        Label155.Font = New Font("Arial", 7.8!)
        Label155.ForeColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label155.Location = New Point(20, 1)
        Label155.Margin = New Padding(4, 0, 4, 0)
        Label155.Name = "Label155"
        Label155.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label155.Size = New Size(140, 14)
        Label155.TabIndex = 395
        Label155.Text = "Social security tax withheld"
        '
        'Panel61
        '
        Panel61.BackColor = Color.Transparent
        Panel61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel61.Controls.Add(txtMedicareTaxCorrect)
        Panel61.Controls.Add(Label157)
        Panel61.Controls.Add(Label158)
        Panel61.Location = New Point(619, 361)
        Panel61.Margin = New Padding(4)
        Panel61.Name = "Panel61"
        Panel61.Size = New Size(205, 38)
        Panel61.TabIndex = 665
        '
        'txtMedicareTaxCorrect
        '
        txtMedicareTaxCorrect.AcceptsReturn = True
        txtMedicareTaxCorrect.BackColor = Color.White
        txtMedicareTaxCorrect.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtMedicareTaxCorrect.Cursor = Cursors.IBeam
        txtMedicareTaxCorrect.Font = New Font("Courier New", 9.0!)
        txtMedicareTaxCorrect.ForeColor = SystemColors.WindowText
        txtMedicareTaxCorrect.Location = New Point(21, 16)
        txtMedicareTaxCorrect.Margin = New Padding(4)
        txtMedicareTaxCorrect.MaxLength = 21
        txtMedicareTaxCorrect.Name = "txtMedicareTaxCorrect"
        txtMedicareTaxCorrect.ReadOnly = True
        txtMedicareTaxCorrect.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtMedicareTaxCorrect.Size = New Size(151, 14)
        txtMedicareTaxCorrect.TabIndex = 318
        txtMedicareTaxCorrect.TabStop = False
        '
        'Label157
        '
        Label157.AutoSize = True
        Label157.BackColor = Color.Transparent
        Label157.Font = New Font("Arial", 7.8!)
        Label157.ForeColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label157.Location = New Point(20, 1)
        Label157.Margin = New Padding(4, 0, 4, 0)
        Label157.Name = "Label157"
        Label157.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label157.Size = New Size(113, 14)
        Label157.TabIndex = 376
        Label157.Text = "Medicare tax withheld"
        '
        'Label158
        '
        Label158.BackColor = Color.Transparent
        Label158.Font = New Font("Arial", 8.25!, FontStyle.Bold)
        Label158.ForeColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label158.Location = New Point(1, 1)
        Label158.Margin = New Padding(4, 0, 4, 0)
        Label158.Name = "Label158"
        Label158.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label158.Size = New Size(17, 16)
        Label158.TabIndex = 595
        Label158.Text = "6"
        '
        'Panel62
        '
        Panel62.BackColor = Color.Transparent
        Panel62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel62.Controls.Add(Label160)
        Panel62.Controls.Add(txtAllocatedTipsCorrect)
        Panel62.Controls.Add(Label161)
        Panel62.Location = New Point(619, 398)
        Panel62.Margin = New Padding(4)
        Panel62.Name = "Panel62"
        Panel62.Size = New Size(205, 38)
        Panel62.TabIndex = 666
        '
        'Label160
        '
        Label160.BackColor = Color.Transparent
        Label160.Font = New Font("Arial", 8.25!, FontStyle.Bold)
        Label160.ForeColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label160.Location = New Point(1, 1)
        Label160.Margin = New Padding(4, 0, 4, 0)
        Label160.Name = "Label160"
        Label160.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label160.Size = New Size(15, 16)
        Label160.TabIndex = 600
        Label160.Text = "8"
        '
        'txtAllocatedTipsCorrect
        '
        txtAllocatedTipsCorrect.AcceptsReturn = True
        txtAllocatedTipsCorrect.BackColor = Color.White
        txtAllocatedTipsCorrect.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtAllocatedTipsCorrect.Cursor = Cursors.IBeam
        txtAllocatedTipsCorrect.Font = New Font("Courier New", 9.0!)
        txtAllocatedTipsCorrect.ForeColor = SystemColors.WindowText
        txtAllocatedTipsCorrect.Location = New Point(21, 16)
        txtAllocatedTipsCorrect.Margin = New Padding(4)
        txtAllocatedTipsCorrect.MaxLength = 21
        txtAllocatedTipsCorrect.Name = "txtAllocatedTipsCorrect"
        txtAllocatedTipsCorrect.ReadOnly = True
        txtAllocatedTipsCorrect.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtAllocatedTipsCorrect.Size = New Size(151, 14)
        txtAllocatedTipsCorrect.TabIndex = 320
        txtAllocatedTipsCorrect.TabStop = False
        '
        'Label161
        '
        Label161.AutoSize = True
        Label161.BackColor = Color.Transparent
        Label161.Font = New Font("Arial", 7.8!)
        Label161.ForeColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label161.Location = New Point(20, 1)
        Label161.Margin = New Padding(4, 0, 4, 0)
        Label161.Name = "Label161"
        Label161.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label161.Size = New Size(72, 14)
        Label161.TabIndex = 400
        Label161.Text = "Allocated tips"
        '
        'Panel4
        '
        Panel4.BackColor = Color.Transparent
        Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel4.Controls.Add(txtEstablishmentReported)
        Panel4.Controls.Add(Label8)
        Panel4.Controls.Add(Label37)
        Panel4.Location = New Point(415, 214)
        Panel4.Margin = New Padding(4)
        Panel4.Name = "Panel4"
        Panel4.Size = New Size(205, 38)
        Panel4.TabIndex = 673
        '
        'txtEstablishmentReported
        '
        txtEstablishmentReported.AcceptsReturn = True
        txtEstablishmentReported.BackColor = Color.White
        txtEstablishmentReported.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtEstablishmentReported.Cursor = Cursors.IBeam
        txtEstablishmentReported.Font = New Font("Courier New", 9.0!)
        txtEstablishmentReported.ForeColor = SystemColors.WindowText
        txtEstablishmentReported.Location = New Point(21, 16)
        txtEstablishmentReported.Margin = New Padding(4)
        txtEstablishmentReported.MaxLength = 11
        txtEstablishmentReported.Name = "txtEstablishmentReported"
        txtEstablishmentReported.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtEstablishmentReported.Size = New Size(151, 14)
        txtEstablishmentReported.TabIndex = 576
        txtEstablishmentReported.TabStop = False
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = Color.Transparent
        Label8.Font = New Font("Arial", 7.8!)
        Label8.ForeColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label8.Location = New Point(18, 1)
        Label8.Margin = New Padding(4, 0, 4, 0)
        Label8.Name = "Label8"
        Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label8.Size = New Size(158, 14)
        Label8.TabIndex = 576
        Label8.Text = "Incorrect establishment number"
        '
        'Label37
        '
        Label37.BackColor = Color.Transparent
        Label37.Font = New Font("Arial", 8.25!, FontStyle.Bold)
        Label37.ForeColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label37.Location = New Point(3, 1)
        Label37.Margin = New Padding(4, 0, 4, 0)
        Label37.Name = "Label37"
        Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label37.Size = New Size(15, 16)
        Label37.TabIndex = 476
        Label37.Text = "i"
        '
        'Panel63
        '
        Panel63.BackColor = Color.Transparent
        Panel63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel63.Controls.Add(txtStateReported)
        Panel63.Controls.Add(txtStateIdReported)
        Panel63.Controls.Add(Label162)
        Panel63.Controls.Add(Label163)
        Panel63.Location = New Point(619, 214)
        Panel63.Margin = New Padding(4)
        Panel63.Name = "Panel63"
        Panel63.Size = New Size(205, 38)
        Panel63.TabIndex = 674
        '
        'txtStateReported
        '
        txtStateReported.AcceptsReturn = True
        txtStateReported.BackColor = Color.White
        txtStateReported.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtStateReported.Cursor = Cursors.IBeam
        txtStateReported.Font = New Font("Courier New", 9.0!)
        txtStateReported.ForeColor = SystemColors.WindowText
        txtStateReported.Location = New Point(10, 16)
        txtStateReported.Margin = New Padding(4)
        txtStateReported.MaxLength = 11
        txtStateReported.Name = "txtStateReported"
        txtStateReported.ReadOnly = True
        txtStateReported.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtStateReported.Size = New Size(36, 14)
        txtStateReported.TabIndex = 577
        txtStateReported.TabStop = False
        '
        'txtStateIdReported
        '
        txtStateIdReported.AcceptsReturn = True
        txtStateIdReported.BackColor = Color.White
        txtStateIdReported.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtStateIdReported.Cursor = Cursors.IBeam
        txtStateIdReported.Font = New Font("Courier New", 9.0!)
        txtStateIdReported.ForeColor = SystemColors.WindowText
        txtStateIdReported.Location = New Point(52, 16)
        txtStateIdReported.Margin = New Padding(4)
        txtStateIdReported.MaxLength = 11
        txtStateIdReported.Name = "txtStateIdReported"
        txtStateIdReported.ReadOnly = True
        txtStateIdReported.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtStateIdReported.Size = New Size(134, 14)
        txtStateIdReported.TabIndex = 576
        txtStateIdReported.TabStop = False
        '
        'Label162
        '
        Label162.AutoSize = True
        Label162.BackColor = Color.Transparent
        Label162.Font = New Font("Arial", 7.8!)
        Label162.ForeColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label162.Location = New Point(18, 1)
        Label162.Margin = New Padding(4, 0, 4, 0)
        Label162.Name = "Label162"
        Label162.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label162.Size = New Size(183, 14)
        Label162.TabIndex = 576
        Label162.Text = "Employer's incorrect state ID number"
        '
        'Label163
        '
        Label163.BackColor = Color.Transparent
        Label163.Font = New Font("Arial", 8.25!, FontStyle.Bold)
        Label163.ForeColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label163.Location = New Point(3, 1)
        Label163.Margin = New Padding(4, 0, 4, 0)
        Label163.Name = "Label163"
        Label163.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label163.Size = New Size(15, 16)
        Label163.TabIndex = 476
        Label163.Text = "j"
        '
        'Panel3
        '
        Panel3.BackColor = Color.Transparent
        Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel3.Controls.Add(txtExplanation2)
        Panel3.Controls.Add(txtExplanation1)
        Panel3.Controls.Add(Label23)
        Panel3.Location = New Point(8, 620)
        Panel3.Margin = New Padding(4)
        Panel3.Name = "Panel3"
        Panel3.Size = New Size(816, 55)
        Panel3.TabIndex = 675
        '
        'txtExplanation2
        '
        txtExplanation2.AcceptsReturn = True
        txtExplanation2.BackColor = Color.White
        txtExplanation2.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtExplanation2.Cursor = Cursors.IBeam
        txtExplanation2.Font = New Font("Courier New", 9.0!)
        txtExplanation2.ForeColor = SystemColors.WindowText
        txtExplanation2.Location = New Point(18, 34)
        txtExplanation2.Margin = New Padding(4)
        txtExplanation2.MaxLength = 75
        txtExplanation2.Name = "txtExplanation2"
        txtExplanation2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtExplanation2.Size = New Size(735, 14)
        txtExplanation2.TabIndex = 599
        txtExplanation2.TabStop = False
        '
        'txtExplanation1
        '
        txtExplanation1.AcceptsReturn = True
        txtExplanation1.BackColor = Color.White
        txtExplanation1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtExplanation1.Cursor = Cursors.IBeam
        txtExplanation1.Font = New Font("Courier New", 9.0!)
        txtExplanation1.ForeColor = SystemColors.WindowText
        txtExplanation1.Location = New Point(18, 16)
        txtExplanation1.Margin = New Padding(4)
        txtExplanation1.MaxLength = 75
        txtExplanation1.Name = "txtExplanation1"
        txtExplanation1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtExplanation1.Size = New Size(735, 14)
        txtExplanation1.TabIndex = 598
        txtExplanation1.TabStop = False
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.BackColor = Color.Transparent
        Label23.Font = New Font("Arial", 8.25!, FontStyle.Bold)
        Label23.ForeColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label23.Location = New Point(4, 1)
        Label23.Margin = New Padding(4, 0, 4, 0)
        Label23.Name = "Label23"
        Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label23.Size = New Size(139, 14)
        Label23.TabIndex = 597
        Label23.Text = "Explain decreases here:"
        '
        'Panel13
        '
        Panel13.BackColor = Color.Transparent
        Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel13.Controls.Add(Label47)
        Panel13.Controls.Add(Label38)
        Panel13.Controls.Add(cbIsNo)
        Panel13.Controls.Add(cbIsYes)
        Panel13.Controls.Add(Label34)
        Panel13.Location = New Point(8, 674)
        Panel13.Margin = New Padding(4)
        Panel13.Name = "Panel13"
        Panel13.Size = New Size(816, 23)
        Panel13.TabIndex = 676
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.BackColor = Color.Transparent
        Label47.Font = New Font("Arial", 8.25!)
        Label47.ForeColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label47.Location = New Point(696, 4)
        Label47.Margin = New Padding(4, 0, 4, 0)
        Label47.Name = "Label47"
        Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label47.Size = New Size(20, 14)
        Label47.TabIndex = 609
        Label47.Text = "No"
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.BackColor = Color.Transparent
        Label38.Font = New Font("Arial", 8.25!)
        Label38.ForeColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label38.Location = New Point(627, 4)
        Label38.Margin = New Padding(4, 0, 4, 0)
        Label38.Name = "Label38"
        Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label38.Size = New Size(26, 14)
        Label38.TabIndex = 608
        Label38.Text = "Yes"
        '
        'cbIsNo
        '
        cbIsNo.AutoSize = True
        cbIsNo.Location = New Point(676, 4)
        cbIsNo.Margin = New Padding(4)
        cbIsNo.Name = "cbIsNo"
        cbIsNo.Size = New Size(15, 14)
        cbIsNo.TabIndex = 607
        cbIsNo.TabStop = False
        cbIsNo.UseVisualStyleBackColor = True
        '
        'cbIsYes
        '
        cbIsYes.AutoSize = True
        cbIsYes.Location = New Point(606, 4)
        cbIsYes.Margin = New Padding(4)
        cbIsYes.Name = "cbIsYes"
        cbIsYes.Size = New Size(15, 14)
        cbIsYes.TabIndex = 606
        cbIsYes.TabStop = False
        cbIsYes.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.BackColor = Color.Transparent
        Label34.Font = New Font("Arial", 8.25!)
        Label34.ForeColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label34.Location = New Point(4, 4)
        Label34.Margin = New Padding(4, 0, 4, 0)
        Label34.Name = "Label34"
        Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label34.Size = New Size(487, 14)
        Label34.TabIndex = 492
        Label34.Text = "Has an adjustment been made on an employment tax return filed with the Internal Re" &
    "venue Service?"
        '
        'Panel64
        '
        Panel64.BackColor = Color.Transparent
        Panel64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel64.Controls.Add(dptReturnDate)
        Panel64.Controls.Add(Label166)
        Panel64.Location = New Point(8, 696)
        Panel64.Margin = New Padding(4)
        Panel64.Name = "Panel64"
        Panel64.Size = New Size(816, 23)
        Panel64.TabIndex = 677
        '
        'dptReturnDate
        '
        dptReturnDate.AcceptsReturn = True
        dptReturnDate.BackColor = Color.White
        dptReturnDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        dptReturnDate.Cursor = Cursors.IBeam
        dptReturnDate.Font = New Font("Courier New", 9.0!)
        dptReturnDate.ForeColor = SystemColors.WindowText
        dptReturnDate.Location = New Point(249, 4)
        dptReturnDate.Margin = New Padding(4)
        dptReturnDate.MaxLength = 10
        dptReturnDate.Name = "dptReturnDate"
        dptReturnDate.ReadOnly = True
        dptReturnDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        dptReturnDate.Size = New Size(140, 14)
        dptReturnDate.TabIndex = 610
        dptReturnDate.TabStop = False
        dptReturnDate.TextAlign = HorizontalAlignment.Center
        '
        'Label166
        '
        Label166.AutoSize = True
        Label166.BackColor = Color.Transparent
        Label166.Font = New Font("Arial", 8.25!)
        Label166.ForeColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label166.Location = New Point(4, 4)
        Label166.Margin = New Padding(4, 0, 4, 0)
        Label166.Name = "Label166"
        Label166.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label166.Size = New Size(206, 14)
        Label166.TabIndex = 492
        Label166.Text = "If ""Yes,"" give date the return was filed  ▶"
        '
        'Label169
        '
        Label169.BackColor = Color.Transparent
        Label169.Font = New Font("Arial", 7.8!)
        Label169.ForeColor = Color.Black
        Label169.Location = New Point(680, 810)
        Label169.Margin = New Padding(4, 0, 4, 0)
        Label169.Name = "Label169"
        Label169.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label169.Size = New Size(137, 11)
        Label169.TabIndex = 684
        Label169.Text = "Internal Revenue Service"
        Label169.TextAlign = ContentAlignment.TopRight
        '
        'Label170
        '
        Label170.AutoSize = True
        Label170.BackColor = Color.Transparent
        Label170.Font = New Font("Arial", 12.0!, FontStyle.Bold)
        Label170.ForeColor = Color.Black
        Label170.Location = New Point(192, 802)
        Label170.Margin = New Padding(4, 0, 4, 0)
        Label170.Name = "Label170"
        Label170.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label170.Size = New Size(392, 19)
        Label170.TabIndex = 682
        Label170.Text = "Transmittal of Corrected Wage and Tax Statements"
        '
        'Label171
        '
        Label171.AutoSize = True
        Label171.BackColor = Color.Transparent
        Label171.Font = New Font("Arial", 18.0!, FontStyle.Bold)
        Label171.ForeColor = Color.Black
        Label171.Location = New Point(41, 796)
        Label171.Margin = New Padding(4, 0, 4, 0)
        Label171.Name = "Label171"
        Label171.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label171.Size = New Size(70, 29)
    End Sub
End Class
