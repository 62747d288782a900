Partial Class IrsForm1099Ruc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IrsForm1099Ruc))
        Panel13 = New Panel()
        txtAmtTotalContribution = New TextBox()
        Label39 = New Label()
        TextBox5 = New TextBox()
        Label23 = New Label()
        Label34 = New Label()
        Panel19 = New Panel()
        Label35 = New Label()
        txtYourPercentage = New TextBox()
        Label50 = New Label()
        Label51 = New Label()
        Panel30 = New Panel()
        Label62 = New Label()
        txtAmtToIRR = New TextBox()
        Label75 = New Label()
        Label76 = New Label()
        Panel31 = New Panel()
        txtFirstYearOfRoth = New TextBox()
        Label74 = New Label()
        Label77 = New Label()
        Panel32 = New Panel()
        Label78 = New Label()
        Label65 = New Label()
        chkIsFATCA = New CheckBox()
        txtAccountNumber = New TextBox()
        Label41 = New Label()
        txtRecipientAddressLine1 = New TextBox()
        Panel24 = New Panel()
        Label1 = New Label()
        lblFormYear = New Label()
        Label22 = New Label()
        Label19 = New Label()
        Label56 = New Label()
        txtRecipientAddressCityStateZip = New TextBox()
        Panel5 = New Panel()
        txtCompanyName = New TextBox()
        txtRecipientNameSuffix = New TextBox()
        Label43 = New Label()
        txtRecipientNameFirst = New TextBox()
        txtRecipientNameLast = New TextBox()
        txtRecipientNameMiddleInitial = New TextBox()
        Panel18 = New Panel()
        txtAmtSecurities = New TextBox()
        lblClientId = New TextBox()
        Label24 = New Label()
        Label18 = New Label()
        Label24_8 = New Label()
        txtTaxpayerNo = New TextBox()
        Label33 = New Label()
        txtRecipientAddressLine2 = New TextBox()
        txtFederalNum = New TextBox()
        Panel10 = New Panel()
        Panel9 = New Panel()
        Label26 = New Label()
        Panel16 = New Panel()
        Label38 = New Label()
        Panel6 = New Panel()
        txtFilerName = New TextBox()
        Panel2 = New Panel()
        Label37 = New Label()
        txtFilerAddressLine1 = New TextBox()
        txtFilerAddressLine2 = New TextBox()
        txtFilerAddressCityStateZip = New TextBox()
        txtFilerPhone = New TextBox()
        Label6 = New Label()
        Label17 = New Label()
        Label2 = New Label()
        Label3 = New Label()
        Label4 = New Label()
        Label8 = New Label()
        lbNotice = New Label()
        Label36 = New Label()
        lblInstruction = New Label()
        chkIsCorrected = New CheckBox()
        chkIsVoid = New CheckBox()
        txtAmtInsurance = New TextBox()
        Label16 = New Label()
        Panel11 = New Panel()
        Label13 = New Label()
        Panel3 = New Panel()
        txtAmtGrossDistribution = New TextBox()
        Label31 = New Label()
        Label82 = New Label()
        Label83 = New Label()
        Panel33 = New Panel()
        txtAmtTaxable = New TextBox()
        Label84 = New Label()
        Label85 = New Label()
        Label86 = New Label()
        Label30 = New Label()
        Label9 = New Label()
        Panel1 = New Panel()
        chkIsTotalDistribution = New CheckBox()
        Label12 = New Label()
        chkIsNotDetermined = New CheckBox()
        Panel17 = New Panel()
        txtAmtFederalTax = New TextBox()
        TextBox4 = New TextBox()
        Label11 = New Label()
        Label14 = New Label()
        Label27 = New Label()
        Panel34 = New Panel()
        Label88 = New Label()
        txtAmtCapitalGain = New TextBox()
        Label87 = New Label()
        Label89 = New Label()
        Panel4 = New Panel()
        Panel25 = New Panel()
        chkIsIRASEPSIMPLE = New CheckBox()
        Label10 = New Label()
        txtDistributionCode = New TextBox()
        Label5 = New Label()
        Label7 = New Label()
        Panel12 = New Panel()
        Label63 = New Label()
        TextBox9 = New TextBox()
        Label20 = New Label()
        Label29 = New Label()
        txtAmtOther = New TextBox()
        Panel14 = New Panel()
        txtPercentOther = New TextBox()
        Label32 = New Label()
        Panel7 = New Panel()
        Label49 = New Label()
        Label48 = New Label()
        Label21 = New Label()
        Label25 = New Label()
        Panel8 = New Panel()
        Label52 = New Label()
        Label90 = New Label()
        Panel15 = New Panel()
        Label44 = New Label()
        Label42 = New Label()
        Label28 = New Label()
        Label40 = New Label()
        Panel20 = New Panel()
        Label46 = New Label()
        Label47 = New Label()
        Label53 = New Label()
        Label54 = New Label()
        Panel21 = New Panel()
        Label55 = New Label()
        Label57 = New Label()
        Panel22 = New Panel()
        Label58 = New Label()
        Label59 = New Label()
        Label60 = New Label()
        Label61 = New Label()
        lblCalvitroMsg = New Label()
        txtStateTaxWithheld2 = New TextBox()
        txtStateTaxWithheld1 = New TextBox()
        txtState2 = New TextBox()
        txtState1 = New TextBox()
        txtStateIdNo2 = New TextBox()
        txtStateIdNo1 = New TextBox()
        txtStateDistribution2 = New TextBox()
        txtStateDistribution1 = New TextBox()
        txtLocalTaxWithheld2 = New TextBox()
        txtLocalTaxWithheld1 = New TextBox()
        txtLocal2 = New TextBox()
        txtLocal1 = New TextBox()
        txtLocalDistribution2 = New TextBox()
        txtLocalDistribution1 = New TextBox()
        Panel23 = New Panel()
        Label64 = New Label()
        Label66 = New Label()
        dtpPaymentDate = New TextBox()
        Panel28 = New Panel()
        chkStateFiling2 = New CheckBox()
        chkStateFiling1 = New CheckBox()
        Label15 = New Label()
        pnlFilingDirect = New Panel()
        Label45 = New Label()
        Panel13.SuspendLayout()
        Panel19.SuspendLayout()
        Panel30.SuspendLayout()
        Panel31.SuspendLayout()
        Panel32.SuspendLayout()
        Panel24.SuspendLayout()
        Panel5.SuspendLayout()
        Panel18.SuspendLayout()
        Panel10.SuspendLayout()
        Panel9.SuspendLayout()
        Panel16.SuspendLayout()
        Panel6.SuspendLayout()
        Panel2.SuspendLayout()
        Panel11.SuspendLayout()
        Panel3.SuspendLayout()
        Panel33.SuspendLayout()
        Panel1.SuspendLayout()
        Panel17.SuspendLayout()
        Panel34.SuspendLayout()
        Panel4.SuspendLayout()
        Panel12.SuspendLayout()
        Panel14.SuspendLayout()
        Panel7.SuspendLayout()
        Panel8.SuspendLayout()
        Panel15.SuspendLayout()
        Panel20.SuspendLayout()
        Panel21.SuspendLayout()
        Panel22.SuspendLayout()
        Panel23.SuspendLayout()
        Panel28.SuspendLayout()
        pnlFilingDirect.SuspendLayout()
        SuspendLayout()
        ' 
        ' Panel13
        ' 
        Panel13.BackColor = Color.Transparent
        Panel13.BorderStyle = BorderStyle.FixedSingle
        Panel13.Controls.Add(txtAmtTotalContribution)
        Panel13.Controls.Add(Label39)
        Panel13.Controls.Add(TextBox5)
        Panel13.Controls.Add(Label23)
        Panel13.Controls.Add(Label34)
        Panel13.Location = New Point(500, 319)
        Panel13.Margin = New Padding(4)
        Panel13.Name = "Panel13"
        Panel13.Size = New Size(162, 38)
        Panel13.TabIndex = 91
        Panel13.TabStop = True
        ' 
        ' txtAmtTotalContribution
        ' 
        txtAmtTotalContribution.AcceptsReturn = True
        txtAmtTotalContribution.BackColor = Color.White
        txtAmtTotalContribution.BorderStyle = BorderStyle.None
        txtAmtTotalContribution.Font = New Font("Courier New", 9F)
        txtAmtTotalContribution.ForeColor = SystemColors.WindowText
        txtAmtTotalContribution.Location = New Point(21, 18)
        txtAmtTotalContribution.Margin = New Padding(4)
        txtAmtTotalContribution.MaxLength = 13
        txtAmtTotalContribution.Name = "txtAmtTotalContribution"
        txtAmtTotalContribution.RightToLeft = RightToLeft.No
        txtAmtTotalContribution.Size = New Size(129, 14)
        txtAmtTotalContribution.TabIndex = 0
        txtAmtTotalContribution.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label39
        ' 
        Label39.AutoSize = True
        Label39.BackColor = Color.Transparent
        Label39.Font = New Font("Arial", 8F)
        Label39.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label39.Location = New Point(3, 19)
        Label39.Margin = New Padding(4, 0, 4, 0)
        Label39.Name = "Label39"
        Label39.RightToLeft = RightToLeft.No
        Label39.Size = New Size(13, 14)
        Label39.TabIndex = 465
        Label39.Text = "$"
        ' 
        ' TextBox5
        ' 
        TextBox5.AcceptsReturn = True
        TextBox5.BackColor = Color.White
        TextBox5.BorderStyle = BorderStyle.None
        TextBox5.Font = New Font("Arial", 8F)
        TextBox5.ForeColor = SystemColors.WindowText
        TextBox5.Location = New Point(168, 4)
        TextBox5.Margin = New Padding(4)
        TextBox5.MaxLength = 13
        TextBox5.Name = "TextBox5"
        TextBox5.RightToLeft = RightToLeft.No
        TextBox5.Size = New Size(85, 13)
        TextBox5.TabIndex = 463
        TextBox5.Visible = False
        ' 
        ' Label23
        ' 
        Label23.AutoSize = True
        Label23.BackColor = Color.Transparent
        Label23.Font = New Font("Arial", 7.8F)
        Label23.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label23.Location = New Point(20, 2)
        Label23.Margin = New Padding(4, 0, 4, 0)
        Label23.Name = "Label23"
        Label23.RightToLeft = RightToLeft.No
        Label23.Size = New Size(146, 14)
        Label23.TabIndex = 462
        Label23.Text = "Total employee contributions "
        ' 
        ' Label34
        ' 
        Label34.AutoSize = True
        Label34.BackColor = Color.Transparent
        Label34.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label34.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label34.Location = New Point(1, 0)
        Label34.Margin = New Padding(4, 0, 4, 0)
        Label34.Name = "Label34"
        Label34.RightToLeft = RightToLeft.No
        Label34.Size = New Size(20, 14)
        Label34.TabIndex = 369
        Label34.Text = "9b"
        ' 
        ' Panel19
        ' 
        Panel19.BackColor = Color.Transparent
        Panel19.BorderStyle = BorderStyle.FixedSingle
        Panel19.Controls.Add(Label35)
        Panel19.Controls.Add(txtYourPercentage)
        Panel19.Controls.Add(Label50)
        Panel19.Controls.Add(Label51)
        Panel19.Location = New Point(339, 319)
        Panel19.Margin = New Padding(4)
        Panel19.Name = "Panel19"
        Panel19.Size = New Size(162, 38)
        Panel19.TabIndex = 90
        Panel19.TabStop = True
        ' 
        ' Label35
        ' 
        Label35.AutoSize = True
        Label35.BackColor = Color.Transparent
        Label35.Font = New Font("Arial", 7.8F)
        Label35.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label35.Location = New Point(143, 20)
        Label35.Margin = New Padding(4, 0, 4, 0)
        Label35.Name = "Label35"
        Label35.RightToLeft = RightToLeft.No
        Label35.Size = New Size(17, 14)
        Label35.TabIndex = 464
        Label35.Text = "%"
        ' 
        ' txtYourPercentage
        ' 
        txtYourPercentage.AcceptsReturn = True
        txtYourPercentage.BackColor = Color.White
        txtYourPercentage.BorderStyle = BorderStyle.None
        txtYourPercentage.Font = New Font("Courier New", 9F)
        txtYourPercentage.ForeColor = SystemColors.WindowText
        txtYourPercentage.Location = New Point(111, 18)
        txtYourPercentage.Margin = New Padding(4)
        txtYourPercentage.MaxLength = 2
        txtYourPercentage.Name = "txtYourPercentage"
        txtYourPercentage.RightToLeft = RightToLeft.No
        txtYourPercentage.Size = New Size(28, 14)
        txtYourPercentage.TabIndex = 0
        txtYourPercentage.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label50
        ' 
        Label50.BackColor = Color.Transparent
        Label50.Font = New Font("Arial", 7.8F)
        Label50.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label50.Location = New Point(20, 2)
        Label50.Margin = New Padding(4, 0, 4, 0)
        Label50.Name = "Label50"
        Label50.RightToLeft = RightToLeft.No
        Label50.Size = New Size(99, 29)
        Label50.TabIndex = 461
        Label50.Text = "Your percentage of total distribution "
        ' 
        ' Label51
        ' 
        Label51.AutoSize = True
        Label51.BackColor = Color.Transparent
        Label51.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label51.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label51.Location = New Point(1, 0)
        Label51.Margin = New Padding(4, 0, 4, 0)
        Label51.Name = "Label51"
        Label51.RightToLeft = RightToLeft.No
        Label51.Size = New Size(19, 14)
        Label51.TabIndex = 368
        Label51.Text = "9a"
        ' 
        ' Panel30
        ' 
        Panel30.BackColor = Color.Transparent
        Panel30.BorderStyle = BorderStyle.FixedSingle
        Panel30.Controls.Add(Label62)
        Panel30.Controls.Add(txtAmtToIRR)
        Panel30.Controls.Add(Label75)
        Panel30.Controls.Add(Label76)
        Panel30.Location = New Point(4, 356)
        Panel30.Margin = New Padding(4)
        Panel30.Name = "Panel30"
        Panel30.Size = New Size(124, 58)
        Panel30.TabIndex = 100
        Panel30.TabStop = True
        ' 
        ' Label62
        ' 
        Label62.AutoSize = True
        Label62.BackColor = Color.Transparent
        Label62.Font = New Font("Arial", 8F)
        Label62.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label62.Location = New Point(3, 40)
        Label62.Margin = New Padding(4, 0, 4, 0)
        Label62.Name = "Label62"
        Label62.RightToLeft = RightToLeft.No
        Label62.Size = New Size(13, 14)
        Label62.TabIndex = 467
        Label62.Text = "$"
        ' 
        ' txtAmtToIRR
        ' 
        txtAmtToIRR.AcceptsReturn = True
        txtAmtToIRR.BackColor = Color.White
        txtAmtToIRR.BorderStyle = BorderStyle.None
        txtAmtToIRR.Font = New Font("Courier New", 9F)
        txtAmtToIRR.ForeColor = SystemColors.WindowText
        txtAmtToIRR.Location = New Point(20, 39)
        txtAmtToIRR.Margin = New Padding(4)
        txtAmtToIRR.MaxLength = 13
        txtAmtToIRR.Name = "txtAmtToIRR"
        txtAmtToIRR.RightToLeft = RightToLeft.No
        txtAmtToIRR.Size = New Size(96, 14)
        txtAmtToIRR.TabIndex = 0
        txtAmtToIRR.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label75
        ' 
        Label75.BackColor = Color.Transparent
        Label75.Font = New Font("Arial", 7.8F)
        Label75.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label75.Location = New Point(19, 2)
        Label75.Margin = New Padding(4, 0, 4, 0)
        Label75.Name = "Label75"
        Label75.RightToLeft = RightToLeft.No
        Label75.Size = New Size(96, 36)
        Label75.TabIndex = 461
        Label75.Text = "Amount allocable to IRR within 5 years "
        ' 
        ' Label76
        ' 
        Label76.AutoSize = True
        Label76.BackColor = Color.Transparent
        Label76.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label76.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label76.Location = New Point(0, 0)
        Label76.Margin = New Padding(4, 0, 4, 0)
        Label76.Name = "Label76"
        Label76.RightToLeft = RightToLeft.No
        Label76.Size = New Size(19, 14)
        Label76.TabIndex = 368
        Label76.Text = "10"
        ' 
        ' Panel31
        ' 
        Panel31.BackColor = Color.Transparent
        Panel31.BorderStyle = BorderStyle.FixedSingle
        Panel31.Controls.Add(txtFirstYearOfRoth)
        Panel31.Controls.Add(Label74)
        Panel31.Controls.Add(Label77)
        Panel31.Location = New Point(127, 356)
        Panel31.Margin = New Padding(4)
        Panel31.Name = "Panel31"
        Panel31.Size = New Size(88, 58)
        Panel31.TabIndex = 110
        Panel31.TabStop = True
        ' 
        ' txtFirstYearOfRoth
        ' 
        txtFirstYearOfRoth.AcceptsReturn = True
        txtFirstYearOfRoth.BackColor = Color.White
        txtFirstYearOfRoth.BorderStyle = BorderStyle.None
        txtFirstYearOfRoth.Font = New Font("Courier New", 9F)
        txtFirstYearOfRoth.ForeColor = SystemColors.WindowText
        txtFirstYearOfRoth.Location = New Point(9, 39)
        txtFirstYearOfRoth.Margin = New Padding(4)
        txtFirstYearOfRoth.MaxLength = 4
        txtFirstYearOfRoth.Name = "txtFirstYearOfRoth"
        txtFirstYearOfRoth.RightToLeft = RightToLeft.No
        txtFirstYearOfRoth.Size = New Size(70, 14)
        txtFirstYearOfRoth.TabIndex = 0
        txtFirstYearOfRoth.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label74
        ' 
        Label74.BackColor = Color.Transparent
        Label74.Font = New Font("Arial", 7.8F)
        Label74.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label74.Location = New Point(17, 2)
        Label74.Margin = New Padding(4, 0, 4, 0)
        Label74.Name = "Label74"
        Label74.RightToLeft = RightToLeft.No
        Label74.Size = New Size(64, 36)
        Label74.TabIndex = 461
        Label74.Text = "1st year of desig. Roth contrib. "
        ' 
        ' Label77
        ' 
        Label77.AutoSize = True
        Label77.BackColor = Color.Transparent
        Label77.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label77.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label77.Location = New Point(0, 0)
        Label77.Margin = New Padding(4, 0, 4, 0)
        Label77.Name = "Label77"
        Label77.RightToLeft = RightToLeft.No
        Label77.Size = New Size(18, 14)
        Label77.TabIndex = 368
        Label77.Text = "11"
        ' 
        ' Panel32
        ' 
        Panel32.BackColor = Color.Transparent
        Panel32.BorderStyle = BorderStyle.FixedSingle
        Panel32.Controls.Add(Label78)
        Panel32.Controls.Add(Label65)
        Panel32.Controls.Add(chkIsFATCA)
        Panel32.Location = New Point(214, 356)
        Panel32.Margin = New Padding(4)
        Panel32.Name = "Panel32"
        Panel32.Size = New Size(86, 58)
        Panel32.TabIndex = 120
        Panel32.TabStop = True
        ' 
        ' Label78
        ' 
        Label78.BackColor = Color.Transparent
        Label78.Font = New Font("Arial", 7.8F)
        Label78.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label78.Location = New Point(19, 2)
        Label78.Margin = New Padding(4, 0, 4, 0)
        Label78.Name = "Label78"
        Label78.RightToLeft = RightToLeft.No
        Label78.Size = New Size(66, 25)
        Label78.TabIndex = 461
        Label78.Text = "FATCA filing requirement"
        ' 
        ' Label65
        ' 
        Label65.AutoSize = True
        Label65.BackColor = Color.Transparent
        Label65.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label65.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label65.Location = New Point(0, 0)
        Label65.Margin = New Padding(4, 0, 4, 0)
        Label65.Name = "Label65"
        Label65.RightToLeft = RightToLeft.No
        Label65.Size = New Size(19, 14)
        Label65.TabIndex = 470
        Label65.Text = "12"
        ' 
        ' chkIsFATCA
        ' 
        chkIsFATCA.AutoSize = True
        chkIsFATCA.Font = New Font("Courier New", 9.75F)
        chkIsFATCA.Location = New Point(37, 35)
        chkIsFATCA.Margin = New Padding(4)
        chkIsFATCA.Name = "chkIsFATCA"
        chkIsFATCA.Size = New Size(15, 14)
        chkIsFATCA.TabIndex = 0
        chkIsFATCA.UseVisualStyleBackColor = True
        ' 
        ' txtAccountNumber
        ' 
        txtAccountNumber.AcceptsReturn = True
        txtAccountNumber.BackColor = Color.White
        txtAccountNumber.BorderStyle = BorderStyle.None
        txtAccountNumber.Font = New Font("Courier New", 9F)
        txtAccountNumber.ForeColor = SystemColors.WindowText
        txtAccountNumber.Location = New Point(6, 34)
        txtAccountNumber.Margin = New Padding(4)
        txtAccountNumber.MaxLength = 20
        txtAccountNumber.Name = "txtAccountNumber"
        txtAccountNumber.RightToLeft = RightToLeft.No
        txtAccountNumber.Size = New Size(210, 14)
        txtAccountNumber.TabIndex = 325
        ' 
        ' Label41
        ' 
        Label41.BackColor = Color.Transparent
        Label41.Font = New Font("Arial", 7.8F)
        Label41.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label41.Location = New Point(3, 52)
        Label41.Margin = New Padding(4, 0, 4, 0)
        Label41.Name = "Label41"
        Label41.RightToLeft = RightToLeft.No
        Label41.Size = New Size(315, 25)
        Label41.TabIndex = 488
        Label41.Text = "City or town, state or province, country, and ZIP or foreign postal code "
        ' 
        ' txtRecipientAddressLine1
        ' 
        txtRecipientAddressLine1.AcceptsReturn = True
        txtRecipientAddressLine1.BackColor = Color.White
        txtRecipientAddressLine1.BorderStyle = BorderStyle.None
        txtRecipientAddressLine1.Font = New Font("Courier New", 9F)
        txtRecipientAddressLine1.ForeColor = SystemColors.WindowText
        txtRecipientAddressLine1.Location = New Point(6, 18)
        txtRecipientAddressLine1.Margin = New Padding(4)
        txtRecipientAddressLine1.MaxLength = 0
        txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        txtRecipientAddressLine1.ReadOnly = True
        txtRecipientAddressLine1.RightToLeft = RightToLeft.No
        txtRecipientAddressLine1.Size = New Size(321, 14)
        txtRecipientAddressLine1.TabIndex = 485
        txtRecipientAddressLine1.TabStop = False
        ' 
        ' Panel24
        ' 
        Panel24.BackColor = Color.Transparent
        Panel24.BorderStyle = BorderStyle.FixedSingle
        Panel24.Controls.Add(Label1)
        Panel24.Controls.Add(lblFormYear)
        Panel24.Controls.Add(Label22)
        Panel24.Controls.Add(Label19)
        Panel24.Location = New Point(500, 34)
        Panel24.Margin = New Padding(4)
        Panel24.Name = "Panel24"
        Panel24.Size = New Size(123, 88)
        Panel24.TabIndex = 542
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.BackColor = Color.Transparent
        Label1.Font = New Font("Arial", 8.25F)
        Label1.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label1.Location = New Point(18, 67)
        Label1.Margin = New Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.RightToLeft = RightToLeft.No
        Label1.Size = New Size(31, 14)
        Label1.TabIndex = 360
        Label1.Text = "Form"
        ' 
        ' lblFormYear
        ' 
        lblFormYear.BackColor = Color.Transparent
        lblFormYear.Font = New Font("Arial", 24F, FontStyle.Bold)
        lblFormYear.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        lblFormYear.Location = New Point(1, 21)
        lblFormYear.Margin = New Padding(4, 0, 4, 0)
        lblFormYear.Name = "lblFormYear"
        lblFormYear.RightToLeft = RightToLeft.No
        lblFormYear.Size = New Size(118, 38)
        lblFormYear.TabIndex = 361
        lblFormYear.Text = "2017"
        lblFormYear.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label22
        ' 
        Label22.AutoSize = True
        Label22.BackColor = Color.Transparent
        Label22.Font = New Font("Arial", 9.75F, FontStyle.Bold)
        Label22.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label22.Location = New Point(52, 64)
        Label22.Margin = New Padding(4, 0, 4, 0)
        Label22.Name = "Label22"
        Label22.RightToLeft = RightToLeft.No
        Label22.Size = New Size(48, 16)
        Label22.TabIndex = 362
        Label22.Text = "1099-R"
        Label22.TextAlign = ContentAlignment.TopCenter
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
        Label19.Size = New Size(118, 13)
        Label19.TabIndex = 480
        Label19.Text = "OMB No. 1545-0119"
        Label19.TextAlign = ContentAlignment.TopCenter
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
        Label56.TabIndex = 486
        Label56.Text = "Street address  (including apt. no.) "
        ' 
        ' txtRecipientAddressCityStateZip
        ' 
        txtRecipientAddressCityStateZip.AcceptsReturn = True
        txtRecipientAddressCityStateZip.BackColor = Color.White
        txtRecipientAddressCityStateZip.BorderStyle = BorderStyle.None
        txtRecipientAddressCityStateZip.Font = New Font("Courier New", 9F)
        txtRecipientAddressCityStateZip.ForeColor = SystemColors.WindowText
        txtRecipientAddressCityStateZip.Location = New Point(6, 78)
        txtRecipientAddressCityStateZip.Margin = New Padding(4)
        txtRecipientAddressCityStateZip.MaxLength = 0
        txtRecipientAddressCityStateZip.Name = "txtRecipientAddressCityStateZip"
        txtRecipientAddressCityStateZip.ReadOnly = True
        txtRecipientAddressCityStateZip.RightToLeft = RightToLeft.No
        txtRecipientAddressCityStateZip.Size = New Size(321, 14)
        txtRecipientAddressCityStateZip.TabIndex = 487
        txtRecipientAddressCityStateZip.TabStop = False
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
        Panel5.Location = New Point(4, 206)
        Panel5.Margin = New Padding(4)
        Panel5.Name = "Panel5"
        Panel5.Size = New Size(336, 54)
        Panel5.TabIndex = 547
        ' 
        ' txtCompanyName
        ' 
        txtCompanyName.AcceptsReturn = True
        txtCompanyName.BackColor = Color.White
        txtCompanyName.BorderStyle = BorderStyle.None
        txtCompanyName.Font = New Font("Courier New", 9F)
        txtCompanyName.ForeColor = SystemColors.WindowText
        txtCompanyName.Location = New Point(6, 34)
        txtCompanyName.Margin = New Padding(4)
        txtCompanyName.MaxLength = 0
        txtCompanyName.Name = "txtCompanyName"
        txtCompanyName.ReadOnly = True
        txtCompanyName.RightToLeft = RightToLeft.No
        txtCompanyName.Size = New Size(321, 14)
        txtCompanyName.TabIndex = 486
        txtCompanyName.TabStop = False
        ' 
        ' txtRecipientNameSuffix
        ' 
        txtRecipientNameSuffix.AcceptsReturn = True
        txtRecipientNameSuffix.BackColor = Color.White
        txtRecipientNameSuffix.BorderStyle = BorderStyle.None
        txtRecipientNameSuffix.Font = New Font("Courier New", 9F)
        txtRecipientNameSuffix.ForeColor = SystemColors.WindowText
        txtRecipientNameSuffix.Location = New Point(302, 18)
        txtRecipientNameSuffix.Margin = New Padding(4)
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
        Label43.Text = "RECIPIENT’S  name "
        ' 
        ' txtRecipientNameFirst
        ' 
        txtRecipientNameFirst.AcceptsReturn = True
        txtRecipientNameFirst.BackColor = Color.White
        txtRecipientNameFirst.BorderStyle = BorderStyle.None
        txtRecipientNameFirst.Font = New Font("Courier New", 9F)
        txtRecipientNameFirst.ForeColor = SystemColors.WindowText
        txtRecipientNameFirst.Location = New Point(6, 18)
        txtRecipientNameFirst.Margin = New Padding(4)
        txtRecipientNameFirst.MaxLength = 40
        txtRecipientNameFirst.Name = "txtRecipientNameFirst"
        txtRecipientNameFirst.ReadOnly = True
        txtRecipientNameFirst.RightToLeft = RightToLeft.No
        txtRecipientNameFirst.Size = New Size(130, 14)
        txtRecipientNameFirst.TabIndex = 394
        txtRecipientNameFirst.TabStop = False
        ' 
        ' txtRecipientNameLast
        ' 
        txtRecipientNameLast.AcceptsReturn = True
        txtRecipientNameLast.BackColor = Color.White
        txtRecipientNameLast.BorderStyle = BorderStyle.None
        txtRecipientNameLast.Font = New Font("Courier New", 9F)
        txtRecipientNameLast.ForeColor = SystemColors.WindowText
        txtRecipientNameLast.Location = New Point(164, 18)
        txtRecipientNameLast.Margin = New Padding(4)
        txtRecipientNameLast.MaxLength = 40
        txtRecipientNameLast.Name = "txtRecipientNameLast"
        txtRecipientNameLast.ReadOnly = True
        txtRecipientNameLast.RightToLeft = RightToLeft.No
        txtRecipientNameLast.Size = New Size(136, 14)
        txtRecipientNameLast.TabIndex = 396
        txtRecipientNameLast.TabStop = False
        ' 
        ' txtRecipientNameMiddleInitial
        ' 
        txtRecipientNameMiddleInitial.AcceptsReturn = True
        txtRecipientNameMiddleInitial.BackColor = Color.White
        txtRecipientNameMiddleInitial.BorderStyle = BorderStyle.None
        txtRecipientNameMiddleInitial.Font = New Font("Courier New", 9F)
        txtRecipientNameMiddleInitial.ForeColor = SystemColors.WindowText
        txtRecipientNameMiddleInitial.Location = New Point(139, 18)
        txtRecipientNameMiddleInitial.Margin = New Padding(4)
        txtRecipientNameMiddleInitial.MaxLength = 1
        txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        txtRecipientNameMiddleInitial.ReadOnly = True
        txtRecipientNameMiddleInitial.RightToLeft = RightToLeft.No
        txtRecipientNameMiddleInitial.Size = New Size(22, 14)
        txtRecipientNameMiddleInitial.TabIndex = 395
        txtRecipientNameMiddleInitial.TabStop = False
        txtRecipientNameMiddleInitial.TextAlign = HorizontalAlignment.Center
        ' 
        ' Panel18
        ' 
        Panel18.BackColor = Color.Transparent
        Panel18.BorderStyle = BorderStyle.FixedSingle
        Panel18.Controls.Add(txtAmtSecurities)
        Panel18.Controls.Add(lblClientId)
        Panel18.Controls.Add(Label24)
        Panel18.Controls.Add(Label18)
        Panel18.Controls.Add(Label24_8)
        Panel18.Location = New Point(500, 206)
        Panel18.Margin = New Padding(4)
        Panel18.Name = "Panel18"
        Panel18.Size = New Size(162, 60)
        Panel18.TabIndex = 60
        Panel18.TabStop = True
        ' 
        ' txtAmtSecurities
        ' 
        txtAmtSecurities.AcceptsReturn = True
        txtAmtSecurities.BackColor = Color.White
        txtAmtSecurities.BorderStyle = BorderStyle.None
        txtAmtSecurities.Font = New Font("Courier New", 9F)
        txtAmtSecurities.ForeColor = SystemColors.WindowText
        txtAmtSecurities.Location = New Point(21, 40)
        txtAmtSecurities.Margin = New Padding(4)
        txtAmtSecurities.MaxLength = 13
        txtAmtSecurities.Name = "txtAmtSecurities"
        txtAmtSecurities.RightToLeft = RightToLeft.No
        txtAmtSecurities.Size = New Size(129, 14)
        txtAmtSecurities.TabIndex = 322
        txtAmtSecurities.TextAlign = HorizontalAlignment.Right
        ' 
        ' lblClientId
        ' 
        lblClientId.AcceptsReturn = True
        lblClientId.BackColor = Color.White
        lblClientId.BorderStyle = BorderStyle.None
        lblClientId.Font = New Font("Arial", 8F)
        lblClientId.ForeColor = SystemColors.WindowText
        lblClientId.Location = New Point(168, 4)
        lblClientId.Margin = New Padding(4)
        lblClientId.MaxLength = 13
        lblClientId.Name = "lblClientId"
        lblClientId.RightToLeft = RightToLeft.No
        lblClientId.Size = New Size(85, 13)
        lblClientId.TabIndex = 463
        lblClientId.Visible = False
        ' 
        ' Label24
        ' 
        Label24.BackColor = Color.Transparent
        Label24.Font = New Font("Arial", 7.8F)
        Label24.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24.Location = New Point(19, 2)
        Label24.Margin = New Padding(4, 0, 4, 0)
        Label24.Name = "Label24"
        Label24.RightToLeft = RightToLeft.No
        Label24.Size = New Size(122, 38)
        Label24.TabIndex = 462
        Label24.Text = "Net unrealized appreciation in employer’s securities"
        ' 
        ' Label18
        ' 
        Label18.AutoSize = True
        Label18.BackColor = Color.Transparent
        Label18.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label18.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label18.Location = New Point(1, 0)
        Label18.Margin = New Padding(4, 0, 4, 0)
        Label18.Name = "Label18"
        Label18.RightToLeft = RightToLeft.No
        Label18.Size = New Size(13, 14)
        Label18.TabIndex = 369
        Label18.Text = "6"
        ' 
        ' Label24_8
        ' 
        Label24_8.AutoSize = True
        Label24_8.BackColor = Color.Transparent
        Label24_8.Font = New Font("Arial", 8F)
        Label24_8.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_8.Location = New Point(3, 41)
        Label24_8.Margin = New Padding(4, 0, 4, 0)
        Label24_8.Name = "Label24_8"
        Label24_8.RightToLeft = RightToLeft.No
        Label24_8.Size = New Size(13, 14)
        Label24_8.TabIndex = 384
        Label24_8.Text = "$"
        ' 
        ' txtTaxpayerNo
        ' 
        txtTaxpayerNo.AcceptsReturn = True
        txtTaxpayerNo.BackColor = Color.White
        txtTaxpayerNo.BorderStyle = BorderStyle.None
        txtTaxpayerNo.Font = New Font("Courier New", 9F, FontStyle.Bold)
        txtTaxpayerNo.ForeColor = SystemColors.WindowText
        txtTaxpayerNo.Location = New Point(14, 25)
        txtTaxpayerNo.Margin = New Padding(4)
        txtTaxpayerNo.MaxLength = 13
        txtTaxpayerNo.Name = "txtTaxpayerNo"
        txtTaxpayerNo.RightToLeft = RightToLeft.No
        txtTaxpayerNo.Size = New Size(129, 14)
        txtTaxpayerNo.TabIndex = 463
        txtTaxpayerNo.TabStop = False
        txtTaxpayerNo.TextAlign = HorizontalAlignment.Center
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
        Label33.Size = New Size(89, 14)
        Label33.TabIndex = 461
        Label33.Text = "RECIPIENT’S  TIN "
        ' 
        ' txtRecipientAddressLine2
        ' 
        txtRecipientAddressLine2.AcceptsReturn = True
        txtRecipientAddressLine2.BackColor = Color.White
        txtRecipientAddressLine2.BorderStyle = BorderStyle.None
        txtRecipientAddressLine2.Font = New Font("Courier New", 9F)
        txtRecipientAddressLine2.ForeColor = SystemColors.WindowText
        txtRecipientAddressLine2.Location = New Point(6, 34)
        txtRecipientAddressLine2.Margin = New Padding(4)
        txtRecipientAddressLine2.MaxLength = 0
        txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        txtRecipientAddressLine2.ReadOnly = True
        txtRecipientAddressLine2.RightToLeft = RightToLeft.No
        txtRecipientAddressLine2.Size = New Size(321, 14)
        txtRecipientAddressLine2.TabIndex = 486
        txtRecipientAddressLine2.TabStop = False
        ' 
        ' txtFederalNum
        ' 
        txtFederalNum.AcceptsReturn = True
        txtFederalNum.BackColor = Color.White
        txtFederalNum.BorderStyle = BorderStyle.None
        txtFederalNum.Font = New Font("Courier New", 9F, FontStyle.Bold)
        txtFederalNum.ForeColor = SystemColors.WindowText
        txtFederalNum.Location = New Point(14, 25)
        txtFederalNum.Margin = New Padding(4)
        txtFederalNum.MaxLength = 13
        txtFederalNum.Name = "txtFederalNum"
        txtFederalNum.RightToLeft = RightToLeft.No
        txtFederalNum.Size = New Size(129, 14)
        txtFederalNum.TabIndex = 463
        txtFederalNum.TabStop = False
        txtFederalNum.TextAlign = HorizontalAlignment.Center
        ' 
        ' Panel10
        ' 
        Panel10.BackColor = Color.Transparent
        Panel10.BorderStyle = BorderStyle.FixedSingle
        Panel10.Controls.Add(txtTaxpayerNo)
        Panel10.Controls.Add(Label33)
        Panel10.Location = New Point(171, 156)
        Panel10.Margin = New Padding(4)
        Panel10.Name = "Panel10"
        Panel10.Size = New Size(169, 51)
        Panel10.TabIndex = 545
        ' 
        ' Panel9
        ' 
        Panel9.BackColor = Color.Transparent
        Panel9.BorderStyle = BorderStyle.FixedSingle
        Panel9.Controls.Add(txtFederalNum)
        Panel9.Controls.Add(Label26)
        Panel9.Location = New Point(4, 156)
        Panel9.Margin = New Padding(4)
        Panel9.Name = "Panel9"
        Panel9.Size = New Size(168, 51)
        Panel9.TabIndex = 539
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
        Label26.Size = New Size(73, 14)
        Label26.TabIndex = 461
        Label26.Text = "PAYER’S  TIN "
        ' 
        ' Panel16
        ' 
        Panel16.BackColor = Color.Transparent
        Panel16.BorderStyle = BorderStyle.FixedSingle
        Panel16.Controls.Add(Label41)
        Panel16.Controls.Add(txtRecipientAddressLine1)
        Panel16.Controls.Add(txtRecipientAddressLine2)
        Panel16.Controls.Add(Label56)
        Panel16.Controls.Add(txtRecipientAddressCityStateZip)
        Panel16.Location = New Point(4, 259)
        Panel16.Margin = New Padding(4)
        Panel16.Name = "Panel16"
        Panel16.Size = New Size(336, 98)
        Panel16.TabIndex = 546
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
        Label38.Size = New Size(175, 14)
        Label38.TabIndex = 455
        Label38.Text = "Account number (see instructions)"
        ' 
        ' Panel6
        ' 
        Panel6.BackColor = Color.Transparent
        Panel6.BorderStyle = BorderStyle.FixedSingle
        Panel6.Controls.Add(Label38)
        Panel6.Controls.Add(txtAccountNumber)
        Panel6.Location = New Point(4, 412)
        Panel6.Margin = New Padding(4)
        Panel6.Name = "Panel6"
        Panel6.Size = New Size(241, 54)
        Panel6.TabIndex = 6
        Panel6.TabStop = True
        ' 
        ' txtFilerName
        ' 
        txtFilerName.AcceptsReturn = True
        txtFilerName.BackColor = Color.White
        txtFilerName.BorderStyle = BorderStyle.None
        txtFilerName.Font = New Font("Courier New", 9F)
        txtFilerName.ForeColor = SystemColors.WindowText
        txtFilerName.Location = New Point(6, 34)
        txtFilerName.Margin = New Padding(4)
        txtFilerName.MaxLength = 0
        txtFilerName.Name = "txtFilerName"
        txtFilerName.ReadOnly = True
        txtFilerName.RightToLeft = RightToLeft.No
        txtFilerName.Size = New Size(321, 14)
        txtFilerName.TabIndex = 343
        txtFilerName.TabStop = False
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
        Panel2.Location = New Point(4, 34)
        Panel2.Margin = New Padding(4)
        Panel2.Name = "Panel2"
        Panel2.Size = New Size(336, 123)
        Panel2.TabIndex = 536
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
        Label37.TabIndex = 530
        Label37.Text = "PAYER’S name, street address, city or town, state or province, country, ZIP or foreign postal code, and telephone no."
        ' 
        ' txtFilerAddressLine1
        ' 
        txtFilerAddressLine1.AcceptsReturn = True
        txtFilerAddressLine1.BackColor = Color.White
        txtFilerAddressLine1.BorderStyle = BorderStyle.None
        txtFilerAddressLine1.Font = New Font("Courier New", 9F)
        txtFilerAddressLine1.ForeColor = SystemColors.WindowText
        txtFilerAddressLine1.Location = New Point(6, 51)
        txtFilerAddressLine1.Margin = New Padding(4)
        txtFilerAddressLine1.MaxLength = 0
        txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        txtFilerAddressLine1.ReadOnly = True
        txtFilerAddressLine1.RightToLeft = RightToLeft.No
        txtFilerAddressLine1.Size = New Size(321, 14)
        txtFilerAddressLine1.TabIndex = 344
        txtFilerAddressLine1.TabStop = False
        ' 
        ' txtFilerAddressLine2
        ' 
        txtFilerAddressLine2.AcceptsReturn = True
        txtFilerAddressLine2.BackColor = Color.White
        txtFilerAddressLine2.BorderStyle = BorderStyle.None
        txtFilerAddressLine2.Font = New Font("Courier New", 9F)
        txtFilerAddressLine2.ForeColor = SystemColors.WindowText
        txtFilerAddressLine2.Location = New Point(6, 68)
        txtFilerAddressLine2.Margin = New Padding(4)
        txtFilerAddressLine2.MaxLength = 0
        txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        txtFilerAddressLine2.ReadOnly = True
        txtFilerAddressLine2.RightToLeft = RightToLeft.No
        txtFilerAddressLine2.Size = New Size(321, 14)
        txtFilerAddressLine2.TabIndex = 345
        txtFilerAddressLine2.TabStop = False
        ' 
        ' txtFilerAddressCityStateZip
        ' 
        txtFilerAddressCityStateZip.AcceptsReturn = True
        txtFilerAddressCityStateZip.BackColor = Color.White
        txtFilerAddressCityStateZip.BorderStyle = BorderStyle.None
        txtFilerAddressCityStateZip.Font = New Font("Courier New", 9F)
        txtFilerAddressCityStateZip.ForeColor = SystemColors.WindowText
        txtFilerAddressCityStateZip.Location = New Point(6, 86)
        txtFilerAddressCityStateZip.Margin = New Padding(4)
        txtFilerAddressCityStateZip.MaxLength = 0
        txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        txtFilerAddressCityStateZip.ReadOnly = True
        txtFilerAddressCityStateZip.RightToLeft = RightToLeft.No
        txtFilerAddressCityStateZip.Size = New Size(321, 14)
        txtFilerAddressCityStateZip.TabIndex = 346
        txtFilerAddressCityStateZip.TabStop = False
        ' 
        ' txtFilerPhone
        ' 
        txtFilerPhone.AcceptsReturn = True
        txtFilerPhone.BackColor = Color.White
        txtFilerPhone.BorderStyle = BorderStyle.None
        txtFilerPhone.Font = New Font("Courier New", 9F)
        txtFilerPhone.ForeColor = SystemColors.WindowText
        txtFilerPhone.Location = New Point(6, 103)
        txtFilerPhone.Margin = New Padding(4)
        txtFilerPhone.MaxLength = 0
        txtFilerPhone.Name = "txtFilerPhone"
        txtFilerPhone.ReadOnly = True
        txtFilerPhone.RightToLeft = RightToLeft.No
        txtFilerPhone.Size = New Size(321, 14)
        txtFilerPhone.TabIndex = 347
        txtFilerPhone.TabStop = False
        ' 
        ' Label6
        ' 
        Label6.BackColor = Color.Transparent
        Label6.Font = New Font("Arial", 7.8F)
        Label6.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label6.Location = New Point(484, 507)
        Label6.Margin = New Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.RightToLeft = RightToLeft.No
        Label6.Size = New Size(304, 13)
        Label6.TabIndex = 530
        Label6.Text = "Department of the Treasury - Internal Revenue Service"
        Label6.TextAlign = ContentAlignment.TopRight
        ' 
        ' Label17
        ' 
        Label17.AutoSize = True
        Label17.BackColor = Color.Transparent
        Label17.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label17.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label17.Location = New Point(1, 0)
        Label17.Margin = New Padding(4, 0, 4, 0)
        Label17.Name = "Label17"
        Label17.RightToLeft = RightToLeft.No
        Label17.Size = New Size(13, 14)
        Label17.TabIndex = 368
        Label17.Text = "5"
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
        Label2.Size = New Size(73, 22)
        Label2.TabIndex = 525
        Label2.Text = "1099-R"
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
        Label3.TabIndex = 524
        Label3.Text = "Form"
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
        Label4.TabIndex = 527
        Label4.Text = "CORRECTED"
        ' 
        ' Label8
        ' 
        Label8.BackColor = Color.Transparent
        Label8.Font = New Font("Arial", 10.2F, FontStyle.Bold)
        Label8.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label8.Location = New Point(639, 34)
        Label8.Margin = New Padding(4, 0, 4, 0)
        Label8.Name = "Label8"
        Label8.RightToLeft = RightToLeft.No
        Label8.Size = New Size(149, 101)
        Label8.TabIndex = 526
        Label8.Text = "Distributions From" & vbCrLf & "Pensions, Annuities," & vbCrLf & "Retirement or" & vbCrLf & "Profit-Sharing Plans," & vbCrLf & "IRAs, Insurance" & vbCrLf & "Contracts, etc. "
        Label8.TextAlign = ContentAlignment.TopRight
        ' 
        ' lbNotice
        ' 
        lbNotice.BackColor = Color.Transparent
        lbNotice.Font = New Font("Arial", 9F)
        lbNotice.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        lbNotice.Location = New Point(682, 202)
        lbNotice.Margin = New Padding(4, 0, 4, 0)
        lbNotice.Name = "lbNotice"
        lbNotice.RightToLeft = RightToLeft.No
        lbNotice.Size = New Size(105, 135)
        lbNotice.TabIndex = 532
        lbNotice.Text = "For Privacy Act and Paperwork Reduction Act Notice, see the 2020 General Instructions for Certain Information Returns."
        lbNotice.TextAlign = ContentAlignment.TopRight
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
        Label36.TabIndex = 531
        Label36.Text = "VOID"
        ' 
        ' lblInstruction
        ' 
        lblInstruction.AutoSize = True
        lblInstruction.BackColor = Color.Transparent
        lblInstruction.Cursor = Cursors.Hand
        lblInstruction.Font = New Font("Arial", 10.8F, FontStyle.Bold Or FontStyle.Underline)
        lblInstruction.ForeColor = Color.Blue
        lblInstruction.Location = New Point(4, 509)
        lblInstruction.Margin = New Padding(4, 0, 4, 0)
        lblInstruction.Name = "lblInstruction"
        lblInstruction.RightToLeft = RightToLeft.No
        lblInstruction.Size = New Size(231, 18)
        lblInstruction.TabIndex = 533
        lblInstruction.Text = "Official 1099-R  IRS Instructions"
        ' 
        ' chkIsCorrected
        ' 
        chkIsCorrected.AutoSize = True
        chkIsCorrected.Font = New Font("Courier New", 9.75F)
        chkIsCorrected.Location = New Point(360, 14)
        chkIsCorrected.Margin = New Padding(4)
        chkIsCorrected.Name = "chkIsCorrected"
        chkIsCorrected.Size = New Size(15, 14)
        chkIsCorrected.TabIndex = 535
        chkIsCorrected.TabStop = False
        chkIsCorrected.UseVisualStyleBackColor = True
        ' 
        ' chkIsVoid
        ' 
        chkIsVoid.AutoSize = True
        chkIsVoid.Enabled = False
        chkIsVoid.Font = New Font("Courier New", 9.75F)
        chkIsVoid.Location = New Point(232, 14)
        chkIsVoid.Margin = New Padding(4)
        chkIsVoid.Name = "chkIsVoid"
        chkIsVoid.Size = New Size(15, 14)
        chkIsVoid.TabIndex = 534
        chkIsVoid.TabStop = False
        chkIsVoid.UseVisualStyleBackColor = True
        ' 
        ' txtAmtInsurance
        ' 
        txtAmtInsurance.AcceptsReturn = True
        txtAmtInsurance.BackColor = Color.White
        txtAmtInsurance.BorderStyle = BorderStyle.None
        txtAmtInsurance.Font = New Font("Courier New", 9F)
        txtAmtInsurance.ForeColor = SystemColors.WindowText
        txtAmtInsurance.Location = New Point(21, 40)
        txtAmtInsurance.Margin = New Padding(4)
        txtAmtInsurance.MaxLength = 13
        txtAmtInsurance.Name = "txtAmtInsurance"
        txtAmtInsurance.RightToLeft = RightToLeft.No
        txtAmtInsurance.Size = New Size(129, 14)
        txtAmtInsurance.TabIndex = 463
        txtAmtInsurance.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label16
        ' 
        Label16.AutoSize = True
        Label16.BackColor = Color.Transparent
        Label16.Font = New Font("Arial", 8F)
        Label16.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label16.Location = New Point(3, 41)
        Label16.Margin = New Padding(4, 0, 4, 0)
        Label16.Name = "Label16"
        Label16.RightToLeft = RightToLeft.No
        Label16.Size = New Size(13, 14)
        Label16.TabIndex = 462
        Label16.Text = "$"
        ' 
        ' Panel11
        ' 
        Panel11.BackColor = Color.Transparent
        Panel11.BorderStyle = BorderStyle.FixedSingle
        Panel11.Controls.Add(txtAmtInsurance)
        Panel11.Controls.Add(Label16)
        Panel11.Controls.Add(Label13)
        Panel11.Controls.Add(Label17)
        Panel11.Location = New Point(339, 206)
        Panel11.Margin = New Padding(4)
        Panel11.Name = "Panel11"
        Panel11.Size = New Size(162, 60)
        Panel11.TabIndex = 50
        Panel11.TabStop = True
        ' 
        ' Label13
        ' 
        Label13.BackColor = Color.Transparent
        Label13.Font = New Font("Arial Narrow", 7.8F)
        Label13.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label13.Location = New Point(18, 2)
        Label13.Margin = New Padding(4, 0, 4, 0)
        Label13.Name = "Label13"
        Label13.RightToLeft = RightToLeft.No
        Label13.Size = New Size(140, 38)
        Label13.TabIndex = 461
        Label13.Text = "Employee contributions " & vbCrLf & "/Designated Roth contributions or insurance premiums"
        ' 
        ' Panel3
        ' 
        Panel3.BackColor = Color.Transparent
        Panel3.BorderStyle = BorderStyle.FixedSingle
        Panel3.Controls.Add(txtAmtGrossDistribution)
        Panel3.Controls.Add(Label31)
        Panel3.Controls.Add(Label82)
        Panel3.Controls.Add(Label83)
        Panel3.Location = New Point(339, 34)
        Panel3.Margin = New Padding(4)
        Panel3.Name = "Panel3"
        Panel3.Size = New Size(162, 43)
        Panel3.TabIndex = 10
        Panel3.TabStop = True
        ' 
        ' txtAmtGrossDistribution
        ' 
        txtAmtGrossDistribution.AcceptsReturn = True
        txtAmtGrossDistribution.BackColor = Color.White
        txtAmtGrossDistribution.BorderStyle = BorderStyle.None
        txtAmtGrossDistribution.Font = New Font("Courier New", 9F)
        txtAmtGrossDistribution.ForeColor = SystemColors.WindowText
        txtAmtGrossDistribution.Location = New Point(21, 23)
        txtAmtGrossDistribution.Margin = New Padding(4)
        txtAmtGrossDistribution.MaxLength = 13
        txtAmtGrossDistribution.Name = "txtAmtGrossDistribution"
        txtAmtGrossDistribution.RightToLeft = RightToLeft.No
        txtAmtGrossDistribution.Size = New Size(129, 14)
        txtAmtGrossDistribution.TabIndex = 463
        txtAmtGrossDistribution.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label31
        ' 
        Label31.AutoSize = True
        Label31.BackColor = Color.Transparent
        Label31.Font = New Font("Arial", 8F)
        Label31.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label31.Location = New Point(3, 24)
        Label31.Margin = New Padding(4, 0, 4, 0)
        Label31.Name = "Label31"
        Label31.RightToLeft = RightToLeft.No
        Label31.Size = New Size(13, 14)
        Label31.TabIndex = 462
        Label31.Text = "$"
        ' 
        ' Label82
        ' 
        Label82.AutoSize = True
        Label82.BackColor = Color.Transparent
        Label82.Font = New Font("Arial", 7.8F)
        Label82.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label82.Location = New Point(20, 2)
        Label82.Margin = New Padding(4, 0, 4, 0)
        Label82.Name = "Label82"
        Label82.RightToLeft = RightToLeft.No
        Label82.Size = New Size(92, 14)
        Label82.TabIndex = 461
        Label82.Text = "Gross distribution"
        ' 
        ' Label83
        ' 
        Label83.AutoSize = True
        Label83.BackColor = Color.Transparent
        Label83.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label83.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label83.Location = New Point(1, 0)
        Label83.Margin = New Padding(4, 0, 4, 0)
        Label83.Name = "Label83"
        Label83.RightToLeft = RightToLeft.No
        Label83.Size = New Size(13, 14)
        Label83.TabIndex = 368
        Label83.Text = "1"
        ' 
        ' Panel33
        ' 
        Panel33.BackColor = Color.Transparent
        Panel33.BorderStyle = BorderStyle.FixedSingle
        Panel33.Controls.Add(txtAmtTaxable)
        Panel33.Controls.Add(Label84)
        Panel33.Controls.Add(Label85)
        Panel33.Controls.Add(Label86)
        Panel33.Location = New Point(339, 76)
        Panel33.Margin = New Padding(4)
        Panel33.Name = "Panel33"
        Panel33.Size = New Size(162, 44)
        Panel33.TabIndex = 21
        Panel33.TabStop = True
        ' 
        ' txtAmtTaxable
        ' 
        txtAmtTaxable.AcceptsReturn = True
        txtAmtTaxable.BackColor = Color.White
        txtAmtTaxable.BorderStyle = BorderStyle.None
        txtAmtTaxable.Font = New Font("Courier New", 9F)
        txtAmtTaxable.ForeColor = SystemColors.WindowText
        txtAmtTaxable.Location = New Point(21, 23)
        txtAmtTaxable.Margin = New Padding(4)
        txtAmtTaxable.MaxLength = 13
        txtAmtTaxable.Name = "txtAmtTaxable"
        txtAmtTaxable.RightToLeft = RightToLeft.No
        txtAmtTaxable.Size = New Size(129, 14)
        txtAmtTaxable.TabIndex = 463
        txtAmtTaxable.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label84
        ' 
        Label84.AutoSize = True
        Label84.BackColor = Color.Transparent
        Label84.Font = New Font("Arial", 8F)
        Label84.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label84.Location = New Point(3, 24)
        Label84.Margin = New Padding(4, 0, 4, 0)
        Label84.Name = "Label84"
        Label84.RightToLeft = RightToLeft.No
        Label84.Size = New Size(13, 14)
        Label84.TabIndex = 462
        Label84.Text = "$"
        ' 
        ' Label85
        ' 
        Label85.AutoSize = True
        Label85.BackColor = Color.Transparent
        Label85.Font = New Font("Arial", 7.8F)
        Label85.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label85.Location = New Point(20, 2)
        Label85.Margin = New Padding(4, 0, 4, 0)
        Label85.Name = "Label85"
        Label85.RightToLeft = RightToLeft.No
        Label85.Size = New Size(82, 14)
        Label85.TabIndex = 461
        Label85.Text = "Taxable amount"
        ' 
        ' Label86
        ' 
        Label86.AutoSize = True
        Label86.BackColor = Color.Transparent
        Label86.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label86.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label86.Location = New Point(1, 0)
        Label86.Margin = New Padding(4, 0, 4, 0)
        Label86.Name = "Label86"
        Label86.RightToLeft = RightToLeft.No
        Label86.Size = New Size(19, 14)
        Label86.TabIndex = 368
        Label86.Text = "2a"
        ' 
        ' Label30
        ' 
        Label30.BackColor = Color.Transparent
        Label30.Font = New Font("Arial", 7.8F)
        Label30.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label30.Location = New Point(20, 2)
        Label30.Margin = New Padding(4, 0, 4, 0)
        Label30.Name = "Label30"
        Label30.RightToLeft = RightToLeft.No
        Label30.Size = New Size(88, 25)
        Label30.TabIndex = 377
        Label30.Text = "Taxable amount not determined "
        ' 
        ' Label9
        ' 
        Label9.AutoSize = True
        Label9.BackColor = Color.Transparent
        Label9.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label9.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label9.Location = New Point(1, 0)
        Label9.Margin = New Padding(4, 0, 4, 0)
        Label9.Name = "Label9"
        Label9.RightToLeft = RightToLeft.No
        Label9.Size = New Size(20, 14)
        Label9.TabIndex = 367
        Label9.Text = "2b"
        ' 
        ' Panel1
        ' 
        Panel1.BackColor = Color.Transparent
        Panel1.BorderStyle = BorderStyle.FixedSingle
        Panel1.Controls.Add(Label30)
        Panel1.Controls.Add(chkIsTotalDistribution)
        Panel1.Controls.Add(Label12)
        Panel1.Controls.Add(chkIsNotDetermined)
        Panel1.Controls.Add(Label9)
        Panel1.ForeColor = SystemColors.ControlText
        Panel1.Location = New Point(339, 119)
        Panel1.Margin = New Padding(4)
        Panel1.Name = "Panel1"
        Panel1.Size = New Size(323, 38)
        Panel1.TabIndex = 22
        Panel1.TabStop = True
        ' 
        ' chkIsTotalDistribution
        ' 
        chkIsTotalDistribution.AutoSize = True
        chkIsTotalDistribution.Font = New Font("Courier New", 9.75F)
        chkIsTotalDistribution.Location = New Point(270, 13)
        chkIsTotalDistribution.Margin = New Padding(4)
        chkIsTotalDistribution.Name = "chkIsTotalDistribution"
        chkIsTotalDistribution.Size = New Size(15, 14)
        chkIsTotalDistribution.TabIndex = 1
        chkIsTotalDistribution.UseVisualStyleBackColor = True
        ' 
        ' Label12
        ' 
        Label12.BackColor = Color.Transparent
        Label12.Font = New Font("Arial", 7.8F)
        Label12.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label12.Location = New Point(197, 2)
        Label12.Margin = New Padding(4, 0, 4, 0)
        Label12.Name = "Label12"
        Label12.RightToLeft = RightToLeft.No
        Label12.Size = New Size(66, 25)
        Label12.TabIndex = 467
        Label12.Text = "Total distribution "
        ' 
        ' chkIsNotDetermined
        ' 
        chkIsNotDetermined.AutoSize = True
        chkIsNotDetermined.Font = New Font("Courier New", 9.75F)
        chkIsNotDetermined.Location = New Point(122, 13)
        chkIsNotDetermined.Margin = New Padding(4)
        chkIsNotDetermined.Name = "chkIsNotDetermined"
        chkIsNotDetermined.Size = New Size(15, 14)
        chkIsNotDetermined.TabIndex = 0
        chkIsNotDetermined.UseVisualStyleBackColor = True
        ' 
        ' Panel17
        ' 
        Panel17.BackColor = Color.Transparent
        Panel17.BorderStyle = BorderStyle.FixedSingle
        Panel17.Controls.Add(txtAmtFederalTax)
        Panel17.Controls.Add(TextBox4)
        Panel17.Controls.Add(Label11)
        Panel17.Controls.Add(Label14)
        Panel17.Controls.Add(Label27)
        Panel17.Location = New Point(500, 156)
        Panel17.Margin = New Padding(4)
        Panel17.Name = "Panel17"
        Panel17.Size = New Size(162, 51)
        Panel17.TabIndex = 40
        Panel17.TabStop = True
        ' 
        ' txtAmtFederalTax
        ' 
        txtAmtFederalTax.AcceptsReturn = True
        txtAmtFederalTax.BackColor = Color.White
        txtAmtFederalTax.BorderStyle = BorderStyle.None
        txtAmtFederalTax.Font = New Font("Courier New", 9F)
        txtAmtFederalTax.ForeColor = SystemColors.WindowText
        txtAmtFederalTax.Location = New Point(21, 30)
        txtAmtFederalTax.Margin = New Padding(4)
        txtAmtFederalTax.MaxLength = 13
        txtAmtFederalTax.Name = "txtAmtFederalTax"
        txtAmtFederalTax.RightToLeft = RightToLeft.No
        txtAmtFederalTax.Size = New Size(129, 14)
        txtAmtFederalTax.TabIndex = 322
        txtAmtFederalTax.TextAlign = HorizontalAlignment.Right
        ' 
        ' TextBox4
        ' 
        TextBox4.AcceptsReturn = True
        TextBox4.BackColor = Color.White
        TextBox4.BorderStyle = BorderStyle.None
        TextBox4.Font = New Font("Arial", 8F)
        TextBox4.ForeColor = SystemColors.WindowText
        TextBox4.Location = New Point(168, 4)
        TextBox4.Margin = New Padding(4)
        TextBox4.MaxLength = 13
        TextBox4.Name = "TextBox4"
        TextBox4.RightToLeft = RightToLeft.No
        TextBox4.Size = New Size(85, 13)
        TextBox4.TabIndex = 463
        TextBox4.Visible = False
        ' 
        ' Label11
        ' 
        Label11.BackColor = Color.Transparent
        Label11.Font = New Font("Arial", 7.8F)
        Label11.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label11.Location = New Point(18, 2)
        Label11.Margin = New Padding(4, 0, 4, 0)
        Label11.Name = "Label11"
        Label11.RightToLeft = RightToLeft.No
        Label11.Size = New Size(146, 13)
        Label11.TabIndex = 462
        Label11.Text = "Federal income tax withheld "
        ' 
        ' Label14
        ' 
        Label14.AutoSize = True
        Label14.BackColor = Color.Transparent
        Label14.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label14.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label14.Location = New Point(1, 0)
        Label14.Margin = New Padding(4, 0, 4, 0)
        Label14.Name = "Label14"
        Label14.RightToLeft = RightToLeft.No
        Label14.Size = New Size(13, 14)
        Label14.TabIndex = 369
        Label14.Text = "4"
        ' 
        ' Label27
        ' 
        Label27.AutoSize = True
        Label27.BackColor = Color.Transparent
        Label27.Font = New Font("Arial", 8F)
        Label27.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label27.Location = New Point(3, 31)
        Label27.Margin = New Padding(4, 0, 4, 0)
        Label27.Name = "Label27"
        Label27.RightToLeft = RightToLeft.No
        Label27.Size = New Size(13, 14)
        Label27.TabIndex = 384
        Label27.Text = "$"
        ' 
        ' Panel34
        ' 
        Panel34.BackColor = Color.Transparent
        Panel34.BorderStyle = BorderStyle.FixedSingle
        Panel34.Controls.Add(Label88)
        Panel34.Controls.Add(txtAmtCapitalGain)
        Panel34.Controls.Add(Label87)
        Panel34.Controls.Add(Label89)
        Panel34.Location = New Point(339, 156)
        Panel34.Margin = New Padding(4)
        Panel34.Name = "Panel34"
        Panel34.Size = New Size(162, 51)
        Panel34.TabIndex = 30
        Panel34.TabStop = True
        ' 
        ' Label88
        ' 
        Label88.BackColor = Color.Transparent
        Label88.Font = New Font("Arial", 7.8F)
        Label88.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label88.Location = New Point(18, 2)
        Label88.Margin = New Padding(4, 0, 4, 0)
        Label88.Name = "Label88"
        Label88.RightToLeft = RightToLeft.No
        Label88.Size = New Size(136, 25)
        Label88.TabIndex = 461
        Label88.Text = "Capital gain (included in box 2a)"
        ' 
        ' txtAmtCapitalGain
        ' 
        txtAmtCapitalGain.AcceptsReturn = True
        txtAmtCapitalGain.BackColor = Color.White
        txtAmtCapitalGain.BorderStyle = BorderStyle.None
        txtAmtCapitalGain.Font = New Font("Courier New", 9F)
        txtAmtCapitalGain.ForeColor = SystemColors.WindowText
        txtAmtCapitalGain.Location = New Point(21, 30)
        txtAmtCapitalGain.Margin = New Padding(4)
        txtAmtCapitalGain.MaxLength = 13
        txtAmtCapitalGain.Name = "txtAmtCapitalGain"
        txtAmtCapitalGain.RightToLeft = RightToLeft.No
        txtAmtCapitalGain.Size = New Size(129, 14)
        txtAmtCapitalGain.TabIndex = 463
        txtAmtCapitalGain.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label87
        ' 
        Label87.AutoSize = True
        Label87.BackColor = Color.Transparent
        Label87.Font = New Font("Arial", 8F)
        Label87.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label87.Location = New Point(3, 31)
        Label87.Margin = New Padding(4, 0, 4, 0)
        Label87.Name = "Label87"
        Label87.RightToLeft = RightToLeft.No
        Label87.Size = New Size(13, 14)
        Label87.TabIndex = 462
        Label87.Text = "$"
        ' 
        ' Label89
        ' 
        Label89.AutoSize = True
        Label89.BackColor = Color.Transparent
        Label89.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label89.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label89.Location = New Point(1, 0)
        Label89.Margin = New Padding(4, 0, 4, 0)
        Label89.Name = "Label89"
        Label89.RightToLeft = RightToLeft.No
        Label89.Size = New Size(13, 14)
        Label89.TabIndex = 368
        Label89.Text = "3"
        ' 
        ' Panel4
        ' 
        Panel4.BackColor = Color.Transparent
        Panel4.BorderStyle = BorderStyle.FixedSingle
        Panel4.Controls.Add(Panel25)
        Panel4.Controls.Add(chkIsIRASEPSIMPLE)
        Panel4.Controls.Add(Label10)
        Panel4.Controls.Add(txtDistributionCode)
        Panel4.Controls.Add(Label5)
        Panel4.Controls.Add(Label7)
        Panel4.Location = New Point(339, 265)
        Panel4.Margin = New Padding(4)
        Panel4.Name = "Panel4"
        Panel4.Size = New Size(162, 55)
        Panel4.TabIndex = 70
        Panel4.TabStop = True
        ' 
        ' Panel25
        ' 
        Panel25.BackColor = Color.Transparent
        Panel25.BorderStyle = BorderStyle.FixedSingle
        Panel25.Location = New Point(102, -1)
        Panel25.Margin = New Padding(4)
        Panel25.Name = "Panel25"
        Panel25.Size = New Size(1, 58)
        Panel25.TabIndex = 466
        Panel25.TabStop = True
        ' 
        ' chkIsIRASEPSIMPLE
        ' 
        chkIsIRASEPSIMPLE.AutoSize = True
        chkIsIRASEPSIMPLE.Font = New Font("Courier New", 9.75F)
        chkIsIRASEPSIMPLE.Location = New Point(125, 39)
        chkIsIRASEPSIMPLE.Margin = New Padding(4)
        chkIsIRASEPSIMPLE.Name = "chkIsIRASEPSIMPLE"
        chkIsIRASEPSIMPLE.Size = New Size(15, 14)
        chkIsIRASEPSIMPLE.TabIndex = 1
        chkIsIRASEPSIMPLE.UseVisualStyleBackColor = True
        ' 
        ' Label10
        ' 
        Label10.BackColor = Color.Transparent
        Label10.Font = New Font("Arial", 7.8F)
        Label10.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label10.Location = New Point(112, 1)
        Label10.Margin = New Padding(4, 0, 4, 0)
        Label10.Name = "Label10"
        Label10.RightToLeft = RightToLeft.No
        Label10.Size = New Size(48, 38)
        Label10.TabIndex = 465
        Label10.Text = "IRA/ SEP/ " & vbCrLf & "SIMPLE"
        ' 
        ' txtDistributionCode
        ' 
        txtDistributionCode.AcceptsReturn = True
        txtDistributionCode.BackColor = Color.White
        txtDistributionCode.BorderStyle = BorderStyle.None
        txtDistributionCode.Font = New Font("Courier New", 9F)
        txtDistributionCode.ForeColor = SystemColors.WindowText
        txtDistributionCode.Location = New Point(21, 35)
        txtDistributionCode.Margin = New Padding(4)
        txtDistributionCode.MaxLength = 2
        txtDistributionCode.Name = "txtDistributionCode"
        txtDistributionCode.RightToLeft = RightToLeft.No
        txtDistributionCode.Size = New Size(64, 14)
        txtDistributionCode.TabIndex = 0
        txtDistributionCode.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label5
        ' 
        Label5.BackColor = Color.Transparent
        Label5.Font = New Font("Arial", 7.8F)
        Label5.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label5.Location = New Point(20, 2)
        Label5.Margin = New Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.RightToLeft = RightToLeft.No
        Label5.Size = New Size(64, 29)
        Label5.TabIndex = 462
        Label5.Text = "Distribution code(s) "
        ' 
        ' Label7
        ' 
        Label7.AutoSize = True
        Label7.BackColor = Color.Transparent
        Label7.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label7.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label7.Location = New Point(1, 0)
        Label7.Margin = New Padding(4, 0, 4, 0)
        Label7.Name = "Label7"
        Label7.RightToLeft = RightToLeft.No
        Label7.Size = New Size(13, 14)
        Label7.TabIndex = 369
        Label7.Text = "7"
        ' 
        ' Panel12
        ' 
        Panel12.BackColor = Color.Transparent
        Panel12.BorderStyle = BorderStyle.FixedSingle
        Panel12.Controls.Add(Label63)
        Panel12.Controls.Add(TextBox9)
        Panel12.Controls.Add(Label20)
        Panel12.Controls.Add(Label29)
        Panel12.Controls.Add(txtAmtOther)
        Panel12.Location = New Point(500, 265)
        Panel12.Margin = New Padding(4)
        Panel12.Name = "Panel12"
        Panel12.Size = New Size(108, 55)
        Panel12.TabIndex = 80
        Panel12.TabStop = True
        ' 
        ' Label63
        ' 
        Label63.AutoSize = True
        Label63.BackColor = Color.Transparent
        Label63.Font = New Font("Arial", 8F)
        Label63.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label63.Location = New Point(3, 36)
        Label63.Margin = New Padding(4, 0, 4, 0)
        Label63.Name = "Label63"
        Label63.RightToLeft = RightToLeft.No
        Label63.Size = New Size(13, 14)
        Label63.TabIndex = 464
        Label63.Text = "$"
        ' 
        ' TextBox9
        ' 
        TextBox9.AcceptsReturn = True
        TextBox9.BackColor = Color.White
        TextBox9.BorderStyle = BorderStyle.None
        TextBox9.Font = New Font("Arial", 8F)
        TextBox9.ForeColor = SystemColors.WindowText
        TextBox9.Location = New Point(168, 4)
        TextBox9.Margin = New Padding(4)
        TextBox9.MaxLength = 13
        TextBox9.Name = "TextBox9"
        TextBox9.RightToLeft = RightToLeft.No
        TextBox9.Size = New Size(85, 13)
        TextBox9.TabIndex = 463
        TextBox9.Visible = False
        ' 
        ' Label20
        ' 
        Label20.AutoSize = True
        Label20.BackColor = Color.Transparent
        Label20.Font = New Font("Arial", 7.8F)
        Label20.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label20.Location = New Point(20, 2)
        Label20.Margin = New Padding(4, 0, 4, 0)
        Label20.Name = "Label20"
        Label20.RightToLeft = RightToLeft.No
        Label20.Size = New Size(34, 14)
        Label20.TabIndex = 462
        Label20.Text = "Other"
        ' 
        ' Label29
        ' 
        Label29.AutoSize = True
        Label29.BackColor = Color.Transparent
        Label29.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label29.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label29.Location = New Point(1, 0)
        Label29.Margin = New Padding(4, 0, 4, 0)
        Label29.Name = "Label29"
        Label29.RightToLeft = RightToLeft.No
        Label29.Size = New Size(13, 14)
        Label29.TabIndex = 369
        Label29.Text = "8"
        ' 
        ' txtAmtOther
        ' 
        txtAmtOther.AcceptsReturn = True
        txtAmtOther.BackColor = Color.White
        txtAmtOther.BorderStyle = BorderStyle.None
        txtAmtOther.Font = New Font("Courier New", 9F)
        txtAmtOther.ForeColor = SystemColors.WindowText
        txtAmtOther.Location = New Point(21, 35)
        txtAmtOther.Margin = New Padding(4)
        txtAmtOther.MaxLength = 13
        txtAmtOther.Name = "txtAmtOther"
        txtAmtOther.RightToLeft = RightToLeft.No
        txtAmtOther.Size = New Size(80, 14)
        txtAmtOther.TabIndex = 0
        txtAmtOther.TextAlign = HorizontalAlignment.Right
        ' 
        ' Panel14
        ' 
        Panel14.BackColor = Color.Transparent
        Panel14.BorderStyle = BorderStyle.FixedSingle
        Panel14.Controls.Add(txtPercentOther)
        Panel14.Controls.Add(Label32)
        Panel14.Location = New Point(606, 265)
        Panel14.Margin = New Padding(4)
        Panel14.Name = "Panel14"
        Panel14.Size = New Size(56, 55)
        Panel14.TabIndex = 85
        Panel14.TabStop = True
        ' 
        ' txtPercentOther
        ' 
        txtPercentOther.AcceptsReturn = True
        txtPercentOther.BackColor = Color.White
        txtPercentOther.BorderStyle = BorderStyle.None
        txtPercentOther.Font = New Font("Courier New", 9F)
        txtPercentOther.ForeColor = SystemColors.WindowText
        txtPercentOther.Location = New Point(4, 35)
        txtPercentOther.Margin = New Padding(4)
        txtPercentOther.MaxLength = 2
        txtPercentOther.Name = "txtPercentOther"
        txtPercentOther.RightToLeft = RightToLeft.No
        txtPercentOther.Size = New Size(32, 14)
        txtPercentOther.TabIndex = 0
        txtPercentOther.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label32
        ' 
        Label32.AutoSize = True
        Label32.BackColor = Color.Transparent
        Label32.Font = New Font("Arial", 7.8F)
        Label32.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label32.Location = New Point(39, 37)
        Label32.Margin = New Padding(4, 0, 4, 0)
        Label32.Name = "Label32"
        Label32.RightToLeft = RightToLeft.No
        Label32.Size = New Size(17, 14)
        Label32.TabIndex = 463
        Label32.Text = "%"
        ' 
        ' Panel7
        ' 
        Panel7.BackColor = Color.Transparent
        Panel7.BorderStyle = BorderStyle.FixedSingle
        Panel7.Controls.Add(Label49)
        Panel7.Controls.Add(Label48)
        Panel7.Controls.Add(Label21)
        Panel7.Controls.Add(Label25)
        Panel7.Location = New Point(298, 356)
        Panel7.Margin = New Padding(4)
        Panel7.Name = "Panel7"
        Panel7.Size = New Size(140, 58)
        Panel7.TabIndex = 140
        Panel7.TabStop = True
        ' 
        ' Label49
        ' 
        Label49.BackColor = Color.Transparent
        Label49.Font = New Font("Arial", 8F)
        Label49.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label49.Location = New Point(3, 37)
        Label49.Margin = New Padding(4, 0, 4, 0)
        Label49.Name = "Label49"
        Label49.RightToLeft = RightToLeft.No
        Label49.Size = New Size(17, 16)
        Label49.TabIndex = 465
        Label49.Text = "$"
        ' 
        ' Label48
        ' 
        Label48.BackColor = Color.Transparent
        Label48.Font = New Font("Arial", 8F)
        Label48.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label48.Location = New Point(3, 19)
        Label48.Margin = New Padding(4, 0, 4, 0)
        Label48.Name = "Label48"
        Label48.RightToLeft = RightToLeft.No
        Label48.Size = New Size(17, 16)
        Label48.TabIndex = 464
        Label48.Text = "$"
        ' 
        ' Label21
        ' 
        Label21.AutoSize = True
        Label21.BackColor = Color.Transparent
        Label21.Font = New Font("Arial", 7.8F)
        Label21.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label21.Location = New Point(20, 2)
        Label21.Margin = New Padding(4, 0, 4, 0)
        Label21.Name = "Label21"
        Label21.RightToLeft = RightToLeft.No
        Label21.Size = New Size(94, 14)
        Label21.TabIndex = 461
        Label21.Text = "State tax withheld"
        ' 
        ' Label25
        ' 
        Label25.AutoSize = True
        Label25.BackColor = Color.Transparent
        Label25.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label25.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label25.Location = New Point(1, 0)
        Label25.Margin = New Padding(4, 0, 4, 0)
        Label25.Name = "Label25"
        Label25.RightToLeft = RightToLeft.No
        Label25.Size = New Size(19, 14)
        Label25.TabIndex = 368
        Label25.Text = "14"
        ' 
        ' Panel8
        ' 
        Panel8.BackColor = Color.Transparent
        Panel8.BorderStyle = BorderStyle.FixedSingle
        Panel8.Controls.Add(Label52)
        Panel8.Controls.Add(Label90)
        Panel8.Location = New Point(437, 356)
        Panel8.Margin = New Padding(4)
        Panel8.Name = "Panel8"
        Panel8.Size = New Size(167, 58)
        Panel8.TabIndex = 150
        Panel8.TabStop = True
        ' 
        ' Label52
        ' 
        Label52.AutoSize = True
        Label52.BackColor = Color.Transparent
        Label52.Font = New Font("Arial", 7.8F)
        Label52.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label52.Location = New Point(20, 2)
        Label52.Margin = New Padding(4, 0, 4, 0)
        Label52.Name = "Label52"
        Label52.RightToLeft = RightToLeft.No
        Label52.Size = New Size(116, 14)
        Label52.TabIndex = 461
        Label52.Text = "State/Payer’s state no."
        ' 
        ' Label90
        ' 
        Label90.AutoSize = True
        Label90.BackColor = Color.Transparent
        Label90.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label90.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label90.Location = New Point(1, 0)
        Label90.Margin = New Padding(4, 0, 4, 0)
        Label90.Name = "Label90"
        Label90.RightToLeft = RightToLeft.No
        Label90.Size = New Size(19, 14)
        Label90.TabIndex = 368
        Label90.Text = "15"
        ' 
        ' Panel15
        ' 
        Panel15.BackColor = Color.Transparent
        Panel15.BorderStyle = BorderStyle.FixedSingle
        Panel15.Controls.Add(Label44)
        Panel15.Controls.Add(Label42)
        Panel15.Controls.Add(Label28)
        Panel15.Controls.Add(Label40)
        Panel15.Location = New Point(661, 356)
        Panel15.Margin = New Padding(4)
        Panel15.Name = "Panel15"
        Panel15.Size = New Size(128, 58)
        Panel15.TabIndex = 160
        Panel15.TabStop = True
        ' 
        ' Label44
        ' 
        Label44.BackColor = Color.Transparent
        Label44.Font = New Font("Arial", 8F)
        Label44.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label44.Location = New Point(3, 37)
        Label44.Margin = New Padding(4, 0, 4, 0)
        Label44.Name = "Label44"
        Label44.RightToLeft = RightToLeft.No
        Label44.Size = New Size(17, 16)
        Label44.TabIndex = 466
        Label44.Text = "$"
        ' 
        ' Label42
        ' 
        Label42.BackColor = Color.Transparent
        Label42.Font = New Font("Arial", 8F)
        Label42.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label42.Location = New Point(3, 19)
        Label42.Margin = New Padding(4, 0, 4, 0)
        Label42.Name = "Label42"
        Label42.RightToLeft = RightToLeft.No
        Label42.Size = New Size(17, 16)
        Label42.TabIndex = 465
        Label42.Text = "$"
        ' 
        ' Label28
        ' 
        Label28.AutoSize = True
        Label28.BackColor = Color.Transparent
        Label28.Font = New Font("Arial", 7.8F)
        Label28.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label28.Location = New Point(20, 2)
        Label28.Margin = New Padding(4, 0, 4, 0)
        Label28.Name = "Label28"
        Label28.RightToLeft = RightToLeft.No
        Label28.Size = New Size(87, 14)
        Label28.TabIndex = 461
        Label28.Text = "State distribution"
        ' 
        ' Label40
        ' 
        Label40.AutoSize = True
        Label40.BackColor = Color.Transparent
        Label40.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label40.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label40.Location = New Point(1, 0)
        Label40.Margin = New Padding(4, 0, 4, 0)
        Label40.Name = "Label40"
        Label40.RightToLeft = RightToLeft.No
        Label40.Size = New Size(19, 14)
        Label40.TabIndex = 368
        Label40.Text = "16"
        ' 
        ' Panel20
        ' 
        Panel20.BackColor = Color.Transparent
        Panel20.BorderStyle = BorderStyle.FixedSingle
        Panel20.Controls.Add(Label46)
        Panel20.Controls.Add(Label47)
        Panel20.Controls.Add(Label53)
        Panel20.Controls.Add(Label54)
        Panel20.Location = New Point(661, 412)
        Panel20.Margin = New Padding(4)
        Panel20.Name = "Panel20"
        Panel20.Size = New Size(128, 54)
        Panel20.TabIndex = 190
        Panel20.TabStop = True
        ' 
        ' Label46
        ' 
        Label46.AutoSize = True
        Label46.BackColor = Color.Transparent
        Label46.Font = New Font("Arial", 8F)
        Label46.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label46.Location = New Point(3, 38)
        Label46.Margin = New Padding(4, 0, 4, 0)
        Label46.Name = "Label46"
        Label46.RightToLeft = RightToLeft.No
        Label46.Size = New Size(13, 14)
        Label46.TabIndex = 466
        Label46.Text = "$"
        ' 
        ' Label47
        ' 
        Label47.BackColor = Color.Transparent
        Label47.Font = New Font("Arial", 8F)
        Label47.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label47.Location = New Point(3, 19)
        Label47.Margin = New Padding(4, 0, 4, 0)
        Label47.Name = "Label47"
        Label47.RightToLeft = RightToLeft.No
        Label47.Size = New Size(17, 16)
        Label47.TabIndex = 465
        Label47.Text = "$"
        ' 
        ' Label53
        ' 
        Label53.AutoSize = True
        Label53.BackColor = Color.Transparent
        Label53.Font = New Font("Arial", 7.8F)
        Label53.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label53.Location = New Point(20, 2)
        Label53.Margin = New Padding(4, 0, 4, 0)
        Label53.Name = "Label53"
        Label53.RightToLeft = RightToLeft.No
        Label53.Size = New Size(88, 14)
        Label53.TabIndex = 461
        Label53.Text = "Local distribution"
        ' 
        ' Label54
        ' 
        Label54.AutoSize = True
        Label54.BackColor = Color.Transparent
        Label54.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label54.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label54.Location = New Point(1, 0)
        Label54.Margin = New Padding(4, 0, 4, 0)
        Label54.Name = "Label54"
        Label54.RightToLeft = RightToLeft.No
        Label54.Size = New Size(19, 14)
        Label54.TabIndex = 368
        Label54.Text = "19"
        ' 
        ' Panel21
        ' 
        Panel21.BackColor = Color.Transparent
        Panel21.BorderStyle = BorderStyle.FixedSingle
        Panel21.Controls.Add(Label55)
        Panel21.Controls.Add(Label57)
        Panel21.Location = New Point(500, 412)
        Panel21.Margin = New Padding(4)
        Panel21.Name = "Panel21"
        Panel21.Size = New Size(162, 54)
        Panel21.TabIndex = 180
        Panel21.TabStop = True
        ' 
        ' Label55
        ' 
        Label55.AutoSize = True
        Label55.BackColor = Color.Transparent
        Label55.Font = New Font("Arial", 7.8F)
        Label55.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label55.Location = New Point(20, 2)
        Label55.Margin = New Padding(4, 0, 4, 0)
        Label55.Name = "Label55"
        Label55.RightToLeft = RightToLeft.No
        Label55.Size = New Size(83, 14)
        Label55.TabIndex = 461
        Label55.Text = "Name of locality"
        ' 
        ' Label57
        ' 
        Label57.AutoSize = True
        Label57.BackColor = Color.Transparent
        Label57.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label57.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label57.Location = New Point(1, 0)
        Label57.Margin = New Padding(4, 0, 4, 0)
        Label57.Name = "Label57"
        Label57.RightToLeft = RightToLeft.No
        Label57.Size = New Size(19, 14)
        Label57.TabIndex = 368
        Label57.Text = "18"
        ' 
        ' Panel22
        ' 
        Panel22.BackColor = Color.Transparent
        Panel22.BorderStyle = BorderStyle.FixedSingle
        Panel22.Controls.Add(Label58)
        Panel22.Controls.Add(Label59)
        Panel22.Controls.Add(Label60)
        Panel22.Controls.Add(Label61)
        Panel22.Location = New Point(339, 412)
        Panel22.Margin = New Padding(4)
        Panel22.Name = "Panel22"
        Panel22.Size = New Size(162, 54)
        Panel22.TabIndex = 170
        Panel22.TabStop = True
        ' 
        ' Label58
        ' 
        Label58.AutoSize = True
        Label58.BackColor = Color.Transparent
        Label58.Font = New Font("Arial", 8F)
        Label58.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label58.Location = New Point(3, 38)
        Label58.Margin = New Padding(4, 0, 4, 0)
        Label58.Name = "Label58"
        Label58.RightToLeft = RightToLeft.No
        Label58.Size = New Size(13, 14)
        Label58.TabIndex = 465
        Label58.Text = "$"
        ' 
        ' Label59
        ' 
        Label59.BackColor = Color.Transparent
        Label59.Font = New Font("Arial", 8F)
        Label59.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label59.Location = New Point(3, 19)
        Label59.Margin = New Padding(4, 0, 4, 0)
        Label59.Name = "Label59"
        Label59.RightToLeft = RightToLeft.No
        Label59.Size = New Size(17, 16)
        Label59.TabIndex = 464
        Label59.Text = "$"
        ' 
        ' Label60
        ' 
        Label60.AutoSize = True
        Label60.BackColor = Color.Transparent
        Label60.Font = New Font("Arial", 7.8F)
        Label60.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label60.Location = New Point(20, 2)
        Label60.Margin = New Padding(4, 0, 4, 0)
        Label60.Name = "Label60"
        Label60.RightToLeft = RightToLeft.No
        Label60.Size = New Size(95, 14)
        Label60.TabIndex = 461
        Label60.Text = "Local tax withheld"
        ' 
        ' Label61
        ' 
        Label61.AutoSize = True
        Label61.BackColor = Color.Transparent
        Label61.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label61.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label61.Location = New Point(1, 0)
        Label61.Margin = New Padding(4, 0, 4, 0)
        Label61.Name = "Label61"
        Label61.RightToLeft = RightToLeft.No
        Label61.Size = New Size(19, 14)
        Label61.TabIndex = 368
        Label61.Text = "17"
        ' 
        ' lblCalvitroMsg
        ' 
        lblCalvitroMsg.BackColor = Color.Transparent
        lblCalvitroMsg.Font = New Font("Arial", 13.8F, FontStyle.Bold)
        lblCalvitroMsg.ForeColor = SystemColors.ControlText
        lblCalvitroMsg.Location = New Point(4, 540)
        lblCalvitroMsg.Margin = New Padding(4, 0, 4, 0)
        lblCalvitroMsg.Name = "lblCalvitroMsg"
        lblCalvitroMsg.RightToLeft = RightToLeft.No
        lblCalvitroMsg.Size = New Size(788, 45)
        lblCalvitroMsg.TabIndex = 601
        lblCalvitroMsg.Text = "This form can be e-filed through the software by selecting E-File in the menu bar "
        lblCalvitroMsg.TextAlign = ContentAlignment.TopCenter
        ' 
        ' txtStateTaxWithheld2
        ' 
        txtStateTaxWithheld2.AcceptsReturn = True
        txtStateTaxWithheld2.BackColor = Color.White
        txtStateTaxWithheld2.BorderStyle = BorderStyle.None
        txtStateTaxWithheld2.Font = New Font("Courier New", 9F)
        txtStateTaxWithheld2.ForeColor = SystemColors.WindowText
        txtStateTaxWithheld2.Location = New Point(322, 394)
        txtStateTaxWithheld2.Margin = New Padding(4)
        txtStateTaxWithheld2.MaxLength = 13
        txtStateTaxWithheld2.Name = "txtStateTaxWithheld2"
        txtStateTaxWithheld2.RightToLeft = RightToLeft.No
        txtStateTaxWithheld2.Size = New Size(109, 14)
        txtStateTaxWithheld2.TabIndex = 607
        txtStateTaxWithheld2.TextAlign = HorizontalAlignment.Right
        ' 
        ' txtStateTaxWithheld1
        ' 
        txtStateTaxWithheld1.AcceptsReturn = True
        txtStateTaxWithheld1.BackColor = Color.White
        txtStateTaxWithheld1.BorderStyle = BorderStyle.None
        txtStateTaxWithheld1.Font = New Font("Courier New", 9F)
        txtStateTaxWithheld1.ForeColor = SystemColors.WindowText
        txtStateTaxWithheld1.Location = New Point(322, 375)
        txtStateTaxWithheld1.Margin = New Padding(4)
        txtStateTaxWithheld1.MaxLength = 13
        txtStateTaxWithheld1.Name = "txtStateTaxWithheld1"
        txtStateTaxWithheld1.RightToLeft = RightToLeft.No
        txtStateTaxWithheld1.Size = New Size(109, 14)
        txtStateTaxWithheld1.TabIndex = 601
        txtStateTaxWithheld1.TextAlign = HorizontalAlignment.Right
        ' 
        ' txtState2
        ' 
        txtState2.AcceptsReturn = True
        txtState2.BackColor = Color.White
        txtState2.BorderStyle = BorderStyle.None
        txtState2.Font = New Font("Courier New", 9F)
        txtState2.ForeColor = SystemColors.WindowText
        txtState2.Location = New Point(442, 394)
        txtState2.Margin = New Padding(4)
        txtState2.MaxLength = 2
        txtState2.Name = "txtState2"
        txtState2.RightToLeft = RightToLeft.No
        txtState2.Size = New Size(29, 14)
        txtState2.TabIndex = 608
        txtState2.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtState1
        ' 
        txtState1.AcceptsReturn = True
        txtState1.BackColor = Color.White
        txtState1.BorderStyle = BorderStyle.None
        txtState1.Font = New Font("Courier New", 9F)
        txtState1.ForeColor = SystemColors.WindowText
        txtState1.Location = New Point(442, 375)
        txtState1.Margin = New Padding(4)
        txtState1.MaxLength = 2
        txtState1.Name = "txtState1"
        txtState1.RightToLeft = RightToLeft.No
        txtState1.Size = New Size(29, 14)
        txtState1.TabIndex = 602
        txtState1.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtStateIdNo2
        ' 
        txtStateIdNo2.AcceptsReturn = True
        txtStateIdNo2.BackColor = Color.White
        txtStateIdNo2.BorderStyle = BorderStyle.None
        txtStateIdNo2.Font = New Font("Courier New", 9F)
        txtStateIdNo2.ForeColor = SystemColors.WindowText
        txtStateIdNo2.Location = New Point(474, 394)
        txtStateIdNo2.Margin = New Padding(4)
        txtStateIdNo2.MaxLength = 20
        txtStateIdNo2.Name = "txtStateIdNo2"
        txtStateIdNo2.RightToLeft = RightToLeft.No
        txtStateIdNo2.Size = New Size(124, 14)
        txtStateIdNo2.TabIndex = 609
        txtStateIdNo2.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtStateIdNo1
        ' 
        txtStateIdNo1.AcceptsReturn = True
        txtStateIdNo1.BackColor = Color.White
        txtStateIdNo1.BorderStyle = BorderStyle.None
        txtStateIdNo1.Font = New Font("Courier New", 9F)
        txtStateIdNo1.ForeColor = SystemColors.WindowText
        txtStateIdNo1.Location = New Point(474, 375)
        txtStateIdNo1.Margin = New Padding(4)
        txtStateIdNo1.MaxLength = 20
        txtStateIdNo1.Name = "txtStateIdNo1"
        txtStateIdNo1.RightToLeft = RightToLeft.No
        txtStateIdNo1.Size = New Size(124, 14)
        txtStateIdNo1.TabIndex = 603
        txtStateIdNo1.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtStateDistribution2
        ' 
        txtStateDistribution2.AcceptsReturn = True
        txtStateDistribution2.BackColor = Color.White
        txtStateDistribution2.BorderStyle = BorderStyle.None
        txtStateDistribution2.Font = New Font("Courier New", 9F)
        txtStateDistribution2.ForeColor = SystemColors.WindowText
        txtStateDistribution2.Location = New Point(680, 394)
        txtStateDistribution2.Margin = New Padding(4)
        txtStateDistribution2.MaxLength = 13
        txtStateDistribution2.Name = "txtStateDistribution2"
        txtStateDistribution2.RightToLeft = RightToLeft.No
        txtStateDistribution2.Size = New Size(99, 14)
        txtStateDistribution2.TabIndex = 610
        txtStateDistribution2.TextAlign = HorizontalAlignment.Right
        ' 
        ' txtStateDistribution1
        ' 
        txtStateDistribution1.AcceptsReturn = True
        txtStateDistribution1.BackColor = Color.White
        txtStateDistribution1.BorderStyle = BorderStyle.None
        txtStateDistribution1.Font = New Font("Courier New", 9F)
        txtStateDistribution1.ForeColor = SystemColors.WindowText
        txtStateDistribution1.Location = New Point(680, 375)
        txtStateDistribution1.Margin = New Padding(4)
        txtStateDistribution1.MaxLength = 13
        txtStateDistribution1.Name = "txtStateDistribution1"
        txtStateDistribution1.RightToLeft = RightToLeft.No
        txtStateDistribution1.Size = New Size(99, 14)
        txtStateDistribution1.TabIndex = 606
        txtStateDistribution1.TextAlign = HorizontalAlignment.Right
        ' 
        ' txtLocalTaxWithheld2
        ' 
        txtLocalTaxWithheld2.AcceptsReturn = True
        txtLocalTaxWithheld2.BackColor = Color.White
        txtLocalTaxWithheld2.BorderStyle = BorderStyle.None
        txtLocalTaxWithheld2.Font = New Font("Courier New", 9F)
        txtLocalTaxWithheld2.ForeColor = SystemColors.WindowText
        txtLocalTaxWithheld2.Location = New Point(361, 448)
        txtLocalTaxWithheld2.Margin = New Padding(4)
        txtLocalTaxWithheld2.MaxLength = 13
        txtLocalTaxWithheld2.Name = "txtLocalTaxWithheld2"
        txtLocalTaxWithheld2.RightToLeft = RightToLeft.No
        txtLocalTaxWithheld2.Size = New Size(129, 14)
        txtLocalTaxWithheld2.TabIndex = 614
        txtLocalTaxWithheld2.TextAlign = HorizontalAlignment.Right
        ' 
        ' txtLocalTaxWithheld1
        ' 
        txtLocalTaxWithheld1.AcceptsReturn = True
        txtLocalTaxWithheld1.BackColor = Color.White
        txtLocalTaxWithheld1.BorderStyle = BorderStyle.None
        txtLocalTaxWithheld1.Font = New Font("Courier New", 9F)
        txtLocalTaxWithheld1.ForeColor = SystemColors.WindowText
        txtLocalTaxWithheld1.Location = New Point(361, 431)
        txtLocalTaxWithheld1.Margin = New Padding(4)
        txtLocalTaxWithheld1.MaxLength = 13
        txtLocalTaxWithheld1.Name = "txtLocalTaxWithheld1"
        txtLocalTaxWithheld1.RightToLeft = RightToLeft.No
        txtLocalTaxWithheld1.Size = New Size(129, 14)
        txtLocalTaxWithheld1.TabIndex = 611
        txtLocalTaxWithheld1.TextAlign = HorizontalAlignment.Right
        ' 
        ' txtLocal2
        ' 
        txtLocal2.AcceptsReturn = True
        txtLocal2.BackColor = Color.White
        txtLocal2.BorderStyle = BorderStyle.None
        txtLocal2.Font = New Font("Courier New", 9F)
        txtLocal2.ForeColor = SystemColors.WindowText
        txtLocal2.Location = New Point(514, 448)
        txtLocal2.Margin = New Padding(4)
        txtLocal2.MaxLength = 15
        txtLocal2.Name = "txtLocal2"
        txtLocal2.RightToLeft = RightToLeft.No
        txtLocal2.Size = New Size(134, 14)
        txtLocal2.TabIndex = 615
        txtLocal2.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtLocal1
        ' 
        txtLocal1.AcceptsReturn = True
        txtLocal1.BackColor = Color.White
        txtLocal1.BorderStyle = BorderStyle.None
        txtLocal1.Font = New Font("Courier New", 9F)
        txtLocal1.ForeColor = SystemColors.WindowText
        txtLocal1.Location = New Point(514, 431)
        txtLocal1.Margin = New Padding(4)
        txtLocal1.MaxLength = 15
        txtLocal1.Name = "txtLocal1"
        txtLocal1.RightToLeft = RightToLeft.No
        txtLocal1.Size = New Size(134, 14)
        txtLocal1.TabIndex = 612
        txtLocal1.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtLocalDistribution2
        ' 
        txtLocalDistribution2.AcceptsReturn = True
        txtLocalDistribution2.BackColor = Color.White
        txtLocalDistribution2.BorderStyle = BorderStyle.None
        txtLocalDistribution2.Font = New Font("Courier New", 9F)
        txtLocalDistribution2.ForeColor = SystemColors.WindowText
        txtLocalDistribution2.Location = New Point(680, 448)
        txtLocalDistribution2.Margin = New Padding(4)
        txtLocalDistribution2.MaxLength = 13
        txtLocalDistribution2.Name = "txtLocalDistribution2"
        txtLocalDistribution2.RightToLeft = RightToLeft.No
        txtLocalDistribution2.Size = New Size(99, 14)
        txtLocalDistribution2.TabIndex = 616
        txtLocalDistribution2.TextAlign = HorizontalAlignment.Right
        ' 
        ' txtLocalDistribution1
        ' 
        txtLocalDistribution1.AcceptsReturn = True
        txtLocalDistribution1.BackColor = Color.White
        txtLocalDistribution1.BorderStyle = BorderStyle.None
        txtLocalDistribution1.Font = New Font("Courier New", 9F)
        txtLocalDistribution1.ForeColor = SystemColors.WindowText
        txtLocalDistribution1.Location = New Point(680, 431)
        txtLocalDistribution1.Margin = New Padding(4)
        txtLocalDistribution1.MaxLength = 13
        txtLocalDistribution1.Name = "txtLocalDistribution1"
        txtLocalDistribution1.RightToLeft = RightToLeft.No
        txtLocalDistribution1.Size = New Size(99, 14)
        txtLocalDistribution1.TabIndex = 613
        txtLocalDistribution1.TextAlign = HorizontalAlignment.Right
        ' 
        ' Panel23
        ' 
        Panel23.BackColor = Color.Transparent
        Panel23.BorderStyle = BorderStyle.FixedSingle
        Panel23.Controls.Add(Label64)
        Panel23.Controls.Add(Label66)
        Panel23.Controls.Add(dtpPaymentDate)
        Panel23.Location = New Point(244, 412)
        Panel23.Margin = New Padding(4)
        Panel23.Name = "Panel23"
        Panel23.Size = New Size(96, 54)
        Panel23.TabIndex = 130
        Panel23.TabStop = True
        ' 
        ' Label64
        ' 
        Label64.BackColor = Color.Transparent
        Label64.Font = New Font("Arial", 7.8F)
        Label64.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label64.Location = New Point(20, 2)
        Label64.Margin = New Padding(4, 0, 4, 0)
        Label64.Name = "Label64"
        Label64.RightToLeft = RightToLeft.No
        Label64.Size = New Size(59, 25)
        Label64.TabIndex = 7
        Label64.Text = "Date of payment"
        ' 
        ' Label66
        ' 
        Label66.AutoSize = True
        Label66.BackColor = Color.Transparent
        Label66.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label66.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label66.Location = New Point(1, 0)
        Label66.Margin = New Padding(4, 0, 4, 0)
        Label66.Name = "Label66"
        Label66.RightToLeft = RightToLeft.No
        Label66.Size = New Size(19, 14)
        Label66.TabIndex = 471
        Label66.Text = "13"
        ' 
        ' dtpPaymentDate
        ' 
        dtpPaymentDate.AcceptsReturn = True
        dtpPaymentDate.BackColor = Color.White
        dtpPaymentDate.BorderStyle = BorderStyle.None
        dtpPaymentDate.Cursor = Cursors.IBeam
        dtpPaymentDate.Font = New Font("Courier New", 9F)
        dtpPaymentDate.ForeColor = SystemColors.WindowText
        dtpPaymentDate.Location = New Point(4, 34)
        dtpPaymentDate.Margin = New Padding(4)
        dtpPaymentDate.MaxLength = 10
        dtpPaymentDate.Name = "dtpPaymentDate"
        dtpPaymentDate.RightToLeft = RightToLeft.No
        dtpPaymentDate.Size = New Size(85, 14)
        dtpPaymentDate.TabIndex = 0
        dtpPaymentDate.TextAlign = HorizontalAlignment.Center
        ' 
        ' Panel28
        ' 
        Panel28.BackColor = Color.Transparent
        Panel28.BorderStyle = BorderStyle.FixedSingle
        Panel28.Controls.Add(chkStateFiling2)
        Panel28.Controls.Add(chkStateFiling1)
        Panel28.Controls.Add(Label15)
        Panel28.Location = New Point(603, 356)
        Panel28.Margin = New Padding(4)
        Panel28.Name = "Panel28"
        Panel28.Size = New Size(59, 57)
        Panel28.TabIndex = 1651
        ' 
        ' chkStateFiling2
        ' 
        chkStateFiling2.CheckAlign = ContentAlignment.MiddleCenter
        chkStateFiling2.Font = New Font("Courier New", 9.75F)
        chkStateFiling2.Location = New Point(19, 36)
        chkStateFiling2.Margin = New Padding(4)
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
        chkStateFiling1.Location = New Point(19, 18)
        chkStateFiling1.Margin = New Padding(4)
        chkStateFiling1.Name = "chkStateFiling1"
        chkStateFiling1.Size = New Size(24, 16)
        chkStateFiling1.TabIndex = 220
        chkStateFiling1.TabStop = False
        chkStateFiling1.UseVisualStyleBackColor = True
        ' 
        ' Label15
        ' 
        Label15.AutoSize = True
        Label15.BackColor = Color.Transparent
        Label15.Font = New Font("Arial", 7.8F)
        Label15.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label15.Location = New Point(0, 2)
        Label15.Margin = New Padding(4, 0, 4, 0)
        Label15.Name = "Label15"
        Label15.RightToLeft = RightToLeft.No
        Label15.Size = New Size(61, 14)
        Label15.TabIndex = 219
        Label15.Text = "File Direct *"
        Label15.TextAlign = ContentAlignment.TopCenter
        ' 
        ' pnlFilingDirect
        ' 
        pnlFilingDirect.BackColor = Color.Beige
        pnlFilingDirect.BorderStyle = BorderStyle.FixedSingle
        pnlFilingDirect.Controls.Add(Label45)
        pnlFilingDirect.Location = New Point(4, 465)
        pnlFilingDirect.Margin = New Padding(4)
        pnlFilingDirect.Name = "pnlFilingDirect"
        pnlFilingDirect.Size = New Size(785, 38)
        pnlFilingDirect.TabIndex = 1652
        ' 
        ' Label45
        ' 
        Label45.BackColor = Color.Transparent
        Label45.Font = New Font("Calibri", 10.2F)
        Label45.ForeColor = SystemColors.ControlText
        Label45.Location = New Point(1, 1)
        Label45.Margin = New Padding(4, 0, 4, 0)
        Label45.Name = "Label45"
        Label45.RightToLeft = RightToLeft.No
        Label45.Size = New Size(756, 32)
        Label45.TabIndex = 219
        Label45.Text = resources.GetString("Label45.Text")
        ' 
        ' IrsForm1099Ruc
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        AutoSize = True
        AutoSizeMode = AutoSizeMode.GrowAndShrink
        BackColor = SystemColors.ControlLight
        Controls.Add(pnlFilingDirect)
        Controls.Add(Panel28)
        Controls.Add(Panel23)
        Controls.Add(Panel19)
        Controls.Add(txtLocalTaxWithheld2)
        Controls.Add(txtLocalTaxWithheld1)
        Controls.Add(Panel22)
        Controls.Add(Panel6)
        Controls.Add(Panel31)
        Controls.Add(Panel32)
        Controls.Add(Panel2)
        Controls.Add(Panel33)
        Controls.Add(Panel1)
        Controls.Add(Panel13)
        Controls.Add(Panel14)
        Controls.Add(Panel9)
        Controls.Add(txtLocalDistribution2)
        Controls.Add(txtLocalDistribution1)
        Controls.Add(txtLocal2)
        Controls.Add(txtLocal1)
        Controls.Add(txtStateDistribution2)
        Controls.Add(txtStateDistribution1)
        Controls.Add(txtState2)
        Controls.Add(txtState1)
        Controls.Add(txtStateIdNo2)
        Controls.Add(txtStateIdNo1)
        Controls.Add(txtStateTaxWithheld2)
        Controls.Add(txtStateTaxWithheld1)
        Controls.Add(lblCalvitroMsg)
        Controls.Add(Panel20)
        Controls.Add(Panel21)
        Controls.Add(Panel15)
        Controls.Add(Panel8)
        Controls.Add(Panel7)
        Controls.Add(Panel12)
        Controls.Add(Panel4)
        Controls.Add(lbNotice)
        Controls.Add(Panel17)
        Controls.Add(Panel34)
        Controls.Add(Panel3)
        Controls.Add(Panel30)
        Controls.Add(Panel24)
        Controls.Add(Panel5)
        Controls.Add(Panel18)
        Controls.Add(Panel16)
        Controls.Add(Label6)
        Controls.Add(Label2)
        Controls.Add(Label3)
        Controls.Add(Label4)
        Controls.Add(Label8)
        Controls.Add(Label36)
        Controls.Add(lblInstruction)
        Controls.Add(chkIsCorrected)
        Controls.Add(chkIsVoid)
        Controls.Add(Panel11)
        Controls.Add(Panel10)
        Margin = New Padding(4)
        Name = "IrsForm1099Ruc"
        Size = New Size(796, 585)
        Panel13.ResumeLayout(False)
        Panel13.PerformLayout()
        Panel19.ResumeLayout(False)
        Panel19.PerformLayout()
        Panel30.ResumeLayout(False)
        Panel30.PerformLayout()
        Panel31.ResumeLayout(False)
        Panel31.PerformLayout()
        Panel32.ResumeLayout(False)
        Panel32.PerformLayout()
        Panel24.ResumeLayout(False)
        Panel24.PerformLayout()
        Panel5.ResumeLayout(False)
        Panel5.PerformLayout()
        Panel18.ResumeLayout(False)
        Panel18.PerformLayout()
        Panel10.ResumeLayout(False)
        Panel10.PerformLayout()
        Panel9.ResumeLayout(False)
        Panel9.PerformLayout()
        Panel16.ResumeLayout(False)
        Panel16.PerformLayout()
        Panel6.ResumeLayout(False)
        Panel6.PerformLayout()
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        Panel11.ResumeLayout(False)
        Panel11.PerformLayout()
        Panel3.ResumeLayout(False)
        Panel3.PerformLayout()
        Panel33.ResumeLayout(False)
        Panel33.PerformLayout()
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        Panel17.ResumeLayout(False)
        Panel17.PerformLayout()
        Panel34.ResumeLayout(False)
        Panel34.PerformLayout()
        Panel4.ResumeLayout(False)
        Panel4.PerformLayout()
        Panel12.ResumeLayout(False)
        Panel12.PerformLayout()
        Panel14.ResumeLayout(False)
        Panel14.PerformLayout()
        Panel7.ResumeLayout(False)
        Panel7.PerformLayout()
        Panel8.ResumeLayout(False)
        Panel8.PerformLayout()
        Panel15.ResumeLayout(False)
        Panel15.PerformLayout()
        Panel20.ResumeLayout(False)
        Panel20.PerformLayout()
        Panel21.ResumeLayout(False)
        Panel21.PerformLayout()
        Panel22.ResumeLayout(False)
        Panel22.PerformLayout()
        Panel23.ResumeLayout(False)
        Panel23.PerformLayout()
        Panel28.ResumeLayout(False)
        Panel28.PerformLayout()
        pnlFilingDirect.ResumeLayout(False)
        ResumeLayout(False)
        PerformLayout()
    End Sub

End Class
