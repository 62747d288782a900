Partial Class IrsForm1098Tuc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Panel1 = New Panel()
        txtQualifiledReceived = New TextBox()
        Label25 = New Label()
        Label9 = New Label()
        Label24_0 = New Label()
        Panel21 = New Panel()
        chkIsCorrected = New CheckBox()
        chkIsVoid = New CheckBox()
        txtAdjustCsholarships = New TextBox()
        txtInsrefund = New TextBox()
        chkIsSsnRecipient = New CheckBox()
        txtAmountsBilled = New TextBox()
        txtFederalNum = New TextBox()
        txtTaxpayerNo = New TextBox()
        txtAccountNumber = New TextBox()
        txtScholarships = New TextBox()
        Label57 = New Label()
        Label24_17 = New Label()
        lbNotice = New Label()
        Label24_10 = New Label()
        Label36 = New Label()
        Label38 = New Label()
        Label22 = New Label()
        lblFormYear = New Label()
        Label1 = New Label()
        Label2 = New Label()
        Label4 = New Label()
        Label8 = New Label()
        Label39 = New Label()
        Label23 = New Label()
        Label21 = New Label()
        Label20 = New Label()
        Label18 = New Label()
        Label17 = New Label()
        Label14 = New Label()
        Label34 = New Label()
        Label33 = New Label()
        Label24_8 = New Label()
        Label45 = New Label()
        Label46 = New Label()
        Label5 = New Label()
        Label24_12 = New Label()
        Label30 = New Label()
        Label51 = New Label()
        Label7 = New Label()
        Label32 = New Label()
        Panel2 = New Panel()
        Label37 = New Label()
        txtFilerName = New TextBox()
        txtFilerAddressLine1 = New TextBox()
        txtFilerAddressLine2 = New TextBox()
        txtFilerAddressCityStateZip = New TextBox()
        txtFilerPhone = New TextBox()
        Panel3 = New Panel()
        PnlVertical3 = New Panel()
        Panel10 = New Panel()
        Panel6 = New Panel()
        chkMethod = New CheckBox()
        Panel11 = New Panel()
        txtAdjustmentsYear = New TextBox()
        Label10 = New Label()
        Panel12 = New Panel()
        Panel13 = New Panel()
        chkGraduate = New CheckBox()
        Panel8 = New Panel()
        Panel14 = New Panel()
        Label6 = New Label()
        Panel18 = New Panel()
        Panel19 = New Panel()
        chkBegininJanuary = New CheckBox()
        Panel20 = New Panel()
        Label43 = New Label()
        Panel5 = New Panel()
        chkHalfTime = New CheckBox()
        Label12 = New Label()
        Label13 = New Label()
        Panel24 = New Panel()
        Label19 = New Label()
        lblInstruction = New Label()
        Label59 = New Label()
        txtRecipientAddressCityStateZip = New TextBox()
        txtRecipientAddressLine1 = New TextBox()
        Label41 = New Label()
        txtRecipientAddressLine2 = New TextBox()
        Panel4 = New Panel()
        txtRecipientNameFirst = New TextBox()
        Label42 = New Label()
        txtRecipientNameMiddleInitial = New TextBox()
        txtRecipientNameLast = New TextBox()
        txtRecipientNameSuffix = New TextBox()
        Label40 = New Label()
        Label3 = New Label()
        lblCalvitroMsg = New Label()
        Panel1.SuspendLayout()
        Panel2.SuspendLayout()
        Panel3.SuspendLayout()
        Panel10.SuspendLayout()
        Panel11.SuspendLayout()
        Panel12.SuspendLayout()
        Panel13.SuspendLayout()
        Panel8.SuspendLayout()
        Panel14.SuspendLayout()
        Panel18.SuspendLayout()
        Panel19.SuspendLayout()
        Panel20.SuspendLayout()
        Panel5.SuspendLayout()
        Panel24.SuspendLayout()
        Panel4.SuspendLayout()
        SuspendLayout()
        ' 
        ' Panel1
        ' 
        Panel1.BorderStyle = BorderStyle.FixedSingle
        Panel1.Controls.Add(txtQualifiledReceived)
        Panel1.Controls.Add(Label25)
        Panel1.Controls.Add(Label9)
        Panel1.Controls.Add(Label24_0)
        Panel1.Location = New Point(333, 31)
        Panel1.Margin = New Padding(4, 4, 4, 4)
        Panel1.Name = "Panel1"
        Panel1.Size = New Size(156, 71)
        Panel1.TabIndex = 400
        Panel1.TabStop = True
        ' 
        ' txtQualifiledReceived
        ' 
        txtQualifiledReceived.AcceptsReturn = True
        txtQualifiledReceived.BackColor = Color.White
        txtQualifiledReceived.BorderStyle = BorderStyle.None
        txtQualifiledReceived.Cursor = Cursors.IBeam
        txtQualifiledReceived.Font = New Font("Courier New", 9F)
        txtQualifiledReceived.ForeColor = SystemColors.WindowText
        txtQualifiledReceived.Location = New Point(20, 51)
        txtQualifiledReceived.Margin = New Padding(4, 4, 4, 4)
        txtQualifiledReceived.MaxLength = 13
        txtQualifiledReceived.Name = "txtQualifiledReceived"
        txtQualifiledReceived.RightToLeft = RightToLeft.No
        txtQualifiledReceived.Size = New Size(116, 14)
        txtQualifiledReceived.TabIndex = 0
        txtQualifiledReceived.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label25
        ' 
        Label25.BackColor = Color.Transparent
        Label25.Font = New Font("Arial", 7.8F)
        Label25.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label25.Location = New Point(18, 2)
        Label25.Margin = New Padding(4, 0, 4, 0)
        Label25.Name = "Label25"
        Label25.RightToLeft = RightToLeft.No
        Label25.Size = New Size(129, 45)
        Label25.TabIndex = 228
        Label25.Text = "Payments received for qualified tuition and related expenses"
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
        Label24_0.BackColor = Color.Transparent
        Label24_0.Font = New Font("Arial", 8F)
        Label24_0.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_0.Location = New Point(3, 52)
        Label24_0.Margin = New Padding(4, 0, 4, 0)
        Label24_0.Name = "Label24_0"
        Label24_0.RightToLeft = RightToLeft.No
        Label24_0.Size = New Size(17, 16)
        Label24_0.TabIndex = 229
        Label24_0.Text = "$"
        ' 
        ' Panel21
        ' 
        Panel21.BackColor = Color.Transparent
        Panel21.BorderStyle = BorderStyle.FixedSingle
        Panel21.Location = New Point(195, -1)
        Panel21.Margin = New Padding(4, 4, 4, 4)
        Panel21.Name = "Panel21"
        Panel21.Size = New Size(1, 36)
        Panel21.TabIndex = 307
        ' 
        ' chkIsCorrected
        ' 
        chkIsCorrected.AutoSize = True
        chkIsCorrected.Font = New Font("Courier New", 9.75F)
        chkIsCorrected.Location = New Point(360, 10)
        chkIsCorrected.Margin = New Padding(4, 4, 4, 4)
        chkIsCorrected.Name = "chkIsCorrected"
        chkIsCorrected.Size = New Size(15, 14)
        chkIsCorrected.TabIndex = 434
        chkIsCorrected.TabStop = False
        chkIsCorrected.UseVisualStyleBackColor = True
        ' 
        ' chkIsVoid
        ' 
        chkIsVoid.AutoSize = True
        chkIsVoid.Enabled = False
        chkIsVoid.Font = New Font("Courier New", 9.75F)
        chkIsVoid.Location = New Point(232, 10)
        chkIsVoid.Margin = New Padding(4, 4, 4, 4)
        chkIsVoid.Name = "chkIsVoid"
        chkIsVoid.Size = New Size(15, 14)
        chkIsVoid.TabIndex = 433
        chkIsVoid.TabStop = False
        chkIsVoid.UseVisualStyleBackColor = True
        ' 
        ' txtAdjustCsholarships
        ' 
        txtAdjustCsholarships.AcceptsReturn = True
        txtAdjustCsholarships.BackColor = Color.White
        txtAdjustCsholarships.BorderStyle = BorderStyle.None
        txtAdjustCsholarships.Cursor = Cursors.IBeam
        txtAdjustCsholarships.Font = New Font("Courier New", 9F)
        txtAdjustCsholarships.ForeColor = SystemColors.WindowText
        txtAdjustCsholarships.Location = New Point(20, 64)
        txtAdjustCsholarships.Margin = New Padding(4, 4, 4, 4)
        txtAdjustCsholarships.MaxLength = 13
        txtAdjustCsholarships.Name = "txtAdjustCsholarships"
        txtAdjustCsholarships.RightToLeft = RightToLeft.No
        txtAdjustCsholarships.Size = New Size(116, 14)
        txtAdjustCsholarships.TabIndex = 0
        txtAdjustCsholarships.TextAlign = HorizontalAlignment.Right
        ' 
        ' txtInsrefund
        ' 
        txtInsrefund.AcceptsReturn = True
        txtInsrefund.BackColor = Color.White
        txtInsrefund.BorderStyle = BorderStyle.None
        txtInsrefund.Cursor = Cursors.IBeam
        txtInsrefund.Font = New Font("Courier New", 9F)
        txtInsrefund.ForeColor = SystemColors.WindowText
        txtInsrefund.Location = New Point(20, 18)
        txtInsrefund.Margin = New Padding(4, 4, 4, 4)
        txtInsrefund.MaxLength = 13
        txtInsrefund.Name = "txtInsrefund"
        txtInsrefund.RightToLeft = RightToLeft.No
        txtInsrefund.Size = New Size(116, 14)
        txtInsrefund.TabIndex = 0
        txtInsrefund.TextAlign = HorizontalAlignment.Right
        ' 
        ' chkIsSsnRecipient
        ' 
        chkIsSsnRecipient.BackColor = Color.Transparent
        chkIsSsnRecipient.Font = New Font("Courier New", 9.75F)
        chkIsSsnRecipient.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        chkIsSsnRecipient.Location = New Point(308, 16)
        chkIsSsnRecipient.Margin = New Padding(4, 4, 4, 4)
        chkIsSsnRecipient.Name = "chkIsSsnRecipient"
        chkIsSsnRecipient.RightToLeft = RightToLeft.No
        chkIsSsnRecipient.Size = New Size(18, 19)
        chkIsSsnRecipient.TabIndex = 403
        chkIsSsnRecipient.TabStop = False
        chkIsSsnRecipient.UseVisualStyleBackColor = False
        ' 
        ' txtAmountsBilled
        ' 
        txtAmountsBilled.AcceptsReturn = True
        txtAmountsBilled.BackColor = Color.White
        txtAmountsBilled.BorderStyle = BorderStyle.None
        txtAmountsBilled.Cursor = Cursors.IBeam
        txtAmountsBilled.Font = New Font("Arial", 9F)
        txtAmountsBilled.ForeColor = SystemColors.WindowText
        txtAmountsBilled.Location = New Point(24, 44)
        txtAmountsBilled.Margin = New Padding(4, 4, 4, 4)
        txtAmountsBilled.MaxLength = 13
        txtAmountsBilled.Name = "txtAmountsBilled"
        txtAmountsBilled.RightToLeft = RightToLeft.No
        txtAmountsBilled.Size = New Size(116, 14)
        txtAmountsBilled.TabIndex = 0
        txtAmountsBilled.TabStop = False
        txtAmountsBilled.Visible = False
        ' 
        ' txtFederalNum
        ' 
        txtFederalNum.AcceptsReturn = True
        txtFederalNum.BackColor = Color.White
        txtFederalNum.BorderStyle = BorderStyle.None
        txtFederalNum.Cursor = Cursors.IBeam
        txtFederalNum.Font = New Font("Courier New", 9F, FontStyle.Bold)
        txtFederalNum.ForeColor = SystemColors.WindowText
        txtFederalNum.Location = New Point(8, 17)
        txtFederalNum.Margin = New Padding(4, 4, 4, 4)
        txtFederalNum.MaxLength = 11
        txtFederalNum.Name = "txtFederalNum"
        txtFederalNum.ReadOnly = True
        txtFederalNum.RightToLeft = RightToLeft.No
        txtFederalNum.Size = New Size(136, 14)
        txtFederalNum.TabIndex = 343
        txtFederalNum.TabStop = False
        txtFederalNum.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtTaxpayerNo
        ' 
        txtTaxpayerNo.AcceptsReturn = True
        txtTaxpayerNo.BackColor = Color.White
        txtTaxpayerNo.BorderStyle = BorderStyle.None
        txtTaxpayerNo.Cursor = Cursors.IBeam
        txtTaxpayerNo.Font = New Font("Courier New", 9F, FontStyle.Bold)
        txtTaxpayerNo.ForeColor = SystemColors.WindowText
        txtTaxpayerNo.Location = New Point(173, 17)
        txtTaxpayerNo.Margin = New Padding(4, 4, 4, 4)
        txtTaxpayerNo.MaxLength = 11
        txtTaxpayerNo.Name = "txtTaxpayerNo"
        txtTaxpayerNo.ReadOnly = True
        txtTaxpayerNo.RightToLeft = RightToLeft.No
        txtTaxpayerNo.Size = New Size(129, 14)
        txtTaxpayerNo.TabIndex = 344
        txtTaxpayerNo.TabStop = False
        txtTaxpayerNo.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtAccountNumber
        ' 
        txtAccountNumber.AcceptsReturn = True
        txtAccountNumber.BackColor = Color.White
        txtAccountNumber.BorderStyle = BorderStyle.None
        txtAccountNumber.Cursor = Cursors.IBeam
        txtAccountNumber.Font = New Font("Courier New", 9F)
        txtAccountNumber.ForeColor = SystemColors.WindowText
        txtAccountNumber.Location = New Point(4, 18)
        txtAccountNumber.Margin = New Padding(4, 4, 4, 4)
        txtAccountNumber.MaxLength = 20
        txtAccountNumber.Name = "txtAccountNumber"
        txtAccountNumber.RightToLeft = RightToLeft.No
        txtAccountNumber.Size = New Size(179, 14)
        txtAccountNumber.TabIndex = 0
        ' 
        ' txtScholarships
        ' 
        txtScholarships.AcceptsReturn = True
        txtScholarships.BackColor = Color.White
        txtScholarships.BorderStyle = BorderStyle.None
        txtScholarships.Cursor = Cursors.IBeam
        txtScholarships.Font = New Font("Courier New", 9F)
        txtScholarships.ForeColor = SystemColors.WindowText
        txtScholarships.Location = New Point(20, 32)
        txtScholarships.Margin = New Padding(4, 4, 4, 4)
        txtScholarships.MaxLength = 13
        txtScholarships.Name = "txtScholarships"
        txtScholarships.RightToLeft = RightToLeft.No
        txtScholarships.Size = New Size(116, 14)
        txtScholarships.TabIndex = 0
        txtScholarships.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label57
        ' 
        Label57.BackColor = Color.Transparent
        Label57.Font = New Font("Arial", 7.8F)
        Label57.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label57.Location = New Point(18, 2)
        Label57.Margin = New Padding(4, 0, 4, 0)
        Label57.Name = "Label57"
        Label57.RightToLeft = RightToLeft.No
        Label57.Size = New Size(127, 46)
        Label57.TabIndex = 428
        Label57.Text = "Adjustments to scholarships or grants for a prior year"
        ' 
        ' Label24_17
        ' 
        Label24_17.BackColor = Color.Transparent
        Label24_17.Font = New Font("Arial", 8F)
        Label24_17.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_17.Location = New Point(3, 66)
        Label24_17.Margin = New Padding(4, 0, 4, 0)
        Label24_17.Name = "Label24_17"
        Label24_17.RightToLeft = RightToLeft.No
        Label24_17.Size = New Size(17, 16)
        Label24_17.TabIndex = 426
        Label24_17.Text = "$"
        ' 
        ' lbNotice
        ' 
        lbNotice.BackColor = Color.Transparent
        lbNotice.Font = New Font("Arial", 9F)
        lbNotice.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        lbNotice.Location = New Point(652, 202)
        lbNotice.Margin = New Padding(4, 0, 4, 0)
        lbNotice.Name = "lbNotice"
        lbNotice.RightToLeft = RightToLeft.No
        lbNotice.Size = New Size(105, 156)
        lbNotice.TabIndex = 425
        lbNotice.Text = "For Privacy Act and Paperwork Reduction Act Notice, see the 2020 General Instructions for Certain Information Returns."
        lbNotice.TextAlign = ContentAlignment.TopRight
        ' 
        ' Label24_10
        ' 
        Label24_10.BackColor = Color.Transparent
        Label24_10.Font = New Font("Arial", 8F)
        Label24_10.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_10.Location = New Point(3, 19)
        Label24_10.Margin = New Padding(4, 0, 4, 0)
        Label24_10.Name = "Label24_10"
        Label24_10.RightToLeft = RightToLeft.No
        Label24_10.Size = New Size(17, 16)
        Label24_10.TabIndex = 413
        Label24_10.Text = "$"
        ' 
        ' Label36
        ' 
        Label36.AutoSize = True
        Label36.BackColor = Color.Transparent
        Label36.Font = New Font("Arial", 9.75F)
        Label36.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label36.Location = New Point(252, 9)
        Label36.Margin = New Padding(4, 0, 4, 0)
        Label36.Name = "Label36"
        Label36.RightToLeft = RightToLeft.No
        Label36.Size = New Size(38, 16)
        Label36.TabIndex = 402
        Label36.Text = "VOID"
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
        Label38.Size = New Size(171, 14)
        Label38.TabIndex = 388
        Label38.Text = "FILER'S employer identification no."
        ' 
        ' Label22
        ' 
        Label22.AutoSize = True
        Label22.BackColor = Color.Transparent
        Label22.Font = New Font("Arial", 12F, FontStyle.Bold)
        Label22.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label22.Location = New Point(46, 110)
        Label22.Margin = New Padding(4, 0, 4, 0)
        Label22.Name = "Label22"
        Label22.RightToLeft = RightToLeft.No
        Label22.Size = New Size(60, 19)
        Label22.TabIndex = 362
        Label22.Text = "1098-T"
        Label22.TextAlign = ContentAlignment.TopCenter
        ' 
        ' lblFormYear
        ' 
        lblFormYear.BackColor = Color.Transparent
        lblFormYear.Font = New Font("Arial", 24F, FontStyle.Bold)
        lblFormYear.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        lblFormYear.Location = New Point(1, 45)
        lblFormYear.Margin = New Padding(4, 0, 4, 0)
        lblFormYear.Name = "lblFormYear"
        lblFormYear.RightToLeft = RightToLeft.No
        lblFormYear.Size = New Size(114, 39)
        lblFormYear.TabIndex = 361
        lblFormYear.Text = "2017"
        lblFormYear.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.BackColor = Color.Transparent
        Label1.Font = New Font("Arial", 7.8F)
        Label1.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label1.Location = New Point(13, 114)
        Label1.Margin = New Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.RightToLeft = RightToLeft.No
        Label1.Size = New Size(31, 14)
        Label1.TabIndex = 360
        Label1.Text = "Form"
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.BackColor = Color.Transparent
        Label2.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label2.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label2.Location = New Point(59, 4)
        Label2.Margin = New Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.RightToLeft = RightToLeft.No
        Label2.Size = New Size(73, 22)
        Label2.TabIndex = 336
        Label2.Text = "1098-T"
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.BackColor = Color.Transparent
        Label4.Font = New Font("Arial", 9.75F)
        Label4.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label4.Location = New Point(379, 9)
        Label4.Margin = New Padding(4, 0, 4, 0)
        Label4.Name = "Label4"
        Label4.RightToLeft = RightToLeft.No
        Label4.Size = New Size(87, 16)
        Label4.TabIndex = 359
        Label4.Text = "CORRECTED"
        ' 
        ' Label8
        ' 
        Label8.BackColor = Color.Transparent
        Label8.Font = New Font("Arial", 14.25F, FontStyle.Bold)
        Label8.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label8.Location = New Point(629, 64)
        Label8.Margin = New Padding(4, 0, 4, 0)
        Label8.Name = "Label8"
        Label8.RightToLeft = RightToLeft.No
        Label8.Size = New Size(129, 52)
        Label8.TabIndex = 358
        Label8.Text = "Tuition" & vbCrLf & "Statement"
        Label8.TextAlign = ContentAlignment.TopRight
        ' 
        ' Label39
        ' 
        Label39.AutoSize = True
        Label39.BackColor = Color.Transparent
        Label39.Font = New Font("Arial", 7.8F)
        Label39.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label39.Location = New Point(171, 2)
        Label39.Margin = New Padding(4, 0, 4, 0)
        Label39.Name = "Label39"
        Label39.RightToLeft = RightToLeft.No
        Label39.Size = New Size(80, 14)
        Label39.TabIndex = 389
        Label39.Text = "STUDENT'S TIN"
        ' 
        ' Label23
        ' 
        Label23.BackColor = Color.Transparent
        Label23.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label23.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label23.Location = New Point(1, 1)
        Label23.Margin = New Padding(4, 0, 4, 0)
        Label23.Name = "Label23"
        Label23.RightToLeft = RightToLeft.No
        Label23.Size = New Size(17, 16)
        Label23.TabIndex = 372
        Label23.Text = "9"
        ' 
        ' Label21
        ' 
        Label21.BackColor = Color.Transparent
        Label21.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label21.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label21.Location = New Point(1, 1)
        Label21.Margin = New Padding(4, 0, 4, 0)
        Label21.Name = "Label21"
        Label21.RightToLeft = RightToLeft.No
        Label21.Size = New Size(18, 16)
        Label21.TabIndex = 371
        Label21.Text = "7"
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
        Label20.Size = New Size(13, 16)
        Label20.TabIndex = 370
        Label20.Text = "6"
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
        Label18.Size = New Size(18, 16)
        Label18.TabIndex = 369
        Label18.Text = "5"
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
        Label17.Text = "4"
        ' 
        ' Label14
        ' 
        Label14.BackColor = SystemColors.ControlLight
        Label14.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label14.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label14.Location = New Point(0, 0)
        Label14.Margin = New Padding(4, 0, 4, 0)
        Label14.Name = "Label14"
        Label14.RightToLeft = RightToLeft.No
        Label14.Size = New Size(15, 16)
        Label14.TabIndex = 366
        Label14.Text = "3"
        ' 
        ' Label34
        ' 
        Label34.BackColor = Color.Transparent
        Label34.Font = New Font("Arial", 7.8F)
        Label34.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label34.Location = New Point(18, 2)
        Label34.Margin = New Padding(4, 0, 4, 0)
        Label34.Name = "Label34"
        Label34.RightToLeft = RightToLeft.No
        Label34.Size = New Size(118, 28)
        Label34.TabIndex = 380
        Label34.Text = "Checked if a graduate student "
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
        Label33.Size = New Size(117, 14)
        Label33.TabIndex = 379
        Label33.Text = "Scholarships or grants"
        ' 
        ' Label24_8
        ' 
        Label24_8.BackColor = Color.Transparent
        Label24_8.Font = New Font("Arial", 8F)
        Label24_8.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_8.Location = New Point(3, 33)
        Label24_8.Margin = New Padding(4, 0, 4, 0)
        Label24_8.Name = "Label24_8"
        Label24_8.RightToLeft = RightToLeft.No
        Label24_8.Size = New Size(17, 16)
        Label24_8.TabIndex = 384
        Label24_8.Text = "$"
        ' 
        ' Label45
        ' 
        Label45.BackColor = Color.Transparent
        Label45.Font = New Font("Arial Narrow", 7F)
        Label45.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label45.Location = New Point(18, 9)
        Label45.Margin = New Padding(4, 0, 4, 0)
        Label45.Name = "Label45"
        Label45.RightToLeft = RightToLeft.No
        Label45.Size = New Size(140, 34)
        Label45.TabIndex = 397
        Label45.Text = "Amounts billed for qualified tuition and related expenses"
        Label45.Visible = False
        ' 
        ' Label46
        ' 
        Label46.BackColor = Color.Transparent
        Label46.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label46.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label46.Location = New Point(1, 1)
        Label46.Margin = New Padding(4, 0, 4, 0)
        Label46.Name = "Label46"
        Label46.RightToLeft = RightToLeft.No
        Label46.Size = New Size(17, 16)
        Label46.TabIndex = 398
        Label46.Text = "2"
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
        Label5.Size = New Size(24, 16)
        Label5.TabIndex = 404
        Label5.Text = "10"
        ' 
        ' Label24_12
        ' 
        Label24_12.BackColor = Color.Transparent
        Label24_12.Font = New Font("Arial", 8F)
        Label24_12.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label24_12.Location = New Point(3, 46)
        Label24_12.Margin = New Padding(4, 0, 4, 0)
        Label24_12.Name = "Label24_12"
        Label24_12.RightToLeft = RightToLeft.No
        Label24_12.Size = New Size(17, 16)
        Label24_12.TabIndex = 396
        Label24_12.Text = "$"
        Label24_12.Visible = False
        ' 
        ' Label30
        ' 
        Label30.AutoSize = True
        Label30.BackColor = Color.Transparent
        Label30.Font = New Font("Arial Narrow", 7F)
        Label30.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label30.Location = New Point(18, 1)
        Label30.Margin = New Padding(4, 0, 4, 0)
        Label30.Name = "Label30"
        Label30.RightToLeft = RightToLeft.No
        Label30.Size = New Size(232, 14)
        Label30.TabIndex = 377
        Label30.Text = "Check if you have changed your reporting method for 2018 "
        Label30.Visible = False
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
        Label51.Size = New Size(134, 14)
        Label51.TabIndex = 409
        Label51.Text = "Ins. contract reimb./refund"
        ' 
        ' Label7
        ' 
        Label7.BackColor = Color.Transparent
        Label7.Font = New Font("Arial", 7.8F)
        Label7.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label7.Location = New Point(18, 2)
        Label7.Margin = New Padding(4, 0, 4, 0)
        Label7.Name = "Label7"
        Label7.RightToLeft = RightToLeft.No
        Label7.Size = New Size(114, 80)
        Label7.TabIndex = 427
        Label7.Text = "Checked if the amount in box 1 includes amounts for an academic period beginning " &
    "January – March 2025"
        ' 
        ' Label32
        ' 
        Label32.BackColor = Color.Transparent
        Label32.Font = New Font("Arial", 7.8F)
        Label32.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label32.Location = New Point(18, 2)
        Label32.Margin = New Padding(4, 0, 4, 0)
        Label32.Name = "Label32"
        Label32.RightToLeft = RightToLeft.No
        Label32.Size = New Size(118, 28)
        Label32.TabIndex = 378
        Label32.Text = "Adjustments made for a prior year"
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
        Panel2.Location = New Point(6, 31)
        Panel2.Margin = New Padding(4, 4, 4, 4)
        Panel2.Name = "Panel2"
        Panel2.Size = New Size(328, 135)
        Panel2.TabIndex = 437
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
        Label37.Size = New Size(315, 36)
        Label37.TabIndex = 383
        Label37.Text = "FILER'S name, street address, city or town, state or province, country, ZIP or fo" &
    "reign postal code, and telephone number"
        ' 
        ' txtFilerName
        ' 
        txtFilerName.AcceptsReturn = True
        txtFilerName.BackColor = Color.White
        txtFilerName.BorderStyle = BorderStyle.None
        txtFilerName.Cursor = Cursors.IBeam
        txtFilerName.Font = New Font("Courier New", 9F)
        txtFilerName.ForeColor = SystemColors.WindowText
        txtFilerName.Location = New Point(4, 41)
        txtFilerName.Margin = New Padding(4, 4, 4, 4)
        txtFilerName.MaxLength = 0
        txtFilerName.Name = "txtFilerName"
        txtFilerName.ReadOnly = True
        txtFilerName.RightToLeft = RightToLeft.No
        txtFilerName.Size = New Size(309, 14)
        txtFilerName.TabIndex = 348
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
        txtFilerAddressLine1.Location = New Point(4, 58)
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
        txtFilerAddressLine2.Location = New Point(4, 76)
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
        txtFilerAddressCityStateZip.Location = New Point(4, 93)
        txtFilerAddressCityStateZip.Margin = New Padding(4, 4, 4, 4)
        txtFilerAddressCityStateZip.MaxLength = 0
        txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        txtFilerAddressCityStateZip.ReadOnly = True
        txtFilerAddressCityStateZip.RightToLeft = RightToLeft.No
        txtFilerAddressCityStateZip.Size = New Size(309, 14)
        txtFilerAddressCityStateZip.TabIndex = 351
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
        txtFilerPhone.Location = New Point(4, 110)
        txtFilerPhone.Margin = New Padding(4, 4, 4, 4)
        txtFilerPhone.MaxLength = 0
        txtFilerPhone.Name = "txtFilerPhone"
        txtFilerPhone.ReadOnly = True
        txtFilerPhone.RightToLeft = RightToLeft.No
        txtFilerPhone.Size = New Size(309, 14)
        txtFilerPhone.TabIndex = 352
        txtFilerPhone.TabStop = False
        ' 
        ' Panel3
        ' 
        Panel3.BackColor = Color.Transparent
        Panel3.BorderStyle = BorderStyle.FixedSingle
        Panel3.Controls.Add(txtTaxpayerNo)
        Panel3.Controls.Add(txtFederalNum)
        Panel3.Controls.Add(Label39)
        Panel3.Controls.Add(PnlVertical3)
        Panel3.Controls.Add(chkIsSsnRecipient)
        Panel3.Controls.Add(Label38)
        Panel3.Location = New Point(6, 164)
        Panel3.Margin = New Padding(4, 4, 4, 4)
        Panel3.Name = "Panel3"
        Panel3.Size = New Size(328, 39)
        Panel3.TabIndex = 438
        ' 
        ' PnlVertical3
        ' 
        PnlVertical3.BackColor = Color.Transparent
        PnlVertical3.BorderStyle = BorderStyle.FixedSingle
        PnlVertical3.Location = New Point(166, -1)
        PnlVertical3.Margin = New Padding(4, 4, 4, 4)
        PnlVertical3.Name = "PnlVertical3"
        PnlVertical3.Size = New Size(1, 39)
        PnlVertical3.TabIndex = 492
        ' 
        ' Panel10
        ' 
        Panel10.BackColor = Color.Transparent
        Panel10.BorderStyle = BorderStyle.FixedSingle
        Panel10.Controls.Add(Label14)
        Panel10.Controls.Add(Panel6)
        Panel10.Controls.Add(chkMethod)
        Panel10.Controls.Add(Label30)
        Panel10.ImeMode = ImeMode.Off
        Panel10.Location = New Point(333, 164)
        Panel10.Margin = New Padding(4, 4, 4, 4)
        Panel10.Name = "Panel10"
        Panel10.Size = New Size(312, 39)
        Panel10.TabIndex = 420
        Panel10.TabStop = True
        ' 
        ' Panel6
        ' 
        Panel6.BackColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Panel6.BackgroundImageLayout = ImageLayout.Zoom
        Panel6.BorderStyle = BorderStyle.FixedSingle
        Panel6.Location = New Point(-1, -1)
        Panel6.Margin = New Padding(4, 4, 4, 4)
        Panel6.Name = "Panel6"
        Panel6.Size = New Size(312, 39)
        Panel6.TabIndex = 494
        Panel6.TabStop = True
        ' 
        ' chkMethod
        ' 
        chkMethod.BackColor = Color.Transparent
        chkMethod.Enabled = False
        chkMethod.Font = New Font("Courier New", 9F)
        chkMethod.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        chkMethod.Location = New Point(286, 14)
        chkMethod.Margin = New Padding(4, 4, 4, 4)
        chkMethod.Name = "chkMethod"
        chkMethod.RightToLeft = RightToLeft.No
        chkMethod.Size = New Size(18, 19)
        chkMethod.TabIndex = 0
        chkMethod.UseVisualStyleBackColor = False
        chkMethod.Visible = False
        ' 
        ' Panel11
        ' 
        Panel11.BackColor = Color.Transparent
        Panel11.BorderStyle = BorderStyle.FixedSingle
        Panel11.Controls.Add(txtAdjustmentsYear)
        Panel11.Controls.Add(Label10)
        Panel11.Controls.Add(Label32)
        Panel11.Controls.Add(Label17)
        Panel11.Location = New Point(333, 202)
        Panel11.Margin = New Padding(4, 4, 4, 4)
        Panel11.Name = "Panel11"
        Panel11.Size = New Size(156, 53)
        Panel11.TabIndex = 430
        Panel11.TabStop = True
        ' 
        ' txtAdjustmentsYear
        ' 
        txtAdjustmentsYear.AcceptsReturn = True
        txtAdjustmentsYear.BackColor = Color.White
        txtAdjustmentsYear.BorderStyle = BorderStyle.None
        txtAdjustmentsYear.Cursor = Cursors.IBeam
        txtAdjustmentsYear.Font = New Font("Courier New", 9F)
        txtAdjustmentsYear.ForeColor = SystemColors.WindowText
        txtAdjustmentsYear.Location = New Point(20, 32)
        txtAdjustmentsYear.Margin = New Padding(4, 4, 4, 4)
        txtAdjustmentsYear.MaxLength = 13
        txtAdjustmentsYear.Name = "txtAdjustmentsYear"
        txtAdjustmentsYear.RightToLeft = RightToLeft.No
        txtAdjustmentsYear.Size = New Size(116, 14)
        txtAdjustmentsYear.TabIndex = 0
        txtAdjustmentsYear.TextAlign = HorizontalAlignment.Right
        ' 
        ' Label10
        ' 
        Label10.BackColor = Color.Transparent
        Label10.Font = New Font("Arial", 8F)
        Label10.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label10.Location = New Point(3, 33)
        Label10.Margin = New Padding(4, 0, 4, 0)
        Label10.Name = "Label10"
        Label10.RightToLeft = RightToLeft.No
        Label10.Size = New Size(17, 16)
        Label10.TabIndex = 380
        Label10.Text = "$"
        ' 
        ' Panel12
        ' 
        Panel12.BackColor = Color.Transparent
        Panel12.BorderStyle = BorderStyle.FixedSingle
        Panel12.Controls.Add(Label20)
        Panel12.Controls.Add(Label57)
        Panel12.Controls.Add(txtAdjustCsholarships)
        Panel12.Controls.Add(Label24_17)
        Panel12.Location = New Point(333, 254)
        Panel12.Margin = New Padding(4, 4, 4, 4)
        Panel12.Name = "Panel12"
        Panel12.Size = New Size(156, 85)
        Panel12.TabIndex = 450
        Panel12.TabStop = True
        ' 
        ' Panel13
        ' 
        Panel13.BackColor = Color.Transparent
        Panel13.BorderStyle = BorderStyle.FixedSingle
        Panel13.Controls.Add(chkGraduate)
        Panel13.Controls.Add(Label34)
        Panel13.Controls.Add(Label23)
        Panel13.Location = New Point(333, 338)
        Panel13.Margin = New Padding(4, 4, 4, 4)
        Panel13.Name = "Panel13"
        Panel13.Size = New Size(156, 38)
        Panel13.TabIndex = 480
        Panel13.TabStop = True
        ' 
        ' chkGraduate
        ' 
        chkGraduate.AutoSize = True
        chkGraduate.BackColor = Color.Transparent
        chkGraduate.Font = New Font("Courier New", 9.75F)
        chkGraduate.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        chkGraduate.Location = New Point(133, 16)
        chkGraduate.Margin = New Padding(4, 4, 4, 4)
        chkGraduate.Name = "chkGraduate"
        chkGraduate.RightToLeft = RightToLeft.No
        chkGraduate.Size = New Size(15, 14)
        chkGraduate.TabIndex = 0
        chkGraduate.UseVisualStyleBackColor = False
        ' 
        ' Panel8
        ' 
        Panel8.BackColor = Color.Transparent
        Panel8.BorderStyle = BorderStyle.FixedSingle
        Panel8.Controls.Add(Panel14)
        Panel8.Controls.Add(Label46)
        Panel8.Controls.Add(txtAmountsBilled)
        Panel8.Controls.Add(Label24_12)
        Panel8.Controls.Add(Label45)
        Panel8.Location = New Point(333, 100)
        Panel8.Margin = New Padding(4, 4, 4, 4)
        Panel8.Name = "Panel8"
        Panel8.Size = New Size(156, 65)
        Panel8.TabIndex = 410
        Panel8.TabStop = True
        ' 
        ' Panel14
        ' 
        Panel14.BackColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Panel14.BackgroundImageLayout = ImageLayout.Zoom
        Panel14.BorderStyle = BorderStyle.FixedSingle
        Panel14.Controls.Add(Label6)
        Panel14.Location = New Point(-1, 0)
        Panel14.Margin = New Padding(4, 4, 4, 4)
        Panel14.Name = "Panel14"
        Panel14.Size = New Size(156, 65)
        Panel14.TabIndex = 492
        Panel14.TabStop = True
        ' 
        ' Label6
        ' 
        Label6.BackColor = SystemColors.ControlLight
        Label6.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label6.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label6.Location = New Point(0, 0)
        Label6.Margin = New Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.RightToLeft = RightToLeft.No
        Label6.Size = New Size(17, 16)
        Label6.TabIndex = 399
        Label6.Text = "2"
        ' 
        ' Panel18
        ' 
        Panel18.BackColor = Color.Transparent
        Panel18.BorderStyle = BorderStyle.FixedSingle
        Panel18.Controls.Add(Label33)
        Panel18.Controls.Add(Label18)
        Panel18.Controls.Add(txtScholarships)
        Panel18.Controls.Add(Label24_8)
        Panel18.Location = New Point(488, 202)
        Panel18.Margin = New Padding(4, 4, 4, 4)
        Panel18.Name = "Panel18"
        Panel18.Size = New Size(157, 53)
        Panel18.TabIndex = 440
        Panel18.TabStop = True
        ' 
        ' Panel19
        ' 
        Panel19.BackColor = Color.Transparent
        Panel19.BorderStyle = BorderStyle.FixedSingle
        Panel19.Controls.Add(chkBegininJanuary)
        Panel19.Controls.Add(Label7)
        Panel19.Controls.Add(Label21)
        Panel19.Location = New Point(488, 254)
        Panel19.Margin = New Padding(4, 4, 4, 4)
        Panel19.Name = "Panel19"
        Panel19.Size = New Size(157, 85)
        Panel19.TabIndex = 460
        Panel19.TabStop = True
        ' 
        ' chkBegininJanuary
        ' 
        chkBegininJanuary.AutoSize = True
        chkBegininJanuary.BackColor = Color.Transparent
        chkBegininJanuary.Font = New Font("Courier New", 9.75F)
        chkBegininJanuary.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        chkBegininJanuary.Location = New Point(135, 63)
        chkBegininJanuary.Margin = New Padding(4, 4, 4, 4)
        chkBegininJanuary.Name = "chkBegininJanuary"
        chkBegininJanuary.RightToLeft = RightToLeft.No
        chkBegininJanuary.Size = New Size(15, 14)
        chkBegininJanuary.TabIndex = 0
        chkBegininJanuary.UseVisualStyleBackColor = False
        ' 
        ' Panel20
        ' 
        Panel20.BackColor = Color.Transparent
        Panel20.BorderStyle = BorderStyle.FixedSingle
        Panel20.Controls.Add(Label51)
        Panel20.Controls.Add(Label5)
        Panel20.Controls.Add(txtInsrefund)
        Panel20.Controls.Add(Label24_10)
        Panel20.Location = New Point(488, 338)
        Panel20.Margin = New Padding(4, 4, 4, 4)
        Panel20.Name = "Panel20"
        Panel20.Size = New Size(157, 38)
        Panel20.TabIndex = 490
        Panel20.TabStop = True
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
        Label43.Size = New Size(190, 14)
        Label43.TabIndex = 393
        Label43.Text = "Service Provider/Acct. No. (see instr.)"
        ' 
        ' Panel5
        ' 
        Panel5.BackColor = Color.Transparent
        Panel5.BorderStyle = BorderStyle.FixedSingle
        Panel5.Controls.Add(txtAccountNumber)
        Panel5.Controls.Add(chkHalfTime)
        Panel5.Controls.Add(Label12)
        Panel5.Controls.Add(Label13)
        Panel5.Controls.Add(Panel21)
        Panel5.Controls.Add(Label43)
        Panel5.Location = New Point(6, 338)
        Panel5.Margin = New Padding(4, 4, 4, 4)
        Panel5.Name = "Panel5"
        Panel5.Size = New Size(328, 38)
        Panel5.TabIndex = 470
        Panel5.TabStop = True
        ' 
        ' chkHalfTime
        ' 
        chkHalfTime.AutoSize = True
        chkHalfTime.BackColor = Color.Transparent
        chkHalfTime.Font = New Font("Courier New", 9.75F)
        chkHalfTime.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        chkHalfTime.Location = New Point(303, 16)
        chkHalfTime.Margin = New Padding(4, 4, 4, 4)
        chkHalfTime.Name = "chkHalfTime"
        chkHalfTime.RightToLeft = RightToLeft.No
        chkHalfTime.Size = New Size(15, 14)
        chkHalfTime.TabIndex = 494
        chkHalfTime.UseVisualStyleBackColor = False
        ' 
        ' Label12
        ' 
        Label12.BackColor = Color.Transparent
        Label12.Font = New Font("Arial", 7.8F)
        Label12.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label12.Location = New Point(210, 2)
        Label12.Margin = New Padding(4, 0, 4, 0)
        Label12.Name = "Label12"
        Label12.RightToLeft = RightToLeft.No
        Label12.Size = New Size(96, 34)
        Label12.TabIndex = 496
        Label12.Text = "Checked if at least half-time student"
        ' 
        ' Label13
        ' 
        Label13.BackColor = Color.Transparent
        Label13.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        Label13.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label13.Location = New Point(197, 0)
        Label13.Margin = New Padding(4, 0, 4, 0)
        Label13.Name = "Label13"
        Label13.RightToLeft = RightToLeft.No
        Label13.Size = New Size(17, 16)
        Label13.TabIndex = 495
        Label13.Text = "8"
        ' 
        ' Panel24
        ' 
        Panel24.BackColor = Color.Transparent
        Panel24.BorderStyle = BorderStyle.FixedSingle
        Panel24.Controls.Add(Label19)
        Panel24.Controls.Add(Label22)
        Panel24.Controls.Add(Label1)
        Panel24.Controls.Add(lblFormYear)
        Panel24.Location = New Point(488, 31)
        Panel24.Margin = New Padding(4, 4, 4, 4)
        Panel24.Name = "Panel24"
        Panel24.Size = New Size(118, 136)
        Panel24.TabIndex = 458
        ' 
        ' Label19
        ' 
        Label19.BackColor = Color.Transparent
        Label19.Font = New Font("Arial", 7.8F)
        Label19.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label19.Location = New Point(1, 3)
        Label19.Margin = New Padding(4, 0, 4, 0)
        Label19.Name = "Label19"
        Label19.RightToLeft = RightToLeft.No
        Label19.Size = New Size(114, 14)
        Label19.TabIndex = 388
        Label19.Text = "OMB No. 1545-1574"
        Label19.TextAlign = ContentAlignment.TopCenter
        ' 
        ' lblInstruction
        ' 
        lblInstruction.AutoSize = True
        lblInstruction.BackColor = Color.Transparent
        lblInstruction.Cursor = Cursors.Hand
        lblInstruction.Font = New Font("Arial", 10.8F, FontStyle.Bold Or FontStyle.Underline)
        lblInstruction.ForeColor = Color.Blue
        lblInstruction.Location = New Point(4, 380)
        lblInstruction.Margin = New Padding(4, 0, 4, 0)
        lblInstruction.Name = "lblInstruction"
        lblInstruction.RightToLeft = RightToLeft.No
        lblInstruction.Size = New Size(230, 18)
        lblInstruction.TabIndex = 466
        lblInstruction.Text = "Official 1098-T  IRS Instructions"
        ' 
        ' Label59
        ' 
        Label59.BackColor = Color.Transparent
        Label59.Font = New Font("Arial", 7.8F)
        Label59.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label59.Location = New Point(353, 380)
        Label59.Margin = New Padding(4, 0, 4, 0)
        Label59.Name = "Label59"
        Label59.RightToLeft = RightToLeft.No
        Label59.Size = New Size(288, 16)
        Label59.TabIndex = 465
        Label59.Text = "Department of the Treasury - Internal Revenue Service"
        Label59.TextAlign = ContentAlignment.TopRight
        ' 
        ' txtRecipientAddressCityStateZip
        ' 
        txtRecipientAddressCityStateZip.AcceptsReturn = True
        txtRecipientAddressCityStateZip.BackColor = Color.White
        txtRecipientAddressCityStateZip.BorderStyle = BorderStyle.None
        txtRecipientAddressCityStateZip.Cursor = Cursors.IBeam
        txtRecipientAddressCityStateZip.Font = New Font("Courier New", 9F)
        txtRecipientAddressCityStateZip.ForeColor = SystemColors.WindowText
        txtRecipientAddressCityStateZip.Location = New Point(11, 320)
        txtRecipientAddressCityStateZip.Margin = New Padding(4, 4, 4, 4)
        txtRecipientAddressCityStateZip.MaxLength = 54
        txtRecipientAddressCityStateZip.Name = "txtRecipientAddressCityStateZip"
        txtRecipientAddressCityStateZip.ReadOnly = True
        txtRecipientAddressCityStateZip.RightToLeft = RightToLeft.No
        txtRecipientAddressCityStateZip.Size = New Size(309, 14)
        txtRecipientAddressCityStateZip.TabIndex = 351
        txtRecipientAddressCityStateZip.TabStop = False
        ' 
        ' txtRecipientAddressLine1
        ' 
        txtRecipientAddressLine1.AcceptsReturn = True
        txtRecipientAddressLine1.BackColor = Color.White
        txtRecipientAddressLine1.BorderStyle = BorderStyle.None
        txtRecipientAddressLine1.Cursor = Cursors.IBeam
        txtRecipientAddressLine1.Font = New Font("Courier New", 9F)
        txtRecipientAddressLine1.ForeColor = SystemColors.WindowText
        txtRecipientAddressLine1.Location = New Point(4, 52)
        txtRecipientAddressLine1.Margin = New Padding(4, 4, 4, 4)
        txtRecipientAddressLine1.MaxLength = 40
        txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        txtRecipientAddressLine1.RightToLeft = RightToLeft.No
        txtRecipientAddressLine1.Size = New Size(309, 14)
        txtRecipientAddressLine1.TabIndex = 350
        txtRecipientAddressLine1.TabStop = False
        ' 
        ' Label41
        ' 
        Label41.AutoSize = True
        Label41.BackColor = Color.Transparent
        Label41.Font = New Font("Arial", 7.8F)
        Label41.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label41.Location = New Point(3, 37)
        Label41.Margin = New Padding(4, 0, 4, 0)
        Label41.Name = "Label41"
        Label41.RightToLeft = RightToLeft.No
        Label41.Size = New Size(174, 14)
        Label41.TabIndex = 391
        Label41.Text = "Street address  (including apt. no.)"
        ' 
        ' txtRecipientAddressLine2
        ' 
        txtRecipientAddressLine2.AcceptsReturn = True
        txtRecipientAddressLine2.BackColor = Color.White
        txtRecipientAddressLine2.BorderStyle = BorderStyle.None
        txtRecipientAddressLine2.Cursor = Cursors.IBeam
        txtRecipientAddressLine2.Font = New Font("Courier New", 9F)
        txtRecipientAddressLine2.ForeColor = SystemColors.WindowText
        txtRecipientAddressLine2.Location = New Point(4, 69)
        txtRecipientAddressLine2.Margin = New Padding(4, 4, 4, 4)
        txtRecipientAddressLine2.MaxLength = 40
        txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        txtRecipientAddressLine2.RightToLeft = RightToLeft.No
        txtRecipientAddressLine2.Size = New Size(309, 14)
        txtRecipientAddressLine2.TabIndex = 392
        txtRecipientAddressLine2.TabStop = False
        ' 
        ' Panel4
        ' 
        Panel4.BackColor = Color.Transparent
        Panel4.BorderStyle = BorderStyle.FixedSingle
        Panel4.Controls.Add(txtRecipientAddressLine1)
        Panel4.Controls.Add(txtRecipientNameFirst)
        Panel4.Controls.Add(Label42)
        Panel4.Controls.Add(txtRecipientNameMiddleInitial)
        Panel4.Controls.Add(txtRecipientNameLast)
        Panel4.Controls.Add(txtRecipientNameSuffix)
        Panel4.Controls.Add(Label40)
        Panel4.Controls.Add(txtRecipientAddressLine2)
        Panel4.Controls.Add(Label41)
        Panel4.Location = New Point(6, 202)
        Panel4.Margin = New Padding(4, 4, 4, 4)
        Panel4.Name = "Panel4"
        Panel4.Size = New Size(328, 137)
        Panel4.TabIndex = 439
        ' 
        ' txtRecipientNameFirst
        ' 
        txtRecipientNameFirst.AcceptsReturn = True
        txtRecipientNameFirst.BackColor = Color.White
        txtRecipientNameFirst.BorderStyle = BorderStyle.None
        txtRecipientNameFirst.Cursor = Cursors.IBeam
        txtRecipientNameFirst.Font = New Font("Courier New", 9F)
        txtRecipientNameFirst.ForeColor = SystemColors.WindowText
        txtRecipientNameFirst.Location = New Point(4, 17)
        txtRecipientNameFirst.Margin = New Padding(4, 4, 4, 4)
        txtRecipientNameFirst.MaxLength = 40
        txtRecipientNameFirst.Name = "txtRecipientNameFirst"
        txtRecipientNameFirst.ReadOnly = True
        txtRecipientNameFirst.RightToLeft = RightToLeft.No
        txtRecipientNameFirst.Size = New Size(119, 14)
        txtRecipientNameFirst.TabIndex = 495
        txtRecipientNameFirst.TabStop = False
        ' 
        ' Label42
        ' 
        Label42.BackColor = Color.Transparent
        Label42.Font = New Font("Arial", 7.8F)
        Label42.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label42.Location = New Point(3, 89)
        Label42.Margin = New Padding(4, 0, 4, 0)
        Label42.Name = "Label42"
        Label42.RightToLeft = RightToLeft.No
        Label42.Size = New Size(315, 25)
        Label42.TabIndex = 499
        Label42.Text = "City or town, state or province, country, and ZIP or foreign postal code"
        ' 
        ' txtRecipientNameMiddleInitial
        ' 
        txtRecipientNameMiddleInitial.AcceptsReturn = True
        txtRecipientNameMiddleInitial.BackColor = Color.White
        txtRecipientNameMiddleInitial.BorderStyle = BorderStyle.None
        txtRecipientNameMiddleInitial.Cursor = Cursors.IBeam
        txtRecipientNameMiddleInitial.Font = New Font("Courier New", 9F)
        txtRecipientNameMiddleInitial.ForeColor = SystemColors.WindowText
        txtRecipientNameMiddleInitial.Location = New Point(127, 17)
        txtRecipientNameMiddleInitial.Margin = New Padding(4, 4, 4, 4)
        txtRecipientNameMiddleInitial.MaxLength = 1
        txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        txtRecipientNameMiddleInitial.ReadOnly = True
        txtRecipientNameMiddleInitial.RightToLeft = RightToLeft.No
        txtRecipientNameMiddleInitial.Size = New Size(20, 14)
        txtRecipientNameMiddleInitial.TabIndex = 496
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
        txtRecipientNameLast.Location = New Point(150, 17)
        txtRecipientNameLast.Margin = New Padding(4, 4, 4, 4)
        txtRecipientNameLast.MaxLength = 40
        txtRecipientNameLast.Name = "txtRecipientNameLast"
        txtRecipientNameLast.ReadOnly = True
        txtRecipientNameLast.RightToLeft = RightToLeft.No
        txtRecipientNameLast.Size = New Size(139, 14)
        txtRecipientNameLast.TabIndex = 497
        txtRecipientNameLast.TabStop = False
        ' 
        ' txtRecipientNameSuffix
        ' 
        txtRecipientNameSuffix.AcceptsReturn = True
        txtRecipientNameSuffix.BackColor = Color.White
        txtRecipientNameSuffix.BorderStyle = BorderStyle.None
        txtRecipientNameSuffix.Cursor = Cursors.IBeam
        txtRecipientNameSuffix.Font = New Font("Courier New", 9F)
        txtRecipientNameSuffix.ForeColor = SystemColors.WindowText
        txtRecipientNameSuffix.Location = New Point(291, 17)
        txtRecipientNameSuffix.Margin = New Padding(4, 4, 4, 4)
        txtRecipientNameSuffix.MaxLength = 3
        txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        txtRecipientNameSuffix.ReadOnly = True
        txtRecipientNameSuffix.RightToLeft = RightToLeft.No
        txtRecipientNameSuffix.Size = New Size(24, 14)
        txtRecipientNameSuffix.TabIndex = 498
        txtRecipientNameSuffix.TabStop = False
        txtRecipientNameSuffix.TextAlign = HorizontalAlignment.Center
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
        Label40.Size = New Size(94, 14)
        Label40.TabIndex = 492
        Label40.Text = "STUDENT'S  name"
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.BackColor = Color.Transparent
        Label3.Font = New Font("Arial", 12F)
        Label3.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label3.Location = New Point(10, 8)
        Label3.Margin = New Padding(4, 0, 4, 0)
        Label3.Name = "Label3"
        Label3.RightToLeft = RightToLeft.No
        Label3.Size = New Size(45, 18)
        Label3.TabIndex = 335
        Label3.Text = "Form"
        ' 
        ' lblCalvitroMsg
        ' 
        lblCalvitroMsg.BackColor = Color.Transparent
        lblCalvitroMsg.Font = New Font("Arial", 13.8F, FontStyle.Bold)
        lblCalvitroMsg.ForeColor = SystemColors.ControlText
        lblCalvitroMsg.Location = New Point(4, 414)
        lblCalvitroMsg.Margin = New Padding(4, 0, 4, 0)
        lblCalvitroMsg.Name = "lblCalvitroMsg"
        lblCalvitroMsg.RightToLeft = RightToLeft.No
        lblCalvitroMsg.Size = New Size(752, 45)
        lblCalvitroMsg.TabIndex = 467
        lblCalvitroMsg.Text = "This form can be e-filed through the software by selecting E-File in the menu bar "
        lblCalvitroMsg.TextAlign = ContentAlignment.TopCenter
        ' 
        ' IrsForm1098Tuc
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        AutoSize = True
        AutoSizeMode = AutoSizeMode.GrowAndShrink
        BackColor = SystemColors.ControlLight
        Controls.Add(txtRecipientAddressCityStateZip)
        Controls.Add(Panel5)
        Controls.Add(Panel18)
        Controls.Add(Panel11)
        Controls.Add(Panel4)
        Controls.Add(lblCalvitroMsg)
        Controls.Add(lblInstruction)
        Controls.Add(Label59)
        Controls.Add(Panel1)
        Controls.Add(chkIsCorrected)
        Controls.Add(chkIsVoid)
        Controls.Add(lbNotice)
        Controls.Add(Label36)
        Controls.Add(Label3)
        Controls.Add(Label4)
        Controls.Add(Label8)
        Controls.Add(Panel2)
        Controls.Add(Panel3)
        Controls.Add(Panel10)
        Controls.Add(Panel19)
        Controls.Add(Panel20)
        Controls.Add(Panel24)
        Controls.Add(Panel8)
        Controls.Add(Panel12)
        Controls.Add(Panel13)
        Controls.Add(Label2)
        Margin = New Padding(4, 4, 4, 4)
        Name = "IrsForm1098Tuc"
        Size = New Size(762, 459)
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        Panel3.ResumeLayout(False)
        Panel3.PerformLayout()
        Panel10.ResumeLayout(False)
        Panel10.PerformLayout()
        Panel11.ResumeLayout(False)
        Panel11.PerformLayout()
        Panel12.ResumeLayout(False)
        Panel12.PerformLayout()
        Panel13.ResumeLayout(False)
        Panel13.PerformLayout()
        Panel8.ResumeLayout(False)
        Panel8.PerformLayout()
        Panel14.ResumeLayout(False)
        Panel18.ResumeLayout(False)
        Panel18.PerformLayout()
        Panel19.ResumeLayout(False)
        Panel19.PerformLayout()
        Panel20.ResumeLayout(False)
        Panel20.PerformLayout()
        Panel5.ResumeLayout(False)
        Panel5.PerformLayout()
        Panel24.ResumeLayout(False)
        Panel24.PerformLayout()
        Panel4.ResumeLayout(False)
        Panel4.PerformLayout()
        ResumeLayout(False)
        PerformLayout()
    End Sub

End Class
