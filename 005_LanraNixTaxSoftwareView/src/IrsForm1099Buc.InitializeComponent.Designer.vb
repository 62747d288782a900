' The designer part the first commit lacks: it creates the declared controls and lays them out as the form's boxes.
Partial Class IrsForm1099Buc

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.chkIsVoid = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.chkIsCorrected = New System.Windows.Forms.CheckBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtFilerName = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.txtFilerPhone = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtFederalNum = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtTaxpayerNo = New System.Windows.Forms.TextBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameLast = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Me.txtCompanyName = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtAccountNumber = New System.Windows.Forms.TextBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chkIsSecondTaxIdNoted = New System.Windows.Forms.CheckBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtCUSIP = New System.Windows.Forms.TextBox()
        Me.pnlFatca = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.chkIsFATCA = New System.Windows.Forms.CheckBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.lblFormYear = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtPropertyDescription = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtDateAcquired = New System.Windows.Forms.TextBox()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtDateSold = New System.Windows.Forms.TextBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label24_8 = New System.Windows.Forms.Label()
        Me.txtAmtProceeds = New System.Windows.Forms.TextBox()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.txtAmtCost = New System.Windows.Forms.TextBox()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.txtAmtMarketDiscount = New System.Windows.Forms.TextBox()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.txtAmtWashSales = New System.Windows.Forms.TextBox()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.chkIsShortTerm = New System.Windows.Forms.CheckBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.chkIsLongTerm = New System.Windows.Forms.CheckBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.chkIsOrdinary = New System.Windows.Forms.CheckBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.chkIsCollectibles = New System.Windows.Forms.CheckBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.chkIsQOF = New System.Windows.Forms.CheckBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.txtAmtFederalTax = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.chkIsNoncovered = New System.Windows.Forms.CheckBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.chkIsGrossProceeds = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.chkIsNetProceeds = New System.Windows.Forms.CheckBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.chkIsLossNotAllowed = New System.Windows.Forms.CheckBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.chkIsIrsReported = New System.Windows.Forms.CheckBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtAmtCurrentClosedContract = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtAmtPriorOpenContract = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtAmtCurrentOpenContract = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtAmtAggregateProfit = New System.Windows.Forms.TextBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtAmtBartering = New System.Windows.Forms.TextBox()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.cbb8949 = New System.Windows.Forms.ComboBox()
        Me.txtFORM8949CodeDescription = New System.Windows.Forms.TextBox()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtState1 = New System.Windows.Forms.TextBox()
        Me.txtState2 = New System.Windows.Forms.TextBox()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtStateIdNo1 = New System.Windows.Forms.TextBox()
        Me.txtStateIdNo2 = New System.Windows.Forms.TextBox()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtStateTaxWithheld1 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtStateTaxWithheld2 = New System.Windows.Forms.TextBox()
        Me.lblClientId = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.lbNotice = New System.Windows.Forms.Label()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblCalvitroMsg = New System.Windows.Forms.Label()
        Me.Panel27.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.pnlFatca.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(10, 10)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(45, 18)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Form"
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Transparent
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.Label31)
        Me.Panel27.Location = New System.Drawing.Point(57, 5)
        Me.Panel27.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(131, 30)
        Me.Panel27.TabIndex = 1
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(1, 1)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(127, 26)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "1099-B"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(252, 11)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(38, 16)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "VOID"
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
        Me.chkIsVoid.TabIndex = 3
        Me.chkIsVoid.TabStop = False
        Me.chkIsVoid.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(379, 11)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(87, 16)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "CORRECTED"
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
        Me.chkIsCorrected.TabIndex = 5
        Me.chkIsCorrected.TabStop = False
        Me.chkIsCorrected.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(480, 6)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(380, 24)
        Me.Label29.TabIndex = 6
        Me.Label29.Text = "Proceeds From Broker and Barter Exchange Transactions"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label32)
        Me.Panel2.Controls.Add(Me.txtFilerName)
        Me.Panel2.Controls.Add(Me.txtFilerAddressLine1)
        Me.Panel2.Controls.Add(Me.txtFilerAddressLine2)
        Me.Panel2.Controls.Add(Me.txtFilerAddressCityStateZip)
        Me.Panel2.Controls.Add(Me.txtFilerPhone)
        Me.Panel2.Location = New System.Drawing.Point(4, 34)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(325, 121)
        Me.Panel2.TabIndex = 7
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(3, 2)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(315, 28)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "PAYER'S name, street address, city or town, state or province, country, ZIP or foreign postal code, and telephone no."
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
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label35)
        Me.Panel3.Controls.Add(Me.txtFederalNum)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.Label39)
        Me.Panel3.Controls.Add(Me.txtTaxpayerNo)
        Me.Panel3.Location = New System.Drawing.Point(4, 154)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(325, 45)
        Me.Panel3.TabIndex = 8
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(3, 2)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(156, 14)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "PAYER'S TIN"
        '
        'txtFederalNum
        '
        Me.txtFederalNum.AcceptsReturn = True
        Me.txtFederalNum.BackColor = System.Drawing.Color.White
        Me.txtFederalNum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFederalNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFederalNum.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFederalNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFederalNum.Location = New System.Drawing.Point(14, 19)
        Me.txtFederalNum.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFederalNum.Name = "txtFederalNum"
        Me.txtFederalNum.ReadOnly = True
        Me.txtFederalNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFederalNum.Size = New System.Drawing.Size(132, 14)
        Me.txtFederalNum.TabIndex = 1
        Me.txtFederalNum.TabStop = False
        Me.txtFederalNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(161, -1)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1, 39)
        Me.Panel4.TabIndex = 2
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(165, 2)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(154, 14)
        Me.Label39.TabIndex = 3
        Me.Label39.Text = "RECIPIENT'S TIN"
        '
        'txtTaxpayerNo
        '
        Me.txtTaxpayerNo.AcceptsReturn = True
        Me.txtTaxpayerNo.BackColor = System.Drawing.Color.White
        Me.txtTaxpayerNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTaxpayerNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTaxpayerNo.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtTaxpayerNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTaxpayerNo.Location = New System.Drawing.Point(176, 19)
        Me.txtTaxpayerNo.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTaxpayerNo.Name = "txtTaxpayerNo"
        Me.txtTaxpayerNo.ReadOnly = True
        Me.txtTaxpayerNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTaxpayerNo.Size = New System.Drawing.Size(132, 14)
        Me.txtTaxpayerNo.TabIndex = 4
        Me.txtTaxpayerNo.TabStop = False
        Me.txtTaxpayerNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Transparent
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label42)
        Me.Panel12.Controls.Add(Me.txtRecipientNameFirst)
        Me.Panel12.Controls.Add(Me.txtRecipientNameMiddleInitial)
        Me.Panel12.Controls.Add(Me.txtRecipientNameLast)
        Me.Panel12.Controls.Add(Me.txtRecipientNameSuffix)
        Me.Panel12.Controls.Add(Me.txtCompanyName)
        Me.Panel12.Controls.Add(Me.Label47)
        Me.Panel12.Controls.Add(Me.txtRecipientAddressLine1)
        Me.Panel12.Controls.Add(Me.txtRecipientAddressLine2)
        Me.Panel12.Controls.Add(Me.Label49)
        Me.Panel12.Controls.Add(Me.txtRecipientAddressCityStateZip)
        Me.Panel12.Location = New System.Drawing.Point(4, 198)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(325, 154)
        Me.Panel12.TabIndex = 9
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label42.Location = New System.Drawing.Point(3, 3)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(315, 14)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "RECIPIENT'S name"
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
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(3, 55)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(315, 14)
        Me.Label47.TabIndex = 6
        Me.Label47.Text = "Street address (including apt. no.)"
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
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(3, 104)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(315, 28)
        Me.Label49.TabIndex = 9
        Me.Label49.Text = "City or town, state or province, country, and ZIP or foreign postal code"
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
        Me.Panel14.Controls.Add(Me.Label5)
        Me.Panel14.Controls.Add(Me.txtAccountNumber)
        Me.Panel14.Controls.Add(Me.Panel15)
        Me.Panel14.Controls.Add(Me.Label7)
        Me.Panel14.Controls.Add(Me.chkIsSecondTaxIdNoted)
        Me.Panel14.Location = New System.Drawing.Point(4, 351)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(325, 45)
        Me.Panel14.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(1, 2)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(245, 15)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Account number (see instructions)"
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
        Me.txtAccountNumber.Size = New System.Drawing.Size(245, 14)
        Me.txtAccountNumber.TabIndex = 1
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Transparent
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Location = New System.Drawing.Point(253, -1)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(1, 39)
        Me.Panel15.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(255, 2)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(66, 14)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "2nd TIN not."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'chkIsSecondTaxIdNoted
        '
        Me.chkIsSecondTaxIdNoted.AutoSize = True
        Me.chkIsSecondTaxIdNoted.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIsSecondTaxIdNoted.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkIsSecondTaxIdNoted.Location = New System.Drawing.Point(281, 19)
        Me.chkIsSecondTaxIdNoted.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIsSecondTaxIdNoted.Name = "chkIsSecondTaxIdNoted"
        Me.chkIsSecondTaxIdNoted.Size = New System.Drawing.Size(15, 14)
        Me.chkIsSecondTaxIdNoted.TabIndex = 4
        Me.chkIsSecondTaxIdNoted.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Transparent
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label23)
        Me.Panel13.Controls.Add(Me.txtCUSIP)
        Me.Panel13.Location = New System.Drawing.Point(4, 395)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(163, 40)
        Me.Panel13.TabIndex = 11
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(1, 2)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(156, 15)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "CUSIP number"
        '
        'txtCUSIP
        '
        Me.txtCUSIP.AcceptsReturn = True
        Me.txtCUSIP.BackColor = System.Drawing.Color.White
        Me.txtCUSIP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCUSIP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCUSIP.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtCUSIP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCUSIP.Location = New System.Drawing.Point(4, 17)
        Me.txtCUSIP.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCUSIP.Name = "txtCUSIP"
        Me.txtCUSIP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCUSIP.Size = New System.Drawing.Size(151, 14)
        Me.txtCUSIP.TabIndex = 1
        '
        'pnlFatca
        '
        Me.pnlFatca.BackColor = System.Drawing.Color.Transparent
        Me.pnlFatca.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFatca.Controls.Add(Me.Label34)
        Me.pnlFatca.Controls.Add(Me.chkIsFATCA)
        Me.pnlFatca.Location = New System.Drawing.Point(166, 395)
        Me.pnlFatca.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlFatca.Name = "pnlFatca"
        Me.pnlFatca.Size = New System.Drawing.Size(163, 40)
        Me.pnlFatca.TabIndex = 12
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(1, 2)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(156, 15)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "FATCA filing requirement"
        '
        'chkIsFATCA
        '
        Me.chkIsFATCA.AutoSize = True
        Me.chkIsFATCA.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIsFATCA.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkIsFATCA.Location = New System.Drawing.Point(4, 17)
        Me.chkIsFATCA.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIsFATCA.Name = "chkIsFATCA"
        Me.chkIsFATCA.Size = New System.Drawing.Size(15, 14)
        Me.chkIsFATCA.TabIndex = 1
        Me.chkIsFATCA.UseVisualStyleBackColor = True
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Transparent
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Label46)
        Me.Panel19.Controls.Add(Me.Label50)
        Me.Panel19.Controls.Add(Me.lblFormYear)
        Me.Panel19.Location = New System.Drawing.Point(328, 34)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(178, 59)
        Me.Panel19.TabIndex = 13
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label46.Location = New System.Drawing.Point(1, 2)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(174, 14)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "OMB No. 1545-0715"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label50.Location = New System.Drawing.Point(1, 17)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(174, 14)
        Me.Label50.TabIndex = 1
        Me.Label50.Text = "For calendar year"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label51)
        Me.Panel7.Controls.Add(Me.Label21)
        Me.Panel7.Controls.Add(Me.txtPropertyDescription)
        Me.Panel7.Location = New System.Drawing.Point(328, 92)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(178, 41)
        Me.Panel7.TabIndex = 14
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label51.Location = New System.Drawing.Point(1, 0)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(24, 16)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "1a"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(24, 2)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(148, 15)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Description of property"
        '
        'txtPropertyDescription
        '
        Me.txtPropertyDescription.AcceptsReturn = True
        Me.txtPropertyDescription.BackColor = System.Drawing.Color.White
        Me.txtPropertyDescription.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPropertyDescription.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPropertyDescription.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtPropertyDescription.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPropertyDescription.Location = New System.Drawing.Point(4, 18)
        Me.txtPropertyDescription.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPropertyDescription.Name = "txtPropertyDescription"
        Me.txtPropertyDescription.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPropertyDescription.Size = New System.Drawing.Size(166, 14)
        Me.txtPropertyDescription.TabIndex = 2
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label25)
        Me.Panel8.Controls.Add(Me.Label28)
        Me.Panel8.Controls.Add(Me.txtDateAcquired)
        Me.Panel8.Location = New System.Drawing.Point(328, 132)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(178, 41)
        Me.Panel8.TabIndex = 15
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
        Me.Label25.Size = New System.Drawing.Size(24, 16)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "1b"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(24, 2)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(148, 15)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "Date acquired"
        '
        'txtDateAcquired
        '
        Me.txtDateAcquired.AcceptsReturn = True
        Me.txtDateAcquired.BackColor = System.Drawing.Color.White
        Me.txtDateAcquired.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDateAcquired.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDateAcquired.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtDateAcquired.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDateAcquired.Location = New System.Drawing.Point(4, 18)
        Me.txtDateAcquired.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDateAcquired.Name = "txtDateAcquired"
        Me.txtDateAcquired.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDateAcquired.Size = New System.Drawing.Size(100, 14)
        Me.txtDateAcquired.TabIndex = 2
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Transparent
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label44)
        Me.Panel20.Controls.Add(Me.Label48)
        Me.Panel20.Controls.Add(Me.txtDateSold)
        Me.Panel20.Location = New System.Drawing.Point(328, 172)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(178, 41)
        Me.Panel20.TabIndex = 16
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
        Me.Label44.Size = New System.Drawing.Size(24, 16)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "1c"
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(24, 2)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(148, 15)
        Me.Label48.TabIndex = 1
        Me.Label48.Text = "Date sold or disposed"
        '
        'txtDateSold
        '
        Me.txtDateSold.AcceptsReturn = True
        Me.txtDateSold.BackColor = System.Drawing.Color.White
        Me.txtDateSold.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDateSold.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDateSold.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtDateSold.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDateSold.Location = New System.Drawing.Point(4, 18)
        Me.txtDateSold.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDateSold.Name = "txtDateSold"
        Me.txtDateSold.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDateSold.Size = New System.Drawing.Size(100, 14)
        Me.txtDateSold.TabIndex = 2
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Transparent
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label52)
        Me.Panel21.Controls.Add(Me.Label53)
        Me.Panel21.Controls.Add(Me.Label24_8)
        Me.Panel21.Controls.Add(Me.txtAmtProceeds)
        Me.Panel21.Location = New System.Drawing.Point(328, 212)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(178, 41)
        Me.Panel21.TabIndex = 17
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label52.Location = New System.Drawing.Point(1, 0)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(24, 16)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "1d"
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(24, 2)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(148, 15)
        Me.Label53.TabIndex = 1
        Me.Label53.Text = "Proceeds"
        '
        'Label24_8
        '
        Me.Label24_8.BackColor = System.Drawing.Color.Transparent
        Me.Label24_8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label24_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24_8.Location = New System.Drawing.Point(1, 19)
        Me.Label24_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24_8.Name = "Label24_8"
        Me.Label24_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24_8.Size = New System.Drawing.Size(17, 16)
        Me.Label24_8.TabIndex = 2
        Me.Label24_8.Text = "$"
        '
        'txtAmtProceeds
        '
        Me.txtAmtProceeds.AcceptsReturn = True
        Me.txtAmtProceeds.BackColor = System.Drawing.Color.White
        Me.txtAmtProceeds.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtProceeds.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtProceeds.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtProceeds.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtProceeds.Location = New System.Drawing.Point(18, 18)
        Me.txtAmtProceeds.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtProceeds.Name = "txtAmtProceeds"
        Me.txtAmtProceeds.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtProceeds.Size = New System.Drawing.Size(150, 14)
        Me.txtAmtProceeds.TabIndex = 3
        Me.txtAmtProceeds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Transparent
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.Label54)
        Me.Panel22.Controls.Add(Me.Label55)
        Me.Panel22.Controls.Add(Me.Label57)
        Me.Panel22.Controls.Add(Me.txtAmtCost)
        Me.Panel22.Location = New System.Drawing.Point(328, 252)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(178, 41)
        Me.Panel22.TabIndex = 18
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label54.Location = New System.Drawing.Point(1, 0)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(24, 16)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "1e"
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(24, 2)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(148, 15)
        Me.Label55.TabIndex = 1
        Me.Label55.Text = "Cost or other basis"
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Location = New System.Drawing.Point(1, 19)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(17, 16)
        Me.Label57.TabIndex = 2
        Me.Label57.Text = "$"
        '
        'txtAmtCost
        '
        Me.txtAmtCost.AcceptsReturn = True
        Me.txtAmtCost.BackColor = System.Drawing.Color.White
        Me.txtAmtCost.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtCost.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtCost.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtCost.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtCost.Location = New System.Drawing.Point(18, 18)
        Me.txtAmtCost.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtCost.Name = "txtAmtCost"
        Me.txtAmtCost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtCost.Size = New System.Drawing.Size(150, 14)
        Me.txtAmtCost.TabIndex = 3
        Me.txtAmtCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Transparent
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.Label58)
        Me.Panel23.Controls.Add(Me.Label59)
        Me.Panel23.Controls.Add(Me.Label60)
        Me.Panel23.Controls.Add(Me.txtAmtMarketDiscount)
        Me.Panel23.Location = New System.Drawing.Point(328, 292)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(178, 41)
        Me.Panel23.TabIndex = 19
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label58.Location = New System.Drawing.Point(1, 0)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(24, 16)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "1f"
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(24, 2)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(148, 15)
        Me.Label59.TabIndex = 1
        Me.Label59.Text = "Accrued market discount"
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(1, 19)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(17, 16)
        Me.Label60.TabIndex = 2
        Me.Label60.Text = "$"
        '
        'txtAmtMarketDiscount
        '
        Me.txtAmtMarketDiscount.AcceptsReturn = True
        Me.txtAmtMarketDiscount.BackColor = System.Drawing.Color.White
        Me.txtAmtMarketDiscount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtMarketDiscount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtMarketDiscount.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtMarketDiscount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtMarketDiscount.Location = New System.Drawing.Point(18, 18)
        Me.txtAmtMarketDiscount.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtMarketDiscount.Name = "txtAmtMarketDiscount"
        Me.txtAmtMarketDiscount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtMarketDiscount.Size = New System.Drawing.Size(150, 14)
        Me.txtAmtMarketDiscount.TabIndex = 3
        Me.txtAmtMarketDiscount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Transparent
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.Label61)
        Me.Panel25.Controls.Add(Me.Label62)
        Me.Panel25.Controls.Add(Me.Label63)
        Me.Panel25.Controls.Add(Me.txtAmtWashSales)
        Me.Panel25.Location = New System.Drawing.Point(328, 332)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(178, 41)
        Me.Panel25.TabIndex = 20
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(1, 0)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(24, 16)
        Me.Label61.TabIndex = 0
        Me.Label61.Text = "1g"
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label62.Location = New System.Drawing.Point(24, 2)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(148, 15)
        Me.Label62.TabIndex = 1
        Me.Label62.Text = "Wash sale loss disallowed"
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Location = New System.Drawing.Point(1, 19)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(17, 16)
        Me.Label63.TabIndex = 2
        Me.Label63.Text = "$"
        '
        'txtAmtWashSales
        '
        Me.txtAmtWashSales.AcceptsReturn = True
        Me.txtAmtWashSales.BackColor = System.Drawing.Color.White
        Me.txtAmtWashSales.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtWashSales.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtWashSales.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtWashSales.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtWashSales.Location = New System.Drawing.Point(18, 18)
        Me.txtAmtWashSales.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtWashSales.Name = "txtAmtWashSales"
        Me.txtAmtWashSales.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtWashSales.Size = New System.Drawing.Size(150, 14)
        Me.txtAmtWashSales.TabIndex = 3
        Me.txtAmtWashSales.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Transparent
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Controls.Add(Me.Label64)
        Me.Panel26.Controls.Add(Me.Label65)
        Me.Panel26.Controls.Add(Me.chkIsShortTerm)
        Me.Panel26.Controls.Add(Me.Label67)
        Me.Panel26.Controls.Add(Me.chkIsLongTerm)
        Me.Panel26.Controls.Add(Me.Label68)
        Me.Panel26.Controls.Add(Me.chkIsOrdinary)
        Me.Panel26.Controls.Add(Me.Label69)
        Me.Panel26.Location = New System.Drawing.Point(505, 34)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(178, 77)
        Me.Panel26.TabIndex = 21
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
        Me.Label64.Text = "2"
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
        Me.Label65.Text = "Type of gain or loss:"
        '
        'chkIsShortTerm
        '
        Me.chkIsShortTerm.AutoSize = True
        Me.chkIsShortTerm.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIsShortTerm.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkIsShortTerm.Location = New System.Drawing.Point(4, 19)
        Me.chkIsShortTerm.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIsShortTerm.Name = "chkIsShortTerm"
        Me.chkIsShortTerm.Size = New System.Drawing.Size(15, 14)
        Me.chkIsShortTerm.TabIndex = 2
        Me.chkIsShortTerm.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label67.Location = New System.Drawing.Point(22, 19)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label67.Size = New System.Drawing.Size(148, 15)
        Me.Label67.TabIndex = 3
        Me.Label67.Text = "Short-term"
        '
        'chkIsLongTerm
        '
        Me.chkIsLongTerm.AutoSize = True
        Me.chkIsLongTerm.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIsLongTerm.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkIsLongTerm.Location = New System.Drawing.Point(4, 37)
        Me.chkIsLongTerm.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIsLongTerm.Name = "chkIsLongTerm"
        Me.chkIsLongTerm.Size = New System.Drawing.Size(15, 14)
        Me.chkIsLongTerm.TabIndex = 4
        Me.chkIsLongTerm.UseVisualStyleBackColor = True
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label68.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label68.Location = New System.Drawing.Point(22, 37)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label68.Size = New System.Drawing.Size(148, 15)
        Me.Label68.TabIndex = 5
        Me.Label68.Text = "Long-term"
        '
        'chkIsOrdinary
        '
        Me.chkIsOrdinary.AutoSize = True
        Me.chkIsOrdinary.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIsOrdinary.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkIsOrdinary.Location = New System.Drawing.Point(4, 55)
        Me.chkIsOrdinary.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIsOrdinary.Name = "chkIsOrdinary"
        Me.chkIsOrdinary.Size = New System.Drawing.Size(15, 14)
        Me.chkIsOrdinary.TabIndex = 6
        Me.chkIsOrdinary.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Location = New System.Drawing.Point(22, 55)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label69.Size = New System.Drawing.Size(148, 15)
        Me.Label69.TabIndex = 7
        Me.Label69.Text = "Ordinary"
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Transparent
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.Label70)
        Me.Panel28.Controls.Add(Me.Label73)
        Me.Panel28.Controls.Add(Me.chkIsCollectibles)
        Me.Panel28.Controls.Add(Me.Label75)
        Me.Panel28.Controls.Add(Me.chkIsQOF)
        Me.Panel28.Controls.Add(Me.Label76)
        Me.Panel28.Location = New System.Drawing.Point(505, 110)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(178, 41)
        Me.Panel28.TabIndex = 22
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
        Me.Label70.Size = New System.Drawing.Size(17, 16)
        Me.Label70.TabIndex = 0
        Me.Label70.Text = "3"
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label73.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Location = New System.Drawing.Point(17, 2)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label73.Size = New System.Drawing.Size(155, 15)
        Me.Label73.TabIndex = 1
        Me.Label73.Text = "If checked, proceeds from:"
        '
        'chkIsCollectibles
        '
        Me.chkIsCollectibles.AutoSize = True
        Me.chkIsCollectibles.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIsCollectibles.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkIsCollectibles.Location = New System.Drawing.Point(4, 19)
        Me.chkIsCollectibles.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIsCollectibles.Name = "chkIsCollectibles"
        Me.chkIsCollectibles.Size = New System.Drawing.Size(15, 14)
        Me.chkIsCollectibles.TabIndex = 2
        Me.chkIsCollectibles.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label75.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label75.Location = New System.Drawing.Point(22, 19)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label75.Size = New System.Drawing.Size(70, 14)
        Me.Label75.TabIndex = 3
        Me.Label75.Text = "Collectibles"
        '
        'chkIsQOF
        '
        Me.chkIsQOF.AutoSize = True
        Me.chkIsQOF.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIsQOF.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkIsQOF.Location = New System.Drawing.Point(94, 19)
        Me.chkIsQOF.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIsQOF.Name = "chkIsQOF"
        Me.chkIsQOF.Size = New System.Drawing.Size(15, 14)
        Me.chkIsQOF.TabIndex = 4
        Me.chkIsQOF.UseVisualStyleBackColor = True
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label76.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label76.Location = New System.Drawing.Point(112, 19)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label76.Size = New System.Drawing.Size(60, 14)
        Me.Label76.TabIndex = 5
        Me.Label76.Text = "QOF"
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Transparent
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.Label74)
        Me.Panel24.Controls.Add(Me.Label77)
        Me.Panel24.Controls.Add(Me.Label78)
        Me.Panel24.Controls.Add(Me.txtAmtFederalTax)
        Me.Panel24.Location = New System.Drawing.Point(505, 150)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(178, 41)
        Me.Panel24.TabIndex = 23
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label74.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label74.Location = New System.Drawing.Point(1, 0)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label74.Size = New System.Drawing.Size(17, 16)
        Me.Label74.TabIndex = 0
        Me.Label74.Text = "4"
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label77.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label77.Location = New System.Drawing.Point(17, 2)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label77.Size = New System.Drawing.Size(155, 15)
        Me.Label77.TabIndex = 1
        Me.Label77.Text = "Federal income tax withheld"
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label78.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Location = New System.Drawing.Point(1, 19)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label78.Size = New System.Drawing.Size(17, 16)
        Me.Label78.TabIndex = 2
        Me.Label78.Text = "$"
        '
        'txtAmtFederalTax
        '
        Me.txtAmtFederalTax.AcceptsReturn = True
        Me.txtAmtFederalTax.BackColor = System.Drawing.Color.White
        Me.txtAmtFederalTax.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtFederalTax.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtFederalTax.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtFederalTax.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtFederalTax.Location = New System.Drawing.Point(18, 18)
        Me.txtAmtFederalTax.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtFederalTax.Name = "txtAmtFederalTax"
        Me.txtAmtFederalTax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtFederalTax.Size = New System.Drawing.Size(150, 14)
        Me.txtAmtFederalTax.TabIndex = 3
        Me.txtAmtFederalTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label79)
        Me.Panel5.Controls.Add(Me.chkIsNoncovered)
        Me.Panel5.Controls.Add(Me.Label81)
        Me.Panel5.Location = New System.Drawing.Point(505, 190)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(178, 53)
        Me.Panel5.TabIndex = 24
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label79.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Location = New System.Drawing.Point(1, 0)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label79.Size = New System.Drawing.Size(17, 16)
        Me.Label79.TabIndex = 0
        Me.Label79.Text = "5"
        '
        'chkIsNoncovered
        '
        Me.chkIsNoncovered.AutoSize = True
        Me.chkIsNoncovered.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIsNoncovered.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkIsNoncovered.Location = New System.Drawing.Point(4, 19)
        Me.chkIsNoncovered.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIsNoncovered.Name = "chkIsNoncovered"
        Me.chkIsNoncovered.Size = New System.Drawing.Size(15, 14)
        Me.chkIsNoncovered.TabIndex = 1
        Me.chkIsNoncovered.UseVisualStyleBackColor = True
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label81.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label81.Location = New System.Drawing.Point(22, 19)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label81.Size = New System.Drawing.Size(148, 28)
        Me.Label81.TabIndex = 2
        Me.Label81.Text = "If checked, noncovered security"
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Transparent
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Label80)
        Me.Panel18.Controls.Add(Me.Label12)
        Me.Panel18.Controls.Add(Me.chkIsGrossProceeds)
        Me.Panel18.Controls.Add(Me.Label14)
        Me.Panel18.Controls.Add(Me.chkIsNetProceeds)
        Me.Panel18.Controls.Add(Me.Label71)
        Me.Panel18.Location = New System.Drawing.Point(505, 242)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(178, 59)
        Me.Panel18.TabIndex = 25
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label80.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label80.Location = New System.Drawing.Point(1, 0)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label80.Size = New System.Drawing.Size(17, 16)
        Me.Label80.TabIndex = 0
        Me.Label80.Text = "6"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(17, 2)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(155, 15)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Reported to IRS:"
        '
        'chkIsGrossProceeds
        '
        Me.chkIsGrossProceeds.AutoSize = True
        Me.chkIsGrossProceeds.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIsGrossProceeds.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkIsGrossProceeds.Location = New System.Drawing.Point(4, 19)
        Me.chkIsGrossProceeds.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIsGrossProceeds.Name = "chkIsGrossProceeds"
        Me.chkIsGrossProceeds.Size = New System.Drawing.Size(15, 14)
        Me.chkIsGrossProceeds.TabIndex = 2
        Me.chkIsGrossProceeds.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(22, 19)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(148, 15)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "Gross proceeds"
        '
        'chkIsNetProceeds
        '
        Me.chkIsNetProceeds.AutoSize = True
        Me.chkIsNetProceeds.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIsNetProceeds.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkIsNetProceeds.Location = New System.Drawing.Point(4, 37)
        Me.chkIsNetProceeds.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIsNetProceeds.Name = "chkIsNetProceeds"
        Me.chkIsNetProceeds.Size = New System.Drawing.Size(15, 14)
        Me.chkIsNetProceeds.TabIndex = 4
        Me.chkIsNetProceeds.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label71.Location = New System.Drawing.Point(22, 37)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label71.Size = New System.Drawing.Size(148, 15)
        Me.Label71.TabIndex = 5
        Me.Label71.Text = "Net proceeds"
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Transparent
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Label66)
        Me.Panel17.Controls.Add(Me.chkIsLossNotAllowed)
        Me.Panel17.Controls.Add(Me.Label40)
        Me.Panel17.Location = New System.Drawing.Point(505, 300)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(178, 66)
        Me.Panel17.TabIndex = 26
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label66.Location = New System.Drawing.Point(1, 0)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(17, 16)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "7"
        '
        'chkIsLossNotAllowed
        '
        Me.chkIsLossNotAllowed.AutoSize = True
        Me.chkIsLossNotAllowed.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIsLossNotAllowed.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkIsLossNotAllowed.Location = New System.Drawing.Point(4, 19)
        Me.chkIsLossNotAllowed.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIsLossNotAllowed.Name = "chkIsLossNotAllowed"
        Me.chkIsLossNotAllowed.Size = New System.Drawing.Size(15, 14)
        Me.chkIsLossNotAllowed.TabIndex = 1
        Me.chkIsLossNotAllowed.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(22, 19)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(148, 41)
        Me.Label40.TabIndex = 2
        Me.Label40.Text = "If checked, loss is not allowed based on amount in 1d"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label82)
        Me.Panel6.Controls.Add(Me.chkIsIrsReported)
        Me.Panel6.Controls.Add(Me.Label83)
        Me.Panel6.Location = New System.Drawing.Point(505, 365)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(178, 53)
        Me.Panel6.TabIndex = 27
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label82.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label82.Location = New System.Drawing.Point(1, 0)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label82.Size = New System.Drawing.Size(24, 16)
        Me.Label82.TabIndex = 0
        Me.Label82.Text = "12"
        '
        'chkIsIrsReported
        '
        Me.chkIsIrsReported.AutoSize = True
        Me.chkIsIrsReported.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIsIrsReported.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkIsIrsReported.Location = New System.Drawing.Point(4, 19)
        Me.chkIsIrsReported.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIsIrsReported.Name = "chkIsIrsReported"
        Me.chkIsIrsReported.Size = New System.Drawing.Size(15, 14)
        Me.chkIsIrsReported.TabIndex = 1
        Me.chkIsIrsReported.UseVisualStyleBackColor = True
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label83.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label83.Location = New System.Drawing.Point(22, 19)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label83.Size = New System.Drawing.Size(148, 28)
        Me.Label83.TabIndex = 2
        Me.Label83.Text = "If checked, basis reported to IRS"
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Transparent
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label37)
        Me.Panel16.Controls.Add(Me.Label72)
        Me.Panel16.Controls.Add(Me.Label43)
        Me.Panel16.Controls.Add(Me.txtAmtCurrentClosedContract)
        Me.Panel16.Location = New System.Drawing.Point(682, 34)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(179, 53)
        Me.Panel16.TabIndex = 28
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(1, 0)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(17, 16)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "8"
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
        Me.Label72.Size = New System.Drawing.Size(156, 28)
        Me.Label72.TabIndex = 1
        Me.Label72.Text = "Profit or (loss) realized on closed contracts"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label43.Location = New System.Drawing.Point(1, 31)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(17, 16)
        Me.Label43.TabIndex = 2
        Me.Label43.Text = "$"
        '
        'txtAmtCurrentClosedContract
        '
        Me.txtAmtCurrentClosedContract.AcceptsReturn = True
        Me.txtAmtCurrentClosedContract.BackColor = System.Drawing.Color.White
        Me.txtAmtCurrentClosedContract.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtCurrentClosedContract.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtCurrentClosedContract.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtCurrentClosedContract.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtCurrentClosedContract.Location = New System.Drawing.Point(18, 30)
        Me.txtAmtCurrentClosedContract.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtCurrentClosedContract.Name = "txtAmtCurrentClosedContract"
        Me.txtAmtCurrentClosedContract.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtCurrentClosedContract.Size = New System.Drawing.Size(150, 14)
        Me.txtAmtCurrentClosedContract.TabIndex = 3
        Me.txtAmtCurrentClosedContract.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label38)
        Me.Panel10.Controls.Add(Me.Label22)
        Me.Panel10.Controls.Add(Me.Label1)
        Me.Panel10.Controls.Add(Me.txtAmtPriorOpenContract)
        Me.Panel10.Location = New System.Drawing.Point(682, 86)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(179, 66)
        Me.Panel10.TabIndex = 29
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
        Me.Label38.Size = New System.Drawing.Size(17, 16)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "9"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(17, 2)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(156, 41)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "Unrealized profit or (loss) on open contracts - prior year"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(1, 44)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(17, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "$"
        '
        'txtAmtPriorOpenContract
        '
        Me.txtAmtPriorOpenContract.AcceptsReturn = True
        Me.txtAmtPriorOpenContract.BackColor = System.Drawing.Color.White
        Me.txtAmtPriorOpenContract.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtPriorOpenContract.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtPriorOpenContract.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtPriorOpenContract.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtPriorOpenContract.Location = New System.Drawing.Point(18, 43)
        Me.txtAmtPriorOpenContract.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtPriorOpenContract.Name = "txtAmtPriorOpenContract"
        Me.txtAmtPriorOpenContract.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtPriorOpenContract.Size = New System.Drawing.Size(150, 14)
        Me.txtAmtPriorOpenContract.TabIndex = 3
        Me.txtAmtPriorOpenContract.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label24)
        Me.Panel9.Controls.Add(Me.Label18)
        Me.Panel9.Controls.Add(Me.Label27)
        Me.Panel9.Controls.Add(Me.txtAmtCurrentOpenContract)
        Me.Panel9.Location = New System.Drawing.Point(682, 151)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(179, 66)
        Me.Panel9.TabIndex = 30
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(1, 0)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(24, 16)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "10"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(24, 2)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(149, 41)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Unrealized profit or (loss) on open contracts - this year"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(1, 44)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(17, 16)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "$"
        '
        'txtAmtCurrentOpenContract
        '
        Me.txtAmtCurrentOpenContract.AcceptsReturn = True
        Me.txtAmtCurrentOpenContract.BackColor = System.Drawing.Color.White
        Me.txtAmtCurrentOpenContract.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtCurrentOpenContract.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtCurrentOpenContract.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtCurrentOpenContract.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtCurrentOpenContract.Location = New System.Drawing.Point(18, 43)
        Me.txtAmtCurrentOpenContract.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtCurrentOpenContract.Name = "txtAmtCurrentOpenContract"
        Me.txtAmtCurrentOpenContract.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtCurrentOpenContract.Size = New System.Drawing.Size(150, 14)
        Me.txtAmtCurrentOpenContract.TabIndex = 3
        Me.txtAmtCurrentOpenContract.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel1.Controls.Add(Me.txtAmtAggregateProfit)
        Me.Panel1.Location = New System.Drawing.Point(682, 216)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(179, 53)
        Me.Panel1.TabIndex = 31
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(1, 0)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(24, 16)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "11"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label41.Location = New System.Drawing.Point(24, 2)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(149, 28)
        Me.Label41.TabIndex = 1
        Me.Label41.Text = "Aggregate profit or (loss) on contracts"
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(1, 31)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(17, 16)
        Me.Label56.TabIndex = 2
        Me.Label56.Text = "$"
        '
        'txtAmtAggregateProfit
        '
        Me.txtAmtAggregateProfit.AcceptsReturn = True
        Me.txtAmtAggregateProfit.BackColor = System.Drawing.Color.White
        Me.txtAmtAggregateProfit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtAggregateProfit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtAggregateProfit.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtAggregateProfit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtAggregateProfit.Location = New System.Drawing.Point(18, 30)
        Me.txtAmtAggregateProfit.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtAggregateProfit.Name = "txtAmtAggregateProfit"
        Me.txtAmtAggregateProfit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtAggregateProfit.Size = New System.Drawing.Size(150, 14)
        Me.txtAmtAggregateProfit.TabIndex = 3
        Me.txtAmtAggregateProfit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label33)
        Me.Panel11.Controls.Add(Me.Label26)
        Me.Panel11.Controls.Add(Me.Label9)
        Me.Panel11.Controls.Add(Me.txtAmtBartering)
        Me.Panel11.Location = New System.Drawing.Point(682, 268)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(179, 41)
        Me.Panel11.TabIndex = 32
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(1, 0)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(24, 16)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "13"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(24, 2)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(149, 15)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Bartering"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(1, 19)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(17, 16)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "$"
        '
        'txtAmtBartering
        '
        Me.txtAmtBartering.AcceptsReturn = True
        Me.txtAmtBartering.BackColor = System.Drawing.Color.White
        Me.txtAmtBartering.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtBartering.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtBartering.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtBartering.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtBartering.Location = New System.Drawing.Point(18, 18)
        Me.txtAmtBartering.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtBartering.Name = "txtAmtBartering"
        Me.txtAmtBartering.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtBartering.Size = New System.Drawing.Size(150, 14)
        Me.txtAmtBartering.TabIndex = 3
        Me.txtAmtBartering.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Transparent
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.Label30)
        Me.Panel30.Controls.Add(Me.cbb8949)
        Me.Panel30.Controls.Add(Me.txtFORM8949CodeDescription)
        Me.Panel30.Location = New System.Drawing.Point(682, 308)
        Me.Panel30.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(179, 69)
        Me.Panel30.TabIndex = 33
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(1, 2)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(172, 15)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Applicable checkbox on Form 8949"
        '
        'cbb8949
        '
        Me.cbb8949.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbb8949.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbb8949.FormattingEnabled = True
        Me.cbb8949.Location = New System.Drawing.Point(4, 17)
        Me.cbb8949.Margin = New System.Windows.Forms.Padding(4)
        Me.cbb8949.Name = "cbb8949"
        Me.cbb8949.Size = New System.Drawing.Size(167, 21)
        Me.cbb8949.TabIndex = 1
        '
        'txtFORM8949CodeDescription
        '
        Me.txtFORM8949CodeDescription.AcceptsReturn = True
        Me.txtFORM8949CodeDescription.BackColor = System.Drawing.Color.White
        Me.txtFORM8949CodeDescription.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFORM8949CodeDescription.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFORM8949CodeDescription.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFORM8949CodeDescription.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFORM8949CodeDescription.Location = New System.Drawing.Point(4, 48)
        Me.txtFORM8949CodeDescription.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFORM8949CodeDescription.Name = "txtFORM8949CodeDescription"
        Me.txtFORM8949CodeDescription.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFORM8949CodeDescription.Size = New System.Drawing.Size(167, 14)
        Me.txtFORM8949CodeDescription.TabIndex = 2
        Me.txtFORM8949CodeDescription.Visible = False
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Transparent
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.Label17)
        Me.Panel31.Controls.Add(Me.Label2)
        Me.Panel31.Controls.Add(Me.txtState1)
        Me.Panel31.Controls.Add(Me.txtState2)
        Me.Panel31.Location = New System.Drawing.Point(328, 417)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(178, 59)
        Me.Panel31.TabIndex = 34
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
        Me.Label17.Size = New System.Drawing.Size(24, 16)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "14"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(24, 2)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(148, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "State name"
        '
        'txtState1
        '
        Me.txtState1.AcceptsReturn = True
        Me.txtState1.BackColor = System.Drawing.Color.White
        Me.txtState1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtState1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtState1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtState1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtState1.Location = New System.Drawing.Point(4, 18)
        Me.txtState1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtState1.Name = "txtState1"
        Me.txtState1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtState1.Size = New System.Drawing.Size(40, 14)
        Me.txtState1.TabIndex = 2
        '
        'txtState2
        '
        Me.txtState2.AcceptsReturn = True
        Me.txtState2.BackColor = System.Drawing.Color.White
        Me.txtState2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtState2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtState2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtState2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtState2.Location = New System.Drawing.Point(4, 36)
        Me.txtState2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtState2.Name = "txtState2"
        Me.txtState2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtState2.Size = New System.Drawing.Size(40, 14)
        Me.txtState2.TabIndex = 3
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Transparent
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.Label3)
        Me.Panel32.Controls.Add(Me.Label4)
        Me.Panel32.Controls.Add(Me.txtStateIdNo1)
        Me.Panel32.Controls.Add(Me.txtStateIdNo2)
        Me.Panel32.Location = New System.Drawing.Point(505, 417)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(178, 59)
        Me.Panel32.TabIndex = 35
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(1, 0)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(24, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "15"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(24, 2)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(148, 15)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "State identification no."
        '
        'txtStateIdNo1
        '
        Me.txtStateIdNo1.AcceptsReturn = True
        Me.txtStateIdNo1.BackColor = System.Drawing.Color.White
        Me.txtStateIdNo1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateIdNo1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateIdNo1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateIdNo1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateIdNo1.Location = New System.Drawing.Point(4, 18)
        Me.txtStateIdNo1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStateIdNo1.Name = "txtStateIdNo1"
        Me.txtStateIdNo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateIdNo1.Size = New System.Drawing.Size(166, 14)
        Me.txtStateIdNo1.TabIndex = 2
        '
        'txtStateIdNo2
        '
        Me.txtStateIdNo2.AcceptsReturn = True
        Me.txtStateIdNo2.BackColor = System.Drawing.Color.White
        Me.txtStateIdNo2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateIdNo2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateIdNo2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateIdNo2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateIdNo2.Location = New System.Drawing.Point(4, 36)
        Me.txtStateIdNo2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStateIdNo2.Name = "txtStateIdNo2"
        Me.txtStateIdNo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateIdNo2.Size = New System.Drawing.Size(166, 14)
        Me.txtStateIdNo2.TabIndex = 3
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.Transparent
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Controls.Add(Me.Label8)
        Me.Panel33.Controls.Add(Me.Label36)
        Me.Panel33.Controls.Add(Me.Label19)
        Me.Panel33.Controls.Add(Me.txtStateTaxWithheld1)
        Me.Panel33.Controls.Add(Me.Label16)
        Me.Panel33.Controls.Add(Me.txtStateTaxWithheld2)
        Me.Panel33.Location = New System.Drawing.Point(682, 417)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(179, 59)
        Me.Panel33.TabIndex = 36
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(1, 0)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(24, 16)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "16"
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(24, 2)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(149, 15)
        Me.Label36.TabIndex = 1
        Me.Label36.Text = "State tax withheld"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(1, 19)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(17, 16)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "$"
        '
        'txtStateTaxWithheld1
        '
        Me.txtStateTaxWithheld1.AcceptsReturn = True
        Me.txtStateTaxWithheld1.BackColor = System.Drawing.Color.White
        Me.txtStateTaxWithheld1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateTaxWithheld1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateTaxWithheld1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateTaxWithheld1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateTaxWithheld1.Location = New System.Drawing.Point(18, 18)
        Me.txtStateTaxWithheld1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStateTaxWithheld1.Name = "txtStateTaxWithheld1"
        Me.txtStateTaxWithheld1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateTaxWithheld1.Size = New System.Drawing.Size(150, 14)
        Me.txtStateTaxWithheld1.TabIndex = 3
        Me.txtStateTaxWithheld1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(1, 37)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(17, 16)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "$"
        '
        'txtStateTaxWithheld2
        '
        Me.txtStateTaxWithheld2.AcceptsReturn = True
        Me.txtStateTaxWithheld2.BackColor = System.Drawing.Color.White
        Me.txtStateTaxWithheld2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateTaxWithheld2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateTaxWithheld2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateTaxWithheld2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateTaxWithheld2.Location = New System.Drawing.Point(18, 36)
        Me.txtStateTaxWithheld2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStateTaxWithheld2.Name = "txtStateTaxWithheld2"
        Me.txtStateTaxWithheld2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateTaxWithheld2.Size = New System.Drawing.Size(150, 14)
        Me.txtStateTaxWithheld2.TabIndex = 5
        Me.txtStateTaxWithheld2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblClientId
        '
        Me.lblClientId.AcceptsReturn = True
        Me.lblClientId.BackColor = System.Drawing.Color.White
        Me.lblClientId.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblClientId.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblClientId.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.lblClientId.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblClientId.Location = New System.Drawing.Point(759, 150)
        Me.lblClientId.Margin = New System.Windows.Forms.Padding(4)
        Me.lblClientId.Name = "lblClientId"
        Me.lblClientId.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblClientId.Size = New System.Drawing.Size(29, 28)
        Me.lblClientId.TabIndex = 37
        Me.lblClientId.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.AcceptsReturn = True
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.TextBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox2.Location = New System.Drawing.Point(717, 150)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox2.Size = New System.Drawing.Size(34, 28)
        Me.TextBox2.TabIndex = 38
        Me.TextBox2.Visible = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(600, 150)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(100, 22)
        Me.DateTimePicker1.TabIndex = 39
        Me.DateTimePicker1.Visible = False
        '
        'lbNotice
        '
        Me.lbNotice.BackColor = System.Drawing.Color.Transparent
        Me.lbNotice.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.lbNotice.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbNotice.Location = New System.Drawing.Point(4, 483)
        Me.lbNotice.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbNotice.Name = "lbNotice"
        Me.lbNotice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbNotice.Size = New System.Drawing.Size(857, 30)
        Me.lbNotice.TabIndex = 40
        '
        'lblInstruction
        '
        Me.lblInstruction.AutoSize = True
        Me.lblInstruction.BackColor = System.Drawing.Color.Transparent
        Me.lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInstruction.Font = New System.Drawing.Font("Arial", 10.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblInstruction.ForeColor = System.Drawing.Color.Blue
        Me.lblInstruction.Location = New System.Drawing.Point(4, 517)
        Me.lblInstruction.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInstruction.Size = New System.Drawing.Size(260, 18)
        Me.lblInstruction.TabIndex = 41
        Me.lblInstruction.Text = "Official 1099-B  IRS Instructions"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(525, 519)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(334, 16)
        Me.Label13.TabIndex = 42
        Me.Label13.Text = "Department of the Treasury - Internal Revenue Service"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCalvitroMsg
        '
        Me.lblCalvitroMsg.BackColor = System.Drawing.Color.Transparent
        Me.lblCalvitroMsg.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold)
        Me.lblCalvitroMsg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalvitroMsg.Location = New System.Drawing.Point(4, 541)
        Me.lblCalvitroMsg.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCalvitroMsg.Name = "lblCalvitroMsg"
        Me.lblCalvitroMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalvitroMsg.Size = New System.Drawing.Size(853, 30)
        Me.lblCalvitroMsg.TabIndex = 43
        Me.lblCalvitroMsg.Text = " This form can be e-filed through the software by selecting E-File in the menu bar  "
        Me.lblCalvitroMsg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsForm1099Buc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel27)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.chkIsVoid)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.chkIsCorrected)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.pnlFatca)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel30)
        Me.Controls.Add(Me.Panel31)
        Me.Controls.Add(Me.Panel32)
        Me.Controls.Add(Me.Panel33)
        Me.Controls.Add(Me.lblClientId)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.lbNotice)
        Me.Controls.Add(Me.lblInstruction)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lblCalvitroMsg)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "IrsForm1099Buc"
        Me.Size = New System.Drawing.Size(865, 571)
        Me.Panel27.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.pnlFatca.ResumeLayout(False)
        Me.pnlFatca.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
