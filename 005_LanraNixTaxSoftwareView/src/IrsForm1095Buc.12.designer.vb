Partial Class IrsForm1095Buc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        Label33.Location = New Point(421, 389)
        Label33.Margin = New Padding(4, 0, 4, 0)
        Label33.Name = "Label33"
        Label33.RightToLeft = RightToLeft.No
        Label33.Size = New Size(19, 14)
        Label33.TabIndex = 1549
        Label33.Text = "21"
        '
        'txtFilerAddressZip
        '
        txtFilerAddressZip.AcceptsReturn = True
        txtFilerAddressZip.BackColor = Color.White
        txtFilerAddressZip.BorderStyle = BorderStyle.None
        txtFilerAddressZip.Font = New Font("Courier New", 9F)
        txtFilerAddressZip.ForeColor = SystemColors.WindowText
        txtFilerAddressZip.Location = New Point(425, 407)
        txtFilerAddressZip.Margin = New Padding(4, 3, 4, 3)
        txtFilerAddressZip.MaxLength = 54
        txtFilerAddressZip.Name = "txtFilerAddressZip"
        txtFilerAddressZip.ReadOnly = True
        txtFilerAddressZip.RightToLeft = RightToLeft.No
        txtFilerAddressZip.Size = New Size(192, 14)
        txtFilerAddressZip.TabIndex = 14
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.BackColor = Color.Transparent
        Label35.Font = New Font("Arial", 8.0!, FontStyle.Bold)
        Label35.ForeColor = SystemColors.ControlText
        Label35.Location = New Point(246, 389)
        Label35.Margin = New Padding(4, 0, 4, 0)
        Label35.Name = "Label35"
        Label35.RightToLeft = RightToLeft.No
        Label35.Size = New Size(19, 14)
        Label35.TabIndex = 1546
        Label35.Text = "20"
        '
        'txtFilerCity
        '
        txtFilerCity.AcceptsReturn = True
        txtFilerCity.BackColor = Color.White
        txtFilerCity.BorderStyle = BorderStyle.None
        txtFilerCity.Font = New Font("Courier New", 9F)
        txtFilerCity.ForeColor = SystemColors.WindowText
        txtFilerCity.Location = New Point(250, 407)
        txtFilerCity.Margin = New Padding(4, 3, 4, 3)
        txtFilerCity.MaxLength = 29
        txtFilerCity.Name = "txtFilerCity"
        txtFilerCity.ReadOnly = True
        txtFilerCity.RightToLeft = RightToLeft.No
        txtFilerCity.Size = New Size(158, 14)
        txtFilerCity.TabIndex = 13
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.BackColor = Color.Transparent
        Label39.Font = New Font("Arial", 8.25F)
        Label39.ForeColor = Color.Black
        Label39.Location = New Point(20, 389)
        Label39.Margin = New Padding(4, 0, 4, 0)
        Label39.Name = "Label39"
        Label39.RightToLeft = RightToLeft.No
        Label39.Size = New Size(216, 14)
        Label39.TabIndex = 1542
        Label39.Text = "Street address (including room or suite no.)"
        '
        'txtFilerAddressLine1
        '
        txtFilerAddressLine1.AcceptsReturn = True
        txtFilerAddressLine1.BackColor = Color.White
        txtFilerAddressLine1.BorderStyle = BorderStyle.None
        txtFilerAddressLine1.Font = New Font("Courier New", 9F)
        txtFilerAddressLine1.ForeColor = SystemColors.WindowText
        txtFilerAddressLine1.Location = New Point(7, 407)
        txtFilerAddressLine1.Margin = New Padding(4, 3, 4, 3)
        txtFilerAddressLine1.MaxLength = 40
        txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        txtFilerAddressLine1.RightToLeft = RightToLeft.No
        txtFilerAddressLine1.Size = New Size(227, 14)
        txtFilerAddressLine1.TabIndex = 11
        '
        'txtFilerPhone
        '
        txtFilerPhone.AcceptsReturn = True
        txtFilerPhone.BackColor = Color.White
        txtFilerPhone.BorderStyle = BorderStyle.None
        txtFilerPhone.Font = New Font("Courier New", 9F, FontStyle.Bold)
        txtFilerPhone.ForeColor = SystemColors.WindowText
        txtFilerPhone.Location = New Point(636, 366)
        txtFilerPhone.Margin = New Padding(4, 3, 4, 3)
        txtFilerPhone.MaxLength = 11
        txtFilerPhone.Name = "txtFilerPhone"
        txtFilerPhone.ReadOnly = True
        txtFilerPhone.RightToLeft = RightToLeft.No
        txtFilerPhone.Size = New Size(233, 14)
        txtFilerPhone.TabIndex = 10
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.BackColor = Color.Transparent
        Label43.Font = New Font("Arial", 8.25F)
        Label43.ForeColor = SystemColors.ControlText
        Label43.Location = New Point(647, 348)
        Label43.Margin = New Padding(4, 0, 4, 0)
        Label43.Name = "Label43"
        Label43.RightToLeft = RightToLeft.No
        Label43.Size = New Size(133, 14)
        Label43.TabIndex = 1538
        Label43.Text = "Contact telephone number"
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.BackColor = Color.Transparent
        Label44.Font = New Font("Arial", 8.0!, FontStyle.Bold)
        Label44.ForeColor = SystemColors.ControlText
        Label44.Location = New Point(4, 348)
        Label44.Margin = New Padding(4, 0, 4, 0)
        Label44.Name = "Label44"
        Label44.RightToLeft = RightToLeft.No
        Label44.Size = New Size(19, 14)
        Label44.TabIndex = 1537
        Label44.Text = "16"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.BackColor = Color.Transparent
        Label30.Font = New Font("Arial", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label30.ForeColor = Color.Black
        Label30.Location = New Point(4, 322)
        Label30.Margin = New Padding(4, 0, 4, 0)
        Label30.Name = "Label30"
        Label30.RightToLeft = RightToLeft.No
        Label30.Size = New Size(441, 18)
        Label30.TabIndex = 1534
        Label30.Text = "Part III:  Issuer or Other Coverage Provider (see instructions)"
        '
        'txtEmployerPostal
        '
        txtEmployerPostal.AcceptsReturn = True
        txtEmployerPostal.BackColor = Color.White
        txtEmployerPostal.BorderStyle = BorderStyle.None
        txtEmployerPostal.Font = New Font("Courier New", 9F)
        txtEmployerPostal.ForeColor = SystemColors.WindowText
        txtEmployerPostal.Location = New Point(782, 280)
        txtEmployerPostal.Margin = New Padding(4, 3, 4, 3)
        txtEmployerPostal.MaxLength = 15
        txtEmployerPostal.Name = "txtEmployerPostal"
        txtEmployerPostal.RightToLeft = RightToLeft.No
        txtEmployerPostal.Size = New Size(88, 14)
        txtEmployerPostal.TabIndex = 7
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.BackColor = Color.Transparent
        Label27.Font = New Font("Arial", 8.25F)
        Label27.ForeColor = Color.Black
        Label27.Location = New Point(647, 261)
        Label27.Margin = New Padding(4, 0, 4, 0)
        Label27.Name = "Label27"
        Label27.RightToLeft = RightToLeft.No
        Label27.Size = New Size(193, 14)
        Label27.TabIndex = 1532
        Label27.Text = "Country and ZIP or foreign postal code"
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.BackColor = Color.Transparent
        Label28.Font = New Font("Arial", 8.0!, FontStyle.Bold)
        Label28.ForeColor = SystemColors.ControlText
        Label28.Location = New Point(421, 261)
        Label28.Margin = New Padding(4, 0, 4, 0)
        Label28.Name = "Label28"
        Label28.RightToLeft = RightToLeft.No
        Label28.Size = New Size(19, 14)
        Label28.TabIndex = 1530
        Label28.Text = "14"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.BackColor = Color.Transparent
        Label24.Font = New Font("Arial", 8.0!, FontStyle.Bold)
        Label24.ForeColor = SystemColors.ControlText
        Label24.Location = New Point(246, 261)
        Label24.Margin = New Padding(4, 0, 4, 0)
        Label24.Name = "Label24"
        Label24.RightToLeft = RightToLeft.No
        Label24.Size = New Size(19, 14)
        Label24.TabIndex = 1527
        Label24.Text = "13"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.BackColor = Color.Transparent
        Label22.Font = New Font("Arial", 8.0!, FontStyle.Bold)
        Label22.ForeColor = SystemColors.ControlText
        Label22.Location = New Point(4, 261)
        Label22.Margin = New Padding(4, 0, 4, 0)
        Label22.Name = "Label22"
        Label22.RightToLeft = RightToLeft.No
        Label22.Size = New Size(19, 14)
        Label22.TabIndex = 1524
        Label22.Text = "12"
        '
        'txtEmployerStreet
        '
        txtEmployerStreet.AcceptsReturn = True
        txtEmployerStreet.BackColor = Color.White
        txtEmployerStreet.BorderStyle = BorderStyle.None
        txtEmployerStreet.Font = New Font("Courier New", 9F)
        txtEmployerStreet.ForeColor = SystemColors.WindowText
        txtEmployerStreet.Location = New Point(7, 280)
        txtEmployerStreet.Margin = New Padding(4, 3, 4, 3)
        txtEmployerStreet.MaxLength = 39
        txtEmployerStreet.Name = "txtEmployerStreet"
        txtEmployerStreet.RightToLeft = RightToLeft.No
        txtEmployerStreet.Size = New Size(227, 14)
        txtEmployerStreet.TabIndex = 3
        '
        'txtEmployerEin
        '
        txtEmployerEin.AcceptsReturn = True
        txtEmployerEin.BackColor = Color.White
        txtEmployerEin.BorderStyle = BorderStyle.None
        txtEmployerEin.Font = New Font("Courier New", 9F, FontStyle.Bold)
        txtEmployerEin.ForeColor = SystemColors.WindowText
        txtEmployerEin.Location = New Point(636, 238)
        txtEmployerEin.Margin = New Padding(4, 3, 4, 3)
        txtEmployerEin.MaxLength = 10
        txtEmployerEin.Name = "txtEmployerEin"
        txtEmployerEin.RightToLeft = RightToLeft.No
        txtEmployerEin.Size = New Size(233, 14)
        txtEmployerEin.TabIndex = 2
        txtEmployerEin.TextAlign = HorizontalAlignment.Center
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.BackColor = Color.Transparent
        Label21.Font = New Font("Arial", 8.25F)
        Label21.ForeColor = SystemColors.ControlText
        Label21.Location = New Point(647, 219)
        Label21.Margin = New Padding(4, 0, 4, 0)
        Label21.Name = "Label21"
        Label21.RightToLeft = RightToLeft.No
        Label21.Size = New Size(179, 14)
        Label21.TabIndex = 1519
        Label21.Text = "Employer identification number (EIN)"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.BackColor = Color.Transparent
        Label18.Font = New Font("Arial", 8.0!, FontStyle.Bold)
        Label18.ForeColor = SystemColors.ControlText
        Label18.Location = New Point(4, 219)
        Label18.Margin = New Padding(4, 0, 4, 0)
        Label18.Name = "Label18"
        Label18.RightToLeft = RightToLeft.No
        Label18.Size = New Size(19, 14)
        Label18.TabIndex = 1518
        Label18.Text = "10"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.BackColor = Color.Transparent
        Label17.Font = New Font("Arial", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label17.ForeColor = Color.Black
        Label17.Location = New Point(4, 195)
        Label17.Margin = New Padding(4, 0, 4, 0)
        Label17.Name = "Label17"
        Label17.RightToLeft = RightToLeft.No
        Label17.Size = New Size(596, 18)
        Label17.TabIndex = 1515
        Label17.Text = "Part II:  Information About Certain Employer-Sponsored Coverage (see instructions)" &
    ""
        '
        'Label15
        '
        Label15.BackColor = Color.Transparent
        Label15.Font = New Font("Arial", 8.0!, FontStyle.Bold)
        Label15.ForeColor = SystemColors.ControlText
        Label15.Location = New Point(635, 133)
        Label15.Margin = New Padding(4, 0, 4, 0)
        Label15.Name = "Label15"
        Label15.RightToLeft = RightToLeft.No
        Label15.Size = New Size(12, 15)
        Label15.TabIndex = 1514
        Label15.Text = "9"
        '
        'txtReaserved
        '
        txtReaserved.AcceptsReturn = True
        txtReaserved.BackColor = Color.LightGray
        txtReaserved.BorderStyle = BorderStyle.None
        txtReaserved.Enabled = False
        txtReaserved.Font = New Font("Arial", 9F)
        txtReaserved.ForeColor = SystemColors.WindowText
        txtReaserved.Location = New Point(636, 148)
        txtReaserved.Margin = New Padding(4, 3, 4, 3)
        txtReaserved.MaxLength = 54
        txtReaserved.Name = "txtReaserved"
        txtReaserved.RightToLeft = RightToLeft.No
        txtReaserved.Size = New Size(233, 14)
        txtReaserved.TabIndex = 1512
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.BackColor = Color.Transparent
        Label16.Font = New Font("Arial", 8.25F)
        Label16.ForeColor = Color.Black
        Label16.Location = New Point(647, 133)
        Label16.Margin = New Padding(4, 0, 4, 0)
        Label16.Name = "Label16"
        Label16.RightToLeft = RightToLeft.No
        Label16.Size = New Size(54, 14)
        Label16.TabIndex = 1513
        Label16.Text = "Reserved"
        '
        'cbbCodeA
        '
        cbbCodeA.BackColor = Color.White
        cbbCodeA.DropDownStyle = ComboBoxStyle.DropDownList
        cbbCodeA.DropDownWidth = 100
        cbbCodeA.Font = New Font("Courier New", 9F)
        cbbCodeA.ForeColor = SystemColors.WindowText
        cbbCodeA.Location = New Point(244, 139)
        cbbCodeA.Margin = New Padding(4, 3, 4, 3)
        cbbCodeA.Name = "cbbCodeA"
        cbbCodeA.RightToLeft = RightToLeft.No
        cbbCodeA.Size = New Size(373, 23)
        cbbCodeA.TabIndex = 0
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.BackColor = Color.Transparent
        Label13.Font = New Font("Arial", 8.0!, FontStyle.Bold)
        Label13.ForeColor = SystemColors.ControlText
        Label13.Location = New Point(6, 137)
        Label13.Margin = New Padding(4, 0, 4, 0)
        Label13.Name = "Label13"
        Label13.RightToLeft = RightToLeft.No
        Label13.Size = New Size(13, 14)
        Label13.TabIndex = 1510
        Label13.Text = "8"
        '
        'Label14
        '
        Label14.BackColor = Color.Transparent
        Label14.Font = New Font("Arial", 8.25F)
        Label14.ForeColor = Color.Black
        Label14.Location = New Point(21, 138)
        Label14.Margin = New Padding(4, 0, 4, 0)
        Label14.Name = "Label14"
        Label14.RightToLeft = RightToLeft.No
        Label14.Size = New Size(220, 35)
        Label14.TabIndex = 1509
        Label14.Text = "Enter letter identifying Origin of the Health Coverage (see instructions for codes" &
    "): "
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.BackColor = Color.Transparent
        Label11.Font = New Font("Arial", 8.0!, FontStyle.Bold)
        Label11.ForeColor = SystemColors.ControlText
        Label11.Location = New Point(635, 76)
        Label11.Margin = New Padding(4, 0, 4, 0)
        Label11.Name = "Label11"
        Label11.RightToLeft = RightToLeft.No
        Label11.Size = New Size(13, 14)
        Label11.TabIndex = 1508
        Label11.Text = "7"
        '
        'txtRecipientAddressState
        '
        txtRecipientAddressState.AcceptsReturn = True
        txtRecipientAddressState.BackColor = Color.White
        txtRecipientAddressState.BorderStyle = BorderStyle.None
        txtRecipientAddressState.Font = New Font("Courier New", 9F)
        txtRecipientAddressState.ForeColor = SystemColors.WindowText
        txtRecipientAddressState.Location = New Point(636, 94)
        txtRecipientAddressState.Margin = New Padding(4, 3, 4, 3)
        txtRecipientAddressState.MaxLength = 54
        txtRecipientAddressState.Name = "txtRecipientAddressState"
        txtRecipientAddressState.ReadOnly = True
        txtRecipientAddressState.RightToLeft = RightToLeft.No
        txtRecipientAddressState.Size = New Size(233, 14)
        txtRecipientAddressState.TabIndex = 2010
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.BackColor = Color.Transparent
        Label12.Font = New Font("Arial", 8.25F)
        Label12.ForeColor = Color.Black
        Label12.Location = New Point(647, 76)
        Label12.Margin = New Padding(4, 0, 4, 0)
        Label12.Name = "Label12"
        Label12.RightToLeft = RightToLeft.No
        Label12.Size = New Size(193, 14)
        Label12.TabIndex = 1507
        Label12.Text = "Country and ZIP or foreign postal code"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.BackColor = Color.Transparent
        Label10.Font = New Font("Arial", 8.0!, FontStyle.Bold)
        Label10.ForeColor = SystemColors.ControlText
        Label10.Location = New Point(424, 76)
        Label10.Margin = New Padding(4, 0, 4, 0)
        Label10.Name = "Label10"
        Label10.RightToLeft = RightToLeft.No
        Label10.Size = New Size(13, 14)
        Label10.TabIndex = 1505
        Label10.Text = "6"
        '
        'txtRecipientAddressZip
        '
        txtRecipientAddressZip.AcceptsReturn = True
        txtRecipientAddressZip.BackColor = Color.White
        txtRecipientAddressZip.BorderStyle = BorderStyle.None
        txtRecipientAddressZip.Font = New Font("Courier New", 9F)
        txtRecipientAddressZip.ForeColor = SystemColors.WindowText
        txtRecipientAddressZip.Location = New Point(425, 94)
        txtRecipientAddressZip.Margin = New Padding(4, 3, 4, 3)
        txtRecipientAddressZip.MaxLength = 54
        txtRecipientAddressZip.Name = "txtRecipientAddressZip"
        txtRecipientAddressZip.ReadOnly = True
        txtRecipientAddressZip.RightToLeft = RightToLeft.No
        txtRecipientAddressZip.Size = New Size(192, 14)
        txtRecipientAddressZip.TabIndex = 2009
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.BackColor = Color.Transparent
        Label9.Font = New Font("Arial", 8.25F)
        Label9.ForeColor = Color.Black
        Label9.Location = New Point(436, 76)
        Label9.Margin = New Padding(4, 0, 4, 0)
        Label9.Name = "Label9"
        Label9.RightToLeft = RightToLeft.No
        Label9.Size = New Size(90, 14)
        Label9.TabIndex = 1504
        Label9.Text = "State or province"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = Color.Transparent
        Label3.Font = New Font("Arial", 8.0!, FontStyle.Bold)
        Label3.ForeColor = SystemColors.ControlText
        Label3.Location = New Point(246, 76)
        Label3.Margin = New Padding(4, 0, 4, 0)
        Label3.Name = "Label3"
        Label3.RightToLeft = RightToLeft.No
        Label3.Size = New Size(13, 14)
        Label3.TabIndex = 1502
        Label3.Text = "5"
        '
        'txtRecipientAddressCity
        '
        txtRecipientAddressCity.AcceptsReturn = True
        txtRecipientAddressCity.BackColor = Color.White
        txtRecipientAddressCity.BorderStyle = BorderStyle.None
        txtRecipientAddressCity.Font = New Font("Courier New", 9F)
        txtRecipientAddressCity.ForeColor = SystemColors.WindowText
        txtRecipientAddressCity.Location = New Point(250, 94)
        txtRecipientAddressCity.Margin = New Padding(4, 3, 4, 3)
        txtRecipientAddressCity.MaxLength = 54
        txtRecipientAddressCity.Name = "txtRecipientAddressCity"
        txtRecipientAddressCity.ReadOnly = True
        txtRecipientAddressCity.RightToLeft = RightToLeft.No
        txtRecipientAddressCity.Size = New Size(158, 14)
        txtRecipientAddressCity.TabIndex = 2008
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.BackColor = Color.Transparent
        Label42.Font = New Font("Arial", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label42.ForeColor = Color.Black
        Label42.Location = New Point(258, 76)
        Label42.Margin = New Padding(4, 0, 4, 0)
        Label42.Name = "Label42"
        Label42.RightToLeft = RightToLeft.No
        Label42.Size = New Size(66, 14)
        Label42.TabIndex = 1501
        Label42.Text = "City or town"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.BackColor = Color.Transparent
        Label7.Font = New Font("Arial", 8.0!, FontStyle.Bold)
        Label7.ForeColor = SystemColors.ControlText
        Label7.Location = New Point(6, 76)
        Label7.Margin = New Padding(4, 0, 4, 0)
        Label7.Name = "Label7"
        Label7.RightToLeft = RightToLeft.No
        Label7.Size = New Size(13, 14)
        Label7.TabIndex = 1499
        Label7.Text = "4"
        '
        'txtRecipientAddressLine2
        '
        txtRecipientAddressLine2.AcceptsReturn = True
        txtRecipientAddressLine2.BackColor = Color.White
        txtRecipientAddressLine2.BorderStyle = BorderStyle.None
        txtRecipientAddressLine2.Font = New Font("Courier New", 9F)
        txtRecipientAddressLine2.ForeColor = SystemColors.WindowText
        txtRecipientAddressLine2.Location = New Point(7, 114)
        txtRecipientAddressLine2.Margin = New Padding(4, 3, 4, 3)
        txtRecipientAddressLine2.MaxLength = 40
        txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        txtRecipientAddressLine2.RightToLeft = RightToLeft.No
        txtRecipientAddressLine2.Size = New Size(227, 14)
        txtRecipientAddressLine2.TabIndex = 2007
        '
        'txtRecipientDob
        '
        txtRecipientDob.AcceptsReturn = True
        txtRecipientDob.BackColor = Color.White
        txtRecipientDob.BorderStyle = BorderStyle.None
        txtRecipientDob.Font = New Font("Courier New", 9F, FontStyle.Bold)
        txtRecipientDob.ForeColor = SystemColors.WindowText
        txtRecipientDob.Location = New Point(636, 53)
        txtRecipientDob.Margin = New Padding(4, 3, 4, 3)
        txtRecipientDob.MaxLength = 10
        txtRecipientDob.Name = "txtRecipientDob"
        txtRecipientDob.RightToLeft = RightToLeft.No
        txtRecipientDob.Size = New Size(233, 14)
        txtRecipientDob.TabIndex = 2005
        txtRecipientDob.TextAlign = HorizontalAlignment.Center
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.BackColor = Color.Transparent
        Label5.Font = New Font("Arial", 8.0!, FontStyle.Bold)
        Label5.ForeColor = SystemColors.ControlText
        Label5.Location = New Point(634, 34)
        Label5.Margin = New Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.RightToLeft = RightToLeft.No
        Label5.Size = New Size(13, 14)
        Label5.TabIndex = 1494
        Label5.Text = "3"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = Color.Transparent
        Label6.Font = New Font("Arial", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label6.ForeColor = SystemColors.ControlText
        Label6.Location = New Point(645, 34)
        Label6.Margin = New Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.RightToLeft = RightToLeft.No
        Label6.Size = New Size(240, 14)
        Label6.TabIndex = 1493
        Label6.Text = "Date of birth (if SSN or other TIN is not available)"
        '
        'txtTaxpayerNo
        '
        txtTaxpayerNo.AcceptsReturn = True
        txtTaxpayerNo.BackColor = Color.White
        txtTaxpayerNo.BorderStyle = BorderStyle.None
        txtTaxpayerNo.Font = New Font("Courier New", 9F, FontStyle.Bold)
        txtTaxpayerNo.ForeColor = SystemColors.WindowText
        txtTaxpayerNo.Location = New Point(425, 53)
        txtTaxpayerNo.Margin = New Padding(4, 3, 4, 3)
        txtTaxpayerNo.MaxLength = 11
        txtTaxpayerNo.Name = "txtTaxpayerNo"
        txtTaxpayerNo.ReadOnly = True
        txtTaxpayerNo.RightToLeft = RightToLeft.No
        txtTaxpayerNo.Size = New Size(192, 14)
        txtTaxpayerNo.TabIndex = 2004
        txtTaxpayerNo.TextAlign = HorizontalAlignment.Center
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.BackColor = Color.Transparent
        Label37.Font = New Font("Arial", 8.0!, FontStyle.Bold)
        Label37.ForeColor = SystemColors.ControlText
        Label37.Location = New Point(424, 34)
        Label37.Margin = New Padding(4, 0, 4, 0)
        Label37.Name = "Label37"
        Label37.RightToLeft = RightToLeft.No
        Label37.Size = New Size(13, 14)
        Label37.TabIndex = 1491
        Label37.Text = "2"
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.BackColor = Color.Transparent
        Label48.Font = New Font("Arial", 6.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label48.ForeColor = SystemColors.ControlText
        Label48.Location = New Point(436, 36)
        Label48.Margin = New Padding(4, 0, 4, 0)
        Label48.Name = "Label48"
        Label48.RightToLeft = RightToLeft.No
        Label48.Size = New Size(182, 12)
        Label48.TabIndex = 1490
        Label48.Text = "Social security number (SSN) or other TIN"
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.BackColor = Color.Transparent
        Label49.Font = New Font("Arial", 8.0!, FontStyle.Bold)
        Label49.ForeColor = SystemColors.ControlText
        Label49.Location = New Point(6, 34)
        Label49.Margin = New Padding(4, 0, 4, 0)
        Label49.Name = "Label49"
        Label49.RightToLeft = RightToLeft.No
        Label49.Size = New Size(13, 14)
        Label49.TabIndex = 1489
        Label49.Text = "1"
        '
        'Label54
        '
        Label54.AutoSize = True
        Label54.BackColor = Color.Transparent
        Label54.Font = New Font("Arial", 11.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label54.ForeColor = Color.Black
        Label54.Location = New Point(4, 7)
        Label54.Margin = New Padding(4, 0, 4, 0)
        Label54.Name = "Label54"
        Label54.RightToLeft = RightToLeft.No
        Label54.Size = New Size(219, 18)
        Label54.TabIndex = 1487
        Label54.Text = "Part I:  Responsible Individual"
        '
        'txtRecipientNameMiddleInitial
        '
        txtRecipientNameMiddleInitial.AcceptsReturn = True
        txtRecipientNameMiddleInitial.BackColor = Color.White
        txtRecipientNameMiddleInitial.BorderStyle = BorderStyle.None
        txtRecipientNameMiddleInitial.Font = New Font("Courier New", 9F)
        txtRecipientNameMiddleInitial.ForeColor = SystemColors.WindowText
        txtRecipientNameMiddleInitial.Location = New Point(168, 53)
        txtRecipientNameMiddleInitial.Margin = New Padding(4, 3, 4, 3)
        txtRecipientNameMiddleInitial.MaxLength = 1
        txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        txtRecipientNameMiddleInitial.ReadOnly = True
        txtRecipientNameMiddleInitial.RightToLeft = RightToLeft.No
        txtRecipientNameMiddleInitial.Size = New Size(23, 14)
        txtRecipientNameMiddleInitial.TabIndex = 2001
        txtRecipientNameMiddleInitial.TextAlign = HorizontalAlignment.Center
        '
        'txtRecipientNameLast
        '
        txtRecipientNameLast.AcceptsReturn = True
        txtRecipientNameLast.BackColor = Color.White
        txtRecipientNameLast.BorderStyle = BorderStyle.None
        txtRecipientNameLast.Font = New Font("Courier New", 9F)
        txtRecipientNameLast.ForeColor = SystemColors.WindowText
        txtRecipientNameLast.Location = New Point(194, 53)
        txtRecipientNameLast.Margin = New Padding(4, 3, 4, 3)
        txtRecipientNameLast.MaxLength = 40
        txtRecipientNameLast.Name = "txtRecipientNameLast"
        txtRecipientNameLast.ReadOnly = True
        txtRecipientNameLast.RightToLeft = RightToLeft.No
        txtRecipientNameLast.Size = New Size(214, 14)
        txtRecipientNameLast.TabIndex = 2002
        '
        'txtRecipientNameSuffix
        '
        txtRecipientNameSuffix.AcceptsReturn = True
        txtRecipientNameSuffix.BackColor = Color.White
        txtRecipientNameSuffix.BorderStyle = BorderStyle.None
        txtRecipientNameSuffix.Font = New Font("Courier New", 9F)
        txtRecipientNameSuffix.ForeColor = SystemColors.WindowText
        txtRecipientNameSuffix.Location = New Point(372, 26)
        txtRecipientNameSuffix.Margin = New Padding(4, 3, 4, 3)
        txtRecipientNameSuffix.MaxLength = 3
        txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        txtRecipientNameSuffix.ReadOnly = True
        txtRecipientNameSuffix.RightToLeft = RightToLeft.No
        txtRecipientNameSuffix.Size = New Size(23, 14)
        txtRecipientNameSuffix.TabIndex = 2003
        txtRecipientNameSuffix.TabStop = False
        txtRecipientNameSuffix.TextAlign = HorizontalAlignment.Center
        txtRecipientNameSuffix.Visible = False
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.BackColor = Color.Transparent
        Label20.Font = New Font("Arial", 8.0!, FontStyle.Bold)
        Label20.ForeColor = SystemColors.ControlText
        Label20.Location = New Point(631, 219)
        Label20.Margin = New Padding(4, 0, 4, 0)
        Label20.Name = "Label20"
        Label20.RightToLeft = RightToLeft.No
        Label20.Size = New Size(18, 14)
        Label20.TabIndex = 1520
        Label20.Text = "11"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.BackColor = Color.Transparent
        Label26.Font = New Font("Arial", 8.0!, FontStyle.Bold)
        Label26.ForeColor = SystemColors.ControlText
        Label26.Location = New Point(631, 261)
        Label26.Margin = New Padding(4, 0, 4, 0)
        Label26.Name = "Label26"
        Label26.RightToLeft = RightToLeft.No
        Label26.Size = New Size(19, 14)
        Label26.TabIndex = 1533
        Label26.Text = "15"
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.BackColor = Color.Transparent
        Label40.Font = New Font("Arial", 8.0!, FontStyle.Bold)
        Label40.ForeColor = SystemColors.ControlText
        Label40.Location = New Point(631, 348)
        Label40.Margin = New Padding(4, 0, 4, 0)
        Label40.Name = "Label40"
        Label40.RightToLeft = RightToLeft.No
        Label40.Size = New Size(19, 14)
        Label40.TabIndex = 1539
        Label40.Text = "18"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.BackColor = Color.Transparent
        Label31.Font = New Font("Arial", 8.0!, FontStyle.Bold)
        Label31.ForeColor = SystemColors.ControlText
        Label31.Location = New Point(631, 389)
        Label31.Margin = New Padding(4, 0, 4, 0)
        Label31.Name = "Label31"
        Label31.RightToLeft = RightToLeft.No
        Label31.Size = New Size(19, 14)
        Label31.TabIndex = 1552
        Label31.Text = "22"
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.BackColor = Color.Transparent
        Label46.Font = New Font("Arial", 8.0!, FontStyle.Bold)
        Label46.ForeColor = SystemColors.ControlText
        Label46.Location = New Point(421, 348)
        Label46.Margin = New Padding(4, 0, 4, 0)
        Label46.Name = "Label46"
        Label46.RightToLeft = RightToLeft.No
        Label46.Size = New Size(19, 14)
        Label46.TabIndex = 1554
        Label46.Text = "17"
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.BackColor = Color.Transparent
        Label38.Font = New Font("Arial", 8.0!, FontStyle.Bold)
        Label38.ForeColor = SystemColors.ControlText
        Label38.Location = New Point(4, 389)
        Label38.Margin = New Padding(4, 0, 4, 0)
        Label38.Name = "Label38"
        Label38.RightToLeft = RightToLeft.No
        Label38.Size = New Size(19, 14)
        Label38.TabIndex = 1543
        Label38.Text = "19"
        '
        'TabControl1
        '
        TabControl1.Controls.Add(TabPage1)
        TabControl1.Controls.Add(TabPage2)
        TabControl1.Controls.Add(TabPage3)
        TabControl1.Font = New Font("Segoe UI", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TabControl1.ItemSize = New Size(250, 18)
        TabControl1.Location = New Point(5, 60)
        TabControl1.Margin = New Padding(4, 3, 4, 3)
        TabControl1.Name = "TabControl1"
        TabControl1.SelectedIndex = 0
        TabControl1.Size = New Size(903, 480)
        TabControl1.SizeMode = TabSizeMode.Fixed
        TabControl1.TabIndex = 1860
        '
        'TabPage3
        '
        TabPage3.BackColor = SystemColors.ControlLight
        TabPage3.Controls.Add(Panel271)
        TabPage3.Controls.Add(Panel268)
        TabPage3.Controls.Add(Panel260)
        TabPage3.Controls.Add(Panel266)
        TabPage3.Controls.Add(Panel259)
        TabPage3.Controls.Add(Panel261)
        TabPage3.Controls.Add(Panel262)
        TabPage3.Controls.Add(Panel263)
        TabPage3.Controls.Add(Panel264)
        TabPage3.Controls.Add(Panel265)
        TabPage3.Controls.Add(Panel267)
        TabPage3.Controls.Add(Panel269)
        TabPage3.Controls.Add(Panel270)
        TabPage3.Controls.Add(Panel256)
        TabPage3.Controls.Add(Panel257)
        TabPage3.Controls.Add(Panel272)
        TabPage3.Controls.Add(Panel372)
        TabPage3.Controls.Add(Panel374)
        TabPage3.Controls.Add(Panel373)
        TabPage3.Controls.Add(Panel275)
        TabPage3.Controls.Add(Label93)
        TabPage3.Controls.Add(Panel281)
        TabPage3.Controls.Add(Panel282)
        TabPage3.Controls.Add(Panel283)
        TabPage3.Controls.Add(Panel284)
        TabPage3.Controls.Add(Panel285)
        TabPage3.Controls.Add(Panel286)
        TabPage3.Controls.Add(Panel287)
        TabPage3.Controls.Add(Panel288)
        TabPage3.Controls.Add(Panel289)
        TabPage3.Controls.Add(Panel290)
        TabPage3.Controls.Add(Panel291)
    End Sub

End Class
