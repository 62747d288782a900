Partial Class IrsForm1099IntUc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Label32 = New Label()
        Panel16 = New Panel()
        txtRecipientAddressCityStateZip = New TextBox()
        Label41 = New Label()
        Label56 = New Label()
        txtRecipientAddressLine1 = New TextBox()
        txtRecipientAddressLine2 = New TextBox()
        chkIsFatcaFilingRequirement = New CheckBox()
        Panel10 = New Panel()
        txtFederalNum = New TextBox()
        Label33 = New Label()
        Label38 = New Label()
        Panel9 = New Panel()
        txtTaxpayerNo = New TextBox()
        Label26 = New Label()
        txtRecipientNameSuffix = New TextBox()
        Label43 = New Label()
        txtRecipientNameFirst = New TextBox()
        txtRecipientNameLast = New TextBox()
        txtRecipientNameMiddleInitial = New TextBox()
        Panel14 = New Panel()
        txtPayerRTN = New TextBox()
        Label9 = New Label()
        Panel5 = New Panel()
        txtCompanyName = New TextBox()
        Panel6 = New Panel()
        txtAccountNumber = New TextBox()
        Panel28 = New Panel()
        chkIsSecondTaxIdNotice = New CheckBox()
        Label29 = New Label()
        Panel24 = New Panel()
        Label80 = New Label()
        Label1 = New Label()
        Label22 = New Label()
        Label19 = New Label()
        Panel32 = New Panel()
        txtYear = New TextBox()
        Label82 = New Label()
        Panel12 = New Panel()
        Label24_17 = New Label()
        Label20 = New Label()
        Label57 = New Label()
        txtFederalIncome = New TextBox()
        chkIsCorrected = New CheckBox()
        chkIsVoid = New CheckBox()
        lblInstruction = New Label()
        lbNotice = New Label()
        Label36 = New Label()
        Label2 = New Label()
        Label3 = New Label()
        Label4 = New Label()
        Label8 = New Label()
        Label16 = New Label()
        Panel11 = New Panel()
        Label13 = New Label()
        txtUSSavingsAndTreas = New TextBox()
        Label17 = New Label()
        txtFilerName = New TextBox()
        txtFilerAddressLine1 = New TextBox()
        txtFilerAddressLine2 = New TextBox()
        txtFilerAddressCityStateZip = New TextBox()
        txtFilerPhone = New TextBox()
        Panel2 = New Panel()
        Label37 = New Label()
        Label6 = New Label()
        Panel1 = New Panel()
        Label30 = New Label()
        Label14 = New Label()
        Label27 = New Label()
        txtEarlyWithdrawal = New TextBox()
        Panel4 = New Panel()
        txtInterestIncome = New TextBox()
        Label12 = New Label()
        Label11 = New Label()
        Label10 = New Label()
        Panel17 = New Panel()
        Label42 = New Label()
        Label18 = New Label()
        Label24 = New Label()
        txtInvestment = New TextBox()
        Panel13 = New Panel()
        Label5 = New Label()
        Label7 = New Label()
        txtForeignOrUSpossession = New TextBox()
        Panel18 = New Panel()
        Label46 = New Label()
        Label34 = New Label()
        Label44 = New Label()
        txtForeignTax = New TextBox()
        Panel19 = New Panel()
        Label50 = New Label()
        Label47 = New Label()
        Label49 = New Label()
        txtSpecifiedPrivate = New TextBox()
        Panel20 = New Panel()
        Label53 = New Label()
        Label51 = New Label()
        Label52 = New Label()
        txtTaxExempt = New TextBox()
        Panel7 = New Panel()
        Label25 = New Label()
        Label28 = New Label()
        Label21 = New Label()
        txtBondPremium = New TextBox()
        Panel8 = New Panel()
        Label54 = New Label()
        Label55 = New Label()
        Label48 = New Label()
        txtMarketDiscount = New TextBox()
        Panel21 = New Panel()
        Label59 = New Label()
        Label60 = New Label()
        Label58 = New Label()
        txtBondPremiumOnTaxExempt = New TextBox()
        Panel22 = New Panel()
        Label62 = New Label()
        Label63 = New Label()
        Label61 = New Label()
        txtBondPremiumOnTreasury = New TextBox()
        Panel23 = New Panel()
        Label65 = New Label()
        Label64 = New Label()
        txtTaxExemptAndCUSIPNo = New TextBox()
        Panel25 = New Panel()
        txtState1 = New TextBox()
        Label68 = New Label()
        txtState2 = New TextBox()
        Label67 = New Label()
        Panel26 = New Panel()
        Label69 = New Label()
        txtStateIDNo2 = New TextBox()
        Label66 = New Label()
        txtStateIDNo1 = New TextBox()
        Panel27 = New Panel()
        txtStateTaxWithheld2 = New TextBox()
        Label71 = New Label()
        txtStateTaxWithheld1 = New TextBox()
        Label73 = New Label()
        Label72 = New Label()
        Label70 = New Label()
        Panel3 = New Panel()
        Panel15 = New Panel()
        Label45 = New Label()
        lblTaxCount = New Label()
        lblCalvitroMsg = New Label()
        pnlFilingDirect = New Panel()
        Label15 = New Label()
        Panel29 = New Panel()
        chkStateFiling2 = New CheckBox()
        chkStateFiling1 = New CheckBox()
        Label23 = New Label()
        Panel16.SuspendLayout()
        Panel10.SuspendLayout()
        Panel9.SuspendLayout()
        Panel14.SuspendLayout()
        Panel5.SuspendLayout()
        Panel6.SuspendLayout()
        Panel28.SuspendLayout()
        Panel24.SuspendLayout()
        Panel32.SuspendLayout()
        Panel12.SuspendLayout()
        Panel11.SuspendLayout()
        Panel2.SuspendLayout()
        Panel1.SuspendLayout()
        Panel4.SuspendLayout()
        Panel17.SuspendLayout()
        Panel13.SuspendLayout()
        Panel18.SuspendLayout()
        Panel19.SuspendLayout()
        Panel20.SuspendLayout()
        Panel7.SuspendLayout()
        Panel8.SuspendLayout()
        Panel21.SuspendLayout()
        Panel22.SuspendLayout()
        Panel23.SuspendLayout()
        Panel25.SuspendLayout()
        Panel26.SuspendLayout()
        Panel27.SuspendLayout()
        Panel3.SuspendLayout()
        pnlFilingDirect.SuspendLayout()
        Panel29.SuspendLayout()
        SuspendLayout()
        ' 
        ' Label32
        ' 
        Label32.BackColor = Color.Transparent
        Label32.Font = New Font("Arial", 7.8F)
        Label32.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label32.Location = New Point(251, 2)
        Label32.Margin = New Padding(4, 0, 4, 0)
        Label32.Name = "Label32"
        Label32.RightToLeft = RightToLeft.No
        Label32.Size = New Size(70, 25)
        Label32.TabIndex = 400
        Label32.Text = "FATCA filing requirement"
        Label32.TextAlign = ContentAlignment.TopCenter
        ' 
        ' Panel16
        ' 
        Panel16.BackColor = Color.Transparent
        Panel16.BorderStyle = BorderStyle.FixedSingle
        Panel16.Controls.Add(txtRecipientAddressCityStateZip)
        Panel16.Controls.Add(Label41)
        Panel16.Controls.Add(Label56)
        Panel16.Controls.Add(txtRecipientAddressLine1)
        Panel16.Controls.Add(txtRecipientAddressLine2)
        Panel16.Location = New Point(4, 257)
        Panel16.Margin = New Padding(4, 4, 4, 4)
        Panel16.Name = "Panel16"
        Panel16.Size = New Size(325, 106)
        Panel16.TabIndex = 500
        ' 
        ' txtRecipientAddressCityStateZip
        ' 
        txtRecipientAddressCityStateZip.AcceptsReturn = True
        txtRecipientAddressCityStateZip.BackColor = Color.White
        txtRecipientAddressCityStateZip.BorderStyle = BorderStyle.None
        txtRecipientAddressCityStateZip.Cursor = Cursors.IBeam
        txtRecipientAddressCityStateZip.Font = New Font("Courier New", 9F)
        txtRecipientAddressCityStateZip.ForeColor = SystemColors.WindowText
        txtRecipientAddressCityStateZip.Location = New Point(4, 85)
        txtRecipientAddressCityStateZip.Margin = New Padding(4, 4, 4, 4)
        txtRecipientAddressCityStateZip.MaxLength = 0
        txtRecipientAddressCityStateZip.Name = "txtRecipientAddressCityStateZip"
        txtRecipientAddressCityStateZip.ReadOnly = True
        txtRecipientAddressCityStateZip.RightToLeft = RightToLeft.No
        txtRecipientAddressCityStateZip.Size = New Size(309, 14)
        txtRecipientAddressCityStateZip.TabIndex = 487
        txtRecipientAddressCityStateZip.TabStop = False
        ' 
        ' Label41
        ' 
        Label41.BackColor = Color.Transparent
        Label41.Font = New Font("Arial", 7.8F)
        Label41.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label41.Location = New Point(3, 58)
        Label41.Margin = New Padding(4, 0, 4, 0)
        Label41.Name = "Label41"
        Label41.RightToLeft = RightToLeft.No
        Label41.Size = New Size(315, 25)
        Label41.TabIndex = 490
        Label41.Text = "City or town, state or province, country, and ZIP or foreign postal code "
        ' 
        ' Label56
        ' 
        Label56.AutoSize = True
        Label56.BackColor = Color.Transparent
        Label56.Font = New Font("Arial", 7.8F)
        Label56.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label56.Location = New Point(3, 2)
        Label56.Margin = New Padding(4, 0, 4, 0)
        Label56.Name = "Label56"
        Label56.RightToLeft = RightToLeft.No
        Label56.Size = New Size(177, 14)
        Label56.TabIndex = 489
        Label56.Text = "Street address  (including apt. no.) "
        ' 
        ' txtRecipientAddressLine1
        ' 
        txtRecipientAddressLine1.AcceptsReturn = True
        txtRecipientAddressLine1.BackColor = Color.White
        txtRecipientAddressLine1.BorderStyle = BorderStyle.None
        txtRecipientAddressLine1.Cursor = Cursors.IBeam
        txtRecipientAddressLine1.Font = New Font("Courier New", 9F)
        txtRecipientAddressLine1.ForeColor = SystemColors.WindowText
        txtRecipientAddressLine1.Location = New Point(4, 19)
        txtRecipientAddressLine1.Margin = New Padding(4, 4, 4, 4)
        txtRecipientAddressLine1.MaxLength = 0
        txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        txtRecipientAddressLine1.ReadOnly = True
        txtRecipientAddressLine1.RightToLeft = RightToLeft.No
        txtRecipientAddressLine1.Size = New Size(309, 14)
        txtRecipientAddressLine1.TabIndex = 485
        txtRecipientAddressLine1.TabStop = False
        ' 
        ' txtRecipientAddressLine2
        ' 
        txtRecipientAddressLine2.AcceptsReturn = True
        txtRecipientAddressLine2.BackColor = Color.White
        txtRecipientAddressLine2.BorderStyle = BorderStyle.None
        txtRecipientAddressLine2.Cursor = Cursors.IBeam
        txtRecipientAddressLine2.Font = New Font("Courier New", 9F)
        txtRecipientAddressLine2.ForeColor = SystemColors.WindowText
        txtRecipientAddressLine2.Location = New Point(4, 36)
        txtRecipientAddressLine2.Margin = New Padding(4, 4, 4, 4)
        txtRecipientAddressLine2.MaxLength = 0
        txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        txtRecipientAddressLine2.ReadOnly = True
        txtRecipientAddressLine2.RightToLeft = RightToLeft.No
        txtRecipientAddressLine2.Size = New Size(309, 14)
        txtRecipientAddressLine2.TabIndex = 486
        txtRecipientAddressLine2.TabStop = False
        ' 
        ' chkIsFatcaFilingRequirement
        ' 
        chkIsFatcaFilingRequirement.AutoSize = True
        chkIsFatcaFilingRequirement.Font = New Font("Courier New", 9.75F)
        chkIsFatcaFilingRequirement.Location = New Point(280, 34)
        chkIsFatcaFilingRequirement.Margin = New Padding(4, 4, 4, 4)
        chkIsFatcaFilingRequirement.Name = "chkIsFatcaFilingRequirement"
        chkIsFatcaFilingRequirement.Size = New Size(15, 14)
        chkIsFatcaFilingRequirement.TabIndex = 1
        chkIsFatcaFilingRequirement.UseVisualStyleBackColor = True
        ' 
        ' Panel10
        ' 
        Panel10.BackColor = Color.Transparent
        Panel10.BorderStyle = BorderStyle.FixedSingle
        Panel10.Controls.Add(txtFederalNum)
        Panel10.Controls.Add(Label33)
        Panel10.Location = New Point(167, 157)
        Panel10.Margin = New Padding(4, 4, 4, 4)
        Panel10.Name = "Panel10"
        Panel10.Size = New Size(162, 45)
        Panel10.TabIndex = 497
        ' 
        ' txtFederalNum
        ' 
        txtFederalNum.AcceptsReturn = True
        txtFederalNum.BackColor = Color.White
        txtFederalNum.BorderStyle = BorderStyle.None
        txtFederalNum.Cursor = Cursors.IBeam
        txtFederalNum.Font = New Font("Courier New", 9F, FontStyle.Bold)
        txtFederalNum.ForeColor = SystemColors.WindowText
        txtFederalNum.Location = New Point(10, 25)
        txtFederalNum.Margin = New Padding(4, 4, 4, 4)
        txtFederalNum.MaxLength = 13
        txtFederalNum.Name = "txtFederalNum"
        txtFederalNum.RightToLeft = RightToLeft.No
        txtFederalNum.Size = New Size(129, 14)
        txtFederalNum.TabIndex = 463
        txtFederalNum.TabStop = False
        txtFederalNum.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label33
        ' 
        Label33.AutoSize = True
        Label33.BackColor = Color.Transparent
        Label33.Font = New Font("Arial", 7.8F)
        Label33.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label33.Location = New Point(3, 2)
        Label33.Margin = New Padding(4, 0, 4, 0)
        Label33.Name = "Label33"
        Label33.RightToLeft = RightToLeft.No
        Label33.Size = New Size(86, 14)
        Label33.TabIndex = 461
        Label33.Text = "RECIPIENT'S TIN "
        ' 
        ' Label38
        ' 
        Label38.AutoSize = True
        Label38.BackColor = Color.Transparent
        Label38.Font = New Font("Arial", 7.8F)
        Label38.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label38.Location = New Point(3, 58)
        Label38.Margin = New Padding(4, 0, 4, 0)
        Label38.Name = "Label38"
        Label38.RightToLeft = RightToLeft.No
        Label38.Size = New Size(175, 14)
        Label38.TabIndex = 455
        Label38.Text = "Account number (see instructions)"
        ' 
        ' Panel9
        ' 
        Panel9.BackColor = Color.Transparent
        Panel9.BorderStyle = BorderStyle.FixedSingle
        Panel9.Controls.Add(txtTaxpayerNo)
        Panel9.Controls.Add(Label26)
        Panel9.Location = New Point(4, 157)
        Panel9.Margin = New Padding(4, 4, 4, 4)
        Panel9.Name = "Panel9"
        Panel9.Size = New Size(164, 45)
        Panel9.TabIndex = 488
        ' 
        ' txtTaxpayerNo
        ' 
        txtTaxpayerNo.AcceptsReturn = True
        txtTaxpayerNo.BackColor = Color.White
        txtTaxpayerNo.BorderStyle = BorderStyle.None
        txtTaxpayerNo.Cursor = Cursors.IBeam
        txtTaxpayerNo.Font = New Font("Courier New", 9F, FontStyle.Bold)
        txtTaxpayerNo.ForeColor = SystemColors.WindowText
        txtTaxpayerNo.Location = New Point(10, 24)
        txtTaxpayerNo.Margin = New Padding(4, 4, 4, 4)
        txtTaxpayerNo.MaxLength = 13
        txtTaxpayerNo.Name = "txtTaxpayerNo"
        txtTaxpayerNo.RightToLeft = RightToLeft.No
        txtTaxpayerNo.Size = New Size(129, 14)
        txtTaxpayerNo.TabIndex = 463
        txtTaxpayerNo.TabStop = False
        txtTaxpayerNo.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label26
        ' 
        Label26.AutoSize = True
        Label26.BackColor = Color.Transparent
        Label26.Font = New Font("Arial", 7.8F)
        Label26.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label26.Location = New Point(3, 2)
        Label26.Margin = New Padding(4, 0, 4, 0)
        Label26.Name = "Label26"
        Label26.RightToLeft = RightToLeft.No
        Label26.Size = New Size(70, 14)
        Label26.TabIndex = 461
        Label26.Text = "PAYER'S TIN "
        ' 
        ' txtRecipientNameSuffix
        ' 
        txtRecipientNameSuffix.AcceptsReturn = True
        txtRecipientNameSuffix.BackColor = Color.White
        txtRecipientNameSuffix.BorderStyle = BorderStyle.None
        txtRecipientNameSuffix.Cursor = Cursors.IBeam
        txtRecipientNameSuffix.Font = New Font("Courier New", 9F)
        txtRecipientNameSuffix.ForeColor = SystemColors.WindowText
        txtRecipientNameSuffix.Location = New Point(288, 19)
        txtRecipientNameSuffix.Margin = New Padding(4, 4, 4, 4)
        txtRecipientNameSuffix.MaxLength = 3
        txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        txtRecipientNameSuffix.ReadOnly = True
        txtRecipientNameSuffix.RightToLeft = RightToLeft.No
        txtRecipientNameSuffix.Size = New Size(25, 14)
        txtRecipientNameSuffix.TabIndex = 397
        txtRecipientNameSuffix.TabStop = False
        txtRecipientNameSuffix.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label43
        ' 
        Label43.AutoSize = True
        Label43.BackColor = Color.Transparent
        Label43.Font = New Font("Arial", 7.8F)
        Label43.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label43.Location = New Point(3, 2)
        Label43.Margin = New Padding(4, 0, 4, 0)
        Label43.Name = "Label43"
        Label43.RightToLeft = RightToLeft.No
        Label43.Size = New Size(100, 14)
        Label43.TabIndex = 393
        Label43.Text = "RECIPIENT'S  name "
        ' 
        ' txtRecipientNameFirst
        ' 
        txtRecipientNameFirst.AcceptsReturn = True
        txtRecipientNameFirst.BackColor = Color.White
        txtRecipientNameFirst.BorderStyle = BorderStyle.None
        txtRecipientNameFirst.Cursor = Cursors.IBeam
        txtRecipientNameFirst.Font = New Font("Courier New", 9F)
        txtRecipientNameFirst.ForeColor = SystemColors.WindowText
        txtRecipientNameFirst.Location = New Point(4, 19)
        txtRecipientNameFirst.Margin = New Padding(4, 4, 4, 4)
        txtRecipientNameFirst.MaxLength = 40
        txtRecipientNameFirst.Name = "txtRecipientNameFirst"
        txtRecipientNameFirst.ReadOnly = True
        txtRecipientNameFirst.RightToLeft = RightToLeft.No
        txtRecipientNameFirst.Size = New Size(127, 14)
        txtRecipientNameFirst.TabIndex = 394
        txtRecipientNameFirst.TabStop = False
        ' 
        ' txtRecipientNameLast
        ' 
        txtRecipientNameLast.AcceptsReturn = True
        txtRecipientNameLast.BackColor = Color.White
        txtRecipientNameLast.BorderStyle = BorderStyle.None
        txtRecipientNameLast.Cursor = Cursors.IBeam
        txtRecipientNameLast.Font = New Font("Courier New", 9F)
        txtRecipientNameLast.ForeColor = SystemColors.WindowText
        txtRecipientNameLast.Location = New Point(157, 19)
        txtRecipientNameLast.Margin = New Padding(4, 4, 4, 4)
        txtRecipientNameLast.MaxLength = 40
        txtRecipientNameLast.Name = "txtRecipientNameLast"
        txtRecipientNameLast.ReadOnly = True
        txtRecipientNameLast.RightToLeft = RightToLeft.No
        txtRecipientNameLast.Size = New Size(130, 14)
        txtRecipientNameLast.TabIndex = 396
        txtRecipientNameLast.TabStop = False
        ' 
        ' txtRecipientNameMiddleInitial
        ' 
        txtRecipientNameMiddleInitial.AcceptsReturn = True
        txtRecipientNameMiddleInitial.BackColor = Color.White
        txtRecipientNameMiddleInitial.BorderStyle = BorderStyle.None
        txtRecipientNameMiddleInitial.Cursor = Cursors.IBeam
        txtRecipientNameMiddleInitial.Font = New Font("Courier New", 9F)
        txtRecipientNameMiddleInitial.ForeColor = SystemColors.WindowText
        txtRecipientNameMiddleInitial.Location = New Point(134, 19)
        txtRecipientNameMiddleInitial.Margin = New Padding(4, 4, 4, 4)
        txtRecipientNameMiddleInitial.MaxLength = 1
        txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        txtRecipientNameMiddleInitial.ReadOnly = True
        txtRecipientNameMiddleInitial.RightToLeft = RightToLeft.No
        txtRecipientNameMiddleInitial.Size = New Size(20, 14)
        txtRecipientNameMiddleInitial.TabIndex = 395
        txtRecipientNameMiddleInitial.TabStop = False
        txtRecipientNameMiddleInitial.TextAlign = HorizontalAlignment.Center
        ' 
        ' Panel14
        ' 
        Panel14.BorderStyle = BorderStyle.FixedSingle
        Panel14.Controls.Add(txtPayerRTN)
        Panel14.Controls.Add(Label9)
        Panel14.Location = New Point(328, 32)
        Panel14.Margin = New Padding(4, 4, 4, 4)
        Panel14.Name = "Panel14"
        Panel14.Size = New Size(188, 45)
        Panel14.TabIndex = 30
        ' 
        ' txtPayerRTN
        ' 
        txtPayerRTN.AcceptsReturn = True
        txtPayerRTN.BackColor = Color.White
        txtPayerRTN.BorderStyle = BorderStyle.None
        txtPayerRTN.Cursor = Cursors.IBeam
        txtPayerRTN.Font = New Font("Courier New", 9F)
        txtPayerRTN.ForeColor = SystemColors.WindowText
        txtPayerRTN.Location = New Point(21, 23)
        txtPayerRTN.Margin = New Padding(4, 4, 4, 4)
        txtPayerRTN.MaxLength = 31
        txtPayerRTN.Name = "txtPayerRTN"
        txtPayerRTN.RightToLeft = RightToLeft.No
        txtPayerRTN.Size = New Size(158, 14)
        txtPayerRTN.TabIndex = 1
        ' 
        ' Label9
        ' 
        Label9.AutoSize = True
        Label9.BackColor = Color.Transparent
        Label9.Font = New Font("Arial", 7.8F)
        Label9.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label9.Location = New Point(19, 2)
        Label9.Margin = New Padding(4, 0, 4, 0)
        Label9.Name = "Label9"
        Label9.RightToLeft = RightToLeft.No
        Label9.Size = New Size(114, 14)
        Label9.TabIndex = 464
        Label9.Text = "Payer's RTN (optional)"
        ' 
        ' Panel5
        ' 
        Panel5.BackColor = Color.Transparent
        Panel5.BorderStyle = BorderStyle.FixedSingle
        Panel5.Controls.Add(txtCompanyName)
        Panel5.Controls.Add(txtRecipientNameSuffix)
        Panel5.Controls.Add(Label43)
        Panel5.Controls.Add(txtRecipientNameFirst)
        Panel5.Controls.Add(txtRecipientNameLast)
        Panel5.Controls.Add(txtRecipientNameMiddleInitial)
        Panel5.Location = New Point(4, 201)
        Panel5.Margin = New Padding(4, 4, 4, 4)
        Panel5.Name = "Panel5"
        Panel5.Size = New Size(325, 58)
        Panel5.TabIndex = 483
        ' 
        ' txtCompanyName
        ' 
        txtCompanyName.AcceptsReturn = True
        txtCompanyName.BackColor = Color.White
        txtCompanyName.BorderStyle = BorderStyle.None
        txtCompanyName.Cursor = Cursors.IBeam
        txtCompanyName.Font = New Font("Courier New", 9F)
        txtCompanyName.ForeColor = SystemColors.WindowText
        txtCompanyName.Location = New Point(4, 37)
        txtCompanyName.Margin = New Padding(4, 4, 4, 4)
        txtCompanyName.MaxLength = 0
        txtCompanyName.Name = "txtCompanyName"
        txtCompanyName.ReadOnly = True
        txtCompanyName.RightToLeft = RightToLeft.No
        txtCompanyName.Size = New Size(309, 14)
        txtCompanyName.TabIndex = 489
        txtCompanyName.TabStop = False
        ' 
        ' Panel6
        ' 
        Panel6.BackColor = Color.Transparent
        Panel6.BorderStyle = BorderStyle.FixedSingle
        Panel6.Controls.Add(chkIsFatcaFilingRequirement)
        Panel6.Controls.Add(txtAccountNumber)
        Panel6.Controls.Add(Label32)
        Panel6.Controls.Add(Panel28)
        Panel6.Controls.Add(Label38)
        Panel6.Location = New Point(4, 362)
        Panel6.Margin = New Padding(4, 4, 4, 4)
        Panel6.Name = "Panel6"
        Panel6.Size = New Size(325, 113)
        Panel6.TabIndex = 10
        ' 
        ' txtAccountNumber
        ' 
        txtAccountNumber.AcceptsReturn = True
        txtAccountNumber.BackColor = Color.White
        txtAccountNumber.BorderStyle = BorderStyle.None
        txtAccountNumber.Cursor = Cursors.IBeam
        txtAccountNumber.Font = New Font("Courier New", 9F)
        txtAccountNumber.ForeColor = SystemColors.WindowText
        txtAccountNumber.Location = New Point(4, 92)
        txtAccountNumber.Margin = New Padding(4, 4, 4, 4)
        txtAccountNumber.MaxLength = 20
        txtAccountNumber.Name = "txtAccountNumber"
        txtAccountNumber.RightToLeft = RightToLeft.No
        txtAccountNumber.Size = New Size(234, 14)
        txtAccountNumber.TabIndex = 0
        ' 
        ' Panel28
        ' 
        Panel28.BackColor = Color.Transparent
        Panel28.BorderStyle = BorderStyle.FixedSingle
        Panel28.Controls.Add(chkIsSecondTaxIdNotice)
        Panel28.Controls.Add(Label29)
        Panel28.Location = New Point(248, 54)
        Panel28.Margin = New Padding(4, 4, 4, 4)
        Panel28.Name = "Panel28"
        Panel28.Size = New Size(76, 58)
        Panel28.TabIndex = 20
        ' 
        ' chkIsSecondTaxIdNotice
        ' 
        chkIsSecondTaxIdNotice.AutoSize = True
        chkIsSecondTaxIdNotice.Font = New Font("Courier New", 9.75F)
        chkIsSecondTaxIdNotice.Location = New Point(31, 30)
        chkIsSecondTaxIdNotice.Margin = New Padding(4, 4, 4, 4)
        chkIsSecondTaxIdNotice.Name = "chkIsSecondTaxIdNotice"
        chkIsSecondTaxIdNotice.Size = New Size(15, 14)
        chkIsSecondTaxIdNotice.TabIndex = 0
        chkIsSecondTaxIdNotice.UseVisualStyleBackColor = True
        ' 
        ' Label29
        ' 
        Label29.BackColor = Color.Transparent
        Label29.Font = New Font("Arial", 7.8F)
        Label29.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label29.Location = New Point(1, 2)
        Label29.Margin = New Padding(4, 0, 4, 0)
        Label29.Name = "Label29"
        Label29.RightToLeft = RightToLeft.No
        Label29.Size = New Size(70, 14)
        Label29.TabIndex = 400
        Label29.Text = "2nd TIN not."
        Label29.TextAlign = ContentAlignment.TopCenter
        ' 
        ' Panel24
        ' 
        Panel24.BackColor = Color.Transparent
        Panel24.BorderStyle = BorderStyle.FixedSingle
        Panel24.Controls.Add(Label80)
        Panel24.Controls.Add(Label1)
        Panel24.Controls.Add(Label22)
        Panel24.Controls.Add(Label19)
        Panel24.Controls.Add(Panel32)
        Panel24.Location = New Point(515, 32)
        Panel24.Margin = New Padding(4, 4, 4, 4)
        Panel24.Name = "Panel24"
        Panel24.Size = New Size(197, 90)
        Panel24.TabIndex = 493
        ' 
        ' Label80
        ' 
        Label80.BackColor = Color.Transparent
        Label80.Font = New Font("Arial", 7.8F)
        Label80.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label80.Location = New Point(1, 41)
        Label80.Margin = New Padding(4, 0, 4, 0)
        Label80.Name = "Label80"
        Label80.RightToLeft = RightToLeft.No
        Label80.Size = New Size(192, 13)
        Label80.TabIndex = 1842
        Label80.Text = "(Rev. January 2024)"
        Label80.TextAlign = ContentAlignment.TopCenter
        ' 
        ' Label1
        ' 
        Label1.BackColor = Color.Transparent
        Label1.Font = New Font("Arial", 8.25F)
        Label1.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label1.Location = New Point(47, 21)
        Label1.Margin = New Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.RightToLeft = RightToLeft.No
        Label1.Size = New Size(36, 16)
        Label1.TabIndex = 360
        Label1.Text = "Form"
        Label1.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label22
        ' 
        Label22.BackColor = Color.Transparent
        Label22.Font = New Font("Arial", 12F, FontStyle.Bold)
        Label22.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label22.Location = New Point(80, 18)
        Label22.Margin = New Padding(4, 0, 4, 0)
        Label22.Name = "Label22"
        Label22.RightToLeft = RightToLeft.No
        Label22.Size = New Size(88, 19)
        Label22.TabIndex = 362
        Label22.Text = "1099-INT"
        Label22.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' Label19
        ' 
        Label19.BackColor = Color.Transparent
        Label19.Font = New Font("Arial", 7.8F)
        Label19.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label19.Location = New Point(1, 2)
        Label19.Margin = New Padding(4, 0, 4, 0)
        Label19.Name = "Label19"
        Label19.RightToLeft = RightToLeft.No
        Label19.Size = New Size(192, 13)
        Label19.TabIndex = 475
        Label19.Text = "OMB No. 1545--0112"
        Label19.TextAlign = ContentAlignment.TopCenter
        ' 
        ' Panel32
        ' 
        Panel32.BackColor = Color.Transparent
        Panel32.BorderStyle = BorderStyle.FixedSingle
        Panel32.Controls.Add(txtYear)
        Panel32.Controls.Add(Label82)
        Panel32.Location = New Point(-1, 56)
        Panel32.Margin = New Padding(4, 4, 4, 4)
        Panel32.Name = "Panel32"
        Panel32.Size = New Size(197, 34)
        Panel32.TabIndex = 1843
        ' 
        ' txtYear
        ' 
        txtYear.BackColor = Color.White
        txtYear.BorderStyle = BorderStyle.None
        txtYear.Cursor = Cursors.IBeam
        txtYear.Font = New Font("Courier New", 11.25F, FontStyle.Bold)
        txtYear.ForeColor = SystemColors.WindowText
        txtYear.Location = New Point(70, 14)
        txtYear.Margin = New Padding(4, 4, 4, 4)
        txtYear.MaxLength = 2
        txtYear.Name = "txtYear"
        txtYear.ReadOnly = True
        txtYear.RightToLeft = RightToLeft.No
        txtYear.Size = New Size(61, 17)
        txtYear.TabIndex = 476
        txtYear.TabStop = False
        txtYear.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label82
        ' 
        Label82.BackColor = Color.Transparent
        Label82.Font = New Font("Arial", 7.8F)
        Label82.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label82.Location = New Point(1, 1)
        Label82.Margin = New Padding(4, 0, 4, 0)
        Label82.Name = "Label82"
        Label82.RightToLeft = RightToLeft.No
        Label82.Size = New Size(192, 13)
        Label82.TabIndex = 475
        Label82.Text = "For calendar year"
        Label82.TextAlign = ContentAlignment.TopCenter
        ' 
        ' Panel12
        ' 
        Panel12.BackColor = Color.Transparent
        Panel12.BorderStyle = BorderStyle.FixedSingle
        Panel12.Controls.Add(Label24_17)
        Panel12.Controls.Add(Label20)
        Panel12.Controls.Add(Label57)
        Panel12.Controls.Add(txtFederalIncome)
        Panel12.Location = New Point(328, 201)
        Panel12.Margin = New Padding(4, 4, 4, 4)
        Panel12.Name = "Panel12"
        Panel12.Size = New Size(188, 41)
        Panel12.TabIndex = 400
        ' 
        ' Label24_17
        ' 
        Label24_17.BackColor = Color.Transparent
        Label24_17.Font = New Font("Arial", 8F)
        Label24_17.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_17.Location = New Point(3, 21)
        Label24_17.Margin = New Padding(4, 0, 4, 0)
        Label24_17.Name = "Label24_17"
        Label24_17.RightToLeft = RightToLeft.No
        Label24_17.Size = New Size(17, 16)
        Label24_17.TabIndex = 426
        Label24_17.Text = "$"
        ' 
        ' Label20
        ' 
        Label20.BackColor = Color.Transparent
        Label20.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label20.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label20.Location = New Point(1, 1)
        Label20.Margin = New Padding(4, 0, 4, 0)
        Label20.Name = "Label20"
        Label20.RightToLeft = RightToLeft.No
        Label20.Size = New Size(17, 16)
        Label20.TabIndex = 370
        Label20.Text = "4"
        ' 
        ' Label57
        ' 
        Label57.AutoSize = True
        Label57.BackColor = Color.Transparent
        Label57.Font = New Font("Arial", 7.8F)
        Label57.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label57.Location = New Point(19, 2)
        Label57.Margin = New Padding(4, 0, 4, 0)
        Label57.Name = "Label57"
        Label57.RightToLeft = RightToLeft.No
        Label57.Size = New Size(142, 14)
        Label57.TabIndex = 428
        Label57.Text = "Federal income tax withheld"
        ' 
        ' txtFederalIncome
        ' 
        txtFederalIncome.AcceptsReturn = True
        txtFederalIncome.BackColor = Color.White
        txtFederalIncome.BorderStyle = BorderStyle.None
        txtFederalIncome.Cursor = Cursors.IBeam
        txtFederalIncome.Font = New Font("Courier New", 9F)
        txtFederalIncome.ForeColor = SystemColors.WindowText
        txtFederalIncome.Location = New Point(21, 21)
        txtFederalIncome.Margin = New Padding(4, 4, 4, 4)
        txtFederalIncome.MaxLength = 13
        txtFederalIncome.Name = "txtFederalIncome"
        txtFederalIncome.RightToLeft = RightToLeft.No
        txtFederalIncome.Size = New Size(129, 14)
        txtFederalIncome.TabIndex = 5
        txtFederalIncome.TextAlign = HorizontalAlignment.Right
        ' 
        ' chkIsCorrected
        ' 
        chkIsCorrected.AutoSize = True
        chkIsCorrected.Font = New Font("Courier New", 9.75F)
        chkIsCorrected.Location = New Point(360, 11)
        chkIsCorrected.Margin = New Padding(4, 4, 4, 4)
        chkIsCorrected.Name = "chkIsCorrected"
        chkIsCorrected.Size = New Size(15, 14)
        chkIsCorrected.TabIndex = 481
        chkIsCorrected.TabStop = False
        chkIsCorrected.UseVisualStyleBackColor = True
        ' 
        ' chkIsVoid
        ' 
        chkIsVoid.AutoSize = True
        chkIsVoid.Enabled = False
        chkIsVoid.Font = New Font("Courier New", 9.75F)
        chkIsVoid.Location = New Point(232, 11)
        chkIsVoid.Margin = New Padding(4, 4, 4, 4)
        chkIsVoid.Name = "chkIsVoid"
        chkIsVoid.Size = New Size(15, 14)
        chkIsVoid.TabIndex = 480
        chkIsVoid.TabStop = False
        chkIsVoid.UseVisualStyleBackColor = True
        ' 
        ' lblInstruction
        ' 
        lblInstruction.AutoSize = True
        lblInstruction.BackColor = Color.Transparent
        lblInstruction.Cursor = Cursors.Hand
        lblInstruction.Font = New Font("Arial", 9.75F, FontStyle.Bold Or FontStyle.Underline)
        lblInstruction.ForeColor = Color.Blue
        lblInstruction.Location = New Point(4, 516)
        lblInstruction.Margin = New Padding(4, 0, 4, 0)
        lblInstruction.Name = "lblInstruction"
        lblInstruction.RightToLeft = RightToLeft.No
        lblInstruction.Size = New Size(215, 16)
        lblInstruction.TabIndex = 478
        lblInstruction.Text = "Official 1099-INT  IRS Instructions"
        ' 
        ' lbNotice
        ' 
        lbNotice.BackColor = Color.Transparent
        lbNotice.Font = New Font("Arial", 8.25F)
        lbNotice.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        lbNotice.Location = New Point(792, 244)
        lbNotice.Margin = New Padding(4, 0, 4, 0)
        lbNotice.Name = "lbNotice"
        lbNotice.RightToLeft = RightToLeft.No
        lbNotice.Size = New Size(105, 150)
        lbNotice.TabIndex = 477
        lbNotice.Text = "For Privacy Act and Paperwork Reduction Act Notice, see the 2020 General Instructions for Certain Information Returns." & vbCrLf
        lbNotice.TextAlign = ContentAlignment.TopRight
        ' 
        ' Label36
        ' 
        Label36.AutoSize = True
        Label36.BackColor = Color.Transparent
        Label36.Font = New Font("Arial", 9.75F)
        Label36.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label36.Location = New Point(252, 10)
        Label36.Margin = New Padding(4, 0, 4, 0)
        Label36.Name = "Label36"
        Label36.RightToLeft = RightToLeft.No
        Label36.Size = New Size(38, 16)
        Label36.TabIndex = 476
        Label36.Text = "VOID"
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.BackColor = Color.Transparent
        Label2.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label2.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label2.Location = New Point(59, 6)
        Label2.Margin = New Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.RightToLeft = RightToLeft.No
        Label2.Size = New Size(91, 22)
        Label2.TabIndex = 468
        Label2.Text = "1099-INT"
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.BackColor = Color.Transparent
        Label3.Font = New Font("Arial", 12F)
        Label3.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label3.Location = New Point(10, 10)
        Label3.Margin = New Padding(4, 0, 4, 0)
        Label3.Name = "Label3"
        Label3.RightToLeft = RightToLeft.No
        Label3.Size = New Size(45, 18)
        Label3.TabIndex = 467
        Label3.Text = "Form"
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.BackColor = Color.Transparent
        Label4.Font = New Font("Arial", 9.75F)
        Label4.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label4.Location = New Point(379, 10)
        Label4.Margin = New Padding(4, 0, 4, 0)
        Label4.Name = "Label4"
        Label4.RightToLeft = RightToLeft.No
        Label4.Size = New Size(87, 16)
        Label4.TabIndex = 471
        Label4.Text = "CORRECTED"
        ' 
        ' Label8
        ' 
        Label8.BackColor = Color.Transparent
        Label8.Font = New Font("Arial", 18F, FontStyle.Bold)
        Label8.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label8.Location = New Point(783, 46)
        Label8.Margin = New Padding(4, 0, 4, 0)
        Label8.Name = "Label8"
        Label8.RightToLeft = RightToLeft.No
        Label8.Size = New Size(116, 69)
        Label8.TabIndex = 470
        Label8.Text = "Interest" & vbCrLf & "Income"
        Label8.TextAlign = ContentAlignment.TopRight
        ' 
        ' Label16
        ' 
        Label16.BackColor = Color.Transparent
        Label16.Font = New Font("Arial", 8F)
        Label16.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label16.Location = New Point(3, 24)
        Label16.Margin = New Padding(4, 0, 4, 0)
        Label16.Name = "Label16"
        Label16.RightToLeft = RightToLeft.No
        Label16.Size = New Size(17, 16)
        Label16.TabIndex = 462
        Label16.Text = "$"
        ' 
        ' Panel11
        ' 
        Panel11.BackColor = Color.Transparent
        Panel11.BorderStyle = BorderStyle.FixedSingle
        Panel11.Controls.Add(Label16)
        Panel11.Controls.Add(Label13)
        Panel11.Controls.Add(txtUSSavingsAndTreas)
        Panel11.Controls.Add(Label17)
        Panel11.Location = New Point(328, 157)
        Panel11.Margin = New Padding(4, 4, 4, 4)
        Panel11.Name = "Panel11"
        Panel11.Size = New Size(384, 46)
        Panel11.TabIndex = 300
        ' 
        ' Label13
        ' 
        Label13.AutoSize = True
        Label13.BackColor = Color.Transparent
        Label13.Font = New Font("Arial", 7.8F)
        Label13.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label13.Location = New Point(19, 2)
        Label13.Margin = New Padding(4, 0, 4, 0)
        Label13.Name = "Label13"
        Label13.RightToLeft = RightToLeft.No
        Label13.Size = New Size(279, 14)
        Label13.TabIndex = 429
        Label13.Text = "Interest on U.S. Savings Bonds and Treasury obligations"
        ' 
        ' txtUSSavingsAndTreas
        ' 
        txtUSSavingsAndTreas.AcceptsReturn = True
        txtUSSavingsAndTreas.BackColor = Color.White
        txtUSSavingsAndTreas.BorderStyle = BorderStyle.None
        txtUSSavingsAndTreas.Cursor = Cursors.IBeam
        txtUSSavingsAndTreas.Font = New Font("Courier New", 9F)
        txtUSSavingsAndTreas.ForeColor = SystemColors.WindowText
        txtUSSavingsAndTreas.Location = New Point(21, 24)
        txtUSSavingsAndTreas.Margin = New Padding(4, 4, 4, 4)
        txtUSSavingsAndTreas.MaxLength = 13
        txtUSSavingsAndTreas.Name = "txtUSSavingsAndTreas"
        txtUSSavingsAndTreas.RightToLeft = RightToLeft.No
        txtUSSavingsAndTreas.Size = New Size(129, 14)
        txtUSSavingsAndTreas.TabIndex = 4
        txtUSSavingsAndTreas.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label17
        ' 
        Label17.BackColor = Color.Transparent
        Label17.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label17.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label17.Location = New Point(1, 1)
        Label17.Margin = New Padding(4, 0, 4, 0)
        Label17.Name = "Label17"
        Label17.RightToLeft = RightToLeft.No
        Label17.Size = New Size(15, 16)
        Label17.TabIndex = 368
        Label17.Text = "3"
        ' 
        ' txtFilerName
        ' 
        txtFilerName.AcceptsReturn = True
        txtFilerName.BackColor = Color.White
        txtFilerName.BorderStyle = BorderStyle.None
        txtFilerName.Cursor = Cursors.IBeam
        txtFilerName.Font = New Font("Courier New", 9F)
        txtFilerName.ForeColor = SystemColors.WindowText
        txtFilerName.Location = New Point(4, 36)
        txtFilerName.Margin = New Padding(4, 4, 4, 4)
        txtFilerName.MaxLength = 0
        txtFilerName.Name = "txtFilerName"
        txtFilerName.ReadOnly = True
        txtFilerName.RightToLeft = RightToLeft.No
        txtFilerName.Size = New Size(309, 14)
        txtFilerName.TabIndex = 343
        txtFilerName.TabStop = False
        ' 
        ' txtFilerAddressLine1
        ' 
        txtFilerAddressLine1.AcceptsReturn = True
        txtFilerAddressLine1.BackColor = Color.White
        txtFilerAddressLine1.BorderStyle = BorderStyle.None
        txtFilerAddressLine1.Cursor = Cursors.IBeam
        txtFilerAddressLine1.Font = New Font("Courier New", 9F)
        txtFilerAddressLine1.ForeColor = SystemColors.WindowText
        txtFilerAddressLine1.Location = New Point(4, 52)
        txtFilerAddressLine1.Margin = New Padding(4, 4, 4, 4)
        txtFilerAddressLine1.MaxLength = 0
        txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        txtFilerAddressLine1.ReadOnly = True
        txtFilerAddressLine1.RightToLeft = RightToLeft.No
        txtFilerAddressLine1.Size = New Size(309, 14)
        txtFilerAddressLine1.TabIndex = 344
        txtFilerAddressLine1.TabStop = False
        ' 
        ' txtFilerAddressLine2
        ' 
        txtFilerAddressLine2.AcceptsReturn = True
        txtFilerAddressLine2.BackColor = Color.White
        txtFilerAddressLine2.BorderStyle = BorderStyle.None
        txtFilerAddressLine2.Cursor = Cursors.IBeam
        txtFilerAddressLine2.Font = New Font("Courier New", 9F)
        txtFilerAddressLine2.ForeColor = SystemColors.WindowText
        txtFilerAddressLine2.Location = New Point(4, 69)
        txtFilerAddressLine2.Margin = New Padding(4, 4, 4, 4)
        txtFilerAddressLine2.MaxLength = 0
        txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        txtFilerAddressLine2.ReadOnly = True
        txtFilerAddressLine2.RightToLeft = RightToLeft.No
        txtFilerAddressLine2.Size = New Size(309, 14)
        txtFilerAddressLine2.TabIndex = 345
        txtFilerAddressLine2.TabStop = False
        ' 
        ' txtFilerAddressCityStateZip
        ' 
        txtFilerAddressCityStateZip.AcceptsReturn = True
        txtFilerAddressCityStateZip.BackColor = Color.White
        txtFilerAddressCityStateZip.BorderStyle = BorderStyle.None
        txtFilerAddressCityStateZip.Cursor = Cursors.IBeam
        txtFilerAddressCityStateZip.Font = New Font("Courier New", 9F)
        txtFilerAddressCityStateZip.ForeColor = SystemColors.WindowText
        txtFilerAddressCityStateZip.Location = New Point(4, 86)
        txtFilerAddressCityStateZip.Margin = New Padding(4, 4, 4, 4)
        txtFilerAddressCityStateZip.MaxLength = 0
        txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        txtFilerAddressCityStateZip.ReadOnly = True
        txtFilerAddressCityStateZip.RightToLeft = RightToLeft.No
        txtFilerAddressCityStateZip.Size = New Size(309, 14)
        txtFilerAddressCityStateZip.TabIndex = 346
        txtFilerAddressCityStateZip.TabStop = False
        ' 
        ' txtFilerPhone
        ' 
        txtFilerPhone.AcceptsReturn = True
        txtFilerPhone.BackColor = Color.White
        txtFilerPhone.BorderStyle = BorderStyle.None
        txtFilerPhone.Cursor = Cursors.IBeam
        txtFilerPhone.Font = New Font("Courier New", 9F)
        txtFilerPhone.ForeColor = SystemColors.WindowText
        txtFilerPhone.Location = New Point(4, 102)
        txtFilerPhone.Margin = New Padding(4, 4, 4, 4)
        txtFilerPhone.MaxLength = 0
        txtFilerPhone.Name = "txtFilerPhone"
        txtFilerPhone.ReadOnly = True
        txtFilerPhone.RightToLeft = RightToLeft.No
        txtFilerPhone.Size = New Size(309, 14)
        txtFilerPhone.TabIndex = 347
        txtFilerPhone.TabStop = False
        ' 
        ' Panel2
        ' 
        Panel2.BackColor = Color.Transparent
        Panel2.BorderStyle = BorderStyle.FixedSingle
        Panel2.Controls.Add(Label37)
        Panel2.Controls.Add(txtFilerName)
        Panel2.Controls.Add(txtFilerAddressLine1)
        Panel2.Controls.Add(txtFilerAddressLine2)
        Panel2.Controls.Add(txtFilerAddressCityStateZip)
        Panel2.Controls.Add(txtFilerPhone)
        Panel2.Location = New Point(4, 32)
        Panel2.Margin = New Padding(4, 4, 4, 4)
        Panel2.Name = "Panel2"
        Panel2.Size = New Size(325, 126)
        Panel2.TabIndex = 482
        ' 
        ' Label37
        ' 
        Label37.BackColor = Color.Transparent
        Label37.Font = New Font("Arial", 7.8F)
        Label37.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label37.Location = New Point(3, 2)
        Label37.Margin = New Padding(4, 0, 4, 0)
        Label37.Name = "Label37"
        Label37.RightToLeft = RightToLeft.No
        Label37.Size = New Size(315, 33)
        Label37.TabIndex = 474
        Label37.Text = "PAYER'S name, street address, city or town, state or province, country, ZIP or fo" &
    "reign postal code, and telephone no."
        ' 
        ' Label6
        ' 
        Label6.BackColor = Color.Transparent
        Label6.Font = New Font("Arial", 6.75F)
        Label6.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label6.Location = New Point(586, 514)
        Label6.Margin = New Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.RightToLeft = RightToLeft.No
        Label6.Size = New Size(312, 16)
        Label6.TabIndex = 474
        Label6.Text = "Department of the Treasury - Internal Revenue Service"
        Label6.TextAlign = ContentAlignment.TopRight
        ' 
        ' Panel1
        ' 
        Panel1.BorderStyle = BorderStyle.FixedSingle
        Panel1.Controls.Add(Label30)
        Panel1.Controls.Add(Label14)
        Panel1.Controls.Add(Label27)
        Panel1.Controls.Add(txtEarlyWithdrawal)
        Panel1.Location = New Point(328, 121)
        Panel1.Margin = New Padding(4, 4, 4, 4)
        Panel1.Name = "Panel1"
        Panel1.Size = New Size(384, 37)
        Panel1.TabIndex = 200
        ' 
        ' Label30
        ' 
        Label30.BackColor = Color.Transparent
        Label30.Font = New Font("Arial", 8F)
        Label30.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label30.Location = New Point(3, 18)
        Label30.Margin = New Padding(4, 0, 4, 0)
        Label30.Name = "Label30"
        Label30.RightToLeft = RightToLeft.No
        Label30.Size = New Size(17, 16)
        Label30.TabIndex = 431
        Label30.Text = "$"
        ' 
        ' Label14
        ' 
        Label14.BackColor = Color.Transparent
        Label14.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label14.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label14.Location = New Point(1, 1)
        Label14.Margin = New Padding(4, 0, 4, 0)
        Label14.Name = "Label14"
        Label14.RightToLeft = RightToLeft.No
        Label14.Size = New Size(17, 16)
        Label14.TabIndex = 430
        Label14.Text = "2"
        ' 
        ' Label27
        ' 
        Label27.AutoSize = True
        Label27.BackColor = Color.Transparent
        Label27.Font = New Font("Arial", 7.8F)
        Label27.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label27.Location = New Point(19, 2)
        Label27.Margin = New Padding(4, 0, 4, 0)
        Label27.Name = "Label27"
        Label27.RightToLeft = RightToLeft.No
        Label27.Size = New Size(127, 14)
        Label27.TabIndex = 432
        Label27.Text = "Early withdrawal penalty"
        ' 
        ' txtEarlyWithdrawal
        ' 
        txtEarlyWithdrawal.AcceptsReturn = True
        txtEarlyWithdrawal.BackColor = Color.White
        txtEarlyWithdrawal.BorderStyle = BorderStyle.None
        txtEarlyWithdrawal.Cursor = Cursors.IBeam
        txtEarlyWithdrawal.Font = New Font("Courier New", 9F)
        txtEarlyWithdrawal.ForeColor = SystemColors.WindowText
        txtEarlyWithdrawal.Location = New Point(21, 18)
        txtEarlyWithdrawal.Margin = New Padding(4, 4, 4, 4)
        txtEarlyWithdrawal.MaxLength = 13
        txtEarlyWithdrawal.Name = "txtEarlyWithdrawal"
        txtEarlyWithdrawal.RightToLeft = RightToLeft.No
        txtEarlyWithdrawal.Size = New Size(129, 14)
        txtEarlyWithdrawal.TabIndex = 3
        txtEarlyWithdrawal.TextAlign = HorizontalAlignment.Right
        ' 
        ' Panel4
        ' 
        Panel4.BorderStyle = BorderStyle.FixedSingle
        Panel4.Controls.Add(txtInterestIncome)
        Panel4.Controls.Add(Label12)
        Panel4.Controls.Add(Label11)
        Panel4.Controls.Add(Label10)
        Panel4.Location = New Point(328, 75)
        Panel4.Margin = New Padding(4, 4, 4, 4)
        Panel4.Name = "Panel4"
        Panel4.Size = New Size(188, 47)
        Panel4.TabIndex = 100
        ' 
        ' txtInterestIncome
        ' 
        txtInterestIncome.AcceptsReturn = True
        txtInterestIncome.BackColor = Color.White
        txtInterestIncome.BorderStyle = BorderStyle.None
        txtInterestIncome.Cursor = Cursors.IBeam
        txtInterestIncome.Font = New Font("Courier New", 9F)
        txtInterestIncome.ForeColor = SystemColors.WindowText
        txtInterestIncome.Location = New Point(21, 26)
        txtInterestIncome.Margin = New Padding(4, 4, 4, 4)
        txtInterestIncome.MaxLength = 13
        txtInterestIncome.Name = "txtInterestIncome"
        txtInterestIncome.RightToLeft = RightToLeft.No
        txtInterestIncome.Size = New Size(129, 14)
        txtInterestIncome.TabIndex = 2
        txtInterestIncome.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label12
        ' 
        Label12.BackColor = Color.Transparent
        Label12.Font = New Font("Arial", 8F)
        Label12.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label12.Location = New Point(3, 26)
        Label12.Margin = New Padding(4, 0, 4, 0)
        Label12.Name = "Label12"
        Label12.RightToLeft = RightToLeft.No
        Label12.Size = New Size(17, 16)
        Label12.TabIndex = 464
        Label12.Text = "$"
        ' 
        ' Label11
        ' 
        Label11.BackColor = Color.Transparent
        Label11.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label11.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label11.Location = New Point(1, 1)
        Label11.Margin = New Padding(4, 0, 4, 0)
        Label11.Name = "Label11"
        Label11.RightToLeft = RightToLeft.No
        Label11.Size = New Size(15, 16)
        Label11.TabIndex = 464
        Label11.Text = "1"
        ' 
        ' Label10
        ' 
        Label10.AutoSize = True
        Label10.BackColor = Color.Transparent
        Label10.Font = New Font("Arial", 7.8F)
        Label10.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label10.Location = New Point(19, 2)
        Label10.Margin = New Padding(4, 0, 4, 0)
        Label10.Name = "Label10"
        Label10.RightToLeft = RightToLeft.No
        Label10.Size = New Size(80, 14)
        Label10.TabIndex = 466
        Label10.Text = "Interest income"
        ' 
        ' Panel17
        ' 
        Panel17.BackColor = Color.Transparent
        Panel17.BorderStyle = BorderStyle.FixedSingle
        Panel17.Controls.Add(Label42)
        Panel17.Controls.Add(Label18)
        Panel17.Controls.Add(Label24)
        Panel17.Controls.Add(txtInvestment)
        Panel17.Location = New Point(515, 201)
        Panel17.Margin = New Padding(4, 4, 4, 4)
        Panel17.Name = "Panel17"
        Panel17.Size = New Size(197, 41)
        Panel17.TabIndex = 500
        ' 
        ' Label42
        ' 
        Label42.BackColor = Color.Transparent
        Label42.Font = New Font("Arial", 8F)
        Label42.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label42.Location = New Point(3, 21)
        Label42.Margin = New Padding(4, 0, 4, 0)
        Label42.Name = "Label42"
        Label42.RightToLeft = RightToLeft.No
        Label42.Size = New Size(17, 16)
        Label42.TabIndex = 426
        Label42.Text = "$"
        ' 
        ' Label18
        ' 
        Label18.BackColor = Color.Transparent
        Label18.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label18.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label18.Location = New Point(1, 1)
        Label18.Margin = New Padding(4, 0, 4, 0)
        Label18.Name = "Label18"
        Label18.RightToLeft = RightToLeft.No
        Label18.Size = New Size(17, 16)
        Label18.TabIndex = 370
        Label18.Text = "5"
        ' 
        ' Label24
        ' 
        Label24.AutoSize = True
        Label24.BackColor = Color.Transparent
        Label24.Font = New Font("Arial", 7.8F)
        Label24.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24.Location = New Point(19, 2)
        Label24.Margin = New Padding(4, 0, 4, 0)
        Label24.Name = "Label24"
        Label24.RightToLeft = RightToLeft.No
        Label24.Size = New Size(110, 14)
        Label24.TabIndex = 428
        Label24.Text = "Investment expenses"
        ' 
        ' txtInvestment
        ' 
        txtInvestment.AcceptsReturn = True
        txtInvestment.BackColor = Color.White
        txtInvestment.BorderStyle = BorderStyle.None
        txtInvestment.Cursor = Cursors.IBeam
        txtInvestment.Font = New Font("Courier New", 9F)
        txtInvestment.ForeColor = SystemColors.WindowText
        txtInvestment.Location = New Point(21, 21)
        txtInvestment.Margin = New Padding(4, 4, 4, 4)
        txtInvestment.MaxLength = 13
        txtInvestment.Name = "txtInvestment"
        txtInvestment.RightToLeft = RightToLeft.No
        txtInvestment.Size = New Size(129, 14)
        txtInvestment.TabIndex = 6
        txtInvestment.TextAlign = HorizontalAlignment.Right
        ' 
        ' Panel13
        ' 
        Panel13.BackColor = Color.Transparent
        Panel13.BorderStyle = BorderStyle.FixedSingle
        Panel13.Controls.Add(Label5)
        Panel13.Controls.Add(Label7)
        Panel13.Controls.Add(txtForeignOrUSpossession)
        Panel13.Location = New Point(515, 241)
        Panel13.Margin = New Padding(4, 4, 4, 4)
        Panel13.Name = "Panel13"
        Panel13.Size = New Size(197, 43)
        Panel13.TabIndex = 700
        ' 
        ' Label5
        ' 
        Label5.BackColor = Color.Transparent
        Label5.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label5.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label5.Location = New Point(1, 1)
        Label5.Margin = New Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.RightToLeft = RightToLeft.No
        Label5.Size = New Size(17, 16)
        Label5.TabIndex = 370
        Label5.Text = "7"
        ' 
        ' Label7
        ' 
        Label7.AutoSize = True
        Label7.BackColor = Color.Transparent
        Label7.Font = New Font("Arial", 7.8F)
        Label7.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label7.Location = New Point(19, 2)
        Label7.Margin = New Padding(4, 0, 4, 0)
        Label7.Name = "Label7"
        Label7.RightToLeft = RightToLeft.No
        Label7.Size = New Size(160, 14)
        Label7.TabIndex = 428
        Label7.Text = "Foreign country or U.S. territory"
        ' 
        ' txtForeignOrUSpossession
        ' 
        txtForeignOrUSpossession.AcceptsReturn = True
        txtForeignOrUSpossession.BackColor = Color.White
        txtForeignOrUSpossession.BorderStyle = BorderStyle.None
        txtForeignOrUSpossession.Cursor = Cursors.IBeam
        txtForeignOrUSpossession.Font = New Font("Courier New", 9F)
        txtForeignOrUSpossession.ForeColor = SystemColors.WindowText
        txtForeignOrUSpossession.Location = New Point(18, 23)
        txtForeignOrUSpossession.Margin = New Padding(4, 4, 4, 4)
        txtForeignOrUSpossession.MaxLength = 15
        txtForeignOrUSpossession.Name = "txtForeignOrUSpossession"
        txtForeignOrUSpossession.RightToLeft = RightToLeft.No
        txtForeignOrUSpossession.Size = New Size(169, 14)
        txtForeignOrUSpossession.TabIndex = 8
        txtForeignOrUSpossession.TextAlign = HorizontalAlignment.Center
        ' 
        ' Panel18
        ' 
        Panel18.BackColor = Color.Transparent
        Panel18.BorderStyle = BorderStyle.FixedSingle
        Panel18.Controls.Add(Label46)
        Panel18.Controls.Add(Label34)
        Panel18.Controls.Add(Label44)
        Panel18.Controls.Add(txtForeignTax)
        Panel18.Location = New Point(328, 241)
        Panel18.Margin = New Padding(4, 4, 4, 4)
        Panel18.Name = "Panel18"
        Panel18.Size = New Size(188, 43)
        Panel18.TabIndex = 600
        ' 
        ' Label46
        ' 
        Label46.BackColor = Color.Transparent
        Label46.Font = New Font("Arial", 8F)
        Label46.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label46.Location = New Point(3, 23)
        Label46.Margin = New Padding(4, 0, 4, 0)
        Label46.Name = "Label46"
        Label46.RightToLeft = RightToLeft.No
        Label46.Size = New Size(17, 16)
        Label46.TabIndex = 426
        Label46.Text = "$"
        ' 
        ' Label34
        ' 
        Label34.BackColor = Color.Transparent
        Label34.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label34.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label34.Location = New Point(1, 1)
        Label34.Margin = New Padding(4, 0, 4, 0)
        Label34.Name = "Label34"
        Label34.RightToLeft = RightToLeft.No
        Label34.Size = New Size(17, 16)
        Label34.TabIndex = 370
        Label34.Text = "6"
        ' 
        ' Label44
        ' 
        Label44.AutoSize = True
        Label44.BackColor = Color.Transparent
        Label44.Font = New Font("Arial", 7.8F)
        Label44.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label44.Location = New Point(19, 2)
        Label44.Margin = New Padding(4, 0, 4, 0)
        Label44.Name = "Label44"
        Label44.RightToLeft = RightToLeft.No
        Label44.Size = New Size(84, 14)
        Label44.TabIndex = 428
        Label44.Text = "Foreign tax paid"
        ' 
        ' txtForeignTax
        ' 
        txtForeignTax.AcceptsReturn = True
        txtForeignTax.BackColor = Color.White
        txtForeignTax.BorderStyle = BorderStyle.None
        txtForeignTax.Cursor = Cursors.IBeam
        txtForeignTax.Font = New Font("Courier New", 9F)
        txtForeignTax.ForeColor = SystemColors.WindowText
        txtForeignTax.Location = New Point(21, 23)
        txtForeignTax.Margin = New Padding(4, 4, 4, 4)
        txtForeignTax.MaxLength = 13
        txtForeignTax.Name = "txtForeignTax"
        txtForeignTax.RightToLeft = RightToLeft.No
        txtForeignTax.Size = New Size(129, 14)
        txtForeignTax.TabIndex = 7
        txtForeignTax.TextAlign = HorizontalAlignment.Right
        ' 
        ' Panel19
        ' 
        Panel19.BackColor = Color.Transparent
        Panel19.BorderStyle = BorderStyle.FixedSingle
        Panel19.Controls.Add(Label50)
        Panel19.Controls.Add(Label47)
        Panel19.Controls.Add(Label49)
        Panel19.Controls.Add(txtSpecifiedPrivate)
        Panel19.Location = New Point(515, 283)
        Panel19.Margin = New Padding(4, 4, 4, 4)
        Panel19.Name = "Panel19"
        Panel19.Size = New Size(197, 48)
        Panel19.TabIndex = 900
        ' 
        ' Label50
        ' 
        Label50.BackColor = Color.Transparent
        Label50.Font = New Font("Arial", 8F)
        Label50.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label50.Location = New Point(3, 28)
        Label50.Margin = New Padding(4, 0, 4, 0)
        Label50.Name = "Label50"
        Label50.RightToLeft = RightToLeft.No
        Label50.Size = New Size(17, 16)
        Label50.TabIndex = 426
        Label50.Text = "$"
        ' 
        ' Label47
        ' 
        Label47.BackColor = Color.Transparent
        Label47.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label47.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label47.Location = New Point(1, 1)
        Label47.Margin = New Padding(4, 0, 4, 0)
        Label47.Name = "Label47"
        Label47.RightToLeft = RightToLeft.No
        Label47.Size = New Size(17, 16)
        Label47.TabIndex = 370
        Label47.Text = "9"
        ' 
        ' Label49
        ' 
        Label49.BackColor = Color.Transparent
        Label49.Font = New Font("Arial", 7.8F)
        Label49.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label49.Location = New Point(19, 2)
        Label49.Margin = New Padding(4, 0, 4, 0)
        Label49.Name = "Label49"
        Label49.RightToLeft = RightToLeft.No
        Label49.Size = New Size(166, 25)
        Label49.TabIndex = 428
        Label49.Text = "Specified private activity bond interest"
        ' 
        ' txtSpecifiedPrivate
        ' 
        txtSpecifiedPrivate.AcceptsReturn = True
        txtSpecifiedPrivate.BackColor = Color.White
        txtSpecifiedPrivate.BorderStyle = BorderStyle.None
        txtSpecifiedPrivate.Cursor = Cursors.IBeam
        txtSpecifiedPrivate.Font = New Font("Courier New", 9F)
        txtSpecifiedPrivate.ForeColor = SystemColors.WindowText
        txtSpecifiedPrivate.Location = New Point(21, 28)
        txtSpecifiedPrivate.Margin = New Padding(4, 4, 4, 4)
        txtSpecifiedPrivate.MaxLength = 13
        txtSpecifiedPrivate.Name = "txtSpecifiedPrivate"
        txtSpecifiedPrivate.RightToLeft = RightToLeft.No
        txtSpecifiedPrivate.Size = New Size(129, 14)
        txtSpecifiedPrivate.TabIndex = 10
        txtSpecifiedPrivate.TextAlign = HorizontalAlignment.Right
        ' 
        ' Panel20
        ' 
        Panel20.BackColor = Color.Transparent
        Panel20.BorderStyle = BorderStyle.FixedSingle
        Panel20.Controls.Add(Label53)
        Panel20.Controls.Add(Label51)
        Panel20.Controls.Add(Label52)
        Panel20.Controls.Add(txtTaxExempt)
        Panel20.Location = New Point(328, 283)
        Panel20.Margin = New Padding(4, 4, 4, 4)
        Panel20.Name = "Panel20"
        Panel20.Size = New Size(188, 48)
        Panel20.TabIndex = 800
        ' 
        ' Label53
        ' 
        Label53.BackColor = Color.Transparent
        Label53.Font = New Font("Arial", 8F)
        Label53.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label53.Location = New Point(3, 28)
        Label53.Margin = New Padding(4, 0, 4, 0)
        Label53.Name = "Label53"
        Label53.RightToLeft = RightToLeft.No
        Label53.Size = New Size(17, 16)
        Label53.TabIndex = 426
        Label53.Text = "$"
        ' 
        ' Label51
        ' 
        Label51.BackColor = Color.Transparent
        Label51.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label51.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label51.Location = New Point(1, 1)
        Label51.Margin = New Padding(4, 0, 4, 0)
        Label51.Name = "Label51"
        Label51.RightToLeft = RightToLeft.No
        Label51.Size = New Size(17, 16)
        Label51.TabIndex = 370
        Label51.Text = "8"
        ' 
        ' Label52
        ' 
        Label52.AutoSize = True
        Label52.BackColor = Color.Transparent
        Label52.Font = New Font("Arial", 7.8F)
        Label52.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label52.Location = New Point(19, 2)
        Label52.Margin = New Padding(4, 0, 4, 0)
        Label52.Name = "Label52"
        Label52.RightToLeft = RightToLeft.No
        Label52.Size = New Size(102, 14)
        Label52.TabIndex = 428
        Label52.Text = "Tax-exempt interest"
        ' 
        ' txtTaxExempt
        ' 
        txtTaxExempt.AcceptsReturn = True
        txtTaxExempt.BackColor = Color.White
        txtTaxExempt.BorderStyle = BorderStyle.None
        txtTaxExempt.Cursor = Cursors.IBeam
        txtTaxExempt.Font = New Font("Courier New", 9F)
        txtTaxExempt.ForeColor = SystemColors.WindowText
        txtTaxExempt.Location = New Point(21, 28)
        txtTaxExempt.Margin = New Padding(4, 4, 4, 4)
        txtTaxExempt.MaxLength = 13
        txtTaxExempt.Name = "txtTaxExempt"
        txtTaxExempt.RightToLeft = RightToLeft.No
        txtTaxExempt.Size = New Size(129, 14)
        txtTaxExempt.TabIndex = 9
        txtTaxExempt.TextAlign = HorizontalAlignment.Right
        ' 
        ' Panel7
        ' 
        Panel7.BackColor = Color.Transparent
        Panel7.BorderStyle = BorderStyle.FixedSingle
        Panel7.Controls.Add(Label25)
        Panel7.Controls.Add(Label28)
        Panel7.Controls.Add(Label21)
        Panel7.Controls.Add(txtBondPremium)
        Panel7.Location = New Point(515, 330)
        Panel7.Margin = New Padding(4, 4, 4, 4)
        Panel7.Name = "Panel7"
        Panel7.Size = New Size(197, 41)
        Panel7.TabIndex = 1100
        ' 
        ' Label25
        ' 
        Label25.AutoSize = True
        Label25.BackColor = Color.Transparent
        Label25.Font = New Font("Arial", 7.8F)
        Label25.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label25.Location = New Point(19, 2)
        Label25.Margin = New Padding(4, 0, 4, 0)
        Label25.Name = "Label25"
        Label25.RightToLeft = RightToLeft.No
        Label25.Size = New Size(75, 14)
        Label25.TabIndex = 428
        Label25.Text = "Bond premium"
        ' 
        ' Label28
        ' 
        Label28.BackColor = Color.Transparent
        Label28.Font = New Font("Arial", 8F)
        Label28.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label28.Location = New Point(3, 22)
        Label28.Margin = New Padding(4, 0, 4, 0)
        Label28.Name = "Label28"
        Label28.RightToLeft = RightToLeft.No
        Label28.Size = New Size(17, 16)
        Label28.TabIndex = 426
        Label28.Text = "$"
        ' 
        ' Label21
        ' 
        Label21.BackColor = Color.Transparent
        Label21.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label21.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label21.Location = New Point(0, 1)
        Label21.Margin = New Padding(4, 0, 4, 0)
        Label21.Name = "Label21"
        Label21.RightToLeft = RightToLeft.No
        Label21.Size = New Size(24, 16)
        Label21.TabIndex = 370
        Label21.Text = "11"
        ' 
        ' txtBondPremium
        ' 
        txtBondPremium.AcceptsReturn = True
        txtBondPremium.BackColor = Color.White
        txtBondPremium.BorderStyle = BorderStyle.None
        txtBondPremium.Cursor = Cursors.IBeam
        txtBondPremium.Font = New Font("Courier New", 9F)
        txtBondPremium.ForeColor = SystemColors.WindowText
        txtBondPremium.Location = New Point(21, 22)
        txtBondPremium.Margin = New Padding(4, 4, 4, 4)
        txtBondPremium.MaxLength = 13
        txtBondPremium.Name = "txtBondPremium"
        txtBondPremium.RightToLeft = RightToLeft.No
        txtBondPremium.Size = New Size(129, 14)
        txtBondPremium.TabIndex = 12
        txtBondPremium.TextAlign = HorizontalAlignment.Right
        ' 
        ' Panel8
        ' 
        Panel8.BackColor = Color.Transparent
        Panel8.BorderStyle = BorderStyle.FixedSingle
        Panel8.Controls.Add(Label54)
        Panel8.Controls.Add(Label55)
        Panel8.Controls.Add(Label48)
        Panel8.Controls.Add(txtMarketDiscount)
        Panel8.Location = New Point(328, 330)
        Panel8.Margin = New Padding(4, 4, 4, 4)
        Panel8.Name = "Panel8"
        Panel8.Size = New Size(188, 41)
        Panel8.TabIndex = 1000
        ' 
        ' Label54
        ' 
        Label54.AutoSize = True
        Label54.BackColor = Color.Transparent
        Label54.Font = New Font("Arial", 7.8F)
        Label54.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label54.Location = New Point(19, 2)
        Label54.Margin = New Padding(4, 0, 4, 0)
        Label54.Name = "Label54"
        Label54.RightToLeft = RightToLeft.No
        Label54.Size = New Size(83, 14)
        Label54.TabIndex = 428
        Label54.Text = "Market discount"
        ' 
        ' Label55
        ' 
        Label55.BackColor = Color.Transparent
        Label55.Font = New Font("Arial", 8F)
        Label55.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label55.Location = New Point(3, 22)
        Label55.Margin = New Padding(4, 0, 4, 0)
        Label55.Name = "Label55"
        Label55.RightToLeft = RightToLeft.No
        Label55.Size = New Size(17, 16)
        Label55.TabIndex = 426
        Label55.Text = "$"
        ' 
        ' Label48
        ' 
        Label48.BackColor = Color.Transparent
        Label48.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label48.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label48.Location = New Point(0, 1)
        Label48.Margin = New Padding(4, 0, 4, 0)
        Label48.Name = "Label48"
        Label48.RightToLeft = RightToLeft.No
        Label48.Size = New Size(24, 16)
        Label48.TabIndex = 370
        Label48.Text = "10"
        ' 
        ' txtMarketDiscount
        ' 
        txtMarketDiscount.AcceptsReturn = True
        txtMarketDiscount.BackColor = Color.White
        txtMarketDiscount.BorderStyle = BorderStyle.None
        txtMarketDiscount.Cursor = Cursors.IBeam
        txtMarketDiscount.Font = New Font("Courier New", 9F)
        txtMarketDiscount.ForeColor = SystemColors.WindowText
        txtMarketDiscount.Location = New Point(21, 22)
        txtMarketDiscount.Margin = New Padding(4, 4, 4, 4)
        txtMarketDiscount.MaxLength = 13
        txtMarketDiscount.Name = "txtMarketDiscount"
        txtMarketDiscount.RightToLeft = RightToLeft.No
        txtMarketDiscount.Size = New Size(129, 14)
        txtMarketDiscount.TabIndex = 11
        txtMarketDiscount.TextAlign = HorizontalAlignment.Right
        ' 
        ' Panel21
        ' 
        Panel21.BackColor = Color.Transparent
        Panel21.BorderStyle = BorderStyle.FixedSingle
        Panel21.Controls.Add(Label59)
        Panel21.Controls.Add(Label60)
        Panel21.Controls.Add(Label58)
        Panel21.Controls.Add(txtBondPremiumOnTaxExempt)
        Panel21.Location = New Point(515, 370)
        Panel21.Margin = New Padding(4, 4, 4, 4)
        Panel21.Name = "Panel21"
        Panel21.Size = New Size(197, 48)
        Panel21.TabIndex = 1300
        ' 
        ' Label59
        ' 
        Label59.BackColor = Color.Transparent
        Label59.Font = New Font("Arial", 7.8F)
        Label59.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label59.Location = New Point(19, 2)
        Label59.Margin = New Padding(4, 0, 4, 0)
        Label59.Name = "Label59"
        Label59.RightToLeft = RightToLeft.No
        Label59.Size = New Size(166, 25)
        Label59.TabIndex = 428
        Label59.Text = "Bond premium on tax–exempt bond"
        ' 
        ' Label60
        ' 
        Label60.BackColor = Color.Transparent
        Label60.Font = New Font("Arial", 8F)
        Label60.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label60.Location = New Point(3, 28)
        Label60.Margin = New Padding(4, 0, 4, 0)
        Label60.Name = "Label60"
        Label60.RightToLeft = RightToLeft.No
        Label60.Size = New Size(17, 16)
        Label60.TabIndex = 426
        Label60.Text = "$"
        ' 
        ' Label58
        ' 
        Label58.BackColor = Color.Transparent
        Label58.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label58.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label58.Location = New Point(0, 1)
        Label58.Margin = New Padding(4, 0, 4, 0)
        Label58.Name = "Label58"
        Label58.RightToLeft = RightToLeft.No
        Label58.Size = New Size(24, 16)
        Label58.TabIndex = 370
        Label58.Text = "13"
        ' 
        ' txtBondPremiumOnTaxExempt
        ' 
        txtBondPremiumOnTaxExempt.AcceptsReturn = True
        txtBondPremiumOnTaxExempt.BackColor = Color.White
        txtBondPremiumOnTaxExempt.BorderStyle = BorderStyle.None
        txtBondPremiumOnTaxExempt.Cursor = Cursors.IBeam
        txtBondPremiumOnTaxExempt.Font = New Font("Courier New", 9F)
        txtBondPremiumOnTaxExempt.ForeColor = SystemColors.WindowText
        txtBondPremiumOnTaxExempt.Location = New Point(21, 28)
        txtBondPremiumOnTaxExempt.Margin = New Padding(4, 4, 4, 4)
        txtBondPremiumOnTaxExempt.MaxLength = 13
        txtBondPremiumOnTaxExempt.Name = "txtBondPremiumOnTaxExempt"
        txtBondPremiumOnTaxExempt.RightToLeft = RightToLeft.No
        txtBondPremiumOnTaxExempt.Size = New Size(129, 14)
        txtBondPremiumOnTaxExempt.TabIndex = 14
        txtBondPremiumOnTaxExempt.TextAlign = HorizontalAlignment.Right
        ' 
        ' Panel22
        ' 
        Panel22.BackColor = Color.Transparent
        Panel22.BorderStyle = BorderStyle.FixedSingle
        Panel22.Controls.Add(Label62)
        Panel22.Controls.Add(Label63)
        Panel22.Controls.Add(Label61)
        Panel22.Controls.Add(txtBondPremiumOnTreasury)
        Panel22.Location = New Point(328, 370)
        Panel22.Margin = New Padding(4, 4, 4, 4)
        Panel22.Name = "Panel22"
        Panel22.Size = New Size(188, 48)
        Panel22.TabIndex = 1200
        ' 
        ' Label62
        ' 
        Label62.BackColor = Color.Transparent
        Label62.Font = New Font("Arial", 7.8F)
        Label62.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label62.Location = New Point(19, 2)
        Label62.Margin = New Padding(4, 0, 4, 0)
        Label62.Name = "Label62"
        Label62.RightToLeft = RightToLeft.No
        Label62.Size = New Size(158, 25)
        Label62.TabIndex = 428
        Label62.Text = "Bond premium on Treasury obligations"
        ' 
        ' Label63
        ' 
        Label63.BackColor = Color.Transparent
        Label63.Font = New Font("Arial", 8F)
        Label63.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label63.Location = New Point(3, 28)
        Label63.Margin = New Padding(4, 0, 4, 0)
        Label63.Name = "Label63"
        Label63.RightToLeft = RightToLeft.No
        Label63.Size = New Size(17, 16)
        Label63.TabIndex = 426
        Label63.Text = "$"
        ' 
        ' Label61
        ' 
        Label61.BackColor = Color.Transparent
        Label61.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label61.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label61.Location = New Point(0, 1)
        Label61.Margin = New Padding(4, 0, 4, 0)
        Label61.Name = "Label61"
        Label61.RightToLeft = RightToLeft.No
        Label61.Size = New Size(24, 16)
        Label61.TabIndex = 370
        Label61.Text = "12"
        ' 
        ' txtBondPremiumOnTreasury
        ' 
        txtBondPremiumOnTreasury.AcceptsReturn = True
        txtBondPremiumOnTreasury.BackColor = Color.White
        txtBondPremiumOnTreasury.BorderStyle = BorderStyle.None
        txtBondPremiumOnTreasury.Cursor = Cursors.IBeam
        txtBondPremiumOnTreasury.Font = New Font("Courier New", 9F)
        txtBondPremiumOnTreasury.ForeColor = SystemColors.WindowText
        txtBondPremiumOnTreasury.Location = New Point(21, 28)
        txtBondPremiumOnTreasury.Margin = New Padding(4, 4, 4, 4)
        txtBondPremiumOnTreasury.MaxLength = 13
        txtBondPremiumOnTreasury.Name = "txtBondPremiumOnTreasury"
        txtBondPremiumOnTreasury.RightToLeft = RightToLeft.No
        txtBondPremiumOnTreasury.Size = New Size(129, 14)
        txtBondPremiumOnTreasury.TabIndex = 13
        txtBondPremiumOnTreasury.TextAlign = HorizontalAlignment.Right
        ' 
        ' Panel23
        ' 
        Panel23.BackColor = Color.Transparent
        Panel23.BorderStyle = BorderStyle.FixedSingle
        Panel23.Controls.Add(Label65)
        Panel23.Controls.Add(Label64)
        Panel23.Controls.Add(txtTaxExemptAndCUSIPNo)
        Panel23.Location = New Point(328, 417)
        Panel23.Margin = New Padding(4, 4, 4, 4)
        Panel23.Name = "Panel23"
        Panel23.Size = New Size(188, 57)
        Panel23.TabIndex = 1400
        ' 
        ' Label65
        ' 
        Label65.BackColor = Color.Transparent
        Label65.Font = New Font("Arial", 7.8F)
        Label65.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label65.Location = New Point(19, 2)
        Label65.Margin = New Padding(4, 0, 4, 0)
        Label65.Name = "Label65"
        Label65.RightToLeft = RightToLeft.No
        Label65.Size = New Size(140, 25)
        Label65.TabIndex = 428
        Label65.Text = "Tax-exempt and tax credit bond CUSIP no."
        ' 
        ' Label64
        ' 
        Label64.BackColor = Color.Transparent
        Label64.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label64.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label64.Location = New Point(0, 1)
        Label64.Margin = New Padding(4, 0, 4, 0)
        Label64.Name = "Label64"
        Label64.RightToLeft = RightToLeft.No
        Label64.Size = New Size(24, 16)
        Label64.TabIndex = 370
        Label64.Text = "14"
        ' 
        ' txtTaxExemptAndCUSIPNo
        ' 
        txtTaxExemptAndCUSIPNo.AcceptsReturn = True
        txtTaxExemptAndCUSIPNo.BackColor = Color.White
        txtTaxExemptAndCUSIPNo.BorderStyle = BorderStyle.None
        txtTaxExemptAndCUSIPNo.Cursor = Cursors.IBeam
        txtTaxExemptAndCUSIPNo.Font = New Font("Courier New", 9F)
        txtTaxExemptAndCUSIPNo.ForeColor = SystemColors.WindowText
        txtTaxExemptAndCUSIPNo.Location = New Point(21, 36)
        txtTaxExemptAndCUSIPNo.Margin = New Padding(4, 4, 4, 4)
        txtTaxExemptAndCUSIPNo.MaxLength = 12
        txtTaxExemptAndCUSIPNo.Name = "txtTaxExemptAndCUSIPNo"
        txtTaxExemptAndCUSIPNo.RightToLeft = RightToLeft.No
        txtTaxExemptAndCUSIPNo.Size = New Size(151, 14)
        txtTaxExemptAndCUSIPNo.TabIndex = 15
        ' 
        ' Panel25
        ' 
        Panel25.BackColor = Color.Transparent
        Panel25.BorderStyle = BorderStyle.FixedSingle
        Panel25.Controls.Add(txtState1)
        Panel25.Controls.Add(Label68)
        Panel25.Controls.Add(txtState2)
        Panel25.Controls.Add(Label67)
        Panel25.Location = New Point(515, 417)
        Panel25.Margin = New Padding(4, 4, 4, 4)
        Panel25.Name = "Panel25"
        Panel25.Size = New Size(57, 57)
        Panel25.TabIndex = 1500
        ' 
        ' txtState1
        ' 
        txtState1.AcceptsReturn = True
        txtState1.BackColor = Color.White
        txtState1.BorderStyle = BorderStyle.None
        txtState1.Cursor = Cursors.IBeam
        txtState1.Font = New Font("Courier New", 9F)
        txtState1.ForeColor = SystemColors.WindowText
        txtState1.Location = New Point(14, 18)
        txtState1.Margin = New Padding(4, 4, 4, 4)
        txtState1.MaxLength = 2
        txtState1.Name = "txtState1"
        txtState1.RightToLeft = RightToLeft.No
        txtState1.Size = New Size(32, 14)
        txtState1.TabIndex = 16
        txtState1.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label68
        ' 
        Label68.AutoSize = True
        Label68.BackColor = Color.Transparent
        Label68.Font = New Font("Arial", 7.8F)
        Label68.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label68.Location = New Point(20, 2)
        Label68.Margin = New Padding(4, 0, 4, 0)
        Label68.Name = "Label68"
        Label68.RightToLeft = RightToLeft.No
        Label68.Size = New Size(32, 14)
        Label68.TabIndex = 428
        Label68.Text = "State"
        ' 
        ' txtState2
        ' 
        txtState2.AcceptsReturn = True
        txtState2.BackColor = Color.White
        txtState2.BorderStyle = BorderStyle.None
        txtState2.Cursor = Cursors.IBeam
        txtState2.Font = New Font("Courier New", 9F)
        txtState2.ForeColor = SystemColors.WindowText
        txtState2.Location = New Point(14, 36)
        txtState2.Margin = New Padding(4, 4, 4, 4)
        txtState2.MaxLength = 2
        txtState2.Name = "txtState2"
        txtState2.RightToLeft = RightToLeft.No
        txtState2.Size = New Size(32, 14)
        txtState2.TabIndex = 19
        txtState2.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label67
        ' 
        Label67.BackColor = Color.Transparent
        Label67.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label67.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label67.Location = New Point(0, 1)
        Label67.Margin = New Padding(4, 0, 4, 0)
        Label67.Name = "Label67"
        Label67.RightToLeft = RightToLeft.No
        Label67.Size = New Size(24, 16)
        Label67.TabIndex = 370
        Label67.Text = "15"
        ' 
        ' Panel26
        ' 
        Panel26.BackColor = Color.Transparent
        Panel26.BorderStyle = BorderStyle.FixedSingle
        Panel26.Controls.Add(Label69)
        Panel26.Controls.Add(txtStateIDNo2)
        Panel26.Controls.Add(Label66)
        Panel26.Controls.Add(txtStateIDNo1)
        Panel26.Location = New Point(571, 417)
        Panel26.Margin = New Padding(4, 4, 4, 4)
        Panel26.Name = "Panel26"
        Panel26.Size = New Size(141, 57)
        Panel26.TabIndex = 1600
        ' 
        ' Label69
        ' 
        Label69.AutoSize = True
        Label69.BackColor = Color.Transparent
        Label69.Font = New Font("Arial", 7.8F)
        Label69.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label69.Location = New Point(19, 2)
        Label69.Margin = New Padding(4, 0, 4, 0)
        Label69.Name = "Label69"
        Label69.RightToLeft = RightToLeft.No
        Label69.Size = New Size(113, 14)
        Label69.TabIndex = 428
        Label69.Text = "State identification no."
        ' 
        ' txtStateIDNo2
        ' 
        txtStateIDNo2.AcceptsReturn = True
        txtStateIDNo2.BackColor = Color.White
        txtStateIDNo2.BorderStyle = BorderStyle.None
        txtStateIDNo2.Cursor = Cursors.IBeam
        txtStateIDNo2.Font = New Font("Courier New", 9F)
        txtStateIDNo2.ForeColor = SystemColors.WindowText
        txtStateIDNo2.Location = New Point(4, 36)
        txtStateIDNo2.Margin = New Padding(4, 4, 4, 4)
        txtStateIDNo2.MaxLength = 20
        txtStateIDNo2.Name = "txtStateIDNo2"
        txtStateIDNo2.RightToLeft = RightToLeft.No
        txtStateIDNo2.Size = New Size(131, 14)
        txtStateIDNo2.TabIndex = 20
        txtStateIDNo2.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label66
        ' 
        Label66.BackColor = Color.Transparent
        Label66.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label66.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label66.Location = New Point(0, 1)
        Label66.Margin = New Padding(4, 0, 4, 0)
        Label66.Name = "Label66"
        Label66.RightToLeft = RightToLeft.No
        Label66.Size = New Size(24, 16)
        Label66.TabIndex = 370
        Label66.Text = "16"
        ' 
        ' txtStateIDNo1
        ' 
        txtStateIDNo1.AcceptsReturn = True
        txtStateIDNo1.BackColor = Color.White
        txtStateIDNo1.BorderStyle = BorderStyle.None
        txtStateIDNo1.Cursor = Cursors.IBeam
        txtStateIDNo1.Font = New Font("Courier New", 9F)
        txtStateIDNo1.ForeColor = SystemColors.WindowText
        txtStateIDNo1.Location = New Point(4, 18)
        txtStateIDNo1.Margin = New Padding(4, 4, 4, 4)
        txtStateIDNo1.MaxLength = 20
        txtStateIDNo1.Name = "txtStateIDNo1"
        txtStateIDNo1.RightToLeft = RightToLeft.No
        txtStateIDNo1.Size = New Size(131, 14)
        txtStateIDNo1.TabIndex = 17
        txtStateIDNo1.TextAlign = HorizontalAlignment.Center
        ' 
        ' Panel27
        ' 
        Panel27.BackColor = Color.Transparent
        Panel27.BorderStyle = BorderStyle.FixedSingle
        Panel27.Controls.Add(txtStateTaxWithheld2)
        Panel27.Controls.Add(Label71)
        Panel27.Controls.Add(txtStateTaxWithheld1)
        Panel27.Controls.Add(Label73)
        Panel27.Controls.Add(Label72)
        Panel27.Controls.Add(Label70)
        Panel27.Location = New Point(770, 417)
        Panel27.Margin = New Padding(4, 4, 4, 4)
        Panel27.Name = "Panel27"
        Panel27.Size = New Size(132, 57)
        Panel27.TabIndex = 1700
        ' 
        ' txtStateTaxWithheld2
        ' 
        txtStateTaxWithheld2.AcceptsReturn = True
        txtStateTaxWithheld2.BackColor = Color.White
        txtStateTaxWithheld2.BorderStyle = BorderStyle.None
        txtStateTaxWithheld2.Cursor = Cursors.IBeam
        txtStateTaxWithheld2.Font = New Font("Courier New", 9F)
        txtStateTaxWithheld2.ForeColor = SystemColors.WindowText
        txtStateTaxWithheld2.Location = New Point(20, 36)
        txtStateTaxWithheld2.Margin = New Padding(4, 4, 4, 4)
        txtStateTaxWithheld2.MaxLength = 13
        txtStateTaxWithheld2.Name = "txtStateTaxWithheld2"
        txtStateTaxWithheld2.RightToLeft = RightToLeft.No
        txtStateTaxWithheld2.Size = New Size(105, 14)
        txtStateTaxWithheld2.TabIndex = 21
        txtStateTaxWithheld2.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label71
        ' 
        Label71.AutoSize = True
        Label71.BackColor = Color.Transparent
        Label71.Font = New Font("Arial", 7.8F)
        Label71.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label71.Location = New Point(20, 2)
        Label71.Margin = New Padding(4, 0, 4, 0)
        Label71.Name = "Label71"
        Label71.RightToLeft = RightToLeft.No
        Label71.Size = New Size(94, 14)
        Label71.TabIndex = 428
        Label71.Text = "State tax withheld"
        ' 
        ' txtStateTaxWithheld1
        ' 
        txtStateTaxWithheld1.AcceptsReturn = True
        txtStateTaxWithheld1.BackColor = Color.White
        txtStateTaxWithheld1.BorderStyle = BorderStyle.None
        txtStateTaxWithheld1.Cursor = Cursors.IBeam
        txtStateTaxWithheld1.Font = New Font("Courier New", 9F)
        txtStateTaxWithheld1.ForeColor = SystemColors.WindowText
        txtStateTaxWithheld1.Location = New Point(20, 18)
        txtStateTaxWithheld1.Margin = New Padding(4, 4, 4, 4)
        txtStateTaxWithheld1.MaxLength = 13
        txtStateTaxWithheld1.Name = "txtStateTaxWithheld1"
        txtStateTaxWithheld1.RightToLeft = RightToLeft.No
        txtStateTaxWithheld1.Size = New Size(105, 14)
        txtStateTaxWithheld1.TabIndex = 18
        txtStateTaxWithheld1.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label73
        ' 
        Label73.BackColor = Color.Transparent
        Label73.Font = New Font("Arial", 8F)
        Label73.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label73.Location = New Point(3, 36)
        Label73.Margin = New Padding(4, 0, 4, 0)
        Label73.Name = "Label73"
        Label73.RightToLeft = RightToLeft.No
        Label73.Size = New Size(17, 16)
        Label73.TabIndex = 431
        Label73.Text = "$"
        ' 
        ' Label72
        ' 
        Label72.BackColor = Color.Transparent
        Label72.Font = New Font("Arial", 8F)
        Label72.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label72.Location = New Point(3, 18)
        Label72.Margin = New Padding(4, 0, 4, 0)
        Label72.Name = "Label72"
        Label72.RightToLeft = RightToLeft.No
        Label72.Size = New Size(17, 16)
        Label72.TabIndex = 429
        Label72.Text = "$"
        ' 
        ' Label70
        ' 
        Label70.BackColor = Color.Transparent
        Label70.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label70.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label70.Location = New Point(0, 1)
        Label70.Margin = New Padding(4, 0, 4, 0)
        Label70.Name = "Label70"
        Label70.RightToLeft = RightToLeft.No
        Label70.Size = New Size(24, 16)
        Label70.TabIndex = 370
        Label70.Text = "17"
        ' 
        ' Panel3
        ' 
        Panel3.BackColor = Color.Transparent
        Panel3.BorderStyle = BorderStyle.FixedSingle
        Panel3.Controls.Add(Panel15)
        Panel3.Controls.Add(Label45)
        Panel3.Controls.Add(lblTaxCount)
        Panel3.Location = New Point(4, 362)
        Panel3.Margin = New Padding(4, 4, 4, 4)
        Panel3.Name = "Panel3"
        Panel3.Size = New Size(250, 56)
        Panel3.TabIndex = 453
        ' 
        ' Panel15
        ' 
        Panel15.BackColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Panel15.BackgroundImageLayout = ImageLayout.Zoom
        Panel15.BorderStyle = BorderStyle.FixedSingle
        Panel15.Location = New Point(-1, -1)
        Panel15.Margin = New Padding(4, 4, 4, 4)
        Panel15.Name = "Panel15"
        Panel15.Size = New Size(250, 57)
        Panel15.TabIndex = 1503
        Panel15.TabStop = True
        ' 
        ' Label45
        ' 
        Label45.AutoSize = True
        Label45.BackColor = Color.Transparent
        Label45.Font = New Font("Arial", 8.25F, FontStyle.Bold Or FontStyle.Underline)
        Label45.ForeColor = Color.Blue
        Label45.Location = New Point(80, 28)
        Label45.Margin = New Padding(4, 0, 4, 0)
        Label45.Name = "Label45"
        Label45.RightToLeft = RightToLeft.No
        Label45.Size = New Size(88, 14)
        Label45.TabIndex = 421
        Label45.Text = "not be printed."
        Label45.Visible = False
        ' 
        ' lblTaxCount
        ' 
        lblTaxCount.AutoSize = True
        lblTaxCount.BackColor = Color.Yellow
        lblTaxCount.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        lblTaxCount.ForeColor = SystemColors.ControlText
        lblTaxCount.Location = New Point(78, 11)
        lblTaxCount.Margin = New Padding(4, 0, 4, 0)
        lblTaxCount.Name = "lblTaxCount"
        lblTaxCount.RightToLeft = RightToLeft.No
        lblTaxCount.Size = New Size(76, 14)
        lblTaxCount.TabIndex = 420
        lblTaxCount.Text = "has 2 forms."
        lblTaxCount.Visible = False
        ' 
        ' lblCalvitroMsg
        ' 
        lblCalvitroMsg.BackColor = Color.Transparent
        lblCalvitroMsg.Font = New Font("Arial", 12.75F, FontStyle.Bold)
        lblCalvitroMsg.ForeColor = SystemColors.ControlText
        lblCalvitroMsg.Location = New Point(4, 546)
        lblCalvitroMsg.Margin = New Padding(4, 0, 4, 0)
        lblCalvitroMsg.Name = "lblCalvitroMsg"
        lblCalvitroMsg.RightToLeft = RightToLeft.No
        lblCalvitroMsg.Size = New Size(892, 26)
        lblCalvitroMsg.TabIndex = 501
        lblCalvitroMsg.Text = "This form can be e-filed through the software by selecting E-File in the menu bar " &
    "  "
        lblCalvitroMsg.TextAlign = ContentAlignment.TopCenter
        ' 
        ' pnlFilingDirect
        ' 
        pnlFilingDirect.BackColor = Color.Beige
        pnlFilingDirect.BorderStyle = BorderStyle.FixedSingle
        pnlFilingDirect.Controls.Add(Label15)
        pnlFilingDirect.Location = New Point(4, 472)
        pnlFilingDirect.Margin = New Padding(4, 4, 4, 4)
        pnlFilingDirect.Name = "pnlFilingDirect"
        pnlFilingDirect.Size = New Size(898, 38)
        pnlFilingDirect.TabIndex = 1701
        ' 
        ' Label15
        ' 
        Label15.BackColor = Color.Transparent
        Label15.Font = New Font("Calibri", 10.2F)
        Label15.ForeColor = SystemColors.ControlText
        Label15.Location = New Point(1, 1)
        Label15.Margin = New Padding(4, 0, 4, 0)
        Label15.Name = "Label15"
        Label15.RightToLeft = RightToLeft.No
        Label15.Size = New Size(805, 32)
        Label15.TabIndex = 219
        Label15.Text = "You may check File Direct* if you want to electronically file your State Tax inform" &
    "ation directly to your State.  " & vbCrLf & "Supported state is:  MA."
        ' 
        ' Panel29
        ' 
        Panel29.BackColor = Color.Transparent
        Panel29.BorderStyle = BorderStyle.FixedSingle
        Panel29.Controls.Add(chkStateFiling2)
        Panel29.Controls.Add(chkStateFiling1)
        Panel29.Controls.Add(Label23)
        Panel29.Location = New Point(711, 417)
        Panel29.Margin = New Padding(4, 4, 4, 4)
        Panel29.Name = "Panel29"
        Panel29.Size = New Size(60, 56)
        Panel29.TabIndex = 1702
        ' 
        ' chkStateFiling2
        ' 
        chkStateFiling2.CheckAlign = ContentAlignment.MiddleCenter
        chkStateFiling2.Font = New Font("Courier New", 9.75F)
        chkStateFiling2.Location = New Point(21, 35)
        chkStateFiling2.Margin = New Padding(4, 4, 4, 4)
        chkStateFiling2.Name = "chkStateFiling2"
        chkStateFiling2.Size = New Size(24, 16)
        chkStateFiling2.TabIndex = 221
        chkStateFiling2.TabStop = False
        chkStateFiling2.UseVisualStyleBackColor = True
        ' 
        ' chkStateFiling1
        ' 
        chkStateFiling1.CheckAlign = ContentAlignment.MiddleCenter
        chkStateFiling1.Font = New Font("Courier New", 9.75F)
        chkStateFiling1.Location = New Point(21, 17)
        chkStateFiling1.Margin = New Padding(4, 4, 4, 4)
        chkStateFiling1.Name = "chkStateFiling1"
        chkStateFiling1.Size = New Size(24, 16)
        chkStateFiling1.TabIndex = 220
        chkStateFiling1.TabStop = False
        chkStateFiling1.UseVisualStyleBackColor = True
        ' 
        ' Label23
        ' 
        Label23.AutoSize = True
        Label23.BackColor = Color.Transparent
        Label23.Font = New Font("Arial", 7.8F)
        Label23.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label23.Location = New Point(0, 2)
        Label23.Margin = New Padding(4, 0, 4, 0)
        Label23.Name = "Label23"
        Label23.RightToLeft = RightToLeft.No
        Label23.Size = New Size(61, 14)
        Label23.TabIndex = 219
        Label23.Text = "File Direct *"
        Label23.TextAlign = ContentAlignment.TopCenter
        ' 
        ' IrsForm1099IntUc
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        AutoSize = True
        AutoSizeMode = AutoSizeMode.GrowAndShrink
        BackColor = SystemColors.ControlLight
        Controls.Add(Panel29)
        Controls.Add(pnlFilingDirect)
        Controls.Add(Panel25)
        Controls.Add(lblCalvitroMsg)
        Controls.Add(Panel27)
        Controls.Add(Panel26)
        Controls.Add(Panel3)
        Controls.Add(Panel23)
        Controls.Add(Panel21)
        Controls.Add(Panel22)
        Controls.Add(Panel7)
        Controls.Add(Panel8)
        Controls.Add(Panel19)
        Controls.Add(Panel20)
        Controls.Add(Panel13)
        Controls.Add(Panel18)
        Controls.Add(Panel17)
        Controls.Add(Panel4)
        Controls.Add(Panel1)
        Controls.Add(Panel16)
        Controls.Add(Panel10)
        Controls.Add(Panel9)
        Controls.Add(Panel14)
        Controls.Add(Panel5)
        Controls.Add(Panel6)
        Controls.Add(Panel24)
        Controls.Add(Panel12)
        Controls.Add(chkIsCorrected)
        Controls.Add(chkIsVoid)
        Controls.Add(lblInstruction)
        Controls.Add(lbNotice)
        Controls.Add(Label36)
        Controls.Add(Label4)
        Controls.Add(Label8)
        Controls.Add(Panel11)
        Controls.Add(Panel2)
        Controls.Add(Label6)
        Controls.Add(Label2)
        Controls.Add(Label3)
        Margin = New Padding(4, 4, 4, 4)
        Name = "IrsForm1099IntUc"
        Size = New Size(906, 572)
        Panel16.ResumeLayout(False)
        Panel16.PerformLayout()
        Panel10.ResumeLayout(False)
        Panel10.PerformLayout()
        Panel9.ResumeLayout(False)
        Panel9.PerformLayout()
        Panel14.ResumeLayout(False)
        Panel14.PerformLayout()
        Panel5.ResumeLayout(False)
        Panel5.PerformLayout()
        Panel6.ResumeLayout(False)
        Panel6.PerformLayout()
        Panel28.ResumeLayout(False)
        Panel28.PerformLayout()
        Panel24.ResumeLayout(False)
        Panel32.ResumeLayout(False)
        Panel32.PerformLayout()
        Panel12.ResumeLayout(False)
        Panel12.PerformLayout()
        Panel11.ResumeLayout(False)
        Panel11.PerformLayout()
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        Panel4.ResumeLayout(False)
        Panel4.PerformLayout()
        Panel17.ResumeLayout(False)
        Panel17.PerformLayout()
        Panel13.ResumeLayout(False)
        Panel13.PerformLayout()
        Panel18.ResumeLayout(False)
        Panel18.PerformLayout()
        Panel19.ResumeLayout(False)
        Panel19.PerformLayout()
        Panel20.ResumeLayout(False)
        Panel20.PerformLayout()
        Panel7.ResumeLayout(False)
        Panel7.PerformLayout()
        Panel8.ResumeLayout(False)
        Panel8.PerformLayout()
        Panel21.ResumeLayout(False)
        Panel21.PerformLayout()
        Panel22.ResumeLayout(False)
        Panel22.PerformLayout()
        Panel23.ResumeLayout(False)
        Panel23.PerformLayout()
        Panel25.ResumeLayout(False)
        Panel25.PerformLayout()
        Panel26.ResumeLayout(False)
        Panel26.PerformLayout()
        Panel27.ResumeLayout(False)
        Panel27.PerformLayout()
        Panel3.ResumeLayout(False)
        Panel3.PerformLayout()
        pnlFilingDirect.ResumeLayout(False)
        Panel29.ResumeLayout(False)
        Panel29.PerformLayout()
        ResumeLayout(False)
        PerformLayout()
    End Sub
End Class
