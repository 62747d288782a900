Partial Class IrsFormW2GUc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        txtWindowTaxId = New TextBox()
        txtFilerName1 = New TextBox()
        txtFilerAddressLine1 = New TextBox()
        txtFilerAddressLine2 = New TextBox()
        txtFilerAddressCityStateZip = New TextBox()
        Label32 = New Label()
        Label7 = New Label()
        Label46 = New Label()
        Label45 = New Label()
        txtFilerPhone = New TextBox()
        Label51 = New Label()
        lblInstruction = New Label()
        txtRecipientNameMiddleInitial = New TextBox()
        txtRecipientNameLast = New TextBox()
        txtRecipientNameFirst = New TextBox()
        Label41 = New Label()
        Label59 = New Label()
        txtRecipientNameSuffix = New TextBox()
        Label42 = New Label()
        Label40 = New Label()
        Label37 = New Label()
        Panel3 = New Panel()
        pnDivider = New Panel()
        txtFederalNum = New TextBox()
        Label38 = New Label()
        Label39 = New Label()
        txtFilerName2 = New TextBox()
        Panel11 = New Panel()
        Label17 = New Label()
        Panel12 = New Panel()
        Label57 = New Label()
        txtFirstId = New TextBox()
        Label20 = New Label()
        Panel13 = New Panel()
        txtStateTaxWithheld = New TextBox()
        Label48 = New Label()
        Label34 = New Label()
        Label23 = New Label()
        Panel18 = New Panel()
        Label33 = New Label()
        Label18 = New Label()
        txtWindowNumber = New TextBox()
        txtRecipientAddressLine2 = New TextBox()
        txtRecipientAddressCityStateZip = New TextBox()
        Panel2 = New Panel()
        Panel4 = New Panel()
        txtRecipientAddressLine1 = New TextBox()
        Panel8 = New Panel()
        cboWagerType = New ComboBox()
        txtTypeWager = New TextBox()
        Panel19 = New Panel()
        txtSecondId = New TextBox()
        Label21 = New Label()
        Panel5 = New Panel()
        Panel26 = New Panel()
        Panel20 = New Panel()
        Label49 = New Label()
        Label5 = New Label()
        txtLocalTaxWithheld = New TextBox()
        Panel24 = New Panel()
        Panel1 = New Panel()
        txtAmtReportWinnings = New TextBox()
        Label25 = New Label()
        Label9 = New Label()
        Label24_0 = New Label()
        chkIsCorrected = New CheckBox()
        chkIsVoid = New CheckBox()
        lbNotice = New Label()
        Label3 = New Label()
        Label2 = New Label()
        Label4 = New Label()
        Label36 = New Label()
        Panel6 = New Panel()
        dptDateWon = New TextBox()
        Label6 = New Label()
        Label12 = New Label()
        Panel7 = New Panel()
        txtAmtFederalTax = New TextBox()
        Label13 = New Label()
        Label16 = New Label()
        Label24 = New Label()
        Panel9 = New Panel()
        txtRaceName = New TextBox()
        Label26 = New Label()
        Label27 = New Label()
        Panel14 = New Panel()
        txtTransactionName = New TextBox()
        Label28 = New Label()
        Label29 = New Label()
        Panel10 = New Panel()
        txtCashierNumber = New TextBox()
        Label14 = New Label()
        Label30 = New Label()
        Panel15 = New Panel()
        Label24_8 = New Label()
        txtAmtWagerWinnings = New TextBox()
        Label31 = New Label()
        Label35 = New Label()
        Panel16 = New Panel()
        Label54 = New Label()
        txtStateId = New TextBox()
        Label58 = New Label()
        Label43 = New Label()
        Label11 = New Label()
        txtStateName = New TextBox()
        Panel17 = New Panel()
        Label10 = New Label()
        txtStateWinnings = New TextBox()
        Label44 = New Label()
        Label47 = New Label()
        Panel21 = New Panel()
        txtLocalWinnings = New TextBox()
        Label50 = New Label()
        Label52 = New Label()
        Label53 = New Label()
        Panel22 = New Panel()
        Label56 = New Label()
        Label55 = New Label()
        txtLocalName = New TextBox()
        txtYear = New TextBox()
        Label15 = New Label()
        Label8 = New Label()
        lbFormRevised = New Label()
        Label19 = New Label()
        Label1 = New Label()
        Panel3.SuspendLayout()
        Panel11.SuspendLayout()
        Panel12.SuspendLayout()
        Panel13.SuspendLayout()
        Panel18.SuspendLayout()
        Panel2.SuspendLayout()
        Panel4.SuspendLayout()
        Panel8.SuspendLayout()
        Panel19.SuspendLayout()
        Panel5.SuspendLayout()
        Panel20.SuspendLayout()
        Panel1.SuspendLayout()
        Panel6.SuspendLayout()
        Panel7.SuspendLayout()
        Panel9.SuspendLayout()
        Panel14.SuspendLayout()
        Panel10.SuspendLayout()
        Panel15.SuspendLayout()
        Panel16.SuspendLayout()
        Panel17.SuspendLayout()
        Panel21.SuspendLayout()
        Panel22.SuspendLayout()
        SuspendLayout()
        ' 
        ' txtWindowTaxId
        ' 
        txtWindowTaxId.AcceptsReturn = True
        txtWindowTaxId.BackColor = Color.White
        txtWindowTaxId.BorderStyle = BorderStyle.None
        txtWindowTaxId.Cursor = Cursors.IBeam
        txtWindowTaxId.Font = New Font("Courier New", 9F, FontStyle.Bold)
        txtWindowTaxId.ForeColor = SystemColors.WindowText
        txtWindowTaxId.Location = New Point(21, 23)
        txtWindowTaxId.Margin = New Padding(4, 4, 4, 4)
        txtWindowTaxId.MaxLength = 11
        txtWindowTaxId.Name = "txtWindowTaxId"
        txtWindowTaxId.ReadOnly = True
        txtWindowTaxId.RightToLeft = RightToLeft.No
        txtWindowTaxId.Size = New Size(126, 14)
        txtWindowTaxId.TabIndex = 0
        txtWindowTaxId.TabStop = False
        txtWindowTaxId.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtFilerName1
        ' 
        txtFilerName1.AcceptsReturn = True
        txtFilerName1.BackColor = Color.White
        txtFilerName1.BorderStyle = BorderStyle.None
        txtFilerName1.Cursor = Cursors.IBeam
        txtFilerName1.Font = New Font("Courier New", 9F)
        txtFilerName1.ForeColor = SystemColors.WindowText
        txtFilerName1.Location = New Point(4, 37)
        txtFilerName1.Margin = New Padding(4, 4, 4, 4)
        txtFilerName1.MaxLength = 0
        txtFilerName1.Name = "txtFilerName1"
        txtFilerName1.ReadOnly = True
        txtFilerName1.RightToLeft = RightToLeft.No
        txtFilerName1.Size = New Size(309, 14)
        txtFilerName1.TabIndex = 343
        txtFilerName1.TabStop = False
        ' 
        ' txtFilerAddressLine1
        ' 
        txtFilerAddressLine1.AcceptsReturn = True
        txtFilerAddressLine1.BackColor = Color.White
        txtFilerAddressLine1.BorderStyle = BorderStyle.None
        txtFilerAddressLine1.Cursor = Cursors.IBeam
        txtFilerAddressLine1.Font = New Font("Courier New", 9F)
        txtFilerAddressLine1.ForeColor = SystemColors.WindowText
        txtFilerAddressLine1.Location = New Point(4, 73)
        txtFilerAddressLine1.Margin = New Padding(4, 4, 4, 4)
        txtFilerAddressLine1.MaxLength = 0
        txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        txtFilerAddressLine1.ReadOnly = True
        txtFilerAddressLine1.RightToLeft = RightToLeft.No
        txtFilerAddressLine1.Size = New Size(309, 14)
        txtFilerAddressLine1.TabIndex = 349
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
        txtFilerAddressLine2.Location = New Point(4, 91)
        txtFilerAddressLine2.Margin = New Padding(4, 4, 4, 4)
        txtFilerAddressLine2.MaxLength = 0
        txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        txtFilerAddressLine2.ReadOnly = True
        txtFilerAddressLine2.RightToLeft = RightToLeft.No
        txtFilerAddressLine2.Size = New Size(309, 14)
        txtFilerAddressLine2.TabIndex = 350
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
        txtFilerAddressCityStateZip.Location = New Point(4, 109)
        txtFilerAddressCityStateZip.Margin = New Padding(4, 4, 4, 4)
        txtFilerAddressCityStateZip.MaxLength = 0
        txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        txtFilerAddressCityStateZip.ReadOnly = True
        txtFilerAddressCityStateZip.RightToLeft = RightToLeft.No
        txtFilerAddressCityStateZip.Size = New Size(309, 14)
        txtFilerAddressCityStateZip.TabIndex = 351
        txtFilerAddressCityStateZip.TabStop = False
        ' 
        ' Label32
        ' 
        Label32.AutoSize = True
        Label32.BackColor = Color.Transparent
        Label32.Font = New Font("Arial", 7.8F)
        Label32.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label32.Location = New Point(17, 2)
        Label32.Margin = New Padding(4, 0, 4, 0)
        Label32.Name = "Label32"
        Label32.RightToLeft = RightToLeft.No
        Label32.Size = New Size(67, 14)
        Label32.TabIndex = 378
        Label32.Text = "Winner’s TIN"
        ' 
        ' Label7
        ' 
        Label7.AutoSize = True
        Label7.BackColor = Color.Transparent
        Label7.Font = New Font("Arial", 7.8F)
        Label7.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label7.Location = New Point(18, 2)
        Label7.Margin = New Padding(4, 0, 4, 0)
        Label7.Name = "Label7"
        Label7.RightToLeft = RightToLeft.No
        Label7.Size = New Size(125, 14)
        Label7.TabIndex = 427
        Label7.Text = "Second identification no."
        ' 
        ' Label46
        ' 
        Label46.AutoSize = True
        Label46.BackColor = Color.Transparent
        Label46.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label46.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label46.Location = New Point(1, 1)
        Label46.Margin = New Padding(4, 0, 4, 0)
        Label46.Name = "Label46"
        Label46.RightToLeft = RightToLeft.No
        Label46.Size = New Size(13, 14)
        Label46.TabIndex = 398
        Label46.Text = "3"
        ' 
        ' Label45
        ' 
        Label45.AutoSize = True
        Label45.BackColor = Color.Transparent
        Label45.Font = New Font("Arial", 7.8F)
        Label45.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label45.Location = New Point(17, 2)
        Label45.Margin = New Padding(4, 0, 4, 0)
        Label45.Name = "Label45"
        Label45.RightToLeft = RightToLeft.No
        Label45.Size = New Size(78, 14)
        Label45.TabIndex = 397
        Label45.Text = "Type of wager"
        ' 
        ' txtFilerPhone
        ' 
        txtFilerPhone.AcceptsReturn = True
        txtFilerPhone.BackColor = Color.White
        txtFilerPhone.BorderStyle = BorderStyle.None
        txtFilerPhone.Cursor = Cursors.IBeam
        txtFilerPhone.Font = New Font("Courier New", 9F)
        txtFilerPhone.ForeColor = SystemColors.WindowText
        txtFilerPhone.Location = New Point(181, 30)
        txtFilerPhone.Margin = New Padding(4, 4, 4, 4)
        txtFilerPhone.MaxLength = 0
        txtFilerPhone.Name = "txtFilerPhone"
        txtFilerPhone.ReadOnly = True
        txtFilerPhone.RightToLeft = RightToLeft.No
        txtFilerPhone.Size = New Size(129, 14)
        txtFilerPhone.TabIndex = 352
        txtFilerPhone.TabStop = False
        ' 
        ' Label51
        ' 
        Label51.AutoSize = True
        Label51.BackColor = Color.Transparent
        Label51.Font = New Font("Arial", 7.8F)
        Label51.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label51.Location = New Point(18, 2)
        Label51.Margin = New Padding(4, 0, 4, 0)
        Label51.Name = "Label51"
        Label51.RightToLeft = RightToLeft.No
        Label51.Size = New Size(132, 14)
        Label51.TabIndex = 409
        Label51.Text = "Local income tax withheld"
        ' 
        ' lblInstruction
        ' 
        lblInstruction.AutoSize = True
        lblInstruction.BackColor = Color.Transparent
        lblInstruction.Cursor = Cursors.Hand
        lblInstruction.Font = New Font("Arial", 10.8F, FontStyle.Bold Or FontStyle.Underline)
        lblInstruction.ForeColor = Color.Blue
        lblInstruction.Location = New Point(6, 424)
        lblInstruction.Margin = New Padding(4, 0, 4, 0)
        lblInstruction.Name = "lblInstruction"
        lblInstruction.RightToLeft = RightToLeft.No
        lblInstruction.Size = New Size(221, 18)
        lblInstruction.TabIndex = 521
        lblInstruction.Text = "Official W-2G  IRS Instructions"
        ' 
        ' txtRecipientNameMiddleInitial
        ' 
        txtRecipientNameMiddleInitial.AcceptsReturn = True
        txtRecipientNameMiddleInitial.BackColor = Color.White
        txtRecipientNameMiddleInitial.BorderStyle = BorderStyle.None
        txtRecipientNameMiddleInitial.Cursor = Cursors.IBeam
        txtRecipientNameMiddleInitial.Font = New Font("Courier New", 9F)
        txtRecipientNameMiddleInitial.ForeColor = SystemColors.WindowText
        txtRecipientNameMiddleInitial.Location = New Point(126, 21)
        txtRecipientNameMiddleInitial.Margin = New Padding(4, 4, 4, 4)
        txtRecipientNameMiddleInitial.MaxLength = 1
        txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        txtRecipientNameMiddleInitial.ReadOnly = True
        txtRecipientNameMiddleInitial.RightToLeft = RightToLeft.No
        txtRecipientNameMiddleInitial.Size = New Size(20, 14)
        txtRecipientNameMiddleInitial.TabIndex = 494
        txtRecipientNameMiddleInitial.TabStop = False
        txtRecipientNameMiddleInitial.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtRecipientNameLast
        ' 
        txtRecipientNameLast.AcceptsReturn = True
        txtRecipientNameLast.BackColor = Color.White
        txtRecipientNameLast.BorderStyle = BorderStyle.None
        txtRecipientNameLast.Cursor = Cursors.IBeam
        txtRecipientNameLast.Font = New Font("Courier New", 9F)
        txtRecipientNameLast.ForeColor = SystemColors.WindowText
        txtRecipientNameLast.Location = New Point(148, 21)
        txtRecipientNameLast.Margin = New Padding(4, 4, 4, 4)
        txtRecipientNameLast.MaxLength = 40
        txtRecipientNameLast.Name = "txtRecipientNameLast"
        txtRecipientNameLast.ReadOnly = True
        txtRecipientNameLast.RightToLeft = RightToLeft.No
        txtRecipientNameLast.Size = New Size(139, 14)
        txtRecipientNameLast.TabIndex = 495
        txtRecipientNameLast.TabStop = False
        ' 
        ' txtRecipientNameFirst
        ' 
        txtRecipientNameFirst.AcceptsReturn = True
        txtRecipientNameFirst.BackColor = Color.White
        txtRecipientNameFirst.BorderStyle = BorderStyle.None
        txtRecipientNameFirst.Cursor = Cursors.IBeam
        txtRecipientNameFirst.Font = New Font("Courier New", 9F)
        txtRecipientNameFirst.ForeColor = SystemColors.WindowText
        txtRecipientNameFirst.Location = New Point(4, 21)
        txtRecipientNameFirst.Margin = New Padding(4, 4, 4, 4)
        txtRecipientNameFirst.MaxLength = 40
        txtRecipientNameFirst.Name = "txtRecipientNameFirst"
        txtRecipientNameFirst.ReadOnly = True
        txtRecipientNameFirst.RightToLeft = RightToLeft.No
        txtRecipientNameFirst.Size = New Size(119, 14)
        txtRecipientNameFirst.TabIndex = 493
        txtRecipientNameFirst.TabStop = False
        ' 
        ' Label41
        ' 
        Label41.AutoSize = True
        Label41.BackColor = Color.Transparent
        Label41.Font = New Font("Arial", 7.8F)
        Label41.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label41.Location = New Point(3, 42)
        Label41.Margin = New Padding(4, 0, 4, 0)
        Label41.Name = "Label41"
        Label41.RightToLeft = RightToLeft.No
        Label41.Size = New Size(171, 14)
        Label41.TabIndex = 391
        Label41.Text = "Street address (including apt. no.)"
        ' 
        ' Label59
        ' 
        Label59.BackColor = Color.Transparent
        Label59.Font = New Font("Arial", 7.8F)
        Label59.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label59.Location = New Point(360, 423)
        Label59.Margin = New Padding(4, 0, 4, 0)
        Label59.Name = "Label59"
        Label59.RightToLeft = RightToLeft.No
        Label59.Size = New Size(291, 13)
        Label59.TabIndex = 520
        Label59.Text = "Department of the Treasury - Internal Revenue Service"
        Label59.TextAlign = ContentAlignment.TopRight
        ' 
        ' txtRecipientNameSuffix
        ' 
        txtRecipientNameSuffix.AcceptsReturn = True
        txtRecipientNameSuffix.BackColor = Color.White
        txtRecipientNameSuffix.BorderStyle = BorderStyle.None
        txtRecipientNameSuffix.Cursor = Cursors.IBeam
        txtRecipientNameSuffix.Font = New Font("Courier New", 9F)
        txtRecipientNameSuffix.ForeColor = SystemColors.WindowText
        txtRecipientNameSuffix.Location = New Point(290, 21)
        txtRecipientNameSuffix.Margin = New Padding(4, 4, 4, 4)
        txtRecipientNameSuffix.MaxLength = 3
        txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        txtRecipientNameSuffix.ReadOnly = True
        txtRecipientNameSuffix.RightToLeft = RightToLeft.No
        txtRecipientNameSuffix.Size = New Size(24, 14)
        txtRecipientNameSuffix.TabIndex = 496
        txtRecipientNameSuffix.TabStop = False
        txtRecipientNameSuffix.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label42
        ' 
        Label42.BackColor = Color.Transparent
        Label42.Font = New Font("Arial", 7.8F)
        Label42.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label42.Location = New Point(3, 100)
        Label42.Margin = New Padding(4, 0, 4, 0)
        Label42.Name = "Label42"
        Label42.RightToLeft = RightToLeft.No
        Label42.Size = New Size(315, 25)
        Label42.TabIndex = 503
        Label42.Text = "City or town, state or province, country, and ZIP or foreign postal code"
        ' 
        ' Label40
        ' 
        Label40.AutoSize = True
        Label40.BackColor = Color.Transparent
        Label40.Font = New Font("Arial", 7.8F)
        Label40.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label40.Location = New Point(3, 2)
        Label40.Margin = New Padding(4, 0, 4, 0)
        Label40.Name = "Label40"
        Label40.RightToLeft = RightToLeft.No
        Label40.Size = New Size(84, 14)
        Label40.TabIndex = 502
        Label40.Text = "WINNER’S name"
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
        Label37.Size = New Size(315, 29)
        Label37.TabIndex = 500
        Label37.Text = "PAYER’S name, street address, city or town, state or province, country, and ZIP or foreign postal code"
        ' 
        ' Panel3
        ' 
        Panel3.BackColor = Color.Transparent
        Panel3.BorderStyle = BorderStyle.FixedSingle
        Panel3.Controls.Add(pnDivider)
        Panel3.Controls.Add(txtFederalNum)
        Panel3.Controls.Add(Label38)
        Panel3.Controls.Add(Label39)
        Panel3.Controls.Add(txtFilerPhone)
        Panel3.Location = New Point(4, 170)
        Panel3.Margin = New Padding(4, 4, 4, 4)
        Panel3.Name = "Panel3"
        Panel3.Size = New Size(325, 56)
        Panel3.TabIndex = 514
        ' 
        ' pnDivider
        ' 
        pnDivider.BackColor = Color.Transparent
        pnDivider.BorderStyle = BorderStyle.FixedSingle
        pnDivider.Location = New Point(161, 0)
        pnDivider.Margin = New Padding(4, 4, 4, 4)
        pnDivider.Name = "pnDivider"
        pnDivider.Size = New Size(1, 54)
        pnDivider.TabIndex = 525
        pnDivider.TabStop = True
        ' 
        ' txtFederalNum
        ' 
        txtFederalNum.AcceptsReturn = True
        txtFederalNum.BackColor = Color.White
        txtFederalNum.BorderStyle = BorderStyle.None
        txtFederalNum.Cursor = Cursors.IBeam
        txtFederalNum.Font = New Font("Courier New", 9F, FontStyle.Bold)
        txtFederalNum.ForeColor = SystemColors.WindowText
        txtFederalNum.Location = New Point(18, 30)
        txtFederalNum.Margin = New Padding(4, 4, 4, 4)
        txtFederalNum.MaxLength = 11
        txtFederalNum.Name = "txtFederalNum"
        txtFederalNum.ReadOnly = True
        txtFederalNum.RightToLeft = RightToLeft.No
        txtFederalNum.Size = New Size(129, 14)
        txtFederalNum.TabIndex = 343
        txtFederalNum.TabStop = False
        txtFederalNum.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label38
        ' 
        Label38.AutoSize = True
        Label38.BackColor = Color.Transparent
        Label38.Font = New Font("Arial", 7.8F)
        Label38.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label38.Location = New Point(3, 2)
        Label38.Margin = New Padding(4, 0, 4, 0)
        Label38.Name = "Label38"
        Label38.RightToLeft = RightToLeft.No
        Label38.Size = New Size(67, 14)
        Label38.TabIndex = 388
        Label38.Text = "PAYER’S TIN"
        ' 
        ' Label39
        ' 
        Label39.AutoSize = True
        Label39.BackColor = Color.Transparent
        Label39.Font = New Font("Arial", 7.8F)
        Label39.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label39.Location = New Point(169, 2)
        Label39.Margin = New Padding(4, 0, 4, 0)
        Label39.Name = "Label39"
        Label39.RightToLeft = RightToLeft.No
        Label39.Size = New Size(117, 14)
        Label39.TabIndex = 389
        Label39.Text = "PAYER'S telephone no."
        ' 
        ' txtFilerName2
        ' 
        txtFilerName2.AcceptsReturn = True
        txtFilerName2.BackColor = Color.White
        txtFilerName2.BorderStyle = BorderStyle.None
        txtFilerName2.Cursor = Cursors.IBeam
        txtFilerName2.Font = New Font("Courier New", 9F)
        txtFilerName2.ForeColor = SystemColors.WindowText
        txtFilerName2.Location = New Point(4, 55)
        txtFilerName2.Margin = New Padding(4, 4, 4, 4)
        txtFilerName2.MaxLength = 11
        txtFilerName2.Name = "txtFilerName2"
        txtFilerName2.ReadOnly = True
        txtFilerName2.RightToLeft = RightToLeft.No
        txtFilerName2.Size = New Size(309, 14)
        txtFilerName2.TabIndex = 344
        txtFilerName2.TabStop = False
        ' 
        ' Panel11
        ' 
        Panel11.BackColor = Color.Transparent
        Panel11.BorderStyle = BorderStyle.FixedSingle
        Panel11.Controls.Add(txtWindowTaxId)
        Panel11.Controls.Add(Label32)
        Panel11.Controls.Add(Label17)
        Panel11.Location = New Point(329, 199)
        Panel11.Margin = New Padding(4, 4, 4, 4)
        Panel11.Name = "Panel11"
        Panel11.Size = New Size(163, 46)
        Panel11.TabIndex = 510
        ' 
        ' Label17
        ' 
        Label17.AutoSize = True
        Label17.BackColor = Color.Transparent
        Label17.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label17.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label17.Location = New Point(1, 1)
        Label17.Margin = New Padding(4, 0, 4, 0)
        Label17.Name = "Label17"
        Label17.RightToLeft = RightToLeft.No
        Label17.Size = New Size(13, 14)
        Label17.TabIndex = 368
        Label17.Text = "9"
        ' 
        ' Panel12
        ' 
        Panel12.BackColor = Color.Transparent
        Panel12.BorderStyle = BorderStyle.FixedSingle
        Panel12.Controls.Add(Label57)
        Panel12.Controls.Add(txtFirstId)
        Panel12.Controls.Add(Label20)
        Panel12.Location = New Point(329, 243)
        Panel12.Margin = New Padding(4, 4, 4, 4)
        Panel12.Name = "Panel12"
        Panel12.Size = New Size(163, 44)
        Panel12.TabIndex = 11
        Panel12.TabStop = True
        ' 
        ' Label57
        ' 
        Label57.AutoSize = True
        Label57.BackColor = Color.Transparent
        Label57.Font = New Font("Arial", 7.8F)
        Label57.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label57.Location = New Point(18, 2)
        Label57.Margin = New Padding(4, 0, 4, 0)
        Label57.Name = "Label57"
        Label57.RightToLeft = RightToLeft.No
        Label57.Size = New Size(109, 14)
        Label57.TabIndex = 428
        Label57.Text = "First identification no."
        ' 
        ' txtFirstId
        ' 
        txtFirstId.AcceptsReturn = True
        txtFirstId.BackColor = Color.White
        txtFirstId.BorderStyle = BorderStyle.None
        txtFirstId.Cursor = Cursors.IBeam
        txtFirstId.Font = New Font("Courier New", 9F)
        txtFirstId.ForeColor = SystemColors.WindowText
        txtFirstId.Location = New Point(21, 23)
        txtFirstId.Margin = New Padding(4, 4, 4, 4)
        txtFirstId.MaxLength = 15
        txtFirstId.Name = "txtFirstId"
        txtFirstId.RightToLeft = RightToLeft.No
        txtFirstId.Size = New Size(127, 14)
        txtFirstId.TabIndex = 0
        ' 
        ' Label20
        ' 
        Label20.BackColor = Color.Transparent
        Label20.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label20.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label20.Location = New Point(0, 2)
        Label20.Margin = New Padding(4, 0, 4, 0)
        Label20.Name = "Label20"
        Label20.RightToLeft = RightToLeft.No
        Label20.Size = New Size(21, 16)
        Label20.TabIndex = 370
        Label20.Text = "11"
        ' 
        ' Panel13
        ' 
        Panel13.BackColor = Color.Transparent
        Panel13.BorderStyle = BorderStyle.FixedSingle
        Panel13.Controls.Add(txtStateTaxWithheld)
        Panel13.Controls.Add(Label48)
        Panel13.Controls.Add(Label34)
        Panel13.Controls.Add(Label23)
        Panel13.Location = New Point(329, 331)
        Panel13.Margin = New Padding(4, 4, 4, 4)
        Panel13.Name = "Panel13"
        Panel13.Size = New Size(163, 46)
        Panel13.TabIndex = 15
        Panel13.TabStop = True
        ' 
        ' txtStateTaxWithheld
        ' 
        txtStateTaxWithheld.AcceptsReturn = True
        txtStateTaxWithheld.BackColor = Color.White
        txtStateTaxWithheld.BorderStyle = BorderStyle.None
        txtStateTaxWithheld.Cursor = Cursors.IBeam
        txtStateTaxWithheld.Font = New Font("Courier New", 9F)
        txtStateTaxWithheld.ForeColor = SystemColors.WindowText
        txtStateTaxWithheld.Location = New Point(21, 23)
        txtStateTaxWithheld.Margin = New Padding(4, 4, 4, 4)
        txtStateTaxWithheld.MaxLength = 13
        txtStateTaxWithheld.Name = "txtStateTaxWithheld"
        txtStateTaxWithheld.RightToLeft = RightToLeft.No
        txtStateTaxWithheld.Size = New Size(122, 14)
        txtStateTaxWithheld.TabIndex = 0
        txtStateTaxWithheld.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label48
        ' 
        Label48.AutoSize = True
        Label48.BackColor = Color.Transparent
        Label48.Font = New Font("Arial", 8F)
        Label48.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label48.Location = New Point(3, 24)
        Label48.Margin = New Padding(4, 0, 4, 0)
        Label48.Name = "Label48"
        Label48.RightToLeft = RightToLeft.No
        Label48.Size = New Size(13, 14)
        Label48.TabIndex = 383
        Label48.Text = "$"
        ' 
        ' Label34
        ' 
        Label34.AutoSize = True
        Label34.BackColor = Color.Transparent
        Label34.Font = New Font("Arial", 7.8F)
        Label34.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label34.Location = New Point(18, 2)
        Label34.Margin = New Padding(4, 0, 4, 0)
        Label34.Name = "Label34"
        Label34.RightToLeft = RightToLeft.No
        Label34.Size = New Size(131, 14)
        Label34.TabIndex = 380
        Label34.Text = "State income tax withheld"
        ' 
        ' Label23
        ' 
        Label23.AutoSize = True
        Label23.BackColor = Color.Transparent
        Label23.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label23.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label23.Location = New Point(0, 1)
        Label23.Margin = New Padding(4, 0, 4, 0)
        Label23.Name = "Label23"
        Label23.RightToLeft = RightToLeft.No
        Label23.Size = New Size(19, 14)
        Label23.TabIndex = 381
        Label23.Text = "15"
        ' 
        ' Panel18
        ' 
        Panel18.BackColor = Color.Transparent
        Panel18.BorderStyle = BorderStyle.FixedSingle
        Panel18.Controls.Add(Label33)
        Panel18.Controls.Add(Label18)
        Panel18.Controls.Add(txtWindowNumber)
        Panel18.Location = New Point(490, 199)
        Panel18.Margin = New Padding(4, 4, 4, 4)
        Panel18.Name = "Panel18"
        Panel18.Size = New Size(162, 46)
        Panel18.TabIndex = 10
        Panel18.TabStop = True
        ' 
        ' Label33
        ' 
        Label33.AutoSize = True
        Label33.BackColor = Color.Transparent
        Label33.Font = New Font("Arial", 7.8F)
        Label33.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label33.Location = New Point(18, 2)
        Label33.Margin = New Padding(4, 0, 4, 0)
        Label33.Name = "Label33"
        Label33.RightToLeft = RightToLeft.No
        Label33.Size = New Size(47, 14)
        Label33.TabIndex = 379
        Label33.Text = "Window"
        ' 
        ' Label18
        ' 
        Label18.AutoSize = True
        Label18.BackColor = Color.Transparent
        Label18.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label18.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label18.Location = New Point(0, 1)
        Label18.Margin = New Padding(4, 0, 4, 0)
        Label18.Name = "Label18"
        Label18.RightToLeft = RightToLeft.No
        Label18.Size = New Size(19, 14)
        Label18.TabIndex = 369
        Label18.Text = "10"
        ' 
        ' txtWindowNumber
        ' 
        txtWindowNumber.AcceptsReturn = True
        txtWindowNumber.BackColor = Color.White
        txtWindowNumber.BorderStyle = BorderStyle.None
        txtWindowNumber.Cursor = Cursors.IBeam
        txtWindowNumber.Font = New Font("Courier New", 9F)
        txtWindowNumber.ForeColor = SystemColors.WindowText
        txtWindowNumber.Location = New Point(21, 23)
        txtWindowNumber.Margin = New Padding(4, 4, 4, 4)
        txtWindowNumber.MaxLength = 5
        txtWindowNumber.Name = "txtWindowNumber"
        txtWindowNumber.RightToLeft = RightToLeft.No
        txtWindowNumber.Size = New Size(122, 14)
        txtWindowNumber.TabIndex = 0
        ' 
        ' txtRecipientAddressLine2
        ' 
        txtRecipientAddressLine2.AcceptsReturn = True
        txtRecipientAddressLine2.BackColor = Color.White
        txtRecipientAddressLine2.BorderStyle = BorderStyle.None
        txtRecipientAddressLine2.Cursor = Cursors.IBeam
        txtRecipientAddressLine2.Font = New Font("Courier New", 9F)
        txtRecipientAddressLine2.ForeColor = SystemColors.WindowText
        txtRecipientAddressLine2.Location = New Point(4, 76)
        txtRecipientAddressLine2.Margin = New Padding(4, 4, 4, 4)
        txtRecipientAddressLine2.MaxLength = 40
        txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        txtRecipientAddressLine2.RightToLeft = RightToLeft.No
        txtRecipientAddressLine2.Size = New Size(309, 14)
        txtRecipientAddressLine2.TabIndex = 392
        txtRecipientAddressLine2.TabStop = False
        ' 
        ' txtRecipientAddressCityStateZip
        ' 
        txtRecipientAddressCityStateZip.AcceptsReturn = True
        txtRecipientAddressCityStateZip.BackColor = Color.White
        txtRecipientAddressCityStateZip.BorderStyle = BorderStyle.None
        txtRecipientAddressCityStateZip.Cursor = Cursors.IBeam
        txtRecipientAddressCityStateZip.Font = New Font("Courier New", 9F)
        txtRecipientAddressCityStateZip.ForeColor = SystemColors.WindowText
        txtRecipientAddressCityStateZip.Location = New Point(4, 128)
        txtRecipientAddressCityStateZip.Margin = New Padding(4, 4, 4, 4)
        txtRecipientAddressCityStateZip.MaxLength = 54
        txtRecipientAddressCityStateZip.Name = "txtRecipientAddressCityStateZip"
        txtRecipientAddressCityStateZip.ReadOnly = True
        txtRecipientAddressCityStateZip.RightToLeft = RightToLeft.No
        txtRecipientAddressCityStateZip.Size = New Size(309, 14)
        txtRecipientAddressCityStateZip.TabIndex = 497
        txtRecipientAddressCityStateZip.TabStop = False
        ' 
        ' Panel2
        ' 
        Panel2.BackColor = Color.Transparent
        Panel2.BorderStyle = BorderStyle.FixedSingle
        Panel2.Controls.Add(txtFilerName1)
        Panel2.Controls.Add(txtFilerName2)
        Panel2.Controls.Add(txtFilerAddressLine1)
        Panel2.Controls.Add(txtFilerAddressLine2)
        Panel2.Controls.Add(txtFilerAddressCityStateZip)
        Panel2.Controls.Add(Label37)
        Panel2.Location = New Point(4, 34)
        Panel2.Margin = New Padding(4, 4, 4, 4)
        Panel2.Name = "Panel2"
        Panel2.Size = New Size(325, 138)
        Panel2.TabIndex = 513
        ' 
        ' Panel4
        ' 
        Panel4.BackColor = Color.Transparent
        Panel4.BorderStyle = BorderStyle.FixedSingle
        Panel4.Controls.Add(txtRecipientAddressLine2)
        Panel4.Controls.Add(Label41)
        Panel4.Controls.Add(txtRecipientAddressLine1)
        Panel4.Controls.Add(Label40)
        Panel4.Controls.Add(txtRecipientNameSuffix)
        Panel4.Controls.Add(txtRecipientNameFirst)
        Panel4.Controls.Add(txtRecipientNameLast)
        Panel4.Controls.Add(txtRecipientNameMiddleInitial)
        Panel4.Controls.Add(txtRecipientAddressCityStateZip)
        Panel4.Controls.Add(Label42)
        Panel4.Location = New Point(4, 224)
        Panel4.Margin = New Padding(4, 4, 4, 4)
        Panel4.Name = "Panel4"
        Panel4.Size = New Size(325, 152)
        Panel4.TabIndex = 515
        ' 
        ' txtRecipientAddressLine1
        ' 
        txtRecipientAddressLine1.AcceptsReturn = True
        txtRecipientAddressLine1.BackColor = Color.White
        txtRecipientAddressLine1.BorderStyle = BorderStyle.None
        txtRecipientAddressLine1.Cursor = Cursors.IBeam
        txtRecipientAddressLine1.Font = New Font("Courier New", 9F)
        txtRecipientAddressLine1.ForeColor = SystemColors.WindowText
        txtRecipientAddressLine1.Location = New Point(4, 58)
        txtRecipientAddressLine1.Margin = New Padding(4, 4, 4, 4)
        txtRecipientAddressLine1.MaxLength = 40
        txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        txtRecipientAddressLine1.RightToLeft = RightToLeft.No
        txtRecipientAddressLine1.Size = New Size(309, 14)
        txtRecipientAddressLine1.TabIndex = 350
        txtRecipientAddressLine1.TabStop = False
        ' 
        ' Panel8
        ' 
        Panel8.BackColor = Color.Transparent
        Panel8.BorderStyle = BorderStyle.FixedSingle
        Panel8.Controls.Add(cboWagerType)
        Panel8.Controls.Add(Label46)
        Panel8.Controls.Add(Label45)
        Panel8.Location = New Point(329, 79)
        Panel8.Margin = New Padding(4, 4, 4, 4)
        Panel8.Name = "Panel8"
        Panel8.Size = New Size(163, 41)
        Panel8.TabIndex = 3
        Panel8.TabStop = True
        ' 
        ' cboWagerType
        ' 
        cboWagerType.BackColor = Color.White
        cboWagerType.DropDownStyle = ComboBoxStyle.DropDownList
        cboWagerType.DropDownWidth = 200
        cboWagerType.Font = New Font("Courier New", 9F)
        cboWagerType.ForeColor = SystemColors.WindowText
        cboWagerType.Location = New Point(7, 15)
        cboWagerType.Margin = New Padding(3, 2, 3, 2)
        cboWagerType.MaxDropDownItems = 15
        cboWagerType.Name = "cboWagerType"
        cboWagerType.RightToLeft = RightToLeft.No
        cboWagerType.Size = New Size(145, 23)
        cboWagerType.TabIndex = 0
        ' 
        ' txtTypeWager
        ' 
        txtTypeWager.AcceptsReturn = True
        txtTypeWager.BackColor = Color.White
        txtTypeWager.BorderStyle = BorderStyle.None
        txtTypeWager.Cursor = Cursors.IBeam
        txtTypeWager.Enabled = False
        txtTypeWager.Font = New Font("Courier New", 9F)
        txtTypeWager.ForeColor = SystemColors.WindowText
        txtTypeWager.Location = New Point(175, 23)
        txtTypeWager.Margin = New Padding(4, 4, 4, 4)
        txtTypeWager.MaxLength = 15
        txtTypeWager.Name = "txtTypeWager"
        txtTypeWager.RightToLeft = RightToLeft.No
        txtTypeWager.Size = New Size(140, 14)
        txtTypeWager.TabIndex = 1
        txtTypeWager.TabStop = False
        txtTypeWager.Visible = False
        ' 
        ' Panel19
        ' 
        Panel19.BackColor = Color.Transparent
        Panel19.BorderStyle = BorderStyle.FixedSingle
        Panel19.Controls.Add(txtSecondId)
        Panel19.Controls.Add(Label7)
        Panel19.Controls.Add(Label21)
        Panel19.Location = New Point(490, 243)
        Panel19.Margin = New Padding(4, 4, 4, 4)
        Panel19.Name = "Panel19"
        Panel19.Size = New Size(162, 44)
        Panel19.TabIndex = 12
        Panel19.TabStop = True
        ' 
        ' txtSecondId
        ' 
        txtSecondId.AcceptsReturn = True
        txtSecondId.BackColor = Color.White
        txtSecondId.BorderStyle = BorderStyle.None
        txtSecondId.Cursor = Cursors.IBeam
        txtSecondId.Font = New Font("Courier New", 9F)
        txtSecondId.ForeColor = SystemColors.WindowText
        txtSecondId.Location = New Point(21, 23)
        txtSecondId.Margin = New Padding(4, 4, 4, 4)
        txtSecondId.MaxLength = 15
        txtSecondId.Name = "txtSecondId"
        txtSecondId.RightToLeft = RightToLeft.No
        txtSecondId.Size = New Size(122, 14)
        txtSecondId.TabIndex = 0
        ' 
        ' Label21
        ' 
        Label21.AutoSize = True
        Label21.BackColor = Color.Transparent
        Label21.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label21.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label21.Location = New Point(0, 2)
        Label21.Margin = New Padding(4, 0, 4, 0)
        Label21.Name = "Label21"
        Label21.RightToLeft = RightToLeft.No
        Label21.Size = New Size(19, 14)
        Label21.TabIndex = 371
        Label21.Text = "12"
        ' 
        ' Panel5
        ' 
        Panel5.BackColor = SystemColors.ControlLight
        Panel5.BorderStyle = BorderStyle.FixedSingle
        Panel5.Controls.Add(Panel26)
        Panel5.Controls.Add(txtTypeWager)
        Panel5.Location = New Point(4, 375)
        Panel5.Margin = New Padding(4, 4, 4, 4)
        Panel5.Name = "Panel5"
        Panel5.Size = New Size(325, 45)
        Panel5.TabIndex = 523
        ' 
        ' Panel26
        ' 
        Panel26.BackColor = Color.DarkGray
        Panel26.BackgroundImageLayout = ImageLayout.Zoom
        Panel26.BorderStyle = BorderStyle.FixedSingle
        Panel26.Location = New Point(-1, -1)
        Panel26.Margin = New Padding(4, 4, 4, 4)
        Panel26.Name = "Panel26"
        Panel26.Size = New Size(325, 45)
        Panel26.TabIndex = 1503
        Panel26.TabStop = True
        ' 
        ' Panel20
        ' 
        Panel20.BackColor = Color.Transparent
        Panel20.BorderStyle = BorderStyle.FixedSingle
        Panel20.Controls.Add(Label51)
        Panel20.Controls.Add(Label49)
        Panel20.Controls.Add(Label5)
        Panel20.Controls.Add(txtLocalTaxWithheld)
        Panel20.Location = New Point(329, 375)
        Panel20.Margin = New Padding(4, 4, 4, 4)
        Panel20.Name = "Panel20"
        Panel20.Size = New Size(163, 45)
        Panel20.TabIndex = 17
        Panel20.TabStop = True
        ' 
        ' Label49
        ' 
        Label49.AutoSize = True
        Label49.BackColor = Color.Transparent
        Label49.Font = New Font("Arial", 8F)
        Label49.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label49.Location = New Point(3, 24)
        Label49.Margin = New Padding(4, 0, 4, 0)
        Label49.Name = "Label49"
        Label49.RightToLeft = RightToLeft.No
        Label49.Size = New Size(13, 14)
        Label49.TabIndex = 410
        Label49.Text = "$"
        ' 
        ' Label5
        ' 
        Label5.AutoSize = True
        Label5.BackColor = Color.Transparent
        Label5.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label5.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label5.Location = New Point(0, 2)
        Label5.Margin = New Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.RightToLeft = RightToLeft.No
        Label5.Size = New Size(19, 14)
        Label5.TabIndex = 404
        Label5.Text = "17"
        ' 
        ' txtLocalTaxWithheld
        ' 
        txtLocalTaxWithheld.AcceptsReturn = True
        txtLocalTaxWithheld.BackColor = Color.White
        txtLocalTaxWithheld.BorderStyle = BorderStyle.None
        txtLocalTaxWithheld.Cursor = Cursors.IBeam
        txtLocalTaxWithheld.Font = New Font("Courier New", 9F)
        txtLocalTaxWithheld.ForeColor = SystemColors.WindowText
        txtLocalTaxWithheld.Location = New Point(21, 23)
        txtLocalTaxWithheld.Margin = New Padding(4, 4, 4, 4)
        txtLocalTaxWithheld.MaxLength = 13
        txtLocalTaxWithheld.Name = "txtLocalTaxWithheld"
        txtLocalTaxWithheld.RightToLeft = RightToLeft.No
        txtLocalTaxWithheld.Size = New Size(122, 14)
        txtLocalTaxWithheld.TabIndex = 0
        txtLocalTaxWithheld.TextAlign = HorizontalAlignment.Right
        ' 
        ' Panel24
        ' 
        Panel24.BackColor = Color.Transparent
        Panel24.BorderStyle = BorderStyle.FixedSingle
        Panel24.Location = New Point(652, 187)
        Panel24.Margin = New Padding(4, 4, 4, 4)
        Panel24.Name = "Panel24"
        Panel24.Size = New Size(117, 1)
        Panel24.TabIndex = 518
        ' 
        ' Panel1
        ' 
        Panel1.BorderStyle = BorderStyle.FixedSingle
        Panel1.Controls.Add(txtAmtReportWinnings)
        Panel1.Controls.Add(Label25)
        Panel1.Controls.Add(Label9)
        Panel1.Controls.Add(Label24_0)
        Panel1.Location = New Point(329, 34)
        Panel1.Margin = New Padding(4, 4, 4, 4)
        Panel1.Name = "Panel1"
        Panel1.Size = New Size(163, 46)
        Panel1.TabIndex = 1
        Panel1.TabStop = True
        ' 
        ' txtAmtReportWinnings
        ' 
        txtAmtReportWinnings.AcceptsReturn = True
        txtAmtReportWinnings.BackColor = Color.White
        txtAmtReportWinnings.BorderStyle = BorderStyle.None
        txtAmtReportWinnings.Cursor = Cursors.IBeam
        txtAmtReportWinnings.Font = New Font("Courier New", 9F)
        txtAmtReportWinnings.ForeColor = SystemColors.WindowText
        txtAmtReportWinnings.Location = New Point(21, 24)
        txtAmtReportWinnings.Margin = New Padding(4, 4, 4, 4)
        txtAmtReportWinnings.MaxLength = 13
        txtAmtReportWinnings.Name = "txtAmtReportWinnings"
        txtAmtReportWinnings.RightToLeft = RightToLeft.No
        txtAmtReportWinnings.Size = New Size(122, 14)
        txtAmtReportWinnings.TabIndex = 0
        txtAmtReportWinnings.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label25
        ' 
        Label25.AutoSize = True
        Label25.BackColor = Color.Transparent
        Label25.Font = New Font("Arial", 7.8F)
        Label25.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label25.Location = New Point(17, 2)
        Label25.Margin = New Padding(4, 0, 4, 0)
        Label25.Name = "Label25"
        Label25.RightToLeft = RightToLeft.No
        Label25.Size = New Size(106, 14)
        Label25.TabIndex = 228
        Label25.Text = "Reportable winnings"
        ' 
        ' Label9
        ' 
        Label9.BackColor = Color.Transparent
        Label9.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label9.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label9.Location = New Point(1, 1)
        Label9.Margin = New Padding(4, 0, 4, 0)
        Label9.Name = "Label9"
        Label9.RightToLeft = RightToLeft.No
        Label9.Size = New Size(15, 16)
        Label9.TabIndex = 227
        Label9.Text = "1"
        ' 
        ' Label24_0
        ' 
        Label24_0.AutoSize = True
        Label24_0.BackColor = Color.Transparent
        Label24_0.Font = New Font("Arial", 8F)
        Label24_0.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_0.Location = New Point(3, 26)
        Label24_0.Margin = New Padding(4, 0, 4, 0)
        Label24_0.Name = "Label24_0"
        Label24_0.RightToLeft = RightToLeft.No
        Label24_0.Size = New Size(13, 14)
        Label24_0.TabIndex = 229
        Label24_0.Text = "$"
        ' 
        ' chkIsCorrected
        ' 
        chkIsCorrected.AutoSize = True
        chkIsCorrected.Location = New Point(360, 14)
        chkIsCorrected.Margin = New Padding(4, 4, 4, 4)
        chkIsCorrected.Name = "chkIsCorrected"
        chkIsCorrected.Size = New Size(15, 14)
        chkIsCorrected.TabIndex = 512
        chkIsCorrected.TabStop = False
        chkIsCorrected.UseVisualStyleBackColor = True
        ' 
        ' chkIsVoid
        ' 
        chkIsVoid.AutoSize = True
        chkIsVoid.Enabled = False
        chkIsVoid.Location = New Point(232, 14)
        chkIsVoid.Margin = New Padding(4, 4, 4, 4)
        chkIsVoid.Name = "chkIsVoid"
        chkIsVoid.Size = New Size(15, 14)
        chkIsVoid.TabIndex = 511
        chkIsVoid.TabStop = False
        chkIsVoid.UseVisualStyleBackColor = True
        ' 
        ' lbNotice
        ' 
        lbNotice.BackColor = Color.Transparent
        lbNotice.Font = New Font("Arial", 9F)
        lbNotice.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        lbNotice.Location = New Point(665, 214)
        lbNotice.Margin = New Padding(4, 0, 4, 0)
        lbNotice.Name = "lbNotice"
        lbNotice.RightToLeft = RightToLeft.No
        lbNotice.Size = New Size(105, 135)
        lbNotice.TabIndex = 509
        lbNotice.Text = "For Privacy Act" & vbCrLf & "and Paperwork" & vbCrLf & "Reduction Act" & vbCrLf & "Notice, see the" & vbCrLf & "current General" & vbCrLf & "Instructions for" & vbCrLf & "Certain" & vbCrLf & "Information" & vbCrLf & "Returns."
        lbNotice.TextAlign = ContentAlignment.TopRight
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
        Label3.TabIndex = 491
        Label3.Text = "Form"
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.BackColor = Color.Transparent
        Label2.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label2.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label2.Location = New Point(59, 7)
        Label2.Margin = New Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.RightToLeft = RightToLeft.No
        Label2.Size = New Size(59, 22)
        Label2.TabIndex = 492
        Label2.Text = "W-2G"
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.BackColor = Color.Transparent
        Label4.Font = New Font("Arial", 9.75F)
        Label4.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label4.Location = New Point(379, 11)
        Label4.Margin = New Padding(4, 0, 4, 0)
        Label4.Name = "Label4"
        Label4.RightToLeft = RightToLeft.No
        Label4.Size = New Size(87, 16)
        Label4.TabIndex = 499
        Label4.Text = "CORRECTED"
        ' 
        ' Label36
        ' 
        Label36.AutoSize = True
        Label36.BackColor = Color.Transparent
        Label36.Font = New Font("Arial", 9.75F)
        Label36.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label36.Location = New Point(252, 11)
        Label36.Margin = New Padding(4, 0, 4, 0)
        Label36.Name = "Label36"
        Label36.RightToLeft = RightToLeft.No
        Label36.Size = New Size(38, 16)
        Label36.TabIndex = 505
        Label36.Text = "VOID"
        ' 
        ' Panel6
        ' 
        Panel6.BorderStyle = BorderStyle.FixedSingle
        Panel6.Controls.Add(dptDateWon)
        Panel6.Controls.Add(Label6)
        Panel6.Controls.Add(Label12)
        Panel6.Location = New Point(490, 34)
        Panel6.Margin = New Padding(4, 4, 4, 4)
        Panel6.Name = "Panel6"
        Panel6.Size = New Size(162, 46)
        Panel6.TabIndex = 2
        Panel6.TabStop = True
        ' 
        ' dptDateWon
        ' 
        dptDateWon.AcceptsReturn = True
        dptDateWon.BackColor = Color.White
        dptDateWon.BorderStyle = BorderStyle.None
        dptDateWon.Cursor = Cursors.IBeam
        dptDateWon.Font = New Font("Courier New", 9F)
        dptDateWon.ForeColor = SystemColors.WindowText
        dptDateWon.Location = New Point(21, 24)
        dptDateWon.Margin = New Padding(4, 4, 4, 4)
        dptDateWon.MaxLength = 10
        dptDateWon.Name = "dptDateWon"
        dptDateWon.RightToLeft = RightToLeft.No
        dptDateWon.Size = New Size(122, 14)
        dptDateWon.TabIndex = 0
        dptDateWon.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label6
        ' 
        Label6.AutoSize = True
        Label6.BackColor = Color.Transparent
        Label6.Font = New Font("Arial", 7.8F)
        Label6.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label6.Location = New Point(17, 2)
        Label6.Margin = New Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.RightToLeft = RightToLeft.No
        Label6.Size = New Size(54, 14)
        Label6.TabIndex = 228
        Label6.Text = "Date won"
        ' 
        ' Label12
        ' 
        Label12.AutoSize = True
        Label12.BackColor = Color.Transparent
        Label12.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label12.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label12.Location = New Point(1, 1)
        Label12.Margin = New Padding(4, 0, 4, 0)
        Label12.Name = "Label12"
        Label12.RightToLeft = RightToLeft.No
        Label12.Size = New Size(13, 14)
        Label12.TabIndex = 227
        Label12.Text = "2"
        ' 
        ' Panel7
        ' 
        Panel7.BorderStyle = BorderStyle.FixedSingle
        Panel7.Controls.Add(txtAmtFederalTax)
        Panel7.Controls.Add(Label13)
        Panel7.Controls.Add(Label16)
        Panel7.Controls.Add(Label24)
        Panel7.Location = New Point(490, 79)
        Panel7.Margin = New Padding(4, 4, 4, 4)
        Panel7.Name = "Panel7"
        Panel7.Size = New Size(162, 41)
        Panel7.TabIndex = 4
        Panel7.TabStop = True
        ' 
        ' txtAmtFederalTax
        ' 
        txtAmtFederalTax.AcceptsReturn = True
        txtAmtFederalTax.BackColor = Color.White
        txtAmtFederalTax.BorderStyle = BorderStyle.None
        txtAmtFederalTax.Cursor = Cursors.IBeam
        txtAmtFederalTax.Font = New Font("Courier New", 9F)
        txtAmtFederalTax.ForeColor = SystemColors.WindowText
        txtAmtFederalTax.Location = New Point(21, 20)
        txtAmtFederalTax.Margin = New Padding(4, 4, 4, 4)
        txtAmtFederalTax.MaxLength = 13
        txtAmtFederalTax.Name = "txtAmtFederalTax"
        txtAmtFederalTax.RightToLeft = RightToLeft.No
        txtAmtFederalTax.Size = New Size(122, 14)
        txtAmtFederalTax.TabIndex = 0
        txtAmtFederalTax.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label13
        ' 
        Label13.AutoSize = True
        Label13.BackColor = Color.Transparent
        Label13.Font = New Font("Arial", 7.8F)
        Label13.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label13.Location = New Point(17, 2)
        Label13.Margin = New Padding(4, 0, 4, 0)
        Label13.Name = "Label13"
        Label13.RightToLeft = RightToLeft.No
        Label13.Size = New Size(142, 14)
        Label13.TabIndex = 228
        Label13.Text = "Federal income tax withheld"
        ' 
        ' Label16
        ' 
        Label16.AutoSize = True
        Label16.BackColor = Color.Transparent
        Label16.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label16.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label16.Location = New Point(1, 1)
        Label16.Margin = New Padding(4, 0, 4, 0)
        Label16.Name = "Label16"
        Label16.RightToLeft = RightToLeft.No
        Label16.Size = New Size(13, 14)
        Label16.TabIndex = 227
        Label16.Text = "4"
        ' 
        ' Label24
        ' 
        Label24.AutoSize = True
        Label24.BackColor = Color.Transparent
        Label24.Font = New Font("Arial", 8F)
        Label24.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24.Location = New Point(3, 22)
        Label24.Margin = New Padding(4, 0, 4, 0)
        Label24.Name = "Label24"
        Label24.RightToLeft = RightToLeft.No
        Label24.Size = New Size(13, 14)
        Label24.TabIndex = 229
        Label24.Text = "$"
        ' 
        ' Panel9
        ' 
        Panel9.BorderStyle = BorderStyle.FixedSingle
        Panel9.Controls.Add(txtRaceName)
        Panel9.Controls.Add(Label26)
        Panel9.Controls.Add(Label27)
        Panel9.Location = New Point(490, 118)
        Panel9.Margin = New Padding(4, 4, 4, 4)
        Panel9.Name = "Panel9"
        Panel9.Size = New Size(162, 38)
        Panel9.TabIndex = 6
        Panel9.TabStop = True
        ' 
        ' txtRaceName
        ' 
        txtRaceName.AcceptsReturn = True
        txtRaceName.BackColor = Color.White
        txtRaceName.BorderStyle = BorderStyle.None
        txtRaceName.Cursor = Cursors.IBeam
        txtRaceName.Font = New Font("Courier New", 9F)
        txtRaceName.ForeColor = SystemColors.WindowText
        txtRaceName.Location = New Point(21, 18)
        txtRaceName.Margin = New Padding(4, 4, 4, 4)
        txtRaceName.MaxLength = 5
        txtRaceName.Name = "txtRaceName"
        txtRaceName.RightToLeft = RightToLeft.No
        txtRaceName.Size = New Size(122, 14)
        txtRaceName.TabIndex = 0
        ' 
        ' Label26
        ' 
        Label26.AutoSize = True
        Label26.BackColor = Color.Transparent
        Label26.Font = New Font("Arial", 7.8F)
        Label26.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label26.Location = New Point(17, 2)
        Label26.Margin = New Padding(4, 0, 4, 0)
        Label26.Name = "Label26"
        Label26.RightToLeft = RightToLeft.No
        Label26.Size = New Size(32, 14)
        Label26.TabIndex = 228
        Label26.Text = "Race"
        ' 
        ' Label27
        ' 
        Label27.AutoSize = True
        Label27.BackColor = Color.Transparent
        Label27.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label27.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label27.Location = New Point(1, 1)
        Label27.Margin = New Padding(4, 0, 4, 0)
        Label27.Name = "Label27"
        Label27.RightToLeft = RightToLeft.No
        Label27.Size = New Size(13, 14)
        Label27.TabIndex = 227
        Label27.Text = "6"
        ' 
        ' Panel14
        ' 
        Panel14.BorderStyle = BorderStyle.FixedSingle
        Panel14.Controls.Add(txtTransactionName)
        Panel14.Controls.Add(Label28)
        Panel14.Controls.Add(Label29)
        Panel14.Location = New Point(329, 118)
        Panel14.Margin = New Padding(4, 4, 4, 4)
        Panel14.Name = "Panel14"
        Panel14.Size = New Size(163, 38)
        Panel14.TabIndex = 5
        Panel14.TabStop = True
        ' 
        ' txtTransactionName
        ' 
        txtTransactionName.AcceptsReturn = True
        txtTransactionName.BackColor = Color.White
        txtTransactionName.BorderStyle = BorderStyle.None
        txtTransactionName.Cursor = Cursors.IBeam
        txtTransactionName.Font = New Font("Courier New", 9F)
        txtTransactionName.ForeColor = SystemColors.WindowText
        txtTransactionName.Location = New Point(21, 18)
        txtTransactionName.Margin = New Padding(4, 4, 4, 4)
        txtTransactionName.MaxLength = 15
        txtTransactionName.Name = "txtTransactionName"
        txtTransactionName.RightToLeft = RightToLeft.No
        txtTransactionName.Size = New Size(127, 14)
        txtTransactionName.TabIndex = 0
        ' 
        ' Label28
        ' 
        Label28.AutoSize = True
        Label28.BackColor = Color.Transparent
        Label28.Font = New Font("Arial", 7.8F)
        Label28.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label28.Location = New Point(17, 2)
        Label28.Margin = New Padding(4, 0, 4, 0)
        Label28.Name = "Label28"
        Label28.RightToLeft = RightToLeft.No
        Label28.Size = New Size(64, 14)
        Label28.TabIndex = 228
        Label28.Text = "Transaction"
        ' 
        ' Label29
        ' 
        Label29.AutoSize = True
        Label29.BackColor = Color.Transparent
        Label29.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label29.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label29.Location = New Point(1, 1)
        Label29.Margin = New Padding(4, 0, 4, 0)
        Label29.Name = "Label29"
        Label29.RightToLeft = RightToLeft.No
        Label29.Size = New Size(13, 14)
        Label29.TabIndex = 227
        Label29.Text = "5"
        ' 
        ' Panel10
        ' 
        Panel10.BorderStyle = BorderStyle.FixedSingle
        Panel10.Controls.Add(txtCashierNumber)
        Panel10.Controls.Add(Label14)
        Panel10.Controls.Add(Label30)
        Panel10.Location = New Point(490, 154)
        Panel10.Margin = New Padding(4, 4, 4, 4)
        Panel10.Name = "Panel10"
        Panel10.Size = New Size(162, 46)
        Panel10.TabIndex = 8
        Panel10.TabStop = True
        ' 
        ' txtCashierNumber
        ' 
        txtCashierNumber.AcceptsReturn = True
        txtCashierNumber.BackColor = Color.White
        txtCashierNumber.BorderStyle = BorderStyle.None
        txtCashierNumber.Cursor = Cursors.IBeam
        txtCashierNumber.Font = New Font("Courier New", 9F)
        txtCashierNumber.ForeColor = SystemColors.WindowText
        txtCashierNumber.Location = New Point(21, 23)
        txtCashierNumber.Margin = New Padding(4, 4, 4, 4)
        txtCashierNumber.MaxLength = 5
        txtCashierNumber.Name = "txtCashierNumber"
        txtCashierNumber.RightToLeft = RightToLeft.No
        txtCashierNumber.Size = New Size(122, 14)
        txtCashierNumber.TabIndex = 0
        ' 
        ' Label14
        ' 
        Label14.AutoSize = True
        Label14.BackColor = Color.Transparent
        Label14.Font = New Font("Arial", 7.8F)
        Label14.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label14.Location = New Point(17, 2)
        Label14.Margin = New Padding(4, 0, 4, 0)
        Label14.Name = "Label14"
        Label14.RightToLeft = RightToLeft.No
        Label14.Size = New Size(44, 14)
        Label14.TabIndex = 228
        Label14.Text = "Cashier"
        ' 
        ' Label30
        ' 
        Label30.AutoSize = True
        Label30.BackColor = Color.Transparent
        Label30.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label30.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label30.Location = New Point(1, 1)
        Label30.Margin = New Padding(4, 0, 4, 0)
        Label30.Name = "Label30"
        Label30.RightToLeft = RightToLeft.No
        Label30.Size = New Size(13, 14)
        Label30.TabIndex = 227
        Label30.Text = "8"
        ' 
        ' Panel15
        ' 
        Panel15.BorderStyle = BorderStyle.FixedSingle
        Panel15.Controls.Add(Label24_8)
        Panel15.Controls.Add(txtAmtWagerWinnings)
        Panel15.Controls.Add(Label31)
        Panel15.Controls.Add(Label35)
        Panel15.Location = New Point(329, 154)
        Panel15.Margin = New Padding(4, 4, 4, 4)
        Panel15.Name = "Panel15"
        Panel15.Size = New Size(163, 46)
        Panel15.TabIndex = 7
        Panel15.TabStop = True
        ' 
        ' Label24_8
        ' 
        Label24_8.AutoSize = True
        Label24_8.BackColor = Color.Transparent
        Label24_8.Font = New Font("Arial", 8F)
        Label24_8.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_8.Location = New Point(3, 25)
        Label24_8.Margin = New Padding(4, 0, 4, 0)
        Label24_8.Name = "Label24_8"
        Label24_8.RightToLeft = RightToLeft.No
        Label24_8.Size = New Size(13, 14)
        Label24_8.TabIndex = 385
        Label24_8.Text = "$"
        ' 
        ' txtAmtWagerWinnings
        ' 
        txtAmtWagerWinnings.AcceptsReturn = True
        txtAmtWagerWinnings.BackColor = Color.White
        txtAmtWagerWinnings.BorderStyle = BorderStyle.None
        txtAmtWagerWinnings.Cursor = Cursors.IBeam
        txtAmtWagerWinnings.Font = New Font("Courier New", 9F)
        txtAmtWagerWinnings.ForeColor = SystemColors.WindowText
        txtAmtWagerWinnings.Location = New Point(21, 23)
        txtAmtWagerWinnings.Margin = New Padding(4, 4, 4, 4)
        txtAmtWagerWinnings.MaxLength = 13
        txtAmtWagerWinnings.Name = "txtAmtWagerWinnings"
        txtAmtWagerWinnings.RightToLeft = RightToLeft.No
        txtAmtWagerWinnings.Size = New Size(127, 14)
        txtAmtWagerWinnings.TabIndex = 0
        txtAmtWagerWinnings.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label31
        ' 
        Label31.AutoSize = True
        Label31.BackColor = Color.Transparent
        Label31.Font = New Font("Arial", 7.8F)
        Label31.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label31.Location = New Point(14, 2)
        Label31.Margin = New Padding(4, 0, 4, 0)
        Label31.Name = "Label31"
        Label31.RightToLeft = RightToLeft.No
        Label31.Size = New Size(159, 14)
        Label31.TabIndex = 228
        Label31.Text = "Winnings from identical wagers"
        ' 
        ' Label35
        ' 
        Label35.AutoSize = True
        Label35.BackColor = Color.Transparent
        Label35.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label35.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label35.Location = New Point(1, 1)
        Label35.Margin = New Padding(4, 0, 4, 0)
        Label35.Name = "Label35"
        Label35.RightToLeft = RightToLeft.No
        Label35.Size = New Size(13, 14)
        Label35.TabIndex = 227
        Label35.Text = "7"
        ' 
        ' Panel16
        ' 
        Panel16.BackColor = Color.Transparent
        Panel16.BorderStyle = BorderStyle.FixedSingle
        Panel16.Controls.Add(Label54)
        Panel16.Controls.Add(txtStateId)
        Panel16.Controls.Add(Label58)
        Panel16.Controls.Add(Label43)
        Panel16.Controls.Add(Label11)
        Panel16.Controls.Add(txtStateName)
        Panel16.Location = New Point(329, 286)
        Panel16.Margin = New Padding(4, 4, 4, 4)
        Panel16.Name = "Panel16"
        Panel16.Size = New Size(163, 46)
        Panel16.TabIndex = 13
        Panel16.TabStop = True
        ' 
        ' Label54
        ' 
        Label54.AutoSize = True
        Label54.BackColor = Color.Transparent
        Label54.Font = New Font("Arial", 7.8F)
        Label54.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label54.Location = New Point(52, 0)
        Label54.Margin = New Padding(4, 0, 4, 0)
        Label54.Name = "Label54"
        Label54.RightToLeft = RightToLeft.No
        Label54.Size = New Size(70, 14)
        Label54.TabIndex = 524
        Label54.Text = "Payer’s state"
        ' 
        ' txtStateId
        ' 
        txtStateId.AcceptsReturn = True
        txtStateId.BackColor = Color.White
        txtStateId.BorderStyle = BorderStyle.None
        txtStateId.Cursor = Cursors.IBeam
        txtStateId.Font = New Font("Courier New", 9F)
        txtStateId.ForeColor = SystemColors.WindowText
        txtStateId.Location = New Point(38, 27)
        txtStateId.Margin = New Padding(4, 4, 4, 4)
        txtStateId.MaxLength = 20
        txtStateId.Name = "txtStateId"
        txtStateId.RightToLeft = RightToLeft.No
        txtStateId.Size = New Size(116, 14)
        txtStateId.TabIndex = 1
        txtStateId.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label58
        ' 
        Label58.AutoSize = True
        Label58.BackColor = Color.Transparent
        Label58.Font = New Font("Arial", 7.8F)
        Label58.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label58.Location = New Point(52, 12)
        Label58.Margin = New Padding(4, 0, 4, 0)
        Label58.Name = "Label58"
        Label58.RightToLeft = RightToLeft.No
        Label58.Size = New Size(88, 14)
        Label58.TabIndex = 525
        Label58.Text = " identification no."
        ' 
        ' Label43
        ' 
        Label43.AutoSize = True
        Label43.BackColor = Color.Transparent
        Label43.Font = New Font("Arial", 7.8F)
        Label43.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label43.Location = New Point(18, 2)
        Label43.Margin = New Padding(4, 0, 4, 0)
        Label43.Name = "Label43"
        Label43.RightToLeft = RightToLeft.No
        Label43.Size = New Size(32, 14)
        Label43.TabIndex = 428
        Label43.Text = "State"
        ' 
        ' Label11
        ' 
        Label11.AutoSize = True
        Label11.BackColor = Color.Transparent
        Label11.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label11.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label11.Location = New Point(0, 1)
        Label11.Margin = New Padding(4, 0, 4, 0)
        Label11.Name = "Label11"
        Label11.RightToLeft = RightToLeft.No
        Label11.Size = New Size(19, 14)
        Label11.TabIndex = 430
        Label11.Text = "13"
        ' 
        ' txtStateName
        ' 
        txtStateName.AcceptsReturn = True
        txtStateName.BackColor = Color.White
        txtStateName.BorderStyle = BorderStyle.None
        txtStateName.Cursor = Cursors.IBeam
        txtStateName.Font = New Font("Courier New", 9F)
        txtStateName.ForeColor = SystemColors.WindowText
        txtStateName.Location = New Point(7, 27)
        txtStateName.Margin = New Padding(4, 4, 4, 4)
        txtStateName.MaxLength = 2
        txtStateName.Name = "txtStateName"
        txtStateName.RightToLeft = RightToLeft.No
        txtStateName.Size = New Size(27, 14)
        txtStateName.TabIndex = 0
        txtStateName.TextAlign = HorizontalAlignment.Center
        ' 
        ' Panel17
        ' 
        Panel17.BackColor = Color.Transparent
        Panel17.BorderStyle = BorderStyle.FixedSingle
        Panel17.Controls.Add(Label10)
        Panel17.Controls.Add(txtStateWinnings)
        Panel17.Controls.Add(Label44)
        Panel17.Controls.Add(Label47)
        Panel17.Location = New Point(490, 286)
        Panel17.Margin = New Padding(4, 4, 4, 4)
        Panel17.Name = "Panel17"
        Panel17.Size = New Size(162, 46)
        Panel17.TabIndex = 14
        Panel17.TabStop = True
        ' 
        ' Label10
        ' 
        Label10.AutoSize = True
        Label10.BackColor = Color.Transparent
        Label10.Font = New Font("Arial", 8F)
        Label10.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label10.Location = New Point(3, 27)
        Label10.Margin = New Padding(4, 0, 4, 0)
        Label10.Name = "Label10"
        Label10.RightToLeft = RightToLeft.No
        Label10.Size = New Size(13, 14)
        Label10.TabIndex = 429
        Label10.Text = "$"
        ' 
        ' txtStateWinnings
        ' 
        txtStateWinnings.AcceptsReturn = True
        txtStateWinnings.BackColor = Color.White
        txtStateWinnings.BorderStyle = BorderStyle.None
        txtStateWinnings.Cursor = Cursors.IBeam
        txtStateWinnings.Font = New Font("Courier New", 9F)
        txtStateWinnings.ForeColor = SystemColors.WindowText
        txtStateWinnings.Location = New Point(21, 26)
        txtStateWinnings.Margin = New Padding(4, 4, 4, 4)
        txtStateWinnings.MaxLength = 13
        txtStateWinnings.Name = "txtStateWinnings"
        txtStateWinnings.RightToLeft = RightToLeft.No
        txtStateWinnings.Size = New Size(122, 14)
        txtStateWinnings.TabIndex = 0
        txtStateWinnings.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label44
        ' 
        Label44.AutoSize = True
        Label44.BackColor = Color.Transparent
        Label44.Font = New Font("Arial", 7.8F)
        Label44.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label44.Location = New Point(18, 2)
        Label44.Margin = New Padding(4, 0, 4, 0)
        Label44.Name = "Label44"
        Label44.RightToLeft = RightToLeft.No
        Label44.Size = New Size(79, 14)
        Label44.TabIndex = 427
        Label44.Text = "State winnings"
        ' 
        ' Label47
        ' 
        Label47.AutoSize = True
        Label47.BackColor = Color.Transparent
        Label47.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label47.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label47.Location = New Point(0, 1)
        Label47.Margin = New Padding(4, 0, 4, 0)
        Label47.Name = "Label47"
        Label47.RightToLeft = RightToLeft.No
        Label47.Size = New Size(19, 14)
        Label47.TabIndex = 371
        Label47.Text = "14"
        ' 
        ' Panel21
        ' 
        Panel21.BackColor = Color.Transparent
        Panel21.BorderStyle = BorderStyle.FixedSingle
        Panel21.Controls.Add(txtLocalWinnings)
        Panel21.Controls.Add(Label50)
        Panel21.Controls.Add(Label52)
        Panel21.Controls.Add(Label53)
        Panel21.Location = New Point(490, 331)
        Panel21.Margin = New Padding(4, 4, 4, 4)
        Panel21.Name = "Panel21"
        Panel21.Size = New Size(162, 46)
        Panel21.TabIndex = 16
        Panel21.TabStop = True
        ' 
        ' txtLocalWinnings
        ' 
        txtLocalWinnings.AcceptsReturn = True
        txtLocalWinnings.BackColor = Color.White
        txtLocalWinnings.BorderStyle = BorderStyle.None
        txtLocalWinnings.Cursor = Cursors.IBeam
        txtLocalWinnings.Font = New Font("Courier New", 9F)
        txtLocalWinnings.ForeColor = SystemColors.WindowText
        txtLocalWinnings.Location = New Point(21, 23)
        txtLocalWinnings.Margin = New Padding(4, 4, 4, 4)
        txtLocalWinnings.MaxLength = 13
        txtLocalWinnings.Name = "txtLocalWinnings"
        txtLocalWinnings.RightToLeft = RightToLeft.No
        txtLocalWinnings.Size = New Size(122, 14)
        txtLocalWinnings.TabIndex = 0
        txtLocalWinnings.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label50
        ' 
        Label50.AutoSize = True
        Label50.BackColor = Color.Transparent
        Label50.Font = New Font("Arial", 8F)
        Label50.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label50.Location = New Point(3, 24)
        Label50.Margin = New Padding(4, 0, 4, 0)
        Label50.Name = "Label50"
        Label50.RightToLeft = RightToLeft.No
        Label50.Size = New Size(13, 14)
        Label50.TabIndex = 383
        Label50.Text = "$"
        ' 
        ' Label52
        ' 
        Label52.AutoSize = True
        Label52.BackColor = Color.Transparent
        Label52.Font = New Font("Arial", 7.8F)
        Label52.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label52.Location = New Point(18, 2)
        Label52.Margin = New Padding(4, 0, 4, 0)
        Label52.Name = "Label52"
        Label52.RightToLeft = RightToLeft.No
        Label52.Size = New Size(80, 14)
        Label52.TabIndex = 380
        Label52.Text = "Local winnings"
        ' 
        ' Label53
        ' 
        Label53.AutoSize = True
        Label53.BackColor = Color.Transparent
        Label53.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label53.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label53.Location = New Point(0, 1)
        Label53.Margin = New Padding(4, 0, 4, 0)
        Label53.Name = "Label53"
        Label53.RightToLeft = RightToLeft.No
        Label53.Size = New Size(19, 14)
        Label53.TabIndex = 381
        Label53.Text = "16"
        ' 
        ' Panel22
        ' 
        Panel22.BackColor = Color.Transparent
        Panel22.BorderStyle = BorderStyle.FixedSingle
        Panel22.Controls.Add(Label56)
        Panel22.Controls.Add(Label55)
        Panel22.Controls.Add(txtLocalName)
        Panel22.Location = New Point(490, 375)
        Panel22.Margin = New Padding(4, 4, 4, 4)
        Panel22.Name = "Panel22"
        Panel22.Size = New Size(162, 45)
        Panel22.TabIndex = 18
        Panel22.TabStop = True
        ' 
        ' Label56
        ' 
        Label56.AutoSize = True
        Label56.BackColor = Color.Transparent
        Label56.Font = New Font("Arial", 7.8F)
        Label56.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label56.Location = New Point(18, 2)
        Label56.Margin = New Padding(4, 0, 4, 0)
        Label56.Name = "Label56"
        Label56.RightToLeft = RightToLeft.No
        Label56.Size = New Size(83, 14)
        Label56.TabIndex = 409
        Label56.Text = "Name of locality"
        ' 
        ' Label55
        ' 
        Label55.AutoSize = True
        Label55.BackColor = Color.Transparent
        Label55.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label55.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label55.Location = New Point(0, 2)
        Label55.Margin = New Padding(4, 0, 4, 0)
        Label55.Name = "Label55"
        Label55.RightToLeft = RightToLeft.No
        Label55.Size = New Size(19, 14)
        Label55.TabIndex = 404
        Label55.Text = "18"
        ' 
        ' txtLocalName
        ' 
        txtLocalName.AcceptsReturn = True
        txtLocalName.BackColor = Color.White
        txtLocalName.BorderStyle = BorderStyle.None
        txtLocalName.Cursor = Cursors.IBeam
        txtLocalName.Font = New Font("Courier New", 9F)
        txtLocalName.ForeColor = SystemColors.WindowText
        txtLocalName.Location = New Point(10, 23)
        txtLocalName.Margin = New Padding(4, 4, 4, 4)
        txtLocalName.MaxLength = 13
        txtLocalName.Name = "txtLocalName"
        txtLocalName.RightToLeft = RightToLeft.No
        txtLocalName.Size = New Size(140, 14)
        txtLocalName.TabIndex = 0
        ' 
        ' txtYear
        ' 
        txtYear.AcceptsReturn = True
        txtYear.BackColor = Color.White
        txtYear.BorderStyle = BorderStyle.None
        txtYear.Cursor = Cursors.IBeam
        txtYear.Font = New Font("Courier New", 11.25F, FontStyle.Bold)
        txtYear.ForeColor = SystemColors.WindowText
        txtYear.Location = New Point(718, 167)
        txtYear.Margin = New Padding(4, 4, 4, 4)
        txtYear.MaxLength = 2
        txtYear.Name = "txtYear"
        txtYear.RightToLeft = RightToLeft.No
        txtYear.Size = New Size(22, 17)
        txtYear.TabIndex = 534
        txtYear.TabStop = False
        ' 
        ' Label15
        ' 
        Label15.AutoSize = True
        Label15.BackColor = Color.Transparent
        Label15.Font = New Font("Courier New", 11.25F, FontStyle.Bold)
        Label15.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label15.Location = New Point(694, 167)
        Label15.Margin = New Padding(4, 0, 4, 0)
        Label15.Name = "Label15"
        Label15.RightToLeft = RightToLeft.No
        Label15.Size = New Size(26, 17)
        Label15.TabIndex = 533
        Label15.Text = "20"
        Label15.TextAlign = ContentAlignment.TopRight
        ' 
        ' Label8
        ' 
        Label8.BackColor = Color.Transparent
        Label8.Font = New Font("Arial", 8.25F)
        Label8.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label8.Location = New Point(654, 152)
        Label8.Margin = New Padding(4, 0, 4, 0)
        Label8.Name = "Label8"
        Label8.RightToLeft = RightToLeft.No
        Label8.Size = New Size(116, 13)
        Label8.TabIndex = 532
        Label8.Text = "For calendar year"
        Label8.TextAlign = ContentAlignment.TopRight
        ' 
        ' lbFormRevised
        ' 
        lbFormRevised.BackColor = Color.Transparent
        lbFormRevised.Font = New Font("Arial", 8.25F)
        lbFormRevised.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        lbFormRevised.Location = New Point(653, 134)
        lbFormRevised.Margin = New Padding(4, 0, 4, 0)
        lbFormRevised.Name = "lbFormRevised"
        lbFormRevised.Size = New Size(120, 14)
        lbFormRevised.TabIndex = 531
        lbFormRevised.Text = "(Rev. December 2023)"
        lbFormRevised.TextAlign = ContentAlignment.TopRight
        ' 
        ' Label19
        ' 
        Label19.BackColor = Color.Transparent
        Label19.Font = New Font("Arial", 7.8F)
        Label19.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label19.Location = New Point(654, 34)
        Label19.Margin = New Padding(4, 0, 4, 0)
        Label19.Name = "Label19"
        Label19.Size = New Size(116, 13)
        Label19.TabIndex = 530
        Label19.Text = "OMB No. 1545-0238"
        Label19.TextAlign = ContentAlignment.TopRight
        ' 
        ' Label1
        ' 
        Label1.BackColor = Color.Transparent
        Label1.Font = New Font("Arial", 12.75F, FontStyle.Bold)
        Label1.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label1.Location = New Point(657, 50)
        Label1.Margin = New Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.RightToLeft = RightToLeft.No
        Label1.Size = New Size(116, 81)
        Label1.TabIndex = 529
        Label1.Text = "Form W-2G" & vbCrLf & "Certain" & vbCrLf & "Gambling" & vbCrLf & "Winnings"
        Label1.TextAlign = ContentAlignment.TopRight
        ' 
        ' IrsFormW2GUc
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        AutoSize = True
        AutoSizeMode = AutoSizeMode.GrowAndShrink
        BackColor = SystemColors.ControlLight
        Controls.Add(txtYear)
        Controls.Add(Label8)
        Controls.Add(lbFormRevised)
        Controls.Add(Label19)
        Controls.Add(Label1)
        Controls.Add(Panel5)
        Controls.Add(Panel18)
        Controls.Add(Panel11)
        Controls.Add(Panel17)
        Controls.Add(Panel21)
        Controls.Add(Panel19)
        Controls.Add(Panel4)
        Controls.Add(Panel13)
        Controls.Add(Panel3)
        Controls.Add(Panel2)
        Controls.Add(Panel22)
        Controls.Add(Panel16)
        Controls.Add(Panel10)
        Controls.Add(Panel15)
        Controls.Add(Panel9)
        Controls.Add(Panel14)
        Controls.Add(Panel7)
        Controls.Add(Panel6)
        Controls.Add(lblInstruction)
        Controls.Add(Label59)
        Controls.Add(Panel12)
        Controls.Add(Panel8)
        Controls.Add(Panel20)
        Controls.Add(Panel24)
        Controls.Add(Panel1)
        Controls.Add(chkIsCorrected)
        Controls.Add(chkIsVoid)
        Controls.Add(lbNotice)
        Controls.Add(Label3)
        Controls.Add(Label2)
        Controls.Add(Label4)
        Controls.Add(Label36)
        Controls.Add(Label15)
        Margin = New Padding(4, 4, 4, 4)
        Name = "IrsFormW2GUc"
        Size = New Size(777, 442)
        Panel3.ResumeLayout(False)
        Panel3.PerformLayout()
        Panel11.ResumeLayout(False)
        Panel11.PerformLayout()
        Panel12.ResumeLayout(False)
        Panel12.PerformLayout()
        Panel13.ResumeLayout(False)
        Panel13.PerformLayout()
        Panel18.ResumeLayout(False)
        Panel18.PerformLayout()
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        Panel4.ResumeLayout(False)
        Panel4.PerformLayout()
        Panel8.ResumeLayout(False)
        Panel8.PerformLayout()
        Panel19.ResumeLayout(False)
        Panel19.PerformLayout()
        Panel5.ResumeLayout(False)
        Panel5.PerformLayout()
        Panel20.ResumeLayout(False)
        Panel20.PerformLayout()
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        Panel6.ResumeLayout(False)
        Panel6.PerformLayout()
        Panel7.ResumeLayout(False)
        Panel7.PerformLayout()
        Panel9.ResumeLayout(False)
        Panel9.PerformLayout()
        Panel14.ResumeLayout(False)
        Panel14.PerformLayout()
        Panel10.ResumeLayout(False)
        Panel10.PerformLayout()
        Panel15.ResumeLayout(False)
        Panel15.PerformLayout()
        Panel16.ResumeLayout(False)
        Panel16.PerformLayout()
        Panel17.ResumeLayout(False)
        Panel17.PerformLayout()
        Panel21.ResumeLayout(False)
        Panel21.PerformLayout()
        Panel22.ResumeLayout(False)
        Panel22.PerformLayout()
        ResumeLayout(False)
        PerformLayout()
    End Sub
End Class
