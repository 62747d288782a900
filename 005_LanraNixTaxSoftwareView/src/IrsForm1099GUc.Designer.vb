Partial Class IrsForm1099GUc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
		Me.Label43 = New System.Windows.Forms.Label()
		Me.txtAmtRTAA = New System.Windows.Forms.TextBox()
		Me.Label10 = New System.Windows.Forms.Label()
		Me.txtFilerName = New System.Windows.Forms.TextBox()
		Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
		Me.txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
		Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
		Me.Label32 = New System.Windows.Forms.Label()
		Me.Label46 = New System.Windows.Forms.Label()
		Me.Label45 = New System.Windows.Forms.Label()
		Me.txtFilerPhone = New System.Windows.Forms.TextBox()
		Me.lblInstruction = New System.Windows.Forms.Label()
		Me.txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
		Me.txtRecipientNameLast = New System.Windows.Forms.TextBox()
		Me.txtRecipientNameFirst = New System.Windows.Forms.TextBox()
		Me.Label41 = New System.Windows.Forms.Label()
		Me.Label59 = New System.Windows.Forms.Label()
		Me.txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
		Me.Label40 = New System.Windows.Forms.Label()
		Me.Panel3 = New System.Windows.Forms.Panel()
		Me.Panel13 = New System.Windows.Forms.Panel()
		Me.txtTaxpayerNo = New System.Windows.Forms.TextBox()
		Me.Label39 = New System.Windows.Forms.Label()
		Me.Label38 = New System.Windows.Forms.Label()
		Me.txtFederalNum = New System.Windows.Forms.TextBox()
		Me.Panel10 = New System.Windows.Forms.Panel()
		Me.txtBox2TaxYear = New System.Windows.Forms.TextBox()
		Me.Label14 = New System.Windows.Forms.Label()
		Me.Label30 = New System.Windows.Forms.Label()
		Me.Panel11 = New System.Windows.Forms.Panel()
		Me.Label17 = New System.Windows.Forms.Label()
		Me.Panel12 = New System.Windows.Forms.Panel()
		Me.Label20 = New System.Windows.Forms.Label()
		Me.Label57 = New System.Windows.Forms.Label()
		Me.txtAmtAgriculture = New System.Windows.Forms.TextBox()
		Me.Label24_17 = New System.Windows.Forms.Label()
		Me.Panel18 = New System.Windows.Forms.Panel()
		Me.Label33 = New System.Windows.Forms.Label()
		Me.Label18 = New System.Windows.Forms.Label()
		Me.txtAmtGrants = New System.Windows.Forms.TextBox()
		Me.Label24_8 = New System.Windows.Forms.Label()
		Me.txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
		Me.Panel2 = New System.Windows.Forms.Panel()
		Me.Label37 = New System.Windows.Forms.Label()
		Me.Panel4 = New System.Windows.Forms.Panel()
		Me.txtRecipientAddressCityStateZip = New System.Windows.Forms.TextBox()
		Me.Label42 = New System.Windows.Forms.Label()
		Me.txtCompanyName = New System.Windows.Forms.TextBox()
		Me.txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
		Me.Panel8 = New System.Windows.Forms.Panel()
		Me.txtAmtStateRefunds = New System.Windows.Forms.TextBox()
		Me.Label24_12 = New System.Windows.Forms.Label()
		Me.Panel19 = New System.Windows.Forms.Panel()
		Me.chkIsTradeIncome = New System.Windows.Forms.CheckBox()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.Label21 = New System.Windows.Forms.Label()
		Me.Panel5 = New System.Windows.Forms.Panel()
		Me.Label29 = New System.Windows.Forms.Label()
		Me.chkIsSecondTaxIdNotice = New System.Windows.Forms.CheckBox()
		Me.plDivider = New System.Windows.Forms.Panel()
		Me.txtAccountNumber = New System.Windows.Forms.TextBox()
		Me.Panel24 = New System.Windows.Forms.Panel()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Panel14 = New System.Windows.Forms.Panel()
		Me.txtYear = New System.Windows.Forms.TextBox()
		Me.Label47 = New System.Windows.Forms.Label()
		Me.Label15 = New System.Windows.Forms.Label()
		Me.Label22 = New System.Windows.Forms.Label()
		Me.Label12 = New System.Windows.Forms.Label()
		Me.Panel1 = New System.Windows.Forms.Panel()
		Me.txtAmtUnemployment = New System.Windows.Forms.TextBox()
		Me.Label25 = New System.Windows.Forms.Label()
		Me.Label9 = New System.Windows.Forms.Label()
		Me.Label24_0 = New System.Windows.Forms.Label()
		Me.chkIsCorrected = New System.Windows.Forms.CheckBox()
		Me.chkIsVoid = New System.Windows.Forms.CheckBox()
		Me.lbNotice = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.Label36 = New System.Windows.Forms.Label()
		Me.Panel6 = New System.Windows.Forms.Panel()
		Me.Label24 = New System.Windows.Forms.Label()
		Me.txtAmtFederalTax = New System.Windows.Forms.TextBox()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Label16 = New System.Windows.Forms.Label()
		Me.Panel7 = New System.Windows.Forms.Panel()
		Me.txtAmtMarketGain = New System.Windows.Forms.TextBox()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Label11 = New System.Windows.Forms.Label()
		Me.Label23 = New System.Windows.Forms.Label()
		Me.Panel9 = New System.Windows.Forms.Panel()
		Me.Panel27 = New System.Windows.Forms.Panel()
		Me.Label71 = New System.Windows.Forms.Label()
		Me.txtStateTaxWithheld2 = New System.Windows.Forms.TextBox()
		Me.txtStateTaxWithheld1 = New System.Windows.Forms.TextBox()
		Me.Label73 = New System.Windows.Forms.Label()
		Me.Label72 = New System.Windows.Forms.Label()
		Me.Label70 = New System.Windows.Forms.Label()
		Me.Panel26 = New System.Windows.Forms.Panel()
		Me.Label69 = New System.Windows.Forms.Label()
		Me.txtStateIDNo2 = New System.Windows.Forms.TextBox()
		Me.txtStateIDNo1 = New System.Windows.Forms.TextBox()
		Me.Label66 = New System.Windows.Forms.Label()
		Me.Panel25 = New System.Windows.Forms.Panel()
		Me.Label68 = New System.Windows.Forms.Label()
		Me.txtState2 = New System.Windows.Forms.TextBox()
		Me.txtState1 = New System.Windows.Forms.TextBox()
		Me.Label67 = New System.Windows.Forms.Label()
		Me.Panel3.SuspendLayout
		Me.Panel13.SuspendLayout
		Me.Panel10.SuspendLayout
		Me.Panel11.SuspendLayout
		Me.Panel12.SuspendLayout
		Me.Panel18.SuspendLayout
		Me.Panel2.SuspendLayout
		Me.Panel4.SuspendLayout
		Me.Panel8.SuspendLayout
		Me.Panel19.SuspendLayout
		Me.Panel5.SuspendLayout
		Me.Panel24.SuspendLayout
		Me.Panel14.SuspendLayout
		Me.Panel1.SuspendLayout
		Me.Panel6.SuspendLayout
		Me.Panel7.SuspendLayout
		Me.Panel27.SuspendLayout
		Me.Panel26.SuspendLayout
		Me.Panel25.SuspendLayout
		Me.SuspendLayout
		'
		'Label43
		'
		Me.Label43.AutoSize = true
		Me.Label43.BackColor = System.Drawing.Color.Transparent
		Me.Label43.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label43.Location = New System.Drawing.Point(3, 2)
		Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label43.Name = "Label43"
		Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label43.Size = New System.Drawing.Size(206, 16)
		Me.Label43.TabIndex = 393
		Me.Label43.Text = "Account number (see instructions)"
		'
		'txtAmtRTAA
		'
		Me.txtAmtRTAA.AcceptsReturn = true
		Me.txtAmtRTAA.BackColor = System.Drawing.Color.White
		Me.txtAmtRTAA.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtAmtRTAA.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAmtRTAA.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtAmtRTAA.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAmtRTAA.Location = New System.Drawing.Point(24, 31)
		Me.txtAmtRTAA.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtAmtRTAA.MaxLength = 13
		Me.txtAmtRTAA.Name = "txtAmtRTAA"
		Me.txtAmtRTAA.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAmtRTAA.Size = New System.Drawing.Size(147, 17)
		Me.txtAmtRTAA.TabIndex = 5
		Me.txtAmtRTAA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.Color.Transparent
		Me.Label10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label10.Location = New System.Drawing.Point(3, 31)
		Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(19, 21)
		Me.Label10.TabIndex = 380
		Me.Label10.Text = "$"
		'
		'txtFilerName
		'
		Me.txtFilerName.AcceptsReturn = true
		Me.txtFilerName.BackColor = System.Drawing.Color.White
		Me.txtFilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtFilerName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFilerName.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtFilerName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFilerName.Location = New System.Drawing.Point(7, 50)
		Me.txtFilerName.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtFilerName.MaxLength = 0
		Me.txtFilerName.Name = "txtFilerName"
		Me.txtFilerName.ReadOnly = true
		Me.txtFilerName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFilerName.Size = New System.Drawing.Size(353, 17)
		Me.txtFilerName.TabIndex = 348
		Me.txtFilerName.TabStop = false
		'
		'txtFilerAddressLine1
		'
		Me.txtFilerAddressLine1.AcceptsReturn = true
		Me.txtFilerAddressLine1.BackColor = System.Drawing.Color.White
		Me.txtFilerAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtFilerAddressLine1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFilerAddressLine1.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtFilerAddressLine1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFilerAddressLine1.Location = New System.Drawing.Point(7, 73)
		Me.txtFilerAddressLine1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtFilerAddressLine1.MaxLength = 0
		Me.txtFilerAddressLine1.Name = "txtFilerAddressLine1"
		Me.txtFilerAddressLine1.ReadOnly = true
		Me.txtFilerAddressLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFilerAddressLine1.Size = New System.Drawing.Size(353, 17)
		Me.txtFilerAddressLine1.TabIndex = 349
		Me.txtFilerAddressLine1.TabStop = false
		'
		'txtFilerAddressLine2
		'
		Me.txtFilerAddressLine2.AcceptsReturn = true
		Me.txtFilerAddressLine2.BackColor = System.Drawing.Color.White
		Me.txtFilerAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtFilerAddressLine2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFilerAddressLine2.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtFilerAddressLine2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFilerAddressLine2.Location = New System.Drawing.Point(7, 96)
		Me.txtFilerAddressLine2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtFilerAddressLine2.MaxLength = 0
		Me.txtFilerAddressLine2.Name = "txtFilerAddressLine2"
		Me.txtFilerAddressLine2.ReadOnly = true
		Me.txtFilerAddressLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFilerAddressLine2.Size = New System.Drawing.Size(353, 17)
		Me.txtFilerAddressLine2.TabIndex = 350
		Me.txtFilerAddressLine2.TabStop = false
		'
		'txtFilerAddressCityStateZip
		'
		Me.txtFilerAddressCityStateZip.AcceptsReturn = true
		Me.txtFilerAddressCityStateZip.BackColor = System.Drawing.Color.White
		Me.txtFilerAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtFilerAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFilerAddressCityStateZip.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtFilerAddressCityStateZip.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFilerAddressCityStateZip.Location = New System.Drawing.Point(7, 119)
		Me.txtFilerAddressCityStateZip.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtFilerAddressCityStateZip.MaxLength = 0
		Me.txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
		Me.txtFilerAddressCityStateZip.ReadOnly = true
		Me.txtFilerAddressCityStateZip.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFilerAddressCityStateZip.Size = New System.Drawing.Size(353, 17)
		Me.txtFilerAddressCityStateZip.TabIndex = 351
		Me.txtFilerAddressCityStateZip.TabStop = false
		'
		'Label32
		'
		Me.Label32.AutoSize = true
		Me.Label32.BackColor = System.Drawing.Color.Transparent
		Me.Label32.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label32.Location = New System.Drawing.Point(20, 2)
		Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label32.Name = "Label32"
		Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label32.Size = New System.Drawing.Size(104, 16)
		Me.Label32.TabIndex = 378
		Me.Label32.Text = "RTAA payments "
		'
		'Label46
		'
		Me.Label46.BackColor = System.Drawing.Color.Transparent
		Me.Label46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
		Me.Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label46.Location = New System.Drawing.Point(1, 1)
		Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label46.Name = "Label46"
		Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label46.Size = New System.Drawing.Size(19, 21)
		Me.Label46.TabIndex = 398
		Me.Label46.Text = "2"
		'
		'Label45
		'
		Me.Label45.BackColor = System.Drawing.Color.Transparent
		Me.Label45.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label45.Location = New System.Drawing.Point(20, 2)
		Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label45.Name = "Label45"
		Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label45.Size = New System.Drawing.Size(160, 46)
		Me.Label45.TabIndex = 397
		Me.Label45.Text = "State or local income tax refunds, credits, or offsets "
		'
		'txtFilerPhone
		'
		Me.txtFilerPhone.AcceptsReturn = true
		Me.txtFilerPhone.BackColor = System.Drawing.Color.White
		Me.txtFilerPhone.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtFilerPhone.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFilerPhone.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtFilerPhone.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFilerPhone.Location = New System.Drawing.Point(7, 142)
		Me.txtFilerPhone.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtFilerPhone.MaxLength = 0
		Me.txtFilerPhone.Name = "txtFilerPhone"
		Me.txtFilerPhone.ReadOnly = true
		Me.txtFilerPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFilerPhone.Size = New System.Drawing.Size(353, 17)
		Me.txtFilerPhone.TabIndex = 352
		Me.txtFilerPhone.TabStop = false
		'
		'lblInstruction
		'
		Me.lblInstruction.AutoSize = true
		Me.lblInstruction.BackColor = System.Drawing.Color.Transparent
		Me.lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
		Me.lblInstruction.Font = New System.Drawing.Font("Arial", 10.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point)
		Me.lblInstruction.ForeColor = System.Drawing.Color.Blue
		Me.lblInstruction.Location = New System.Drawing.Point(7, 532)
		Me.lblInstruction.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lblInstruction.Name = "lblInstruction"
		Me.lblInstruction.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblInstruction.Size = New System.Drawing.Size(284, 21)
		Me.lblInstruction.TabIndex = 521
		Me.lblInstruction.Text = "Official 1099-G  IRS Instructions"
		'
		'txtRecipientNameMiddleInitial
		'
		Me.txtRecipientNameMiddleInitial.AcceptsReturn = true
		Me.txtRecipientNameMiddleInitial.BackColor = System.Drawing.Color.White
		Me.txtRecipientNameMiddleInitial.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtRecipientNameMiddleInitial.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRecipientNameMiddleInitial.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtRecipientNameMiddleInitial.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRecipientNameMiddleInitial.Location = New System.Drawing.Point(156, 24)
		Me.txtRecipientNameMiddleInitial.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtRecipientNameMiddleInitial.MaxLength = 1
		Me.txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
		Me.txtRecipientNameMiddleInitial.ReadOnly = true
		Me.txtRecipientNameMiddleInitial.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRecipientNameMiddleInitial.Size = New System.Drawing.Size(23, 17)
		Me.txtRecipientNameMiddleInitial.TabIndex = 494
		Me.txtRecipientNameMiddleInitial.TabStop = false
		Me.txtRecipientNameMiddleInitial.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtRecipientNameLast
		'
		Me.txtRecipientNameLast.AcceptsReturn = true
		Me.txtRecipientNameLast.BackColor = System.Drawing.Color.White
		Me.txtRecipientNameLast.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtRecipientNameLast.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRecipientNameLast.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtRecipientNameLast.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRecipientNameLast.Location = New System.Drawing.Point(181, 24)
		Me.txtRecipientNameLast.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtRecipientNameLast.MaxLength = 40
		Me.txtRecipientNameLast.Name = "txtRecipientNameLast"
		Me.txtRecipientNameLast.ReadOnly = true
		Me.txtRecipientNameLast.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRecipientNameLast.Size = New System.Drawing.Size(149, 17)
		Me.txtRecipientNameLast.TabIndex = 495
		Me.txtRecipientNameLast.TabStop = false
		'
		'txtRecipientNameFirst
		'
		Me.txtRecipientNameFirst.AcceptsReturn = true
		Me.txtRecipientNameFirst.BackColor = System.Drawing.Color.White
		Me.txtRecipientNameFirst.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtRecipientNameFirst.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRecipientNameFirst.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtRecipientNameFirst.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRecipientNameFirst.Location = New System.Drawing.Point(7, 24)
		Me.txtRecipientNameFirst.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtRecipientNameFirst.MaxLength = 40
		Me.txtRecipientNameFirst.Name = "txtRecipientNameFirst"
		Me.txtRecipientNameFirst.ReadOnly = true
		Me.txtRecipientNameFirst.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRecipientNameFirst.Size = New System.Drawing.Size(147, 17)
		Me.txtRecipientNameFirst.TabIndex = 493
		Me.txtRecipientNameFirst.TabStop = false
		'
		'Label41
		'
		Me.Label41.AutoSize = true
		Me.Label41.BackColor = System.Drawing.Color.Transparent
		Me.Label41.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label41.Location = New System.Drawing.Point(3, 71)
		Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label41.Name = "Label41"
		Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label41.Size = New System.Drawing.Size(203, 16)
		Me.Label41.TabIndex = 391
		Me.Label41.Text = "Street address (including apt. no.)"
		'
		'Label59
		'
		Me.Label59.BackColor = System.Drawing.Color.Transparent
		Me.Label59.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label59.Location = New System.Drawing.Point(427, 530)
		Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label59.Name = "Label59"
		Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label59.Size = New System.Drawing.Size(329, 17)
		Me.Label59.TabIndex = 520
		Me.Label59.Text = "Department of the Treasury - Internal Revenue Service"
		Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'txtRecipientNameSuffix
		'
		Me.txtRecipientNameSuffix.AcceptsReturn = true
		Me.txtRecipientNameSuffix.BackColor = System.Drawing.Color.White
		Me.txtRecipientNameSuffix.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtRecipientNameSuffix.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRecipientNameSuffix.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtRecipientNameSuffix.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRecipientNameSuffix.Location = New System.Drawing.Point(333, 24)
		Me.txtRecipientNameSuffix.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtRecipientNameSuffix.MaxLength = 3
		Me.txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
		Me.txtRecipientNameSuffix.ReadOnly = true
		Me.txtRecipientNameSuffix.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRecipientNameSuffix.Size = New System.Drawing.Size(27, 17)
		Me.txtRecipientNameSuffix.TabIndex = 496
		Me.txtRecipientNameSuffix.TabStop = false
		Me.txtRecipientNameSuffix.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label40
		'
		Me.Label40.AutoSize = true
		Me.Label40.BackColor = System.Drawing.Color.Transparent
		Me.Label40.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label40.Location = New System.Drawing.Point(3, 2)
		Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label40.Name = "Label40"
		Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label40.Size = New System.Drawing.Size(121, 16)
		Me.Label40.TabIndex = 502
		Me.Label40.Text = "RECIPIENT'S name"
		'
		'Panel3
		'
		Me.Panel3.BackColor = System.Drawing.Color.Transparent
		Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel3.Controls.Add(Me.Panel13)
		Me.Panel3.Controls.Add(Me.Label38)
		Me.Panel3.Controls.Add(Me.txtFederalNum)
		Me.Panel3.Location = New System.Drawing.Point(5, 215)
		Me.Panel3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Panel3.Name = "Panel3"
		Me.Panel3.Size = New System.Drawing.Size(371, 54)
		Me.Panel3.TabIndex = 514
		'
		'Panel13
		'
		Me.Panel13.BackColor = System.Drawing.Color.Transparent
		Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel13.Controls.Add(Me.txtTaxpayerNo)
		Me.Panel13.Controls.Add(Me.Label39)
		Me.Panel13.Location = New System.Drawing.Point(184, -1)
		Me.Panel13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Panel13.Name = "Panel13"
		Me.Panel13.Size = New System.Drawing.Size(186, 54)
		Me.Panel13.TabIndex = 529
		'
		'txtTaxpayerNo
		'
		Me.txtTaxpayerNo.AcceptsReturn = true
		Me.txtTaxpayerNo.BackColor = System.Drawing.Color.White
		Me.txtTaxpayerNo.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtTaxpayerNo.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTaxpayerNo.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
		Me.txtTaxpayerNo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTaxpayerNo.Location = New System.Drawing.Point(12, 25)
		Me.txtTaxpayerNo.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtTaxpayerNo.MaxLength = 11
		Me.txtTaxpayerNo.Name = "txtTaxpayerNo"
		Me.txtTaxpayerNo.ReadOnly = true
		Me.txtTaxpayerNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTaxpayerNo.Size = New System.Drawing.Size(147, 18)
		Me.txtTaxpayerNo.TabIndex = 350
		Me.txtTaxpayerNo.TabStop = false
		Me.txtTaxpayerNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label39
		'
		Me.Label39.AutoSize = true
		Me.Label39.BackColor = System.Drawing.Color.Transparent
		Me.Label39.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label39.Location = New System.Drawing.Point(3, 2)
		Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label39.Name = "Label39"
		Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label39.Size = New System.Drawing.Size(112, 16)
		Me.Label39.TabIndex = 391
		Me.Label39.Text = "RECIPIENT'S TIN "
		'
		'Label38
		'
		Me.Label38.AutoSize = true
		Me.Label38.BackColor = System.Drawing.Color.Transparent
		Me.Label38.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label38.Location = New System.Drawing.Point(3, 2)
		Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label38.Name = "Label38"
		Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label38.Size = New System.Drawing.Size(88, 16)
		Me.Label38.TabIndex = 388
		Me.Label38.Text = "PAYER'S TIN "
		'
		'txtFederalNum
		'
		Me.txtFederalNum.AcceptsReturn = true
		Me.txtFederalNum.BackColor = System.Drawing.Color.White
		Me.txtFederalNum.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtFederalNum.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtFederalNum.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
		Me.txtFederalNum.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFederalNum.Location = New System.Drawing.Point(12, 25)
		Me.txtFederalNum.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtFederalNum.MaxLength = 11
		Me.txtFederalNum.Name = "txtFederalNum"
		Me.txtFederalNum.ReadOnly = true
		Me.txtFederalNum.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtFederalNum.Size = New System.Drawing.Size(147, 18)
		Me.txtFederalNum.TabIndex = 343
		Me.txtFederalNum.TabStop = false
		Me.txtFederalNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Panel10
		'
		Me.Panel10.BackColor = System.Drawing.Color.Transparent
		Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel10.Controls.Add(Me.txtBox2TaxYear)
		Me.Panel10.Controls.Add(Me.Label14)
		Me.Panel10.Controls.Add(Me.Label30)
		Me.Panel10.Location = New System.Drawing.Point(375, 215)
		Me.Panel10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Panel10.Name = "Panel10"
		Me.Panel10.Size = New System.Drawing.Size(190, 54)
		Me.Panel10.TabIndex = 420
		'
		'txtBox2TaxYear
		'
		Me.txtBox2TaxYear.AcceptsReturn = true
		Me.txtBox2TaxYear.BackColor = System.Drawing.Color.White
		Me.txtBox2TaxYear.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtBox2TaxYear.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtBox2TaxYear.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtBox2TaxYear.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtBox2TaxYear.Location = New System.Drawing.Point(24, 26)
		Me.txtBox2TaxYear.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtBox2TaxYear.MaxLength = 4
		Me.txtBox2TaxYear.Name = "txtBox2TaxYear"
		Me.txtBox2TaxYear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtBox2TaxYear.Size = New System.Drawing.Size(147, 17)
		Me.txtBox2TaxYear.TabIndex = 3
		Me.txtBox2TaxYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.Color.Transparent
		Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
		Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label14.Location = New System.Drawing.Point(1, 1)
		Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(17, 21)
		Me.Label14.TabIndex = 366
		Me.Label14.Text = "3"
		'
		'Label30
		'
		Me.Label30.AutoSize = true
		Me.Label30.BackColor = System.Drawing.Color.Transparent
		Me.Label30.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label30.Location = New System.Drawing.Point(20, 2)
		Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label30.Name = "Label30"
		Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label30.Size = New System.Drawing.Size(175, 16)
		Me.Label30.TabIndex = 377
		Me.Label30.Text = "Box 2 amount is for tax year "
		'
		'Panel11
		'
		Me.Panel11.BackColor = System.Drawing.Color.Transparent
		Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel11.Controls.Add(Me.txtAmtRTAA)
		Me.Panel11.Controls.Add(Me.Label10)
		Me.Panel11.Controls.Add(Me.Label32)
		Me.Panel11.Controls.Add(Me.Label17)
		Me.Panel11.Location = New System.Drawing.Point(375, 268)
		Me.Panel11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Panel11.Name = "Panel11"
		Me.Panel11.Size = New System.Drawing.Size(190, 58)
		Me.Panel11.TabIndex = 440
		'
		'Label17
		'
		Me.Label17.BackColor = System.Drawing.Color.Transparent
		Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
		Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label17.Location = New System.Drawing.Point(1, 1)
		Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(17, 21)
		Me.Label17.TabIndex = 368
		Me.Label17.Text = "5"
		'
		'Panel12
		'
		Me.Panel12.BackColor = System.Drawing.Color.Transparent
		Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel12.Controls.Add(Me.Label20)
		Me.Panel12.Controls.Add(Me.Label57)
		Me.Panel12.Controls.Add(Me.txtAmtAgriculture)
		Me.Panel12.Controls.Add(Me.Label24_17)
		Me.Panel12.Location = New System.Drawing.Point(375, 325)
		Me.Panel12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Panel12.Name = "Panel12"
		Me.Panel12.Size = New System.Drawing.Size(190, 57)
		Me.Panel12.TabIndex = 460
		'
		'Label20
		'
		Me.Label20.BackColor = System.Drawing.Color.Transparent
		Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
		Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label20.Location = New System.Drawing.Point(1, 1)
		Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label20.Name = "Label20"
		Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label20.Size = New System.Drawing.Size(15, 21)
		Me.Label20.TabIndex = 370
		Me.Label20.Text = "7"
		'
		'Label57
		'
		Me.Label57.AutoSize = true
		Me.Label57.BackColor = System.Drawing.Color.Transparent
		Me.Label57.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label57.Location = New System.Drawing.Point(20, 2)
		Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label57.Name = "Label57"
		Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label57.Size = New System.Drawing.Size(134, 16)
		Me.Label57.TabIndex = 428
		Me.Label57.Text = "Agriculture payments "
		'
		'txtAmtAgriculture
		'
		Me.txtAmtAgriculture.AcceptsReturn = true
		Me.txtAmtAgriculture.BackColor = System.Drawing.Color.White
		Me.txtAmtAgriculture.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtAmtAgriculture.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAmtAgriculture.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtAmtAgriculture.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAmtAgriculture.Location = New System.Drawing.Point(24, 31)
		Me.txtAmtAgriculture.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtAmtAgriculture.MaxLength = 13
		Me.txtAmtAgriculture.Name = "txtAmtAgriculture"
		Me.txtAmtAgriculture.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAmtAgriculture.Size = New System.Drawing.Size(147, 17)
		Me.txtAmtAgriculture.TabIndex = 7
		Me.txtAmtAgriculture.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label24_17
		'
		Me.Label24_17.BackColor = System.Drawing.Color.Transparent
		Me.Label24_17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label24_17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label24_17.Location = New System.Drawing.Point(3, 31)
		Me.Label24_17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label24_17.Name = "Label24_17"
		Me.Label24_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label24_17.Size = New System.Drawing.Size(19, 21)
		Me.Label24_17.TabIndex = 426
		Me.Label24_17.Text = "$"
		'
		'Panel18
		'
		Me.Panel18.BackColor = System.Drawing.Color.Transparent
		Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel18.Controls.Add(Me.Label33)
		Me.Panel18.Controls.Add(Me.Label18)
		Me.Panel18.Controls.Add(Me.txtAmtGrants)
		Me.Panel18.Controls.Add(Me.Label24_8)
		Me.Panel18.Location = New System.Drawing.Point(563, 268)
		Me.Panel18.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Panel18.Name = "Panel18"
		Me.Panel18.Size = New System.Drawing.Size(193, 58)
		Me.Panel18.TabIndex = 450
		'
		'Label33
		'
		Me.Label33.AutoSize = true
		Me.Label33.BackColor = System.Drawing.Color.Transparent
		Me.Label33.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label33.Location = New System.Drawing.Point(20, 2)
		Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label33.Name = "Label33"
		Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label33.Size = New System.Drawing.Size(95, 16)
		Me.Label33.TabIndex = 379
		Me.Label33.Text = "Taxable grants "
		'
		'Label18
		'
		Me.Label18.BackColor = System.Drawing.Color.Transparent
		Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
		Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label18.Location = New System.Drawing.Point(3, 1)
		Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label18.Name = "Label18"
		Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label18.Size = New System.Drawing.Size(21, 21)
		Me.Label18.TabIndex = 369
		Me.Label18.Text = "6"
		'
		'txtAmtGrants
		'
		Me.txtAmtGrants.AcceptsReturn = true
		Me.txtAmtGrants.BackColor = System.Drawing.Color.White
		Me.txtAmtGrants.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtAmtGrants.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAmtGrants.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtAmtGrants.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAmtGrants.Location = New System.Drawing.Point(24, 31)
		Me.txtAmtGrants.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtAmtGrants.MaxLength = 13
		Me.txtAmtGrants.Name = "txtAmtGrants"
		Me.txtAmtGrants.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAmtGrants.Size = New System.Drawing.Size(147, 17)
		Me.txtAmtGrants.TabIndex = 6
		Me.txtAmtGrants.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label24_8
		'
		Me.Label24_8.BackColor = System.Drawing.Color.Transparent
		Me.Label24_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label24_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label24_8.Location = New System.Drawing.Point(3, 31)
		Me.Label24_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label24_8.Name = "Label24_8"
		Me.Label24_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label24_8.Size = New System.Drawing.Size(19, 21)
		Me.Label24_8.TabIndex = 384
		Me.Label24_8.Text = "$"
		'
		'txtRecipientAddressLine2
		'
		Me.txtRecipientAddressLine2.AcceptsReturn = true
		Me.txtRecipientAddressLine2.BackColor = System.Drawing.Color.White
		Me.txtRecipientAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtRecipientAddressLine2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRecipientAddressLine2.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtRecipientAddressLine2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRecipientAddressLine2.Location = New System.Drawing.Point(7, 115)
		Me.txtRecipientAddressLine2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtRecipientAddressLine2.MaxLength = 40
		Me.txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
		Me.txtRecipientAddressLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRecipientAddressLine2.Size = New System.Drawing.Size(353, 17)
		Me.txtRecipientAddressLine2.TabIndex = 392
		Me.txtRecipientAddressLine2.TabStop = false
		'
		'Panel2
		'
		Me.Panel2.BackColor = System.Drawing.Color.Transparent
		Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel2.Controls.Add(Me.Label37)
		Me.Panel2.Controls.Add(Me.txtFilerName)
		Me.Panel2.Controls.Add(Me.txtFilerAddressLine1)
		Me.Panel2.Controls.Add(Me.txtFilerAddressLine2)
		Me.Panel2.Controls.Add(Me.txtFilerAddressCityStateZip)
		Me.Panel2.Controls.Add(Me.txtFilerPhone)
		Me.Panel2.Location = New System.Drawing.Point(5, 45)
		Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(371, 172)
		Me.Panel2.TabIndex = 513
		'
		'Label37
		'
		Me.Label37.BackColor = System.Drawing.Color.Transparent
		Me.Label37.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label37.Location = New System.Drawing.Point(3, 2)
		Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label37.Name = "Label37"
		Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label37.Size = New System.Drawing.Size(360, 45)
		Me.Label37.TabIndex = 501
		Me.Label37.Text = "PAYER'S name, street address, city or town, state or province, country, ZIP or fo"& _ 
    "reign postal code, and telephone no."
		'
		'Panel4
		'
		Me.Panel4.BackColor = System.Drawing.Color.Transparent
		Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel4.Controls.Add(Me.txtRecipientAddressCityStateZip)
		Me.Panel4.Controls.Add(Me.Label42)
		Me.Panel4.Controls.Add(Me.txtCompanyName)
		Me.Panel4.Controls.Add(Me.txtRecipientAddressLine2)
		Me.Panel4.Controls.Add(Me.Label41)
		Me.Panel4.Controls.Add(Me.txtRecipientAddressLine1)
		Me.Panel4.Controls.Add(Me.Label40)
		Me.Panel4.Controls.Add(Me.txtRecipientNameSuffix)
		Me.Panel4.Controls.Add(Me.txtRecipientNameFirst)
		Me.Panel4.Controls.Add(Me.txtRecipientNameLast)
		Me.Panel4.Controls.Add(Me.txtRecipientNameMiddleInitial)
		Me.Panel4.Location = New System.Drawing.Point(5, 268)
		Me.Panel4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Panel4.Name = "Panel4"
		Me.Panel4.Size = New System.Drawing.Size(371, 204)
		Me.Panel4.TabIndex = 515
		'
		'txtRecipientAddressCityStateZip
		'
		Me.txtRecipientAddressCityStateZip.AcceptsReturn = true
		Me.txtRecipientAddressCityStateZip.BackColor = System.Drawing.Color.White
		Me.txtRecipientAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtRecipientAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRecipientAddressCityStateZip.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtRecipientAddressCityStateZip.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRecipientAddressCityStateZip.Location = New System.Drawing.Point(7, 178)
		Me.txtRecipientAddressCityStateZip.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtRecipientAddressCityStateZip.MaxLength = 54
		Me.txtRecipientAddressCityStateZip.Name = "txtRecipientAddressCityStateZip"
		Me.txtRecipientAddressCityStateZip.ReadOnly = true
		Me.txtRecipientAddressCityStateZip.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRecipientAddressCityStateZip.Size = New System.Drawing.Size(353, 17)
		Me.txtRecipientAddressCityStateZip.TabIndex = 510
		Me.txtRecipientAddressCityStateZip.TabStop = false
		'
		'Label42
		'
		Me.Label42.BackColor = System.Drawing.Color.Transparent
		Me.Label42.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label42.Location = New System.Drawing.Point(3, 142)
		Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label42.Name = "Label42"
		Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label42.Size = New System.Drawing.Size(360, 33)
		Me.Label42.TabIndex = 509
		Me.Label42.Text = "City or town, state or province, country, and ZIP or foreign postal code"
		'
		'txtCompanyName
		'
		Me.txtCompanyName.AcceptsReturn = true
		Me.txtCompanyName.BackColor = System.Drawing.Color.White
		Me.txtCompanyName.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtCompanyName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCompanyName.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtCompanyName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCompanyName.Location = New System.Drawing.Point(7, 45)
		Me.txtCompanyName.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtCompanyName.MaxLength = 40
		Me.txtCompanyName.Name = "txtCompanyName"
		Me.txtCompanyName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCompanyName.Size = New System.Drawing.Size(353, 17)
		Me.txtCompanyName.TabIndex = 508
		Me.txtCompanyName.TabStop = false
		'
		'txtRecipientAddressLine1
		'
		Me.txtRecipientAddressLine1.AcceptsReturn = true
		Me.txtRecipientAddressLine1.BackColor = System.Drawing.Color.White
		Me.txtRecipientAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtRecipientAddressLine1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRecipientAddressLine1.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtRecipientAddressLine1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRecipientAddressLine1.Location = New System.Drawing.Point(7, 93)
		Me.txtRecipientAddressLine1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtRecipientAddressLine1.MaxLength = 40
		Me.txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
		Me.txtRecipientAddressLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRecipientAddressLine1.Size = New System.Drawing.Size(353, 17)
		Me.txtRecipientAddressLine1.TabIndex = 350
		Me.txtRecipientAddressLine1.TabStop = false
		'
		'Panel8
		'
		Me.Panel8.BackColor = System.Drawing.Color.Transparent
		Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel8.Controls.Add(Me.Label46)
		Me.Panel8.Controls.Add(Me.Label45)
		Me.Panel8.Controls.Add(Me.txtAmtStateRefunds)
		Me.Panel8.Controls.Add(Me.Label24_12)
		Me.Panel8.Location = New System.Drawing.Point(375, 128)
		Me.Panel8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Panel8.Name = "Panel8"
		Me.Panel8.Size = New System.Drawing.Size(190, 88)
		Me.Panel8.TabIndex = 410
		'
		'txtAmtStateRefunds
		'
		Me.txtAmtStateRefunds.AcceptsReturn = true
		Me.txtAmtStateRefunds.BackColor = System.Drawing.Color.White
		Me.txtAmtStateRefunds.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtAmtStateRefunds.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAmtStateRefunds.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtAmtStateRefunds.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAmtStateRefunds.Location = New System.Drawing.Point(24, 61)
		Me.txtAmtStateRefunds.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtAmtStateRefunds.MaxLength = 13
		Me.txtAmtStateRefunds.Name = "txtAmtStateRefunds"
		Me.txtAmtStateRefunds.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAmtStateRefunds.Size = New System.Drawing.Size(147, 17)
		Me.txtAmtStateRefunds.TabIndex = 2
		Me.txtAmtStateRefunds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label24_12
		'
		Me.Label24_12.BackColor = System.Drawing.Color.Transparent
		Me.Label24_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label24_12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label24_12.Location = New System.Drawing.Point(3, 61)
		Me.Label24_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label24_12.Name = "Label24_12"
		Me.Label24_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label24_12.Size = New System.Drawing.Size(19, 21)
		Me.Label24_12.TabIndex = 396
		Me.Label24_12.Text = "$"
		'
		'Panel19
		'
		Me.Panel19.BackColor = System.Drawing.Color.Transparent
		Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel19.Controls.Add(Me.chkIsTradeIncome)
		Me.Panel19.Controls.Add(Me.Label7)
		Me.Panel19.Controls.Add(Me.Label21)
		Me.Panel19.Location = New System.Drawing.Point(563, 325)
		Me.Panel19.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Panel19.Name = "Panel19"
		Me.Panel19.Size = New System.Drawing.Size(193, 57)
		Me.Panel19.TabIndex = 470
		'
		'chkIsTradeIncome
		'
		Me.chkIsTradeIncome.BackColor = System.Drawing.Color.Transparent
		Me.chkIsTradeIncome.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
		Me.chkIsTradeIncome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.chkIsTradeIncome.Location = New System.Drawing.Point(159, 28)
		Me.chkIsTradeIncome.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.chkIsTradeIncome.Name = "chkIsTradeIncome"
		Me.chkIsTradeIncome.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chkIsTradeIncome.Size = New System.Drawing.Size(17, 25)
		Me.chkIsTradeIncome.TabIndex = 8
		Me.chkIsTradeIncome.UseVisualStyleBackColor = false
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.Color.Transparent
		Me.Label7.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label7.Location = New System.Drawing.Point(20, 2)
		Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(130, 50)
		Me.Label7.TabIndex = 427
		Me.Label7.Text = "Check if box 2 is trade or business income"
		'
		'Label21
		'
		Me.Label21.BackColor = System.Drawing.Color.Transparent
		Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
		Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label21.Location = New System.Drawing.Point(3, 1)
		Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label21.Name = "Label21"
		Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label21.Size = New System.Drawing.Size(21, 21)
		Me.Label21.TabIndex = 371
		Me.Label21.Text = "8"
		'
		'Panel5
		'
		Me.Panel5.BackColor = System.Drawing.Color.Transparent
		Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel5.Controls.Add(Me.Label29)
		Me.Panel5.Controls.Add(Me.chkIsSecondTaxIdNotice)
		Me.Panel5.Controls.Add(Me.plDivider)
		Me.Panel5.Controls.Add(Me.txtAccountNumber)
		Me.Panel5.Controls.Add(Me.Label43)
		Me.Panel5.Location = New System.Drawing.Point(5, 472)
		Me.Panel5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Panel5.Name = "Panel5"
		Me.Panel5.Size = New System.Drawing.Size(371, 51)
		Me.Panel5.TabIndex = 200
		'
		'Label29
		'
		Me.Label29.BackColor = System.Drawing.Color.Transparent
		Me.Label29.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label29.Location = New System.Drawing.Point(285, 2)
		Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label29.Name = "Label29"
		Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label29.Size = New System.Drawing.Size(80, 19)
		Me.Label29.TabIndex = 402
		Me.Label29.Text = "2nd TIN not."
		Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'chkIsSecondTaxIdNotice
		'
		Me.chkIsSecondTaxIdNotice.AutoSize = true
		Me.chkIsSecondTaxIdNotice.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.chkIsSecondTaxIdNotice.Location = New System.Drawing.Point(316, 26)
		Me.chkIsSecondTaxIdNotice.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.chkIsSecondTaxIdNotice.Name = "chkIsSecondTaxIdNotice"
		Me.chkIsSecondTaxIdNotice.Size = New System.Drawing.Size(18, 17)
		Me.chkIsSecondTaxIdNotice.TabIndex = 1
		Me.chkIsSecondTaxIdNotice.UseVisualStyleBackColor = true
		'
		'plDivider
		'
		Me.plDivider.BackColor = System.Drawing.Color.Transparent
		Me.plDivider.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.plDivider.Location = New System.Drawing.Point(283, -1)
		Me.plDivider.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.plDivider.Name = "plDivider"
		Me.plDivider.Size = New System.Drawing.Size(1, 53)
		Me.plDivider.TabIndex = 394
		'
		'txtAccountNumber
		'
		Me.txtAccountNumber.AcceptsReturn = true
		Me.txtAccountNumber.BackColor = System.Drawing.Color.White
		Me.txtAccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtAccountNumber.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAccountNumber.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtAccountNumber.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAccountNumber.Location = New System.Drawing.Point(7, 25)
		Me.txtAccountNumber.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtAccountNumber.MaxLength = 20
		Me.txtAccountNumber.Name = "txtAccountNumber"
		Me.txtAccountNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAccountNumber.Size = New System.Drawing.Size(267, 17)
		Me.txtAccountNumber.TabIndex = 0
		'
		'Panel24
		'
		Me.Panel24.BackColor = System.Drawing.Color.Transparent
		Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel24.Controls.Add(Me.Label1)
		Me.Panel24.Controls.Add(Me.Panel14)
		Me.Panel24.Controls.Add(Me.Label15)
		Me.Panel24.Controls.Add(Me.Label22)
		Me.Panel24.Controls.Add(Me.Label12)
		Me.Panel24.Location = New System.Drawing.Point(563, 45)
		Me.Panel24.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Panel24.Name = "Panel24"
		Me.Panel24.Size = New System.Drawing.Size(135, 173)
		Me.Panel24.TabIndex = 518
		'
		'Label1
		'
		Me.Label1.AutoSize = true
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label1.Location = New System.Drawing.Point(5, 52)
		Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(40, 16)
		Me.Label1.TabIndex = 360
		Me.Label1.Text = "Form"
		'
		'Panel14
		'
		Me.Panel14.BackColor = System.Drawing.Color.Transparent
		Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel14.Controls.Add(Me.txtYear)
		Me.Panel14.Controls.Add(Me.Label47)
		Me.Panel14.Location = New System.Drawing.Point(-1, 120)
		Me.Panel14.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Panel14.Name = "Panel14"
		Me.Panel14.Size = New System.Drawing.Size(135, 51)
		Me.Panel14.TabIndex = 1842
		'
		'txtYear
		'
		Me.txtYear.BackColor = System.Drawing.Color.White
		Me.txtYear.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtYear.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtYear.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
		Me.txtYear.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtYear.Location = New System.Drawing.Point(36, 22)
		Me.txtYear.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtYear.MaxLength = 4
		Me.txtYear.Name = "txtYear"
		Me.txtYear.ReadOnly = true
		Me.txtYear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtYear.Size = New System.Drawing.Size(70, 22)
		Me.txtYear.TabIndex = 476
		Me.txtYear.TabStop = false
		Me.txtYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label47
		'
		Me.Label47.BackColor = System.Drawing.Color.Transparent
		Me.Label47.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label47.Location = New System.Drawing.Point(1, 1)
		Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label47.Name = "Label47"
		Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label47.Size = New System.Drawing.Size(130, 17)
		Me.Label47.TabIndex = 475
		Me.Label47.Text = "For calendar year"
		Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.Color.Transparent
		Me.Label15.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label15.Location = New System.Drawing.Point(1, 100)
		Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(130, 17)
		Me.Label15.TabIndex = 1105
		Me.Label15.Text = "(Rev.  March 2024)"
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		'
		'Label22
		'
		Me.Label22.AutoSize = true
		Me.Label22.BackColor = System.Drawing.Color.Transparent
		Me.Label22.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
		Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label22.Location = New System.Drawing.Point(39, 44)
		Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label22.Name = "Label22"
		Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label22.Size = New System.Drawing.Size(90, 27)
		Me.Label22.TabIndex = 362
		Me.Label22.Text = "1099-G"
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.Color.Transparent
		Me.Label12.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label12.Location = New System.Drawing.Point(1, 2)
		Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(130, 17)
		Me.Label12.TabIndex = 476
		Me.Label12.Text = "OMB No. 1545-0120"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Panel1
		'
		Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel1.Controls.Add(Me.txtAmtUnemployment)
		Me.Panel1.Controls.Add(Me.Label25)
		Me.Panel1.Controls.Add(Me.Label9)
		Me.Panel1.Controls.Add(Me.Label24_0)
		Me.Panel1.Location = New System.Drawing.Point(375, 45)
		Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(190, 84)
		Me.Panel1.TabIndex = 400
		'
		'txtAmtUnemployment
		'
		Me.txtAmtUnemployment.AcceptsReturn = true
		Me.txtAmtUnemployment.BackColor = System.Drawing.Color.White
		Me.txtAmtUnemployment.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtAmtUnemployment.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAmtUnemployment.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtAmtUnemployment.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAmtUnemployment.Location = New System.Drawing.Point(24, 58)
		Me.txtAmtUnemployment.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtAmtUnemployment.MaxLength = 13
		Me.txtAmtUnemployment.Name = "txtAmtUnemployment"
		Me.txtAmtUnemployment.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAmtUnemployment.Size = New System.Drawing.Size(147, 17)
		Me.txtAmtUnemployment.TabIndex = 1
		Me.txtAmtUnemployment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label25
		'
		Me.Label25.AutoSize = true
		Me.Label25.BackColor = System.Drawing.Color.Transparent
		Me.Label25.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label25.Location = New System.Drawing.Point(20, 2)
		Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label25.Name = "Label25"
		Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label25.Size = New System.Drawing.Size(179, 16)
		Me.Label25.TabIndex = 228
		Me.Label25.Text = "Unemployment compensation"
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.Color.Transparent
		Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
		Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label9.Location = New System.Drawing.Point(1, 1)
		Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(17, 21)
		Me.Label9.TabIndex = 227
		Me.Label9.Text = "1"
		'
		'Label24_0
		'
		Me.Label24_0.BackColor = System.Drawing.Color.Transparent
		Me.Label24_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label24_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label24_0.Location = New System.Drawing.Point(3, 58)
		Me.Label24_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label24_0.Name = "Label24_0"
		Me.Label24_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label24_0.Size = New System.Drawing.Size(19, 21)
		Me.Label24_0.TabIndex = 229
		Me.Label24_0.Text = "$"
		'
		'chkIsCorrected
		'
		Me.chkIsCorrected.AutoSize = true
		Me.chkIsCorrected.Location = New System.Drawing.Point(411, 18)
		Me.chkIsCorrected.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.chkIsCorrected.Name = "chkIsCorrected"
		Me.chkIsCorrected.Size = New System.Drawing.Size(18, 17)
		Me.chkIsCorrected.TabIndex = 512
		Me.chkIsCorrected.TabStop = false
		Me.chkIsCorrected.UseVisualStyleBackColor = true
		'
		'chkIsVoid
		'
		Me.chkIsVoid.AutoSize = true
		Me.chkIsVoid.Enabled = false
		Me.chkIsVoid.Location = New System.Drawing.Point(265, 18)
		Me.chkIsVoid.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.chkIsVoid.Name = "chkIsVoid"
		Me.chkIsVoid.Size = New System.Drawing.Size(18, 17)
		Me.chkIsVoid.TabIndex = 511
		Me.chkIsVoid.TabStop = false
		Me.chkIsVoid.UseVisualStyleBackColor = true
		'
		'lbNotice
		'
		Me.lbNotice.BackColor = System.Drawing.Color.Transparent
		Me.lbNotice.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.lbNotice.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.lbNotice.Location = New System.Drawing.Point(757, 331)
		Me.lbNotice.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.lbNotice.Name = "lbNotice"
		Me.lbNotice.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbNotice.Size = New System.Drawing.Size(120, 208)
		Me.lbNotice.TabIndex = 509
		Me.lbNotice.Text = "For Privacy Act"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"and Paperwork"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Reduction Act"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Notice, see the"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"2020 General"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Instructions for"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Certain"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Informatio"&
    "n"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Returns."
		Me.lbNotice.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label3
		'
		Me.Label3.AutoSize = true
		Me.Label3.BackColor = System.Drawing.Color.Transparent
		Me.Label3.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label3.Location = New System.Drawing.Point(11, 14)
		Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(56, 23)
		Me.Label3.TabIndex = 491
		Me.Label3.Text = "Form"
		'
		'Label2
		'
		Me.Label2.AutoSize = true
		Me.Label2.BackColor = System.Drawing.Color.Transparent
		Me.Label2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
		Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label2.Location = New System.Drawing.Point(67, 9)
		Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(92, 29)
		Me.Label2.TabIndex = 492
		Me.Label2.Text = "1099-G"
		'
		'Label4
		'
		Me.Label4.AutoSize = true
		Me.Label4.BackColor = System.Drawing.Color.Transparent
		Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label4.Location = New System.Drawing.Point(433, 15)
		Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(110, 19)
		Me.Label4.TabIndex = 499
		Me.Label4.Text = "CORRECTED"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.Color.Transparent
		Me.Label8.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
		Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label8.Location = New System.Drawing.Point(704, 80)
		Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(173, 106)
		Me.Label8.TabIndex = 498
		Me.Label8.Text = "Certain"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Government"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Payments"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'Label36
		'
		Me.Label36.AutoSize = true
		Me.Label36.BackColor = System.Drawing.Color.Transparent
		Me.Label36.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label36.Location = New System.Drawing.Point(288, 15)
		Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label36.Name = "Label36"
		Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label36.Size = New System.Drawing.Size(49, 19)
		Me.Label36.TabIndex = 505
		Me.Label36.Text = "VOID"
		'
		'Panel6
		'
		Me.Panel6.BackColor = System.Drawing.Color.Transparent
		Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel6.Controls.Add(Me.Label24)
		Me.Panel6.Controls.Add(Me.txtAmtFederalTax)
		Me.Panel6.Controls.Add(Me.Label6)
		Me.Panel6.Controls.Add(Me.Label16)
		Me.Panel6.Location = New System.Drawing.Point(563, 215)
		Me.Panel6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Panel6.Name = "Panel6"
		Me.Panel6.Size = New System.Drawing.Size(193, 54)
		Me.Panel6.TabIndex = 430
		'
		'Label24
		'
		Me.Label24.BackColor = System.Drawing.Color.Transparent
		Me.Label24.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label24.Location = New System.Drawing.Point(3, 26)
		Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label24.Name = "Label24"
		Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label24.Size = New System.Drawing.Size(19, 21)
		Me.Label24.TabIndex = 385
		Me.Label24.Text = "$"
		'
		'txtAmtFederalTax
		'
		Me.txtAmtFederalTax.AcceptsReturn = true
		Me.txtAmtFederalTax.BackColor = System.Drawing.Color.White
		Me.txtAmtFederalTax.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtAmtFederalTax.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAmtFederalTax.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtAmtFederalTax.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAmtFederalTax.Location = New System.Drawing.Point(24, 26)
		Me.txtAmtFederalTax.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtAmtFederalTax.MaxLength = 13
		Me.txtAmtFederalTax.Name = "txtAmtFederalTax"
		Me.txtAmtFederalTax.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAmtFederalTax.Size = New System.Drawing.Size(147, 17)
		Me.txtAmtFederalTax.TabIndex = 4
		Me.txtAmtFederalTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.Color.Transparent
		Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
		Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label6.Location = New System.Drawing.Point(3, 1)
		Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(17, 21)
		Me.Label6.TabIndex = 366
		Me.Label6.Text = "4"
		'
		'Label16
		'
		Me.Label16.AutoSize = true
		Me.Label16.BackColor = System.Drawing.Color.Transparent
		Me.Label16.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label16.Location = New System.Drawing.Point(20, 2)
		Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(169, 16)
		Me.Label16.TabIndex = 377
		Me.Label16.Text = "Federal income tax withheld"
		'
		'Panel7
		'
		Me.Panel7.BackColor = System.Drawing.Color.Transparent
		Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel7.Controls.Add(Me.txtAmtMarketGain)
		Me.Panel7.Controls.Add(Me.Label5)
		Me.Panel7.Controls.Add(Me.Label11)
		Me.Panel7.Controls.Add(Me.Label23)
		Me.Panel7.Location = New System.Drawing.Point(375, 381)
		Me.Panel7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Panel7.Name = "Panel7"
		Me.Panel7.Size = New System.Drawing.Size(190, 58)
		Me.Panel7.TabIndex = 480
		'
		'txtAmtMarketGain
		'
		Me.txtAmtMarketGain.AcceptsReturn = true
		Me.txtAmtMarketGain.BackColor = System.Drawing.Color.White
		Me.txtAmtMarketGain.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtAmtMarketGain.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtAmtMarketGain.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtAmtMarketGain.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtAmtMarketGain.Location = New System.Drawing.Point(24, 31)
		Me.txtAmtMarketGain.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtAmtMarketGain.MaxLength = 13
		Me.txtAmtMarketGain.Name = "txtAmtMarketGain"
		Me.txtAmtMarketGain.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtAmtMarketGain.Size = New System.Drawing.Size(147, 17)
		Me.txtAmtMarketGain.TabIndex = 9
		Me.txtAmtMarketGain.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.Transparent
		Me.Label5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label5.Location = New System.Drawing.Point(3, 31)
		Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(19, 21)
		Me.Label5.TabIndex = 380
		Me.Label5.Text = "$"
		'
		'Label11
		'
		Me.Label11.AutoSize = true
		Me.Label11.BackColor = System.Drawing.Color.Transparent
		Me.Label11.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label11.Location = New System.Drawing.Point(20, 2)
		Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label11.Name = "Label11"
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.Size = New System.Drawing.Size(79, 16)
		Me.Label11.TabIndex = 378
		Me.Label11.Text = "Market gain "
		'
		'Label23
		'
		Me.Label23.BackColor = System.Drawing.Color.Transparent
		Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
		Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label23.Location = New System.Drawing.Point(1, 1)
		Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label23.Name = "Label23"
		Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label23.Size = New System.Drawing.Size(17, 21)
		Me.Label23.TabIndex = 368
		Me.Label23.Text = "9"
		'
		'Panel9
		'
		Me.Panel9.BackColor = System.Drawing.Color.Transparent
		Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel9.Location = New System.Drawing.Point(563, 381)
		Me.Panel9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Panel9.Name = "Panel9"
		Me.Panel9.Size = New System.Drawing.Size(193, 58)
		Me.Panel9.TabIndex = 528
		Me.Panel9.TabStop = true
		'
		'Panel27
		'
		Me.Panel27.BackColor = System.Drawing.Color.Transparent
		Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel27.Controls.Add(Me.Label71)
		Me.Panel27.Controls.Add(Me.txtStateTaxWithheld2)
		Me.Panel27.Controls.Add(Me.txtStateTaxWithheld1)
		Me.Panel27.Controls.Add(Me.Label73)
		Me.Panel27.Controls.Add(Me.Label72)
		Me.Panel27.Controls.Add(Me.Label70)
		Me.Panel27.Location = New System.Drawing.Point(595, 439)
		Me.Panel27.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Panel27.Name = "Panel27"
		Me.Panel27.Size = New System.Drawing.Size(161, 85)
		Me.Panel27.TabIndex = 520
		'
		'Label71
		'
		Me.Label71.AutoSize = true
		Me.Label71.BackColor = System.Drawing.Color.Transparent
		Me.Label71.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label71.Location = New System.Drawing.Point(20, 2)
		Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label71.Name = "Label71"
		Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label71.Size = New System.Drawing.Size(157, 16)
		Me.Label71.TabIndex = 428
		Me.Label71.Text = "State income tax withheld"
		'
		'txtStateTaxWithheld2
		'
		Me.txtStateTaxWithheld2.AcceptsReturn = true
		Me.txtStateTaxWithheld2.BackColor = System.Drawing.Color.White
		Me.txtStateTaxWithheld2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtStateTaxWithheld2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtStateTaxWithheld2.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtStateTaxWithheld2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtStateTaxWithheld2.Location = New System.Drawing.Point(23, 56)
		Me.txtStateTaxWithheld2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtStateTaxWithheld2.MaxLength = 13
		Me.txtStateTaxWithheld2.Name = "txtStateTaxWithheld2"
		Me.txtStateTaxWithheld2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtStateTaxWithheld2.Size = New System.Drawing.Size(127, 17)
		Me.txtStateTaxWithheld2.TabIndex = 15
		Me.txtStateTaxWithheld2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'txtStateTaxWithheld1
		'
		Me.txtStateTaxWithheld1.AcceptsReturn = true
		Me.txtStateTaxWithheld1.BackColor = System.Drawing.Color.White
		Me.txtStateTaxWithheld1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtStateTaxWithheld1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtStateTaxWithheld1.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtStateTaxWithheld1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtStateTaxWithheld1.Location = New System.Drawing.Point(23, 31)
		Me.txtStateTaxWithheld1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtStateTaxWithheld1.MaxLength = 13
		Me.txtStateTaxWithheld1.Name = "txtStateTaxWithheld1"
		Me.txtStateTaxWithheld1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtStateTaxWithheld1.Size = New System.Drawing.Size(127, 17)
		Me.txtStateTaxWithheld1.TabIndex = 12
		Me.txtStateTaxWithheld1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Label73
		'
		Me.Label73.AutoSize = true
		Me.Label73.BackColor = System.Drawing.Color.Transparent
		Me.Label73.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label73.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label73.Location = New System.Drawing.Point(3, 56)
		Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label73.Name = "Label73"
		Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label73.Size = New System.Drawing.Size(15, 16)
		Me.Label73.TabIndex = 431
		Me.Label73.Text = "$"
		'
		'Label72
		'
		Me.Label72.BackColor = System.Drawing.Color.Transparent
		Me.Label72.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label72.Location = New System.Drawing.Point(3, 31)
		Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label72.Name = "Label72"
		Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label72.Size = New System.Drawing.Size(19, 21)
		Me.Label72.TabIndex = 429
		Me.Label72.Text = "$"
		'
		'Label70
		'
		Me.Label70.AutoSize = true
		Me.Label70.BackColor = System.Drawing.Color.Transparent
		Me.Label70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
		Me.Label70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label70.Location = New System.Drawing.Point(0, 1)
		Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label70.Name = "Label70"
		Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label70.Size = New System.Drawing.Size(22, 16)
		Me.Label70.TabIndex = 370
		Me.Label70.Text = "11"
		'
		'Panel26
		'
		Me.Panel26.BackColor = System.Drawing.Color.Transparent
		Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel26.Controls.Add(Me.Label69)
		Me.Panel26.Controls.Add(Me.txtStateIDNo2)
		Me.Panel26.Controls.Add(Me.txtStateIDNo1)
		Me.Panel26.Controls.Add(Me.Label66)
		Me.Panel26.Location = New System.Drawing.Point(443, 439)
		Me.Panel26.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Panel26.Name = "Panel26"
		Me.Panel26.Size = New System.Drawing.Size(153, 85)
		Me.Panel26.TabIndex = 510
		'
		'Label69
		'
		Me.Label69.AutoSize = true
		Me.Label69.BackColor = System.Drawing.Color.Transparent
		Me.Label69.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label69.Location = New System.Drawing.Point(27, 2)
		Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label69.Name = "Label69"
		Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label69.Size = New System.Drawing.Size(136, 16)
		Me.Label69.TabIndex = 428
		Me.Label69.Text = "State identification no."
		'
		'txtStateIDNo2
		'
		Me.txtStateIDNo2.AcceptsReturn = true
		Me.txtStateIDNo2.BackColor = System.Drawing.Color.White
		Me.txtStateIDNo2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtStateIDNo2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtStateIDNo2.Font = New System.Drawing.Font("Courier New", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtStateIDNo2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtStateIDNo2.Location = New System.Drawing.Point(5, 56)
		Me.txtStateIDNo2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtStateIDNo2.MaxLength = 20
		Me.txtStateIDNo2.Name = "txtStateIDNo2"
		Me.txtStateIDNo2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtStateIDNo2.Size = New System.Drawing.Size(139, 16)
		Me.txtStateIDNo2.TabIndex = 14
		'
		'txtStateIDNo1
		'
		Me.txtStateIDNo1.AcceptsReturn = true
		Me.txtStateIDNo1.BackColor = System.Drawing.Color.White
		Me.txtStateIDNo1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtStateIDNo1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtStateIDNo1.Font = New System.Drawing.Font("Courier New", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtStateIDNo1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtStateIDNo1.Location = New System.Drawing.Point(5, 31)
		Me.txtStateIDNo1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtStateIDNo1.MaxLength = 20
		Me.txtStateIDNo1.Name = "txtStateIDNo1"
		Me.txtStateIDNo1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtStateIDNo1.Size = New System.Drawing.Size(139, 16)
		Me.txtStateIDNo1.TabIndex = 11
		'
		'Label66
		'
		Me.Label66.AutoSize = true
		Me.Label66.BackColor = System.Drawing.Color.Transparent
		Me.Label66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
		Me.Label66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label66.Location = New System.Drawing.Point(0, 1)
		Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label66.Name = "Label66"
		Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label66.Size = New System.Drawing.Size(32, 16)
		Me.Label66.TabIndex = 370
		Me.Label66.Text = "10b"
		'
		'Panel25
		'
		Me.Panel25.BackColor = System.Drawing.Color.Transparent
		Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Panel25.Controls.Add(Me.Label68)
		Me.Panel25.Controls.Add(Me.txtState2)
		Me.Panel25.Controls.Add(Me.txtState1)
		Me.Panel25.Controls.Add(Me.Label67)
		Me.Panel25.Location = New System.Drawing.Point(375, 439)
		Me.Panel25.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Panel25.Name = "Panel25"
		Me.Panel25.Size = New System.Drawing.Size(69, 85)
		Me.Panel25.TabIndex = 500
		'
		'Label68
		'
		Me.Label68.AutoSize = true
		Me.Label68.BackColor = System.Drawing.Color.Transparent
		Me.Label68.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.Label68.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label68.Location = New System.Drawing.Point(27, 2)
		Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label68.Name = "Label68"
		Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label68.Size = New System.Drawing.Size(38, 16)
		Me.Label68.TabIndex = 428
		Me.Label68.Text = "State"
		'
		'txtState2
		'
		Me.txtState2.AcceptsReturn = true
		Me.txtState2.BackColor = System.Drawing.Color.White
		Me.txtState2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtState2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtState2.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtState2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtState2.Location = New System.Drawing.Point(17, 55)
		Me.txtState2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtState2.MaxLength = 2
		Me.txtState2.Name = "txtState2"
		Me.txtState2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtState2.Size = New System.Drawing.Size(41, 17)
		Me.txtState2.TabIndex = 13
		Me.txtState2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtState1
		'
		Me.txtState1.AcceptsReturn = true
		Me.txtState1.BackColor = System.Drawing.Color.White
		Me.txtState1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtState1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtState1.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
		Me.txtState1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtState1.Location = New System.Drawing.Point(17, 31)
		Me.txtState1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.txtState1.MaxLength = 2
		Me.txtState1.Name = "txtState1"
		Me.txtState1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtState1.Size = New System.Drawing.Size(41, 17)
		Me.txtState1.TabIndex = 10
		Me.txtState1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label67
		'
		Me.Label67.AutoSize = true
		Me.Label67.BackColor = System.Drawing.Color.Transparent
		Me.Label67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
		Me.Label67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.Label67.Location = New System.Drawing.Point(0, 1)
		Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label67.Name = "Label67"
		Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label67.Size = New System.Drawing.Size(31, 16)
		Me.Label67.TabIndex = 370
		Me.Label67.Text = "10a"
		'
		'IrsForm1099GUc
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(8!, 20!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.AutoSize = true
		Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.BackColor = System.Drawing.SystemColors.ControlLight
		Me.Controls.Add(Me.Panel27)
		Me.Controls.Add(Me.Panel7)
		Me.Controls.Add(Me.Panel26)
		Me.Controls.Add(Me.Panel25)
		Me.Controls.Add(Me.lblInstruction)
		Me.Controls.Add(Me.Label59)
		Me.Controls.Add(Me.Panel3)
		Me.Controls.Add(Me.Panel10)
		Me.Controls.Add(Me.Panel11)
		Me.Controls.Add(Me.Panel12)
		Me.Controls.Add(Me.Panel18)
		Me.Controls.Add(Me.Panel2)
		Me.Controls.Add(Me.Panel4)
		Me.Controls.Add(Me.Panel8)
		Me.Controls.Add(Me.Panel19)
		Me.Controls.Add(Me.Panel5)
		Me.Controls.Add(Me.Panel1)
		Me.Controls.Add(Me.chkIsCorrected)
		Me.Controls.Add(Me.chkIsVoid)
		Me.Controls.Add(Me.lbNotice)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label36)
		Me.Controls.Add(Me.Panel9)
		Me.Controls.Add(Me.Panel6)
		Me.Controls.Add(Me.Panel24)
		Me.Controls.Add(Me.Label8)
		Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
		Me.Name = "IrsForm1099GUc"
		Me.Size = New System.Drawing.Size(881, 553)
		Me.Panel3.ResumeLayout(false)
		Me.Panel3.PerformLayout
		Me.Panel13.ResumeLayout(false)
		Me.Panel13.PerformLayout
		Me.Panel10.ResumeLayout(false)
		Me.Panel10.PerformLayout
		Me.Panel11.ResumeLayout(false)
		Me.Panel11.PerformLayout
		Me.Panel12.ResumeLayout(false)
		Me.Panel12.PerformLayout
		Me.Panel18.ResumeLayout(false)
		Me.Panel18.PerformLayout
		Me.Panel2.ResumeLayout(false)
		Me.Panel2.PerformLayout
		Me.Panel4.ResumeLayout(false)
		Me.Panel4.PerformLayout
		Me.Panel8.ResumeLayout(false)
		Me.Panel8.PerformLayout
		Me.Panel19.ResumeLayout(false)
		Me.Panel5.ResumeLayout(false)
		Me.Panel5.PerformLayout
		Me.Panel24.ResumeLayout(false)
		Me.Panel24.PerformLayout
		Me.Panel14.ResumeLayout(false)
		Me.Panel14.PerformLayout
		Me.Panel1.ResumeLayout(false)
		Me.Panel1.PerformLayout
		Me.Panel6.ResumeLayout(false)
		Me.Panel6.PerformLayout
		Me.Panel7.ResumeLayout(false)
		Me.Panel7.PerformLayout
		Me.Panel27.ResumeLayout(false)
		Me.Panel27.PerformLayout
		Me.Panel26.ResumeLayout(false)
		Me.Panel26.PerformLayout
		Me.Panel25.ResumeLayout(false)
		Me.Panel25.PerformLayout
		Me.ResumeLayout(false)
		Me.PerformLayout

End Sub
End Class
