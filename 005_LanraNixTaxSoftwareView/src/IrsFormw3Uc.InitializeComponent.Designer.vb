' The designer part the first commit lacks: it creates the declared controls and lays them out as the form's boxes.
Partial Class IrsFormw3Uc

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.txtControlNumber = New System.Windows.Forms.TextBox()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.cbIs941 = New System.Windows.Forms.CheckBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.cbIsMilitary = New System.Windows.Forms.CheckBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.cbIs943 = New System.Windows.Forms.CheckBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.cbIs944 = New System.Windows.Forms.CheckBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.cbIsCT1 = New System.Windows.Forms.CheckBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.cbIsHshld = New System.Windows.Forms.CheckBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.cbIsMedicare = New System.Windows.Forms.CheckBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.pnDivider1 = New System.Windows.Forms.Panel()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.cbIsNoneApply = New System.Windows.Forms.CheckBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.cbIs501c = New System.Windows.Forms.CheckBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.cbIsFederal = New System.Windows.Forms.CheckBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.cbIsStateLocalNon501c = New System.Windows.Forms.CheckBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.cbIsStateLocal501c = New System.Windows.Forms.CheckBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.pnDivider2 = New System.Windows.Forms.Panel()
        Me.cbIsThirdPartySickPay = New System.Windows.Forms.CheckBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtTotalNumber = New System.Windows.Forms.TextBox()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtEstablishmentNumber = New System.Windows.Forms.TextBox()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txtFilerEIN = New System.Windows.Forms.TextBox()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtFilerName = New System.Windows.Forms.TextBox()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.txtFilerPhone = New System.Windows.Forms.TextBox()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtOtherEIN = New System.Windows.Forms.TextBox()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.lbCMBNo = New System.Windows.Forms.Label()
        Me.lblFormYear = New System.Windows.Forms.Label()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtWages = New System.Windows.Forms.TextBox()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtSSWages = New System.Windows.Forms.TextBox()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtMedicareWagesTips = New System.Windows.Forms.TextBox()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtSSTips = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.txtNonqualifiedPlans = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.txtFedIncomeTWH = New System.Windows.Forms.TextBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.txtSSTWH = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.txtMedicareTWH = New System.Windows.Forms.TextBox()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtAllocatedTips = New System.Windows.Forms.TextBox()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtDependentCareBenefits = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.txtDeferredCompensation = New System.Windows.Forms.TextBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtThirdPartySickPay = New System.Windows.Forms.TextBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtIncomeBySickPay = New System.Windows.Forms.TextBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.cbbState = New System.Windows.Forms.ComboBox()
        Me.txtStateId = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtStateWages = New System.Windows.Forms.TextBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtStateIncome = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtLocalWages = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtLocalIncome = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtContactPerson = New System.Windows.Forms.TextBox()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPhoneNum = New System.Windows.Forms.TextBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtEmail = New System.Windows.Forms.TextBox()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtFaxNum = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtOfficeOnly = New System.Windows.Forms.TextBox()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Panel4.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(10, 10)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(45, 18)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Form"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label86)
        Me.Panel4.Location = New System.Drawing.Point(57, 5)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(131, 30)
        Me.Panel4.TabIndex = 1
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label86.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label86.Location = New System.Drawing.Point(1, 1)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label86.Size = New System.Drawing.Size(127, 26)
        Me.Label86.TabIndex = 0
        Me.Label86.Text = "W-3"
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Transparent
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.Label87)
        Me.Panel23.Location = New System.Drawing.Point(478, 4)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(384, 28)
        Me.Panel23.TabIndex = 2
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label87.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label87.Location = New System.Drawing.Point(1, 1)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label87.Size = New System.Drawing.Size(380, 24)
        Me.Label87.TabIndex = 0
        Me.Label87.Text = "Transmittal of Wage and Tax Statements"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.Transparent
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel38.Controls.Add(Me.Label89)
        Me.Panel38.Controls.Add(Me.Label90)
        Me.Panel38.Controls.Add(Me.txtControlNumber)
        Me.Panel38.Location = New System.Drawing.Point(4, 34)
        Me.Panel38.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(325, 41)
        Me.Panel38.TabIndex = 3
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label89.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label89.Location = New System.Drawing.Point(1, 0)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label89.Size = New System.Drawing.Size(17, 16)
        Me.Label89.TabIndex = 0
        Me.Label89.Text = "a"
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label90.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label90.Location = New System.Drawing.Point(17, 2)
        Me.Label90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label90.Size = New System.Drawing.Size(302, 15)
        Me.Label90.TabIndex = 1
        Me.Label90.Text = "Control number"
        '
        'txtControlNumber
        '
        Me.txtControlNumber.AcceptsReturn = True
        Me.txtControlNumber.BackColor = System.Drawing.Color.White
        Me.txtControlNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtControlNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtControlNumber.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtControlNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtControlNumber.Location = New System.Drawing.Point(4, 18)
        Me.txtControlNumber.Margin = New System.Windows.Forms.Padding(4)
        Me.txtControlNumber.Name = "txtControlNumber"
        Me.txtControlNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtControlNumber.Size = New System.Drawing.Size(150, 14)
        Me.txtControlNumber.TabIndex = 2
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.Transparent
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel39.Controls.Add(Me.Label106)
        Me.Panel39.Controls.Add(Me.Label110)
        Me.Panel39.Controls.Add(Me.cbIs941)
        Me.Panel39.Controls.Add(Me.Label91)
        Me.Panel39.Controls.Add(Me.cbIsMilitary)
        Me.Panel39.Controls.Add(Me.Label93)
        Me.Panel39.Controls.Add(Me.cbIs943)
        Me.Panel39.Controls.Add(Me.Label92)
        Me.Panel39.Controls.Add(Me.cbIs944)
        Me.Panel39.Controls.Add(Me.Label94)
        Me.Panel39.Controls.Add(Me.cbIsCT1)
        Me.Panel39.Controls.Add(Me.Label95)
        Me.Panel39.Controls.Add(Me.cbIsHshld)
        Me.Panel39.Controls.Add(Me.Label97)
        Me.Panel39.Controls.Add(Me.cbIsMedicare)
        Me.Panel39.Controls.Add(Me.Label99)
        Me.Panel39.Controls.Add(Me.pnDivider1)
        Me.Panel39.Controls.Add(Me.Label101)
        Me.Panel39.Controls.Add(Me.cbIsNoneApply)
        Me.Panel39.Controls.Add(Me.Label98)
        Me.Panel39.Controls.Add(Me.cbIs501c)
        Me.Panel39.Controls.Add(Me.Label103)
        Me.Panel39.Controls.Add(Me.cbIsFederal)
        Me.Panel39.Controls.Add(Me.Label104)
        Me.Panel39.Controls.Add(Me.cbIsStateLocalNon501c)
        Me.Panel39.Controls.Add(Me.Label61)
        Me.Panel39.Controls.Add(Me.cbIsStateLocal501c)
        Me.Panel39.Controls.Add(Me.Label105)
        Me.Panel39.Controls.Add(Me.pnDivider2)
        Me.Panel39.Controls.Add(Me.cbIsThirdPartySickPay)
        Me.Panel39.Controls.Add(Me.Label108)
        Me.Panel39.Location = New System.Drawing.Point(4, 74)
        Me.Panel39.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(325, 138)
        Me.Panel39.TabIndex = 4
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.Transparent
        Me.Label106.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label106.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label106.Location = New System.Drawing.Point(1, 0)
        Me.Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label106.Size = New System.Drawing.Size(17, 16)
        Me.Label106.TabIndex = 0
        Me.Label106.Text = "b"
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.Transparent
        Me.Label110.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label110.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label110.Location = New System.Drawing.Point(17, 2)
        Me.Label110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label110.Size = New System.Drawing.Size(295, 15)
        Me.Label110.TabIndex = 1
        Me.Label110.Text = "Kind of Payer (Check one)"
        '
        'cbIs941
        '
        Me.cbIs941.AutoSize = True
        Me.cbIs941.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbIs941.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.cbIs941.Location = New System.Drawing.Point(4, 18)
        Me.cbIs941.Margin = New System.Windows.Forms.Padding(4)
        Me.cbIs941.Name = "cbIs941"
        Me.cbIs941.Size = New System.Drawing.Size(15, 14)
        Me.cbIs941.TabIndex = 2
        Me.cbIs941.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label91.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label91.Location = New System.Drawing.Point(21, 19)
        Me.Label91.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label91.Size = New System.Drawing.Size(59, 14)
        Me.Label91.TabIndex = 3
        Me.Label91.Text = "941"
        '
        'cbIsMilitary
        '
        Me.cbIsMilitary.AutoSize = True
        Me.cbIsMilitary.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbIsMilitary.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.cbIsMilitary.Location = New System.Drawing.Point(82, 18)
        Me.cbIsMilitary.Margin = New System.Windows.Forms.Padding(4)
        Me.cbIsMilitary.Name = "cbIsMilitary"
        Me.cbIsMilitary.Size = New System.Drawing.Size(15, 14)
        Me.cbIsMilitary.TabIndex = 4
        Me.cbIsMilitary.UseVisualStyleBackColor = True
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.Transparent
        Me.Label93.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label93.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label93.Location = New System.Drawing.Point(99, 19)
        Me.Label93.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label93.Size = New System.Drawing.Size(59, 14)
        Me.Label93.TabIndex = 5
        Me.Label93.Text = "Military"
        '
        'cbIs943
        '
        Me.cbIs943.AutoSize = True
        Me.cbIs943.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbIs943.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.cbIs943.Location = New System.Drawing.Point(160, 18)
        Me.cbIs943.Margin = New System.Windows.Forms.Padding(4)
        Me.cbIs943.Name = "cbIs943"
        Me.cbIs943.Size = New System.Drawing.Size(15, 14)
        Me.cbIs943.TabIndex = 6
        Me.cbIs943.UseVisualStyleBackColor = True
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.Transparent
        Me.Label92.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label92.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label92.Location = New System.Drawing.Point(177, 19)
        Me.Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label92.Size = New System.Drawing.Size(59, 14)
        Me.Label92.TabIndex = 7
        Me.Label92.Text = "943"
        '
        'cbIs944
        '
        Me.cbIs944.AutoSize = True
        Me.cbIs944.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbIs944.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.cbIs944.Location = New System.Drawing.Point(238, 18)
        Me.cbIs944.Margin = New System.Windows.Forms.Padding(4)
        Me.cbIs944.Name = "cbIs944"
        Me.cbIs944.Size = New System.Drawing.Size(15, 14)
        Me.cbIs944.TabIndex = 8
        Me.cbIs944.UseVisualStyleBackColor = True
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.Transparent
        Me.Label94.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label94.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label94.Location = New System.Drawing.Point(255, 19)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label94.Size = New System.Drawing.Size(59, 14)
        Me.Label94.TabIndex = 9
        Me.Label94.Text = "944"
        '
        'cbIsCT1
        '
        Me.cbIsCT1.AutoSize = True
        Me.cbIsCT1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbIsCT1.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.cbIsCT1.Location = New System.Drawing.Point(4, 36)
        Me.cbIsCT1.Margin = New System.Windows.Forms.Padding(4)
        Me.cbIsCT1.Name = "cbIsCT1"
        Me.cbIsCT1.Size = New System.Drawing.Size(15, 14)
        Me.cbIsCT1.TabIndex = 10
        Me.cbIsCT1.UseVisualStyleBackColor = True
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label95.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label95.Location = New System.Drawing.Point(21, 37)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label95.Size = New System.Drawing.Size(59, 14)
        Me.Label95.TabIndex = 11
        Me.Label95.Text = "CT-1"
        '
        'cbIsHshld
        '
        Me.cbIsHshld.AutoSize = True
        Me.cbIsHshld.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbIsHshld.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.cbIsHshld.Location = New System.Drawing.Point(82, 36)
        Me.cbIsHshld.Margin = New System.Windows.Forms.Padding(4)
        Me.cbIsHshld.Name = "cbIsHshld"
        Me.cbIsHshld.Size = New System.Drawing.Size(15, 14)
        Me.cbIsHshld.TabIndex = 12
        Me.cbIsHshld.UseVisualStyleBackColor = True
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.Transparent
        Me.Label97.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label97.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label97.Location = New System.Drawing.Point(99, 37)
        Me.Label97.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label97.Size = New System.Drawing.Size(59, 14)
        Me.Label97.TabIndex = 13
        Me.Label97.Text = "Hshld. emp."
        '
        'cbIsMedicare
        '
        Me.cbIsMedicare.AutoSize = True
        Me.cbIsMedicare.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbIsMedicare.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.cbIsMedicare.Location = New System.Drawing.Point(160, 36)
        Me.cbIsMedicare.Margin = New System.Windows.Forms.Padding(4)
        Me.cbIsMedicare.Name = "cbIsMedicare"
        Me.cbIsMedicare.Size = New System.Drawing.Size(15, 14)
        Me.cbIsMedicare.TabIndex = 14
        Me.cbIsMedicare.UseVisualStyleBackColor = True
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.Transparent
        Me.Label99.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label99.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label99.Location = New System.Drawing.Point(177, 37)
        Me.Label99.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label99.Size = New System.Drawing.Size(131, 14)
        Me.Label99.TabIndex = 15
        Me.Label99.Text = "Medicare govt. emp."
        '
        'pnDivider1
        '
        Me.pnDivider1.BackColor = System.Drawing.Color.Transparent
        Me.pnDivider1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnDivider1.Location = New System.Drawing.Point(-1, 55)
        Me.pnDivider1.Margin = New System.Windows.Forms.Padding(4)
        Me.pnDivider1.Name = "pnDivider1"
        Me.pnDivider1.Size = New System.Drawing.Size(325, 1)
        Me.pnDivider1.TabIndex = 16
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label101.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label101.Location = New System.Drawing.Point(17, 59)
        Me.Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label101.Size = New System.Drawing.Size(295, 14)
        Me.Label101.TabIndex = 17
        Me.Label101.Text = "Kind of Employer (Check one)"
        '
        'cbIsNoneApply
        '
        Me.cbIsNoneApply.AutoSize = True
        Me.cbIsNoneApply.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbIsNoneApply.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.cbIsNoneApply.Location = New System.Drawing.Point(4, 75)
        Me.cbIsNoneApply.Margin = New System.Windows.Forms.Padding(4)
        Me.cbIsNoneApply.Name = "cbIsNoneApply"
        Me.cbIsNoneApply.Size = New System.Drawing.Size(15, 14)
        Me.cbIsNoneApply.TabIndex = 18
        Me.cbIsNoneApply.UseVisualStyleBackColor = True
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.Transparent
        Me.Label98.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label98.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label98.Location = New System.Drawing.Point(21, 76)
        Me.Label98.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label98.Size = New System.Drawing.Size(81, 14)
        Me.Label98.TabIndex = 19
        Me.Label98.Text = "None apply"
        '
        'cbIs501c
        '
        Me.cbIs501c.AutoSize = True
        Me.cbIs501c.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbIs501c.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.cbIs501c.Location = New System.Drawing.Point(104, 75)
        Me.cbIs501c.Margin = New System.Windows.Forms.Padding(4)
        Me.cbIs501c.Name = "cbIs501c"
        Me.cbIs501c.Size = New System.Drawing.Size(15, 14)
        Me.cbIs501c.TabIndex = 20
        Me.cbIs501c.UseVisualStyleBackColor = True
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.Transparent
        Me.Label103.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label103.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label103.Location = New System.Drawing.Point(121, 76)
        Me.Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label103.Size = New System.Drawing.Size(91, 14)
        Me.Label103.TabIndex = 21
        Me.Label103.Text = "501c non-govt."
        '
        'cbIsFederal
        '
        Me.cbIsFederal.AutoSize = True
        Me.cbIsFederal.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbIsFederal.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.cbIsFederal.Location = New System.Drawing.Point(214, 75)
        Me.cbIsFederal.Margin = New System.Windows.Forms.Padding(4)
        Me.cbIsFederal.Name = "cbIsFederal"
        Me.cbIsFederal.Size = New System.Drawing.Size(15, 14)
        Me.cbIsFederal.TabIndex = 22
        Me.cbIsFederal.UseVisualStyleBackColor = True
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label104.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label104.Location = New System.Drawing.Point(231, 76)
        Me.Label104.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label104.Name = "Label104"
        Me.Label104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label104.Size = New System.Drawing.Size(81, 14)
        Me.Label104.TabIndex = 23
        Me.Label104.Text = "Federal govt."
        '
        'cbIsStateLocalNon501c
        '
        Me.cbIsStateLocalNon501c.AutoSize = True
        Me.cbIsStateLocalNon501c.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbIsStateLocalNon501c.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.cbIsStateLocalNon501c.Location = New System.Drawing.Point(4, 93)
        Me.cbIsStateLocalNon501c.Margin = New System.Windows.Forms.Padding(4)
        Me.cbIsStateLocalNon501c.Name = "cbIsStateLocalNon501c"
        Me.cbIsStateLocalNon501c.Size = New System.Drawing.Size(15, 14)
        Me.cbIsStateLocalNon501c.TabIndex = 24
        Me.cbIsStateLocalNon501c.UseVisualStyleBackColor = True
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(21, 94)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(131, 14)
        Me.Label61.TabIndex = 25
        Me.Label61.Text = "State/local non-501c"
        '
        'cbIsStateLocal501c
        '
        Me.cbIsStateLocal501c.AutoSize = True
        Me.cbIsStateLocal501c.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbIsStateLocal501c.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.cbIsStateLocal501c.Location = New System.Drawing.Point(154, 93)
        Me.cbIsStateLocal501c.Margin = New System.Windows.Forms.Padding(4)
        Me.cbIsStateLocal501c.Name = "cbIsStateLocal501c"
        Me.cbIsStateLocal501c.Size = New System.Drawing.Size(15, 14)
        Me.cbIsStateLocal501c.TabIndex = 26
        Me.cbIsStateLocal501c.UseVisualStyleBackColor = True
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label105.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label105.Location = New System.Drawing.Point(171, 94)
        Me.Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label105.Size = New System.Drawing.Size(131, 14)
        Me.Label105.TabIndex = 27
        Me.Label105.Text = "State/local 501c"
        '
        'pnDivider2
        '
        Me.pnDivider2.BackColor = System.Drawing.Color.Transparent
        Me.pnDivider2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnDivider2.Location = New System.Drawing.Point(-1, 112)
        Me.pnDivider2.Margin = New System.Windows.Forms.Padding(4)
        Me.pnDivider2.Name = "pnDivider2"
        Me.pnDivider2.Size = New System.Drawing.Size(325, 1)
        Me.pnDivider2.TabIndex = 28
        '
        'cbIsThirdPartySickPay
        '
        Me.cbIsThirdPartySickPay.AutoSize = True
        Me.cbIsThirdPartySickPay.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbIsThirdPartySickPay.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.cbIsThirdPartySickPay.Location = New System.Drawing.Point(4, 116)
        Me.cbIsThirdPartySickPay.Margin = New System.Windows.Forms.Padding(4)
        Me.cbIsThirdPartySickPay.Name = "cbIsThirdPartySickPay"
        Me.cbIsThirdPartySickPay.Size = New System.Drawing.Size(15, 14)
        Me.cbIsThirdPartySickPay.TabIndex = 29
        Me.cbIsThirdPartySickPay.UseVisualStyleBackColor = True
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label108.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label108.Location = New System.Drawing.Point(21, 117)
        Me.Label108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label108.Size = New System.Drawing.Size(281, 14)
        Me.Label108.TabIndex = 30
        Me.Label108.Text = "Third-party sick pay (Check if applicable)"
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Transparent
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label39)
        Me.Panel20.Controls.Add(Me.Label10)
        Me.Panel20.Controls.Add(Me.txtTotalNumber)
        Me.Panel20.Location = New System.Drawing.Point(4, 211)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(163, 41)
        Me.Panel20.TabIndex = 5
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
        Me.Label39.Text = "c"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(17, 2)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(140, 15)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Total number of Forms W-2"
        '
        'txtTotalNumber
        '
        Me.txtTotalNumber.AcceptsReturn = True
        Me.txtTotalNumber.BackColor = System.Drawing.Color.White
        Me.txtTotalNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalNumber.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtTotalNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTotalNumber.Location = New System.Drawing.Point(4, 18)
        Me.txtTotalNumber.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTotalNumber.Name = "txtTotalNumber"
        Me.txtTotalNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTotalNumber.Size = New System.Drawing.Size(80, 14)
        Me.txtTotalNumber.TabIndex = 2
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Transparent
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.Label40)
        Me.Panel27.Controls.Add(Me.Label44)
        Me.Panel27.Controls.Add(Me.txtEstablishmentNumber)
        Me.Panel27.Location = New System.Drawing.Point(166, 211)
        Me.Panel27.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(163, 41)
        Me.Panel27.TabIndex = 6
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(1, 0)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(17, 16)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "d"
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label44.Location = New System.Drawing.Point(17, 2)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(140, 15)
        Me.Label44.TabIndex = 1
        Me.Label44.Text = "Establishment number"
        '
        'txtEstablishmentNumber
        '
        Me.txtEstablishmentNumber.AcceptsReturn = True
        Me.txtEstablishmentNumber.BackColor = System.Drawing.Color.White
        Me.txtEstablishmentNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEstablishmentNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEstablishmentNumber.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtEstablishmentNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEstablishmentNumber.Location = New System.Drawing.Point(4, 18)
        Me.txtEstablishmentNumber.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEstablishmentNumber.Name = "txtEstablishmentNumber"
        Me.txtEstablishmentNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEstablishmentNumber.Size = New System.Drawing.Size(120, 14)
        Me.txtEstablishmentNumber.TabIndex = 2
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Transparent
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.Label48)
        Me.Panel29.Controls.Add(Me.Label52)
        Me.Panel29.Controls.Add(Me.txtFilerEIN)
        Me.Panel29.Location = New System.Drawing.Point(4, 251)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(325, 41)
        Me.Panel29.TabIndex = 7
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(1, 0)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(17, 16)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "e"
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label52.Location = New System.Drawing.Point(17, 2)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(302, 15)
        Me.Label52.TabIndex = 1
        Me.Label52.Text = "Employer identification number (EIN)"
        '
        'txtFilerEIN
        '
        Me.txtFilerEIN.AcceptsReturn = True
        Me.txtFilerEIN.BackColor = System.Drawing.Color.White
        Me.txtFilerEIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerEIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerEIN.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerEIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerEIN.Location = New System.Drawing.Point(4, 18)
        Me.txtFilerEIN.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerEIN.Name = "txtFilerEIN"
        Me.txtFilerEIN.ReadOnly = True
        Me.txtFilerEIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerEIN.Size = New System.Drawing.Size(150, 14)
        Me.txtFilerEIN.TabIndex = 2
        Me.txtFilerEIN.TabStop = False
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Transparent
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.Label49)
        Me.Panel30.Controls.Add(Me.Label53)
        Me.Panel30.Controls.Add(Me.txtFilerName)
        Me.Panel30.Location = New System.Drawing.Point(4, 291)
        Me.Panel30.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(325, 41)
        Me.Panel30.TabIndex = 8
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(1, 0)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(17, 16)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "f"
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(17, 2)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(302, 15)
        Me.Label53.TabIndex = 1
        Me.Label53.Text = "Employer's name"
        '
        'txtFilerName
        '
        Me.txtFilerName.AcceptsReturn = True
        Me.txtFilerName.BackColor = System.Drawing.Color.White
        Me.txtFilerName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerName.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerName.Location = New System.Drawing.Point(4, 18)
        Me.txtFilerName.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerName.Name = "txtFilerName"
        Me.txtFilerName.ReadOnly = True
        Me.txtFilerName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerName.Size = New System.Drawing.Size(313, 14)
        Me.txtFilerName.TabIndex = 2
        Me.txtFilerName.TabStop = False
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Transparent
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.Label51)
        Me.Panel31.Controls.Add(Me.Label50)
        Me.Panel31.Controls.Add(Me.txtFilerAddressLine1)
        Me.Panel31.Controls.Add(Me.txtFilerAddressLine2)
        Me.Panel31.Controls.Add(Me.txtFilerAddressCityStateZip)
        Me.Panel31.Controls.Add(Me.txtFilerPhone)
        Me.Panel31.Location = New System.Drawing.Point(4, 331)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(325, 95)
        Me.Panel31.TabIndex = 9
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
        Me.Label51.Size = New System.Drawing.Size(17, 16)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "g"
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label50.Location = New System.Drawing.Point(17, 2)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(302, 15)
        Me.Label50.TabIndex = 1
        Me.Label50.Text = "Employer's address and ZIP code"
        '
        'txtFilerAddressLine1
        '
        Me.txtFilerAddressLine1.AcceptsReturn = True
        Me.txtFilerAddressLine1.BackColor = System.Drawing.Color.White
        Me.txtFilerAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerAddressLine1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerAddressLine1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFilerAddressLine1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerAddressLine1.Location = New System.Drawing.Point(4, 18)
        Me.txtFilerAddressLine1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        Me.txtFilerAddressLine1.ReadOnly = True
        Me.txtFilerAddressLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressLine1.Size = New System.Drawing.Size(313, 14)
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
        Me.txtFilerAddressLine2.Location = New System.Drawing.Point(4, 36)
        Me.txtFilerAddressLine2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        Me.txtFilerAddressLine2.ReadOnly = True
        Me.txtFilerAddressLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressLine2.Size = New System.Drawing.Size(313, 14)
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
        Me.txtFilerAddressCityStateZip.Location = New System.Drawing.Point(4, 54)
        Me.txtFilerAddressCityStateZip.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        Me.txtFilerAddressCityStateZip.ReadOnly = True
        Me.txtFilerAddressCityStateZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressCityStateZip.Size = New System.Drawing.Size(313, 14)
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
        Me.txtFilerPhone.Location = New System.Drawing.Point(4, 72)
        Me.txtFilerPhone.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFilerPhone.Name = "txtFilerPhone"
        Me.txtFilerPhone.ReadOnly = True
        Me.txtFilerPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerPhone.Size = New System.Drawing.Size(313, 14)
        Me.txtFilerPhone.TabIndex = 5
        Me.txtFilerPhone.TabStop = False
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Transparent
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.Label54)
        Me.Panel32.Controls.Add(Me.Label56)
        Me.Panel32.Controls.Add(Me.txtOtherEIN)
        Me.Panel32.Location = New System.Drawing.Point(4, 425)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(325, 41)
        Me.Panel32.TabIndex = 10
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
        Me.Label54.Size = New System.Drawing.Size(17, 16)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "h"
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(17, 2)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(302, 15)
        Me.Label56.TabIndex = 1
        Me.Label56.Text = "Other EIN used this year"
        '
        'txtOtherEIN
        '
        Me.txtOtherEIN.AcceptsReturn = True
        Me.txtOtherEIN.BackColor = System.Drawing.Color.White
        Me.txtOtherEIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOtherEIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherEIN.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtOtherEIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOtherEIN.Location = New System.Drawing.Point(4, 18)
        Me.txtOtherEIN.Margin = New System.Windows.Forms.Padding(4)
        Me.txtOtherEIN.Name = "txtOtherEIN"
        Me.txtOtherEIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOtherEIN.Size = New System.Drawing.Size(150, 14)
        Me.txtOtherEIN.TabIndex = 2
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.Transparent
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Controls.Add(Me.lbCMBNo)
        Me.Panel33.Controls.Add(Me.lblFormYear)
        Me.Panel33.Location = New System.Drawing.Point(328, 34)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(178, 45)
        Me.Panel33.TabIndex = 11
        '
        'lbCMBNo
        '
        Me.lbCMBNo.BackColor = System.Drawing.Color.Transparent
        Me.lbCMBNo.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.lbCMBNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbCMBNo.Location = New System.Drawing.Point(1, 2)
        Me.lbCMBNo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbCMBNo.Name = "lbCMBNo"
        Me.lbCMBNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbCMBNo.Size = New System.Drawing.Size(174, 14)
        Me.lbCMBNo.TabIndex = 0
        Me.lbCMBNo.Text = "OMB No. 1545-0008"
        Me.lbCMBNo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblFormYear
        '
        Me.lblFormYear.BackColor = System.Drawing.Color.Transparent
        Me.lblFormYear.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblFormYear.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFormYear.Location = New System.Drawing.Point(1, 18)
        Me.lblFormYear.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFormYear.Name = "lblFormYear"
        Me.lblFormYear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFormYear.Size = New System.Drawing.Size(174, 20)
        Me.lblFormYear.TabIndex = 1
        Me.lblFormYear.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.Transparent
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel34.Controls.Add(Me.Label55)
        Me.Panel34.Controls.Add(Me.Label59)
        Me.Panel34.Controls.Add(Me.Label24)
        Me.Panel34.Controls.Add(Me.txtWages)
        Me.Panel34.Location = New System.Drawing.Point(328, 78)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(178, 53)
        Me.Panel34.TabIndex = 12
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
        Me.Label55.Text = "1"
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
        Me.Label59.Size = New System.Drawing.Size(155, 28)
        Me.Label59.TabIndex = 1
        Me.Label59.Text = "Wages, tips, other compensation"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(1, 31)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(17, 16)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "$"
        '
        'txtWages
        '
        Me.txtWages.AcceptsReturn = True
        Me.txtWages.BackColor = System.Drawing.Color.White
        Me.txtWages.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWages.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWages.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtWages.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWages.Location = New System.Drawing.Point(18, 30)
        Me.txtWages.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWages.Name = "txtWages"
        Me.txtWages.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWages.Size = New System.Drawing.Size(150, 14)
        Me.txtWages.TabIndex = 3
        Me.txtWages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.Transparent
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel35.Controls.Add(Me.Label15)
        Me.Panel35.Controls.Add(Me.Label41)
        Me.Panel35.Controls.Add(Me.Label16)
        Me.Panel35.Controls.Add(Me.txtSSWages)
        Me.Panel35.Location = New System.Drawing.Point(328, 130)
        Me.Panel35.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(178, 41)
        Me.Panel35.TabIndex = 13
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(1, 0)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(17, 16)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "3"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label41.Location = New System.Drawing.Point(17, 2)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(155, 15)
        Me.Label41.TabIndex = 1
        Me.Label41.Text = "Social security wages"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(1, 19)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(17, 16)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "$"
        '
        'txtSSWages
        '
        Me.txtSSWages.AcceptsReturn = True
        Me.txtSSWages.BackColor = System.Drawing.Color.White
        Me.txtSSWages.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSSWages.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSSWages.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtSSWages.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSSWages.Location = New System.Drawing.Point(18, 18)
        Me.txtSSWages.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSSWages.Name = "txtSSWages"
        Me.txtSSWages.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSSWages.Size = New System.Drawing.Size(150, 14)
        Me.txtSSWages.TabIndex = 3
        Me.txtSSWages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.Transparent
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel36.Controls.Add(Me.Label11)
        Me.Panel36.Controls.Add(Me.Label13)
        Me.Panel36.Controls.Add(Me.Label12)
        Me.Panel36.Controls.Add(Me.txtMedicareWagesTips)
        Me.Panel36.Location = New System.Drawing.Point(328, 170)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(178, 41)
        Me.Panel36.TabIndex = 14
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
        Me.Label11.Size = New System.Drawing.Size(17, 16)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "5"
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
        Me.Label13.Size = New System.Drawing.Size(155, 15)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Medicare wages and tips"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(1, 19)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(17, 16)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "$"
        '
        'txtMedicareWagesTips
        '
        Me.txtMedicareWagesTips.AcceptsReturn = True
        Me.txtMedicareWagesTips.BackColor = System.Drawing.Color.White
        Me.txtMedicareWagesTips.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMedicareWagesTips.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMedicareWagesTips.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtMedicareWagesTips.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMedicareWagesTips.Location = New System.Drawing.Point(18, 18)
        Me.txtMedicareWagesTips.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMedicareWagesTips.Name = "txtMedicareWagesTips"
        Me.txtMedicareWagesTips.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMedicareWagesTips.Size = New System.Drawing.Size(150, 14)
        Me.txtMedicareWagesTips.TabIndex = 3
        Me.txtMedicareWagesTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.Transparent
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel37.Controls.Add(Me.Label57)
        Me.Panel37.Controls.Add(Me.Label20)
        Me.Panel37.Controls.Add(Me.Label46)
        Me.Panel37.Controls.Add(Me.txtSSTips)
        Me.Panel37.Location = New System.Drawing.Point(328, 210)
        Me.Panel37.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(178, 41)
        Me.Panel37.TabIndex = 15
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Location = New System.Drawing.Point(1, 0)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(17, 16)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "7"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(17, 2)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(155, 15)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "Social security tips"
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label46.Location = New System.Drawing.Point(1, 19)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(17, 16)
        Me.Label46.TabIndex = 2
        Me.Label46.Text = "$"
        '
        'txtSSTips
        '
        Me.txtSSTips.AcceptsReturn = True
        Me.txtSSTips.BackColor = System.Drawing.Color.White
        Me.txtSSTips.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSSTips.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSSTips.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtSSTips.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSSTips.Location = New System.Drawing.Point(18, 18)
        Me.txtSSTips.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSSTips.Name = "txtSSTips"
        Me.txtSSTips.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSSTips.Size = New System.Drawing.Size(150, 14)
        Me.txtSSTips.TabIndex = 3
        Me.txtSSTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label62)
        Me.Panel7.Location = New System.Drawing.Point(328, 250)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(178, 23)
        Me.Panel7.TabIndex = 16
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label62.Location = New System.Drawing.Point(1, 0)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(17, 16)
        Me.Label62.TabIndex = 0
        Me.Label62.Text = "9"
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Transparent
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.Label63)
        Me.Panel22.Controls.Add(Me.Label64)
        Me.Panel22.Controls.Add(Me.Label84)
        Me.Panel22.Controls.Add(Me.txtNonqualifiedPlans)
        Me.Panel22.Location = New System.Drawing.Point(328, 272)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(178, 41)
        Me.Panel22.TabIndex = 17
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
        Me.Label63.Size = New System.Drawing.Size(24, 16)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "11"
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label64.Location = New System.Drawing.Point(24, 2)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(148, 15)
        Me.Label64.TabIndex = 1
        Me.Label64.Text = "Nonqualified plans"
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label84.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label84.Location = New System.Drawing.Point(1, 19)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label84.Size = New System.Drawing.Size(17, 16)
        Me.Label84.TabIndex = 2
        Me.Label84.Text = "$"
        '
        'txtNonqualifiedPlans
        '
        Me.txtNonqualifiedPlans.AcceptsReturn = True
        Me.txtNonqualifiedPlans.BackColor = System.Drawing.Color.White
        Me.txtNonqualifiedPlans.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNonqualifiedPlans.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNonqualifiedPlans.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtNonqualifiedPlans.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNonqualifiedPlans.Location = New System.Drawing.Point(18, 18)
        Me.txtNonqualifiedPlans.Margin = New System.Windows.Forms.Padding(4)
        Me.txtNonqualifiedPlans.Name = "txtNonqualifiedPlans"
        Me.txtNonqualifiedPlans.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNonqualifiedPlans.Size = New System.Drawing.Size(150, 14)
        Me.txtNonqualifiedPlans.TabIndex = 3
        Me.txtNonqualifiedPlans.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label83)
        Me.Panel6.Controls.Add(Me.Label81)
        Me.Panel6.Controls.Add(Me.Label82)
        Me.Panel6.Controls.Add(Me.txtFedIncomeTWH)
        Me.Panel6.Location = New System.Drawing.Point(505, 34)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(178, 41)
        Me.Panel6.TabIndex = 18
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label83.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label83.Location = New System.Drawing.Point(1, 0)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label83.Size = New System.Drawing.Size(17, 16)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "2"
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label81.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label81.Location = New System.Drawing.Point(17, 2)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label81.Size = New System.Drawing.Size(155, 15)
        Me.Label81.TabIndex = 1
        Me.Label81.Text = "Federal income tax withheld"
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label82.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label82.Location = New System.Drawing.Point(1, 19)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label82.Size = New System.Drawing.Size(17, 16)
        Me.Label82.TabIndex = 2
        Me.Label82.Text = "$"
        '
        'txtFedIncomeTWH
        '
        Me.txtFedIncomeTWH.AcceptsReturn = True
        Me.txtFedIncomeTWH.BackColor = System.Drawing.Color.White
        Me.txtFedIncomeTWH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFedIncomeTWH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFedIncomeTWH.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFedIncomeTWH.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFedIncomeTWH.Location = New System.Drawing.Point(18, 18)
        Me.txtFedIncomeTWH.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFedIncomeTWH.Name = "txtFedIncomeTWH"
        Me.txtFedIncomeTWH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFedIncomeTWH.Size = New System.Drawing.Size(150, 14)
        Me.txtFedIncomeTWH.TabIndex = 3
        Me.txtFedIncomeTWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Transparent
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label65)
        Me.Panel14.Controls.Add(Me.Label78)
        Me.Panel14.Controls.Add(Me.Label79)
        Me.Panel14.Controls.Add(Me.txtSSTWH)
        Me.Panel14.Location = New System.Drawing.Point(505, 74)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(178, 41)
        Me.Panel14.TabIndex = 19
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Location = New System.Drawing.Point(1, 0)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(17, 16)
        Me.Label65.TabIndex = 0
        Me.Label65.Text = "4"
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label78.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Location = New System.Drawing.Point(17, 2)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label78.Size = New System.Drawing.Size(155, 15)
        Me.Label78.TabIndex = 1
        Me.Label78.Text = "Social security tax withheld"
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label79.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Location = New System.Drawing.Point(1, 19)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label79.Size = New System.Drawing.Size(17, 16)
        Me.Label79.TabIndex = 2
        Me.Label79.Text = "$"
        '
        'txtSSTWH
        '
        Me.txtSSTWH.AcceptsReturn = True
        Me.txtSSTWH.BackColor = System.Drawing.Color.White
        Me.txtSSTWH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSSTWH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSSTWH.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtSSTWH.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSSTWH.Location = New System.Drawing.Point(18, 18)
        Me.txtSSTWH.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSSTWH.Name = "txtSSTWH"
        Me.txtSSTWH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSSTWH.Size = New System.Drawing.Size(150, 14)
        Me.txtSSTWH.TabIndex = 3
        Me.txtSSTWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label66)
        Me.Panel5.Controls.Add(Me.Label77)
        Me.Panel5.Controls.Add(Me.Label80)
        Me.Panel5.Controls.Add(Me.txtMedicareTWH)
        Me.Panel5.Location = New System.Drawing.Point(505, 114)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(178, 41)
        Me.Panel5.TabIndex = 20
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
        Me.Label66.Text = "6"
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
        Me.Label77.Text = "Medicare tax withheld"
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label80.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label80.Location = New System.Drawing.Point(1, 19)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label80.Size = New System.Drawing.Size(17, 16)
        Me.Label80.TabIndex = 2
        Me.Label80.Text = "$"
        '
        'txtMedicareTWH
        '
        Me.txtMedicareTWH.AcceptsReturn = True
        Me.txtMedicareTWH.BackColor = System.Drawing.Color.White
        Me.txtMedicareTWH.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMedicareTWH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMedicareTWH.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtMedicareTWH.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMedicareTWH.Location = New System.Drawing.Point(18, 18)
        Me.txtMedicareTWH.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMedicareTWH.Name = "txtMedicareTWH"
        Me.txtMedicareTWH.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMedicareTWH.Size = New System.Drawing.Size(150, 14)
        Me.txtMedicareTWH.TabIndex = 3
        Me.txtMedicareTWH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Transparent
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label74)
        Me.Panel21.Controls.Add(Me.Label14)
        Me.Panel21.Controls.Add(Me.Label26)
        Me.Panel21.Controls.Add(Me.txtAllocatedTips)
        Me.Panel21.Location = New System.Drawing.Point(505, 154)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(178, 41)
        Me.Panel21.TabIndex = 21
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
        Me.Label74.Text = "8"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(17, 2)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(155, 15)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Allocated tips"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(1, 19)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(17, 16)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "$"
        '
        'txtAllocatedTips
        '
        Me.txtAllocatedTips.AcceptsReturn = True
        Me.txtAllocatedTips.BackColor = System.Drawing.Color.White
        Me.txtAllocatedTips.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAllocatedTips.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtAllocatedTips.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtAllocatedTips.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtAllocatedTips.Location = New System.Drawing.Point(18, 18)
        Me.txtAllocatedTips.Margin = New System.Windows.Forms.Padding(4)
        Me.txtAllocatedTips.Name = "txtAllocatedTips"
        Me.txtAllocatedTips.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAllocatedTips.Size = New System.Drawing.Size(150, 14)
        Me.txtAllocatedTips.TabIndex = 3
        Me.txtAllocatedTips.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Transparent
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Controls.Add(Me.Label22)
        Me.Panel26.Controls.Add(Me.Label19)
        Me.Panel26.Controls.Add(Me.Label43)
        Me.Panel26.Controls.Add(Me.txtDependentCareBenefits)
        Me.Panel26.Location = New System.Drawing.Point(505, 194)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(178, 41)
        Me.Panel26.TabIndex = 22
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(1, 0)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(24, 16)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "10"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(24, 2)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(148, 15)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Dependent care benefits"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label43.Location = New System.Drawing.Point(1, 19)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(17, 16)
        Me.Label43.TabIndex = 2
        Me.Label43.Text = "$"
        '
        'txtDependentCareBenefits
        '
        Me.txtDependentCareBenefits.AcceptsReturn = True
        Me.txtDependentCareBenefits.BackColor = System.Drawing.Color.White
        Me.txtDependentCareBenefits.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDependentCareBenefits.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDependentCareBenefits.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtDependentCareBenefits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDependentCareBenefits.Location = New System.Drawing.Point(18, 18)
        Me.txtDependentCareBenefits.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDependentCareBenefits.Name = "txtDependentCareBenefits"
        Me.txtDependentCareBenefits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDependentCareBenefits.Size = New System.Drawing.Size(150, 14)
        Me.txtDependentCareBenefits.TabIndex = 3
        Me.txtDependentCareBenefits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.txtDeferredCompensation)
        Me.Panel1.Location = New System.Drawing.Point(505, 234)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(178, 41)
        Me.Panel1.TabIndex = 23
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
        Me.Label42.Text = "12a"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(31, 2)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(141, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Deferred compensation"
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
        'txtDeferredCompensation
        '
        Me.txtDeferredCompensation.AcceptsReturn = True
        Me.txtDeferredCompensation.BackColor = System.Drawing.Color.White
        Me.txtDeferredCompensation.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDeferredCompensation.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDeferredCompensation.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtDeferredCompensation.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDeferredCompensation.Location = New System.Drawing.Point(18, 18)
        Me.txtDeferredCompensation.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDeferredCompensation.Name = "txtDeferredCompensation"
        Me.txtDeferredCompensation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDeferredCompensation.Size = New System.Drawing.Size(150, 14)
        Me.txtDeferredCompensation.TabIndex = 3
        Me.txtDeferredCompensation.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Transparent
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.Label60)
        Me.Panel15.Location = New System.Drawing.Point(505, 274)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(178, 23)
        Me.Panel15.TabIndex = 24
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(1, 0)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(31, 16)
        Me.Label60.TabIndex = 0
        Me.Label60.Text = "12b"
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Transparent
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Label31)
        Me.Panel18.Controls.Add(Me.Label29)
        Me.Panel18.Controls.Add(Me.txtThirdPartySickPay)
        Me.Panel18.Location = New System.Drawing.Point(682, 34)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(179, 53)
        Me.Panel18.TabIndex = 25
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
        Me.Label31.Size = New System.Drawing.Size(24, 16)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "13"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(24, 2)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(149, 28)
        Me.Label29.TabIndex = 1
        Me.Label29.Text = "For third-party sick pay use only"
        '
        'txtThirdPartySickPay
        '
        Me.txtThirdPartySickPay.AcceptsReturn = True
        Me.txtThirdPartySickPay.BackColor = System.Drawing.Color.White
        Me.txtThirdPartySickPay.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtThirdPartySickPay.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtThirdPartySickPay.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtThirdPartySickPay.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtThirdPartySickPay.Location = New System.Drawing.Point(4, 30)
        Me.txtThirdPartySickPay.Margin = New System.Windows.Forms.Padding(4)
        Me.txtThirdPartySickPay.Name = "txtThirdPartySickPay"
        Me.txtThirdPartySickPay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtThirdPartySickPay.Size = New System.Drawing.Size(167, 14)
        Me.txtThirdPartySickPay.TabIndex = 2
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Transparent
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Label27)
        Me.Panel17.Controls.Add(Me.Label8)
        Me.Panel17.Controls.Add(Me.Label45)
        Me.Panel17.Controls.Add(Me.txtIncomeBySickPay)
        Me.Panel17.Location = New System.Drawing.Point(682, 86)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(179, 66)
        Me.Panel17.TabIndex = 26
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(1, 0)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(24, 16)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "14"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(24, 2)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(149, 41)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Income tax withheld by payer of third-party sick pay"
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(1, 44)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(17, 16)
        Me.Label45.TabIndex = 2
        Me.Label45.Text = "$"
        '
        'txtIncomeBySickPay
        '
        Me.txtIncomeBySickPay.AcceptsReturn = True
        Me.txtIncomeBySickPay.BackColor = System.Drawing.Color.White
        Me.txtIncomeBySickPay.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtIncomeBySickPay.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtIncomeBySickPay.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtIncomeBySickPay.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtIncomeBySickPay.Location = New System.Drawing.Point(18, 43)
        Me.txtIncomeBySickPay.Margin = New System.Windows.Forms.Padding(4)
        Me.txtIncomeBySickPay.Name = "txtIncomeBySickPay"
        Me.txtIncomeBySickPay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtIncomeBySickPay.Size = New System.Drawing.Size(150, 14)
        Me.txtIncomeBySickPay.TabIndex = 3
        Me.txtIncomeBySickPay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Transparent
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label30)
        Me.Panel16.Controls.Add(Me.Label37)
        Me.Panel16.Controls.Add(Me.cbbState)
        Me.Panel16.Controls.Add(Me.txtStateId)
        Me.Panel16.Location = New System.Drawing.Point(682, 151)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(179, 81)
        Me.Panel16.TabIndex = 27
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(1, 0)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(24, 16)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "15"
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
        Me.Label37.Size = New System.Drawing.Size(149, 28)
        Me.Label37.TabIndex = 1
        Me.Label37.Text = "State / Employer's state ID number"
        '
        'cbbState
        '
        Me.cbbState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbbState.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.cbbState.FormattingEnabled = True
        Me.cbbState.Location = New System.Drawing.Point(4, 30)
        Me.cbbState.Margin = New System.Windows.Forms.Padding(4)
        Me.cbbState.Name = "cbbState"
        Me.cbbState.Size = New System.Drawing.Size(60, 21)
        Me.cbbState.TabIndex = 2
        '
        'txtStateId
        '
        Me.txtStateId.AcceptsReturn = True
        Me.txtStateId.BackColor = System.Drawing.Color.White
        Me.txtStateId.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateId.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateId.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateId.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateId.Location = New System.Drawing.Point(4, 58)
        Me.txtStateId.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStateId.Name = "txtStateId"
        Me.txtStateId.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateId.Size = New System.Drawing.Size(167, 14)
        Me.txtStateId.TabIndex = 3
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label47)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.txtStateWages)
        Me.Panel2.Location = New System.Drawing.Point(682, 231)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(179, 41)
        Me.Panel2.TabIndex = 28
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(1, 0)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(24, 16)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "16"
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(24, 2)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(149, 15)
        Me.Label47.TabIndex = 1
        Me.Label47.Text = "State wages, tips, etc."
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(1, 19)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(17, 16)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "$"
        '
        'txtStateWages
        '
        Me.txtStateWages.AcceptsReturn = True
        Me.txtStateWages.BackColor = System.Drawing.Color.White
        Me.txtStateWages.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateWages.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateWages.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateWages.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateWages.Location = New System.Drawing.Point(18, 18)
        Me.txtStateWages.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStateWages.Name = "txtStateWages"
        Me.txtStateWages.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateWages.Size = New System.Drawing.Size(150, 14)
        Me.txtStateWages.TabIndex = 3
        Me.txtStateWages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Transparent
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Label18)
        Me.Panel19.Controls.Add(Me.Label33)
        Me.Panel19.Controls.Add(Me.Label38)
        Me.Panel19.Controls.Add(Me.txtStateIncome)
        Me.Panel19.Location = New System.Drawing.Point(682, 271)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(179, 41)
        Me.Panel19.TabIndex = 29
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(1, 0)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(24, 16)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "17"
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(24, 2)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(149, 15)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "State income tax"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(1, 19)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(17, 16)
        Me.Label38.TabIndex = 2
        Me.Label38.Text = "$"
        '
        'txtStateIncome
        '
        Me.txtStateIncome.AcceptsReturn = True
        Me.txtStateIncome.BackColor = System.Drawing.Color.White
        Me.txtStateIncome.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStateIncome.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtStateIncome.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtStateIncome.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtStateIncome.Location = New System.Drawing.Point(18, 18)
        Me.txtStateIncome.Margin = New System.Windows.Forms.Padding(4)
        Me.txtStateIncome.Name = "txtStateIncome"
        Me.txtStateIncome.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStateIncome.Size = New System.Drawing.Size(150, 14)
        Me.txtStateIncome.TabIndex = 3
        Me.txtStateIncome.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label28)
        Me.Panel9.Controls.Add(Me.Label21)
        Me.Panel9.Controls.Add(Me.Label23)
        Me.Panel9.Controls.Add(Me.txtLocalWages)
        Me.Panel9.Location = New System.Drawing.Point(682, 311)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(179, 41)
        Me.Panel9.TabIndex = 30
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(1, 0)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(24, 16)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "18"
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
        Me.Label21.Size = New System.Drawing.Size(149, 15)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Local wages, tips, etc."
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
        'txtLocalWages
        '
        Me.txtLocalWages.AcceptsReturn = True
        Me.txtLocalWages.BackColor = System.Drawing.Color.White
        Me.txtLocalWages.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLocalWages.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLocalWages.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtLocalWages.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLocalWages.Location = New System.Drawing.Point(18, 18)
        Me.txtLocalWages.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLocalWages.Name = "txtLocalWages"
        Me.txtLocalWages.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLocalWages.Size = New System.Drawing.Size(150, 14)
        Me.txtLocalWages.TabIndex = 3
        Me.txtLocalWages.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label3)
        Me.Panel10.Controls.Add(Me.Label6)
        Me.Panel10.Controls.Add(Me.Label34)
        Me.Panel10.Controls.Add(Me.txtLocalIncome)
        Me.Panel10.Location = New System.Drawing.Point(682, 351)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(179, 41)
        Me.Panel10.TabIndex = 31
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
        Me.Label3.Text = "19"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(24, 2)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(149, 15)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Local income tax"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(1, 19)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(17, 16)
        Me.Label34.TabIndex = 2
        Me.Label34.Text = "$"
        '
        'txtLocalIncome
        '
        Me.txtLocalIncome.AcceptsReturn = True
        Me.txtLocalIncome.BackColor = System.Drawing.Color.White
        Me.txtLocalIncome.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLocalIncome.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLocalIncome.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtLocalIncome.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLocalIncome.Location = New System.Drawing.Point(18, 18)
        Me.txtLocalIncome.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLocalIncome.Name = "txtLocalIncome"
        Me.txtLocalIncome.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLocalIncome.Size = New System.Drawing.Size(150, 14)
        Me.txtLocalIncome.TabIndex = 3
        Me.txtLocalIncome.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.txtContactPerson)
        Me.Panel3.Location = New System.Drawing.Point(4, 465)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(171, 40)
        Me.Panel3.TabIndex = 32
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
        Me.Label4.Size = New System.Drawing.Size(164, 15)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Employer's contact person"
        '
        'txtContactPerson
        '
        Me.txtContactPerson.AcceptsReturn = True
        Me.txtContactPerson.BackColor = System.Drawing.Color.White
        Me.txtContactPerson.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtContactPerson.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtContactPerson.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtContactPerson.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtContactPerson.Location = New System.Drawing.Point(4, 17)
        Me.txtContactPerson.Margin = New System.Windows.Forms.Padding(4)
        Me.txtContactPerson.Name = "txtContactPerson"
        Me.txtContactPerson.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtContactPerson.Size = New System.Drawing.Size(159, 14)
        Me.txtContactPerson.TabIndex = 1
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label1)
        Me.Panel11.Controls.Add(Me.txtPhoneNum)
        Me.Panel11.Location = New System.Drawing.Point(174, 465)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(171, 40)
        Me.Panel11.TabIndex = 33
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(1, 2)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(164, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Employer's telephone number"
        '
        'txtPhoneNum
        '
        Me.txtPhoneNum.AcceptsReturn = True
        Me.txtPhoneNum.BackColor = System.Drawing.Color.White
        Me.txtPhoneNum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPhoneNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPhoneNum.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtPhoneNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPhoneNum.Location = New System.Drawing.Point(4, 17)
        Me.txtPhoneNum.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPhoneNum.Name = "txtPhoneNum"
        Me.txtPhoneNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPhoneNum.Size = New System.Drawing.Size(159, 14)
        Me.txtPhoneNum.TabIndex = 1
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Transparent
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label5)
        Me.Panel12.Controls.Add(Me.txtEmail)
        Me.Panel12.Location = New System.Drawing.Point(344, 465)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(172, 40)
        Me.Panel12.TabIndex = 34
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
        Me.Label5.Size = New System.Drawing.Size(165, 15)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Employer's email address"
        '
        'txtEmail
        '
        Me.txtEmail.AcceptsReturn = True
        Me.txtEmail.BackColor = System.Drawing.Color.White
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEmail.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEmail.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtEmail.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEmail.Location = New System.Drawing.Point(4, 17)
        Me.txtEmail.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEmail.Size = New System.Drawing.Size(160, 14)
        Me.txtEmail.TabIndex = 1
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Transparent
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label25)
        Me.Panel13.Controls.Add(Me.txtFaxNum)
        Me.Panel13.Location = New System.Drawing.Point(515, 465)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(171, 40)
        Me.Panel13.TabIndex = 35
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(1, 2)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(164, 15)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Employer's fax number"
        '
        'txtFaxNum
        '
        Me.txtFaxNum.AcceptsReturn = True
        Me.txtFaxNum.BackColor = System.Drawing.Color.White
        Me.txtFaxNum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFaxNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFaxNum.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtFaxNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFaxNum.Location = New System.Drawing.Point(4, 17)
        Me.txtFaxNum.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFaxNum.Name = "txtFaxNum"
        Me.txtFaxNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFaxNum.Size = New System.Drawing.Size(159, 14)
        Me.txtFaxNum.TabIndex = 1
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label32)
        Me.Panel8.Controls.Add(Me.txtOfficeOnly)
        Me.Panel8.Location = New System.Drawing.Point(685, 465)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(172, 40)
        Me.Panel8.TabIndex = 36
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(1, 2)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(165, 15)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "For Official Use Only"
        '
        'txtOfficeOnly
        '
        Me.txtOfficeOnly.AcceptsReturn = True
        Me.txtOfficeOnly.BackColor = System.Drawing.Color.White
        Me.txtOfficeOnly.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOfficeOnly.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOfficeOnly.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.txtOfficeOnly.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOfficeOnly.Location = New System.Drawing.Point(4, 17)
        Me.txtOfficeOnly.Margin = New System.Windows.Forms.Padding(4)
        Me.txtOfficeOnly.Name = "txtOfficeOnly"
        Me.txtOfficeOnly.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOfficeOnly.Size = New System.Drawing.Size(160, 14)
        Me.txtOfficeOnly.TabIndex = 1
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Transparent
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.Label35)
        Me.Panel25.Location = New System.Drawing.Point(2, 507)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(626, 18)
        Me.Panel25.TabIndex = 37
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(1, 1)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(622, 14)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Send this entire page with the entire Copy A page of Form(s) W-2 to the Social Security Administration (SSA)."
        '
        'lblInstruction
        '
        Me.lblInstruction.AutoSize = True
        Me.lblInstruction.BackColor = System.Drawing.Color.Transparent
        Me.lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInstruction.Font = New System.Drawing.Font("Arial", 10.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblInstruction.ForeColor = System.Drawing.Color.Blue
        Me.lblInstruction.Location = New System.Drawing.Point(4, 530)
        Me.lblInstruction.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInstruction.Size = New System.Drawing.Size(260, 18)
        Me.lblInstruction.TabIndex = 38
        Me.lblInstruction.Text = "Official W-3  IRS Instructions"
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(525, 532)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(334, 16)
        Me.Label36.TabIndex = 39
        Me.Label36.Text = "Department of the Treasury - Internal Revenue Service"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'IrsFormw3Uc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Panel38)
        Me.Controls.Add(Me.Panel39)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel27)
        Me.Controls.Add(Me.Panel29)
        Me.Controls.Add(Me.Panel30)
        Me.Controls.Add(Me.Panel31)
        Me.Controls.Add(Me.Panel32)
        Me.Controls.Add(Me.Panel33)
        Me.Controls.Add(Me.Panel34)
        Me.Controls.Add(Me.Panel35)
        Me.Controls.Add(Me.Panel36)
        Me.Controls.Add(Me.Panel37)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel26)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel17)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.lblInstruction)
        Me.Controls.Add(Me.Label36)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "IrsFormw3Uc"
        Me.Size = New System.Drawing.Size(865, 554)
        Me.Panel4.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel35.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
