Partial Class IrsForm1095Buc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Me.TabPage2.Controls.Add(Me.Panel159)
        Me.TabPage2.Controls.Add(Me.Panel160)
        Me.TabPage2.Controls.Add(Me.Panel161)
        Me.TabPage2.Controls.Add(Me.Panel162)
        Me.TabPage2.Controls.Add(Me.Panel163)
        Me.TabPage2.Controls.Add(Me.Panel164)
        Me.TabPage2.Controls.Add(Me.Panel165)
        Me.TabPage2.Controls.Add(Me.Panel166)
        Me.TabPage2.Controls.Add(Me.Panel167)
        Me.TabPage2.Controls.Add(Me.Panel168)
        Me.TabPage2.Controls.Add(Me.Panel169)
        Me.TabPage2.Controls.Add(Me.Panel170)
        Me.TabPage2.Controls.Add(Me.Panel171)
        Me.TabPage2.Controls.Add(Me.Panel172)
        Me.TabPage2.Controls.Add(Me.Panel173)
        Me.TabPage2.Controls.Add(Me.Panel47)
        Me.TabPage2.Controls.Add(Me.Panel48)
        Me.TabPage2.Controls.Add(Me.Panel144)
        Me.TabPage2.Controls.Add(Me.Panel145)
        Me.TabPage2.Controls.Add(Me.Panel146)
        Me.TabPage2.Controls.Add(Me.Panel147)
        Me.TabPage2.Controls.Add(Me.Panel148)
        Me.TabPage2.Controls.Add(Me.Panel149)
        Me.TabPage2.Controls.Add(Me.Panel150)
        Me.TabPage2.Controls.Add(Me.Panel151)
        Me.TabPage2.Controls.Add(Me.Panel152)
        Me.TabPage2.Controls.Add(Me.Panel153)
        Me.TabPage2.Controls.Add(Me.Panel154)
        Me.TabPage2.Controls.Add(Me.Panel155)
        Me.TabPage2.Controls.Add(Me.Panel156)
        Me.TabPage2.Controls.Add(Me.Panel157)
        Me.TabPage2.Controls.Add(Me.Panel26)
        Me.TabPage2.Controls.Add(Me.Panel28)
        Me.TabPage2.Controls.Add(Me.Panel29)
        Me.TabPage2.Controls.Add(Me.Panel32)
        Me.TabPage2.Controls.Add(Me.Panel33)
        Me.TabPage2.Controls.Add(Me.Panel34)
        Me.TabPage2.Controls.Add(Me.Panel35)
        Me.TabPage2.Controls.Add(Me.Panel36)
        Me.TabPage2.Controls.Add(Me.Panel39)
        Me.TabPage2.Controls.Add(Me.Panel40)
        Me.TabPage2.Controls.Add(Me.Panel41)
        Me.TabPage2.Controls.Add(Me.Panel42)
        Me.TabPage2.Controls.Add(Me.Panel43)
        Me.TabPage2.Controls.Add(Me.Panel44)
        Me.TabPage2.Controls.Add(Me.Panel45)
        Me.TabPage2.Controls.Add(Me.Panel46)
        Me.TabPage2.Controls.Add(Me.Panel20)
        Me.TabPage2.Controls.Add(Me.Panel21)
        Me.TabPage2.Controls.Add(Me.Panel22)
        Me.TabPage2.Controls.Add(Me.Panel23)
        Me.TabPage2.Controls.Add(Me.Panel24)
        Me.TabPage2.Controls.Add(Me.Panel25)
        Me.TabPage2.Controls.Add(Me.Panel10)
        Me.TabPage2.Controls.Add(Me.Panel15)
        Me.TabPage2.Controls.Add(Me.Panel17)
        Me.TabPage2.Controls.Add(Me.Panel19)
        Me.TabPage2.Controls.Add(Me.Panel9)
        Me.TabPage2.Controls.Add(Me.Panel140)
        Me.TabPage2.Controls.Add(Me.Panel141)
        Me.TabPage2.Controls.Add(Me.Panel142)
        Me.TabPage2.Controls.Add(Me.Panel143)
        Me.TabPage2.Controls.Add(Me.Panel136)
        Me.TabPage2.Controls.Add(Me.Panel137)
        Me.TabPage2.Controls.Add(Me.Panel139)
        Me.TabPage2.Controls.Add(Me.Panel134)
        Me.TabPage2.Controls.Add(Me.Panel135)
        Me.TabPage2.Controls.Add(Me.Panel133)
        Me.TabPage2.Controls.Add(Me.Panel132)
        Me.TabPage2.Controls.Add(Me.Panel7)
        Me.TabPage2.Controls.Add(Me.Panel49)
        Me.TabPage2.Controls.Add(Me.Panel51)
        Me.TabPage2.Controls.Add(Me.Panel50)
        Me.TabPage2.Controls.Add(Me.Panel37)
        Me.TabPage2.Controls.Add(Me.Panel38)
        Me.TabPage2.Controls.Add(Me.Panel30)
        Me.TabPage2.Controls.Add(Me.Panel31)
        Me.TabPage2.Controls.Add(Me.Panel8)
        Me.TabPage2.Controls.Add(Me.Panel12)
        Me.TabPage2.Controls.Add(Me.Panel138)
        Me.TabPage2.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New Point(4, 22)
        Me.TabPage2.Margin = New Padding(2, 4, 4, 3)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New Padding(4, 3, 4, 3)
        Me.TabPage2.Size = New Size(895, 454)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "                         Part IV                         "
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = Color.Transparent
        Me.Label51.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = Color.Black
        Me.Label51.Location = New Point(4, 7)
        Me.Label51.Margin = New Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = RightToLeft.No
        Me.Label51.Size = New Size(574, 18)
        Me.Label51.TabIndex = 2313
        Me.Label51.Text = "Part IV:  Covered Individuals (Enter the information for each covered individual.)"
        '
        'Panel49
        '
        Me.Panel49.BackColor = Color.Transparent
        Me.Panel49.BorderStyle = BorderStyle.FixedSingle
        Me.Panel49.Controls.Add(Me.chkIs17Jan)
        Me.Panel49.Location = New Point(424, 149)
        Me.Panel49.Margin = New Padding(4, 3, 4, 3)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New Size(39, 37)
        Me.Panel49.TabIndex = 11
        Me.Panel49.TabStop = True
        '
        'chkIs17Jan
        '
        Me.chkIs17Jan.AutoSize = True
        Me.chkIs17Jan.CheckAlign = ContentAlignment.MiddleCenter
        Me.chkIs17Jan.Enabled = False
        Me.chkIs17Jan.Location = New Point(12, 10)
        Me.chkIs17Jan.Margin = New Padding(4, 3, 4, 3)
        Me.chkIs17Jan.Name = "chkIs17Jan"
        Me.chkIs17Jan.Size = New Size(15, 14)
        Me.chkIs17Jan.TabIndex = 483
        Me.chkIs17Jan.TabStop = False
        Me.chkIs17Jan.TextAlign = ContentAlignment.MiddleCenter
        Me.chkIs17Jan.UseVisualStyleBackColor = True
        '
        'Panel51
        '
        Me.Panel51.BackColor = Color.Transparent
        Me.Panel51.BorderStyle = BorderStyle.FixedSingle
        Me.Panel51.Controls.Add(Me.chkIs17AllMonths)
        Me.Panel51.Location = New Point(373, 149)
        Me.Panel51.Margin = New Padding(4, 3, 4, 3)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New Size(52, 37)
        Me.Panel51.TabIndex = 10
        Me.Panel51.TabStop = True
        '
        'chkIs17AllMonths
        '
        Me.chkIs17AllMonths.AutoSize = True
        Me.chkIs17AllMonths.CheckAlign = ContentAlignment.MiddleCenter
        Me.chkIs17AllMonths.Enabled = False
        Me.chkIs17AllMonths.Location = New Point(19, 10)
        Me.chkIs17AllMonths.Margin = New Padding(4, 3, 4, 3)
        Me.chkIs17AllMonths.Name = "chkIs17AllMonths"
        Me.chkIs17AllMonths.Size = New Size(15, 14)
        Me.chkIs17AllMonths.TabIndex = 482
        Me.chkIs17AllMonths.TabStop = False
        Me.chkIs17AllMonths.TextAlign = ContentAlignment.MiddleCenter
        Me.chkIs17AllMonths.UseVisualStyleBackColor = True
        '
        'Panel50
        '
        Me.Panel50.BackColor = Color.Transparent
        Me.Panel50.BorderStyle = BorderStyle.FixedSingle
        Me.Panel50.Controls.Add(Me.Label122)
        Me.Panel50.Location = New Point(373, 82)
        Me.Panel50.Margin = New Padding(4, 3, 4, 3)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New Size(52, 67)
        Me.Panel50.TabIndex = 1781
        Me.Panel50.TabStop = True
        '
        'Label122
        '
        Me.Label122.BackColor = Color.Transparent
        Me.Label122.Font = New Font("Arial", 8.0!)
        Me.Label122.ForeColor = SystemColors.WindowText
        Me.Label122.Location = New Point(0, 5)
        Me.Label122.Margin = New Padding(4, 0, 4, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.RightToLeft = RightToLeft.No
        Me.Label122.Size = New Size(49, 58)
        Me.Label122.TabIndex = 400
        Me.Label122.Text = "(d) Covered all 12 months"
        Me.Label122.TextAlign = ContentAlignment.TopCenter
        '
        'Panel37
        '
        Me.Panel37.BackColor = Color.Transparent
        Me.Panel37.BorderStyle = BorderStyle.FixedSingle
        Me.Panel37.Controls.Add(Me.Label121)
        Me.Panel37.Location = New Point(293, 82)
        Me.Panel37.Margin = New Padding(4, 3, 4, 3)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New Size(82, 67)
        Me.Panel37.TabIndex = 1771
        Me.Panel37.TabStop = True
        '
        'Label121
        '
        Me.Label121.BackColor = Color.Transparent
        Me.Label121.Font = New Font("Arial", 8.0!)
        Me.Label121.ForeColor = SystemColors.WindowText
        Me.Label121.Location = New Point(1, 5)
        Me.Label121.Margin = New Padding(4, 0, 4, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.RightToLeft = RightToLeft.No
        Me.Label121.Size = New Size(77, 58)
        Me.Label121.TabIndex = 400
        Me.Label121.Text = "(c) DOB (If SSN or other TIN is not available)"
        Me.Label121.TextAlign = ContentAlignment.TopCenter
        '
        'Panel38
        '
        Me.Panel38.BackColor = Color.Transparent
        Me.Panel38.BorderStyle = BorderStyle.FixedSingle
        Me.Panel38.Controls.Add(Me.DtpL17_Dob)
        Me.Panel38.Location = New Point(293, 149)
        Me.Panel38.Margin = New Padding(4, 3, 4, 3)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New Size(82, 37)
        Me.Panel38.TabIndex = 9
        Me.Panel38.TabStop = True
        '
        'DtpL17_Dob
        '
        Me.DtpL17_Dob.AcceptsReturn = True
        Me.DtpL17_Dob.BackColor = Color.White
        Me.DtpL17_Dob.BorderStyle = BorderStyle.None
        Me.DtpL17_Dob.Cursor = Cursors.IBeam
        Me.DtpL17_Dob.Font = New Font("Courier New", 9.0!)
        Me.DtpL17_Dob.ForeColor = SystemColors.WindowText
        Me.DtpL17_Dob.Location = New Point(2, 16)
        Me.DtpL17_Dob.Margin = New Padding(4, 3, 4, 3)
        Me.DtpL17_Dob.MaxLength = 10
        Me.DtpL17_Dob.Name = "DtpL17_Dob"
        Me.DtpL17_Dob.ReadOnly = True
        Me.DtpL17_Dob.RightToLeft = RightToLeft.No
        Me.DtpL17_Dob.Size = New Size(75, 14)
        Me.DtpL17_Dob.TabIndex = 18
        Me.DtpL17_Dob.TextAlign = HorizontalAlignment.Center
        '
        'Panel30
        '
        Me.Panel30.BackColor = Color.Transparent
        Me.Panel30.BorderStyle = BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.Label120)
        Me.Panel30.Location = New Point(212, 82)
        Me.Panel30.Margin = New Padding(4, 3, 4, 3)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New Size(82, 67)
        Me.Panel30.TabIndex = 1762
        Me.Panel30.TabStop = True
        '
        'Label120
        '
        Me.Label120.BackColor = Color.Transparent
        Me.Label120.Font = New Font("Arial", 8.0!)
        Me.Label120.ForeColor = SystemColors.WindowText
        Me.Label120.Location = New Point(5, 5)
        Me.Label120.Margin = New Padding(4, 0, 4, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.RightToLeft = RightToLeft.No
        Me.Label120.Size = New Size(70, 35)
        Me.Label120.TabIndex = 400
        Me.Label120.Text = "(b) SSN or other TIN"
        Me.Label120.TextAlign = ContentAlignment.TopCenter
        '
        'Panel31
        '
        Me.Panel31.BackColor = Color.Transparent
        Me.Panel31.BorderStyle = BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.txtL17_TIN)
        Me.Panel31.Location = New Point(212, 149)
        Me.Panel31.Margin = New Padding(4, 3, 4, 3)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New Size(82, 37)
        Me.Panel31.TabIndex = 8
        Me.Panel31.TabStop = True
        '
        'txtL17_TIN
        '
        Me.txtL17_TIN.AcceptsReturn = True
        Me.txtL17_TIN.BackColor = Color.White
        Me.txtL17_TIN.BorderStyle = BorderStyle.None
        Me.txtL17_TIN.Cursor = Cursors.IBeam
        Me.txtL17_TIN.Font = New Font("Courier New", 9.0!)
        Me.txtL17_TIN.ForeColor = SystemColors.WindowText
        Me.txtL17_TIN.Location = New Point(1, 16)
        Me.txtL17_TIN.Margin = New Padding(4, 3, 4, 3)
        Me.txtL17_TIN.MaxLength = 11
        Me.txtL17_TIN.Name = "txtL17_TIN"
        Me.txtL17_TIN.ReadOnly = True
        Me.txtL17_TIN.RightToLeft = RightToLeft.No
        Me.txtL17_TIN.Size = New Size(78, 14)
        Me.txtL17_TIN.TabIndex = 17
        Me.txtL17_TIN.TextAlign = HorizontalAlignment.Center
        '
        'Panel8
        '
        Me.Panel8.BackColor = Color.Transparent
        Me.Panel8.BorderStyle = BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label119)
        Me.Panel8.Location = New Point(5, 82)
        Me.Panel8.Margin = New Padding(4, 3, 4, 3)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New Size(208, 67)
        Me.Panel8.TabIndex = 1753
        Me.Panel8.TabStop = True
        '
        'Label119
        '
        Me.Label119.BackColor = Color.Transparent
        Me.Label119.Font = New Font("Arial", 8.25!)
        Me.Label119.ForeColor = SystemColors.WindowText
        Me.Label119.Location = New Point(2, 5)
        Me.Label119.Margin = New Padding(4, 0, 4, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.RightToLeft = RightToLeft.No
        Me.Label119.Size = New Size(201, 35)
        Me.Label119.TabIndex = 400
        Me.Label119.Text = "(a) Name of covered individual(s)" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "First name, middle initial, last name"
        Me.Label119.TextAlign = ContentAlignment.TopCenter
        '
        'Panel12
        '
        Me.Panel12.BackColor = Color.Transparent
        Me.Panel12.BorderStyle = BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.txtL17_Name)
        Me.Panel12.Controls.Add(Me.Label123)
        Me.Panel12.Location = New Point(5, 149)
        Me.Panel12.Margin = New Padding(4, 3, 4, 3)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New Size(208, 37)
        Me.Panel12.TabIndex = 7
        Me.Panel12.TabStop = True
        '
        'txtL17_Name
        '
        Me.txtL17_Name.BackColor = Color.White
        Me.txtL17_Name.BorderStyle = BorderStyle.None
        Me.txtL17_Name.Cursor = Cursors.IBeam
        Me.txtL17_Name.Font = New Font("Courier New", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.txtL17_Name.ForeColor = SystemColors.WindowText
        Me.txtL17_Name.Location = New Point(2, 16)
        Me.txtL17_Name.Margin = New Padding(4, 3, 4, 3)
        Me.txtL17_Name.MaxLength = 47
        Me.txtL17_Name.Name = "txtL17_Name"
        Me.txtL17_Name.ReadOnly = True
        Me.txtL17_Name.RightToLeft = RightToLeft.No
        Me.txtL17_Name.Size = New Size(202, 14)
        Me.txtL17_Name.TabIndex = 16
        '
        'Label123
        '
        Me.Label123.BackColor = Color.Transparent
        Me.Label123.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = SystemColors.WindowText
        Me.Label123.Location = New Point(0, 0)
        Me.Label123.Margin = New Padding(4, 0, 4, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.RightToLeft = RightToLeft.No
        Me.Label123.Size = New Size(23, 16)
        Me.Label123.TabIndex = 476
        Me.Label123.Text = "23"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = SystemColors.ControlLight
        Me.TabPage1.Controls.Add(Me.Label41)
        Me.TabPage1.Controls.Add(Me.Label50)
        Me.TabPage1.Controls.Add(Me.pnDivider2)
        Me.TabPage1.Controls.Add(Me.pnDivider1)
        Me.TabPage1.Controls.Add(Me.txtRecipientNameFirst)
        Me.TabPage1.Controls.Add(Me.txtFilerName)
        Me.TabPage1.Controls.Add(Me.txtEmployerState)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.txtEmployerCity)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.txtEmployerName)
        Me.TabPage1.Controls.Add(Me.txtRecipientAddressLine1)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.Label45)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label34)
        Me.TabPage1.Controls.Add(Me.cboCountry)
        Me.TabPage1.Controls.Add(Me.txtFilerAddressLine2)
        Me.TabPage1.Controls.Add(Me.txtFederalNum)
        Me.TabPage1.Controls.Add(Me.Label47)
        Me.TabPage1.Controls.Add(Me.txtFilerAddressState)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.Label33)
        Me.TabPage1.Controls.Add(Me.txtFilerAddressZip)
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.txtFilerCity)
        Me.TabPage1.Controls.Add(Me.Label39)
        Me.TabPage1.Controls.Add(Me.txtFilerAddressLine1)
        Me.TabPage1.Controls.Add(Me.txtFilerPhone)
        Me.TabPage1.Controls.Add(Me.Label43)
        Me.TabPage1.Controls.Add(Me.Label44)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.txtEmployerPostal)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.txtEmployerStreet)
        Me.TabPage1.Controls.Add(Me.txtEmployerEin)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.txtReaserved)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.cbbCodeA)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.txtRecipientAddressState)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.txtRecipientAddressZip)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.txtRecipientAddressCity)
        Me.TabPage1.Controls.Add(Me.Label42)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.txtRecipientAddressLine2)
        Me.TabPage1.Controls.Add(Me.txtRecipientDob)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.txtTaxpayerNo)
        Me.TabPage1.Controls.Add(Me.Label37)
        Me.TabPage1.Controls.Add(Me.Label48)
        Me.TabPage1.Controls.Add(Me.Label49)
        Me.TabPage1.Controls.Add(Me.Label54)
        Me.TabPage1.Controls.Add(Me.txtRecipientNameMiddleInitial)
        Me.TabPage1.Controls.Add(Me.txtRecipientNameLast)
        Me.TabPage1.Controls.Add(Me.txtRecipientNameSuffix)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.Label40)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.Label46)
        Me.TabPage1.Controls.Add(Me.Label38)
        Me.TabPage1.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.ImeMode = ImeMode.NoControl
        Me.TabPage1.Location = New Point(4, 22)
        Me.TabPage1.Margin = New Padding(2, 4, 4, 3)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New Padding(4, 3, 4, 3)
        Me.TabPage1.Size = New Size(895, 454)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "                      Part I, II & III                           "
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = Color.Transparent
        Me.Label41.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = Color.Black
        Me.Label41.Location = New Point(18, 76)
        Me.Label41.Margin = New Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = RightToLeft.No
        Me.Label41.Size = New Size(201, 14)
        Me.Label41.TabIndex = 1497
        Me.Label41.Text = "Street address (including apartment no.)"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = Color.Transparent
        Me.Label50.Font = New Font("Arial", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = SystemColors.ControlText
        Me.Label50.Location = New Point(18, 34)
        Me.Label50.Margin = New Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = RightToLeft.No
        Me.Label50.Size = New Size(326, 14)
        Me.Label50.TabIndex = 1488
        Me.Label50.Text = "Name of responsible individual–First name, middle name, last name"
        '
        'pnDivider2
        '
        Me.pnDivider2.BackColor = Color.Transparent
        Me.pnDivider2.BorderStyle = BorderStyle.FixedSingle
        Me.pnDivider2.Location = New Point(5, 307)
        Me.pnDivider2.Margin = New Padding(4, 3, 4, 3)
        Me.pnDivider2.Name = "pnDivider2"
        Me.pnDivider2.Size = New Size(870, 2)
        Me.pnDivider2.TabIndex = 2012
        Me.pnDivider2.TabStop = True
        '
        'pnDivider1
        '
        Me.pnDivider1.BackColor = Color.Transparent
        Me.pnDivider1.BorderStyle = BorderStyle.FixedSingle
        Me.pnDivider1.Location = New Point(5, 179)
        Me.pnDivider1.Margin = New Padding(4, 3, 4, 3)
        Me.pnDivider1.Name = "pnDivider1"
        Me.pnDivider1.Size = New Size(870, 2)
        Me.pnDivider1.TabIndex = 2011
        Me.pnDivider1.TabStop = True
        '
        'txtRecipientNameFirst
        '
        Me.txtRecipientNameFirst.AcceptsReturn = True
        Me.txtRecipientNameFirst.BackColor = Color.White
        Me.txtRecipientNameFirst.BorderStyle = BorderStyle.None
        Me.txtRecipientNameFirst.Font = New Font("Courier New", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Me.txtRecipientNameFirst.ForeColor = SystemColors.WindowText
        Me.txtRecipientNameFirst.Location = New Point(7, 53)
        Me.txtRecipientNameFirst.Margin = New Padding(4, 3, 4, 3)
        Me.txtRecipientNameFirst.MaxLength = 40
        Me.txtRecipientNameFirst.Name = "txtRecipientNameFirst"
        Me.txtRecipientNameFirst.ReadOnly = True
        Me.txtRecipientNameFirst.RightToLeft = RightToLeft.No
        Me.txtRecipientNameFirst.Size = New Size(158, 14)
        Me.txtRecipientNameFirst.TabIndex = 2000
        '
        'txtFilerName
        '
        Me.txtFilerName.AcceptsReturn = True
        Me.txtFilerName.BackColor = Color.White
        Me.txtFilerName.BorderStyle = BorderStyle.None
        Me.txtFilerName.Font = New Font("Courier New", 9.0!)
        Me.txtFilerName.ForeColor = SystemColors.WindowText
        Me.txtFilerName.Location = New Point(7, 366)
        Me.txtFilerName.Margin = New Padding(4, 3, 4, 3)
        Me.txtFilerName.MaxLength = 40
        Me.txtFilerName.Name = "txtFilerName"
        Me.txtFilerName.ReadOnly = True
        Me.txtFilerName.RightToLeft = RightToLeft.No
        Me.txtFilerName.Size = New Size(400, 14)
        Me.txtFilerName.TabIndex = 8
        '
        'txtEmployerState
        '
        Me.txtEmployerState.AcceptsReturn = True
        Me.txtEmployerState.BackColor = Color.White
        Me.txtEmployerState.BorderStyle = BorderStyle.None
        Me.txtEmployerState.Font = New Font("Courier New", 9.0!)
        Me.txtEmployerState.ForeColor = SystemColors.WindowText
        Me.txtEmployerState.Location = New Point(425, 280)
        Me.txtEmployerState.Margin = New Padding(4, 3, 4, 3)
        Me.txtEmployerState.MaxLength = 24
        Me.txtEmployerState.Name = "txtEmployerState"
        Me.txtEmployerState.RightToLeft = RightToLeft.No
        Me.txtEmployerState.Size = New Size(192, 14)
        Me.txtEmployerState.TabIndex = 5
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = Color.Transparent
        Me.Label29.Font = New Font("Arial", 8.25!)
        Me.Label29.ForeColor = Color.Black
        Me.Label29.Location = New Point(437, 261)
        Me.Label29.Margin = New Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = RightToLeft.No
        Me.Label29.Size = New Size(90, 14)
        Me.Label29.TabIndex = 1529
        Me.Label29.Text = "State or province"
        '
        'txtEmployerCity
        '
        Me.txtEmployerCity.AcceptsReturn = True
        Me.txtEmployerCity.BackColor = Color.White
        Me.txtEmployerCity.BorderStyle = BorderStyle.None
        Me.txtEmployerCity.Font = New Font("Courier New", 9.0!)
        Me.txtEmployerCity.ForeColor = SystemColors.WindowText
        Me.txtEmployerCity.Location = New Point(250, 280)
        Me.txtEmployerCity.Margin = New Padding(4, 3, 4, 3)
        Me.txtEmployerCity.MaxLength = 29
        Me.txtEmployerCity.Name = "txtEmployerCity"
        Me.txtEmployerCity.RightToLeft = RightToLeft.No
        Me.txtEmployerCity.Size = New Size(158, 14)
        Me.txtEmployerCity.TabIndex = 4
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = Color.Transparent
        Me.Label25.Font = New Font("Arial", 8.25!)
        Me.Label25.ForeColor = Color.Black
        Me.Label25.Location = New Point(262, 261)
        Me.Label25.Margin = New Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = RightToLeft.No
        Me.Label25.Size = New Size(66, 14)
        Me.Label25.TabIndex = 1526
        Me.Label25.Text = "City or town"
        '
        'txtEmployerName
        '
        Me.txtEmployerName.AcceptsReturn = True
        Me.txtEmployerName.BackColor = Color.White
        Me.txtEmployerName.BorderStyle = BorderStyle.None
        Me.txtEmployerName.Font = New Font("Courier New", 9.0!)
        Me.txtEmployerName.ForeColor = SystemColors.WindowText
        Me.txtEmployerName.Location = New Point(7, 238)
        Me.txtEmployerName.Margin = New Padding(4, 3, 4, 3)
        Me.txtEmployerName.MaxLength = 40
        Me.txtEmployerName.Name = "txtEmployerName"
        Me.txtEmployerName.RightToLeft = RightToLeft.No
        Me.txtEmployerName.Size = New Size(400, 14)
        Me.txtEmployerName.TabIndex = 1
        '
        'txtRecipientAddressLine1
        '
        Me.txtRecipientAddressLine1.AcceptsReturn = True
        Me.txtRecipientAddressLine1.BackColor = Color.White
        Me.txtRecipientAddressLine1.BorderStyle = BorderStyle.None
        Me.txtRecipientAddressLine1.Font = New Font("Courier New", 9.0!)
        Me.txtRecipientAddressLine1.ForeColor = SystemColors.WindowText
        Me.txtRecipientAddressLine1.Location = New Point(7, 94)
        Me.txtRecipientAddressLine1.Margin = New Padding(4, 3, 4, 3)
        Me.txtRecipientAddressLine1.MaxLength = 40
        Me.txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        Me.txtRecipientAddressLine1.RightToLeft = RightToLeft.No
        Me.txtRecipientAddressLine1.Size = New Size(227, 14)
        Me.txtRecipientAddressLine1.TabIndex = 2006
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = Color.Transparent
        Me.Label19.Font = New Font("Arial", 8.25!)
        Me.Label19.ForeColor = SystemColors.ControlText
        Me.Label19.Location = New Point(20, 219)
        Me.Label19.Margin = New Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = RightToLeft.No
        Me.Label19.Size = New Size(80, 14)
        Me.Label19.TabIndex = 1517
        Me.Label19.Text = "Employer name"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = Color.Transparent
        Me.Label45.Font = New Font("Arial", 8.25!)
        Me.Label45.ForeColor = SystemColors.ControlText
        Me.Label45.Location = New Point(20, 348)
        Me.Label45.Margin = New Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = RightToLeft.No
        Me.Label45.Size = New Size(34, 14)
        Me.Label45.TabIndex = 1536
        Me.Label45.Text = "Name"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = Color.Transparent
        Me.Label23.Font = New Font("Arial", 8.25!)
        Me.Label23.ForeColor = Color.Black
        Me.Label23.Location = New Point(20, 261)
        Me.Label23.Margin = New Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = RightToLeft.No
        Me.Label23.Size = New Size(216, 14)
        Me.Label23.TabIndex = 1523
        Me.Label23.Text = "Street address (including room or suite no.)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = Color.Transparent
        Me.Label1.Font = New Font("Arial", 8.25!)
        Me.Label1.ForeColor = Color.Black
        Me.Label1.Location = New Point(262, 389)
        Me.Label1.Margin = New Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = RightToLeft.No
        Me.Label1.Size = New Size(66, 14)
        Me.Label1.TabIndex = 1545
        Me.Label1.Text = "City or town"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = Color.Transparent
        Me.Label34.Font = New Font("Arial", 8.25!)
        Me.Label34.ForeColor = Color.Black
        Me.Label34.Location = New Point(437, 389)
        Me.Label34.Margin = New Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = RightToLeft.No
        Me.Label34.Size = New Size(90, 14)
        Me.Label34.TabIndex = 1548
        Me.Label34.Text = "State or province"
        '
        'cboCountry
        '
        Me.cboCountry.BackColor = Color.White
        Me.cboCountry.DropDownStyle = ComboBoxStyle.DropDownList
        Me.cboCountry.DropDownWidth = 100
        Me.cboCountry.Font = New Font("Courier New", 9.0!)
        Me.cboCountry.ForeColor = SystemColors.WindowText
        Me.cboCountry.Location = New Point(632, 279)
        Me.cboCountry.Margin = New Padding(4, 3, 4, 3)
        Me.cboCountry.MaxDropDownItems = 15
        Me.cboCountry.Name = "cboCountry"
        Me.cboCountry.RightToLeft = RightToLeft.No
        Me.cboCountry.Size = New Size(145, 23)
        Me.cboCountry.TabIndex = 6
        '
        'txtFilerAddressLine2
        '
        Me.txtFilerAddressLine2.AcceptsReturn = True
        Me.txtFilerAddressLine2.BackColor = Color.White
        Me.txtFilerAddressLine2.BorderStyle = BorderStyle.None
        Me.txtFilerAddressLine2.Font = New Font("Courier New", 9.0!)
        Me.txtFilerAddressLine2.ForeColor = SystemColors.WindowText
        Me.txtFilerAddressLine2.Location = New Point(7, 427)
        Me.txtFilerAddressLine2.Margin = New Padding(4, 3, 4, 3)
        Me.txtFilerAddressLine2.MaxLength = 40
        Me.txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        Me.txtFilerAddressLine2.RightToLeft = RightToLeft.No
        Me.txtFilerAddressLine2.Size = New Size(227, 14)
        Me.txtFilerAddressLine2.TabIndex = 12
        '
        'txtFederalNum
        '
        Me.txtFederalNum.AcceptsReturn = True
        Me.txtFederalNum.BackColor = Color.White
        Me.txtFederalNum.BorderStyle = BorderStyle.None
        Me.txtFederalNum.Font = New Font("Courier New", 9.0!, FontStyle.Bold)
        Me.txtFederalNum.ForeColor = SystemColors.WindowText
        Me.txtFederalNum.Location = New Point(425, 366)
        Me.txtFederalNum.Margin = New Padding(4, 3, 4, 3)
        Me.txtFederalNum.MaxLength = 11
        Me.txtFederalNum.Name = "txtFederalNum"
        Me.txtFederalNum.ReadOnly = True
        Me.txtFederalNum.RightToLeft = RightToLeft.No
        Me.txtFederalNum.Size = New Size(192, 14)
        Me.txtFederalNum.TabIndex = 9
        Me.txtFederalNum.TextAlign = HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = Color.Transparent
        Me.Label47.Font = New Font("Arial", 8.25!)
        Me.Label47.ForeColor = SystemColors.ControlText
        Me.Label47.Location = New Point(437, 348)
        Me.Label47.Margin = New Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = RightToLeft.No
        Me.Label47.Size = New Size(179, 14)
        Me.Label47.TabIndex = 1553
        Me.Label47.Text = "Employer identification number (EIN)"
        '
        'txtFilerAddressState
        '
        Me.txtFilerAddressState.AcceptsReturn = True
        Me.txtFilerAddressState.BackColor = Color.White
        Me.txtFilerAddressState.BorderStyle = BorderStyle.None
        Me.txtFilerAddressState.Font = New Font("Courier New", 9.0!)
        Me.txtFilerAddressState.ForeColor = SystemColors.WindowText
        Me.txtFilerAddressState.Location = New Point(636, 407)
        Me.txtFilerAddressState.Margin = New Padding(4, 3, 4, 3)
        Me.txtFilerAddressState.MaxLength = 54
        Me.txtFilerAddressState.Name = "txtFilerAddressState"
        Me.txtFilerAddressState.ReadOnly = True
        Me.txtFilerAddressState.RightToLeft = RightToLeft.No
        Me.txtFilerAddressState.Size = New Size(233, 14)
        Me.txtFilerAddressState.TabIndex = 15
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = Color.Transparent
        Me.Label32.Font = New Font("Arial", 8.25!)
        Me.Label32.ForeColor = Color.Black
        Me.Label32.Location = New Point(647, 389)
        Me.Label32.Margin = New Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = RightToLeft.No
        Me.Label32.Size = New Size(193, 14)
        Me.Label32.TabIndex = 1551
        Me.Label32.Text = "Country and ZIP or foreign postal code"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = Color.Transparent
        Me.Label33.Font = New Font("Arial", 8.0!, FontStyle.Bold)
        Me.Label33.ForeColor = SystemColors.ControlText
    End Sub
End Class
