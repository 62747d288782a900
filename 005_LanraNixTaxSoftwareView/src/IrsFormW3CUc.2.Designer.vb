Partial Class IrsFormW3CUc
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'Label50
        '
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(57, 14)
        Me.Label50.TabIndex = 594
        Me.Label50.Text = "govt. emp."
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label51.Location = New System.Drawing.Point(112, 62)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(51, 14)
        Me.Label51.TabIndex = 593
        Me.Label51.Text = "Medicare"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(70, 75)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(30, 14)
        Me.Label53.TabIndex = 592
        Me.Label53.Text = "emp."
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(67, 62)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(37, 14)
        Me.Label49.TabIndex = 591
        Me.Label49.Text = "Hshld."
        '
        'cbIsHshld
        '
        Me.cbIsHshld.AutoSize = True
        Me.cbIsHshld.Location = New System.Drawing.Point(74, 92)
        Me.cbIsHshld.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbIsHshld.Name = "cbIsHshld"
        Me.cbIsHshld.Size = New System.Drawing.Size(15, 14)
        Me.cbIsHshld.TabIndex = 590
        Me.cbIsHshld.TabStop = False
        Me.cbIsHshld.UseVisualStyleBackColor = True
        '
        'cbIsMedicare
        '
        Me.cbIsMedicare.AutoSize = True
        Me.cbIsMedicare.Location = New System.Drawing.Point(124, 92)
        Me.cbIsMedicare.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbIsMedicare.Name = "cbIsMedicare"
        Me.cbIsMedicare.Size = New System.Drawing.Size(15, 14)
        Me.cbIsMedicare.TabIndex = 588
        Me.cbIsMedicare.TabStop = False
        Me.cbIsMedicare.UseVisualStyleBackColor = True
        '
        'cbIsCT1
        '
        Me.cbIsCT1.AutoSize = True
        Me.cbIsCT1.Location = New System.Drawing.Point(24, 92)
        Me.cbIsCT1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbIsCT1.Name = "cbIsCT1"
        Me.cbIsCT1.Size = New System.Drawing.Size(15, 14)
        Me.cbIsCT1.TabIndex = 584
        Me.cbIsCT1.TabStop = False
        Me.cbIsCT1.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label52.Location = New System.Drawing.Point(18, 75)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(29, 14)
        Me.Label52.TabIndex = 583
        Me.Label52.Text = "CT-1"
        '
        'cbIsMilitary
        '
        Me.cbIsMilitary.AutoSize = True
        Me.cbIsMilitary.Location = New System.Drawing.Point(74, 39)
        Me.cbIsMilitary.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbIsMilitary.Name = "cbIsMilitary"
        Me.cbIsMilitary.Size = New System.Drawing.Size(15, 14)
        Me.cbIsMilitary.TabIndex = 582
        Me.cbIsMilitary.TabStop = False
        Me.cbIsMilitary.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(67, 22)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(40, 14)
        Me.Label48.TabIndex = 581
        Me.Label48.Text = "Military"
        '
        'cbIs943
        '
        Me.cbIs943.AutoSize = True
        Me.cbIs943.Location = New System.Drawing.Point(124, 39)
        Me.cbIs943.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbIs943.Name = "cbIs943"
        Me.cbIs943.Size = New System.Drawing.Size(15, 14)
        Me.cbIs943.TabIndex = 580
        Me.cbIs943.TabStop = False
        Me.cbIs943.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label44.Location = New System.Drawing.Point(119, 22)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(25, 14)
        Me.Label44.TabIndex = 579
        Me.Label44.Text = "943"
        '
        'cbIs944
        '
        Me.cbIs944.AutoSize = True
        Me.cbIs944.Location = New System.Drawing.Point(174, 39)
        Me.cbIs944.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbIs944.Name = "cbIs944"
        Me.cbIs944.Size = New System.Drawing.Size(15, 14)
        Me.cbIs944.TabIndex = 578
        Me.cbIs944.TabStop = False
        Me.cbIs944.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(169, 22)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(25, 14)
        Me.Label40.TabIndex = 577
        Me.Label40.Text = "944"
        '
        'cbIs941
        '
        Me.cbIs941.AutoSize = True
        Me.cbIs941.Location = New System.Drawing.Point(24, 39)
        Me.cbIs941.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbIs941.Name = "cbIs941"
        Me.cbIs941.Size = New System.Drawing.Size(15, 14)
        Me.cbIs941.TabIndex = 576
        Me.cbIs941.TabStop = False
        Me.cbIs941.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(1, 1)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(15, 16)
        Me.Label10.TabIndex = 477
        Me.Label10.Text = "c"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(1, 22)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(64, 14)
        Me.Label39.TabIndex = 575
        Me.Label39.Text = "941/941-SS"
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.Transparent
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel37.Controls.Add(Me.txtEmail)
        Me.Panel37.Controls.Add(Me.Label106)
        Me.Panel37.Location = New System.Drawing.Point(416, 754)
        Me.Panel37.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(408, 38)
        Me.Panel37.TabIndex = 640
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(20, 1)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(115, 14)
        Me.Label45.TabIndex = 397
        Me.Label45.Text = "Social security wages"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(20, 1)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(98, 14)
        Me.Label30.TabIndex = 377
        Me.Label30.Text = "Social security tips"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(25, 1)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(120, 14)
        Me.Label7.TabIndex = 427
        Me.Label7.Text = "Deferred compensation"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(1, 1)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(15, 16)
        Me.Label17.TabIndex = 368
        Me.Label17.Text = "9"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(0, 1)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(19, 14)
        Me.Label18.TabIndex = 369
        Me.Label18.Text = "10"
        '
        'txtNonqualifiedPlansReported
        '
        Me.txtNonqualifiedPlansReported.AcceptsReturn = True
        Me.txtNonqualifiedPlansReported.BackColor = System.Drawing.Color.White
        Me.txtNonqualifiedPlansReported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNonqualifiedPlansReported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNonqualifiedPlansReported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtNonqualifiedPlansReported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNonqualifiedPlansReported.Location = New System.Drawing.Point(21, 16)
        Me.txtNonqualifiedPlansReported.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtNonqualifiedPlansReported.MaxLength = 21
        Me.txtNonqualifiedPlansReported.Name = "txtNonqualifiedPlansReported"
        Me.txtNonqualifiedPlansReported.ReadOnly = True
        Me.txtNonqualifiedPlansReported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNonqualifiedPlansReported.Size = New System.Drawing.Size(151, 14)
        Me.txtNonqualifiedPlansReported.TabIndex = 352
        Me.txtNonqualifiedPlansReported.TabStop = False
        '
        'txtMedicareTaxReported
        '
        Me.txtMedicareTaxReported.AcceptsReturn = True
        Me.txtMedicareTaxReported.BackColor = System.Drawing.Color.White
        Me.txtMedicareTaxReported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMedicareTaxReported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMedicareTaxReported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtMedicareTaxReported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMedicareTaxReported.Location = New System.Drawing.Point(21, 16)
        Me.txtMedicareTaxReported.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtMedicareTaxReported.MaxLength = 21
        Me.txtMedicareTaxReported.Name = "txtMedicareTaxReported"
        Me.txtMedicareTaxReported.ReadOnly = True
        Me.txtMedicareTaxReported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMedicareTaxReported.Size = New System.Drawing.Size(151, 14)
        Me.txtMedicareTaxReported.TabIndex = 318
        Me.txtMedicareTaxReported.TabStop = False
        '
        'txtSStaxReported
        '
        Me.txtSStaxReported.AcceptsReturn = True
        Me.txtSStaxReported.BackColor = System.Drawing.Color.White
        Me.txtSStaxReported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSStaxReported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSStaxReported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtSStaxReported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSStaxReported.Location = New System.Drawing.Point(21, 16)
        Me.txtSStaxReported.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtSStaxReported.MaxLength = 21
        Me.txtSStaxReported.Name = "txtSStaxReported"
        Me.txtSStaxReported.ReadOnly = True
        Me.txtSStaxReported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSStaxReported.Size = New System.Drawing.Size(151, 14)
        Me.txtSStaxReported.TabIndex = 316
        Me.txtSStaxReported.TabStop = False
        '
        'txtAllocatedTipsReported
        '
        Me.txtAllocatedTipsReported.AcceptsReturn = True
        Me.txtAllocatedTipsReported.BackColor = System.Drawing.Color.White
        Me.txtAllocatedTipsReported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAllocatedTipsReported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAllocatedTipsReported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAllocatedTipsReported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAllocatedTipsReported.Location = New System.Drawing.Point(21, 16)
        Me.txtAllocatedTipsReported.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtAllocatedTipsReported.MaxLength = 21
        Me.txtAllocatedTipsReported.Name = "txtAllocatedTipsReported"
        Me.txtAllocatedTipsReported.ReadOnly = True
        Me.txtAllocatedTipsReported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAllocatedTipsReported.Size = New System.Drawing.Size(151, 14)
        Me.txtAllocatedTipsReported.TabIndex = 320
        Me.txtAllocatedTipsReported.TabStop = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(20, 1)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(126, 14)
        Me.Label33.TabIndex = 379
        Me.Label33.Text = "Dependent care benefits"
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.Transparent
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel36.Controls.Add(Me.Label108)
        Me.Panel36.Controls.Add(Me.txtOfficeOnly)
        Me.Panel36.Location = New System.Drawing.Point(644, 718)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(180, 38)
        Me.Panel36.TabIndex = 642
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(20, 1)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(129, 14)
        Me.Label28.TabIndex = 375
        Me.Label28.Text = "Medicare wages and tips"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(0, 1)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(31, 16)
        Me.Label21.TabIndex = 371
        Me.Label21.Text = "12a"
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.Transparent
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel35.Controls.Add(Me.txtPhoneNum)
        Me.Panel35.Controls.Add(Me.Label105)
        Me.Panel35.Location = New System.Drawing.Point(416, 718)
        Me.Panel35.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(230, 38)
        Me.Panel35.TabIndex = 643
        '
        'txtSStipsReported
        '
        Me.txtSStipsReported.AcceptsReturn = True
        Me.txtSStipsReported.BackColor = System.Drawing.Color.White
        Me.txtSStipsReported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSStipsReported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSStipsReported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtSStipsReported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSStipsReported.Location = New System.Drawing.Point(21, 16)
        Me.txtSStipsReported.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtSStipsReported.MaxLength = 21
        Me.txtSStipsReported.Name = "txtSStipsReported"
        Me.txtSStipsReported.ReadOnly = True
        Me.txtSStipsReported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSStipsReported.Size = New System.Drawing.Size(151, 14)
        Me.txtSStipsReported.TabIndex = 319
        Me.txtSStipsReported.TabStop = False
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.Transparent
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel34.Controls.Add(Me.txtFaxNum)
        Me.Panel34.Controls.Add(Me.Label61)
        Me.Panel34.Location = New System.Drawing.Point(8, 754)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(409, 38)
        Me.Panel34.TabIndex = 639
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.Transparent
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Controls.Add(Me.txtContactPerson)
        Me.Panel33.Controls.Add(Me.Label104)
        Me.Panel33.Location = New System.Drawing.Point(8, 718)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(409, 38)
        Me.Panel33.TabIndex = 638
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Transparent
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.txtAmtLocalWagesReported)
        Me.Panel32.Controls.Add(Me.Label99)
        Me.Panel32.Controls.Add(Me.Label101)
        Me.Panel32.Location = New System.Drawing.Point(8, 584)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(205, 38)
        Me.Panel32.TabIndex = 636
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Transparent
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.txtAmtLocalTaxReported)
        Me.Panel27.Controls.Add(Me.Label98)
        Me.Panel27.Controls.Add(Me.Label103)
        Me.Panel27.Location = New System.Drawing.Point(415, 584)
        Me.Panel27.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(205, 38)
        Me.Panel27.TabIndex = 634
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(0, 0)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(26, 14)
        Me.Label26.TabIndex = 492
        Me.Label26.Text = "12b"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(20, 1)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(165, 14)
        Me.Label22.TabIndex = 469
        Me.Label22.Text = "Wages, tips, other compensation"
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Transparent
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.txtAmtStateTaxReported)
        Me.Panel31.Controls.Add(Me.Label95)
        Me.Panel31.Controls.Add(Me.Label97)
        Me.Panel31.Location = New System.Drawing.Point(415, 546)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(205, 39)
        Me.Panel31.TabIndex = 641
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Transparent
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.txtAmtStateWagesReported)
        Me.Panel30.Controls.Add(Me.Label94)
        Me.Panel30.Controls.Add(Me.Label92)
        Me.Panel30.Location = New System.Drawing.Point(8, 546)
        Me.Panel30.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(205, 39)
        Me.Panel30.TabIndex = 635
        '
        'txtFederalTaxReported
        '
        Me.txtFederalTaxReported.AcceptsReturn = True
        Me.txtFederalTaxReported.BackColor = System.Drawing.Color.White
        Me.txtFederalTaxReported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFederalTaxReported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFederalTaxReported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFederalTaxReported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFederalTaxReported.Location = New System.Drawing.Point(21, 16)
        Me.txtFederalTaxReported.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtFederalTaxReported.MaxLength = 21
        Me.txtFederalTaxReported.Name = "txtFederalTaxReported"
        Me.txtFederalTaxReported.ReadOnly = True
        Me.txtFederalTaxReported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFederalTaxReported.Size = New System.Drawing.Size(151, 14)
        Me.txtFederalTaxReported.TabIndex = 464
        Me.txtFederalTaxReported.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.pnl3rdParty)
        Me.Panel7.Controls.Add(Me.Label84)
        Me.Panel7.Controls.Add(Me.Label83)
        Me.Panel7.Controls.Add(Me.Label81)
        Me.Panel7.Controls.Add(Me.Label82)
        Me.Panel7.Controls.Add(Me.cbIsThirdPartySickPay)
        Me.Panel7.Controls.Add(Me.pnlPayerKind)
        Me.Panel7.Controls.Add(Me.Label80)
        Me.Panel7.Controls.Add(Me.cbIsStateLocalNon501c)
        Me.Panel7.Controls.Add(Me.Label74)
        Me.Panel7.Controls.Add(Me.Label66)
        Me.Panel7.Controls.Add(Me.Label5)
        Me.Panel7.Controls.Add(Me.Label12)
        Me.Panel7.Controls.Add(Me.cbIsNoneApply)
        Me.Panel7.Controls.Add(Me.Label62)
        Me.Panel7.Controls.Add(Me.Label77)
        Me.Panel7.Controls.Add(Me.Label65)
        Me.Panel7.Controls.Add(Me.cbIsFederal)
        Me.Panel7.Controls.Add(Me.cbIs501c)
        Me.Panel7.Controls.Add(Me.Label78)
        Me.Panel7.Controls.Add(Me.cbIsStateLocal501c)
        Me.Panel7.Controls.Add(Me.Label79)
        Me.Panel7.Controls.Add(Me.Label51)
        Me.Panel7.Controls.Add(Me.cbIsHshld)
        Me.Panel7.Controls.Add(Me.cbIsMedicare)
        Me.Panel7.Controls.Add(Me.Label49)
        Me.Panel7.Controls.Add(Me.Label59)
        Me.Panel7.Controls.Add(Me.Label54)
        Me.Panel7.Controls.Add(Me.Label50)
        Me.Panel7.Controls.Add(Me.Label53)
        Me.Panel7.Controls.Add(Me.cbIsCT1)
        Me.Panel7.Controls.Add(Me.Label52)
        Me.Panel7.Controls.Add(Me.cbIsMilitary)
        Me.Panel7.Controls.Add(Me.Label48)
        Me.Panel7.Controls.Add(Me.cbIs943)
        Me.Panel7.Controls.Add(Me.Label44)
        Me.Panel7.Controls.Add(Me.cbIs944)
        Me.Panel7.Controls.Add(Me.Label40)
        Me.Panel7.Controls.Add(Me.cbIs941)
        Me.Panel7.Controls.Add(Me.Label10)
        Me.Panel7.Controls.Add(Me.Label39)
        Me.Panel7.Location = New System.Drawing.Point(349, 56)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(475, 114)
        Me.Panel7.TabIndex = 617
        '
        'pnl3rdParty
        '
        Me.pnl3rdParty.BackColor = System.Drawing.Color.Transparent
        Me.pnl3rdParty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl3rdParty.Location = New System.Drawing.Point(409, -1)
        Me.pnl3rdParty.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.pnl3rdParty.Name = "pnl3rdParty"
        Me.pnl3rdParty.Size = New System.Drawing.Size(1, 114)
        Me.pnl3rdParty.TabIndex = 692
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label84.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label84.Location = New System.Drawing.Point(411, 2)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label84.Size = New System.Drawing.Size(60, 14)
        Me.Label84.TabIndex = 691
        Me.Label84.Text = "Third-party"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label83.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label83.Location = New System.Drawing.Point(411, 15)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label83.Size = New System.Drawing.Size(60, 12)
        Me.Label83.TabIndex = 690
        Me.Label83.Text = "sick pay"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label81.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label81.Location = New System.Drawing.Point(411, 72)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label81.Size = New System.Drawing.Size(49, 12)
        Me.Label81.TabIndex = 689
        Me.Label81.Text = "applicable)"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.Label82.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label82.Location = New System.Drawing.Point(411, 58)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label82.Size = New System.Drawing.Size(60, 11)
        Me.Label82.TabIndex = 688
        Me.Label82.Text = "(Check if"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cbIsThirdPartySickPay
        '
        Me.cbIsThirdPartySickPay.AutoSize = True
        Me.cbIsThirdPartySickPay.Location = New System.Drawing.Point(429, 39)
        Me.cbIsThirdPartySickPay.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbIsThirdPartySickPay.Name = "cbIsThirdPartySickPay"
        Me.cbIsThirdPartySickPay.Size = New System.Drawing.Size(15, 14)
        Me.cbIsThirdPartySickPay.TabIndex = 687
        Me.cbIsThirdPartySickPay.TabStop = False
        Me.cbIsThirdPartySickPay.UseVisualStyleBackColor = True
        '
        'pnlPayerKind
        '
        Me.pnlPayerKind.BackColor = System.Drawing.Color.Transparent
        Me.pnlPayerKind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPayerKind.Location = New System.Drawing.Point(224, -1)
        Me.pnlPayerKind.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.pnlPayerKind.Name = "pnlPayerKind"
        Me.pnlPayerKind.Size = New System.Drawing.Size(1, 114)
        Me.pnlPayerKind.TabIndex = 686
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label80.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label80.Location = New System.Drawing.Point(230, 62)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label80.Size = New System.Drawing.Size(57, 14)
        Me.Label80.TabIndex = 628
        Me.Label80.Text = "State/local"
        '
        'cbIsStateLocalNon501c
        '
        Me.cbIsStateLocalNon501c.AutoSize = True
        Me.cbIsStateLocalNon501c.Location = New System.Drawing.Point(247, 92)
        Me.cbIsStateLocalNon501c.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbIsStateLocalNon501c.Name = "cbIsStateLocalNon501c"
        Me.cbIsStateLocalNon501c.Size = New System.Drawing.Size(15, 14)
        Me.cbIsStateLocalNon501c.TabIndex = 621
        Me.cbIsStateLocalNon501c.TabStop = False
        Me.cbIsStateLocalNon501c.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label74.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label74.Location = New System.Drawing.Point(298, 62)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label74.Size = New System.Drawing.Size(57, 14)
        Me.Label74.TabIndex = 624
        Me.Label74.Text = "State/local"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label66.Location = New System.Drawing.Point(362, 62)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(43, 14)
        Me.Label66.TabIndex = 625
        Me.Label66.Text = "Federal"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(368, 75)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(31, 14)
        Me.Label5.TabIndex = 630
        Me.Label5.Text = "govt."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(309, 75)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(31, 14)
        Me.Label12.TabIndex = 631
        Me.Label12.Text = "501c"
        '
        'cbIsNoneApply
        '
        Me.cbIsNoneApply.AutoSize = True
        Me.cbIsNoneApply.Location = New System.Drawing.Point(247, 39)
        Me.cbIsNoneApply.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbIsNoneApply.Name = "cbIsNoneApply"
        Me.cbIsNoneApply.Size = New System.Drawing.Size(15, 14)
        Me.cbIsNoneApply.TabIndex = 618
        Me.cbIsNoneApply.TabStop = False
        Me.cbIsNoneApply.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label62.Location = New System.Drawing.Point(342, 3)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(66, 14)
        Me.Label62.TabIndex = 627
        Me.Label62.Text = "(Check one)"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label77.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label77.Location = New System.Drawing.Point(232, 75)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label77.Size = New System.Drawing.Size(53, 14)
        Me.Label77.TabIndex = 629
        Me.Label77.Text = "non-501c"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Location = New System.Drawing.Point(232, 2)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(100, 14)
        Me.Label65.TabIndex = 626
        Me.Label65.Text = "Kind of Employer"
        '
        'cbIsFederal
        '
        Me.cbIsFederal.AutoSize = True
        Me.cbIsFederal.Location = New System.Drawing.Point(375, 92)
        Me.cbIsFederal.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbIsFederal.Name = "cbIsFederal"
        Me.cbIsFederal.Size = New System.Drawing.Size(15, 14)
        Me.cbIsFederal.TabIndex = 622
        Me.cbIsFederal.TabStop = False
        Me.cbIsFederal.UseVisualStyleBackColor = True
        '
        'cbIs501c
        '
        Me.cbIs501c.AutoSize = True
        Me.cbIs501c.Location = New System.Drawing.Point(317, 39)
        Me.cbIs501c.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbIs501c.Name = "cbIs501c"
        Me.cbIs501c.Size = New System.Drawing.Size(15, 14)
        Me.cbIs501c.TabIndex = 620
        Me.cbIs501c.TabStop = False
        Me.cbIs501c.UseVisualStyleBackColor = True
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label78.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Location = New System.Drawing.Point(291, 22)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label78.Size = New System.Drawing.Size(80, 14)
        Me.Label78.TabIndex = 619
        Me.Label78.Text = "501c non-govt."
        '
        'cbIsStateLocal501c
        '
        Me.cbIsStateLocal501c.AutoSize = True
        Me.cbIsStateLocal501c.Location = New System.Drawing.Point(317, 92)
        Me.cbIsStateLocal501c.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbIsStateLocal501c.Name = "cbIsStateLocal501c"
        Me.cbIsStateLocal501c.Size = New System.Drawing.Size(15, 14)
        Me.cbIsStateLocal501c.TabIndex = 623
        Me.cbIsStateLocal501c.TabStop = False
        Me.cbIsStateLocal501c.UseVisualStyleBackColor = True
        '
        'Label79
        '
        Me.Label79.AutoSize = True
    End Sub
End Class
