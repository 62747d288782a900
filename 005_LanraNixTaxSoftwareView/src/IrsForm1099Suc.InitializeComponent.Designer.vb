' The designer part the first commit lacks: it creates the declared controls and lays them out as the form's boxes.
Partial Class IrsForm1099Suc

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.chkIsVoid = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chkIsCorrected = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtFilerName = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.txtFilerPhone = New System.Windows.Forms.TextBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtTaxpayerNo = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtFederalNum = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameLast = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Me.txtCompanyName = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtAccountNumber = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtYear = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.dtpClosingDate = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtAmtGrossProceeds = New System.Windows.Forms.TextBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtAmtRealEstateTax = New System.Windows.Forms.TextBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtDescription1 = New System.Windows.Forms.TextBox()
        Me.txtDescription2 = New System.Windows.Forms.TextBox()
        Me.txtDescription3 = New System.Windows.Forms.TextBox()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkIsServices = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkIsForeigner = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.lbNotice = New System.Windows.Forms.Label()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.lblCalvitroMsg = New System.Windows.Forms.Label()
        Me.Panel10.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(10, 10)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(45, 18)
        Me.Label56.TabIndex = 0
        Me.Label56.Text = "Form"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label33)
        Me.Panel10.Location = New System.Drawing.Point(57, 5)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(131, 30)
        Me.Panel10.TabIndex = 1
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(1, 1)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(127, 26)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "1099-S"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(252, 11)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(38, 16)
        Me.Label59.TabIndex = 2
        Me.Label59.Text = "VOID"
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
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(379, 11)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(87, 16)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "CORRECTED"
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
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Location = New System.Drawing.Point(478, 4)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(384, 28)
        Me.Panel1.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(1, 1)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(380, 24)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Proceeds From Real Estate Transactions"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label37)
        Me.Panel4.Controls.Add(Me.txtFilerName)
        Me.Panel4.Controls.Add(Me.txtFilerAddressLine1)
        Me.Panel4.Controls.Add(Me.txtFilerAddressLine2)
        Me.Panel4.Controls.Add(Me.txtFilerAddressCityStateZip)
        Me.Panel4.Controls.Add(Me.txtFilerPhone)
        Me.Panel4.Location = New System.Drawing.Point(4, 34)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(325, 121)
        Me.Panel4.TabIndex = 7
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(3, 2)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(315, 28)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "FILER'S name, street address, city or town, state or province, country, ZIP or foreign postal code, and telephone no."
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
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Transparent
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label14)
        Me.Panel14.Controls.Add(Me.txtTaxpayerNo)
        Me.Panel14.Controls.Add(Me.Panel5)
        Me.Panel14.Controls.Add(Me.Label15)
        Me.Panel14.Controls.Add(Me.txtFederalNum)
        Me.Panel14.Location = New System.Drawing.Point(4, 154)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(325, 45)
        Me.Panel14.TabIndex = 8
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(3, 2)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(156, 14)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "FILER'S TIN"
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
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(161, -1)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1, 39)
        Me.Panel5.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(165, 2)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(154, 14)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "TRANSFEROR'S TIN"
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
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label47)
        Me.Panel6.Controls.Add(Me.txtRecipientNameFirst)
        Me.Panel6.Controls.Add(Me.txtRecipientNameMiddleInitial)
        Me.Panel6.Controls.Add(Me.txtRecipientNameLast)
        Me.Panel6.Controls.Add(Me.txtRecipientNameSuffix)
        Me.Panel6.Controls.Add(Me.txtCompanyName)
        Me.Panel6.Controls.Add(Me.Label12)
        Me.Panel6.Controls.Add(Me.txtRecipientAddressLine1)
        Me.Panel6.Controls.Add(Me.txtRecipientAddressLine2)
        Me.Panel6.Controls.Add(Me.Label11)
        Me.Panel6.Controls.Add(Me.txtRecipientAddressCityStateZip)
        Me.Panel6.Location = New System.Drawing.Point(4, 198)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(325, 154)
        Me.Panel6.TabIndex = 9
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(3, 3)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(315, 14)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "TRANSFEROR'S name"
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
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(3, 55)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(315, 14)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Street address (including apt. no.)"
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
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(3, 104)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(315, 28)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "City or town, state or province, country, and ZIP or foreign postal code"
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
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Transparent
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.Label10)
        Me.Panel24.Controls.Add(Me.txtAccountNumber)
        Me.Panel24.Location = New System.Drawing.Point(4, 351)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(325, 40)
        Me.Panel24.TabIndex = 10
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(1, 2)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(318, 15)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Account or escrow number (see instructions)"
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
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Controls.Add(Me.txtYear)
        Me.Panel3.Location = New System.Drawing.Point(328, 34)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(267, 59)
        Me.Panel3.TabIndex = 11
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(1, 2)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(263, 14)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "OMB No. 1545-0997"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(1, 17)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(263, 14)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "For calendar year"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtYear
        '
        Me.txtYear.BackColor = System.Drawing.Color.White
        Me.txtYear.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtYear.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYear.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txtYear.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtYear.Location = New System.Drawing.Point(103, 33)
        Me.txtYear.Margin = New System.Windows.Forms.Padding(4)
        Me.txtYear.Name = "txtYear"
        Me.txtYear.ReadOnly = True
        Me.txtYear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtYear.Size = New System.Drawing.Size(61, 19)
        Me.txtYear.TabIndex = 2
        Me.txtYear.TabStop = False
        Me.txtYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label9)
        Me.Panel9.Controls.Add(Me.Label43)
        Me.Panel9.Controls.Add(Me.dtpClosingDate)
        Me.Panel9.Location = New System.Drawing.Point(328, 92)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(267, 41)
        Me.Panel9.TabIndex = 12
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(1, 0)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(17, 16)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "1"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label43.Location = New System.Drawing.Point(17, 2)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(244, 15)
        Me.Label43.TabIndex = 1
        Me.Label43.Text = "Date of closing (MM/DD/YYYY)"
        '
        'dtpClosingDate
        '
        Me.dtpClosingDate.AcceptsReturn = True
        Me.dtpClosingDate.BackColor = System.Drawing.Color.White
        Me.dtpClosingDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dtpClosingDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dtpClosingDate.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.dtpClosingDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dtpClosingDate.Location = New System.Drawing.Point(4, 18)
        Me.dtpClosingDate.Margin = New System.Windows.Forms.Padding(4)
        Me.dtpClosingDate.Name = "dtpClosingDate"
        Me.dtpClosingDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.dtpClosingDate.Size = New System.Drawing.Size(100, 14)
        Me.dtpClosingDate.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label38)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.txtAmtGrossProceeds)
        Me.Panel2.Location = New System.Drawing.Point(328, 132)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(267, 41)
        Me.Panel2.TabIndex = 13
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
        Me.Label38.Text = "2"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(17, 2)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(244, 15)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Gross proceeds"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(1, 19)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(17, 16)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "$"
        '
        'txtAmtGrossProceeds
        '
        Me.txtAmtGrossProceeds.AcceptsReturn = True
        Me.txtAmtGrossProceeds.BackColor = System.Drawing.Color.White
        Me.txtAmtGrossProceeds.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtGrossProceeds.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtGrossProceeds.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtGrossProceeds.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtGrossProceeds.Location = New System.Drawing.Point(18, 18)
        Me.txtAmtGrossProceeds.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtGrossProceeds.Name = "txtAmtGrossProceeds"
        Me.txtAmtGrossProceeds.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtGrossProceeds.Size = New System.Drawing.Size(150, 14)
        Me.txtAmtGrossProceeds.TabIndex = 3
        Me.txtAmtGrossProceeds.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label1)
        Me.Panel11.Controls.Add(Me.Label13)
        Me.Panel11.Controls.Add(Me.Label41)
        Me.Panel11.Controls.Add(Me.txtAmtRealEstateTax)
        Me.Panel11.Location = New System.Drawing.Point(328, 172)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(267, 41)
        Me.Panel11.TabIndex = 14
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
        Me.Label1.Size = New System.Drawing.Size(17, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "6"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(17, 2)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(244, 15)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Buyer's part of real estate tax"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label41.Location = New System.Drawing.Point(1, 19)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(17, 16)
        Me.Label41.TabIndex = 2
        Me.Label41.Text = "$"
        '
        'txtAmtRealEstateTax
        '
        Me.txtAmtRealEstateTax.AcceptsReturn = True
        Me.txtAmtRealEstateTax.BackColor = System.Drawing.Color.White
        Me.txtAmtRealEstateTax.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtRealEstateTax.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtRealEstateTax.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtRealEstateTax.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtRealEstateTax.Location = New System.Drawing.Point(18, 18)
        Me.txtAmtRealEstateTax.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtRealEstateTax.Name = "txtAmtRealEstateTax"
        Me.txtAmtRealEstateTax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtRealEstateTax.Size = New System.Drawing.Size(150, 14)
        Me.txtAmtRealEstateTax.TabIndex = 3
        Me.txtAmtRealEstateTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Transparent
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label26)
        Me.Panel21.Controls.Add(Me.Label36)
        Me.Panel21.Controls.Add(Me.txtDescription1)
        Me.Panel21.Controls.Add(Me.txtDescription2)
        Me.Panel21.Controls.Add(Me.txtDescription3)
        Me.Panel21.Location = New System.Drawing.Point(594, 34)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(267, 89)
        Me.Panel21.TabIndex = 15
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(1, 0)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(17, 16)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "3"
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(17, 2)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(244, 28)
        Me.Label36.TabIndex = 1
        Me.Label36.Text = "Address or legal description (including city, state, and ZIP code)"
        '
        'txtDescription1
        '
        Me.txtDescription1.AcceptsReturn = True
        Me.txtDescription1.BackColor = System.Drawing.Color.White
        Me.txtDescription1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDescription1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDescription1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtDescription1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDescription1.Location = New System.Drawing.Point(4, 30)
        Me.txtDescription1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDescription1.Name = "txtDescription1"
        Me.txtDescription1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDescription1.Size = New System.Drawing.Size(255, 14)
        Me.txtDescription1.TabIndex = 2
        '
        'txtDescription2
        '
        Me.txtDescription2.AcceptsReturn = True
        Me.txtDescription2.BackColor = System.Drawing.Color.White
        Me.txtDescription2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDescription2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDescription2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtDescription2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDescription2.Location = New System.Drawing.Point(4, 48)
        Me.txtDescription2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDescription2.Name = "txtDescription2"
        Me.txtDescription2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDescription2.Size = New System.Drawing.Size(255, 14)
        Me.txtDescription2.TabIndex = 3
        '
        'txtDescription3
        '
        Me.txtDescription3.AcceptsReturn = True
        Me.txtDescription3.BackColor = System.Drawing.Color.White
        Me.txtDescription3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDescription3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDescription3.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtDescription3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDescription3.Location = New System.Drawing.Point(4, 66)
        Me.txtDescription3.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDescription3.Name = "txtDescription3"
        Me.txtDescription3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDescription3.Size = New System.Drawing.Size(255, 14)
        Me.txtDescription3.TabIndex = 4
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Transparent
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label2)
        Me.Panel20.Controls.Add(Me.chkIsServices)
        Me.Panel20.Controls.Add(Me.Label3)
        Me.Panel20.Location = New System.Drawing.Point(594, 122)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(267, 66)
        Me.Panel20.TabIndex = 16
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(1, 0)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(17, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "4"
        '
        'chkIsServices
        '
        Me.chkIsServices.AutoSize = True
        Me.chkIsServices.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIsServices.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkIsServices.Location = New System.Drawing.Point(4, 19)
        Me.chkIsServices.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIsServices.Name = "chkIsServices"
        Me.chkIsServices.Size = New System.Drawing.Size(15, 14)
        Me.chkIsServices.TabIndex = 1
        Me.chkIsServices.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(22, 19)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(237, 41)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Check here if the transferor received or will receive property or services as part of the consideration"
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Transparent
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label4)
        Me.Panel16.Controls.Add(Me.chkIsForeigner)
        Me.Panel16.Controls.Add(Me.Label8)
        Me.Panel16.Location = New System.Drawing.Point(594, 187)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(267, 79)
        Me.Panel16.TabIndex = 17
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(1, 0)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(17, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "5"
        '
        'chkIsForeigner
        '
        Me.chkIsForeigner.AutoSize = True
        Me.chkIsForeigner.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIsForeigner.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkIsForeigner.Location = New System.Drawing.Point(4, 19)
        Me.chkIsForeigner.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIsForeigner.Name = "chkIsForeigner"
        Me.chkIsForeigner.Size = New System.Drawing.Size(15, 14)
        Me.chkIsForeigner.TabIndex = 1
        Me.chkIsForeigner.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(22, 19)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(237, 54)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Check here if the transferor is a foreign person (nonresident alien, foreign partnership, foreign estate, or foreign trust)"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(4, 394)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(247, 14)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Copy A For Internal Revenue Service Center"
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(259, 394)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(124, 14)
        Me.Label60.TabIndex = 19
        Me.Label60.Text = "File with Form 1096."
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label58.Location = New System.Drawing.Point(391, 394)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(241, 14)
        Me.Label58.TabIndex = 20
        Me.Label58.Text = "Do Not Cut or Separate Forms on This Page"
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label52.Location = New System.Drawing.Point(640, 394)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(129, 14)
        Me.Label52.TabIndex = 21
        Me.Label52.Text = "www.irs.gov/Form1099S"
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Transparent
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.lbNotice)
        Me.Panel25.Location = New System.Drawing.Point(2, 413)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(861, 34)
        Me.Panel25.TabIndex = 22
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
        Me.lblInstruction.TabIndex = 23
        Me.lblInstruction.Text = "Official 1099-S  IRS Instructions"
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label51.Location = New System.Drawing.Point(525, 451)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(334, 16)
        Me.Label51.TabIndex = 24
        Me.Label51.Text = "Department of the Treasury - Internal Revenue Service"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCalvitroMsg
        '
        Me.lblCalvitroMsg.BackColor = System.Drawing.Color.Transparent
        Me.lblCalvitroMsg.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold)
        Me.lblCalvitroMsg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalvitroMsg.Location = New System.Drawing.Point(4, 473)
        Me.lblCalvitroMsg.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCalvitroMsg.Name = "lblCalvitroMsg"
        Me.lblCalvitroMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalvitroMsg.Size = New System.Drawing.Size(853, 30)
        Me.lblCalvitroMsg.TabIndex = 25
        Me.lblCalvitroMsg.Text = " This form can be e-filed through the software by selecting E-File in the menu bar  "
        Me.lblCalvitroMsg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsForm1099Suc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.chkIsVoid)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.chkIsCorrected)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.lblInstruction)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.lblCalvitroMsg)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "IrsForm1099Suc"
        Me.Size = New System.Drawing.Size(865, 503)
        Me.Panel10.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
