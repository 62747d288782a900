Partial Class IrsForm1099DivUc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Label49 = New Label()
        txtCountryPossession = New TextBox()
        Panel20 = New Panel()
        Label53 = New Label()
        Label51 = New Label()
        Label52 = New Label()
        txtAmtForeignTax = New TextBox()
        Panel7 = New Panel()
        Label25 = New Label()
        Label21 = New Label()
        Label28 = New Label()
        txtAmtNonCashLiquidation = New TextBox()
        Label47 = New Label()
        Label12 = New Label()
        Panel8 = New Panel()
        Label34 = New Label()
        Label55 = New Label()
        Label54 = New Label()
        txtAmtCashLiquidation = New TextBox()
        Label5 = New Label()
        Label7 = New Label()
        txtAmtExpenses = New TextBox()
        Panel13 = New Panel()
        Label44 = New Label()
        Label42 = New Label()
        Label18 = New Label()
        Label24 = New Label()
        txtAmtFederalTax = New TextBox()
        Panel17 = New Panel()
        Label10 = New Label()
        Panel19 = New Panel()
        txtAmtQualifiedDividends = New TextBox()
        Label73 = New Label()
        Label72 = New Label()
        Label70 = New Label()
        Label71 = New Label()
        Panel27 = New Panel()
        Label66 = New Label()
        Label69 = New Label()
        Panel26 = New Panel()
        Label67 = New Label()
        Label68 = New Label()
        Panel25 = New Panel()
        Panel21 = New Panel()
        Label60 = New Label()
        Label58 = New Label()
        Label59 = New Label()
        txtAmtBondInterest = New TextBox()
        Panel22 = New Panel()
        Label63 = New Label()
        Label61 = New Label()
        Label62 = New Label()
        txtAmtExemptInterest = New TextBox()
        Panel4 = New Panel()
        Label11 = New Label()
        txtRecipientNameSuffix = New TextBox()
        Label43 = New Label()
        txtRecipientNameFirst = New TextBox()
        txtRecipientNameLast = New TextBox()
        txtRecipientNameMiddleInitial = New TextBox()
        Panel14 = New Panel()
        Label9 = New Label()
        Label31 = New Label()
        Label23 = New Label()
        txtAmtTotalDividends = New TextBox()
        txtTaxpayerNo = New TextBox()
        txtCompanyName = New TextBox()
        Panel6 = New Panel()
        Label32 = New Label()
        Label15 = New Label()
        Panel3 = New Panel()
        chkIsFatcaFilingRequirement = New CheckBox()
        txtAccountNumber = New TextBox()
        Label38 = New Label()
        Panel28 = New Panel()
        chkIsSecondTaxIdNotice = New CheckBox()
        Label29 = New Label()
        Panel5 = New Panel()
        Label1 = New Label()
        Label26 = New Label()
        Panel9 = New Panel()
        txtFederalNum = New TextBox()
        Label33 = New Label()
        Panel10 = New Panel()
        txtRecipientAddressLine1 = New TextBox()
        txtRecipientAddressLine2 = New TextBox()
        Label56 = New Label()
        Panel16 = New Panel()
        Panel24 = New Panel()
        Panel32 = New Panel()
        txtYear = New TextBox()
        Label82 = New Label()
        Label80 = New Label()
        Label22 = New Label()
        Label19 = New Label()
        txtFilerName = New TextBox()
        txtFilerAddressLine2 = New TextBox()
        Panel12 = New Panel()
        Label46 = New Label()
        Label24_17 = New Label()
        Label20 = New Label()
        txtAmtNonDividend = New TextBox()
        txtFilerAddressLine1 = New TextBox()
        txtFilerAddressCityStateZip = New TextBox()
        Panel1 = New Panel()
        Label27 = New Label()
        Label30 = New Label()
        Label14 = New Label()
        txtAmtTotalCapital = New TextBox()
        chkIsCorrected = New CheckBox()
        chkIsVoid = New CheckBox()
        lblInstruction = New Label()
        lbNotice = New Label()
        Label36 = New Label()
        Label2 = New Label()
        Label3 = New Label()
        Label4 = New Label()
        Label8 = New Label()
        txtFilerPhone = New TextBox()
        Panel11 = New Panel()
        Label17 = New Label()
        Label16 = New Label()
        Label13 = New Label()
        txtAmtSec1202Gain = New TextBox()
        Panel2 = New Panel()
        Label37 = New Label()
        Label6 = New Label()
        Panel15 = New Panel()
        Label41 = New Label()
        txtRecipientAddressCityStateZip = New TextBox()
        Panel29 = New Panel()
        Label40 = New Label()
        Label35 = New Label()
        Label39 = New Label()
        txtAmtSec1250Gain = New TextBox()
        Panel30 = New Panel()
        Label74 = New Label()
        Label75 = New Label()
        Label76 = New Label()
        txtAmtCollectibles = New TextBox()
        lblCalvitroMsg = New Label()
        txtState2 = New TextBox()
        txtState1 = New TextBox()
        txtStateIDNo2 = New TextBox()
        txtStateIDNo1 = New TextBox()
        txtStateTaxWithheld2 = New TextBox()
        txtStateTaxWithheld1 = New TextBox()
        Panel18 = New Panel()
        Label50 = New Label()
        Label57 = New Label()
        txtSection199A = New TextBox()
        Label48 = New Label()
        Panel23 = New Panel()
        Label45 = New Label()
        Label64 = New Label()
        Label65 = New Label()
        txt897Ordinary = New TextBox()
        Panel31 = New Panel()
        Label77 = New Label()
        Label78 = New Label()
        Label79 = New Label()
        txt897Capital = New TextBox()
        Panel20.SuspendLayout()
        Panel7.SuspendLayout()
        Panel8.SuspendLayout()
        Panel13.SuspendLayout()
        Panel17.SuspendLayout()
        Panel19.SuspendLayout()
        Panel27.SuspendLayout()
        Panel26.SuspendLayout()
        Panel25.SuspendLayout()
        Panel21.SuspendLayout()
        Panel22.SuspendLayout()
        Panel4.SuspendLayout()
        Panel14.SuspendLayout()
        Panel6.SuspendLayout()
        Panel28.SuspendLayout()
        Panel5.SuspendLayout()
        Panel9.SuspendLayout()
        Panel10.SuspendLayout()
        Panel16.SuspendLayout()
        Panel24.SuspendLayout()
        Panel32.SuspendLayout()
        Panel12.SuspendLayout()
        Panel1.SuspendLayout()
        Panel11.SuspendLayout()
        Panel2.SuspendLayout()
        Panel15.SuspendLayout()
        Panel29.SuspendLayout()
        Panel30.SuspendLayout()
        Panel18.SuspendLayout()
        Panel23.SuspendLayout()
        Panel31.SuspendLayout()
        SuspendLayout()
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
        Label49.Size = New Size(129, 25)
        Label49.TabIndex = 428
        Label49.Text = "Foreign country or U.S. possession"
        ' 
        ' txtCountryPossession
        ' 
        txtCountryPossession.AcceptsReturn = True
        txtCountryPossession.BackColor = Color.White
        txtCountryPossession.BorderStyle = BorderStyle.None
        txtCountryPossession.Cursor = Cursors.IBeam
        txtCountryPossession.Font = New Font("Courier New", 9F)
        txtCountryPossession.ForeColor = SystemColors.WindowText
        txtCountryPossession.Location = New Point(7, 34)
        txtCountryPossession.Margin = New Padding(4, 4, 4, 4)
        txtCountryPossession.MaxLength = 20
        txtCountryPossession.Name = "txtCountryPossession"
        txtCountryPossession.RightToLeft = RightToLeft.No
        txtCountryPossession.Size = New Size(158, 14)
        txtCountryPossession.TabIndex = 16
        txtCountryPossession.TextAlign = HorizontalAlignment.Center
        ' 
        ' Panel20
        ' 
        Panel20.BackColor = Color.Transparent
        Panel20.BorderStyle = BorderStyle.FixedSingle
        Panel20.Controls.Add(Label53)
        Panel20.Controls.Add(Label51)
        Panel20.Controls.Add(Label52)
        Panel20.Controls.Add(txtAmtForeignTax)
        Panel20.Location = New Point(340, 320)
        Panel20.Margin = New Padding(4, 4, 4, 4)
        Panel20.Name = "Panel20"
        Panel20.Size = New Size(171, 54)
        Panel20.TabIndex = 600
        ' 
        ' Label53
        ' 
        Label53.BackColor = Color.Transparent
        Label53.Font = New Font("Arial", 8F)
        Label53.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label53.Location = New Point(3, 34)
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
        Label51.Location = New Point(0, 1)
        Label51.Margin = New Padding(4, 0, 4, 0)
        Label51.Name = "Label51"
        Label51.RightToLeft = RightToLeft.No
        Label51.Size = New Size(17, 16)
        Label51.TabIndex = 370
        Label51.Text = "7"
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
        Label52.Size = New Size(84, 14)
        Label52.TabIndex = 428
        Label52.Text = "Foreign tax paid"
        ' 
        ' txtAmtForeignTax
        ' 
        txtAmtForeignTax.AcceptsReturn = True
        txtAmtForeignTax.BackColor = Color.White
        txtAmtForeignTax.BorderStyle = BorderStyle.None
        txtAmtForeignTax.Cursor = Cursors.IBeam
        txtAmtForeignTax.Font = New Font("Courier New", 9F)
        txtAmtForeignTax.ForeColor = SystemColors.WindowText
        txtAmtForeignTax.Location = New Point(21, 34)
        txtAmtForeignTax.Margin = New Padding(4, 4, 4, 4)
        txtAmtForeignTax.MaxLength = 13
        txtAmtForeignTax.Name = "txtAmtForeignTax"
        txtAmtForeignTax.RightToLeft = RightToLeft.No
        txtAmtForeignTax.Size = New Size(129, 14)
        txtAmtForeignTax.TabIndex = 15
        txtAmtForeignTax.TextAlign = HorizontalAlignment.Right
        ' 
        ' Panel7
        ' 
        Panel7.BackColor = Color.Transparent
        Panel7.BorderStyle = BorderStyle.FixedSingle
        Panel7.Controls.Add(Label25)
        Panel7.Controls.Add(Label21)
        Panel7.Controls.Add(Label28)
        Panel7.Controls.Add(txtAmtNonCashLiquidation)
        Panel7.Location = New Point(508, 372)
        Panel7.Margin = New Padding(4, 4, 4, 4)
        Panel7.Name = "Panel7"
        Panel7.Size = New Size(173, 43)
        Panel7.TabIndex = 900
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
        Label25.Size = New Size(161, 14)
        Label25.TabIndex = 428
        Label25.Text = "Noncash liquidation distributions"
        ' 
        ' Label21
        ' 
        Label21.AutoSize = True
        Label21.BackColor = Color.Transparent
        Label21.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label21.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label21.Location = New Point(0, 1)
        Label21.Margin = New Padding(4, 0, 4, 0)
        Label21.Name = "Label21"
        Label21.RightToLeft = RightToLeft.No
        Label21.Size = New Size(19, 14)
        Label21.TabIndex = 430
        Label21.Text = "10"
        ' 
        ' Label28
        ' 
        Label28.BackColor = Color.Transparent
        Label28.Font = New Font("Arial", 8F)
        Label28.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label28.Location = New Point(3, 23)
        Label28.Margin = New Padding(4, 0, 4, 0)
        Label28.Name = "Label28"
        Label28.RightToLeft = RightToLeft.No
        Label28.Size = New Size(17, 16)
        Label28.TabIndex = 426
        Label28.Text = "$"
        ' 
        ' txtAmtNonCashLiquidation
        ' 
        txtAmtNonCashLiquidation.AcceptsReturn = True
        txtAmtNonCashLiquidation.BackColor = Color.White
        txtAmtNonCashLiquidation.BorderStyle = BorderStyle.None
        txtAmtNonCashLiquidation.Cursor = Cursors.IBeam
        txtAmtNonCashLiquidation.Font = New Font("Courier New", 9F)
        txtAmtNonCashLiquidation.ForeColor = SystemColors.WindowText
        txtAmtNonCashLiquidation.Location = New Point(21, 22)
        txtAmtNonCashLiquidation.Margin = New Padding(4, 4, 4, 4)
        txtAmtNonCashLiquidation.MaxLength = 13
        txtAmtNonCashLiquidation.Name = "txtAmtNonCashLiquidation"
        txtAmtNonCashLiquidation.RightToLeft = RightToLeft.No
        txtAmtNonCashLiquidation.Size = New Size(129, 14)
        txtAmtNonCashLiquidation.TabIndex = 18
        txtAmtNonCashLiquidation.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label47
        ' 
        Label47.BackColor = Color.Transparent
        Label47.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label47.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label47.Location = New Point(0, 1)
        Label47.Margin = New Padding(4, 0, 4, 0)
        Label47.Name = "Label47"
        Label47.RightToLeft = RightToLeft.No
        Label47.Size = New Size(17, 16)
        Label47.TabIndex = 370
        Label47.Text = "8"
        ' 
        ' Label12
        ' 
        Label12.BackColor = Color.Transparent
        Label12.Font = New Font("Arial", 8F)
        Label12.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label12.Location = New Point(3, 22)
        Label12.Margin = New Padding(4, 0, 4, 0)
        Label12.Name = "Label12"
        Label12.RightToLeft = RightToLeft.No
        Label12.Size = New Size(17, 16)
        Label12.TabIndex = 464
        Label12.Text = "$"
        ' 
        ' Panel8
        ' 
        Panel8.BackColor = Color.Transparent
        Panel8.BorderStyle = BorderStyle.FixedSingle
        Panel8.Controls.Add(Label34)
        Panel8.Controls.Add(Label55)
        Panel8.Controls.Add(Label54)
        Panel8.Controls.Add(txtAmtCashLiquidation)
        Panel8.Location = New Point(340, 372)
        Panel8.Margin = New Padding(4, 4, 4, 4)
        Panel8.Name = "Panel8"
        Panel8.Size = New Size(171, 43)
        Panel8.TabIndex = 800
        ' 
        ' Label34
        ' 
        Label34.AutoSize = True
        Label34.BackColor = Color.Transparent
        Label34.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label34.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label34.Location = New Point(0, 1)
        Label34.Margin = New Padding(4, 0, 4, 0)
        Label34.Name = "Label34"
        Label34.RightToLeft = RightToLeft.No
        Label34.Size = New Size(13, 14)
        Label34.TabIndex = 429
        Label34.Text = "9"
        ' 
        ' Label55
        ' 
        Label55.BackColor = Color.Transparent
        Label55.Font = New Font("Arial", 8F)
        Label55.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label55.Location = New Point(3, 23)
        Label55.Margin = New Padding(4, 0, 4, 0)
        Label55.Name = "Label55"
        Label55.RightToLeft = RightToLeft.No
        Label55.Size = New Size(17, 16)
        Label55.TabIndex = 426
        Label55.Text = "$"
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
        Label54.Size = New Size(143, 14)
        Label54.TabIndex = 428
        Label54.Text = "Cash liquidation distributions"
        ' 
        ' txtAmtCashLiquidation
        ' 
        txtAmtCashLiquidation.AcceptsReturn = True
        txtAmtCashLiquidation.BackColor = Color.White
        txtAmtCashLiquidation.BorderStyle = BorderStyle.None
        txtAmtCashLiquidation.Cursor = Cursors.IBeam
        txtAmtCashLiquidation.Font = New Font("Courier New", 9F)
        txtAmtCashLiquidation.ForeColor = SystemColors.WindowText
        txtAmtCashLiquidation.Location = New Point(21, 22)
        txtAmtCashLiquidation.Margin = New Padding(4, 4, 4, 4)
        txtAmtCashLiquidation.MaxLength = 13
        txtAmtCashLiquidation.Name = "txtAmtCashLiquidation"
        txtAmtCashLiquidation.RightToLeft = RightToLeft.No
        txtAmtCashLiquidation.Size = New Size(129, 14)
        txtAmtCashLiquidation.TabIndex = 17
        txtAmtCashLiquidation.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label5
        ' 
        Label5.BackColor = Color.Transparent
        Label5.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label5.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label5.Location = New Point(0, 1)
        Label5.Margin = New Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.RightToLeft = RightToLeft.No
        Label5.Size = New Size(17, 16)
        Label5.TabIndex = 370
        Label5.Text = "6"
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
        Label7.Size = New Size(110, 14)
        Label7.TabIndex = 428
        Label7.Text = "Investment expenses"
        ' 
        ' txtAmtExpenses
        ' 
        txtAmtExpenses.AcceptsReturn = True
        txtAmtExpenses.BackColor = Color.White
        txtAmtExpenses.BorderStyle = BorderStyle.None
        txtAmtExpenses.Cursor = Cursors.IBeam
        txtAmtExpenses.Font = New Font("Courier New", 9F)
        txtAmtExpenses.ForeColor = SystemColors.WindowText
        txtAmtExpenses.Location = New Point(21, 22)
        txtAmtExpenses.Margin = New Padding(4, 4, 4, 4)
        txtAmtExpenses.MaxLength = 13
        txtAmtExpenses.Name = "txtAmtExpenses"
        txtAmtExpenses.RightToLeft = RightToLeft.No
        txtAmtExpenses.Size = New Size(129, 14)
        txtAmtExpenses.TabIndex = 14
        txtAmtExpenses.TextAlign = HorizontalAlignment.Right
        ' 
        ' Panel13
        ' 
        Panel13.BackColor = Color.Transparent
        Panel13.BorderStyle = BorderStyle.FixedSingle
        Panel13.Controls.Add(Label44)
        Panel13.Controls.Add(Label5)
        Panel13.Controls.Add(Label7)
        Panel13.Controls.Add(txtAmtExpenses)
        Panel13.Location = New Point(508, 279)
        Panel13.Margin = New Padding(4, 4, 4, 4)
        Panel13.Name = "Panel13"
        Panel13.Size = New Size(173, 42)
        Panel13.TabIndex = 500
        ' 
        ' Label44
        ' 
        Label44.BackColor = Color.Transparent
        Label44.Font = New Font("Arial", 8F)
        Label44.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label44.Location = New Point(3, 22)
        Label44.Margin = New Padding(4, 0, 4, 0)
        Label44.Name = "Label44"
        Label44.RightToLeft = RightToLeft.No
        Label44.Size = New Size(17, 16)
        Label44.TabIndex = 429
        Label44.Text = "$"
        ' 
        ' Label42
        ' 
        Label42.BackColor = Color.Transparent
        Label42.Font = New Font("Arial", 8F)
        Label42.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label42.Location = New Point(3, 22)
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
        Label18.Location = New Point(0, 1)
        Label18.Margin = New Padding(4, 0, 4, 0)
        Label18.Name = "Label18"
        Label18.RightToLeft = RightToLeft.No
        Label18.Size = New Size(17, 16)
        Label18.TabIndex = 370
        Label18.Text = "4"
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
        Label24.Size = New Size(142, 14)
        Label24.TabIndex = 428
        Label24.Text = "Federal income tax withheld"
        ' 
        ' txtAmtFederalTax
        ' 
        txtAmtFederalTax.AcceptsReturn = True
        txtAmtFederalTax.BackColor = Color.White
        txtAmtFederalTax.BorderStyle = BorderStyle.None
        txtAmtFederalTax.Cursor = Cursors.IBeam
        txtAmtFederalTax.Font = New Font("Courier New", 9F)
        txtAmtFederalTax.ForeColor = SystemColors.WindowText
        txtAmtFederalTax.Location = New Point(21, 22)
        txtAmtFederalTax.Margin = New Padding(4, 4, 4, 4)
        txtAmtFederalTax.MaxLength = 13
        txtAmtFederalTax.Name = "txtAmtFederalTax"
        txtAmtFederalTax.RightToLeft = RightToLeft.No
        txtAmtFederalTax.Size = New Size(129, 14)
        txtAmtFederalTax.TabIndex = 12
        txtAmtFederalTax.TextAlign = HorizontalAlignment.Right
        ' 
        ' Panel17
        ' 
        Panel17.BackColor = Color.Transparent
        Panel17.BorderStyle = BorderStyle.FixedSingle
        Panel17.Controls.Add(Label42)
        Panel17.Controls.Add(Label18)
        Panel17.Controls.Add(Label24)
        Panel17.Controls.Add(txtAmtFederalTax)
        Panel17.Location = New Point(508, 239)
        Panel17.Margin = New Padding(4, 4, 4, 4)
        Panel17.Name = "Panel17"
        Panel17.Size = New Size(173, 41)
        Panel17.TabIndex = 400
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
        Label10.Size = New Size(98, 14)
        Label10.TabIndex = 466
        Label10.Text = "Qualified dividends"
        ' 
        ' Panel19
        ' 
        Panel19.BackColor = Color.Transparent
        Panel19.BorderStyle = BorderStyle.FixedSingle
        Panel19.Controls.Add(Label47)
        Panel19.Controls.Add(Label49)
        Panel19.Controls.Add(txtCountryPossession)
        Panel19.Location = New Point(508, 320)
        Panel19.Margin = New Padding(4, 4, 4, 4)
        Panel19.Name = "Panel19"
        Panel19.Size = New Size(173, 54)
        Panel19.TabIndex = 700
        ' 
        ' txtAmtQualifiedDividends
        ' 
        txtAmtQualifiedDividends.AcceptsReturn = True
        txtAmtQualifiedDividends.BackColor = Color.White
        txtAmtQualifiedDividends.BorderStyle = BorderStyle.None
        txtAmtQualifiedDividends.Cursor = Cursors.IBeam
        txtAmtQualifiedDividends.Font = New Font("Courier New", 9F)
        txtAmtQualifiedDividends.ForeColor = SystemColors.WindowText
        txtAmtQualifiedDividends.Location = New Point(21, 22)
        txtAmtQualifiedDividends.Margin = New Padding(4, 4, 4, 4)
        txtAmtQualifiedDividends.MaxLength = 13
        txtAmtQualifiedDividends.Name = "txtAmtQualifiedDividends"
        txtAmtQualifiedDividends.RightToLeft = RightToLeft.No
        txtAmtQualifiedDividends.Size = New Size(129, 14)
        txtAmtQualifiedDividends.TabIndex = 4
        txtAmtQualifiedDividends.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label73
        ' 
        Label73.BackColor = Color.Transparent
        Label73.Font = New Font("Arial", 8F)
        Label73.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label73.Location = New Point(3, 38)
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
        Label72.Location = New Point(3, 19)
        Label72.Margin = New Padding(4, 0, 4, 0)
        Label72.Name = "Label72"
        Label72.RightToLeft = RightToLeft.No
        Label72.Size = New Size(17, 16)
        Label72.TabIndex = 429
        Label72.Text = "$"
        ' 
        ' Label70
        ' 
        Label70.AutoSize = True
        Label70.BackColor = Color.Transparent
        Label70.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label70.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label70.Location = New Point(0, 1)
        Label70.Margin = New Padding(4, 0, 4, 0)
        Label70.Name = "Label70"
        Label70.RightToLeft = RightToLeft.No
        Label70.Size = New Size(19, 14)
        Label70.TabIndex = 370
        Label70.Text = "16"
        ' 
        ' Label71
        ' 
        Label71.AutoSize = True
        Label71.BackColor = Color.Transparent
        Label71.Font = New Font("Arial", 7.8F)
        Label71.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label71.Location = New Point(19, 2)
        Label71.Margin = New Padding(4, 0, 4, 0)
        Label71.Name = "Label71"
        Label71.RightToLeft = RightToLeft.No
        Label71.Size = New Size(94, 14)
        Label71.TabIndex = 428
        Label71.Text = "State tax withheld"
        ' 
        ' Panel27
        ' 
        Panel27.BackColor = Color.Transparent
        Panel27.BorderStyle = BorderStyle.FixedSingle
        Panel27.Controls.Add(Label73)
        Panel27.Controls.Add(Label72)
        Panel27.Controls.Add(Label70)
        Panel27.Controls.Add(Label71)
        Panel27.Location = New Point(546, 467)
        Panel27.Margin = New Padding(4, 4, 4, 4)
        Panel27.Name = "Panel27"
        Panel27.Size = New Size(135, 58)
        Panel27.TabIndex = 1400
        ' 
        ' Label66
        ' 
        Label66.AutoSize = True
        Label66.BackColor = Color.Transparent
        Label66.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label66.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label66.Location = New Point(0, 1)
        Label66.Margin = New Padding(4, 0, 4, 0)
        Label66.Name = "Label66"
        Label66.RightToLeft = RightToLeft.No
        Label66.Size = New Size(19, 14)
        Label66.TabIndex = 370
        Label66.Text = "15"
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
        ' Panel26
        ' 
        Panel26.BackColor = Color.Transparent
        Panel26.BorderStyle = BorderStyle.FixedSingle
        Panel26.Controls.Add(Label66)
        Panel26.Controls.Add(Label69)
        Panel26.Location = New Point(393, 467)
        Panel26.Margin = New Padding(4, 4, 4, 4)
        Panel26.Name = "Panel26"
        Panel26.Size = New Size(154, 58)
        Panel26.TabIndex = 1300
        ' 
        ' Label67
        ' 
        Label67.AutoSize = True
        Label67.BackColor = Color.Transparent
        Label67.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label67.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label67.Location = New Point(0, 1)
        Label67.Margin = New Padding(4, 0, 4, 0)
        Label67.Name = "Label67"
        Label67.RightToLeft = RightToLeft.No
        Label67.Size = New Size(19, 14)
        Label67.TabIndex = 370
        Label67.Text = "14"
        ' 
        ' Label68
        ' 
        Label68.AutoSize = True
        Label68.BackColor = Color.Transparent
        Label68.Font = New Font("Arial", 7.8F)
        Label68.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label68.Location = New Point(19, 2)
        Label68.Margin = New Padding(4, 0, 4, 0)
        Label68.Name = "Label68"
        Label68.RightToLeft = RightToLeft.No
        Label68.Size = New Size(32, 14)
        Label68.TabIndex = 428
        Label68.Text = "State"
        ' 
        ' Panel25
        ' 
        Panel25.BackColor = Color.Transparent
        Panel25.BorderStyle = BorderStyle.FixedSingle
        Panel25.Controls.Add(Label67)
        Panel25.Controls.Add(Label68)
        Panel25.Location = New Point(340, 467)
        Panel25.Margin = New Padding(4, 4, 4, 4)
        Panel25.Name = "Panel25"
        Panel25.Size = New Size(55, 58)
        Panel25.TabIndex = 1200
        ' 
        ' Panel21
        ' 
        Panel21.BackColor = Color.Transparent
        Panel21.BorderStyle = BorderStyle.FixedSingle
        Panel21.Controls.Add(Label60)
        Panel21.Controls.Add(Label58)
        Panel21.Controls.Add(Label59)
        Panel21.Controls.Add(txtAmtBondInterest)
        Panel21.Location = New Point(508, 414)
        Panel21.Margin = New Padding(4, 4, 4, 4)
        Panel21.Name = "Panel21"
        Panel21.Size = New Size(173, 54)
        Panel21.TabIndex = 1100
        ' 
        ' Label60
        ' 
        Label60.BackColor = Color.Transparent
        Label60.Font = New Font("Arial", 8F)
        Label60.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label60.Location = New Point(3, 36)
        Label60.Margin = New Padding(4, 0, 4, 0)
        Label60.Name = "Label60"
        Label60.RightToLeft = RightToLeft.No
        Label60.Size = New Size(17, 16)
        Label60.TabIndex = 426
        Label60.Text = "$"
        ' 
        ' Label58
        ' 
        Label58.AutoSize = True
        Label58.BackColor = Color.Transparent
        Label58.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label58.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label58.Location = New Point(0, 1)
        Label58.Margin = New Padding(4, 0, 4, 0)
        Label58.Name = "Label58"
        Label58.RightToLeft = RightToLeft.No
        Label58.Size = New Size(19, 14)
        Label58.TabIndex = 370
        Label58.Text = "13"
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
        Label59.Size = New Size(137, 25)
        Label59.TabIndex = 428
        Label59.Text = "Specified private activity bond interest dividends"
        ' 
        ' txtAmtBondInterest
        ' 
        txtAmtBondInterest.AcceptsReturn = True
        txtAmtBondInterest.BackColor = Color.White
        txtAmtBondInterest.BorderStyle = BorderStyle.None
        txtAmtBondInterest.Cursor = Cursors.IBeam
        txtAmtBondInterest.Font = New Font("Courier New", 9F)
        txtAmtBondInterest.ForeColor = SystemColors.WindowText
        txtAmtBondInterest.Location = New Point(21, 34)
        txtAmtBondInterest.Margin = New Padding(4, 4, 4, 4)
        txtAmtBondInterest.MaxLength = 13
        txtAmtBondInterest.Name = "txtAmtBondInterest"
        txtAmtBondInterest.RightToLeft = RightToLeft.No
        txtAmtBondInterest.Size = New Size(129, 14)
        txtAmtBondInterest.TabIndex = 20
        txtAmtBondInterest.TextAlign = HorizontalAlignment.Right
        ' 
        ' Panel22
        ' 
        Panel22.BackColor = Color.Transparent
        Panel22.BorderStyle = BorderStyle.FixedSingle
        Panel22.Controls.Add(Label63)
        Panel22.Controls.Add(Label61)
        Panel22.Controls.Add(Label62)
        Panel22.Controls.Add(txtAmtExemptInterest)
        Panel22.Location = New Point(340, 414)
        Panel22.Margin = New Padding(4, 4, 4, 4)
        Panel22.Name = "Panel22"
        Panel22.Size = New Size(171, 54)
        Panel22.TabIndex = 1000
        ' 
        ' Label63
        ' 
        Label63.BackColor = Color.Transparent
        Label63.Font = New Font("Arial", 8F)
        Label63.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label63.Location = New Point(3, 36)
        Label63.Margin = New Padding(4, 0, 4, 0)
        Label63.Name = "Label63"
        Label63.RightToLeft = RightToLeft.No
        Label63.Size = New Size(17, 16)
        Label63.TabIndex = 426
        Label63.Text = "$"
        ' 
        ' Label61
        ' 
        Label61.AutoSize = True
        Label61.BackColor = Color.Transparent
        Label61.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label61.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label61.Location = New Point(0, 1)
        Label61.Margin = New Padding(4, 0, 4, 0)
        Label61.Name = "Label61"
        Label61.RightToLeft = RightToLeft.No
        Label61.Size = New Size(19, 14)
        Label61.TabIndex = 370
        Label61.Text = "12"
        ' 
        ' Label62
        ' 
        Label62.AutoSize = True
        Label62.BackColor = Color.Transparent
        Label62.Font = New Font("Arial", 7.8F)
        Label62.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label62.Location = New Point(19, 2)
        Label62.Margin = New Padding(4, 0, 4, 0)
        Label62.Name = "Label62"
        Label62.RightToLeft = RightToLeft.No
        Label62.Size = New Size(131, 14)
        Label62.TabIndex = 428
        Label62.Text = "Exempt-interest dividends"
        ' 
        ' txtAmtExemptInterest
        ' 
        txtAmtExemptInterest.AcceptsReturn = True
        txtAmtExemptInterest.BackColor = Color.White
        txtAmtExemptInterest.BorderStyle = BorderStyle.None
        txtAmtExemptInterest.Cursor = Cursors.IBeam
        txtAmtExemptInterest.Font = New Font("Courier New", 9F)
        txtAmtExemptInterest.ForeColor = SystemColors.WindowText
        txtAmtExemptInterest.Location = New Point(21, 34)
        txtAmtExemptInterest.Margin = New Padding(4, 4, 4, 4)
        txtAmtExemptInterest.MaxLength = 13
        txtAmtExemptInterest.Name = "txtAmtExemptInterest"
        txtAmtExemptInterest.RightToLeft = RightToLeft.No
        txtAmtExemptInterest.Size = New Size(129, 14)
        txtAmtExemptInterest.TabIndex = 19
        txtAmtExemptInterest.TextAlign = HorizontalAlignment.Right
        ' 
        ' Panel4
        ' 
        Panel4.BorderStyle = BorderStyle.FixedSingle
        Panel4.Controls.Add(Label10)
        Panel4.Controls.Add(Label11)
        Panel4.Controls.Add(txtAmtQualifiedDividends)
        Panel4.Controls.Add(Label12)
        Panel4.Location = New Point(340, 76)
        Panel4.Margin = New Padding(4, 4, 4, 4)
        Panel4.Name = "Panel4"
        Panel4.Size = New Size(171, 42)
        Panel4.TabIndex = 110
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
        Label11.Size = New Size(20, 14)
        Label11.TabIndex = 467
        Label11.Text = "1b"
        ' 
        ' txtRecipientNameSuffix
        ' 
        txtRecipientNameSuffix.AcceptsReturn = True
        txtRecipientNameSuffix.BackColor = Color.White
        txtRecipientNameSuffix.BorderStyle = BorderStyle.None
        txtRecipientNameSuffix.Cursor = Cursors.IBeam
        txtRecipientNameSuffix.Font = New Font("Courier New", 9F)
        txtRecipientNameSuffix.ForeColor = SystemColors.WindowText
        txtRecipientNameSuffix.Location = New Point(301, 19)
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
        txtRecipientNameFirst.Size = New Size(133, 14)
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
        txtRecipientNameLast.Location = New Point(162, 19)
        txtRecipientNameLast.Margin = New Padding(4, 4, 4, 4)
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
        txtRecipientNameMiddleInitial.Cursor = Cursors.IBeam
        txtRecipientNameMiddleInitial.Font = New Font("Courier New", 9F)
        txtRecipientNameMiddleInitial.ForeColor = SystemColors.WindowText
        txtRecipientNameMiddleInitial.Location = New Point(140, 19)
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
        Panel14.Controls.Add(Label9)
        Panel14.Controls.Add(Label31)
        Panel14.Controls.Add(Label23)
        Panel14.Controls.Add(txtAmtTotalDividends)
        Panel14.Location = New Point(340, 34)
        Panel14.Margin = New Padding(4, 4, 4, 4)
        Panel14.Name = "Panel14"
        Panel14.Size = New Size(171, 43)
        Panel14.TabIndex = 100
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
        Label9.Size = New Size(121, 14)
        Label9.TabIndex = 464
        Label9.Text = "Total ordinary dividends"
        ' 
        ' Label31
        ' 
        Label31.BackColor = Color.Transparent
        Label31.Font = New Font("Arial", 8F)
        Label31.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label31.Location = New Point(3, 23)
        Label31.Margin = New Padding(4, 0, 4, 0)
        Label31.Name = "Label31"
        Label31.RightToLeft = RightToLeft.No
        Label31.Size = New Size(17, 16)
        Label31.TabIndex = 466
        Label31.Text = "$"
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
        Label23.TabIndex = 465
        Label23.Text = "1a"
        ' 
        ' txtAmtTotalDividends
        ' 
        txtAmtTotalDividends.AcceptsReturn = True
        txtAmtTotalDividends.BackColor = Color.White
        txtAmtTotalDividends.BorderStyle = BorderStyle.None
        txtAmtTotalDividends.Cursor = Cursors.IBeam
        txtAmtTotalDividends.Font = New Font("Courier New", 9F)
        txtAmtTotalDividends.ForeColor = SystemColors.WindowText
        txtAmtTotalDividends.Location = New Point(21, 22)
        txtAmtTotalDividends.Margin = New Padding(4, 4, 4, 4)
        txtAmtTotalDividends.MaxLength = 13
        txtAmtTotalDividends.Name = "txtAmtTotalDividends"
        txtAmtTotalDividends.RightToLeft = RightToLeft.No
        txtAmtTotalDividends.Size = New Size(129, 14)
        txtAmtTotalDividends.TabIndex = 3
        txtAmtTotalDividends.TextAlign = HorizontalAlignment.Right
        ' 
        ' txtTaxpayerNo
        ' 
        txtTaxpayerNo.AcceptsReturn = True
        txtTaxpayerNo.BackColor = Color.White
        txtTaxpayerNo.BorderStyle = BorderStyle.None
        txtTaxpayerNo.Cursor = Cursors.IBeam
        txtTaxpayerNo.Font = New Font("Courier New", 9F, FontStyle.Bold)
        txtTaxpayerNo.ForeColor = SystemColors.WindowText
        txtTaxpayerNo.Location = New Point(14, 38)
        txtTaxpayerNo.Margin = New Padding(4, 4, 4, 4)
        txtTaxpayerNo.MaxLength = 13
        txtTaxpayerNo.Name = "txtTaxpayerNo"
        txtTaxpayerNo.RightToLeft = RightToLeft.No
        txtTaxpayerNo.Size = New Size(129, 14)
        txtTaxpayerNo.TabIndex = 463
        txtTaxpayerNo.TabStop = False
        txtTaxpayerNo.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtCompanyName
        ' 
        txtCompanyName.AcceptsReturn = True
        txtCompanyName.BackColor = Color.White
        txtCompanyName.BorderStyle = BorderStyle.None
        txtCompanyName.Cursor = Cursors.IBeam
        txtCompanyName.Font = New Font("Courier New", 9F)
        txtCompanyName.ForeColor = SystemColors.WindowText
        txtCompanyName.Location = New Point(4, 38)
        txtCompanyName.Margin = New Padding(4, 4, 4, 4)
        txtCompanyName.MaxLength = 0
        txtCompanyName.Name = "txtCompanyName"
        txtCompanyName.ReadOnly = True
        txtCompanyName.RightToLeft = RightToLeft.No
        txtCompanyName.Size = New Size(321, 14)
        txtCompanyName.TabIndex = 489
        txtCompanyName.TabStop = False
        ' 
        ' Panel6
        ' 
        Panel6.BackColor = Color.Transparent
        Panel6.BorderStyle = BorderStyle.FixedSingle
        Panel6.Controls.Add(Label32)
        Panel6.Controls.Add(Label15)
        Panel6.Controls.Add(Panel3)
        Panel6.Controls.Add(chkIsFatcaFilingRequirement)
        Panel6.Controls.Add(txtAccountNumber)
        Panel6.Controls.Add(Label38)
        Panel6.Controls.Add(Panel28)
        Panel6.Location = New Point(4, 414)
        Panel6.Margin = New Padding(4, 4, 4, 4)
        Panel6.Name = "Panel6"
        Panel6.Size = New Size(337, 111)
        Panel6.TabIndex = 10
        ' 
        ' Label32
        ' 
        Label32.BackColor = Color.Transparent
        Label32.Font = New Font("Arial", 7.8F)
        Label32.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label32.Location = New Point(267, 2)
        Label32.Margin = New Padding(4, 0, 4, 0)
        Label32.Name = "Label32"
        Label32.RightToLeft = RightToLeft.No
        Label32.Size = New Size(66, 29)
        Label32.TabIndex = 400
        Label32.Text = "FATCA filing requirement"
        Label32.TextAlign = ContentAlignment.TopCenter
        ' 
        ' Label15
        ' 
        Label15.AutoSize = True
        Label15.BackColor = Color.Transparent
        Label15.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label15.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label15.Location = New Point(254, 1)
        Label15.Margin = New Padding(4, 0, 4, 0)
        Label15.Name = "Label15"
        Label15.RightToLeft = RightToLeft.No
        Label15.Size = New Size(18, 14)
        Label15.TabIndex = 503
        Label15.Text = "11"
        ' 
        ' Panel3
        ' 
        Panel3.BackColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Panel3.BorderStyle = BorderStyle.FixedSingle
        Panel3.Location = New Point(0, -1)
        Panel3.Margin = New Padding(4, 4, 4, 4)
        Panel3.Name = "Panel3"
        Panel3.Size = New Size(254, 54)
        Panel3.TabIndex = 502
        ' 
        ' chkIsFatcaFilingRequirement
        ' 
        chkIsFatcaFilingRequirement.AutoSize = True
        chkIsFatcaFilingRequirement.Font = New Font("Courier New", 9.75F)
        chkIsFatcaFilingRequirement.Location = New Point(288, 34)
        chkIsFatcaFilingRequirement.Margin = New Padding(4, 4, 4, 4)
        chkIsFatcaFilingRequirement.Name = "chkIsFatcaFilingRequirement"
        chkIsFatcaFilingRequirement.Size = New Size(15, 14)
        chkIsFatcaFilingRequirement.TabIndex = 1
        chkIsFatcaFilingRequirement.UseVisualStyleBackColor = True
        ' 
        ' txtAccountNumber
        ' 
        txtAccountNumber.AcceptsReturn = True
        txtAccountNumber.BackColor = Color.White
        txtAccountNumber.BorderStyle = BorderStyle.None
        txtAccountNumber.Cursor = Cursors.IBeam
        txtAccountNumber.Font = New Font("Courier New", 9F)
        txtAccountNumber.ForeColor = SystemColors.WindowText
        txtAccountNumber.Location = New Point(4, 89)
        txtAccountNumber.Margin = New Padding(4, 4, 4, 4)
        txtAccountNumber.MaxLength = 20
        txtAccountNumber.Name = "txtAccountNumber"
        txtAccountNumber.RightToLeft = RightToLeft.No
        txtAccountNumber.Size = New Size(234, 14)
        txtAccountNumber.TabIndex = 0
        ' 
        ' Label38
        ' 
        Label38.AutoSize = True
        Label38.BackColor = Color.Transparent
        Label38.Font = New Font("Arial", 7.8F)
        Label38.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label38.Location = New Point(3, 56)
        Label38.Margin = New Padding(4, 0, 4, 0)
        Label38.Name = "Label38"
        Label38.RightToLeft = RightToLeft.No
        Label38.Size = New Size(175, 14)
        Label38.TabIndex = 455
        Label38.Text = "Account number (see instructions)"
        ' 
        ' Panel28
        ' 
        Panel28.BackColor = Color.Transparent
        Panel28.BorderStyle = BorderStyle.FixedSingle
        Panel28.Controls.Add(chkIsSecondTaxIdNotice)
        Panel28.Controls.Add(Label29)
        Panel28.Location = New Point(253, 52)
        Panel28.Margin = New Padding(4, 4, 4, 4)
        Panel28.Name = "Panel28"
        Panel28.Size = New Size(83, 58)
        Panel28.TabIndex = 15
        ' 
        ' chkIsSecondTaxIdNotice
        ' 
        chkIsSecondTaxIdNotice.AutoSize = True
        chkIsSecondTaxIdNotice.Font = New Font("Courier New", 9.75F)
        chkIsSecondTaxIdNotice.Location = New Point(32, 33)
        chkIsSecondTaxIdNotice.Margin = New Padding(4, 4, 4, 4)
        chkIsSecondTaxIdNotice.Name = "chkIsSecondTaxIdNotice"
        chkIsSecondTaxIdNotice.Size = New Size(15, 14)
        chkIsSecondTaxIdNotice.TabIndex = 2
        chkIsSecondTaxIdNotice.UseVisualStyleBackColor = True
        ' 
        ' Label29
        ' 
        Label29.BackColor = Color.Transparent
        Label29.Font = New Font("Arial", 7.8F)
        Label29.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label29.Location = New Point(2, 2)
        Label29.Margin = New Padding(4, 0, 4, 0)
        Label29.Name = "Label29"
        Label29.RightToLeft = RightToLeft.No
        Label29.Size = New Size(74, 14)
        Label29.TabIndex = 400
        Label29.Text = "2nd TIN not."
        Label29.TextAlign = ContentAlignment.TopCenter
        ' 
        ' Panel5
        ' 
        Panel5.BackColor = Color.Transparent
        Panel5.BorderStyle = BorderStyle.FixedSingle
        Panel5.Controls.Add(txtRecipientNameFirst)
        Panel5.Controls.Add(txtCompanyName)
        Panel5.Controls.Add(txtRecipientNameSuffix)
        Panel5.Controls.Add(Label43)
        Panel5.Controls.Add(txtRecipientNameLast)
        Panel5.Controls.Add(txtRecipientNameMiddleInitial)
        Panel5.Location = New Point(4, 239)
        Panel5.Margin = New Padding(4, 4, 4, 4)
        Panel5.Name = "Panel5"
        Panel5.Size = New Size(337, 61)
        Panel5.TabIndex = 514
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.BackColor = Color.Transparent
        Label1.Font = New Font("Arial", 8.25F)
        Label1.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label1.Location = New Point(14, 21)
        Label1.Margin = New Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.RightToLeft = RightToLeft.No
        Label1.Size = New Size(31, 14)
        Label1.TabIndex = 360
        Label1.Text = "Form"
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
        Label26.Text = "PAYER'S  TIN "
        ' 
        ' Panel9
        ' 
        Panel9.BackColor = Color.Transparent
        Panel9.BorderStyle = BorderStyle.FixedSingle
        Panel9.Controls.Add(txtTaxpayerNo)
        Panel9.Controls.Add(Label26)
        Panel9.Location = New Point(4, 158)
        Panel9.Margin = New Padding(4, 4, 4, 4)
        Panel9.Name = "Panel9"
        Panel9.Size = New Size(169, 83)
        Panel9.TabIndex = 518
        ' 
        ' txtFederalNum
        ' 
        txtFederalNum.AcceptsReturn = True
        txtFederalNum.BackColor = Color.White
        txtFederalNum.BorderStyle = BorderStyle.None
        txtFederalNum.Cursor = Cursors.IBeam
        txtFederalNum.Font = New Font("Courier New", 9F, FontStyle.Bold)
        txtFederalNum.ForeColor = SystemColors.WindowText
        txtFederalNum.Location = New Point(14, 38)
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
        Label33.Size = New Size(89, 14)
        Label33.TabIndex = 461
        Label33.Text = "RECIPIENT'S  TIN "
        ' 
        ' Panel10
        ' 
        Panel10.BackColor = Color.Transparent
        Panel10.BorderStyle = BorderStyle.FixedSingle
        Panel10.Controls.Add(txtFederalNum)
        Panel10.Controls.Add(Label33)
        Panel10.Location = New Point(172, 158)
        Panel10.Margin = New Padding(4, 4, 4, 4)
        Panel10.Name = "Panel10"
        Panel10.Size = New Size(169, 83)
        Panel10.TabIndex = 536
        ' 
        ' txtRecipientAddressLine1
        ' 
        txtRecipientAddressLine1.AcceptsReturn = True
        txtRecipientAddressLine1.BackColor = Color.White
        txtRecipientAddressLine1.BorderStyle = BorderStyle.None
        txtRecipientAddressLine1.Cursor = Cursors.IBeam
        txtRecipientAddressLine1.Font = New Font("Courier New", 9F)
        txtRecipientAddressLine1.ForeColor = SystemColors.WindowText
        txtRecipientAddressLine1.Location = New Point(4, 20)
        txtRecipientAddressLine1.Margin = New Padding(4, 4, 4, 4)
        txtRecipientAddressLine1.MaxLength = 0
        txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        txtRecipientAddressLine1.ReadOnly = True
        txtRecipientAddressLine1.RightToLeft = RightToLeft.No
        txtRecipientAddressLine1.Size = New Size(321, 14)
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
        txtRecipientAddressLine2.Location = New Point(4, 38)
        txtRecipientAddressLine2.Margin = New Padding(4, 4, 4, 4)
        txtRecipientAddressLine2.MaxLength = 0
        txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        txtRecipientAddressLine2.ReadOnly = True
        txtRecipientAddressLine2.RightToLeft = RightToLeft.No
        txtRecipientAddressLine2.Size = New Size(321, 14)
        txtRecipientAddressLine2.TabIndex = 486
        txtRecipientAddressLine2.TabStop = False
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
        ' Panel16
        ' 
        Panel16.BackColor = Color.Transparent
        Panel16.BorderStyle = BorderStyle.FixedSingle
        Panel16.Controls.Add(txtRecipientAddressLine1)
        Panel16.Controls.Add(txtRecipientAddressLine2)
        Panel16.Controls.Add(Label56)
        Panel16.Location = New Point(4, 299)
        Panel16.Margin = New Padding(4, 4, 4, 4)
        Panel16.Name = "Panel16"
        Panel16.Size = New Size(337, 59)
        Panel16.TabIndex = 537
        ' 
        ' Panel24
        ' 
        Panel24.BackColor = Color.Transparent
        Panel24.BorderStyle = BorderStyle.FixedSingle
        Panel24.Controls.Add(Panel32)
        Panel24.Controls.Add(Label80)
        Panel24.Controls.Add(Label1)
        Panel24.Controls.Add(Label22)
        Panel24.Controls.Add(Label19)
        Panel24.Location = New Point(508, 34)
        Panel24.Margin = New Padding(4, 4, 4, 4)
        Panel24.Name = "Panel24"
        Panel24.Size = New Size(134, 85)
        Panel24.TabIndex = 529
        ' 
        ' Panel32
        ' 
        Panel32.BackColor = Color.Transparent
        Panel32.BorderStyle = BorderStyle.FixedSingle
        Panel32.Controls.Add(txtYear)
        Panel32.Controls.Add(Label82)
        Panel32.Location = New Point(-1, 52)
        Panel32.Margin = New Padding(4, 4, 4, 4)
        Panel32.Name = "Panel32"
        Panel32.Size = New Size(134, 31)
        Panel32.TabIndex = 1842
        ' 
        ' txtYear
        ' 
        txtYear.BackColor = Color.White
        txtYear.BorderStyle = BorderStyle.None
        txtYear.Cursor = Cursors.IBeam
        txtYear.Font = New Font("Courier New", 11.25F, FontStyle.Bold)
        txtYear.ForeColor = SystemColors.WindowText
        txtYear.Location = New Point(35, 14)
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
        Label82.Location = New Point(1, 0)
        Label82.Margin = New Padding(4, 0, 4, 0)
        Label82.Name = "Label82"
        Label82.RightToLeft = RightToLeft.No
        Label82.Size = New Size(129, 13)
        Label82.TabIndex = 475
        Label82.Text = "For calendar year"
        Label82.TextAlign = ContentAlignment.TopCenter
        ' 
        ' Label80
        ' 
        Label80.BackColor = Color.Transparent
        Label80.Font = New Font("Arial", 7.8F)
        Label80.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label80.Location = New Point(3, 38)
        Label80.Margin = New Padding(4, 0, 4, 0)
        Label80.Name = "Label80"
        Label80.RightToLeft = RightToLeft.No
        Label80.Size = New Size(127, 13)
        Label80.TabIndex = 1841
        Label80.Text = "(Rev. January 2024)"
        Label80.TextAlign = ContentAlignment.TopCenter
        ' 
        ' Label22
        ' 
        Label22.AutoSize = True
        Label22.BackColor = Color.Transparent
        Label22.Font = New Font("Arial", 12F, FontStyle.Bold)
        Label22.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label22.Location = New Point(45, 16)
        Label22.Margin = New Padding(4, 0, 4, 0)
        Label22.Name = "Label22"
        Label22.RightToLeft = RightToLeft.No
        Label22.Size = New Size(77, 19)
        Label22.TabIndex = 362
        Label22.Text = "1099-DIV"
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
        Label19.Size = New Size(130, 13)
        Label19.TabIndex = 475
        Label19.Text = "OMB No. 1545-0110"
        Label19.TextAlign = ContentAlignment.TopCenter
        ' 
        ' txtFilerName
        ' 
        txtFilerName.AcceptsReturn = True
        txtFilerName.BackColor = Color.White
        txtFilerName.BorderStyle = BorderStyle.None
        txtFilerName.Cursor = Cursors.IBeam
        txtFilerName.Font = New Font("Courier New", 9F)
        txtFilerName.ForeColor = SystemColors.WindowText
        txtFilerName.Location = New Point(4, 34)
        txtFilerName.Margin = New Padding(4, 4, 4, 4)
        txtFilerName.MaxLength = 0
        txtFilerName.Name = "txtFilerName"
        txtFilerName.ReadOnly = True
        txtFilerName.RightToLeft = RightToLeft.No
        txtFilerName.Size = New Size(321, 14)
        txtFilerName.TabIndex = 343
        txtFilerName.TabStop = False
        ' 
        ' txtFilerAddressLine2
        ' 
        txtFilerAddressLine2.AcceptsReturn = True
        txtFilerAddressLine2.BackColor = Color.White
        txtFilerAddressLine2.BorderStyle = BorderStyle.None
        txtFilerAddressLine2.Cursor = Cursors.IBeam
        txtFilerAddressLine2.Font = New Font("Courier New", 9F)
        txtFilerAddressLine2.ForeColor = SystemColors.WindowText
        txtFilerAddressLine2.Location = New Point(4, 68)
        txtFilerAddressLine2.Margin = New Padding(4, 4, 4, 4)
        txtFilerAddressLine2.MaxLength = 0
        txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        txtFilerAddressLine2.ReadOnly = True
        txtFilerAddressLine2.RightToLeft = RightToLeft.No
        txtFilerAddressLine2.Size = New Size(321, 14)
        txtFilerAddressLine2.TabIndex = 345
        txtFilerAddressLine2.TabStop = False
        ' 
        ' Panel12
        ' 
        Panel12.BackColor = Color.Transparent
        Panel12.BorderStyle = BorderStyle.FixedSingle
        Panel12.Controls.Add(Label46)
        Panel12.Controls.Add(Label24_17)
        Panel12.Controls.Add(Label20)
        Panel12.Controls.Add(txtAmtNonDividend)
        Panel12.Location = New Point(340, 239)
        Panel12.Margin = New Padding(4, 4, 4, 4)
        Panel12.Name = "Panel12"
        Panel12.Size = New Size(171, 41)
        Panel12.TabIndex = 300
        ' 
        ' Label46
        ' 
        Label46.AutoSize = True
        Label46.BackColor = Color.Transparent
        Label46.Font = New Font("Arial", 7.8F)
        Label46.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label46.Location = New Point(19, 2)
        Label46.Margin = New Padding(4, 0, 4, 0)
        Label46.Name = "Label46"
        Label46.RightToLeft = RightToLeft.No
        Label46.Size = New Size(127, 14)
        Label46.TabIndex = 429
        Label46.Text = "Nondividend distributions"
        ' 
        ' Label24_17
        ' 
        Label24_17.BackColor = Color.Transparent
        Label24_17.Font = New Font("Arial", 8F)
        Label24_17.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_17.Location = New Point(3, 22)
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
        Label20.Location = New Point(0, 1)
        Label20.Margin = New Padding(4, 0, 4, 0)
        Label20.Name = "Label20"
        Label20.RightToLeft = RightToLeft.No
        Label20.Size = New Size(17, 16)
        Label20.TabIndex = 370
        Label20.Text = "3"
        ' 
        ' txtAmtNonDividend
        ' 
        txtAmtNonDividend.AcceptsReturn = True
        txtAmtNonDividend.BackColor = Color.White
        txtAmtNonDividend.BorderStyle = BorderStyle.None
        txtAmtNonDividend.Cursor = Cursors.IBeam
        txtAmtNonDividend.Font = New Font("Courier New", 9F)
        txtAmtNonDividend.ForeColor = SystemColors.WindowText
        txtAmtNonDividend.Location = New Point(21, 22)
        txtAmtNonDividend.Margin = New Padding(4, 4, 4, 4)
        txtAmtNonDividend.MaxLength = 13
        txtAmtNonDividend.Name = "txtAmtNonDividend"
        txtAmtNonDividend.RightToLeft = RightToLeft.No
        txtAmtNonDividend.Size = New Size(129, 14)
        txtAmtNonDividend.TabIndex = 11
        txtAmtNonDividend.TextAlign = HorizontalAlignment.Right
        ' 
        ' txtFilerAddressLine1
        ' 
        txtFilerAddressLine1.AcceptsReturn = True
        txtFilerAddressLine1.BackColor = Color.White
        txtFilerAddressLine1.BorderStyle = BorderStyle.None
        txtFilerAddressLine1.Cursor = Cursors.IBeam
        txtFilerAddressLine1.Font = New Font("Courier New", 9F)
        txtFilerAddressLine1.ForeColor = SystemColors.WindowText
        txtFilerAddressLine1.Location = New Point(4, 51)
        txtFilerAddressLine1.Margin = New Padding(4, 4, 4, 4)
        txtFilerAddressLine1.MaxLength = 0
        txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        txtFilerAddressLine1.ReadOnly = True
        txtFilerAddressLine1.RightToLeft = RightToLeft.No
        txtFilerAddressLine1.Size = New Size(321, 14)
        txtFilerAddressLine1.TabIndex = 344
        txtFilerAddressLine1.TabStop = False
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
        txtFilerAddressCityStateZip.Size = New Size(321, 14)
        txtFilerAddressCityStateZip.TabIndex = 346
        txtFilerAddressCityStateZip.TabStop = False
        ' 
        ' Panel1
        ' 
        Panel1.BorderStyle = BorderStyle.FixedSingle
        Panel1.Controls.Add(Label27)
        Panel1.Controls.Add(Label30)
        Panel1.Controls.Add(Label14)
        Panel1.Controls.Add(txtAmtTotalCapital)
        Panel1.Location = New Point(340, 116)
        Panel1.Margin = New Padding(4, 4, 4, 4)
        Panel1.Name = "Panel1"
        Panel1.Size = New Size(171, 43)
        Panel1.TabIndex = 210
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
        Label27.Size = New Size(112, 14)
        Label27.TabIndex = 432
        Label27.Text = "Total capital gain distr."
        ' 
        ' Label30
        ' 
        Label30.BackColor = Color.Transparent
        Label30.Font = New Font("Arial", 8F)
        Label30.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label30.Location = New Point(3, 23)
        Label30.Margin = New Padding(4, 0, 4, 0)
        Label30.Name = "Label30"
        Label30.RightToLeft = RightToLeft.No
        Label30.Size = New Size(17, 16)
        Label30.TabIndex = 431
        Label30.Text = "$"
        ' 
        ' Label14
        ' 
        Label14.AutoSize = True
        Label14.BackColor = Color.Transparent
        Label14.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label14.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label14.Location = New Point(0, 1)
        Label14.Margin = New Padding(4, 0, 4, 0)
        Label14.Name = "Label14"
        Label14.RightToLeft = RightToLeft.No
        Label14.Size = New Size(19, 14)
        Label14.TabIndex = 430
        Label14.Text = "2a"
        ' 
        ' txtAmtTotalCapital
        ' 
        txtAmtTotalCapital.AcceptsReturn = True
        txtAmtTotalCapital.BackColor = Color.White
        txtAmtTotalCapital.BorderStyle = BorderStyle.None
        txtAmtTotalCapital.Cursor = Cursors.IBeam
        txtAmtTotalCapital.Font = New Font("Courier New", 9F)
        txtAmtTotalCapital.ForeColor = SystemColors.WindowText
        txtAmtTotalCapital.Location = New Point(21, 22)
        txtAmtTotalCapital.Margin = New Padding(4, 4, 4, 4)
        txtAmtTotalCapital.MaxLength = 13
        txtAmtTotalCapital.Name = "txtAmtTotalCapital"
        txtAmtTotalCapital.RightToLeft = RightToLeft.No
        txtAmtTotalCapital.Size = New Size(129, 14)
        txtAmtTotalCapital.TabIndex = 5
        txtAmtTotalCapital.TextAlign = HorizontalAlignment.Right
        ' 
        ' chkIsCorrected
        ' 
        chkIsCorrected.AutoSize = True
        chkIsCorrected.Font = New Font("Courier New", 9.75F)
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
        chkIsVoid.Font = New Font("Courier New", 9.75F)
        chkIsVoid.Location = New Point(232, 14)
        chkIsVoid.Margin = New Padding(4, 4, 4, 4)
        chkIsVoid.Name = "chkIsVoid"
        chkIsVoid.Size = New Size(15, 14)
        chkIsVoid.TabIndex = 511
        chkIsVoid.TabStop = False
        chkIsVoid.UseVisualStyleBackColor = True
        ' 
        ' lblInstruction
        ' 
        lblInstruction.AutoSize = True
        lblInstruction.BackColor = Color.Transparent
        lblInstruction.Cursor = Cursors.Hand
        lblInstruction.Font = New Font("Arial", 10.8F, FontStyle.Bold Or FontStyle.Underline)
        lblInstruction.ForeColor = Color.Blue
        lblInstruction.Location = New Point(4, 530)
        lblInstruction.Margin = New Padding(4, 0, 4, 0)
        lblInstruction.Name = "lblInstruction"
        lblInstruction.RightToLeft = RightToLeft.No
        lblInstruction.Size = New Size(244, 18)
        lblInstruction.TabIndex = 510
        lblInstruction.Text = "Official 1099-DIV  IRS Instructions"
        ' 
        ' lbNotice
        ' 
        lbNotice.BackColor = Color.Transparent
        lbNotice.Font = New Font("Arial", 9F)
        lbNotice.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        lbNotice.Location = New Point(700, 233)
        lbNotice.Margin = New Padding(4, 0, 4, 0)
        lbNotice.Name = "lbNotice"
        lbNotice.RightToLeft = RightToLeft.No
        lbNotice.Size = New Size(105, 156)
        lbNotice.TabIndex = 509
        lbNotice.Text = "For Privacy Act and Paperwork Reduction Act Notice, see the 2020 General Instructions for Certain Information Returns." & vbCrLf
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
        Label36.TabIndex = 508
        Label36.Text = "VOID"
        ' 
        ' Label2
        ' 
        Label2.BackColor = Color.Transparent
        Label2.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label2.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label2.Location = New Point(59, 7)
        Label2.Margin = New Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.RightToLeft = RightToLeft.No
        Label2.Size = New Size(127, 26)
        Label2.TabIndex = 503
        Label2.Text = "1099-DIV"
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
        Label3.TabIndex = 502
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
        Label4.TabIndex = 505
        Label4.Text = "CORRECTED"
        ' 
        ' Label8
        ' 
        Label8.BackColor = Color.Transparent
        Label8.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label8.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label8.Location = New Point(641, 46)
        Label8.Margin = New Padding(4, 0, 4, 0)
        Label8.Name = "Label8"
        Label8.RightToLeft = RightToLeft.No
        Label8.Size = New Size(169, 61)
        Label8.TabIndex = 504
        Label8.Text = "Dividends and Distributions"
        Label8.TextAlign = ContentAlignment.TopRight
        ' 
        ' txtFilerPhone
        ' 
        txtFilerPhone.AcceptsReturn = True
        txtFilerPhone.BackColor = Color.White
        txtFilerPhone.BorderStyle = BorderStyle.None
        txtFilerPhone.Cursor = Cursors.IBeam
        txtFilerPhone.Font = New Font("Courier New", 9F)
        txtFilerPhone.ForeColor = SystemColors.WindowText
        txtFilerPhone.Location = New Point(4, 103)
        txtFilerPhone.Margin = New Padding(4, 4, 4, 4)
        txtFilerPhone.MaxLength = 0
        txtFilerPhone.Name = "txtFilerPhone"
        txtFilerPhone.ReadOnly = True
        txtFilerPhone.RightToLeft = RightToLeft.No
        txtFilerPhone.Size = New Size(321, 14)
        txtFilerPhone.TabIndex = 347
        txtFilerPhone.TabStop = False
        ' 
        ' Panel11
        ' 
        Panel11.BackColor = Color.Transparent
        Panel11.BorderStyle = BorderStyle.FixedSingle
        Panel11.Controls.Add(Label17)
        Panel11.Controls.Add(Label16)
        Panel11.Controls.Add(Label13)
        Panel11.Controls.Add(txtAmtSec1202Gain)
        Panel11.Location = New Point(340, 158)
        Panel11.Margin = New Padding(4, 4, 4, 4)
        Panel11.Name = "Panel11"
        Panel11.Size = New Size(171, 41)
        Panel11.TabIndex = 230
        ' 
        ' Label17
        ' 
        Label17.AutoSize = True
        Label17.BackColor = Color.Transparent
        Label17.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label17.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label17.Location = New Point(0, 1)
        Label17.Margin = New Padding(4, 0, 4, 0)
        Label17.Name = "Label17"
        Label17.RightToLeft = RightToLeft.No
        Label17.Size = New Size(19, 14)
        Label17.TabIndex = 464
        Label17.Text = "2c"
        ' 
        ' Label16
        ' 
        Label16.BackColor = Color.Transparent
        Label16.Font = New Font("Arial", 8F)
        Label16.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label16.Location = New Point(3, 22)
        Label16.Margin = New Padding(4, 0, 4, 0)
        Label16.Name = "Label16"
        Label16.RightToLeft = RightToLeft.No
        Label16.Size = New Size(17, 16)
        Label16.TabIndex = 462
        Label16.Text = "$"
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
        Label13.Size = New Size(93, 14)
        Label13.TabIndex = 429
        Label13.Text = "Section 1202 gain"
        ' 
        ' txtAmtSec1202Gain
        ' 
        txtAmtSec1202Gain.AcceptsReturn = True
        txtAmtSec1202Gain.BackColor = Color.White
        txtAmtSec1202Gain.BorderStyle = BorderStyle.None
        txtAmtSec1202Gain.Cursor = Cursors.IBeam
        txtAmtSec1202Gain.Font = New Font("Courier New", 9F)
        txtAmtSec1202Gain.ForeColor = SystemColors.WindowText
        txtAmtSec1202Gain.Location = New Point(21, 22)
        txtAmtSec1202Gain.Margin = New Padding(4, 4, 4, 4)
        txtAmtSec1202Gain.MaxLength = 13
        txtAmtSec1202Gain.Name = "txtAmtSec1202Gain"
        txtAmtSec1202Gain.RightToLeft = RightToLeft.No
        txtAmtSec1202Gain.Size = New Size(129, 14)
        txtAmtSec1202Gain.TabIndex = 7
        txtAmtSec1202Gain.TextAlign = HorizontalAlignment.Right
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
        Panel2.Margin = New Padding(4, 4, 4, 4)
        Panel2.Name = "Panel2"
        Panel2.Size = New Size(337, 126)
        Panel2.TabIndex = 513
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
        Label37.Size = New Size(319, 29)
        Label37.TabIndex = 507
        Label37.Text = "PAYER'S name, street address, city or town, state or province, country, ZIP or foreign postal code, and telephone no."
        ' 
        ' Label6
        ' 
        Label6.BackColor = Color.Transparent
        Label6.Font = New Font("Arial", 7.8F)
        Label6.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label6.Location = New Point(371, 529)
        Label6.Margin = New Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.RightToLeft = RightToLeft.No
        Label6.Size = New Size(312, 16)
        Label6.TabIndex = 507
        Label6.Text = "Department of the Treasury - Internal Revenue Service"
        Label6.TextAlign = ContentAlignment.TopRight
        ' 
        ' Panel15
        ' 
        Panel15.BackColor = Color.Transparent
        Panel15.BorderStyle = BorderStyle.FixedSingle
        Panel15.Controls.Add(Label41)
        Panel15.Controls.Add(txtRecipientAddressCityStateZip)
        Panel15.Location = New Point(4, 356)
        Panel15.Margin = New Padding(4, 4, 4, 4)
        Panel15.Name = "Panel15"
        Panel15.Size = New Size(337, 60)
        Panel15.TabIndex = 502
        ' 
        ' Label41
        ' 
        Label41.BackColor = Color.Transparent
        Label41.Font = New Font("Arial", 7.8F)
        Label41.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label41.Location = New Point(3, 2)
        Label41.Margin = New Padding(4, 0, 4, 0)
        Label41.Name = "Label41"
        Label41.RightToLeft = RightToLeft.No
        Label41.Size = New Size(319, 25)
        Label41.TabIndex = 490
        Label41.Text = "City or town, state or province, country, and ZIP or foreign postal code "
        ' 
        ' txtRecipientAddressCityStateZip
        ' 
        txtRecipientAddressCityStateZip.AcceptsReturn = True
        txtRecipientAddressCityStateZip.BackColor = Color.White
        txtRecipientAddressCityStateZip.BorderStyle = BorderStyle.None
        txtRecipientAddressCityStateZip.Cursor = Cursors.IBeam
        txtRecipientAddressCityStateZip.Font = New Font("Courier New", 9F)
        txtRecipientAddressCityStateZip.ForeColor = SystemColors.WindowText
        txtRecipientAddressCityStateZip.Location = New Point(4, 30)
        txtRecipientAddressCityStateZip.Margin = New Padding(4, 4, 4, 4)
        txtRecipientAddressCityStateZip.MaxLength = 0
        txtRecipientAddressCityStateZip.Name = "txtRecipientAddressCityStateZip"
        txtRecipientAddressCityStateZip.ReadOnly = True
        txtRecipientAddressCityStateZip.RightToLeft = RightToLeft.No
        txtRecipientAddressCityStateZip.Size = New Size(321, 14)
        txtRecipientAddressCityStateZip.TabIndex = 489
        txtRecipientAddressCityStateZip.TabStop = False
        ' 
        ' Panel29
        ' 
        Panel29.BorderStyle = BorderStyle.FixedSingle
        Panel29.Controls.Add(Label40)
        Panel29.Controls.Add(Label35)
        Panel29.Controls.Add(Label39)
        Panel29.Controls.Add(txtAmtSec1250Gain)
        Panel29.Location = New Point(508, 117)
        Panel29.Margin = New Padding(4, 4, 4, 4)
        Panel29.Name = "Panel29"
        Panel29.Size = New Size(173, 42)
        Panel29.TabIndex = 220
        ' 
        ' Label40
        ' 
        Label40.AutoSize = True
        Label40.BackColor = Color.Transparent
        Label40.Font = New Font("Arial", 7.8F)
        Label40.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label40.Location = New Point(19, 2)
        Label40.Margin = New Padding(4, 0, 4, 0)
        Label40.Name = "Label40"
        Label40.RightToLeft = RightToLeft.No
        Label40.Size = New Size(126, 14)
        Label40.TabIndex = 432
        Label40.Text = "Unrecap. Sec. 1250 gain"
        ' 
        ' Label35
        ' 
        Label35.BackColor = Color.Transparent
        Label35.Font = New Font("Arial", 8F)
        Label35.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label35.Location = New Point(3, 23)
        Label35.Margin = New Padding(4, 0, 4, 0)
        Label35.Name = "Label35"
        Label35.RightToLeft = RightToLeft.No
        Label35.Size = New Size(17, 16)
        Label35.TabIndex = 431
        Label35.Text = "$"
        ' 
        ' Label39
        ' 
        Label39.AutoSize = True
        Label39.BackColor = Color.Transparent
        Label39.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label39.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label39.Location = New Point(0, 1)
        Label39.Margin = New Padding(4, 0, 4, 0)
        Label39.Name = "Label39"
        Label39.RightToLeft = RightToLeft.No
        Label39.Size = New Size(20, 14)
        Label39.TabIndex = 430
        Label39.Text = "2b"
        ' 
        ' txtAmtSec1250Gain
        ' 
        txtAmtSec1250Gain.AcceptsReturn = True
        txtAmtSec1250Gain.BackColor = Color.White
        txtAmtSec1250Gain.BorderStyle = BorderStyle.None
        txtAmtSec1250Gain.Cursor = Cursors.IBeam
        txtAmtSec1250Gain.Font = New Font("Courier New", 9F)
        txtAmtSec1250Gain.ForeColor = SystemColors.WindowText
        txtAmtSec1250Gain.Location = New Point(21, 22)
        txtAmtSec1250Gain.Margin = New Padding(4, 4, 4, 4)
        txtAmtSec1250Gain.MaxLength = 13
        txtAmtSec1250Gain.Name = "txtAmtSec1250Gain"
        txtAmtSec1250Gain.RightToLeft = RightToLeft.No
        txtAmtSec1250Gain.Size = New Size(129, 14)
        txtAmtSec1250Gain.TabIndex = 6
        txtAmtSec1250Gain.TextAlign = HorizontalAlignment.Right
        ' 
        ' Panel30
        ' 
        Panel30.BackColor = Color.Transparent
        Panel30.BorderStyle = BorderStyle.FixedSingle
        Panel30.Controls.Add(Label74)
        Panel30.Controls.Add(Label75)
        Panel30.Controls.Add(Label76)
        Panel30.Controls.Add(txtAmtCollectibles)
        Panel30.Location = New Point(508, 158)
        Panel30.Margin = New Padding(4, 4, 4, 4)
        Panel30.Name = "Panel30"
        Panel30.Size = New Size(173, 41)
        Panel30.TabIndex = 240
        ' 
        ' Label74
        ' 
        Label74.AutoSize = True
        Label74.BackColor = Color.Transparent
        Label74.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label74.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label74.Location = New Point(0, 1)
        Label74.Margin = New Padding(4, 0, 4, 0)
        Label74.Name = "Label74"
        Label74.RightToLeft = RightToLeft.No
        Label74.Size = New Size(20, 14)
        Label74.TabIndex = 464
        Label74.Text = "2d"
        ' 
        ' Label75
        ' 
        Label75.BackColor = Color.Transparent
        Label75.Font = New Font("Arial", 8F)
        Label75.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label75.Location = New Point(3, 22)
        Label75.Margin = New Padding(4, 0, 4, 0)
        Label75.Name = "Label75"
        Label75.RightToLeft = RightToLeft.No
        Label75.Size = New Size(17, 16)
        Label75.TabIndex = 462
        Label75.Text = "$"
        ' 
        ' Label76
        ' 
        Label76.AutoSize = True
        Label76.BackColor = Color.Transparent
        Label76.Font = New Font("Arial", 7.8F)
        Label76.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label76.Location = New Point(19, 2)
        Label76.Margin = New Padding(4, 0, 4, 0)
        Label76.Name = "Label76"
        Label76.RightToLeft = RightToLeft.No
        Label76.Size = New Size(117, 14)
        Label76.TabIndex = 429
        Label76.Text = "Collectibles (28%) gain"
        ' 
        ' txtAmtCollectibles
        ' 
        txtAmtCollectibles.AcceptsReturn = True
        txtAmtCollectibles.BackColor = Color.White
        txtAmtCollectibles.BorderStyle = BorderStyle.None
        txtAmtCollectibles.Cursor = Cursors.IBeam
        txtAmtCollectibles.Font = New Font("Courier New", 9F)
        txtAmtCollectibles.ForeColor = SystemColors.WindowText
        txtAmtCollectibles.Location = New Point(21, 22)
        txtAmtCollectibles.Margin = New Padding(4, 4, 4, 4)
        txtAmtCollectibles.MaxLength = 13
        txtAmtCollectibles.Name = "txtAmtCollectibles"
        txtAmtCollectibles.RightToLeft = RightToLeft.No
        txtAmtCollectibles.Size = New Size(129, 14)
        txtAmtCollectibles.TabIndex = 8
        txtAmtCollectibles.TextAlign = HorizontalAlignment.Right
        ' 
        ' lblCalvitroMsg
        ' 
        lblCalvitroMsg.BackColor = Color.Transparent
        lblCalvitroMsg.Font = New Font("Arial", 13.8F, FontStyle.Bold)
        lblCalvitroMsg.ForeColor = SystemColors.ControlText
        lblCalvitroMsg.Location = New Point(7, 559)
        lblCalvitroMsg.Margin = New Padding(4, 0, 4, 0)
        lblCalvitroMsg.Name = "lblCalvitroMsg"
        lblCalvitroMsg.RightToLeft = RightToLeft.No
        lblCalvitroMsg.Size = New Size(796, 30)
        lblCalvitroMsg.TabIndex = 538
        lblCalvitroMsg.Text = "This form can be e-filed through the software by selecting E-File in the menu bar"
        lblCalvitroMsg.TextAlign = ContentAlignment.TopCenter
        ' 
        ' txtState2
        ' 
        txtState2.AcceptsReturn = True
        txtState2.BackColor = Color.White
        txtState2.BorderStyle = BorderStyle.None
        txtState2.Cursor = Cursors.IBeam
        txtState2.Font = New Font("Courier New", 9F)
        txtState2.ForeColor = SystemColors.WindowText
        txtState2.Location = New Point(350, 506)
        txtState2.Margin = New Padding(4, 4, 4, 4)
        txtState2.MaxLength = 2
        txtState2.Name = "txtState2"
        txtState2.RightToLeft = RightToLeft.No
        txtState2.Size = New Size(36, 14)
        txtState2.TabIndex = 24
        txtState2.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtState1
        ' 
        txtState1.AcceptsReturn = True
        txtState1.BackColor = Color.White
        txtState1.BorderStyle = BorderStyle.None
        txtState1.Cursor = Cursors.IBeam
        txtState1.Font = New Font("Courier New", 9F)
        txtState1.ForeColor = SystemColors.WindowText
        txtState1.Location = New Point(350, 487)
        txtState1.Margin = New Padding(4, 4, 4, 4)
        txtState1.MaxLength = 2
        txtState1.Name = "txtState1"
        txtState1.RightToLeft = RightToLeft.No
        txtState1.Size = New Size(36, 14)
        txtState1.TabIndex = 21
        txtState1.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtStateIDNo2
        ' 
        txtStateIDNo2.AcceptsReturn = True
        txtStateIDNo2.BackColor = Color.White
        txtStateIDNo2.BorderStyle = BorderStyle.None
        txtStateIDNo2.Cursor = Cursors.IBeam
        txtStateIDNo2.Font = New Font("Courier New", 9F)
        txtStateIDNo2.ForeColor = SystemColors.WindowText
        txtStateIDNo2.Location = New Point(400, 506)
        txtStateIDNo2.Margin = New Padding(4, 4, 4, 4)
        txtStateIDNo2.MaxLength = 20
        txtStateIDNo2.Name = "txtStateIDNo2"
        txtStateIDNo2.RightToLeft = RightToLeft.No
        txtStateIDNo2.Size = New Size(140, 14)
        txtStateIDNo2.TabIndex = 25
        ' 
        ' txtStateIDNo1
        ' 
        txtStateIDNo1.AcceptsReturn = True
        txtStateIDNo1.BackColor = Color.White
        txtStateIDNo1.BorderStyle = BorderStyle.None
        txtStateIDNo1.Cursor = Cursors.IBeam
        txtStateIDNo1.Font = New Font("Courier New", 9F)
        txtStateIDNo1.ForeColor = SystemColors.WindowText
        txtStateIDNo1.Location = New Point(400, 487)
        txtStateIDNo1.Margin = New Padding(4, 4, 4, 4)
        txtStateIDNo1.MaxLength = 20
        txtStateIDNo1.Name = "txtStateIDNo1"
        txtStateIDNo1.RightToLeft = RightToLeft.No
        txtStateIDNo1.Size = New Size(140, 14)
        txtStateIDNo1.TabIndex = 22
        ' 
        ' txtStateTaxWithheld2
        ' 
        txtStateTaxWithheld2.AcceptsReturn = True
        txtStateTaxWithheld2.BackColor = Color.White
        txtStateTaxWithheld2.BorderStyle = BorderStyle.None
        txtStateTaxWithheld2.Cursor = Cursors.IBeam
        txtStateTaxWithheld2.Font = New Font("Courier New", 9F)
        txtStateTaxWithheld2.ForeColor = SystemColors.WindowText
        txtStateTaxWithheld2.Location = New Point(566, 506)
        txtStateTaxWithheld2.Margin = New Padding(4, 4, 4, 4)
        txtStateTaxWithheld2.MaxLength = 13
        txtStateTaxWithheld2.Name = "txtStateTaxWithheld2"
        txtStateTaxWithheld2.RightToLeft = RightToLeft.No
        txtStateTaxWithheld2.Size = New Size(105, 14)
        txtStateTaxWithheld2.TabIndex = 26
        txtStateTaxWithheld2.TextAlign = HorizontalAlignment.Right
        ' 
        ' txtStateTaxWithheld1
        ' 
        txtStateTaxWithheld1.AcceptsReturn = True
        txtStateTaxWithheld1.BackColor = Color.White
        txtStateTaxWithheld1.BorderStyle = BorderStyle.None
        txtStateTaxWithheld1.Cursor = Cursors.IBeam
        txtStateTaxWithheld1.Font = New Font("Courier New", 9F)
        txtStateTaxWithheld1.ForeColor = SystemColors.WindowText
        txtStateTaxWithheld1.Location = New Point(566, 487)
        txtStateTaxWithheld1.Margin = New Padding(4, 4, 4, 4)
        txtStateTaxWithheld1.MaxLength = 13
        txtStateTaxWithheld1.Name = "txtStateTaxWithheld1"
        txtStateTaxWithheld1.RightToLeft = RightToLeft.No
        txtStateTaxWithheld1.Size = New Size(105, 14)
        txtStateTaxWithheld1.TabIndex = 23
        txtStateTaxWithheld1.TextAlign = HorizontalAlignment.Right
        ' 
        ' Panel18
        ' 
        Panel18.BackColor = Color.Transparent
        Panel18.BorderStyle = BorderStyle.FixedSingle
        Panel18.Controls.Add(Label50)
        Panel18.Controls.Add(Label57)
        Panel18.Controls.Add(txtSection199A)
        Panel18.Controls.Add(Label48)
        Panel18.Location = New Point(340, 279)
        Panel18.Margin = New Padding(4, 4, 4, 4)
        Panel18.Name = "Panel18"
        Panel18.Size = New Size(171, 42)
        Panel18.TabIndex = 450
        ' 
        ' Label50
        ' 
        Label50.BackColor = Color.Transparent
        Label50.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label50.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label50.Location = New Point(0, 1)
        Label50.Margin = New Padding(4, 0, 4, 0)
        Label50.Name = "Label50"
        Label50.RightToLeft = RightToLeft.No
        Label50.Size = New Size(17, 16)
        Label50.TabIndex = 1412
        Label50.Text = "5"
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
        Label57.Size = New Size(120, 14)
        Label57.TabIndex = 1413
        Label57.Text = "Section 199A dividends"
        ' 
        ' txtSection199A
        ' 
        txtSection199A.AcceptsReturn = True
        txtSection199A.BackColor = Color.White
        txtSection199A.BorderStyle = BorderStyle.None
        txtSection199A.Cursor = Cursors.IBeam
        txtSection199A.Font = New Font("Courier New", 9F)
        txtSection199A.ForeColor = SystemColors.WindowText
        txtSection199A.Location = New Point(21, 22)
        txtSection199A.Margin = New Padding(4, 4, 4, 4)
        txtSection199A.MaxLength = 13
        txtSection199A.Name = "txtSection199A"
        txtSection199A.RightToLeft = RightToLeft.No
        txtSection199A.Size = New Size(129, 14)
        txtSection199A.TabIndex = 13
        txtSection199A.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label48
        ' 
        Label48.BackColor = Color.Transparent
        Label48.Font = New Font("Arial", 8F)
        Label48.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label48.Location = New Point(3, 22)
        Label48.Margin = New Padding(4, 0, 4, 0)
        Label48.Name = "Label48"
        Label48.RightToLeft = RightToLeft.No
        Label48.Size = New Size(17, 16)
        Label48.TabIndex = 1414
        Label48.Text = "$"
        ' 
        ' Panel23
        ' 
        Panel23.BackColor = Color.Transparent
        Panel23.BorderStyle = BorderStyle.FixedSingle
        Panel23.Controls.Add(Label45)
        Panel23.Controls.Add(Label64)
        Panel23.Controls.Add(Label65)
        Panel23.Controls.Add(txt897Ordinary)
        Panel23.Location = New Point(340, 198)
        Panel23.Margin = New Padding(4, 4, 4, 4)
        Panel23.Name = "Panel23"
        Panel23.Size = New Size(171, 42)
        Panel23.TabIndex = 250
        ' 
        ' Label45
        ' 
        Label45.AutoSize = True
        Label45.BackColor = Color.Transparent
        Label45.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label45.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label45.Location = New Point(0, 1)
        Label45.Margin = New Padding(4, 0, 4, 0)
        Label45.Name = "Label45"
        Label45.RightToLeft = RightToLeft.No
        Label45.Size = New Size(20, 14)
        Label45.TabIndex = 464
        Label45.Text = "2e"
        ' 
        ' Label64
        ' 
        Label64.BackColor = Color.Transparent
        Label64.Font = New Font("Arial", 8F)
        Label64.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label64.Location = New Point(3, 23)
        Label64.Margin = New Padding(4, 0, 4, 0)
        Label64.Name = "Label64"
        Label64.RightToLeft = RightToLeft.No
        Label64.Size = New Size(17, 16)
        Label64.TabIndex = 462
        Label64.Text = "$"
        ' 
        ' Label65
        ' 
        Label65.AutoSize = True
        Label65.BackColor = Color.Transparent
        Label65.Font = New Font("Arial", 7.8F)
        Label65.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label65.Location = New Point(19, 2)
        Label65.Margin = New Padding(4, 0, 4, 0)
        Label65.Name = "Label65"
        Label65.RightToLeft = RightToLeft.No
        Label65.Size = New Size(156, 14)
        Label65.TabIndex = 429
        Label65.Text = "Section 897 ordinary dividends"
        ' 
        ' txt897Ordinary
        ' 
        txt897Ordinary.AcceptsReturn = True
        txt897Ordinary.BackColor = Color.White
        txt897Ordinary.BorderStyle = BorderStyle.None
        txt897Ordinary.Cursor = Cursors.IBeam
        txt897Ordinary.Font = New Font("Courier New", 9F)
        txt897Ordinary.ForeColor = SystemColors.WindowText
        txt897Ordinary.Location = New Point(21, 22)
        txt897Ordinary.Margin = New Padding(4, 4, 4, 4)
        txt897Ordinary.MaxLength = 13
        txt897Ordinary.Name = "txt897Ordinary"
        txt897Ordinary.RightToLeft = RightToLeft.No
        txt897Ordinary.Size = New Size(129, 14)
        txt897Ordinary.TabIndex = 9
        txt897Ordinary.TextAlign = HorizontalAlignment.Right
        ' 
        ' Panel31
        ' 
        Panel31.BackColor = Color.Transparent
        Panel31.BorderStyle = BorderStyle.FixedSingle
        Panel31.Controls.Add(Label77)
        Panel31.Controls.Add(Label78)
        Panel31.Controls.Add(Label79)
        Panel31.Controls.Add(txt897Capital)
        Panel31.Location = New Point(508, 198)
        Panel31.Margin = New Padding(4, 4, 4, 4)
        Panel31.Name = "Panel31"
        Panel31.Size = New Size(173, 42)
        Panel31.TabIndex = 260
        ' 
        ' Label77
        ' 
        Label77.AutoSize = True
        Label77.BackColor = Color.Transparent
        Label77.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label77.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label77.Location = New Point(0, 1)
        Label77.Margin = New Padding(4, 0, 4, 0)
        Label77.Name = "Label77"
        Label77.RightToLeft = RightToLeft.No
        Label77.Size = New Size(17, 14)
        Label77.TabIndex = 464
        Label77.Text = "2f"
        ' 
        ' Label78
        ' 
        Label78.BackColor = Color.Transparent
        Label78.Font = New Font("Arial", 8F)
        Label78.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label78.Location = New Point(3, 23)
        Label78.Margin = New Padding(4, 0, 4, 0)
        Label78.Name = "Label78"
        Label78.RightToLeft = RightToLeft.No
        Label78.Size = New Size(17, 16)
        Label78.TabIndex = 462
        Label78.Text = "$"
        ' 
        ' Label79
        ' 
        Label79.AutoSize = True
        Label79.BackColor = Color.Transparent
        Label79.Font = New Font("Arial", 7.8F)
        Label79.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label79.Location = New Point(19, 2)
        Label79.Margin = New Padding(4, 0, 4, 0)
        Label79.Name = "Label79"
        Label79.RightToLeft = RightToLeft.No
        Label79.Size = New Size(121, 14)
        Label79.TabIndex = 429
        Label79.Text = "Section 897 capital gain"
        ' 
        ' txt897Capital
        ' 
        txt897Capital.AcceptsReturn = True
        txt897Capital.BackColor = Color.White
        txt897Capital.BorderStyle = BorderStyle.None
        txt897Capital.Cursor = Cursors.IBeam
        txt897Capital.Font = New Font("Courier New", 9F)
        txt897Capital.ForeColor = SystemColors.WindowText
        txt897Capital.Location = New Point(21, 22)
        txt897Capital.Margin = New Padding(4, 4, 4, 4)
        txt897Capital.MaxLength = 13
        txt897Capital.Name = "txt897Capital"
        txt897Capital.RightToLeft = RightToLeft.No
        txt897Capital.Size = New Size(129, 14)
        txt897Capital.TabIndex = 10
        txt897Capital.TextAlign = HorizontalAlignment.Right
        ' 
        ' IrsForm1099DivUc
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        AutoSize = True
        AutoSizeMode = AutoSizeMode.GrowAndShrink
        BackColor = SystemColors.ControlLight
        Controls.Add(txtStateTaxWithheld2)
        Controls.Add(txtStateTaxWithheld1)
        Controls.Add(txtStateIDNo2)
        Controls.Add(txtStateIDNo1)
        Controls.Add(txtState2)
        Controls.Add(txtState1)
        Controls.Add(Panel21)
        Controls.Add(Panel22)
        Controls.Add(Panel27)
        Controls.Add(Panel26)
        Controls.Add(Panel25)
        Controls.Add(Panel7)
        Controls.Add(Panel19)
        Controls.Add(Panel13)
        Controls.Add(Panel17)
        Controls.Add(Panel31)
        Controls.Add(Panel30)
        Controls.Add(Panel29)
        Controls.Add(Panel24)
        Controls.Add(Panel6)
        Controls.Add(Panel8)
        Controls.Add(Panel20)
        Controls.Add(Panel18)
        Controls.Add(Panel23)
        Controls.Add(Panel11)
        Controls.Add(Panel12)
        Controls.Add(Panel5)
        Controls.Add(Panel10)
        Controls.Add(lblCalvitroMsg)
        Controls.Add(Panel4)
        Controls.Add(Panel14)
        Controls.Add(Panel9)
        Controls.Add(Panel1)
        Controls.Add(chkIsCorrected)
        Controls.Add(chkIsVoid)
        Controls.Add(lblInstruction)
        Controls.Add(lbNotice)
        Controls.Add(Label36)
        Controls.Add(Label2)
        Controls.Add(Label3)
        Controls.Add(Label4)
        Controls.Add(Panel2)
        Controls.Add(Label6)
        Controls.Add(Panel15)
        Controls.Add(Panel16)
        Controls.Add(Label8)
        Margin = New Padding(4, 4, 4, 4)
        Name = "IrsForm1099DivUc"
        Size = New Size(814, 589)
        Panel20.ResumeLayout(False)
        Panel20.PerformLayout()
        Panel7.ResumeLayout(False)
        Panel7.PerformLayout()
        Panel8.ResumeLayout(False)
        Panel8.PerformLayout()
        Panel13.ResumeLayout(False)
        Panel13.PerformLayout()
        Panel17.ResumeLayout(False)
        Panel17.PerformLayout()
        Panel19.ResumeLayout(False)
        Panel19.PerformLayout()
        Panel27.ResumeLayout(False)
        Panel27.PerformLayout()
        Panel26.ResumeLayout(False)
        Panel26.PerformLayout()
        Panel25.ResumeLayout(False)
        Panel25.PerformLayout()
        Panel21.ResumeLayout(False)
        Panel21.PerformLayout()
        Panel22.ResumeLayout(False)
        Panel22.PerformLayout()
        Panel4.ResumeLayout(False)
        Panel4.PerformLayout()
        Panel14.ResumeLayout(False)
        Panel14.PerformLayout()
        Panel6.ResumeLayout(False)
        Panel6.PerformLayout()
        Panel28.ResumeLayout(False)
        Panel28.PerformLayout()
        Panel5.ResumeLayout(False)
        Panel5.PerformLayout()
        Panel9.ResumeLayout(False)
        Panel9.PerformLayout()
        Panel10.ResumeLayout(False)
        Panel10.PerformLayout()
        Panel16.ResumeLayout(False)
        Panel16.PerformLayout()
        Panel24.ResumeLayout(False)
        Panel24.PerformLayout()
        Panel32.ResumeLayout(False)
        Panel32.PerformLayout()
        Panel12.ResumeLayout(False)
        Panel12.PerformLayout()
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        Panel11.ResumeLayout(False)
        Panel11.PerformLayout()
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        Panel15.ResumeLayout(False)
        Panel15.PerformLayout()
        Panel29.ResumeLayout(False)
        Panel29.PerformLayout()
        Panel30.ResumeLayout(False)
        Panel30.PerformLayout()
        Panel18.ResumeLayout(False)
        Panel18.PerformLayout()
        Panel23.ResumeLayout(False)
        Panel23.PerformLayout()
        Panel31.ResumeLayout(False)
        Panel31.PerformLayout()
        ResumeLayout(False)
        PerformLayout()
    End Sub

End Class
