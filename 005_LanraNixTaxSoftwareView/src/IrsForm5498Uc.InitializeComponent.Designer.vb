' The designer part the first commit lacks: it creates the declared controls and lays them out as the form's boxes.
Partial Class IrsForm5498Uc

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.insAsset = New System.Windows.Forms.Label()
        Me.insRepayments = New System.Windows.Forms.Label()
        Me.insPostponed = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.chkIsVoid = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.chkIsCorrected = New System.Windows.Forms.CheckBox()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtFilerName = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.txtFilerPhone = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label24_17 = New System.Windows.Forms.Label()
        Me.txtTaxpayerNo = New System.Windows.Forms.TextBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtFederalNum = New System.Windows.Forms.TextBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameLast = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Me.txtCompanyName = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtAccountNumber = New System.Windows.Forms.TextBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblFormYear = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtAmtIraContributions = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtAmtRollover = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtAmtRothIraConversion = New System.Windows.Forms.TextBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.txtAmtRecharacterized = New System.Windows.Forms.TextBox()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtAmtFairMarket = New System.Windows.Forms.TextBox()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtAmtLifeInsurance = New System.Windows.Forms.TextBox()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.chkIsIRA = New System.Windows.Forms.CheckBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.chkIsSEP = New System.Windows.Forms.CheckBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.chkIsSIMPLE = New System.Windows.Forms.CheckBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.chkIsRothIRA = New System.Windows.Forms.CheckBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.txtAmtSEP = New System.Windows.Forms.TextBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.txtAmtSIMPLE = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtAmtRothIRA = New System.Windows.Forms.TextBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.chkIsRMD = New System.Windows.Forms.CheckBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.dptDateRMD = New System.Windows.Forms.TextBox()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtAmtRMD = New System.Windows.Forms.TextBox()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtAmtPostponed = New System.Windows.Forms.TextBox()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtYearPostponed = New System.Windows.Forms.TextBox()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtCodePostponed = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txtAmtRepayments = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.txtCodeRepayments = New System.Windows.Forms.TextBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtAmtAssetFairMarket = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtCodeAsset = New System.Windows.Forms.TextBox()
        Me.lblTaxCount = New System.Windows.Forms.Label()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lbNotice = New System.Windows.Forms.Label()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Panel10.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.SuspendLayout()
        '
        'insAsset
        '
        Me.insAsset.BackColor = System.Drawing.Color.Yellow
        Me.insAsset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.insAsset.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.insAsset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.insAsset.Location = New System.Drawing.Point(420, 286)
        Me.insAsset.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.insAsset.Name = "insAsset"
        Me.insAsset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.insAsset.Size = New System.Drawing.Size(260, 42)
        Me.insAsset.TabIndex = 0
        Me.insAsset.Text = "Box 15b code(s): letters A through H for the kind of specified asset (see the 5498 instructions)."
        Me.insAsset.Visible = False
        '
        'insRepayments
        '
        Me.insRepayments.BackColor = System.Drawing.Color.Yellow
        Me.insRepayments.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.insRepayments.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.insRepayments.ForeColor = System.Drawing.SystemColors.ControlText
        Me.insRepayments.Location = New System.Drawing.Point(420, 194)
        Me.insRepayments.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.insRepayments.Name = "insRepayments"
        Me.insRepayments.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.insRepayments.Size = New System.Drawing.Size(260, 42)
        Me.insRepayments.TabIndex = 1
        Me.insRepayments.Text = "Box 14b code: QR (qualified reservist), BA (birth or adoption) or DD (disaster) (see the 5498 instructions)."
        Me.insRepayments.Visible = False
        '
        'insPostponed
        '
        Me.insPostponed.BackColor = System.Drawing.Color.Yellow
        Me.insPostponed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.insPostponed.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.insPostponed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.insPostponed.Location = New System.Drawing.Point(420, 114)
        Me.insPostponed.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.insPostponed.Name = "insPostponed"
        Me.insPostponed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.insPostponed.Size = New System.Drawing.Size(260, 42)
        Me.insPostponed.TabIndex = 2
        Me.insPostponed.Text = "Box 13c code: FD, PL, EO or SC (see the 5498 instructions)."
        Me.insPostponed.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(10, 10)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(45, 18)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = "Form"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label14)
        Me.Panel10.Location = New System.Drawing.Point(57, 5)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(131, 30)
        Me.Panel10.TabIndex = 4
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(1, 1)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(127, 26)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "5498"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(252, 11)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(38, 16)
        Me.Label27.TabIndex = 5
        Me.Label27.Text = "VOID"
        '
        'chkIsVoid
        '
        Me.chkIsVoid.AutoSize = True
        Me.chkIsVoid.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIsVoid.Enabled = False
        Me.chkIsVoid.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkIsVoid.Location = New System.Drawing.Point(232, 14)
        Me.chkIsVoid.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIsVoid.Name = "chkIsVoid"
        Me.chkIsVoid.Size = New System.Drawing.Size(15, 14)
        Me.chkIsVoid.TabIndex = 6
        Me.chkIsVoid.TabStop = False
        Me.chkIsVoid.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(379, 11)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(87, 16)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "CORRECTED"
        '
        'chkIsCorrected
        '
        Me.chkIsCorrected.AutoSize = True
        Me.chkIsCorrected.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIsCorrected.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkIsCorrected.Location = New System.Drawing.Point(360, 14)
        Me.chkIsCorrected.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIsCorrected.Name = "chkIsCorrected"
        Me.chkIsCorrected.Size = New System.Drawing.Size(15, 14)
        Me.chkIsCorrected.TabIndex = 8
        Me.chkIsCorrected.TabStop = False
        Me.chkIsCorrected.UseVisualStyleBackColor = True
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Transparent
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.Label16)
        Me.Panel29.Location = New System.Drawing.Point(478, 4)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(384, 28)
        Me.Panel29.TabIndex = 9
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(1, 1)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(380, 24)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "IRA Contribution Information"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.txtFilerName)
        Me.Panel1.Controls.Add(Me.txtFilerAddressLine1)
        Me.Panel1.Controls.Add(Me.txtFilerAddressLine2)
        Me.Panel1.Controls.Add(Me.txtFilerAddressCityStateZip)
        Me.Panel1.Controls.Add(Me.txtFilerPhone)
        Me.Panel1.Location = New System.Drawing.Point(4, 34)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(325, 121)
        Me.Panel1.TabIndex = 10
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(3, 2)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(315, 28)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "TRUSTEE'S or ISSUER'S name, street address, city or town, state or province, country, ZIP or foreign postal code, and telephone no."
        '
        'txtFilerName
        '
        Me.txtFilerName.AcceptsReturn = True
        Me.txtFilerName.BackColor = System.Drawing.Color.White
        Me.txtFilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerName.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerName.Location = New System.Drawing.Point(4, 32)
        Me.txtFilerName.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerName.Name = "txtFilerName"
        Me.txtFilerName.ReadOnly = True
        Me.txtFilerName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerName.Size = New System.Drawing.Size(309, 14)
        Me.txtFilerName.TabIndex = 1
        Me.txtFilerName.TabStop = False
        '
        'txtFilerAddressLine1
        '
        Me.txtFilerAddressLine1.AcceptsReturn = True
        Me.txtFilerAddressLine1.BackColor = System.Drawing.Color.White
        Me.txtFilerAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerAddressLine1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerAddressLine1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerAddressLine1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerAddressLine1.Location = New System.Drawing.Point(4, 49)
        Me.txtFilerAddressLine1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        Me.txtFilerAddressLine1.ReadOnly = True
        Me.txtFilerAddressLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressLine1.Size = New System.Drawing.Size(309, 14)
        Me.txtFilerAddressLine1.TabIndex = 2
        Me.txtFilerAddressLine1.TabStop = False
        '
        'txtFilerAddressLine2
        '
        Me.txtFilerAddressLine2.AcceptsReturn = True
        Me.txtFilerAddressLine2.BackColor = System.Drawing.Color.White
        Me.txtFilerAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerAddressLine2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerAddressLine2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerAddressLine2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerAddressLine2.Location = New System.Drawing.Point(4, 66)
        Me.txtFilerAddressLine2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        Me.txtFilerAddressLine2.ReadOnly = True
        Me.txtFilerAddressLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressLine2.Size = New System.Drawing.Size(309, 14)
        Me.txtFilerAddressLine2.TabIndex = 3
        Me.txtFilerAddressLine2.TabStop = False
        '
        'txtFilerAddressCityStateZip
        '
        Me.txtFilerAddressCityStateZip.AcceptsReturn = True
        Me.txtFilerAddressCityStateZip.BackColor = System.Drawing.Color.White
        Me.txtFilerAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerAddressCityStateZip.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerAddressCityStateZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerAddressCityStateZip.Location = New System.Drawing.Point(4, 83)
        Me.txtFilerAddressCityStateZip.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        Me.txtFilerAddressCityStateZip.ReadOnly = True
        Me.txtFilerAddressCityStateZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressCityStateZip.Size = New System.Drawing.Size(309, 14)
        Me.txtFilerAddressCityStateZip.TabIndex = 4
        Me.txtFilerAddressCityStateZip.TabStop = False
        '
        'txtFilerPhone
        '
        Me.txtFilerPhone.AcceptsReturn = True
        Me.txtFilerPhone.BackColor = System.Drawing.Color.White
        Me.txtFilerPhone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerPhone.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerPhone.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerPhone.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerPhone.Location = New System.Drawing.Point(4, 100)
        Me.txtFilerPhone.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerPhone.Name = "txtFilerPhone"
        Me.txtFilerPhone.ReadOnly = True
        Me.txtFilerPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerPhone.Size = New System.Drawing.Size(309, 14)
        Me.txtFilerPhone.TabIndex = 5
        Me.txtFilerPhone.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label24_17)
        Me.Panel2.Controls.Add(Me.txtTaxpayerNo)
        Me.Panel2.Controls.Add(Me.Panel12)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.txtFederalNum)
        Me.Panel2.Location = New System.Drawing.Point(4, 154)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(325, 45)
        Me.Panel2.TabIndex = 11
        '
        'Label24_17
        '
        Me.Label24_17.BackColor = System.Drawing.Color.Transparent
        Me.Label24_17.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label24_17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24_17.Location = New System.Drawing.Point(3, 2)
        Me.Label24_17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24_17.Name = "Label24_17"
        Me.Label24_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24_17.Size = New System.Drawing.Size(156, 14)
        Me.Label24_17.TabIndex = 0
        Me.Label24_17.Text = "TRUSTEE'S or ISSUER'S TIN"
        '
        'txtTaxpayerNo
        '
        Me.txtTaxpayerNo.AcceptsReturn = True
        Me.txtTaxpayerNo.BackColor = System.Drawing.Color.White
        Me.txtTaxpayerNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTaxpayerNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTaxpayerNo.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtTaxpayerNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTaxpayerNo.Location = New System.Drawing.Point(14, 19)
        Me.txtTaxpayerNo.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTaxpayerNo.Name = "txtTaxpayerNo"
        Me.txtTaxpayerNo.ReadOnly = True
        Me.txtTaxpayerNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTaxpayerNo.Size = New System.Drawing.Size(132, 14)
        Me.txtTaxpayerNo.TabIndex = 1
        Me.txtTaxpayerNo.TabStop = False
        Me.txtTaxpayerNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Transparent
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Location = New System.Drawing.Point(161, -1)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1, 39)
        Me.Panel12.TabIndex = 2
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(165, 2)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(154, 14)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "PARTICIPANT'S TIN"
        '
        'txtFederalNum
        '
        Me.txtFederalNum.AcceptsReturn = True
        Me.txtFederalNum.BackColor = System.Drawing.Color.White
        Me.txtFederalNum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFederalNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFederalNum.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFederalNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFederalNum.Location = New System.Drawing.Point(176, 19)
        Me.txtFederalNum.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFederalNum.Name = "txtFederalNum"
        Me.txtFederalNum.ReadOnly = True
        Me.txtFederalNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFederalNum.Size = New System.Drawing.Size(132, 14)
        Me.txtFederalNum.TabIndex = 4
        Me.txtFederalNum.TabStop = False
        Me.txtFederalNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label57)
        Me.Panel11.Controls.Add(Me.txtRecipientNameFirst)
        Me.Panel11.Controls.Add(Me.txtRecipientNameMiddleInitial)
        Me.Panel11.Controls.Add(Me.txtRecipientNameLast)
        Me.Panel11.Controls.Add(Me.txtRecipientNameSuffix)
        Me.Panel11.Controls.Add(Me.txtCompanyName)
        Me.Panel11.Controls.Add(Me.Label36)
        Me.Panel11.Controls.Add(Me.txtRecipientAddressLine1)
        Me.Panel11.Controls.Add(Me.txtRecipientAddressLine2)
        Me.Panel11.Controls.Add(Me.Label2)
        Me.Panel11.Controls.Add(Me.txtRecipientAddressCityStateZip)
        Me.Panel11.Location = New System.Drawing.Point(4, 198)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(325, 154)
        Me.Panel11.TabIndex = 12
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Location = New System.Drawing.Point(3, 3)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(315, 14)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "PARTICIPANT'S name"
        '
        'txtRecipientNameFirst
        '
        Me.txtRecipientNameFirst.AcceptsReturn = True
        Me.txtRecipientNameFirst.BackColor = System.Drawing.Color.White
        Me.txtRecipientNameFirst.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientNameFirst.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientNameFirst.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientNameFirst.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientNameFirst.Location = New System.Drawing.Point(4, 19)
        Me.txtRecipientNameFirst.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientNameFirst.Name = "txtRecipientNameFirst"
        Me.txtRecipientNameFirst.ReadOnly = True
        Me.txtRecipientNameFirst.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientNameFirst.Size = New System.Drawing.Size(120, 14)
        Me.txtRecipientNameFirst.TabIndex = 1
        Me.txtRecipientNameFirst.TabStop = False
        '
        'txtRecipientNameMiddleInitial
        '
        Me.txtRecipientNameMiddleInitial.AcceptsReturn = True
        Me.txtRecipientNameMiddleInitial.BackColor = System.Drawing.Color.White
        Me.txtRecipientNameMiddleInitial.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientNameMiddleInitial.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientNameMiddleInitial.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientNameMiddleInitial.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientNameMiddleInitial.Location = New System.Drawing.Point(127, 19)
        Me.txtRecipientNameMiddleInitial.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        Me.txtRecipientNameMiddleInitial.ReadOnly = True
        Me.txtRecipientNameMiddleInitial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientNameMiddleInitial.Size = New System.Drawing.Size(20, 14)
        Me.txtRecipientNameMiddleInitial.TabIndex = 2
        Me.txtRecipientNameMiddleInitial.TabStop = False
        Me.txtRecipientNameMiddleInitial.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRecipientNameLast
        '
        Me.txtRecipientNameLast.AcceptsReturn = True
        Me.txtRecipientNameLast.BackColor = System.Drawing.Color.White
        Me.txtRecipientNameLast.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientNameLast.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientNameLast.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientNameLast.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientNameLast.Location = New System.Drawing.Point(150, 19)
        Me.txtRecipientNameLast.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientNameLast.Name = "txtRecipientNameLast"
        Me.txtRecipientNameLast.ReadOnly = True
        Me.txtRecipientNameLast.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientNameLast.Size = New System.Drawing.Size(139, 14)
        Me.txtRecipientNameLast.TabIndex = 3
        Me.txtRecipientNameLast.TabStop = False
        '
        'txtRecipientNameSuffix
        '
        Me.txtRecipientNameSuffix.AcceptsReturn = True
        Me.txtRecipientNameSuffix.BackColor = System.Drawing.Color.White
        Me.txtRecipientNameSuffix.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientNameSuffix.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientNameSuffix.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientNameSuffix.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientNameSuffix.Location = New System.Drawing.Point(292, 19)
        Me.txtRecipientNameSuffix.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        Me.txtRecipientNameSuffix.ReadOnly = True
        Me.txtRecipientNameSuffix.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientNameSuffix.Size = New System.Drawing.Size(24, 14)
        Me.txtRecipientNameSuffix.TabIndex = 4
        Me.txtRecipientNameSuffix.TabStop = False
        Me.txtRecipientNameSuffix.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCompanyName
        '
        Me.txtCompanyName.AcceptsReturn = True
        Me.txtCompanyName.BackColor = System.Drawing.Color.White
        Me.txtCompanyName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCompanyName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCompanyName.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtCompanyName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCompanyName.Location = New System.Drawing.Point(4, 36)
        Me.txtCompanyName.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.ReadOnly = True
        Me.txtCompanyName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCompanyName.Size = New System.Drawing.Size(309, 14)
        Me.txtCompanyName.TabIndex = 5
        Me.txtCompanyName.TabStop = False
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(3, 55)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(315, 14)
        Me.Label36.TabIndex = 6
        Me.Label36.Text = "Street address (including apt. no.)"
        '
        'txtRecipientAddressLine1
        '
        Me.txtRecipientAddressLine1.AcceptsReturn = True
        Me.txtRecipientAddressLine1.BackColor = System.Drawing.Color.White
        Me.txtRecipientAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientAddressLine1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientAddressLine1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientAddressLine1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientAddressLine1.Location = New System.Drawing.Point(4, 69)
        Me.txtRecipientAddressLine1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        Me.txtRecipientAddressLine1.ReadOnly = True
        Me.txtRecipientAddressLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientAddressLine1.Size = New System.Drawing.Size(309, 14)
        Me.txtRecipientAddressLine1.TabIndex = 7
        Me.txtRecipientAddressLine1.TabStop = False
        '
        'txtRecipientAddressLine2
        '
        Me.txtRecipientAddressLine2.AcceptsReturn = True
        Me.txtRecipientAddressLine2.BackColor = System.Drawing.Color.White
        Me.txtRecipientAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientAddressLine2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientAddressLine2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientAddressLine2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientAddressLine2.Location = New System.Drawing.Point(4, 86)
        Me.txtRecipientAddressLine2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        Me.txtRecipientAddressLine2.ReadOnly = True
        Me.txtRecipientAddressLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientAddressLine2.Size = New System.Drawing.Size(309, 14)
        Me.txtRecipientAddressLine2.TabIndex = 8
        Me.txtRecipientAddressLine2.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(3, 104)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(315, 28)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "City or town, state or province, country, and ZIP or foreign postal code"
        '
        'txtRecipientAddressCityStateZip
        '
        Me.txtRecipientAddressCityStateZip.AcceptsReturn = True
        Me.txtRecipientAddressCityStateZip.BackColor = System.Drawing.Color.White
        Me.txtRecipientAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientAddressCityStateZip.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientAddressCityStateZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientAddressCityStateZip.Location = New System.Drawing.Point(4, 133)
        Me.txtRecipientAddressCityStateZip.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientAddressCityStateZip.Name = "txtRecipientAddressCityStateZip"
        Me.txtRecipientAddressCityStateZip.ReadOnly = True
        Me.txtRecipientAddressCityStateZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientAddressCityStateZip.Size = New System.Drawing.Size(309, 14)
        Me.txtRecipientAddressCityStateZip.TabIndex = 10
        Me.txtRecipientAddressCityStateZip.TabStop = False
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Transparent
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label3)
        Me.Panel14.Controls.Add(Me.txtAccountNumber)
        Me.Panel14.Location = New System.Drawing.Point(4, 351)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(325, 40)
        Me.Panel14.TabIndex = 13
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(1, 2)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(318, 15)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Account number (see instructions)"
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.AcceptsReturn = True
        Me.txtAccountNumber.BackColor = System.Drawing.Color.White
        Me.txtAccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAccountNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAccountNumber.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAccountNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAccountNumber.Location = New System.Drawing.Point(4, 17)
        Me.txtAccountNumber.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAccountNumber.Size = New System.Drawing.Size(313, 14)
        Me.txtAccountNumber.TabIndex = 1
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Transparent
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label4)
        Me.Panel21.Controls.Add(Me.Label8)
        Me.Panel21.Controls.Add(Me.lblFormYear)
        Me.Panel21.Location = New System.Drawing.Point(328, 34)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(178, 59)
        Me.Panel21.TabIndex = 14
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(1, 2)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(174, 14)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "OMB No. 1545-0747"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(1, 17)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(174, 14)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "For calendar year"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblFormYear
        '
        Me.lblFormYear.BackColor = System.Drawing.Color.Transparent
        Me.lblFormYear.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblFormYear.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFormYear.Location = New System.Drawing.Point(1, 32)
        Me.lblFormYear.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFormYear.Name = "lblFormYear"
        Me.lblFormYear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFormYear.Size = New System.Drawing.Size(174, 20)
        Me.lblFormYear.TabIndex = 2
        Me.lblFormYear.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Transparent
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.Label17)
        Me.Panel22.Controls.Add(Me.Label60)
        Me.Panel22.Controls.Add(Me.Label47)
        Me.Panel22.Controls.Add(Me.txtAmtIraContributions)
        Me.Panel22.Location = New System.Drawing.Point(328, 92)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(178, 66)
        Me.Panel22.TabIndex = 15
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(1, 0)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(17, 16)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "1"
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(17, 2)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(155, 41)
        Me.Label60.TabIndex = 1
        Me.Label60.Text = "IRA contributions (other than amounts in boxes 2-4, 8-10, 13a, 14a, and 15a)"
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(1, 44)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(17, 16)
        Me.Label47.TabIndex = 2
        Me.Label47.Text = "$"
        '
        'txtAmtIraContributions
        '
        Me.txtAmtIraContributions.AcceptsReturn = True
        Me.txtAmtIraContributions.BackColor = System.Drawing.Color.White
        Me.txtAmtIraContributions.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtIraContributions.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtIraContributions.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtIraContributions.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtIraContributions.Location = New System.Drawing.Point(18, 43)
        Me.txtAmtIraContributions.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtIraContributions.Name = "txtAmtIraContributions"
        Me.txtAmtIraContributions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtIraContributions.Size = New System.Drawing.Size(150, 14)
        Me.txtAmtIraContributions.TabIndex = 3
        Me.txtAmtIraContributions.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label31)
        Me.Panel7.Controls.Add(Me.Label9)
        Me.Panel7.Controls.Add(Me.Label23)
        Me.Panel7.Controls.Add(Me.txtAmtRollover)
        Me.Panel7.Location = New System.Drawing.Point(328, 157)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(178, 41)
        Me.Panel7.TabIndex = 16
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(1, 0)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(17, 16)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "2"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(17, 2)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(155, 15)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Rollover contributions"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(1, 19)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(17, 16)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "$"
        '
        'txtAmtRollover
        '
        Me.txtAmtRollover.AcceptsReturn = True
        Me.txtAmtRollover.BackColor = System.Drawing.Color.White
        Me.txtAmtRollover.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtRollover.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtRollover.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtRollover.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtRollover.Location = New System.Drawing.Point(18, 18)
        Me.txtAmtRollover.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtRollover.Name = "txtAmtRollover"
        Me.txtAmtRollover.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtRollover.Size = New System.Drawing.Size(150, 14)
        Me.txtAmtRollover.TabIndex = 3
        Me.txtAmtRollover.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label29)
        Me.Panel8.Controls.Add(Me.Label32)
        Me.Panel8.Controls.Add(Me.Label35)
        Me.Panel8.Controls.Add(Me.txtAmtRothIraConversion)
        Me.Panel8.Location = New System.Drawing.Point(328, 197)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(178, 41)
        Me.Panel8.TabIndex = 17
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(1, 0)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(17, 16)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "3"
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(17, 2)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(155, 15)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "Roth IRA conversion amount"
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(1, 19)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(17, 16)
        Me.Label35.TabIndex = 2
        Me.Label35.Text = "$"
        '
        'txtAmtRothIraConversion
        '
        Me.txtAmtRothIraConversion.AcceptsReturn = True
        Me.txtAmtRothIraConversion.BackColor = System.Drawing.Color.White
        Me.txtAmtRothIraConversion.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtRothIraConversion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtRothIraConversion.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtRothIraConversion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtRothIraConversion.Location = New System.Drawing.Point(18, 18)
        Me.txtAmtRothIraConversion.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtRothIraConversion.Name = "txtAmtRothIraConversion"
        Me.txtAmtRothIraConversion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtRothIraConversion.Size = New System.Drawing.Size(150, 14)
        Me.txtAmtRothIraConversion.TabIndex = 3
        Me.txtAmtRothIraConversion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Transparent
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.Label39)
        Me.Panel15.Controls.Add(Me.Label40)
        Me.Panel15.Controls.Add(Me.Label58)
        Me.Panel15.Controls.Add(Me.txtAmtRecharacterized)
        Me.Panel15.Location = New System.Drawing.Point(328, 237)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(178, 41)
        Me.Panel15.TabIndex = 18
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(1, 0)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(17, 16)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "4"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(17, 2)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(155, 15)
        Me.Label40.TabIndex = 1
        Me.Label40.Text = "Recharacterized contributions"
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label58.Location = New System.Drawing.Point(1, 19)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(17, 16)
        Me.Label58.TabIndex = 2
        Me.Label58.Text = "$"
        '
        'txtAmtRecharacterized
        '
        Me.txtAmtRecharacterized.AcceptsReturn = True
        Me.txtAmtRecharacterized.BackColor = System.Drawing.Color.White
        Me.txtAmtRecharacterized.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtRecharacterized.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtRecharacterized.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtRecharacterized.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtRecharacterized.Location = New System.Drawing.Point(18, 18)
        Me.txtAmtRecharacterized.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtRecharacterized.Name = "txtAmtRecharacterized"
        Me.txtAmtRecharacterized.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtRecharacterized.Size = New System.Drawing.Size(150, 14)
        Me.txtAmtRecharacterized.TabIndex = 3
        Me.txtAmtRecharacterized.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Transparent
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.Label55)
        Me.Panel23.Controls.Add(Me.Label59)
        Me.Panel23.Controls.Add(Me.Label21)
        Me.Panel23.Controls.Add(Me.txtAmtFairMarket)
        Me.Panel23.Location = New System.Drawing.Point(328, 277)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(178, 41)
        Me.Panel23.TabIndex = 19
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(1, 0)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(17, 16)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "5"
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(17, 2)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(155, 15)
        Me.Label59.TabIndex = 1
        Me.Label59.Text = "FMV of account"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(1, 19)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(17, 16)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "$"
        '
        'txtAmtFairMarket
        '
        Me.txtAmtFairMarket.AcceptsReturn = True
        Me.txtAmtFairMarket.BackColor = System.Drawing.Color.White
        Me.txtAmtFairMarket.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtFairMarket.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtFairMarket.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtFairMarket.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtFairMarket.Location = New System.Drawing.Point(18, 18)
        Me.txtAmtFairMarket.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtFairMarket.Name = "txtAmtFairMarket"
        Me.txtAmtFairMarket.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtFairMarket.Size = New System.Drawing.Size(150, 14)
        Me.txtAmtFairMarket.TabIndex = 3
        Me.txtAmtFairMarket.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Transparent
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.Label25)
        Me.Panel28.Controls.Add(Me.Label28)
        Me.Panel28.Controls.Add(Me.Label48)
        Me.Panel28.Controls.Add(Me.txtAmtLifeInsurance)
        Me.Panel28.Location = New System.Drawing.Point(328, 317)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(178, 53)
        Me.Panel28.TabIndex = 20
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(1, 0)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(17, 16)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "6"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(17, 2)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(155, 28)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "Life insurance cost included in box 1"
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(1, 31)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(17, 16)
        Me.Label48.TabIndex = 2
        Me.Label48.Text = "$"
        '
        'txtAmtLifeInsurance
        '
        Me.txtAmtLifeInsurance.AcceptsReturn = True
        Me.txtAmtLifeInsurance.BackColor = System.Drawing.Color.White
        Me.txtAmtLifeInsurance.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtLifeInsurance.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtLifeInsurance.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtLifeInsurance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtLifeInsurance.Location = New System.Drawing.Point(18, 30)
        Me.txtAmtLifeInsurance.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtLifeInsurance.Name = "txtAmtLifeInsurance"
        Me.txtAmtLifeInsurance.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtLifeInsurance.Size = New System.Drawing.Size(150, 14)
        Me.txtAmtLifeInsurance.TabIndex = 3
        Me.txtAmtLifeInsurance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Transparent
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label63)
        Me.Panel20.Controls.Add(Me.chkIsIRA)
        Me.Panel20.Controls.Add(Me.Label54)
        Me.Panel20.Controls.Add(Me.chkIsSEP)
        Me.Panel20.Controls.Add(Me.Label51)
        Me.Panel20.Controls.Add(Me.chkIsSIMPLE)
        Me.Panel20.Controls.Add(Me.Label61)
        Me.Panel20.Controls.Add(Me.chkIsRothIRA)
        Me.Panel20.Controls.Add(Me.Label62)
        Me.Panel20.Location = New System.Drawing.Point(505, 34)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(178, 42)
        Me.Panel20.TabIndex = 21
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Location = New System.Drawing.Point(1, 0)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(17, 16)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "7"
        '
        'chkIsIRA
        '
        Me.chkIsIRA.AutoSize = True
        Me.chkIsIRA.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIsIRA.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkIsIRA.Location = New System.Drawing.Point(22, 2)
        Me.chkIsIRA.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIsIRA.Name = "chkIsIRA"
        Me.chkIsIRA.Size = New System.Drawing.Size(15, 14)
        Me.chkIsIRA.TabIndex = 1
        Me.chkIsIRA.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label54.Location = New System.Drawing.Point(39, 3)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(58, 14)
        Me.Label54.TabIndex = 2
        Me.Label54.Text = "IRA"
        '
        'chkIsSEP
        '
        Me.chkIsSEP.AutoSize = True
        Me.chkIsSEP.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIsSEP.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkIsSEP.Location = New System.Drawing.Point(100, 2)
        Me.chkIsSEP.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIsSEP.Name = "chkIsSEP"
        Me.chkIsSEP.Size = New System.Drawing.Size(15, 14)
        Me.chkIsSEP.TabIndex = 3
        Me.chkIsSEP.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label51.Location = New System.Drawing.Point(117, 3)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(58, 14)
        Me.Label51.TabIndex = 4
        Me.Label51.Text = "SEP"
        '
        'chkIsSIMPLE
        '
        Me.chkIsSIMPLE.AutoSize = True
        Me.chkIsSIMPLE.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIsSIMPLE.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkIsSIMPLE.Location = New System.Drawing.Point(22, 20)
        Me.chkIsSIMPLE.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIsSIMPLE.Name = "chkIsSIMPLE"
        Me.chkIsSIMPLE.Size = New System.Drawing.Size(15, 14)
        Me.chkIsSIMPLE.TabIndex = 5
        Me.chkIsSIMPLE.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(39, 21)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(58, 14)
        Me.Label61.TabIndex = 6
        Me.Label61.Text = "SIMPLE"
        '
        'chkIsRothIRA
        '
        Me.chkIsRothIRA.AutoSize = True
        Me.chkIsRothIRA.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIsRothIRA.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkIsRothIRA.Location = New System.Drawing.Point(100, 20)
        Me.chkIsRothIRA.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIsRothIRA.Name = "chkIsRothIRA"
        Me.chkIsRothIRA.Size = New System.Drawing.Size(15, 14)
        Me.chkIsRothIRA.TabIndex = 7
        Me.chkIsRothIRA.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label62.Location = New System.Drawing.Point(117, 21)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(58, 14)
        Me.Label62.TabIndex = 8
        Me.Label62.Text = "Roth IRA"
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Transparent
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Label64)
        Me.Panel19.Controls.Add(Me.Label65)
        Me.Panel19.Controls.Add(Me.Label74)
        Me.Panel19.Controls.Add(Me.txtAmtSEP)
        Me.Panel19.Location = New System.Drawing.Point(505, 75)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(178, 41)
        Me.Panel19.TabIndex = 22
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label64.Location = New System.Drawing.Point(1, 0)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(17, 16)
        Me.Label64.TabIndex = 0
        Me.Label64.Text = "8"
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Location = New System.Drawing.Point(17, 2)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(155, 15)
        Me.Label65.TabIndex = 1
        Me.Label65.Text = "SEP contributions"
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label74.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label74.Location = New System.Drawing.Point(1, 19)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label74.Size = New System.Drawing.Size(17, 16)
        Me.Label74.TabIndex = 2
        Me.Label74.Text = "$"
        '
        'txtAmtSEP
        '
        Me.txtAmtSEP.AcceptsReturn = True
        Me.txtAmtSEP.BackColor = System.Drawing.Color.White
        Me.txtAmtSEP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtSEP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtSEP.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtSEP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtSEP.Location = New System.Drawing.Point(18, 18)
        Me.txtAmtSEP.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtSEP.Name = "txtAmtSEP"
        Me.txtAmtSEP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtSEP.Size = New System.Drawing.Size(150, 14)
        Me.txtAmtSEP.TabIndex = 3
        Me.txtAmtSEP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Transparent
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Label73)
        Me.Panel17.Controls.Add(Me.Label72)
        Me.Panel17.Controls.Add(Me.Label71)
        Me.Panel17.Controls.Add(Me.txtAmtSIMPLE)
        Me.Panel17.Location = New System.Drawing.Point(505, 115)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(178, 41)
        Me.Panel17.TabIndex = 23
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label73.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Location = New System.Drawing.Point(1, 0)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label73.Size = New System.Drawing.Size(17, 16)
        Me.Label73.TabIndex = 0
        Me.Label73.Text = "9"
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.Location = New System.Drawing.Point(17, 2)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label72.Size = New System.Drawing.Size(155, 15)
        Me.Label72.TabIndex = 1
        Me.Label72.Text = "SIMPLE contributions"
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label71.Location = New System.Drawing.Point(1, 19)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label71.Size = New System.Drawing.Size(17, 16)
        Me.Label71.TabIndex = 2
        Me.Label71.Text = "$"
        '
        'txtAmtSIMPLE
        '
        Me.txtAmtSIMPLE.AcceptsReturn = True
        Me.txtAmtSIMPLE.BackColor = System.Drawing.Color.White
        Me.txtAmtSIMPLE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtSIMPLE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtSIMPLE.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtSIMPLE.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtSIMPLE.Location = New System.Drawing.Point(18, 18)
        Me.txtAmtSIMPLE.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtSIMPLE.Name = "txtAmtSIMPLE"
        Me.txtAmtSIMPLE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtSIMPLE.Size = New System.Drawing.Size(150, 14)
        Me.txtAmtSIMPLE.TabIndex = 3
        Me.txtAmtSIMPLE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label70)
        Me.Panel4.Controls.Add(Me.Label37)
        Me.Panel4.Controls.Add(Me.Label45)
        Me.Panel4.Controls.Add(Me.txtAmtRothIRA)
        Me.Panel4.Location = New System.Drawing.Point(505, 155)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(178, 41)
        Me.Panel4.TabIndex = 24
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label70.Location = New System.Drawing.Point(1, 0)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label70.Size = New System.Drawing.Size(24, 16)
        Me.Label70.TabIndex = 0
        Me.Label70.Text = "10"
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(24, 2)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(148, 15)
        Me.Label37.TabIndex = 1
        Me.Label37.Text = "Roth IRA contributions"
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(1, 19)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(17, 16)
        Me.Label45.TabIndex = 2
        Me.Label45.Text = "$"
        '
        'txtAmtRothIRA
        '
        Me.txtAmtRothIRA.AcceptsReturn = True
        Me.txtAmtRothIRA.BackColor = System.Drawing.Color.White
        Me.txtAmtRothIRA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtRothIRA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtRothIRA.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtRothIRA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtRothIRA.Location = New System.Drawing.Point(18, 18)
        Me.txtAmtRothIRA.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtRothIRA.Name = "txtAmtRothIRA"
        Me.txtAmtRothIRA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtRothIRA.Size = New System.Drawing.Size(150, 14)
        Me.txtAmtRothIRA.TabIndex = 3
        Me.txtAmtRothIRA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Transparent
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label56)
        Me.Panel13.Controls.Add(Me.chkIsRMD)
        Me.Panel13.Controls.Add(Me.Label52)
        Me.Panel13.Location = New System.Drawing.Point(505, 195)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(178, 66)
        Me.Panel13.TabIndex = 25
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(1, 0)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(24, 16)
        Me.Label56.TabIndex = 0
        Me.Label56.Text = "11"
        '
        'chkIsRMD
        '
        Me.chkIsRMD.AutoSize = True
        Me.chkIsRMD.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIsRMD.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkIsRMD.Location = New System.Drawing.Point(4, 19)
        Me.chkIsRMD.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIsRMD.Name = "chkIsRMD"
        Me.chkIsRMD.Size = New System.Drawing.Size(15, 14)
        Me.chkIsRMD.TabIndex = 1
        Me.chkIsRMD.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label52.Location = New System.Drawing.Point(22, 19)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(148, 41)
        Me.Label52.TabIndex = 2
        Me.Label52.Text = "If checked, required minimum distribution for next year"
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Transparent
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Label50)
        Me.Panel18.Controls.Add(Me.Label49)
        Me.Panel18.Controls.Add(Me.dptDateRMD)
        Me.Panel18.Location = New System.Drawing.Point(505, 260)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(178, 41)
        Me.Panel18.TabIndex = 26
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label50.Location = New System.Drawing.Point(1, 0)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(31, 16)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "12a"
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(31, 2)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(141, 15)
        Me.Label49.TabIndex = 1
        Me.Label49.Text = "RMD date (MM/DD/YYYY)"
        '
        'dptDateRMD
        '
        Me.dptDateRMD.AcceptsReturn = True
        Me.dptDateRMD.BackColor = System.Drawing.Color.White
        Me.dptDateRMD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dptDateRMD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dptDateRMD.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.dptDateRMD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dptDateRMD.Location = New System.Drawing.Point(4, 18)
        Me.dptDateRMD.Margin = New System.Windows.Forms.Padding(4)
        Me.dptDateRMD.Name = "dptDateRMD"
        Me.dptDateRMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dptDateRMD.Size = New System.Drawing.Size(100, 14)
        Me.dptDateRMD.TabIndex = 2
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Transparent
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.Label42)
        Me.Panel27.Controls.Add(Me.Label18)
        Me.Panel27.Controls.Add(Me.Label24)
        Me.Panel27.Controls.Add(Me.txtAmtRMD)
        Me.Panel27.Location = New System.Drawing.Point(505, 300)
        Me.Panel27.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(178, 41)
        Me.Panel27.TabIndex = 27
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label42.Location = New System.Drawing.Point(1, 0)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(31, 16)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "12b"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(31, 2)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(141, 15)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "RMD amount"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(1, 19)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(17, 16)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "$"
        '
        'txtAmtRMD
        '
        Me.txtAmtRMD.AcceptsReturn = True
        Me.txtAmtRMD.BackColor = System.Drawing.Color.White
        Me.txtAmtRMD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtRMD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtRMD.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtRMD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtRMD.Location = New System.Drawing.Point(18, 18)
        Me.txtAmtRMD.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtRMD.Name = "txtAmtRMD"
        Me.txtAmtRMD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtRMD.Size = New System.Drawing.Size(150, 14)
        Me.txtAmtRMD.TabIndex = 3
        Me.txtAmtRMD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Transparent
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Controls.Add(Me.Label12)
        Me.Panel26.Controls.Add(Me.Label11)
        Me.Panel26.Controls.Add(Me.Label10)
        Me.Panel26.Controls.Add(Me.txtAmtPostponed)
        Me.Panel26.Location = New System.Drawing.Point(682, 34)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(179, 41)
        Me.Panel26.TabIndex = 28
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(1, 0)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(31, 16)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "13a"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(31, 2)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(142, 15)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Postponed/late contrib."
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(1, 19)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(17, 16)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "$"
        '
        'txtAmtPostponed
        '
        Me.txtAmtPostponed.AcceptsReturn = True
        Me.txtAmtPostponed.BackColor = System.Drawing.Color.White
        Me.txtAmtPostponed.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtPostponed.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtPostponed.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtPostponed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtPostponed.Location = New System.Drawing.Point(18, 18)
        Me.txtAmtPostponed.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtPostponed.Name = "txtAmtPostponed"
        Me.txtAmtPostponed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtPostponed.Size = New System.Drawing.Size(150, 14)
        Me.txtAmtPostponed.TabIndex = 3
        Me.txtAmtPostponed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Transparent
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.Label5)
        Me.Panel25.Controls.Add(Me.Label7)
        Me.Panel25.Controls.Add(Me.txtYearPostponed)
        Me.Panel25.Location = New System.Drawing.Point(682, 74)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(179, 41)
        Me.Panel25.TabIndex = 29
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(1, 0)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(31, 16)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "13b"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(31, 2)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(142, 15)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Year"
        '
        'txtYearPostponed
        '
        Me.txtYearPostponed.AcceptsReturn = True
        Me.txtYearPostponed.BackColor = System.Drawing.Color.White
        Me.txtYearPostponed.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtYearPostponed.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYearPostponed.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtYearPostponed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtYearPostponed.Location = New System.Drawing.Point(4, 18)
        Me.txtYearPostponed.Margin = New System.Windows.Forms.Padding(4)
        Me.txtYearPostponed.Name = "txtYearPostponed"
        Me.txtYearPostponed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtYearPostponed.Size = New System.Drawing.Size(50, 14)
        Me.txtYearPostponed.TabIndex = 2
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Transparent
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.Label46)
        Me.Panel24.Controls.Add(Me.Label34)
        Me.Panel24.Controls.Add(Me.txtCodePostponed)
        Me.Panel24.Location = New System.Drawing.Point(682, 114)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(179, 41)
        Me.Panel24.TabIndex = 30
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label46.Location = New System.Drawing.Point(1, 0)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(31, 16)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "13c"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(31, 2)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(142, 15)
        Me.Label34.TabIndex = 1
        Me.Label34.Text = "Code"
        '
        'txtCodePostponed
        '
        Me.txtCodePostponed.AcceptsReturn = True
        Me.txtCodePostponed.BackColor = System.Drawing.Color.White
        Me.txtCodePostponed.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCodePostponed.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCodePostponed.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtCodePostponed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCodePostponed.Location = New System.Drawing.Point(4, 18)
        Me.txtCodePostponed.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCodePostponed.Name = "txtCodePostponed"
        Me.txtCodePostponed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCodePostponed.Size = New System.Drawing.Size(80, 14)
        Me.txtCodePostponed.TabIndex = 2
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label44)
        Me.Panel6.Controls.Add(Me.Label66)
        Me.Panel6.Controls.Add(Me.Label69)
        Me.Panel6.Controls.Add(Me.txtAmtRepayments)
        Me.Panel6.Location = New System.Drawing.Point(682, 154)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(179, 41)
        Me.Panel6.TabIndex = 31
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label44.Location = New System.Drawing.Point(1, 0)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(31, 16)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "14a"
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label66.Location = New System.Drawing.Point(31, 2)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(142, 15)
        Me.Label66.TabIndex = 1
        Me.Label66.Text = "Repayments"
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Location = New System.Drawing.Point(1, 19)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label69.Size = New System.Drawing.Size(17, 16)
        Me.Label69.TabIndex = 2
        Me.Label69.Text = "$"
        '
        'txtAmtRepayments
        '
        Me.txtAmtRepayments.AcceptsReturn = True
        Me.txtAmtRepayments.BackColor = System.Drawing.Color.White
        Me.txtAmtRepayments.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtRepayments.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtRepayments.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtRepayments.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtRepayments.Location = New System.Drawing.Point(18, 18)
        Me.txtAmtRepayments.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtRepayments.Name = "txtAmtRepayments"
        Me.txtAmtRepayments.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtRepayments.Size = New System.Drawing.Size(150, 14)
        Me.txtAmtRepayments.TabIndex = 3
        Me.txtAmtRepayments.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label67)
        Me.Panel5.Controls.Add(Me.Label68)
        Me.Panel5.Controls.Add(Me.txtCodeRepayments)
        Me.Panel5.Location = New System.Drawing.Point(682, 194)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(179, 41)
        Me.Panel5.TabIndex = 32
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label67.Location = New System.Drawing.Point(1, 0)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label67.Size = New System.Drawing.Size(31, 16)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "14b"
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label68.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label68.Location = New System.Drawing.Point(31, 2)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label68.Size = New System.Drawing.Size(142, 15)
        Me.Label68.TabIndex = 1
        Me.Label68.Text = "Code"
        '
        'txtCodeRepayments
        '
        Me.txtCodeRepayments.AcceptsReturn = True
        Me.txtCodeRepayments.BackColor = System.Drawing.Color.White
        Me.txtCodeRepayments.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCodeRepayments.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCodeRepayments.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtCodeRepayments.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCodeRepayments.Location = New System.Drawing.Point(4, 18)
        Me.txtCodeRepayments.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCodeRepayments.Name = "txtCodeRepayments"
        Me.txtCodeRepayments.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCodeRepayments.Size = New System.Drawing.Size(50, 14)
        Me.txtCodeRepayments.TabIndex = 2
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Transparent
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label1)
        Me.Panel16.Controls.Add(Me.Label22)
        Me.Panel16.Controls.Add(Me.Label19)
        Me.Panel16.Controls.Add(Me.txtAmtAssetFairMarket)
        Me.Panel16.Location = New System.Drawing.Point(682, 234)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(179, 53)
        Me.Panel16.TabIndex = 33
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(1, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(31, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "15a"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(31, 2)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(142, 28)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "FMV of certain specified assets"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(1, 31)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(17, 16)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "$"
        '
        'txtAmtAssetFairMarket
        '
        Me.txtAmtAssetFairMarket.AcceptsReturn = True
        Me.txtAmtAssetFairMarket.BackColor = System.Drawing.Color.White
        Me.txtAmtAssetFairMarket.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtAssetFairMarket.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtAssetFairMarket.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtAssetFairMarket.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtAssetFairMarket.Location = New System.Drawing.Point(18, 30)
        Me.txtAmtAssetFairMarket.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtAssetFairMarket.Name = "txtAmtAssetFairMarket"
        Me.txtAmtAssetFairMarket.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtAssetFairMarket.Size = New System.Drawing.Size(150, 14)
        Me.txtAmtAssetFairMarket.TabIndex = 3
        Me.txtAmtAssetFairMarket.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label38)
        Me.Panel9.Controls.Add(Me.Label43)
        Me.Panel9.Controls.Add(Me.txtCodeAsset)
        Me.Panel9.Location = New System.Drawing.Point(682, 286)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(179, 41)
        Me.Panel9.TabIndex = 34
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(1, 0)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(31, 16)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "15b"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label43.Location = New System.Drawing.Point(31, 2)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(142, 15)
        Me.Label43.TabIndex = 1
        Me.Label43.Text = "Code(s)"
        '
        'txtCodeAsset
        '
        Me.txtCodeAsset.AcceptsReturn = True
        Me.txtCodeAsset.BackColor = System.Drawing.Color.White
        Me.txtCodeAsset.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCodeAsset.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCodeAsset.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtCodeAsset.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCodeAsset.Location = New System.Drawing.Point(4, 18)
        Me.txtCodeAsset.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCodeAsset.Name = "txtCodeAsset"
        Me.txtCodeAsset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCodeAsset.Size = New System.Drawing.Size(50, 14)
        Me.txtCodeAsset.TabIndex = 2
        '
        'lblTaxCount
        '
        Me.lblTaxCount.AutoSize = True
        Me.lblTaxCount.BackColor = System.Drawing.Color.Yellow
        Me.lblTaxCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblTaxCount.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.lblTaxCount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTaxCount.Location = New System.Drawing.Point(240, 34)
        Me.lblTaxCount.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTaxCount.Name = "lblTaxCount"
        Me.lblTaxCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTaxCount.Size = New System.Drawing.Size(72, 14)
        Me.lblTaxCount.TabIndex = 35
        Me.lblTaxCount.Text = "has 2 forms."
        Me.lblTaxCount.Visible = False
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Transparent
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.Label26)
        Me.Panel31.Location = New System.Drawing.Point(2, 392)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(251, 18)
        Me.Panel31.TabIndex = 36
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(1, 1)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(247, 14)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Copy A For Internal Revenue Service Center"
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Transparent
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.Label41)
        Me.Panel30.Location = New System.Drawing.Point(257, 392)
        Me.Panel30.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(128, 18)
        Me.Panel30.TabIndex = 37
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label41.Location = New System.Drawing.Point(1, 1)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(124, 14)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "File with Form 1096."
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.lbNotice)
        Me.Panel3.Location = New System.Drawing.Point(2, 413)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(861, 34)
        Me.Panel3.TabIndex = 38
        '
        'lbNotice
        '
        Me.lbNotice.BackColor = System.Drawing.Color.Transparent
        Me.lbNotice.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lbNotice.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbNotice.Location = New System.Drawing.Point(1, 1)
        Me.lbNotice.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbNotice.Name = "lbNotice"
        Me.lbNotice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbNotice.Size = New System.Drawing.Size(857, 30)
        Me.lbNotice.TabIndex = 0
        '
        'lblInstruction
        '
        Me.lblInstruction.AutoSize = True
        Me.lblInstruction.BackColor = System.Drawing.Color.Transparent
        Me.lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInstruction.Font = New System.Drawing.Font("Arial", 10.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblInstruction.ForeColor = System.Drawing.Color.Blue
        Me.lblInstruction.Location = New System.Drawing.Point(4, 449)
        Me.lblInstruction.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInstruction.Size = New System.Drawing.Size(260, 18)
        Me.lblInstruction.TabIndex = 39
        Me.lblInstruction.Text = "Official 5498  IRS Instructions"
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Transparent
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.Label33)
        Me.Panel32.Location = New System.Drawing.Point(523, 449)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(338, 20)
        Me.Panel32.TabIndex = 40
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(1, 1)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(334, 16)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "Department of the Treasury - Internal Revenue Service"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'IrsForm5498Uc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Controls.Add(Me.insAsset)
        Me.Controls.Add(Me.insRepayments)
        Me.Controls.Add(Me.insPostponed)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.chkIsVoid)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.chkIsCorrected)
        Me.Controls.Add(Me.Panel29)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel27)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.lblTaxCount)
        Me.Controls.Add(Me.Panel31)
        Me.Controls.Add(Me.Panel30)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.lblInstruction)
        Me.Controls.Add(Me.Panel32)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "IrsForm5498Uc"
        Me.Size = New System.Drawing.Size(865, 473)
        Me.Panel10.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
