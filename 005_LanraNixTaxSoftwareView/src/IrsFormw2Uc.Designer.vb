Partial Class IrsFormw2Uc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IrsFormw2Uc))
        Me.txtNonqualifiedPlans = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameMiddleInitial = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameLast = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameFirst = New System.Windows.Forms.TextBox()
        Me.txtRecipientNameSuffix = New System.Windows.Forms.TextBox()
        Me.txtFilerName = New System.Windows.Forms.TextBox()
        Me.txtSSWages = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.txtControlNumber = New System.Windows.Forms.TextBox()
        Me.txtMedicareWagesTips = New System.Windows.Forms.TextBox()
        Me.txtDependentCareBenefits = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtRecipientAddressLine2 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtRecipientAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.cbIsThirdPartySickPay = New System.Windows.Forms.CheckBox()
        Me.cbIsRetirementPlan = New System.Windows.Forms.CheckBox()
        Me.cbIsStatutoryEmployee = New System.Windows.Forms.CheckBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.cbbCodeA = New System.Windows.Forms.ComboBox()
        Me.txtAmtA = New System.Windows.Forms.TextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.txtFilerPhone = New System.Windows.Forms.TextBox()
        Me.txtWages = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtFilerEIN = New System.Windows.Forms.TextBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblFormYear = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lbCMBNo = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.txtAmtB = New System.Windows.Forms.TextBox()
        Me.cbbCodeB = New System.Windows.Forms.ComboBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.txtAmtC = New System.Windows.Forms.TextBox()
        Me.cbbCodeC = New System.Windows.Forms.ComboBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.txtAmtD = New System.Windows.Forms.TextBox()
        Me.cbbCodeD = New System.Windows.Forms.ComboBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.cbIsVoid = New System.Windows.Forms.CheckBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtRecipientSSN = New System.Windows.Forms.TextBox()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.txtOtherLine3 = New System.Windows.Forms.TextBox()
        Me.txtOtherLine2 = New System.Windows.Forms.TextBox()
        Me.txtOtherLine1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.txtOtherAmt1 = New System.Windows.Forms.TextBox()
        Me.txtOtherAmt2 = New System.Windows.Forms.TextBox()
        Me.txtOtherAmt3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtFedIncomeTWH = New System.Windows.Forms.TextBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtSSTWH = New System.Windows.Forms.TextBox()
        Me.txtMedicareTWH = New System.Windows.Forms.TextBox()
        Me.txtAllocatedTips = New System.Windows.Forms.TextBox()
        Me.txtSSTips = New System.Windows.Forms.TextBox()
        Me.txtVerificationCode = New System.Windows.Forms.TextBox()
        Me.txtStateCode1 = New System.Windows.Forms.TextBox()
        Me.txtStateId1 = New System.Windows.Forms.TextBox()
        Me.txtStateId2 = New System.Windows.Forms.TextBox()
        Me.txtStateCode2 = New System.Windows.Forms.TextBox()
        Me.txtStateWages2 = New System.Windows.Forms.TextBox()
        Me.txtStateWages1 = New System.Windows.Forms.TextBox()
        Me.txtStateIncomeTax2 = New System.Windows.Forms.TextBox()
        Me.txtStateIncomeTax1 = New System.Windows.Forms.TextBox()
        Me.txtLocalWages2 = New System.Windows.Forms.TextBox()
        Me.txtLocalWages1 = New System.Windows.Forms.TextBox()
        Me.txtLocalIncomeTax2 = New System.Windows.Forms.TextBox()
        Me.txtLocalIncomeTax1 = New System.Windows.Forms.TextBox()
        Me.txtLocalityName2 = New System.Windows.Forms.TextBox()
        Me.txtLocalityName1 = New System.Windows.Forms.TextBox()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.chkStateFiling2 = New System.Windows.Forms.CheckBox()
        Me.chkStateFiling1 = New System.Windows.Forms.CheckBox()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.pnlFilingDirect = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.pnlFilingDirect.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtNonqualifiedPlans
        '
        Me.txtNonqualifiedPlans.AcceptsReturn = True
        Me.txtNonqualifiedPlans.BackColor = System.Drawing.Color.White
        Me.txtNonqualifiedPlans.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNonqualifiedPlans.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNonqualifiedPlans.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtNonqualifiedPlans.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNonqualifiedPlans.Location = New System.Drawing.Point(22, 24)
        Me.txtNonqualifiedPlans.Margin = New System.Windows.Forms.Padding(4)
        Me.txtNonqualifiedPlans.MaxLength = 12
        Me.txtNonqualifiedPlans.Name = "txtNonqualifiedPlans"
        Me.txtNonqualifiedPlans.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNonqualifiedPlans.Size = New System.Drawing.Size(158, 14)
        Me.txtNonqualifiedPlans.TabIndex = 11
        Me.txtNonqualifiedPlans.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRecipientNameMiddleInitial
        '
        Me.txtRecipientNameMiddleInitial.AcceptsReturn = True
        Me.txtRecipientNameMiddleInitial.BackColor = System.Drawing.Color.White
        Me.txtRecipientNameMiddleInitial.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientNameMiddleInitial.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientNameMiddleInitial.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientNameMiddleInitial.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientNameMiddleInitial.Location = New System.Drawing.Point(148, 20)
        Me.txtRecipientNameMiddleInitial.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientNameMiddleInitial.MaxLength = 1
        Me.txtRecipientNameMiddleInitial.Name = "txtRecipientNameMiddleInitial"
        Me.txtRecipientNameMiddleInitial.ReadOnly = True
        Me.txtRecipientNameMiddleInitial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientNameMiddleInitial.Size = New System.Drawing.Size(21, 14)
        Me.txtRecipientNameMiddleInitial.TabIndex = 346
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
        Me.txtRecipientNameLast.Location = New System.Drawing.Point(172, 20)
        Me.txtRecipientNameLast.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientNameLast.MaxLength = 40
        Me.txtRecipientNameLast.Name = "txtRecipientNameLast"
        Me.txtRecipientNameLast.ReadOnly = True
        Me.txtRecipientNameLast.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientNameLast.Size = New System.Drawing.Size(136, 14)
        Me.txtRecipientNameLast.TabIndex = 347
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
        Me.txtRecipientNameFirst.Location = New System.Drawing.Point(8, 20)
        Me.txtRecipientNameFirst.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientNameFirst.MaxLength = 40
        Me.txtRecipientNameFirst.Name = "txtRecipientNameFirst"
        Me.txtRecipientNameFirst.ReadOnly = True
        Me.txtRecipientNameFirst.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientNameFirst.Size = New System.Drawing.Size(136, 14)
        Me.txtRecipientNameFirst.TabIndex = 345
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
        Me.txtRecipientNameSuffix.Location = New System.Drawing.Point(312, 20)
        Me.txtRecipientNameSuffix.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientNameSuffix.MaxLength = 3
        Me.txtRecipientNameSuffix.Name = "txtRecipientNameSuffix"
        Me.txtRecipientNameSuffix.ReadOnly = True
        Me.txtRecipientNameSuffix.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientNameSuffix.Size = New System.Drawing.Size(27, 14)
        Me.txtRecipientNameSuffix.TabIndex = 348
        Me.txtRecipientNameSuffix.TabStop = False
        Me.txtRecipientNameSuffix.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFilerName
        '
        Me.txtFilerName.AcceptsReturn = True
        Me.txtFilerName.BackColor = System.Drawing.Color.White
        Me.txtFilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerName.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerName.Location = New System.Drawing.Point(14, 104)
        Me.txtFilerName.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerName.MaxLength = 0
        Me.txtFilerName.Name = "txtFilerName"
        Me.txtFilerName.ReadOnly = True
        Me.txtFilerName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerName.Size = New System.Drawing.Size(332, 14)
        Me.txtFilerName.TabIndex = 338
        Me.txtFilerName.TabStop = False
        '
        'txtSSWages
        '
        Me.txtSSWages.AcceptsReturn = True
        Me.txtSSWages.BackColor = System.Drawing.Color.White
        Me.txtSSWages.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSSWages.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSSWages.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtSSWages.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSSWages.Location = New System.Drawing.Point(375, 104)
        Me.txtSSWages.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSSWages.MaxLength = 12
        Me.txtSSWages.Name = "txtSSWages"
        Me.txtSSWages.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSSWages.Size = New System.Drawing.Size(158, 14)
        Me.txtSSWages.TabIndex = 3
        Me.txtSSWages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFilerAddressLine1
        '
        Me.txtFilerAddressLine1.AcceptsReturn = True
        Me.txtFilerAddressLine1.BackColor = System.Drawing.Color.White
        Me.txtFilerAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerAddressLine1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerAddressLine1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerAddressLine1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerAddressLine1.Location = New System.Drawing.Point(14, 122)
        Me.txtFilerAddressLine1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerAddressLine1.MaxLength = 0
        Me.txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        Me.txtFilerAddressLine1.ReadOnly = True
        Me.txtFilerAddressLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressLine1.Size = New System.Drawing.Size(332, 14)
        Me.txtFilerAddressLine1.TabIndex = 339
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
        Me.txtFilerAddressLine2.Location = New System.Drawing.Point(14, 140)
        Me.txtFilerAddressLine2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerAddressLine2.MaxLength = 0
        Me.txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        Me.txtFilerAddressLine2.ReadOnly = True
        Me.txtFilerAddressLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressLine2.Size = New System.Drawing.Size(332, 14)
        Me.txtFilerAddressLine2.TabIndex = 340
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
        Me.txtFilerAddressCityStateZip.Location = New System.Drawing.Point(14, 158)
        Me.txtFilerAddressCityStateZip.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerAddressCityStateZip.MaxLength = 0
        Me.txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        Me.txtFilerAddressCityStateZip.ReadOnly = True
        Me.txtFilerAddressCityStateZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressCityStateZip.Size = New System.Drawing.Size(332, 14)
        Me.txtFilerAddressCityStateZip.TabIndex = 341
        Me.txtFilerAddressCityStateZip.TabStop = False
        '
        'txtControlNumber
        '
        Me.txtControlNumber.AcceptsReturn = True
        Me.txtControlNumber.BackColor = System.Drawing.Color.White
        Me.txtControlNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtControlNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtControlNumber.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtControlNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtControlNumber.Location = New System.Drawing.Point(14, 217)
        Me.txtControlNumber.Margin = New System.Windows.Forms.Padding(4)
        Me.txtControlNumber.MaxLength = 21
        Me.txtControlNumber.Name = "txtControlNumber"
        Me.txtControlNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtControlNumber.Size = New System.Drawing.Size(158, 14)
        Me.txtControlNumber.TabIndex = 343
        Me.txtControlNumber.TabStop = False
        Me.txtControlNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMedicareWagesTips
        '
        Me.txtMedicareWagesTips.AcceptsReturn = True
        Me.txtMedicareWagesTips.BackColor = System.Drawing.Color.White
        Me.txtMedicareWagesTips.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMedicareWagesTips.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMedicareWagesTips.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtMedicareWagesTips.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMedicareWagesTips.Location = New System.Drawing.Point(375, 141)
        Me.txtMedicareWagesTips.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMedicareWagesTips.MaxLength = 12
        Me.txtMedicareWagesTips.Name = "txtMedicareWagesTips"
        Me.txtMedicareWagesTips.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMedicareWagesTips.Size = New System.Drawing.Size(158, 14)
        Me.txtMedicareWagesTips.TabIndex = 5
        Me.txtMedicareWagesTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDependentCareBenefits
        '
        Me.txtDependentCareBenefits.AcceptsReturn = True
        Me.txtDependentCareBenefits.BackColor = System.Drawing.Color.White
        Me.txtDependentCareBenefits.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDependentCareBenefits.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDependentCareBenefits.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtDependentCareBenefits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDependentCareBenefits.Location = New System.Drawing.Point(570, 217)
        Me.txtDependentCareBenefits.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDependentCareBenefits.MaxLength = 12
        Me.txtDependentCareBenefits.Name = "txtDependentCareBenefits"
        Me.txtDependentCareBenefits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDependentCareBenefits.Size = New System.Drawing.Size(158, 14)
        Me.txtDependentCareBenefits.TabIndex = 10
        Me.txtDependentCareBenefits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(15, 2)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(218, 14)
        Me.Label40.TabIndex = 390
        Me.Label40.Text = "Employee's first name and initial   Last name"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(17, 2)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(81, 14)
        Me.Label38.TabIndex = 388
        Me.Label38.Text = "Control Number"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(20, 2)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(129, 14)
        Me.Label28.TabIndex = 375
        Me.Label28.Text = "Medicare wages and tips"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(7, 536)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(37, 12)
        Me.Label3.TabIndex = 335
        Me.Label3.Text = "Form"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(0, 1)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(19, 14)
        Me.Label23.TabIndex = 372
        Me.Label23.Text = "13"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(0, 1)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(31, 16)
        Me.Label21.TabIndex = 371
        Me.Label21.Text = "12a"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(0, 1)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(19, 14)
        Me.Label18.TabIndex = 369
        Me.Label18.Text = "10"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(1, 1)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(16, 12)
        Me.Label17.TabIndex = 368
        Me.Label17.Text = "9"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(18, 0)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(52, 25)
        Me.Label34.TabIndex = 380
        Me.Label34.Text = "Statutory employee"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(20, 2)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(113, 14)
        Me.Label29.TabIndex = 376
        Me.Label29.Text = "Medicare tax withheld"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(20, 2)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(72, 14)
        Me.Label27.TabIndex = 400
        Me.Label27.Text = "Allocated tips"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(455, 526)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(284, 14)
        Me.Label6.TabIndex = 385
        Me.Label6.Text = "Department of the Treasury—Internal Revenue Service"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(21, 2)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(126, 14)
        Me.Label33.TabIndex = 379
        Me.Label33.Text = "Dependent care benefits"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(20, 2)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(98, 14)
        Me.Label30.TabIndex = 377
        Me.Label30.Text = "Social security tips"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(17, 2)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(203, 14)
        Me.Label37.TabIndex = 382
        Me.Label37.Text = "Employer's name, address, and ZIP code"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(24, 2)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(138, 14)
        Me.Label7.TabIndex = 427
        Me.Label7.Text = "See instructions for box 12"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Location = New System.Drawing.Point(4, 83)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(349, 117)
        Me.Panel2.TabIndex = 437
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(1, 1)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(15, 16)
        Me.Label8.TabIndex = 462
        Me.Label8.Text = "c"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label47)
        Me.Panel3.Controls.Add(Me.Label38)
        Me.Panel3.Location = New System.Drawing.Point(4, 199)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(349, 40)
        Me.Panel3.TabIndex = 438
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(1, 1)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(15, 16)
        Me.Label47.TabIndex = 463
        Me.Label47.Text = "d"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label40)
        Me.Panel4.Controls.Add(Me.Label55)
        Me.Panel4.Controls.Add(Me.txtRecipientNameMiddleInitial)
        Me.Panel4.Controls.Add(Me.txtRecipientNameLast)
        Me.Panel4.Controls.Add(Me.txtRecipientNameFirst)
        Me.Panel4.Controls.Add(Me.Label92)
        Me.Panel4.Controls.Add(Me.txtRecipientAddressLine1)
        Me.Panel4.Controls.Add(Me.txtRecipientAddressLine2)
        Me.Panel4.Controls.Add(Me.Label56)
        Me.Panel4.Controls.Add(Me.txtRecipientAddressCityStateZip)
        Me.Panel4.Controls.Add(Me.Label39)
        Me.Panel4.Controls.Add(Me.txtRecipientNameSuffix)
        Me.Panel4.Location = New System.Drawing.Point(4, 236)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(349, 181)
        Me.Panel4.TabIndex = 439
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(312, 2)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(32, 15)
        Me.Label55.TabIndex = 485
        Me.Label55.Text = "Suff."
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label92.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label92.Location = New System.Drawing.Point(1, 46)
        Me.Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label92.Size = New System.Drawing.Size(15, 16)
        Me.Label92.TabIndex = 488
        Me.Label92.Text = "f"
        '
        'txtRecipientAddressLine1
        '
        Me.txtRecipientAddressLine1.AcceptsReturn = True
        Me.txtRecipientAddressLine1.BackColor = System.Drawing.Color.White
        Me.txtRecipientAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientAddressLine1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientAddressLine1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientAddressLine1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientAddressLine1.Location = New System.Drawing.Point(8, 64)
        Me.txtRecipientAddressLine1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientAddressLine1.MaxLength = 0
        Me.txtRecipientAddressLine1.Name = "txtRecipientAddressLine1"
        Me.txtRecipientAddressLine1.ReadOnly = True
        Me.txtRecipientAddressLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientAddressLine1.Size = New System.Drawing.Size(332, 14)
        Me.txtRecipientAddressLine1.TabIndex = 485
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
        Me.txtRecipientAddressLine2.Location = New System.Drawing.Point(8, 83)
        Me.txtRecipientAddressLine2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientAddressLine2.MaxLength = 0
        Me.txtRecipientAddressLine2.Name = "txtRecipientAddressLine2"
        Me.txtRecipientAddressLine2.ReadOnly = True
        Me.txtRecipientAddressLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientAddressLine2.Size = New System.Drawing.Size(332, 14)
        Me.txtRecipientAddressLine2.TabIndex = 486
        Me.txtRecipientAddressLine2.TabStop = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(17, 46)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(170, 14)
        Me.Label56.TabIndex = 486
        Me.Label56.Text = "Employee’s address and ZIP code"
        '
        'txtRecipientAddressCityStateZip
        '
        Me.txtRecipientAddressCityStateZip.AcceptsReturn = True
        Me.txtRecipientAddressCityStateZip.BackColor = System.Drawing.Color.White
        Me.txtRecipientAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientAddressCityStateZip.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtRecipientAddressCityStateZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientAddressCityStateZip.Location = New System.Drawing.Point(8, 103)
        Me.txtRecipientAddressCityStateZip.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientAddressCityStateZip.MaxLength = 0
        Me.txtRecipientAddressCityStateZip.Name = "txtRecipientAddressCityStateZip"
        Me.txtRecipientAddressCityStateZip.ReadOnly = True
        Me.txtRecipientAddressCityStateZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientAddressCityStateZip.Size = New System.Drawing.Size(332, 14)
        Me.txtRecipientAddressCityStateZip.TabIndex = 487
        Me.txtRecipientAddressCityStateZip.TabStop = False
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(1, 1)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(15, 16)
        Me.Label39.TabIndex = 464
        Me.Label39.Text = "e"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label96)
        Me.Panel9.Controls.Add(Me.Label28)
        Me.Panel9.Location = New System.Drawing.Point(353, 122)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(195, 39)
        Me.Panel9.TabIndex = 500
        Me.Panel9.TabStop = True
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.BackColor = System.Drawing.Color.Transparent
        Me.Label96.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label96.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label96.Location = New System.Drawing.Point(3, 1)
        Me.Label96.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label96.Size = New System.Drawing.Size(13, 14)
        Me.Label96.TabIndex = 502
        Me.Label96.Text = "5"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label13)
        Me.Panel10.Controls.Add(Me.Label30)
        Me.Panel10.Location = New System.Drawing.Point(353, 160)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(195, 40)
        Me.Panel10.TabIndex = 700
        Me.Panel10.TabStop = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(3, 1)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(13, 14)
        Me.Label13.TabIndex = 504
        Me.Label13.Text = "7"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label17)
        Me.Panel11.Controls.Add(Me.Panel15)
        Me.Panel11.Controls.Add(Me.Label10)
        Me.Panel11.Location = New System.Drawing.Point(353, 199)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(195, 40)
        Me.Panel11.TabIndex = 900
        Me.Panel11.TabStop = True
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Location = New System.Drawing.Point(-1, -1)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(195, 40)
        Me.Panel15.TabIndex = 1503
        Me.Panel15.TabStop = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 7.0!)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(20, 1)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(70, 14)
        Me.Label10.TabIndex = 378
        Me.Label10.Text = "Verification code"
        Me.Label10.Visible = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Transparent
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label69)
        Me.Panel12.Controls.Add(Me.Label11)
        Me.Panel12.Controls.Add(Me.txtNonqualifiedPlans)
        Me.Panel12.Location = New System.Drawing.Point(353, 236)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(195, 46)
        Me.Panel12.TabIndex = 1100
        Me.Panel12.TabStop = True
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Location = New System.Drawing.Point(20, 2)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label69.Size = New System.Drawing.Size(95, 14)
        Me.Label69.TabIndex = 509
        Me.Label69.Text = "Nonqualified plans"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(0, 1)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(18, 14)
        Me.Label11.TabIndex = 508
        Me.Label11.Text = "11"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Transparent
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label25)
        Me.Panel13.Controls.Add(Me.Label35)
        Me.Panel13.Controls.Add(Me.Label34)
        Me.Panel13.Controls.Add(Me.cbIsThirdPartySickPay)
        Me.Panel13.Controls.Add(Me.cbIsRetirementPlan)
        Me.Panel13.Controls.Add(Me.cbIsStatutoryEmployee)
        Me.Panel13.Controls.Add(Me.Label23)
        Me.Panel13.Location = New System.Drawing.Point(353, 281)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(195, 46)
        Me.Panel13.TabIndex = 1300
        Me.Panel13.TabStop = True
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(73, 0)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(61, 25)
        Me.Label25.TabIndex = 490
        Me.Label25.Text = "Retirement plan"
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(133, 0)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(60, 25)
        Me.Label35.TabIndex = 491
        Me.Label35.Text = "Third-party sick pay"
        '
        'cbIsThirdPartySickPay
        '
        Me.cbIsThirdPartySickPay.AutoSize = True
        Me.cbIsThirdPartySickPay.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.cbIsThirdPartySickPay.Location = New System.Drawing.Point(136, 28)
        Me.cbIsThirdPartySickPay.Margin = New System.Windows.Forms.Padding(4)
        Me.cbIsThirdPartySickPay.Name = "cbIsThirdPartySickPay"
        Me.cbIsThirdPartySickPay.Size = New System.Drawing.Size(15, 14)
        Me.cbIsThirdPartySickPay.TabIndex = 2
        Me.cbIsThirdPartySickPay.UseVisualStyleBackColor = True
        '
        'cbIsRetirementPlan
        '
        Me.cbIsRetirementPlan.AutoSize = True
        Me.cbIsRetirementPlan.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.cbIsRetirementPlan.Location = New System.Drawing.Point(76, 28)
        Me.cbIsRetirementPlan.Margin = New System.Windows.Forms.Padding(4)
        Me.cbIsRetirementPlan.Name = "cbIsRetirementPlan"
        Me.cbIsRetirementPlan.Size = New System.Drawing.Size(15, 14)
        Me.cbIsRetirementPlan.TabIndex = 1
        Me.cbIsRetirementPlan.UseVisualStyleBackColor = True
        '
        'cbIsStatutoryEmployee
        '
        Me.cbIsStatutoryEmployee.AutoSize = True
        Me.cbIsStatutoryEmployee.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.cbIsStatutoryEmployee.Location = New System.Drawing.Point(21, 28)
        Me.cbIsStatutoryEmployee.Margin = New System.Windows.Forms.Padding(4)
        Me.cbIsStatutoryEmployee.Name = "cbIsStatutoryEmployee"
        Me.cbIsStatutoryEmployee.Size = New System.Drawing.Size(15, 14)
        Me.cbIsStatutoryEmployee.TabIndex = 0
        Me.cbIsStatutoryEmployee.UseVisualStyleBackColor = True
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Transparent
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label12)
        Me.Panel16.Controls.Add(Me.Label29)
        Me.Panel16.Location = New System.Drawing.Point(546, 122)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(195, 39)
        Me.Panel16.TabIndex = 600
        Me.Panel16.TabStop = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(3, 1)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(13, 14)
        Me.Label12.TabIndex = 503
        Me.Label12.Text = "6"
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Transparent
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Label14)
        Me.Panel17.Controls.Add(Me.Label27)
        Me.Panel17.Location = New System.Drawing.Point(546, 160)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(195, 40)
        Me.Panel17.TabIndex = 800
        Me.Panel17.TabStop = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(3, 1)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(13, 14)
        Me.Label14.TabIndex = 505
        Me.Label14.Text = "8"
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Transparent
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Label18)
        Me.Panel18.Controls.Add(Me.Label33)
        Me.Panel18.Location = New System.Drawing.Point(546, 199)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(195, 40)
        Me.Panel18.TabIndex = 1000
        Me.Panel18.TabStop = True
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Transparent
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.cbbCodeA)
        Me.Panel19.Controls.Add(Me.txtAmtA)
        Me.Panel19.Controls.Add(Me.Label7)
        Me.Panel19.Controls.Add(Me.Label21)
        Me.Panel19.Controls.Add(Me.Label90)
        Me.Panel19.Location = New System.Drawing.Point(546, 236)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(195, 46)
        Me.Panel19.TabIndex = 1200
        Me.Panel19.TabStop = True
        '
        'cbbCodeA
        '
        Me.cbbCodeA.BackColor = System.Drawing.Color.White
        Me.cbbCodeA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbbCodeA.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbCodeA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbbCodeA.Location = New System.Drawing.Point(15, 19)
        Me.cbbCodeA.Margin = New System.Windows.Forms.Padding(4)
        Me.cbbCodeA.MaxDropDownItems = 15
        Me.cbbCodeA.Name = "cbbCodeA"
        Me.cbbCodeA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbbCodeA.Size = New System.Drawing.Size(49, 23)
        Me.cbbCodeA.TabIndex = 0
        '
        'txtAmtA
        '
        Me.txtAmtA.AcceptsReturn = True
        Me.txtAmtA.BackColor = System.Drawing.Color.White
        Me.txtAmtA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtA.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtA.Location = New System.Drawing.Point(78, 24)
        Me.txtAmtA.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtA.MaxLength = 12
        Me.txtAmtA.Name = "txtAmtA"
        Me.txtAmtA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtA.Size = New System.Drawing.Size(105, 14)
        Me.txtAmtA.TabIndex = 1
        Me.txtAmtA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label90.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label90.Location = New System.Drawing.Point(65, 15)
        Me.Label90.Margin = New System.Windows.Forms.Padding(0)
        Me.Label90.Name = "Label90"
        Me.Label90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label90.Size = New System.Drawing.Size(16, 22)
        Me.Label90.TabIndex = 514
        Me.Label90.Text = "|"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtFilerPhone
        '
        Me.txtFilerPhone.AcceptsReturn = True
        Me.txtFilerPhone.BackColor = System.Drawing.Color.White
        Me.txtFilerPhone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerPhone.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerPhone.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerPhone.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerPhone.Location = New System.Drawing.Point(14, 176)
        Me.txtFilerPhone.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerPhone.MaxLength = 0
        Me.txtFilerPhone.Name = "txtFilerPhone"
        Me.txtFilerPhone.ReadOnly = True
        Me.txtFilerPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerPhone.Size = New System.Drawing.Size(332, 14)
        Me.txtFilerPhone.TabIndex = 342
        Me.txtFilerPhone.TabStop = False
        '
        'txtWages
        '
        Me.txtWages.AcceptsReturn = True
        Me.txtWages.BackColor = System.Drawing.Color.White
        Me.txtWages.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWages.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWages.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtWages.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWages.Location = New System.Drawing.Point(375, 66)
        Me.txtWages.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWages.MaxLength = 12
        Me.txtWages.Name = "txtWages"
        Me.txtWages.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWages.Size = New System.Drawing.Size(158, 14)
        Me.txtWages.TabIndex = 1
        Me.txtWages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(20, 2)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(165, 14)
        Me.Label22.TabIndex = 469
        Me.Label22.Text = "Wages, tips, other compensation"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label41)
        Me.Panel6.Controls.Add(Me.Label22)
        Me.Panel6.Location = New System.Drawing.Point(353, 46)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(195, 39)
        Me.Panel6.TabIndex = 100
        Me.Panel6.TabStop = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label41.Location = New System.Drawing.Point(3, 1)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(13, 14)
        Me.Label41.TabIndex = 471
        Me.Label41.Text = "1"
        '
        'txtFilerEIN
        '
        Me.txtFilerEIN.AcceptsReturn = True
        Me.txtFilerEIN.BackColor = System.Drawing.Color.White
        Me.txtFilerEIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerEIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerEIN.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtFilerEIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerEIN.Location = New System.Drawing.Point(24, 65)
        Me.txtFilerEIN.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerEIN.MaxLength = 11
        Me.txtFilerEIN.Name = "txtFilerEIN"
        Me.txtFilerEIN.ReadOnly = True
        Me.txtFilerEIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerEIN.Size = New System.Drawing.Size(164, 14)
        Me.txtFilerEIN.TabIndex = 473
        Me.txtFilerEIN.TabStop = False
        Me.txtFilerEIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Transparent
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label95)
        Me.Panel21.Controls.Add(Me.Label42)
        Me.Panel21.Location = New System.Drawing.Point(4, 46)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(349, 39)
        Me.Panel21.TabIndex = 475
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label95.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label95.Location = New System.Drawing.Point(17, 2)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label95.Size = New System.Drawing.Size(179, 14)
        Me.Label95.TabIndex = 477
        Me.Label95.Text = "Employer identification number (EIN)"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label42.Location = New System.Drawing.Point(1, 1)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(15, 16)
        Me.Label42.TabIndex = 476
        Me.Label42.Text = "b"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label43.Location = New System.Drawing.Point(94, 531)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(196, 19)
        Me.Label43.TabIndex = 476
        Me.Label43.Text = "Wage and Tax Statement"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(35, 524)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(57, 29)
        Me.Label2.TabIndex = 336
        Me.Label2.Text = "W-2"
        '
        'lblFormYear
        '
        Me.lblFormYear.AutoSize = True
        Me.lblFormYear.BackColor = System.Drawing.Color.Transparent
        Me.lblFormYear.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold)
        Me.lblFormYear.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFormYear.Location = New System.Drawing.Point(339, 528)
        Me.lblFormYear.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFormYear.Name = "lblFormYear"
        Me.lblFormYear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFormYear.Size = New System.Drawing.Size(89, 37)
        Me.lblFormYear.TabIndex = 477
        Me.lblFormYear.Text = "2017"
        Me.lblFormYear.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(-1, 1)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(19, 14)
        Me.Label53.TabIndex = 482
        Me.Label53.Text = "15"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label54.Location = New System.Drawing.Point(17, 2)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(32, 14)
        Me.Label54.TabIndex = 483
        Me.Label54.Text = "State"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.lbCMBNo)
        Me.Panel5.Location = New System.Drawing.Point(312, 9)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(429, 38)
        Me.Panel5.TabIndex = 462
        '
        'lbCMBNo
        '
        Me.lbCMBNo.BackColor = System.Drawing.Color.Transparent
        Me.lbCMBNo.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.lbCMBNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbCMBNo.Location = New System.Drawing.Point(7, 6)
        Me.lbCMBNo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbCMBNo.Name = "lbCMBNo"
        Me.lbCMBNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbCMBNo.Size = New System.Drawing.Size(140, 27)
        Me.lbCMBNo.TabIndex = 488
        Me.lbCMBNo.Text = "For Official Use Only ▶" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OMB No. 1545-0008"
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Transparent
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.txtAmtB)
        Me.Panel22.Controls.Add(Me.cbbCodeB)
        Me.Panel22.Controls.Add(Me.Label88)
        Me.Panel22.Controls.Add(Me.Label26)
        Me.Panel22.Location = New System.Drawing.Point(546, 281)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(195, 46)
        Me.Panel22.TabIndex = 1220
        Me.Panel22.TabStop = True
        '
        'txtAmtB
        '
        Me.txtAmtB.AcceptsReturn = True
        Me.txtAmtB.BackColor = System.Drawing.Color.White
        Me.txtAmtB.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtB.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtB.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtB.Location = New System.Drawing.Point(78, 24)
        Me.txtAmtB.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtB.MaxLength = 12
        Me.txtAmtB.Name = "txtAmtB"
        Me.txtAmtB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtB.Size = New System.Drawing.Size(105, 14)
        Me.txtAmtB.TabIndex = 1
        Me.txtAmtB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbbCodeB
        '
        Me.cbbCodeB.BackColor = System.Drawing.Color.White
        Me.cbbCodeB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbbCodeB.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbCodeB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbbCodeB.Location = New System.Drawing.Point(15, 19)
        Me.cbbCodeB.Margin = New System.Windows.Forms.Padding(4)
        Me.cbbCodeB.MaxDropDownItems = 15
        Me.cbbCodeB.Name = "cbbCodeB"
        Me.cbbCodeB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbbCodeB.Size = New System.Drawing.Size(49, 23)
        Me.cbbCodeB.TabIndex = 0
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label88.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label88.Location = New System.Drawing.Point(65, 15)
        Me.Label88.Margin = New System.Windows.Forms.Padding(0)
        Me.Label88.Name = "Label88"
        Me.Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label88.Size = New System.Drawing.Size(16, 22)
        Me.Label88.TabIndex = 515
        Me.Label88.Text = "|"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(0, 1)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(31, 14)
        Me.Label26.TabIndex = 492
        Me.Label26.Text = "12b"
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Transparent
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.txtAmtC)
        Me.Panel27.Controls.Add(Me.cbbCodeC)
        Me.Panel27.Controls.Add(Me.Label89)
        Me.Panel27.Controls.Add(Me.Label32)
        Me.Panel27.Location = New System.Drawing.Point(546, 326)
        Me.Panel27.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(195, 46)
        Me.Panel27.TabIndex = 1230
        Me.Panel27.TabStop = True
        '
        'txtAmtC
        '
        Me.txtAmtC.AcceptsReturn = True
        Me.txtAmtC.BackColor = System.Drawing.Color.White
        Me.txtAmtC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtC.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtC.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtC.Location = New System.Drawing.Point(78, 24)
        Me.txtAmtC.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtC.MaxLength = 12
        Me.txtAmtC.Name = "txtAmtC"
        Me.txtAmtC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtC.Size = New System.Drawing.Size(105, 14)
        Me.txtAmtC.TabIndex = 1
        Me.txtAmtC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbbCodeC
        '
        Me.cbbCodeC.BackColor = System.Drawing.Color.White
        Me.cbbCodeC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbbCodeC.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbCodeC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbbCodeC.Location = New System.Drawing.Point(15, 19)
        Me.cbbCodeC.Margin = New System.Windows.Forms.Padding(4)
        Me.cbbCodeC.MaxDropDownItems = 15
        Me.cbbCodeC.Name = "cbbCodeC"
        Me.cbbCodeC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbbCodeC.Size = New System.Drawing.Size(49, 23)
        Me.cbbCodeC.TabIndex = 0
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label89.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label89.Location = New System.Drawing.Point(65, 15)
        Me.Label89.Margin = New System.Windows.Forms.Padding(0)
        Me.Label89.Name = "Label89"
        Me.Label89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label89.Size = New System.Drawing.Size(16, 22)
        Me.Label89.TabIndex = 516
        Me.Label89.Text = "|"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(0, 1)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(31, 14)
        Me.Label32.TabIndex = 492
        Me.Label32.Text = "12c"
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Transparent
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.txtAmtD)
        Me.Panel28.Controls.Add(Me.cbbCodeD)
        Me.Panel28.Controls.Add(Me.Label91)
        Me.Panel28.Controls.Add(Me.Label48)
        Me.Panel28.Location = New System.Drawing.Point(546, 371)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(195, 46)
        Me.Panel28.TabIndex = 1240
        Me.Panel28.TabStop = True
        '
        'txtAmtD
        '
        Me.txtAmtD.AcceptsReturn = True
        Me.txtAmtD.BackColor = System.Drawing.Color.White
        Me.txtAmtD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAmtD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAmtD.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAmtD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAmtD.Location = New System.Drawing.Point(78, 24)
        Me.txtAmtD.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAmtD.MaxLength = 12
        Me.txtAmtD.Name = "txtAmtD"
        Me.txtAmtD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAmtD.Size = New System.Drawing.Size(105, 14)
        Me.txtAmtD.TabIndex = 1
        Me.txtAmtD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cbbCodeD
        '
        Me.cbbCodeD.BackColor = System.Drawing.Color.White
        Me.cbbCodeD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbbCodeD.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbCodeD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbbCodeD.Location = New System.Drawing.Point(15, 19)
        Me.cbbCodeD.Margin = New System.Windows.Forms.Padding(4)
        Me.cbbCodeD.MaxDropDownItems = 15
        Me.cbbCodeD.Name = "cbbCodeD"
        Me.cbbCodeD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbbCodeD.Size = New System.Drawing.Size(49, 23)
        Me.cbbCodeD.TabIndex = 0
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.Label91.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label91.Location = New System.Drawing.Point(65, 15)
        Me.Label91.Margin = New System.Windows.Forms.Padding(0)
        Me.Label91.Name = "Label91"
        Me.Label91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label91.Size = New System.Drawing.Size(16, 22)
        Me.Label91.TabIndex = 517
        Me.Label91.Text = "|"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(0, 1)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(31, 14)
        Me.Label48.TabIndex = 492
        Me.Label48.Text = "12d"
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Transparent
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label9)
        Me.Panel20.Controls.Add(Me.Label49)
        Me.Panel20.Location = New System.Drawing.Point(220, 416)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(114, 69)
        Me.Panel20.TabIndex = 1600
        Me.Panel20.TabStop = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(19, 2)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(90, 25)
        Me.Label9.TabIndex = 487
        Me.Label9.Text = "State wages, tips, etc. "
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(0, 1)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(20, 12)
        Me.Label49.TabIndex = 496
        Me.Label49.Text = "16"
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Transparent
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.Label52)
        Me.Panel29.Controls.Add(Me.Label51)
        Me.Panel29.Location = New System.Drawing.Point(332, 416)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(103, 69)
        Me.Panel29.TabIndex = 1700
        Me.Panel29.TabStop = True
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label52.Location = New System.Drawing.Point(19, 2)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(79, 25)
        Me.Label52.TabIndex = 487
        Me.Label52.Text = "State income tax"
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label51.Location = New System.Drawing.Point(0, 1)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(20, 12)
        Me.Label51.TabIndex = 496
        Me.Label51.Text = "17"
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Transparent
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.Label62)
        Me.Panel30.Controls.Add(Me.Label61)
        Me.Panel30.Location = New System.Drawing.Point(432, 416)
        Me.Panel30.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(113, 69)
        Me.Panel30.TabIndex = 1800
        Me.Panel30.TabStop = True
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label62.Location = New System.Drawing.Point(19, 2)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(90, 25)
        Me.Label62.TabIndex = 487
        Me.Label62.Text = "Local wages, tips, etc. "
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(0, 1)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(20, 12)
        Me.Label61.TabIndex = 496
        Me.Label61.Text = "18"
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Transparent
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.Label64)
        Me.Panel31.Controls.Add(Me.Label63)
        Me.Panel31.Location = New System.Drawing.Point(542, 416)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(111, 69)
        Me.Panel31.TabIndex = 1900
        Me.Panel31.TabStop = True
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label64.Location = New System.Drawing.Point(19, 2)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(79, 25)
        Me.Label64.TabIndex = 487
        Me.Label64.Text = "Local income tax"
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Location = New System.Drawing.Point(1, 1)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(20, 12)
        Me.Label63.TabIndex = 496
        Me.Label63.Text = "19"
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Transparent
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.Label66)
        Me.Panel32.Controls.Add(Me.Label65)
        Me.Panel32.Location = New System.Drawing.Point(652, 416)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(89, 69)
        Me.Panel32.TabIndex = 2000
        Me.Panel32.TabStop = True
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label66.Location = New System.Drawing.Point(18, 2)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(61, 25)
        Me.Label66.TabIndex = 487
        Me.Label66.Text = "Locality name"
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Location = New System.Drawing.Point(0, 1)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(20, 12)
        Me.Label65.TabIndex = 496
        Me.Label65.Text = "20"
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Transparent
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Location = New System.Drawing.Point(116, -1)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(1, 39)
        Me.Panel25.TabIndex = 491
        '
        'cbIsVoid
        '
        Me.cbIsVoid.AutoSize = True
        Me.cbIsVoid.Enabled = False
        Me.cbIsVoid.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.cbIsVoid.Location = New System.Drawing.Point(94, 14)
        Me.cbIsVoid.Margin = New System.Windows.Forms.Padding(4)
        Me.cbIsVoid.Name = "cbIsVoid"
        Me.cbIsVoid.Size = New System.Drawing.Size(15, 14)
        Me.cbIsVoid.TabIndex = 433
        Me.cbIsVoid.TabStop = False
        Me.cbIsVoid.UseVisualStyleBackColor = True
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(134, 2)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(173, 14)
        Me.Label60.TabIndex = 490
        Me.Label60.Text = "Employee’s social security number"
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(62, 14)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(28, 12)
        Me.Label36.TabIndex = 402
        Me.Label36.Text = "Void"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label58.Location = New System.Drawing.Point(119, 1)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(15, 14)
        Me.Label58.TabIndex = 489
        Me.Label58.Text = "a"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtRecipientSSN)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.Label60)
        Me.Panel1.Controls.Add(Me.cbIsVoid)
        Me.Panel1.Controls.Add(Me.Panel25)
        Me.Panel1.Location = New System.Drawing.Point(4, 9)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(309, 38)
        Me.Panel1.TabIndex = 461
        '
        'txtRecipientSSN
        '
        Me.txtRecipientSSN.AcceptsReturn = True
        Me.txtRecipientSSN.BackColor = System.Drawing.Color.White
        Me.txtRecipientSSN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRecipientSSN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRecipientSSN.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtRecipientSSN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRecipientSSN.Location = New System.Drawing.Point(136, 17)
        Me.txtRecipientSSN.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecipientSSN.MaxLength = 11
        Me.txtRecipientSSN.Name = "txtRecipientSSN"
        Me.txtRecipientSSN.ReadOnly = True
        Me.txtRecipientSSN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRecipientSSN.Size = New System.Drawing.Size(146, 14)
        Me.txtRecipientSSN.TabIndex = 492
        Me.txtRecipientSSN.TabStop = False
        Me.txtRecipientSSN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Transparent
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Location = New System.Drawing.Point(4, 9)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(58, 38)
        Me.Panel26.TabIndex = 463
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(52, 2)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(114, 25)
        Me.Label59.TabIndex = 487
        Me.Label59.Text = "Employer's State ID number"
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Transparent
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.Label94)
        Me.Panel24.Controls.Add(Me.Label59)
        Me.Panel24.Controls.Add(Me.Label54)
        Me.Panel24.Controls.Add(Me.Label93)
        Me.Panel24.Controls.Add(Me.Label53)
        Me.Panel24.Location = New System.Drawing.Point(4, 416)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(176, 69)
        Me.Panel24.TabIndex = 1500
        Me.Panel24.TabStop = True
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label94.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label94.Location = New System.Drawing.Point(37, 48)
        Me.Label94.Margin = New System.Windows.Forms.Padding(0)
        Me.Label94.Name = "Label94"
        Me.Label94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label94.Size = New System.Drawing.Size(10, 20)
        Me.Label94.TabIndex = 519
        Me.Label94.Text = "|"
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.Label93.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label93.Location = New System.Drawing.Point(37, 29)
        Me.Label93.Margin = New System.Windows.Forms.Padding(0)
        Me.Label93.Name = "Label93"
        Me.Label93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label93.Size = New System.Drawing.Size(10, 20)
        Me.Label93.TabIndex = 518
        Me.Label93.Text = "|"
        '
        'txtOtherLine3
        '
        Me.txtOtherLine3.AcceptsReturn = True
        Me.txtOtherLine3.BackColor = System.Drawing.Color.White
        Me.txtOtherLine3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOtherLine3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherLine3.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtOtherLine3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOtherLine3.Location = New System.Drawing.Point(4, 67)
        Me.txtOtherLine3.Margin = New System.Windows.Forms.Padding(4)
        Me.txtOtherLine3.MaxLength = 17
        Me.txtOtherLine3.Name = "txtOtherLine3"
        Me.txtOtherLine3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOtherLine3.Size = New System.Drawing.Size(108, 14)
        Me.txtOtherLine3.TabIndex = 4
        '
        'txtOtherLine2
        '
        Me.txtOtherLine2.AcceptsReturn = True
        Me.txtOtherLine2.BackColor = System.Drawing.Color.White
        Me.txtOtherLine2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOtherLine2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherLine2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtOtherLine2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOtherLine2.Location = New System.Drawing.Point(4, 45)
        Me.txtOtherLine2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtOtherLine2.MaxLength = 17
        Me.txtOtherLine2.Name = "txtOtherLine2"
        Me.txtOtherLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOtherLine2.Size = New System.Drawing.Size(108, 14)
        Me.txtOtherLine2.TabIndex = 2
        '
        'txtOtherLine1
        '
        Me.txtOtherLine1.AcceptsReturn = True
        Me.txtOtherLine1.BackColor = System.Drawing.Color.White
        Me.txtOtherLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOtherLine1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherLine1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtOtherLine1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOtherLine1.Location = New System.Drawing.Point(4, 23)
        Me.txtOtherLine1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtOtherLine1.MaxLength = 17
        Me.txtOtherLine1.Name = "txtOtherLine1"
        Me.txtOtherLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOtherLine1.Size = New System.Drawing.Size(108, 14)
        Me.txtOtherLine1.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(0, 1)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(19, 14)
        Me.Label5.TabIndex = 489
        Me.Label5.Text = "14"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(20, 2)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(34, 14)
        Me.Label1.TabIndex = 493
        Me.Label1.Text = "Other"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.txtOtherAmt1)
        Me.Panel7.Controls.Add(Me.txtOtherAmt2)
        Me.Panel7.Controls.Add(Me.txtOtherAmt3)
        Me.Panel7.Controls.Add(Me.Label1)
        Me.Panel7.Controls.Add(Me.Label5)
        Me.Panel7.Controls.Add(Me.txtOtherLine1)
        Me.Panel7.Controls.Add(Me.txtOtherLine2)
        Me.Panel7.Controls.Add(Me.txtOtherLine3)
        Me.Panel7.Location = New System.Drawing.Point(353, 326)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(195, 91)
        Me.Panel7.TabIndex = 1400
        Me.Panel7.TabStop = True
        '
        'txtOtherAmt1
        '
        Me.txtOtherAmt1.AcceptsReturn = True
        Me.txtOtherAmt1.BackColor = System.Drawing.Color.White
        Me.txtOtherAmt1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOtherAmt1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherAmt1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtOtherAmt1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOtherAmt1.Location = New System.Drawing.Point(116, 23)
        Me.txtOtherAmt1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtOtherAmt1.MaxLength = 12
        Me.txtOtherAmt1.Name = "txtOtherAmt1"
        Me.txtOtherAmt1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOtherAmt1.Size = New System.Drawing.Size(74, 14)
        Me.txtOtherAmt1.TabIndex = 1
        Me.txtOtherAmt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOtherAmt2
        '
        Me.txtOtherAmt2.AcceptsReturn = True
        Me.txtOtherAmt2.BackColor = System.Drawing.Color.White
        Me.txtOtherAmt2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOtherAmt2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherAmt2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtOtherAmt2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOtherAmt2.Location = New System.Drawing.Point(116, 45)
        Me.txtOtherAmt2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtOtherAmt2.MaxLength = 12
        Me.txtOtherAmt2.Name = "txtOtherAmt2"
        Me.txtOtherAmt2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOtherAmt2.Size = New System.Drawing.Size(74, 14)
        Me.txtOtherAmt2.TabIndex = 3
        Me.txtOtherAmt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOtherAmt3
        '
        Me.txtOtherAmt3.AcceptsReturn = True
        Me.txtOtherAmt3.BackColor = System.Drawing.Color.White
        Me.txtOtherAmt3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOtherAmt3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherAmt3.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtOtherAmt3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOtherAmt3.Location = New System.Drawing.Point(116, 67)
        Me.txtOtherAmt3.Margin = New System.Windows.Forms.Padding(4)
        Me.txtOtherAmt3.MaxLength = 12
        Me.txtOtherAmt3.Name = "txtOtherAmt3"
        Me.txtOtherAmt3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOtherAmt3.Size = New System.Drawing.Size(74, 14)
        Me.txtOtherAmt3.TabIndex = 5
        Me.txtOtherAmt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(455, 542)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(283, 14)
        Me.Label4.TabIndex = 502
        Me.Label4.Text = "For Privacy Act and Paperwork Reduction"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblInstruction
        '
        Me.lblInstruction.AutoSize = True
        Me.lblInstruction.BackColor = System.Drawing.Color.Transparent
        Me.lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInstruction.Font = New System.Drawing.Font("Arial", 10.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblInstruction.ForeColor = System.Drawing.Color.Blue
        Me.lblInstruction.Location = New System.Drawing.Point(4, 559)
        Me.lblInstruction.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInstruction.Size = New System.Drawing.Size(209, 18)
        Me.lblInstruction.TabIndex = 512
        Me.lblInstruction.Text = "Official W-2  IRS Instructions"
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label44.Location = New System.Drawing.Point(447, 558)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(291, 14)
        Me.Label44.TabIndex = 513
        Me.Label44.Text = "Act Notice, see the separate instructions."
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(20, 2)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(115, 14)
        Me.Label45.TabIndex = 397
        Me.Label45.Text = "Social security wages"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label19)
        Me.Panel8.Controls.Add(Me.Label45)
        Me.Panel8.Location = New System.Drawing.Point(353, 84)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(195, 39)
        Me.Panel8.TabIndex = 300
        Me.Panel8.TabStop = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(3, 1)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(13, 14)
        Me.Label19.TabIndex = 501
        Me.Label19.Text = "3"
        '
        'txtFedIncomeTWH
        '
        Me.txtFedIncomeTWH.AcceptsReturn = True
        Me.txtFedIncomeTWH.BackColor = System.Drawing.Color.White
        Me.txtFedIncomeTWH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFedIncomeTWH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFedIncomeTWH.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFedIncomeTWH.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFedIncomeTWH.Location = New System.Drawing.Point(570, 66)
        Me.txtFedIncomeTWH.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFedIncomeTWH.MaxLength = 12
        Me.txtFedIncomeTWH.Name = "txtFedIncomeTWH"
        Me.txtFedIncomeTWH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFedIncomeTWH.Size = New System.Drawing.Size(158, 14)
        Me.txtFedIncomeTWH.TabIndex = 2
        Me.txtFedIncomeTWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label31)
        Me.Panel14.Controls.Add(Me.Label24)
        Me.Panel14.Location = New System.Drawing.Point(546, 46)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(195, 39)
        Me.Panel14.TabIndex = 200
        Me.Panel14.TabStop = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(3, 1)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(13, 14)
        Me.Label31.TabIndex = 2011
        Me.Label31.Text = "2"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(20, 2)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(142, 14)
        Me.Label24.TabIndex = 1010
        Me.Label24.Text = "Federal income tax withheld"
        '
        'txtSSTWH
        '
        Me.txtSSTWH.AcceptsReturn = True
        Me.txtSSTWH.BackColor = System.Drawing.Color.White
        Me.txtSSTWH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSSTWH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSSTWH.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtSSTWH.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSSTWH.Location = New System.Drawing.Point(570, 104)
        Me.txtSSTWH.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSSTWH.MaxLength = 12
        Me.txtSSTWH.Name = "txtSSTWH"
        Me.txtSSTWH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSSTWH.Size = New System.Drawing.Size(158, 14)
        Me.txtSSTWH.TabIndex = 4
        Me.txtSSTWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMedicareTWH
        '
        Me.txtMedicareTWH.AcceptsReturn = True
        Me.txtMedicareTWH.BackColor = System.Drawing.Color.White
        Me.txtMedicareTWH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMedicareTWH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMedicareTWH.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtMedicareTWH.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMedicareTWH.Location = New System.Drawing.Point(570, 141)
        Me.txtMedicareTWH.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMedicareTWH.MaxLength = 12
        Me.txtMedicareTWH.Name = "txtMedicareTWH"
        Me.txtMedicareTWH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMedicareTWH.Size = New System.Drawing.Size(158, 14)
        Me.txtMedicareTWH.TabIndex = 6
        Me.txtMedicareTWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAllocatedTips
        '
        Me.txtAllocatedTips.AcceptsReturn = True
        Me.txtAllocatedTips.BackColor = System.Drawing.Color.White
        Me.txtAllocatedTips.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAllocatedTips.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAllocatedTips.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAllocatedTips.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAllocatedTips.Location = New System.Drawing.Point(570, 179)
        Me.txtAllocatedTips.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAllocatedTips.MaxLength = 12
        Me.txtAllocatedTips.Name = "txtAllocatedTips"
        Me.txtAllocatedTips.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAllocatedTips.Size = New System.Drawing.Size(158, 14)
        Me.txtAllocatedTips.TabIndex = 8
        Me.txtAllocatedTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSSTips
        '
        Me.txtSSTips.AcceptsReturn = True
        Me.txtSSTips.BackColor = System.Drawing.Color.White
        Me.txtSSTips.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSSTips.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSSTips.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtSSTips.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSSTips.Location = New System.Drawing.Point(375, 179)
        Me.txtSSTips.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSSTips.MaxLength = 12
        Me.txtSSTips.Name = "txtSSTips"
        Me.txtSSTips.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSSTips.Size = New System.Drawing.Size(158, 14)
        Me.txtSSTips.TabIndex = 7
        Me.txtSSTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVerificationCode
        '
        Me.txtVerificationCode.AcceptsReturn = True
        Me.txtVerificationCode.BackColor = System.Drawing.Color.White
        Me.txtVerificationCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtVerificationCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVerificationCode.Enabled = False
        Me.txtVerificationCode.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtVerificationCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtVerificationCode.Location = New System.Drawing.Point(329, 211)
        Me.txtVerificationCode.Margin = New System.Windows.Forms.Padding(4)
        Me.txtVerificationCode.MaxLength = 19
        Me.txtVerificationCode.Name = "txtVerificationCode"
        Me.txtVerificationCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVerificationCode.Size = New System.Drawing.Size(158, 14)
        Me.txtVerificationCode.TabIndex = 9
        Me.txtVerificationCode.Visible = False
        '
        'txtStateCode1
        '
        Me.txtStateCode1.AcceptsReturn = True
        Me.txtStateCode1.BackColor = System.Drawing.Color.White
        Me.txtStateCode1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateCode1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateCode1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateCode1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateCode1.Location = New System.Drawing.Point(11, 448)
        Me.txtStateCode1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStateCode1.MaxLength = 2
        Me.txtStateCode1.Name = "txtStateCode1"
        Me.txtStateCode1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateCode1.Size = New System.Drawing.Size(29, 14)
        Me.txtStateCode1.TabIndex = 2011
        Me.txtStateCode1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStateId1
        '
        Me.txtStateId1.AcceptsReturn = True
        Me.txtStateId1.BackColor = System.Drawing.Color.White
        Me.txtStateId1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateId1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateId1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateId1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateId1.Location = New System.Drawing.Point(53, 448)
        Me.txtStateId1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStateId1.MaxLength = 20
        Me.txtStateId1.Name = "txtStateId1"
        Me.txtStateId1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateId1.Size = New System.Drawing.Size(122, 14)
        Me.txtStateId1.TabIndex = 2012
        '
        'txtStateId2
        '
        Me.txtStateId2.AcceptsReturn = True
        Me.txtStateId2.BackColor = System.Drawing.Color.White
        Me.txtStateId2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateId2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateId2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateId2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateId2.Location = New System.Drawing.Point(53, 466)
        Me.txtStateId2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStateId2.MaxLength = 20
        Me.txtStateId2.Name = "txtStateId2"
        Me.txtStateId2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateId2.Size = New System.Drawing.Size(122, 14)
        Me.txtStateId2.TabIndex = 2019
        '
        'txtStateCode2
        '
        Me.txtStateCode2.AcceptsReturn = True
        Me.txtStateCode2.BackColor = System.Drawing.Color.White
        Me.txtStateCode2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateCode2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateCode2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateCode2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateCode2.Location = New System.Drawing.Point(11, 466)
        Me.txtStateCode2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStateCode2.MaxLength = 2
        Me.txtStateCode2.Name = "txtStateCode2"
        Me.txtStateCode2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateCode2.Size = New System.Drawing.Size(29, 14)
        Me.txtStateCode2.TabIndex = 2018
        Me.txtStateCode2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtStateWages2
        '
        Me.txtStateWages2.AcceptsReturn = True
        Me.txtStateWages2.BackColor = System.Drawing.Color.White
        Me.txtStateWages2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateWages2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateWages2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateWages2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateWages2.Location = New System.Drawing.Point(228, 466)
        Me.txtStateWages2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStateWages2.MaxLength = 12
        Me.txtStateWages2.Name = "txtStateWages2"
        Me.txtStateWages2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateWages2.Size = New System.Drawing.Size(99, 14)
        Me.txtStateWages2.TabIndex = 2020
        Me.txtStateWages2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStateWages1
        '
        Me.txtStateWages1.AcceptsReturn = True
        Me.txtStateWages1.BackColor = System.Drawing.Color.White
        Me.txtStateWages1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateWages1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateWages1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateWages1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateWages1.Location = New System.Drawing.Point(228, 448)
        Me.txtStateWages1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStateWages1.MaxLength = 12
        Me.txtStateWages1.Name = "txtStateWages1"
        Me.txtStateWages1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateWages1.Size = New System.Drawing.Size(99, 14)
        Me.txtStateWages1.TabIndex = 2013
        Me.txtStateWages1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStateIncomeTax2
        '
        Me.txtStateIncomeTax2.AcceptsReturn = True
        Me.txtStateIncomeTax2.BackColor = System.Drawing.Color.White
        Me.txtStateIncomeTax2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateIncomeTax2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateIncomeTax2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateIncomeTax2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateIncomeTax2.Location = New System.Drawing.Point(340, 466)
        Me.txtStateIncomeTax2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStateIncomeTax2.MaxLength = 12
        Me.txtStateIncomeTax2.Name = "txtStateIncomeTax2"
        Me.txtStateIncomeTax2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateIncomeTax2.Size = New System.Drawing.Size(88, 14)
        Me.txtStateIncomeTax2.TabIndex = 2021
        Me.txtStateIncomeTax2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStateIncomeTax1
        '
        Me.txtStateIncomeTax1.AcceptsReturn = True
        Me.txtStateIncomeTax1.BackColor = System.Drawing.Color.White
        Me.txtStateIncomeTax1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateIncomeTax1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateIncomeTax1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateIncomeTax1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateIncomeTax1.Location = New System.Drawing.Point(340, 448)
        Me.txtStateIncomeTax1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStateIncomeTax1.MaxLength = 12
        Me.txtStateIncomeTax1.Name = "txtStateIncomeTax1"
        Me.txtStateIncomeTax1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateIncomeTax1.Size = New System.Drawing.Size(88, 14)
        Me.txtStateIncomeTax1.TabIndex = 2014
        Me.txtStateIncomeTax1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLocalWages2
        '
        Me.txtLocalWages2.AcceptsReturn = True
        Me.txtLocalWages2.BackColor = System.Drawing.Color.White
        Me.txtLocalWages2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLocalWages2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLocalWages2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtLocalWages2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLocalWages2.Location = New System.Drawing.Point(440, 466)
        Me.txtLocalWages2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLocalWages2.MaxLength = 12
        Me.txtLocalWages2.Name = "txtLocalWages2"
        Me.txtLocalWages2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLocalWages2.Size = New System.Drawing.Size(99, 14)
        Me.txtLocalWages2.TabIndex = 2022
        Me.txtLocalWages2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLocalWages1
        '
        Me.txtLocalWages1.AcceptsReturn = True
        Me.txtLocalWages1.BackColor = System.Drawing.Color.White
        Me.txtLocalWages1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLocalWages1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLocalWages1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtLocalWages1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLocalWages1.Location = New System.Drawing.Point(440, 448)
        Me.txtLocalWages1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLocalWages1.MaxLength = 12
        Me.txtLocalWages1.Name = "txtLocalWages1"
        Me.txtLocalWages1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLocalWages1.Size = New System.Drawing.Size(99, 14)
        Me.txtLocalWages1.TabIndex = 2015
        Me.txtLocalWages1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLocalIncomeTax2
        '
        Me.txtLocalIncomeTax2.AcceptsReturn = True
        Me.txtLocalIncomeTax2.BackColor = System.Drawing.Color.White
        Me.txtLocalIncomeTax2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLocalIncomeTax2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLocalIncomeTax2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtLocalIncomeTax2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLocalIncomeTax2.Location = New System.Drawing.Point(550, 466)
        Me.txtLocalIncomeTax2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLocalIncomeTax2.MaxLength = 12
        Me.txtLocalIncomeTax2.Name = "txtLocalIncomeTax2"
        Me.txtLocalIncomeTax2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLocalIncomeTax2.Size = New System.Drawing.Size(97, 14)
        Me.txtLocalIncomeTax2.TabIndex = 2023
        Me.txtLocalIncomeTax2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLocalIncomeTax1
        '
        Me.txtLocalIncomeTax1.AcceptsReturn = True
        Me.txtLocalIncomeTax1.BackColor = System.Drawing.Color.White
        Me.txtLocalIncomeTax1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLocalIncomeTax1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLocalIncomeTax1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtLocalIncomeTax1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLocalIncomeTax1.Location = New System.Drawing.Point(550, 448)
        Me.txtLocalIncomeTax1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLocalIncomeTax1.MaxLength = 12
        Me.txtLocalIncomeTax1.Name = "txtLocalIncomeTax1"
        Me.txtLocalIncomeTax1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLocalIncomeTax1.Size = New System.Drawing.Size(97, 14)
        Me.txtLocalIncomeTax1.TabIndex = 2016
        Me.txtLocalIncomeTax1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLocalityName2
        '
        Me.txtLocalityName2.AcceptsReturn = True
        Me.txtLocalityName2.BackColor = System.Drawing.Color.White
        Me.txtLocalityName2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLocalityName2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLocalityName2.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtLocalityName2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLocalityName2.Location = New System.Drawing.Point(659, 466)
        Me.txtLocalityName2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLocalityName2.MaxLength = 7
        Me.txtLocalityName2.Name = "txtLocalityName2"
        Me.txtLocalityName2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLocalityName2.Size = New System.Drawing.Size(78, 14)
        Me.txtLocalityName2.TabIndex = 2024
        Me.txtLocalityName2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLocalityName1
        '
        Me.txtLocalityName1.AcceptsReturn = True
        Me.txtLocalityName1.BackColor = System.Drawing.Color.White
        Me.txtLocalityName1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLocalityName1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLocalityName1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtLocalityName1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLocalityName1.Location = New System.Drawing.Point(659, 448)
        Me.txtLocalityName1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLocalityName1.MaxLength = 7
        Me.txtLocalityName1.Name = "txtLocalityName1"
        Me.txtLocalityName1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLocalityName1.Size = New System.Drawing.Size(78, 14)
        Me.txtLocalityName1.TabIndex = 2017
        Me.txtLocalityName1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Transparent
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.Label100)
        Me.Panel23.Controls.Add(Me.chkStateFiling2)
        Me.Panel23.Controls.Add(Me.chkStateFiling1)
        Me.Panel23.Location = New System.Drawing.Point(179, 416)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(42, 69)
        Me.Panel23.TabIndex = 2025
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.Transparent
        Me.Label100.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label100.Location = New System.Drawing.Point(0, 2)
        Me.Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label100.Size = New System.Drawing.Size(40, 25)
        Me.Label100.TabIndex = 219
        Me.Label100.Text = "File " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Direct *"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'chkStateFiling2
        '
        Me.chkStateFiling2.AutoSize = True
        Me.chkStateFiling2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkStateFiling2.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkStateFiling2.Location = New System.Drawing.Point(11, 50)
        Me.chkStateFiling2.Margin = New System.Windows.Forms.Padding(4)
        Me.chkStateFiling2.Name = "chkStateFiling2"
        Me.chkStateFiling2.Size = New System.Drawing.Size(15, 14)
        Me.chkStateFiling2.TabIndex = 221
        Me.chkStateFiling2.TabStop = False
        Me.chkStateFiling2.UseVisualStyleBackColor = True
        '
        'chkStateFiling1
        '
        Me.chkStateFiling1.AutoSize = True
        Me.chkStateFiling1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkStateFiling1.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.chkStateFiling1.Location = New System.Drawing.Point(11, 30)
        Me.chkStateFiling1.Margin = New System.Windows.Forms.Padding(4)
        Me.chkStateFiling1.Name = "chkStateFiling1"
        Me.chkStateFiling1.Size = New System.Drawing.Size(15, 14)
        Me.chkStateFiling1.TabIndex = 220
        Me.chkStateFiling1.TabStop = False
        Me.chkStateFiling1.UseVisualStyleBackColor = True
        '
        'Panel33
        '
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Controls.Add(Me.Label99)
        Me.Panel33.Controls.Add(Me.Label102)
        Me.Panel33.Location = New System.Drawing.Point(546, 84)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(195, 39)
        Me.Panel33.TabIndex = 400
        Me.Panel33.TabStop = True
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label99.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label99.Location = New System.Drawing.Point(3, 1)
        Me.Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label99.Size = New System.Drawing.Size(13, 14)
        Me.Label99.TabIndex = 2011
        Me.Label99.Text = "4"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label102.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label102.Location = New System.Drawing.Point(20, 2)
        Me.Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label102.Size = New System.Drawing.Size(140, 14)
        Me.Label102.TabIndex = 1010
        Me.Label102.Text = "Social security tax withheld"
        '
        'pnlFilingDirect
        '
        Me.pnlFilingDirect.BackColor = System.Drawing.Color.Beige
        Me.pnlFilingDirect.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFilingDirect.Controls.Add(Me.Label16)
        Me.pnlFilingDirect.Location = New System.Drawing.Point(4, 484)
        Me.pnlFilingDirect.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlFilingDirect.Name = "pnlFilingDirect"
        Me.pnlFilingDirect.Size = New System.Drawing.Size(737, 38)
        Me.pnlFilingDirect.TabIndex = 2026
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Calibri", 10.2!)
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(1, 1)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(700, 32)
        Me.Label16.TabIndex = 219
        Me.Label16.Text = resources.GetString("Label16.Text")
        '
        'IrsFormw2Uc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblFormYear)
        Me.Controls.Add(Me.pnlFilingDirect)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtLocalWages2)
        Me.Controls.Add(Me.txtLocalWages1)
        Me.Controls.Add(Me.Panel30)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.txtLocalityName1)
        Me.Controls.Add(Me.txtSSTWH)
        Me.Controls.Add(Me.txtLocalityName2)
        Me.Controls.Add(Me.Panel32)
        Me.Controls.Add(Me.txtLocalIncomeTax1)
        Me.Controls.Add(Me.txtLocalIncomeTax2)
        Me.Controls.Add(Me.txtStateIncomeTax2)
        Me.Controls.Add(Me.txtStateIncomeTax1)
        Me.Controls.Add(Me.Panel29)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.lblInstruction)
        Me.Controls.Add(Me.txtAllocatedTips)
        Me.Controls.Add(Me.txtStateWages2)
        Me.Controls.Add(Me.txtStateWages1)
        Me.Controls.Add(Me.txtStateCode1)
        Me.Controls.Add(Me.txtStateId1)
        Me.Controls.Add(Me.txtStateId2)
        Me.Controls.Add(Me.txtStateCode2)
        Me.Controls.Add(Me.txtSSTips)
        Me.Controls.Add(Me.txtMedicareTWH)
        Me.Controls.Add(Me.txtFedIncomeTWH)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.txtFilerEIN)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.txtWages)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.txtFilerName)
        Me.Controls.Add(Me.txtSSWages)
        Me.Controls.Add(Me.txtFilerAddressLine1)
        Me.Controls.Add(Me.txtFilerAddressLine2)
        Me.Controls.Add(Me.txtFilerAddressCityStateZip)
        Me.Controls.Add(Me.txtFilerPhone)
        Me.Controls.Add(Me.txtControlNumber)
        Me.Controls.Add(Me.txtMedicareWagesTips)
        Me.Controls.Add(Me.txtDependentCareBenefits)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Panel27)
        Me.Controls.Add(Me.txtVerificationCode)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel33)
        Me.Controls.Add(Me.Panel31)
        Me.Margin = New System.Windows.Forms.Padding(4, 0, 4, 4)
        Me.Name = "IrsFormw2Uc"
        Me.Size = New System.Drawing.Size(745, 577)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.pnlFilingDirect.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
