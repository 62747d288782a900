Partial Class IrsFormW3CUc
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.cbbStateCorrect = New System.Windows.Forms.ComboBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.txtAmtStateWagesReported = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.txtAmtStateTaxReported = New System.Windows.Forms.TextBox()
        Me.txtAmtLocalWagesReported = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.txtContactPerson = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.txtFaxNum = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.txtPhoneNum = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.txtOfficeOnly = New System.Windows.Forms.TextBox()
        Me.txtStateIdCorrect = New System.Windows.Forms.TextBox()
        Me.txtTotalFormCount = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtEstablishmentCorrect = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtThirdPartyTaxReported = New System.Windows.Forms.TextBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.txtAmtLocalTaxReported = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.cbIsHshld = New System.Windows.Forms.CheckBox()
        Me.cbIsMedicare = New System.Windows.Forms.CheckBox()
        Me.cbIsCT1 = New System.Windows.Forms.CheckBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.cbIsMilitary = New System.Windows.Forms.CheckBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.cbIs943 = New System.Windows.Forms.CheckBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.cbIs944 = New System.Windows.Forms.CheckBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.cbIs941 = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtNonqualifiedPlansReported = New System.Windows.Forms.TextBox()
        Me.txtMedicareTaxReported = New System.Windows.Forms.TextBox()
        Me.txtSStaxReported = New System.Windows.Forms.TextBox()
        Me.txtAllocatedTipsReported = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.txtSStipsReported = New System.Windows.Forms.TextBox()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.txtFederalTaxReported = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.pnl3rdParty = New System.Windows.Forms.Panel()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.cbIsThirdPartySickPay = New System.Windows.Forms.CheckBox()
        Me.pnlPayerKind = New System.Windows.Forms.Panel()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.cbIsStateLocalNon501c = New System.Windows.Forms.CheckBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cbIsNoneApply = New System.Windows.Forms.CheckBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.cbIsFederal = New System.Windows.Forms.CheckBox()
        Me.cbIs501c = New System.Windows.Forms.CheckBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.cbIsStateLocal501c = New System.Windows.Forms.CheckBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.lbCMBNo = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cbbYearCorrect = New System.Windows.Forms.ComboBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.txtFilerEIN = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.txtWagesReported = New System.Windows.Forms.TextBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.txtDependentCareReported = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtFilerName = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.txtDeferredCompReported = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel66 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtMedicareWagesReported = New System.Windows.Forms.TextBox()
        Me.txtSSwagesReported = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtWagesCorrect = New System.Windows.Forms.TextBox()
        Me.txtMedicareWagesCorrect = New System.Windows.Forms.TextBox()
        Me.txtSSwagesCorrect = New System.Windows.Forms.TextBox()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.txtNonqualifiedPlansCorrect = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Panel65 = New System.Windows.Forms.Panel()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.txtSStipsCorrect = New System.Windows.Forms.TextBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Panel48 = New System.Windows.Forms.Panel()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.txtEinReported = New System.Windows.Forms.TextBox()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.txtAmtLocalWagesCorrect = New System.Windows.Forms.TextBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Panel50 = New System.Windows.Forms.Panel()
        Me.txtAmtStateWagesCorrect = New System.Windows.Forms.TextBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Panel51 = New System.Windows.Forms.Panel()
        Me.txtThirdPartyTaxCorrect = New System.Windows.Forms.TextBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Panel52 = New System.Windows.Forms.Panel()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Panel53 = New System.Windows.Forms.Panel()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Panel54 = New System.Windows.Forms.Panel()
        Me.txtAmtLocalTaxCorrect = New System.Windows.Forms.TextBox()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Panel55 = New System.Windows.Forms.Panel()
        Me.txtAmtStateTaxCorrect = New System.Windows.Forms.TextBox()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Panel56 = New System.Windows.Forms.Panel()
        Me.txtDependentCareCorrect = New System.Windows.Forms.TextBox()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Panel57 = New System.Windows.Forms.Panel()
        Me.txtDeferredCompCorrect = New System.Windows.Forms.TextBox()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Panel58 = New System.Windows.Forms.Panel()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.Panel67 = New System.Windows.Forms.Panel()
        Me.Panel59 = New System.Windows.Forms.Panel()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.txtFederalTaxCorrect = New System.Windows.Forms.TextBox()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Panel60 = New System.Windows.Forms.Panel()
        Me.txtSStaxCorrect = New System.Windows.Forms.TextBox()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Panel61 = New System.Windows.Forms.Panel()
        Me.txtMedicareTaxCorrect = New System.Windows.Forms.TextBox()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Panel62 = New System.Windows.Forms.Panel()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.txtAllocatedTipsCorrect = New System.Windows.Forms.TextBox()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtEstablishmentReported = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel63 = New System.Windows.Forms.Panel()
        Me.txtStateReported = New System.Windows.Forms.TextBox()
        Me.txtStateIdReported = New System.Windows.Forms.TextBox()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtExplanation2 = New System.Windows.Forms.TextBox()
        Me.txtExplanation1 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.cbIsNo = New System.Windows.Forms.CheckBox()
        Me.cbIsYes = New System.Windows.Forms.CheckBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Panel64 = New System.Windows.Forms.Panel()
        Me.dptReturnDate = New System.Windows.Forms.TextBox()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.Panel37.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.Panel50.SuspendLayout()
        Me.Panel51.SuspendLayout()
        Me.Panel52.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.Panel54.SuspendLayout()
        Me.Panel55.SuspendLayout()
        Me.Panel56.SuspendLayout()
        Me.Panel57.SuspendLayout()
        Me.Panel58.SuspendLayout()
        Me.Panel59.SuspendLayout()
        Me.Panel60.SuspendLayout()
        Me.Panel61.SuspendLayout()
        Me.Panel62.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel63.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel64.SuspendLayout()
        Me.SuspendLayout()
        '
        'cbbStateCorrect
        '
        Me.cbbStateCorrect.BackColor = System.Drawing.Color.White
        Me.cbbStateCorrect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbbStateCorrect.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbStateCorrect.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbbStateCorrect.Location = New System.Drawing.Point(6, 18)
        Me.cbbStateCorrect.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbbStateCorrect.Name = "cbbStateCorrect"
        Me.cbbStateCorrect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbbStateCorrect.Size = New System.Drawing.Size(49, 23)
        Me.cbbStateCorrect.TabIndex = 575
        Me.cbbStateCorrect.TabStop = False
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label89.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label89.Location = New System.Drawing.Point(18, 2)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label89.Size = New System.Drawing.Size(138, 14)
        Me.Label89.TabIndex = 579
        Me.Label89.Text = "Employer's State ID number"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label94.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label94.Location = New System.Drawing.Point(20, 1)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label94.Size = New System.Drawing.Size(116, 14)
        Me.Label94.TabIndex = 577
        Me.Label94.Text = "State wages, tips, etc."
        '
        'txtAmtStateWagesReported
        '
        Me.txtAmtStateWagesReported.AcceptsReturn = True
        Me.txtAmtStateWagesReported.BackColor = System.Drawing.Color.White
        Me.txtAmtStateWagesReported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtStateWagesReported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtStateWagesReported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtStateWagesReported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtStateWagesReported.Location = New System.Drawing.Point(21, 16)
        Me.txtAmtStateWagesReported.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtAmtStateWagesReported.MaxLength = 21
        Me.txtAmtStateWagesReported.Name = "txtAmtStateWagesReported"
        Me.txtAmtStateWagesReported.ReadOnly = True
        Me.txtAmtStateWagesReported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtStateWagesReported.Size = New System.Drawing.Size(151, 14)
        Me.txtAmtStateWagesReported.TabIndex = 576
        Me.txtAmtStateWagesReported.TabStop = False
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label95.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label95.Location = New System.Drawing.Point(20, 1)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label95.Size = New System.Drawing.Size(87, 14)
        Me.Label95.TabIndex = 577
        Me.Label95.Text = "State income tax"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label97.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label97.Location = New System.Drawing.Point(0, 1)
        Me.Label97.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label97.Size = New System.Drawing.Size(19, 14)
        Me.Label97.TabIndex = 578
        Me.Label97.Text = "17"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label92.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label92.Location = New System.Drawing.Point(0, 1)
        Me.Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label92.Size = New System.Drawing.Size(19, 14)
        Me.Label92.TabIndex = 578
        Me.Label92.Text = "16"
        '
        'txtAmtStateTaxReported
        '
        Me.txtAmtStateTaxReported.AcceptsReturn = True
        Me.txtAmtStateTaxReported.BackColor = System.Drawing.Color.White
        Me.txtAmtStateTaxReported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtStateTaxReported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtStateTaxReported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtStateTaxReported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtStateTaxReported.Location = New System.Drawing.Point(21, 16)
        Me.txtAmtStateTaxReported.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtAmtStateTaxReported.MaxLength = 21
        Me.txtAmtStateTaxReported.Name = "txtAmtStateTaxReported"
        Me.txtAmtStateTaxReported.ReadOnly = True
        Me.txtAmtStateTaxReported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtStateTaxReported.Size = New System.Drawing.Size(151, 14)
        Me.txtAmtStateTaxReported.TabIndex = 576
        Me.txtAmtStateTaxReported.TabStop = False
        '
        'txtAmtLocalWagesReported
        '
        Me.txtAmtLocalWagesReported.AcceptsReturn = True
        Me.txtAmtLocalWagesReported.BackColor = System.Drawing.Color.White
        Me.txtAmtLocalWagesReported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtLocalWagesReported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtLocalWagesReported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtLocalWagesReported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtLocalWagesReported.Location = New System.Drawing.Point(21, 16)
        Me.txtAmtLocalWagesReported.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtAmtLocalWagesReported.MaxLength = 21
        Me.txtAmtLocalWagesReported.Name = "txtAmtLocalWagesReported"
        Me.txtAmtLocalWagesReported.ReadOnly = True
        Me.txtAmtLocalWagesReported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtLocalWagesReported.Size = New System.Drawing.Size(151, 14)
        Me.txtAmtLocalWagesReported.TabIndex = 580
        Me.txtAmtLocalWagesReported.TabStop = False
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label101.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label101.Location = New System.Drawing.Point(0, 1)
        Me.Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label101.Size = New System.Drawing.Size(19, 14)
        Me.Label101.TabIndex = 582
        Me.Label101.Text = "18"
        '
        'txtContactPerson
        '
        Me.txtContactPerson.AcceptsReturn = True
        Me.txtContactPerson.BackColor = System.Drawing.Color.White
        Me.txtContactPerson.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtContactPerson.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtContactPerson.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtContactPerson.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtContactPerson.Location = New System.Drawing.Point(4, 16)
        Me.txtContactPerson.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtContactPerson.MaxLength = 40
        Me.txtContactPerson.Name = "txtContactPerson"
        Me.txtContactPerson.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtContactPerson.Size = New System.Drawing.Size(256, 14)
        Me.txtContactPerson.TabIndex = 575
        Me.txtContactPerson.TabStop = False
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label104.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label104.Location = New System.Drawing.Point(4, 1)
        Me.Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label104.Size = New System.Drawing.Size(135, 14)
        Me.Label104.TabIndex = 388
        Me.Label104.Text = "Employer's contact person"
        '
        'txtFaxNum
        '
        Me.txtFaxNum.AcceptsReturn = True
        Me.txtFaxNum.BackColor = System.Drawing.Color.White
        Me.txtFaxNum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFaxNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFaxNum.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFaxNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFaxNum.Location = New System.Drawing.Point(4, 16)
        Me.txtFaxNum.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtFaxNum.MaxLength = 14
        Me.txtFaxNum.Name = "txtFaxNum"
        Me.txtFaxNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFaxNum.Size = New System.Drawing.Size(151, 14)
        Me.txtFaxNum.TabIndex = 575
        Me.txtFaxNum.TabStop = False
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label61.Location = New System.Drawing.Point(4, 1)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(117, 14)
        Me.Label61.TabIndex = 388
        Me.Label61.Text = "Employer's fax number"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label105.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label105.Location = New System.Drawing.Point(4, 1)
        Me.Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label105.Size = New System.Drawing.Size(148, 14)
        Me.Label105.TabIndex = 581
        Me.Label105.Text = "Employer's telephone number"
        '
        'txtPhoneNum
        '
        Me.txtPhoneNum.AcceptsReturn = True
        Me.txtPhoneNum.BackColor = System.Drawing.Color.White
        Me.txtPhoneNum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPhoneNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPhoneNum.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtPhoneNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPhoneNum.Location = New System.Drawing.Point(4, 16)
        Me.txtPhoneNum.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtPhoneNum.MaxLength = 14
        Me.txtPhoneNum.Name = "txtPhoneNum"
        Me.txtPhoneNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPhoneNum.Size = New System.Drawing.Size(151, 14)
        Me.txtPhoneNum.TabIndex = 580
        Me.txtPhoneNum.TabStop = False
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label99.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label99.Location = New System.Drawing.Point(20, 1)
        Me.Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label99.Size = New System.Drawing.Size(117, 14)
        Me.Label99.TabIndex = 581
        Me.Label99.Text = "Local wages, tips, etc."
        '
        'txtOfficeOnly
        '
        Me.txtOfficeOnly.AcceptsReturn = True
        Me.txtOfficeOnly.BackColor = System.Drawing.Color.White
        Me.txtOfficeOnly.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOfficeOnly.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOfficeOnly.Enabled = False
        Me.txtOfficeOnly.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.txtOfficeOnly.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOfficeOnly.Location = New System.Drawing.Point(24, 16)
        Me.txtOfficeOnly.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtOfficeOnly.MaxLength = 13
        Me.txtOfficeOnly.Name = "txtOfficeOnly"
        Me.txtOfficeOnly.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOfficeOnly.Size = New System.Drawing.Size(116, 13)
        Me.txtOfficeOnly.TabIndex = 584
        Me.txtOfficeOnly.TabStop = False
        Me.txtOfficeOnly.Visible = False
        '
        'txtStateIdCorrect
        '
        Me.txtStateIdCorrect.AcceptsReturn = True
        Me.txtStateIdCorrect.BackColor = System.Drawing.Color.White
        Me.txtStateIdCorrect.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateIdCorrect.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateIdCorrect.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateIdCorrect.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateIdCorrect.Location = New System.Drawing.Point(59, 22)
        Me.txtStateIdCorrect.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtStateIdCorrect.MaxLength = 20
        Me.txtStateIdCorrect.Name = "txtStateIdCorrect"
        Me.txtStateIdCorrect.ReadOnly = True
        Me.txtStateIdCorrect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateIdCorrect.Size = New System.Drawing.Size(129, 14)
        Me.txtStateIdCorrect.TabIndex = 576
        Me.txtStateIdCorrect.TabStop = False
        '
        'txtTotalFormCount
        '
        Me.txtTotalFormCount.AcceptsReturn = True
        Me.txtTotalFormCount.BackColor = System.Drawing.Color.White
        Me.txtTotalFormCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalFormCount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalFormCount.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalFormCount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTotalFormCount.Location = New System.Drawing.Point(21, 22)
        Me.txtTotalFormCount.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtTotalFormCount.MaxLength = 11
        Me.txtTotalFormCount.Name = "txtTotalFormCount"
        Me.txtTotalFormCount.ReadOnly = True
        Me.txtTotalFormCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTotalFormCount.Size = New System.Drawing.Size(151, 14)
        Me.txtTotalFormCount.TabIndex = 575
        Me.txtTotalFormCount.TabStop = False
        Me.txtTotalFormCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label35.Location = New System.Drawing.Point(18, 2)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(119, 14)
        Me.Label35.TabIndex = 575
        Me.Label35.Text = "Number of Forms W-2c"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label25.Location = New System.Drawing.Point(1, 1)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(15, 16)
        Me.Label25.TabIndex = 476
        Me.Label25.Text = "d"
        '
        'txtEstablishmentCorrect
        '
        Me.txtEstablishmentCorrect.AcceptsReturn = True
        Me.txtEstablishmentCorrect.BackColor = System.Drawing.Color.White
        Me.txtEstablishmentCorrect.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEstablishmentCorrect.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEstablishmentCorrect.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtEstablishmentCorrect.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEstablishmentCorrect.Location = New System.Drawing.Point(21, 22)
        Me.txtEstablishmentCorrect.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtEstablishmentCorrect.MaxLength = 11
        Me.txtEstablishmentCorrect.Name = "txtEstablishmentCorrect"
        Me.txtEstablishmentCorrect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEstablishmentCorrect.Size = New System.Drawing.Size(151, 14)
        Me.txtEstablishmentCorrect.TabIndex = 576
        Me.txtEstablishmentCorrect.TabStop = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label36.Location = New System.Drawing.Point(18, 2)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(112, 14)
        Me.Label36.TabIndex = 576
        Me.Label36.Text = "Establishment number"
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label90.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label90.Location = New System.Drawing.Point(1, 0)
        Me.Label90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label90.Size = New System.Drawing.Size(24, 16)
        Me.Label90.TabIndex = 577
        Me.Label90.Text = "g"
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label32.Location = New System.Drawing.Point(1, 1)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(15, 16)
        Me.Label32.TabIndex = 476
        Me.Label32.Text = "f"
        '
        'txtThirdPartyTaxReported
        '
        Me.txtThirdPartyTaxReported.AcceptsReturn = True
        Me.txtThirdPartyTaxReported.BackColor = System.Drawing.Color.White
        Me.txtThirdPartyTaxReported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtThirdPartyTaxReported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtThirdPartyTaxReported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtThirdPartyTaxReported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtThirdPartyTaxReported.Location = New System.Drawing.Point(21, 16)
        Me.txtThirdPartyTaxReported.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtThirdPartyTaxReported.MaxLength = 21
        Me.txtThirdPartyTaxReported.Name = "txtThirdPartyTaxReported"
        Me.txtThirdPartyTaxReported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtThirdPartyTaxReported.Size = New System.Drawing.Size(151, 14)
        Me.txtThirdPartyTaxReported.TabIndex = 509
        Me.txtThirdPartyTaxReported.TabStop = False
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("Arial Narrow", 9.0!)
        Me.Label87.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label87.Location = New System.Drawing.Point(17, -1)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label87.Size = New System.Drawing.Size(182, 16)
        Me.Label87.TabIndex = 509
        Me.Label87.Text = "Inc. tax w/h by third-party sick pay payer"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label9.Location = New System.Drawing.Point(0, 1)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(19, 14)
        Me.Label9.TabIndex = 492
        Me.Label9.Text = "14"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label98.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label98.Location = New System.Drawing.Point(20, 1)
        Me.Label98.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label98.Size = New System.Drawing.Size(88, 14)
        Me.Label98.TabIndex = 585
        Me.Label98.Text = "Local income tax"
        '
        'txtAmtLocalTaxReported
        '
        Me.txtAmtLocalTaxReported.AcceptsReturn = True
        Me.txtAmtLocalTaxReported.BackColor = System.Drawing.Color.White
        Me.txtAmtLocalTaxReported.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtLocalTaxReported.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtLocalTaxReported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtLocalTaxReported.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtLocalTaxReported.Location = New System.Drawing.Point(21, 16)
        Me.txtAmtLocalTaxReported.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtAmtLocalTaxReported.MaxLength = 21
        Me.txtAmtLocalTaxReported.Name = "txtAmtLocalTaxReported"
        Me.txtAmtLocalTaxReported.ReadOnly = True
        Me.txtAmtLocalTaxReported.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtLocalTaxReported.Size = New System.Drawing.Size(151, 14)
        Me.txtAmtLocalTaxReported.TabIndex = 584
        Me.txtAmtLocalTaxReported.TabStop = False
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label103.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label103.Location = New System.Drawing.Point(0, 1)
        Me.Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label103.Size = New System.Drawing.Size(19, 14)
        Me.Label103.TabIndex = 586
        Me.Label103.Text = "19"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Bold)
        Me.Label108.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label108.Location = New System.Drawing.Point(20, 1)
        Me.Label108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label108.Size = New System.Drawing.Size(106, 12)
        Me.Label108.TabIndex = 585
        Me.Label108.Text = "For Official Use Only"
        '
        'txtEmail
        '
        Me.txtEmail.AcceptsReturn = True
        Me.txtEmail.BackColor = System.Drawing.Color.White
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEmail.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEmail.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtEmail.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEmail.Location = New System.Drawing.Point(4, 16)
        Me.txtEmail.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtEmail.MaxLength = 40
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEmail.Size = New System.Drawing.Size(256, 14)
        Me.txtEmail.TabIndex = 575
        Me.txtEmail.TabStop = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label59.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label59.Location = New System.Drawing.Point(102, 3)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(66, 14)
        Me.Label59.TabIndex = 598
        Me.Label59.Text = "(Check one)"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.BackColor = System.Drawing.Color.Transparent
        Me.Label106.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label106.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label106.Location = New System.Drawing.Point(4, 1)
        Me.Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label106.Size = New System.Drawing.Size(129, 14)
        Me.Label106.TabIndex = 388
        Me.Label106.Text = "Employer's email address"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label54.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label54.Location = New System.Drawing.Point(15, 2)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(79, 14)
        Me.Label54.TabIndex = 595
        Me.Label54.Text = "Kind of Payer"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label50.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        Me.Label50.Location = New System.Drawing.Point(108, 75)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        MyClass.InitializeComponentPart2()
        MyClass.InitializeComponentPart3()
        MyClass.InitializeComponentPart4()
        MyClass.InitializeComponentPart5()
        MyClass.InitializeComponentPart6()
    End Sub

End Class
