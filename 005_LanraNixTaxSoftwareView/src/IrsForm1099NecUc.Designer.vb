Partial Class IrsForm1099NecUc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IrsForm1099NecUc))
        Me.chkIsCorrected = New System.Windows.Forms.CheckBox()
        Me.chkIsVoid = New System.Windows.Forms.CheckBox()
        Me.txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameLast = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Me.txtStateIncome2 = New System.Windows.Forms.TextBox()
        Me.txtStateIncome1 = New System.Windows.Forms.TextBox()
        Me.txtStateId2 = New System.Windows.Forms.TextBox()
        Me.txtStateCode2 = New System.Windows.Forms.TextBox()
        Me.txtStateTaxWithheld1 = New System.Windows.Forms.TextBox()
        Me.txtStateId1 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.txtFilerPhone = New System.Windows.Forms.TextBox()
        Me.txtFilerFederalTaxId = New System.Windows.Forms.TextBox()
        Me.txtRecipientTaxId = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressCityStateCountryPostalCode = New System.Windows.Forms.TextBox()
        Me.txtStateTaxWithheld2 = New System.Windows.Forms.TextBox()
        Me.txtStateCode1 = New System.Windows.Forms.TextBox()
        Me.lblCalvitroMsg = New System.Windows.Forms.Label()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.lblClientId = New System.Windows.Forms.Label()
        Me.lbId = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtFilerEntityName1 = New System.Windows.Forms.TextBox()
        Me.txtFilerEntityName2 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PnlVertical3 = New System.Windows.Forms.Panel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtCompanyName = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.txtAccountNumber = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.chkIsSecondTaxIdNotice = New System.Windows.Forms.CheckBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label24_9 = New System.Windows.Forms.Label()
        Me.Label24_11 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.txtNonEmployeeCompensation = New System.Windows.Forms.TextBox()
        Me.Label24_12 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.chkHasPayerMadeDirectSalesGt5000 = New System.Windows.Forms.CheckBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.txtFederalTaxWithheld = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label24_8 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label24_14 = New System.Windows.Forms.Label()
        Me.Label24_13 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.txtYear = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbNotice = New System.Windows.Forms.Label()
        Me.pnlFilingDirect = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.chkStateFiling2 = New System.Windows.Forms.CheckBox()
        Me.chkStateFiling1 = New System.Windows.Forms.CheckBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.pnlFilingDirect.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.SuspendLayout()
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
        Me.chkIsCorrected.TabIndex = 285
        Me.chkIsCorrected.TabStop = False
        Me.chkIsCorrected.UseVisualStyleBackColor = True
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
        Me.chkIsVoid.TabIndex = 284
        Me.chkIsVoid.TabStop = False
        Me.chkIsVoid.UseVisualStyleBackColor = True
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
        Me.txtRecipientNameMiddleInitial.MaxLength = 1
        Me.txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        Me.txtRecipientNameMiddleInitial.ReadOnly = True
        Me.txtRecipientNameMiddleInitial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientNameMiddleInitial.Size = New System.Drawing.Size(20, 14)
        Me.txtRecipientNameMiddleInitial.TabIndex = 163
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
        Me.txtRecipientNameLast.MaxLength = 40
        Me.txtRecipientNameLast.Name = "txtRecipientNameLast"
        Me.txtRecipientNameLast.ReadOnly = True
        Me.txtRecipientNameLast.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientNameLast.Size = New System.Drawing.Size(139, 14)
        Me.txtRecipientNameLast.TabIndex = 164
        Me.txtRecipientNameLast.TabStop = False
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
        Me.txtRecipientNameFirst.MaxLength = 40
        Me.txtRecipientNameFirst.Name = "txtRecipientNameFirst"
        Me.txtRecipientNameFirst.ReadOnly = True
        Me.txtRecipientNameFirst.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientNameFirst.Size = New System.Drawing.Size(120, 14)
        Me.txtRecipientNameFirst.TabIndex = 162
        Me.txtRecipientNameFirst.TabStop = False
        '
        'txtRecipientNameSuffix
        '
        Me.txtRecipientNameSuffix.AcceptsReturn = True
        Me.txtRecipientNameSuffix.BackColor = System.Drawing.Color.White
        Me.txtRecipientNameSuffix.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientNameSuffix.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientNameSuffix.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientNameSuffix.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientNameSuffix.Location = New System.Drawing.Point(290, 19)
        Me.txtRecipientNameSuffix.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientNameSuffix.MaxLength = 3
        Me.txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        Me.txtRecipientNameSuffix.ReadOnly = True
        Me.txtRecipientNameSuffix.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientNameSuffix.Size = New System.Drawing.Size(24, 14)
        Me.txtRecipientNameSuffix.TabIndex = 165
        Me.txtRecipientNameSuffix.TabStop = False
        Me.txtRecipientNameSuffix.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStateIncome2
        '
        Me.txtStateIncome2.AcceptsReturn = True
        Me.txtStateIncome2.BackColor = System.Drawing.Color.White
        Me.txtStateIncome2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateIncome2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateIncome2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateIncome2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateIncome2.Location = New System.Drawing.Point(729, 390)
        Me.txtStateIncome2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStateIncome2.MaxLength = 13
        Me.txtStateIncome2.Name = "txtStateIncome2"
        Me.txtStateIncome2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateIncome2.Size = New System.Drawing.Size(122, 14)
        Me.txtStateIncome2.TabIndex = 25
        Me.txtStateIncome2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStateIncome1
        '
        Me.txtStateIncome1.AcceptsReturn = True
        Me.txtStateIncome1.BackColor = System.Drawing.Color.White
        Me.txtStateIncome1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateIncome1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateIncome1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateIncome1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateIncome1.Location = New System.Drawing.Point(729, 374)
        Me.txtStateIncome1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStateIncome1.MaxLength = 13
        Me.txtStateIncome1.Name = "txtStateIncome1"
        Me.txtStateIncome1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateIncome1.Size = New System.Drawing.Size(122, 14)
        Me.txtStateIncome1.TabIndex = 21
        Me.txtStateIncome1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStateId2
        '
        Me.txtStateId2.AcceptsReturn = True
        Me.txtStateId2.BackColor = System.Drawing.Color.White
        Me.txtStateId2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateId2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateId2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateId2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateId2.Location = New System.Drawing.Point(525, 390)
        Me.txtStateId2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStateId2.MaxLength = 20
        Me.txtStateId2.Name = "txtStateId2"
        Me.txtStateId2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateId2.Size = New System.Drawing.Size(122, 14)
        Me.txtStateId2.TabIndex = 24
        '
        'txtStateCode2
        '
        Me.txtStateCode2.AcceptsReturn = True
        Me.txtStateCode2.BackColor = System.Drawing.Color.White
        Me.txtStateCode2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateCode2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateCode2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateCode2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateCode2.Location = New System.Drawing.Point(494, 390)
        Me.txtStateCode2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStateCode2.MaxLength = 2
        Me.txtStateCode2.Name = "txtStateCode2"
        Me.txtStateCode2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateCode2.Size = New System.Drawing.Size(28, 14)
        Me.txtStateCode2.TabIndex = 23
        Me.txtStateCode2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStateTaxWithheld1
        '
        Me.txtStateTaxWithheld1.AcceptsReturn = True
        Me.txtStateTaxWithheld1.BackColor = System.Drawing.Color.White
        Me.txtStateTaxWithheld1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateTaxWithheld1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateTaxWithheld1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateTaxWithheld1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateTaxWithheld1.Location = New System.Drawing.Point(349, 374)
        Me.txtStateTaxWithheld1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStateTaxWithheld1.MaxLength = 13
        Me.txtStateTaxWithheld1.Name = "txtStateTaxWithheld1"
        Me.txtStateTaxWithheld1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateTaxWithheld1.Size = New System.Drawing.Size(129, 14)
        Me.txtStateTaxWithheld1.TabIndex = 18
        Me.txtStateTaxWithheld1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStateId1
        '
        Me.txtStateId1.AcceptsReturn = True
        Me.txtStateId1.BackColor = System.Drawing.Color.White
        Me.txtStateId1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateId1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateId1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateId1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateId1.Location = New System.Drawing.Point(525, 374)
        Me.txtStateId1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStateId1.MaxLength = 20
        Me.txtStateId1.Name = "txtStateId1"
        Me.txtStateId1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateId1.Size = New System.Drawing.Size(122, 14)
        Me.txtStateId1.TabIndex = 20
        '
        'txtFilerAddressLine1
        '
        Me.txtFilerAddressLine1.AcceptsReturn = True
        Me.txtFilerAddressLine1.BackColor = System.Drawing.Color.White
        Me.txtFilerAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerAddressLine1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerAddressLine1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerAddressLine1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerAddressLine1.Location = New System.Drawing.Point(4, 72)
        Me.txtFilerAddressLine1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerAddressLine1.MaxLength = 0
        Me.txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        Me.txtFilerAddressLine1.ReadOnly = True
        Me.txtFilerAddressLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressLine1.Size = New System.Drawing.Size(309, 14)
        Me.txtFilerAddressLine1.TabIndex = 302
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
        Me.txtFilerAddressLine2.Location = New System.Drawing.Point(4, 89)
        Me.txtFilerAddressLine2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerAddressLine2.MaxLength = 0
        Me.txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        Me.txtFilerAddressLine2.ReadOnly = True
        Me.txtFilerAddressLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressLine2.Size = New System.Drawing.Size(309, 14)
        Me.txtFilerAddressLine2.TabIndex = 303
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
        Me.txtFilerAddressCityStateZip.Location = New System.Drawing.Point(4, 106)
        Me.txtFilerAddressCityStateZip.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerAddressCityStateZip.MaxLength = 0
        Me.txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        Me.txtFilerAddressCityStateZip.ReadOnly = True
        Me.txtFilerAddressCityStateZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressCityStateZip.Size = New System.Drawing.Size(309, 14)
        Me.txtFilerAddressCityStateZip.TabIndex = 304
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
        Me.txtFilerPhone.Location = New System.Drawing.Point(4, 124)
        Me.txtFilerPhone.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerPhone.MaxLength = 0
        Me.txtFilerPhone.Name = "txtFilerPhone"
        Me.txtFilerPhone.ReadOnly = True
        Me.txtFilerPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerPhone.Size = New System.Drawing.Size(309, 14)
        Me.txtFilerPhone.TabIndex = 305
        Me.txtFilerPhone.TabStop = False
        '
        'txtFilerFederalTaxId
        '
        Me.txtFilerFederalTaxId.AcceptsReturn = True
        Me.txtFilerFederalTaxId.BackColor = System.Drawing.Color.White
        Me.txtFilerFederalTaxId.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerFederalTaxId.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerFederalTaxId.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerFederalTaxId.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerFederalTaxId.Location = New System.Drawing.Point(18, 196)
        Me.txtFilerFederalTaxId.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerFederalTaxId.MaxLength = 11
        Me.txtFilerFederalTaxId.Name = "txtFilerFederalTaxId"
        Me.txtFilerFederalTaxId.ReadOnly = True
        Me.txtFilerFederalTaxId.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerFederalTaxId.Size = New System.Drawing.Size(129, 14)
        Me.txtFilerFederalTaxId.TabIndex = 160
        Me.txtFilerFederalTaxId.TabStop = False
        Me.txtFilerFederalTaxId.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRecipientTaxId
        '
        Me.txtRecipientTaxId.AcceptsReturn = True
        Me.txtRecipientTaxId.BackColor = System.Drawing.Color.White
        Me.txtRecipientTaxId.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientTaxId.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientTaxId.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtRecipientTaxId.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientTaxId.Location = New System.Drawing.Point(182, 196)
        Me.txtRecipientTaxId.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientTaxId.MaxLength = 11
        Me.txtRecipientTaxId.Name = "txtRecipientTaxId"
        Me.txtRecipientTaxId.ReadOnly = True
        Me.txtRecipientTaxId.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientTaxId.Size = New System.Drawing.Size(129, 14)
        Me.txtRecipientTaxId.TabIndex = 161
        Me.txtRecipientTaxId.TabStop = False
        Me.txtRecipientTaxId.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRecipientAddressLine1
        '
        Me.txtRecipientAddressLine1.AcceptsReturn = True
        Me.txtRecipientAddressLine1.BackColor = System.Drawing.Color.White
        Me.txtRecipientAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientAddressLine1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientAddressLine1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientAddressLine1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientAddressLine1.Location = New System.Drawing.Point(4, 71)
        Me.txtRecipientAddressLine1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientAddressLine1.MaxLength = 40
        Me.txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        Me.txtRecipientAddressLine1.ReadOnly = True
        Me.txtRecipientAddressLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientAddressLine1.Size = New System.Drawing.Size(309, 14)
        Me.txtRecipientAddressLine1.TabIndex = 166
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
        Me.txtRecipientAddressLine2.Location = New System.Drawing.Point(4, 88)
        Me.txtRecipientAddressLine2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientAddressLine2.MaxLength = 40
        Me.txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        Me.txtRecipientAddressLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientAddressLine2.Size = New System.Drawing.Size(309, 14)
        Me.txtRecipientAddressLine2.TabIndex = 167
        Me.txtRecipientAddressLine2.TabStop = False
        '
        'txtRecipientAddressCityStateCountryPostalCode
        '
        Me.txtRecipientAddressCityStateCountryPostalCode.AcceptsReturn = True
        Me.txtRecipientAddressCityStateCountryPostalCode.BackColor = System.Drawing.Color.White
        Me.txtRecipientAddressCityStateCountryPostalCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientAddressCityStateCountryPostalCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientAddressCityStateCountryPostalCode.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientAddressCityStateCountryPostalCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientAddressCityStateCountryPostalCode.Location = New System.Drawing.Point(4, 135)
        Me.txtRecipientAddressCityStateCountryPostalCode.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientAddressCityStateCountryPostalCode.MaxLength = 54
        Me.txtRecipientAddressCityStateCountryPostalCode.Name = "txtRecipientAddressCityStateCountryPostalCode"
        Me.txtRecipientAddressCityStateCountryPostalCode.ReadOnly = True
        Me.txtRecipientAddressCityStateCountryPostalCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientAddressCityStateCountryPostalCode.Size = New System.Drawing.Size(309, 14)
        Me.txtRecipientAddressCityStateCountryPostalCode.TabIndex = 168
        Me.txtRecipientAddressCityStateCountryPostalCode.TabStop = False
        '
        'txtStateTaxWithheld2
        '
        Me.txtStateTaxWithheld2.AcceptsReturn = True
        Me.txtStateTaxWithheld2.BackColor = System.Drawing.Color.White
        Me.txtStateTaxWithheld2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateTaxWithheld2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateTaxWithheld2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateTaxWithheld2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateTaxWithheld2.Location = New System.Drawing.Point(349, 390)
        Me.txtStateTaxWithheld2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStateTaxWithheld2.MaxLength = 13
        Me.txtStateTaxWithheld2.Name = "txtStateTaxWithheld2"
        Me.txtStateTaxWithheld2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateTaxWithheld2.Size = New System.Drawing.Size(129, 14)
        Me.txtStateTaxWithheld2.TabIndex = 22
        Me.txtStateTaxWithheld2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStateCode1
        '
        Me.txtStateCode1.AcceptsReturn = True
        Me.txtStateCode1.BackColor = System.Drawing.Color.White
        Me.txtStateCode1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateCode1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateCode1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateCode1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateCode1.Location = New System.Drawing.Point(494, 374)
        Me.txtStateCode1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStateCode1.MaxLength = 2
        Me.txtStateCode1.Name = "txtStateCode1"
        Me.txtStateCode1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateCode1.Size = New System.Drawing.Size(28, 14)
        Me.txtStateCode1.TabIndex = 19
        Me.txtStateCode1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblCalvitroMsg
        '
        Me.lblCalvitroMsg.BackColor = System.Drawing.Color.Transparent
        Me.lblCalvitroMsg.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold)
        Me.lblCalvitroMsg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCalvitroMsg.Location = New System.Drawing.Point(4, 483)
        Me.lblCalvitroMsg.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCalvitroMsg.Name = "lblCalvitroMsg"
        Me.lblCalvitroMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCalvitroMsg.Size = New System.Drawing.Size(853, 30)
        Me.lblCalvitroMsg.TabIndex = 276
        Me.lblCalvitroMsg.Text = " This form can be e-filed through the software by selecting E-File in the menu bar" &
    "  "
        Me.lblCalvitroMsg.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblInstruction
        '
        Me.lblInstruction.AutoSize = True
        Me.lblInstruction.BackColor = System.Drawing.Color.Transparent
        Me.lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInstruction.Font = New System.Drawing.Font("Arial", 10.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblInstruction.ForeColor = System.Drawing.Color.Blue
        Me.lblInstruction.Location = New System.Drawing.Point(4, 452)
        Me.lblInstruction.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInstruction.Size = New System.Drawing.Size(252, 18)
        Me.lblInstruction.TabIndex = 274
        Me.lblInstruction.Text = "Official 1099-NEC  IRS Instructions"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label42.Location = New System.Drawing.Point(3, 108)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(315, 25)
        Me.Label42.TabIndex = 234
        Me.Label42.Text = "City or town, state or province, country, and ZIP or foreign postal code"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label41.Location = New System.Drawing.Point(3, 56)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(174, 14)
        Me.Label41.TabIndex = 233
        Me.Label41.Text = "Street address  (including apt. no.)"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(3, 3)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(97, 14)
        Me.Label40.TabIndex = 232
        Me.Label40.Text = "RECIPIENT'S  name"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(525, 450)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(334, 16)
        Me.Label6.TabIndex = 227
        Me.Label6.Text = "Department of Treasury -- Internal Revenue Service"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel13)
        Me.Panel1.Location = New System.Drawing.Point(328, 34)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(169, 106)
        Me.Panel1.TabIndex = 4
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Location = New System.Drawing.Point(-1, -1)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(169, 106)
        Me.Panel13.TabIndex = 1502
        '
        'lblClientId
        '
        Me.lblClientId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblClientId.Location = New System.Drawing.Point(759, 150)
        Me.lblClientId.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblClientId.Name = "lblClientId"
        Me.lblClientId.Size = New System.Drawing.Size(29, 28)
        Me.lblClientId.TabIndex = 286
        Me.lblClientId.Visible = False
        '
        'lbId
        '
        Me.lbId.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbId.Location = New System.Drawing.Point(717, 150)
        Me.lbId.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbId.Name = "lbId"
        Me.lbId.Size = New System.Drawing.Size(34, 28)
        Me.lbId.TabIndex = 287
        Me.lbId.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.txtFilerEntityName1)
        Me.Panel2.Controls.Add(Me.txtFilerEntityName2)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.txtFilerAddressLine1)
        Me.Panel2.Controls.Add(Me.txtFilerAddressLine2)
        Me.Panel2.Controls.Add(Me.txtFilerAddressCityStateZip)
        Me.Panel2.Controls.Add(Me.txtFilerPhone)
        Me.Panel2.Location = New System.Drawing.Point(4, 34)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(325, 146)
        Me.Panel2.TabIndex = 1
        '
        'txtFilerEntityName1
        '
        Me.txtFilerEntityName1.AcceptsReturn = True
        Me.txtFilerEntityName1.BackColor = System.Drawing.Color.White
        Me.txtFilerEntityName1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerEntityName1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerEntityName1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerEntityName1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerEntityName1.Location = New System.Drawing.Point(4, 38)
        Me.txtFilerEntityName1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerEntityName1.MaxLength = 0
        Me.txtFilerEntityName1.Name = "txtFilerEntityName1"
        Me.txtFilerEntityName1.ReadOnly = True
        Me.txtFilerEntityName1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerEntityName1.Size = New System.Drawing.Size(309, 14)
        Me.txtFilerEntityName1.TabIndex = 300
        Me.txtFilerEntityName1.TabStop = False
        '
        'txtFilerEntityName2
        '
        Me.txtFilerEntityName2.AcceptsReturn = True
        Me.txtFilerEntityName2.BackColor = System.Drawing.Color.White
        Me.txtFilerEntityName2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerEntityName2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerEntityName2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerEntityName2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerEntityName2.Location = New System.Drawing.Point(4, 55)
        Me.txtFilerEntityName2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerEntityName2.MaxLength = 0
        Me.txtFilerEntityName2.Name = "txtFilerEntityName2"
        Me.txtFilerEntityName2.ReadOnly = True
        Me.txtFilerEntityName2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerEntityName2.Size = New System.Drawing.Size(309, 14)
        Me.txtFilerEntityName2.TabIndex = 301
        Me.txtFilerEntityName2.TabStop = False
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(3, 2)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(315, 32)
        Me.Label24.TabIndex = 310
        Me.Label24.Text = "PAYER'S name, street address, city or town, state or province, country, ZIP or fo" &
    "reign postal code, and telephone no."
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.PnlVertical3)
        Me.Panel3.Controls.Add(Me.Label39)
        Me.Panel3.Controls.Add(Me.Label38)
        Me.Panel3.Location = New System.Drawing.Point(4, 178)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(325, 40)
        Me.Panel3.TabIndex = 2
        '
        'PnlVertical3
        '
        Me.PnlVertical3.BackColor = System.Drawing.Color.Transparent
        Me.PnlVertical3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlVertical3.Location = New System.Drawing.Point(160, -1)
        Me.PnlVertical3.Margin = New System.Windows.Forms.Padding(4)
        Me.PnlVertical3.Name = "PnlVertical3"
        Me.PnlVertical3.Size = New System.Drawing.Size(1, 39)
        Me.PnlVertical3.TabIndex = 485
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(164, 2)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(86, 14)
        Me.Label39.TabIndex = 232
        Me.Label39.Text = "RECIPIENT'S  TIN"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(3, 2)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(73, 14)
        Me.Label38.TabIndex = 231
        Me.Label38.Text = "PAYER'S  TIN "
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.txtCompanyName)
        Me.Panel4.Controls.Add(Me.txtRecipientAddressLine1)
        Me.Panel4.Controls.Add(Me.Label41)
        Me.Panel4.Controls.Add(Me.Label42)
        Me.Panel4.Controls.Add(Me.txtRecipientAddressCityStateCountryPostalCode)
        Me.Panel4.Controls.Add(Me.txtRecipientAddressLine2)
        Me.Panel4.Controls.Add(Me.Label40)
        Me.Panel4.Controls.Add(Me.txtRecipientNameFirst)
        Me.Panel4.Controls.Add(Me.txtRecipientNameMiddleInitial)
        Me.Panel4.Controls.Add(Me.txtRecipientNameLast)
        Me.Panel4.Controls.Add(Me.txtRecipientNameSuffix)
        Me.Panel4.Location = New System.Drawing.Point(4, 216)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(325, 156)
        Me.Panel4.TabIndex = 3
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
        Me.txtCompanyName.MaxLength = 0
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.ReadOnly = True
        Me.txtCompanyName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCompanyName.Size = New System.Drawing.Size(309, 14)
        Me.txtCompanyName.TabIndex = 487
        Me.txtCompanyName.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.txtAccountNumber)
        Me.Panel6.Controls.Add(Me.Label43)
        Me.Panel6.Controls.Add(Me.Panel21)
        Me.Panel6.Controls.Add(Me.chkIsSecondTaxIdNotice)
        Me.Panel6.Controls.Add(Me.Label44)
        Me.Panel6.Location = New System.Drawing.Point(4, 370)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(325, 39)
        Me.Panel6.TabIndex = 60
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.AcceptsReturn = True
        Me.txtAccountNumber.BackColor = System.Drawing.Color.White
        Me.txtAccountNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAccountNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAccountNumber.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAccountNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAccountNumber.Location = New System.Drawing.Point(4, 19)
        Me.txtAccountNumber.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAccountNumber.MaxLength = 20
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAccountNumber.Size = New System.Drawing.Size(192, 14)
        Me.txtAccountNumber.TabIndex = 0
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label43.Location = New System.Drawing.Point(3, 2)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(175, 14)
        Me.Label43.TabIndex = 1509
        Me.Label43.Text = "Account number (see instructions)"
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Transparent
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Location = New System.Drawing.Point(252, -1)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(1, 55)
        Me.Panel21.TabIndex = 1504
        '
        'chkIsSecondTaxIdNotice
        '
        Me.chkIsSecondTaxIdNotice.AutoSize = True
        Me.chkIsSecondTaxIdNotice.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkIsSecondTaxIdNotice.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkIsSecondTaxIdNotice.Location = New System.Drawing.Point(283, 19)
        Me.chkIsSecondTaxIdNotice.Margin = New System.Windows.Forms.Padding(4)
        Me.chkIsSecondTaxIdNotice.Name = "chkIsSecondTaxIdNotice"
        Me.chkIsSecondTaxIdNotice.Size = New System.Drawing.Size(15, 14)
        Me.chkIsSecondTaxIdNotice.TabIndex = 1
        Me.chkIsSecondTaxIdNotice.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label44.Location = New System.Drawing.Point(255, 2)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(67, 15)
        Me.Label44.TabIndex = 1507
        Me.Label44.Text = "2nd TIN not."
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label52)
        Me.Panel7.Controls.Add(Me.Label24_9)
        Me.Panel7.Controls.Add(Me.Label24_11)
        Me.Panel7.Controls.Add(Me.Label48)
        Me.Panel7.Location = New System.Drawing.Point(328, 354)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(163, 55)
        Me.Panel7.TabIndex = 500
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label52.Location = New System.Drawing.Point(18, 2)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(94, 14)
        Me.Label52.TabIndex = 256
        Me.Label52.Text = "State tax withheld"
        '
        'Label24_9
        '
        Me.Label24_9.BackColor = System.Drawing.Color.Transparent
        Me.Label24_9.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label24_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24_9.Location = New System.Drawing.Point(1, 36)
        Me.Label24_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24_9.Name = "Label24_9"
        Me.Label24_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24_9.Size = New System.Drawing.Size(17, 16)
        Me.Label24_9.TabIndex = 253
        Me.Label24_9.Text = "$"
        '
        'Label24_11
        '
        Me.Label24_11.BackColor = System.Drawing.Color.Transparent
        Me.Label24_11.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label24_11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24_11.Location = New System.Drawing.Point(1, 19)
        Me.Label24_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24_11.Name = "Label24_11"
        Me.Label24_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24_11.Size = New System.Drawing.Size(17, 16)
        Me.Label24_11.TabIndex = 254
        Me.Label24_11.Text = "$"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(1, 0)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(13, 14)
        Me.Label48.TabIndex = 255
        Me.Label48.Text = "5"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.txtNonEmployeeCompensation)
        Me.Panel8.Controls.Add(Me.Label24_12)
        Me.Panel8.Controls.Add(Me.Label45)
        Me.Panel8.Controls.Add(Me.Label46)
        Me.Panel8.Location = New System.Drawing.Point(328, 139)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(325, 41)
        Me.Panel8.TabIndex = 100
        Me.Panel8.TabStop = True
        '
        'txtNonEmployeeCompensation
        '
        Me.txtNonEmployeeCompensation.AcceptsReturn = True
        Me.txtNonEmployeeCompensation.BackColor = System.Drawing.Color.White
        Me.txtNonEmployeeCompensation.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNonEmployeeCompensation.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNonEmployeeCompensation.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtNonEmployeeCompensation.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNonEmployeeCompensation.Location = New System.Drawing.Point(20, 19)
        Me.txtNonEmployeeCompensation.Margin = New System.Windows.Forms.Padding(4)
        Me.txtNonEmployeeCompensation.MaxLength = 13
        Me.txtNonEmployeeCompensation.Name = "txtNonEmployeeCompensation"
        Me.txtNonEmployeeCompensation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNonEmployeeCompensation.Size = New System.Drawing.Size(129, 14)
        Me.txtNonEmployeeCompensation.TabIndex = 0
        Me.txtNonEmployeeCompensation.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24_12
        '
        Me.Label24_12.BackColor = System.Drawing.Color.Transparent
        Me.Label24_12.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label24_12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24_12.Location = New System.Drawing.Point(1, 20)
        Me.Label24_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24_12.Name = "Label24_12"
        Me.Label24_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24_12.Size = New System.Drawing.Size(17, 16)
        Me.Label24_12.TabIndex = 485
        Me.Label24_12.Text = "$"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(17, 2)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(142, 14)
        Me.Label45.TabIndex = 484
        Me.Label45.Text = "Nonemployee compensation" & Global.Microsoft.VisualBasic.ChrW(13)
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
        Me.Label46.Size = New System.Drawing.Size(17, 16)
        Me.Label46.TabIndex = 241
        Me.Label46.Text = "1"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.chkHasPayerMadeDirectSalesGt5000)
        Me.Panel9.Controls.Add(Me.Label32)
        Me.Panel9.Controls.Add(Me.Label12)
        Me.Panel9.Location = New System.Drawing.Point(328, 179)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(325, 39)
        Me.Panel9.TabIndex = 200
        Me.Panel9.TabStop = True
        '
        'chkHasPayerMadeDirectSalesGt5000
        '
        Me.chkHasPayerMadeDirectSalesGt5000.AutoSize = True
        Me.chkHasPayerMadeDirectSalesGt5000.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkHasPayerMadeDirectSalesGt5000.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkHasPayerMadeDirectSalesGt5000.Location = New System.Drawing.Point(302, 15)
        Me.chkHasPayerMadeDirectSalesGt5000.Margin = New System.Windows.Forms.Padding(4)
        Me.chkHasPayerMadeDirectSalesGt5000.Name = "chkHasPayerMadeDirectSalesGt5000"
        Me.chkHasPayerMadeDirectSalesGt5000.Size = New System.Drawing.Size(15, 14)
        Me.chkHasPayerMadeDirectSalesGt5000.TabIndex = 0
        Me.chkHasPayerMadeDirectSalesGt5000.UseVisualStyleBackColor = True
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
        Me.Label32.Size = New System.Drawing.Size(270, 30)
        Me.Label32.TabIndex = 222
        Me.Label32.Text = "Payer made direct sales totaling $5,000 or more of consumer products to recipient " &
    "for resale"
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
        Me.Label12.Size = New System.Drawing.Size(15, 16)
        Me.Label12.TabIndex = 205
        Me.Label12.Text = "2"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label14)
        Me.Panel10.Controls.Add(Me.Panel15)
        Me.Panel10.Location = New System.Drawing.Point(328, 217)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(325, 78)
        Me.Panel10.TabIndex = 700
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(0, 0)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(15, 16)
        Me.Label14.TabIndex = 221
        Me.Label14.Text = "3"
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Location = New System.Drawing.Point(-1, -1)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(325, 78)
        Me.Panel15.TabIndex = 1502
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.txtFederalTaxWithheld)
        Me.Panel11.Controls.Add(Me.Label33)
        Me.Panel11.Controls.Add(Me.Label24_8)
        Me.Panel11.Controls.Add(Me.Label17)
        Me.Panel11.Location = New System.Drawing.Point(328, 294)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(325, 61)
        Me.Panel11.TabIndex = 400
        Me.Panel11.TabStop = True
        '
        'txtFederalTaxWithheld
        '
        Me.txtFederalTaxWithheld.AcceptsReturn = True
        Me.txtFederalTaxWithheld.BackColor = System.Drawing.Color.White
        Me.txtFederalTaxWithheld.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFederalTaxWithheld.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFederalTaxWithheld.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFederalTaxWithheld.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFederalTaxWithheld.Location = New System.Drawing.Point(20, 39)
        Me.txtFederalTaxWithheld.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFederalTaxWithheld.MaxLength = 13
        Me.txtFederalTaxWithheld.Name = "txtFederalTaxWithheld"
        Me.txtFederalTaxWithheld.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFederalTaxWithheld.Size = New System.Drawing.Size(129, 14)
        Me.txtFederalTaxWithheld.TabIndex = 1
        Me.txtFederalTaxWithheld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(17, 2)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(142, 14)
        Me.Label33.TabIndex = 228
        Me.Label33.Text = "Federal income tax withheld"
        '
        'Label24_8
        '
        Me.Label24_8.BackColor = System.Drawing.Color.Transparent
        Me.Label24_8.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label24_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24_8.Location = New System.Drawing.Point(1, 40)
        Me.Label24_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24_8.Name = "Label24_8"
        Me.Label24_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24_8.Size = New System.Drawing.Size(17, 16)
        Me.Label24_8.TabIndex = 229
        Me.Label24_8.Text = "$"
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
        Me.Label17.Size = New System.Drawing.Size(15, 16)
        Me.Label17.TabIndex = 221
        Me.Label17.Text = "4"
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Transparent
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.Label35)
        Me.Panel22.Controls.Add(Me.Label49)
        Me.Panel22.Location = New System.Drawing.Point(490, 354)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(163, 55)
        Me.Panel22.TabIndex = 600
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(18, 2)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(116, 14)
        Me.Label35.TabIndex = 250
        Me.Label35.Text = "State/Payer's state no."
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(1, 0)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(13, 14)
        Me.Label49.TabIndex = 251
        Me.Label49.Text = "6"
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Transparent
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.Label53)
        Me.Panel23.Controls.Add(Me.Label24_14)
        Me.Panel23.Controls.Add(Me.Label24_13)
        Me.Panel23.Controls.Add(Me.Label50)
        Me.Panel23.Location = New System.Drawing.Point(709, 354)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(152, 55)
        Me.Panel23.TabIndex = 700
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(18, 2)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(69, 14)
        Me.Label53.TabIndex = 259
        Me.Label53.Text = "State income"
        '
        'Label24_14
        '
        Me.Label24_14.BackColor = System.Drawing.Color.Transparent
        Me.Label24_14.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label24_14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24_14.Location = New System.Drawing.Point(1, 36)
        Me.Label24_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24_14.Name = "Label24_14"
        Me.Label24_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24_14.Size = New System.Drawing.Size(17, 16)
        Me.Label24_14.TabIndex = 261
        Me.Label24_14.Text = "$"
        '
        'Label24_13
        '
        Me.Label24_13.BackColor = System.Drawing.Color.Transparent
        Me.Label24_13.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label24_13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24_13.Location = New System.Drawing.Point(1, 19)
        Me.Label24_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24_13.Name = "Label24_13"
        Me.Label24_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24_13.Size = New System.Drawing.Size(17, 16)
        Me.Label24_13.TabIndex = 260
        Me.Label24_13.Text = "$"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label50.Location = New System.Drawing.Point(1, 0)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(13, 14)
        Me.Label50.TabIndex = 258
        Me.Label50.Text = "7"
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Transparent
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.Label22)
        Me.Panel24.Controls.Add(Me.Panel25)
        Me.Panel24.Controls.Add(Me.Label3)
        Me.Panel24.Controls.Add(Me.Label4)
        Me.Panel24.Controls.Add(Me.Label2)
        Me.Panel24.Location = New System.Drawing.Point(496, 34)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(124, 106)
        Me.Panel24.TabIndex = 309
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(0, 47)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(122, 15)
        Me.Label22.TabIndex = 1840
        Me.Label22.Text = "(Rev. January 2024)"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Transparent
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.txtYear)
        Me.Panel25.Controls.Add(Me.Label47)
        Me.Panel25.Location = New System.Drawing.Point(-1, 64)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(124, 41)
        Me.Panel25.TabIndex = 1839
        '
        'txtYear
        '
        Me.txtYear.BackColor = System.Drawing.Color.White
        Me.txtYear.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtYear.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYear.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold)
        Me.txtYear.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtYear.Location = New System.Drawing.Point(32, 20)
        Me.txtYear.Margin = New System.Windows.Forms.Padding(4)
        Me.txtYear.MaxLength = 2
        Me.txtYear.Name = "txtYear"
        Me.txtYear.ReadOnly = True
        Me.txtYear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtYear.Size = New System.Drawing.Size(61, 17)
        Me.txtYear.TabIndex = 476
        Me.txtYear.TabStop = False
        Me.txtYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(1, 1)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(122, 16)
        Me.Label47.TabIndex = 475
        Me.Label47.Text = "For calendar year"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(9, 26)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(31, 14)
        Me.Label3.TabIndex = 481
        Me.Label3.Text = "Form"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(39, 24)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(77, 18)
        Me.Label4.TabIndex = 482
        Me.Label4.Text = "1099-NEC"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(1, 2)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(122, 16)
        Me.Label2.TabIndex = 481
        Me.Label2.Text = "OMB No. 1545--0116"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(252, 11)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(38, 16)
        Me.Label37.TabIndex = 480
        Me.Label37.Text = "VOID"
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(59, 7)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(127, 26)
        Me.Label59.TabIndex = 478
        Me.Label59.Text = "1099-NEC"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(10, 10)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(45, 18)
        Me.Label60.TabIndex = 477
        Me.Label60.Text = "Form"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(379, 11)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(87, 16)
        Me.Label61.TabIndex = 479
        Me.Label61.Text = "CORRECTED"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(687, 58)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(171, 58)
        Me.Label1.TabIndex = 481
        Me.Label1.Text = "Nonemployee Compensation"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lbNotice
        '
        Me.lbNotice.BackColor = System.Drawing.Color.Transparent
        Me.lbNotice.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lbNotice.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbNotice.Location = New System.Drawing.Point(752, 188)
        Me.lbNotice.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbNotice.Name = "lbNotice"
        Me.lbNotice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbNotice.Size = New System.Drawing.Size(105, 156)
        Me.lbNotice.TabIndex = 482
        Me.lbNotice.Text = "For Privacy Act and Paperwork Reduction Act Notice, see the 2020 General Instruct" &
    "ions for Certain Information Returns." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lbNotice.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'pnlFilingDirect
        '
        Me.pnlFilingDirect.BackColor = System.Drawing.Color.Beige
        Me.pnlFilingDirect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFilingDirect.Controls.Add(Me.Label19)
        Me.pnlFilingDirect.Location = New System.Drawing.Point(4, 408)
        Me.pnlFilingDirect.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlFilingDirect.Name = "pnlFilingDirect"
        Me.pnlFilingDirect.Size = New System.Drawing.Size(857, 38)
        Me.pnlFilingDirect.TabIndex = 1505
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Calibri", 10.2!)
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(1, 1)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(682, 32)
        Me.Label19.TabIndex = 219
        Me.Label19.Text = resources.GetString("Label19.Text")
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Transparent
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.chkStateFiling2)
        Me.Panel28.Controls.Add(Me.chkStateFiling1)
        Me.Panel28.Controls.Add(Me.Label30)
        Me.Panel28.Location = New System.Drawing.Point(652, 354)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(58, 55)
        Me.Panel28.TabIndex = 1651
        '
        'chkStateFiling2
        '
        Me.chkStateFiling2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkStateFiling2.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkStateFiling2.Location = New System.Drawing.Point(21, 36)
        Me.chkStateFiling2.Margin = New System.Windows.Forms.Padding(4)
        Me.chkStateFiling2.Name = "chkStateFiling2"
        Me.chkStateFiling2.Size = New System.Drawing.Size(24, 16)
        Me.chkStateFiling2.TabIndex = 221
        Me.chkStateFiling2.TabStop = False
        Me.chkStateFiling2.UseVisualStyleBackColor = True
        '
        'chkStateFiling1
        '
        Me.chkStateFiling1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkStateFiling1.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkStateFiling1.Location = New System.Drawing.Point(21, 18)
        Me.chkStateFiling1.Margin = New System.Windows.Forms.Padding(4)
        Me.chkStateFiling1.Name = "chkStateFiling1"
        Me.chkStateFiling1.Size = New System.Drawing.Size(24, 16)
        Me.chkStateFiling1.TabIndex = 220
        Me.chkStateFiling1.TabStop = False
        Me.chkStateFiling1.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(0, 2)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(61, 14)
        Me.Label30.TabIndex = 219
        Me.Label30.Text = "File Direct *"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsForm1099NecUc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.pnlFilingDirect)
        Me.Controls.Add(Me.txtStateIncome1)
        Me.Controls.Add(Me.txtStateTaxWithheld1)
        Me.Controls.Add(Me.lbNotice)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.lbId)
        Me.Controls.Add(Me.lblClientId)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.chkIsCorrected)
        Me.Controls.Add(Me.chkIsVoid)
        Me.Controls.Add(Me.txtStateIncome2)
        Me.Controls.Add(Me.txtStateId2)
        Me.Controls.Add(Me.txtStateCode2)
        Me.Controls.Add(Me.txtStateId1)
        Me.Controls.Add(Me.txtFilerFederalTaxId)
        Me.Controls.Add(Me.txtRecipientTaxId)
        Me.Controls.Add(Me.txtStateTaxWithheld2)
        Me.Controls.Add(Me.txtStateCode1)
        Me.Controls.Add(Me.lblCalvitroMsg)
        Me.Controls.Add(Me.lblInstruction)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel6)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "IrsForm1099NecUc"
        Me.Size = New System.Drawing.Size(865, 513)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.pnlFilingDirect.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
