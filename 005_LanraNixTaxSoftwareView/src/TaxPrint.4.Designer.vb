Partial Class TaxPrint
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        lbTruncateSsn = New Label()
        chkTotal = New CheckBox()
        fraCopy = New GroupBox()
        fraPage1094C = New Panel()
        optPage1 = New RadioButton()
        optPage2 = New RadioButton()
        optPage3 = New RadioButton()
        opt2 = New RadioButton()
        opt1 = New RadioButton()
        chkContinuation = New CheckBox()
        chkBB = New CheckBox()
        chk2 = New CheckBox()
        chk1 = New CheckBox()
        chkD = New CheckBox()
        chkC = New CheckBox()
        chkB = New CheckBox()
        chkA = New CheckBox()
        optB = New RadioButton()
        optC = New RadioButton()
        fraOrientation = New Panel()
        optLandscape = New RadioButton()
        optPortrait = New RadioButton()
        optD = New RadioButton()
        optB2 = New RadioButton()
        chkB2 = New CheckBox()
        optA = New RadioButton()
        cboState = New ComboBox()
        cboPayer = New ComboBox()
        cboState3C = New ComboBox()
        cboYear = New ComboBox()
        cboYearW2C = New ComboBox()
        cmdExit = New Button()
        cmdPrint = New Button()
        cmdPreview = New Button()
        cmdHelp = New Button()
        cmdDown = New Button()
        cmdUp = New Button()
        cmdSelectAll = New Button()
        cmdTestPrint = New Button()
        txtSearch = New TextBox()
        optTop = New RadioButton()
        optBottom = New RadioButton()
        fra1099 = New GroupBox()
        opt1096 = New CheckBox()
        chkCorrected = New CheckBox()
        cboTaxForm = New ComboBox()
        FraSSN = New GroupBox()
        optYes = New RadioButton()
        optNo = New RadioButton()
        chkPrintInstructions = New CheckBox()
        fraPrinting = New GroupBox()
        Picture1 = New Panel()
        optPreprinted = New RadioButton()
        optLaser = New RadioButton()
        fraFormat = New GroupBox()
        Picture3 = New Panel()
        opt4Vert = New RadioButton()
        opt4Horiz = New RadioButton()
        opt3Up = New RadioButton()
        opt2Up = New RadioButton()
        Frame10 = New GroupBox()
        opt99NEC = New RadioButton()
        opt99A = New RadioButton()
        opt99B = New RadioButton()
        opt99DIV = New RadioButton()
        opt99INT = New RadioButton()
        opt99MISC = New RadioButton()
        opt99PATR = New RadioButton()
        opt99R = New RadioButton()
        opt99S = New RadioButton()
        opt99C = New RadioButton()
        opt99LTC = New RadioButton()
        opt99MSA = New RadioButton()
        opt99OID = New RadioButton()
        opt99G = New RadioButton()
        opt99Q = New RadioButton()
        opt99H = New RadioButton()
        opt99CAP = New RadioButton()
        Frame7 = New GroupBox()
        optW2 = New RadioButton()
        optW2C = New RadioButton()
        optW3 = New RadioButton()
        optW3C = New RadioButton()
        txtSort = New TextBox()
        fra96Info = New GroupBox()
        cboMethod = New ComboBox()
        txtCount = New TextBox()
        txtAmt = New TextBox()
        txtFedTax = New TextBox()
        txtPrinted = New TextBox()
        lblMethod = New Label()
        lblFormsFiled = New Label()
        lblTotalAmount = New Label()
        lblFedTax = New Label()
        lblFormsPrinted = New Label()
        lblState = New Label()
        lstTemp = New ListBox()
        txtTrans = New TextBox()
        fraPayees = New GroupBox()
        fraThreshold = New GroupBox()
        txtThreshold = New TextBox()
        txtTwipUpDown2 = New TextBox()
        txtTwip2ndForm = New TextBox()
        txtTwipLeftRight = New TextBox()
        txtTwipUpDown1 = New TextBox()
        txtCompList = New TextBox()
        txtCompID = New TextBox()
        lstPrinted = New ListBox()
        fraAlign = New GroupBox()
        cmdAlign = New Button()
        cboForm2Alignment = New ComboBox()
        cboLeftRight = New ComboBox()
        cboLineUpDown = New ComboBox()
        lbl2ndForm = New Label()
        Label9 = New Label()
        Label4 = New Label()
        lblLine = New Label()
        txtRecipId = New TextBox()
        txtID = New TextBox()
        lstPayees = New ListBox()
        cboSort = New ComboBox()
        Frame8 = New GroupBox()
        opt1094C = New RadioButton()
        opt1094B = New RadioButton()
        opt1095C = New RadioButton()
        opt1095B = New RadioButton()
        opt98 = New RadioButton()
        opt3921 = New RadioButton()
        opt3922 = New RadioButton()
        opt5498ESA = New RadioButton()
        optW2G = New RadioButton()
        opt5498 = New RadioButton()
        opt98T = New RadioButton()
        opt98E = New RadioButton()
        opt5498MSA = New RadioButton()
        txtLink = New TextBox()
        lstSSN = New ListBox()
        fraYear = New GroupBox()
        Label11 = New Label()
        lblYear = New Label()
        fraYearW2C = New GroupBox()
        Label13 = New Label()
        chkSecondForm = New CheckBox()
        lblTopList = New Label()
        lblBottomList = New Label()
        lbMoveRecipient = New Label()
        Label14 = New Label()
        lblAnalysis = New Label()
        lblCount = New Label()
        lblMessage = New Label()
        lbSort = New Label()
        lbPayer = New Label()
        txtStateId = New TextBox()
        lblStateCorrect = New Label()
        lblStateIdCorrect = New Label()
        lblStateReported = New Label()
        lblStateIdReported = New Label()
        btCallView = New Button()
        chkCalvitro = New CheckBox()
        fraExtraPrinting = New GroupBox()
        cboExtraPrinting = New ComboBox()
        fraCalendarYear = New GroupBox()
        Panel1 = New Panel()
        opt4digit = New RadioButton()
        opt2digit = New RadioButton()
        fraCopy.SuspendLayout()
        fraPage1094C.SuspendLayout()
        fraOrientation.SuspendLayout()
        fra1099.SuspendLayout()
        FraSSN.SuspendLayout()
        fraPrinting.SuspendLayout()
        Picture1.SuspendLayout()
        fraFormat.SuspendLayout()
        Picture3.SuspendLayout()
        Frame10.SuspendLayout()
        Frame7.SuspendLayout()
        fra96Info.SuspendLayout()
        fraPayees.SuspendLayout()
        fraThreshold.SuspendLayout()
        fraAlign.SuspendLayout()
        Frame8.SuspendLayout()
        fraYear.SuspendLayout()
        fraYearW2C.SuspendLayout()
        fraExtraPrinting.SuspendLayout()
        fraCalendarYear.SuspendLayout()
        Panel1.SuspendLayout()
        SuspendLayout()
        ' 
        ' lbTruncateSsn
        ' 
        lbTruncateSsn.AutoSize = True
        lbTruncateSsn.BackColor = Color.Transparent
        lbTruncateSsn.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lbTruncateSsn.ForeColor = Color.Red
        lbTruncateSsn.Location = New Point(14, 18)
        lbTruncateSsn.Name = "lbTruncateSsn"
        lbTruncateSsn.RightToLeft = RightToLeft.No
        lbTruncateSsn.Size = New Size(306, 15)
        lbTruncateSsn.TabIndex = 110
        lbTruncateSsn.Text = "Show only the last 4 digits of TIN on recipient's copy?"
        ' 
        ' chkTotal
        ' 
        chkTotal.AutoSize = True
        chkTotal.BackColor = Color.Transparent
        chkTotal.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        chkTotal.ForeColor = SystemColors.ControlText
        chkTotal.Location = New Point(338, 447)
        chkTotal.Name = "chkTotal"
        chkTotal.RightToLeft = RightToLeft.No
        chkTotal.Size = New Size(189, 19)
        chkTotal.TabIndex = 99
        chkTotal.TabStop = False
        chkTotal.Text = "Print total on last blank form "
        chkTotal.UseVisualStyleBackColor = False
        chkTotal.Visible = False
        ' 
        ' fraCopy
        ' 
        fraCopy.BackColor = Color.Transparent
        fraCopy.Controls.Add(fraPage1094C)
        fraCopy.Controls.Add(opt2)
        fraCopy.Controls.Add(opt1)
        fraCopy.Controls.Add(chkContinuation)
        fraCopy.Controls.Add(chkBB)
        fraCopy.Controls.Add(chk2)
        fraCopy.Controls.Add(chk1)
        fraCopy.Controls.Add(chkD)
        fraCopy.Controls.Add(chkC)
        fraCopy.Controls.Add(chkB)
        fraCopy.Controls.Add(chkA)
        fraCopy.Controls.Add(optB)
        fraCopy.Controls.Add(optC)
        fraCopy.Controls.Add(fraOrientation)
        fraCopy.Controls.Add(optD)
        fraCopy.Controls.Add(optB2)
        fraCopy.Controls.Add(chkB2)
        fraCopy.Controls.Add(optA)
        fraCopy.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        fraCopy.ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(192))
        fraCopy.Location = New Point(330, 298)
        fraCopy.Name = "fraCopy"
        fraCopy.Padding = New Padding(0)
        fraCopy.RightToLeft = RightToLeft.No
        fraCopy.Size = New Size(192, 145)
        fraCopy.TabIndex = 87
        fraCopy.TabStop = False
        fraCopy.Text = "Copy"
        ' 
        ' fraPage1094C
        ' 
        fraPage1094C.BackColor = Color.Transparent
        fraPage1094C.Controls.Add(optPage1)
        fraPage1094C.Controls.Add(optPage2)
        fraPage1094C.Controls.Add(optPage3)
        fraPage1094C.Font = New Font("Arial", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        fraPage1094C.ForeColor = SystemColors.ControlText
        fraPage1094C.Location = New Point(125, 10)
        fraPage1094C.Name = "fraPage1094C"
        fraPage1094C.RightToLeft = RightToLeft.No
        fraPage1094C.Size = New Size(85, 65)
        fraPage1094C.TabIndex = 132
        fraPage1094C.Visible = False
        ' 
        ' optPage1
        ' 
        optPage1.BackColor = Color.Transparent
        optPage1.Checked = True
        optPage1.Font = New Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        optPage1.ForeColor = SystemColors.ControlText
        optPage1.Location = New Point(4, 6)
        optPage1.Name = "optPage1"
        optPage1.RightToLeft = RightToLeft.No
        optPage1.Size = New Size(88, 17)
        optPage1.TabIndex = 135
        optPage1.TabStop = True
        optPage1.Text = "Part  I && II"
        optPage1.UseVisualStyleBackColor = False
        ' 
        ' optPage2
        ' 
        optPage2.BackColor = Color.Transparent
        optPage2.Font = New Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        optPage2.ForeColor = SystemColors.ControlText
        optPage2.Location = New Point(4, 24)
        optPage2.Name = "optPage2"
        optPage2.RightToLeft = RightToLeft.No
        optPage2.Size = New Size(65, 17)
        optPage2.TabIndex = 134
        optPage2.TabStop = True
        optPage2.Text = "Part  III"
        optPage2.UseVisualStyleBackColor = False
        ' 
        ' optPage3
        ' 
        optPage3.BackColor = Color.Transparent
        optPage3.Font = New Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        optPage3.ForeColor = SystemColors.ControlText
        optPage3.Location = New Point(4, 43)
        optPage3.Name = "optPage3"
        optPage3.RightToLeft = RightToLeft.No
        optPage3.Size = New Size(65, 17)
        optPage3.TabIndex = 133
        optPage3.TabStop = True
        optPage3.Text = "Part  IV"
        optPage3.UseVisualStyleBackColor = False
        ' 
        ' opt2
        ' 
        opt2.AutoSize = True
        opt2.BackColor = Color.Transparent
        opt2.Font = New Font("Arial", 9F, FontStyle.Bold)
        opt2.ForeColor = SystemColors.ControlText
        opt2.Location = New Point(14, 122)
        opt2.Name = "opt2"
        opt2.RightToLeft = RightToLeft.No
        opt2.Size = New Size(63, 19)
        opt2.TabIndex = 142
        opt2.TabStop = True
        opt2.Text = "Copy 2"
        opt2.UseVisualStyleBackColor = False
        ' 
        ' opt1
        ' 
        opt1.AutoSize = True
        opt1.BackColor = Color.Transparent
        opt1.Font = New Font("Arial", 9F, FontStyle.Bold)
        opt1.ForeColor = SystemColors.ControlText
        opt1.Location = New Point(14, 102)
        opt1.Name = "opt1"
        opt1.RightToLeft = RightToLeft.No
        opt1.Size = New Size(63, 19)
        opt1.TabIndex = 141
        opt1.TabStop = True
        opt1.Text = "Copy 1"
        opt1.UseVisualStyleBackColor = False
        ' 
        ' chkContinuation
        ' 
        chkContinuation.AutoSize = True
        chkContinuation.BackColor = Color.Transparent
        chkContinuation.Font = New Font("Arial", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        chkContinuation.ForeColor = SystemColors.ControlText
        chkContinuation.Location = New Point(11, 138)
        chkContinuation.Name = "chkContinuation"
        chkContinuation.RightToLeft = RightToLeft.No
        chkContinuation.Size = New Size(131, 19)
        chkContinuation.TabIndex = 131
        chkContinuation.TabStop = False
        chkContinuation.Text = "Continuation Form "
        chkContinuation.UseVisualStyleBackColor = False
        chkContinuation.Visible = False
        ' 
        ' chkBB
        ' 
        chkBB.BackColor = Color.Transparent
        chkBB.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        chkBB.ForeColor = SystemColors.ControlText
        chkBB.Location = New Point(88, 102)
        chkBB.Name = "chkBB"
        chkBB.RightToLeft = RightToLeft.No
        chkBB.Size = New Size(60, 14)
        chkBB.TabIndex = 94
        chkBB.TabStop = False
        chkBB.Text = "B && B"
        chkBB.UseVisualStyleBackColor = False
        chkBB.Visible = False
        ' 
        ' chk2
        ' 
        chk2.BackColor = Color.Transparent
        chk2.Font = New Font("Arial", 9F, FontStyle.Bold)
        chk2.ForeColor = SystemColors.ControlText
        chk2.Location = New Point(14, 122)
        chk2.Name = "chk2"
        chk2.RightToLeft = RightToLeft.No
        chk2.Size = New Size(127, 18)
        chk2.TabIndex = 93
        chk2.TabStop = False
        chk2.Text = "Copy 2"
        chk2.UseVisualStyleBackColor = False
        ' 
        ' chk1
        ' 
        chk1.BackColor = Color.Transparent
        chk1.Font = New Font("Arial", 9F, FontStyle.Bold)
        chk1.ForeColor = SystemColors.ControlText
        chk1.Location = New Point(14, 102)
        chk1.Name = "chk1"
        chk1.RightToLeft = RightToLeft.No
        chk1.Size = New Size(127, 18)
        chk1.TabIndex = 92
        chk1.TabStop = False
        chk1.Text = "Copy 1"
        chk1.UseVisualStyleBackColor = False
        ' 
        ' chkD
        ' 
        chkD.AutoSize = True
        chkD.BackColor = Color.Transparent
        chkD.Font = New Font("Arial", 9F, FontStyle.Bold)
        chkD.ForeColor = SystemColors.ControlText
        chkD.Location = New Point(14, 81)
        chkD.Name = "chkD"
        chkD.RightToLeft = RightToLeft.No
        chkD.Size = New Size(65, 19)
        chkD.TabIndex = 91
        chkD.TabStop = False
        chkD.Text = "Copy D"
        chkD.UseVisualStyleBackColor = False
        ' 
        ' chkC
        ' 
        chkC.AutoSize = True
        chkC.BackColor = Color.Transparent
        chkC.Font = New Font("Arial", 9F, FontStyle.Bold)
        chkC.ForeColor = SystemColors.ControlText
        chkC.Location = New Point(14, 60)
        chkC.Name = "chkC"
        chkC.RightToLeft = RightToLeft.No
        chkC.Size = New Size(65, 19)
        chkC.TabIndex = 90
        chkC.TabStop = False
        chkC.Text = "Copy C"
        chkC.UseVisualStyleBackColor = False
        ' 
        ' chkB
        ' 
        chkB.AutoSize = True
        chkB.BackColor = Color.Transparent
        chkB.Font = New Font("Arial", 9F, FontStyle.Bold)
        chkB.ForeColor = SystemColors.ControlText
        chkB.Location = New Point(14, 40)
        chkB.Name = "chkB"
        chkB.RightToLeft = RightToLeft.No
        chkB.Size = New Size(65, 19)
        chkB.TabIndex = 89
        chkB.TabStop = False
        chkB.Text = "Copy B"
        chkB.UseVisualStyleBackColor = False
        ' 
        ' chkA
        ' 
        chkA.AutoSize = True
        chkA.BackColor = Color.Transparent
        chkA.Font = New Font("Arial", 9F, FontStyle.Bold)
        chkA.ForeColor = Color.Red
        chkA.Location = New Point(14, 19)
        chkA.Name = "chkA"
        chkA.RightToLeft = RightToLeft.No
        chkA.Size = New Size(65, 19)
        chkA.TabIndex = 88
        chkA.TabStop = False
        chkA.Text = "Copy A"
        chkA.UseVisualStyleBackColor = False
        ' 
        ' optB
        ' 
        optB.AutoSize = True
        optB.BackColor = Color.Transparent
        optB.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        optB.ForeColor = SystemColors.ControlText
        optB.Location = New Point(14, 40)
        optB.Name = "optB"
        optB.RightToLeft = RightToLeft.No
        optB.Size = New Size(64, 19)
        optB.TabIndex = 138
        optB.TabStop = True
        optB.Text = "Copy B"
        optB.UseVisualStyleBackColor = False
        ' 
        ' optC
        ' 
        optC.AutoSize = True
        optC.BackColor = Color.Transparent
        optC.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        optC.ForeColor = SystemColors.ControlText
        optC.Location = New Point(14, 60)
        optC.Name = "optC"
        optC.RightToLeft = RightToLeft.No
        optC.Size = New Size(64, 19)
        optC.TabIndex = 139
        optC.TabStop = True
        optC.Text = "Copy C"
        optC.UseVisualStyleBackColor = False
        ' 
        ' fraOrientation
        ' 
        fraOrientation.BackColor = Color.Transparent
        fraOrientation.Controls.Add(optLandscape)
        fraOrientation.Controls.Add(optPortrait)
        fraOrientation.Font = New Font("Arial", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        fraOrientation.ForeColor = SystemColors.ControlText
        fraOrientation.Location = New Point(12, 80)
        fraOrientation.Name = "fraOrientation"
        fraOrientation.RightToLeft = RightToLeft.No
        fraOrientation.Size = New Size(155, 58)
        fraOrientation.TabIndex = 136
        fraOrientation.Visible = False
        ' 
        ' optLandscape
        ' 
        optLandscape.AutoSize = True
        optLandscape.BackColor = Color.Transparent
        optLandscape.Font = New Font("Arial", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        optLandscape.ForeColor = Color.Blue
        optLandscape.Location = New Point(16, 30)
        optLandscape.Name = "optLandscape"
        optLandscape.RightToLeft = RightToLeft.No
        optLandscape.Size = New Size(126, 19)
        optLandscape.TabIndex = 138
        optLandscape.TabStop = True
        optLandscape.Text = "Landscape Layout"
        optLandscape.UseVisualStyleBackColor = False
        ' 
        ' optPortrait
        ' 
        optPortrait.AutoSize = True
        optPortrait.BackColor = Color.Transparent
        optPortrait.Font = New Font("Arial", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        optPortrait.ForeColor = Color.Blue
        optPortrait.Location = New Point(16, 8)
        optPortrait.Name = "optPortrait"
        optPortrait.RightToLeft = RightToLeft.No
        optPortrait.Size = New Size(103, 19)
        optPortrait.TabIndex = 137
        optPortrait.TabStop = True
        optPortrait.Text = "Portrait Layout"
        optPortrait.UseVisualStyleBackColor = False
        ' 
        ' optD
        ' 
        optD.AutoSize = True
        optD.BackColor = Color.Transparent
        optD.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        optD.ForeColor = SystemColors.ControlText
        optD.Location = New Point(14, 81)
        optD.Name = "optD"
        optD.RightToLeft = RightToLeft.No
        optD.Size = New Size(64, 19)
        optD.TabIndex = 143
        optD.TabStop = True
        optD.Text = "Copy D"
        optD.UseVisualStyleBackColor = False
        ' 
        ' optB2
        ' 
        optB2.BackColor = Color.Transparent
        optB2.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        optB2.ForeColor = SystemColors.ControlText
        optB2.Location = New Point(34, 81)
        optB2.Name = "optB2"
        optB2.RightToLeft = RightToLeft.No
        optB2.Size = New Size(160, 18)
        optB2.TabIndex = 140
        optB2.TabStop = True
        optB2.Text = "B && 2  (w. Instructions)"
        optB2.UseVisualStyleBackColor = False
        optB2.Visible = False
        ' 
        ' chkB2
        ' 
        chkB2.AutoSize = True
        chkB2.BackColor = Color.Transparent
        chkB2.Font = New Font("Arial", 9F, FontStyle.Bold)
        chkB2.ForeColor = SystemColors.ControlText
        chkB2.Location = New Point(14, 81)
        chkB2.Name = "chkB2"
        chkB2.RightToLeft = RightToLeft.No
        chkB2.Size = New Size(154, 19)
        chkB2.TabIndex = 95
        chkB2.TabStop = False
        chkB2.Text = "B && 2  (w. Instructions)"
        chkB2.UseVisualStyleBackColor = False
        chkB2.Visible = False
        ' 
        ' optA
        ' 
        optA.AutoSize = True
        optA.BackColor = Color.Transparent
        optA.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        optA.ForeColor = Color.Red
        optA.Location = New Point(14, 19)
        optA.Name = "optA"
        optA.RightToLeft = RightToLeft.No
        optA.Size = New Size(64, 19)
        optA.TabIndex = 137
        optA.Text = "Copy A"
        optA.UseVisualStyleBackColor = False
        optA.Visible = False
        ' 
        ' cboState
        ' 
        cboState.BackColor = Color.White
        cboState.Font = New Font("Arial", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        cboState.ForeColor = SystemColors.WindowText
        cboState.Location = New Point(66, 234)
        cboState.Name = "cboState"
        cboState.RightToLeft = RightToLeft.No
        cboState.Size = New Size(55, 22)
        cboState.TabIndex = 43
        cboState.Text = "State"
        cboState.Visible = False
        ' 
        ' cboPayer
        ' 
        cboPayer.BackColor = Color.White
        cboPayer.DisplayMember = "LocationAndName"
        cboPayer.Font = New Font("Arial", 9F)
        cboPayer.ForeColor = SystemColors.WindowText
        cboPayer.Location = New Point(7, 24)
        cboPayer.MaxDropDownItems = 20
        cboPayer.Name = "cboPayer"
        cboPayer.RightToLeft = RightToLeft.No
        cboPayer.Size = New Size(311, 23)
        cboPayer.TabIndex = 9
        cboPayer.ValueMember = "Id"
        ' 
        ' cboState3C
        ' 
        cboState3C.BackColor = Color.White
        cboState3C.Font = New Font("Arial", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        cboState3C.ForeColor = SystemColors.WindowText
        cboState3C.Location = New Point(55, 48)
        cboState3C.Name = "cboState3C"
        cboState3C.RightToLeft = RightToLeft.No
        cboState3C.Size = New Size(64, 23)
        cboState3C.TabIndex = 38
        ' 
        ' cboYear
        ' 
        cboYear.BackColor = Color.White
        cboYear.Font = New Font("Arial", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        cboYear.ForeColor = SystemColors.WindowText
        cboYear.Location = New Point(55, 19)
        cboYear.Name = "cboYear"
        cboYear.RightToLeft = RightToLeft.No
        cboYear.Size = New Size(64, 23)
        cboYear.TabIndex = 34
        ' 
        ' cboYearW2C
        ' 
        cboYearW2C.BackColor = Color.White
        cboYearW2C.Font = New Font("Arial", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        cboYearW2C.ForeColor = SystemColors.WindowText
        cboYearW2C.Location = New Point(60, 16)
        cboYearW2C.Name = "cboYearW2C"
        cboYearW2C.RightToLeft = RightToLeft.No
        cboYearW2C.Size = New Size(65, 23)
        cboYearW2C.TabIndex = 55
        cboYearW2C.TabStop = False
        ' 
        ' cmdExit
        ' 
        cmdExit.BackColor = SystemColors.ButtonFace
        cmdExit.FlatAppearance.BorderColor = Color.Gray
        cmdExit.FlatAppearance.MouseOverBackColor = Color.Gainsboro
        cmdExit.FlatStyle = FlatStyle.Flat
        cmdExit.Font = New Font("Arial", 9F)
        cmdExit.ForeColor = SystemColors.ControlText
        cmdExit.Location = New Point(588, 598)
        cmdExit.Name = "cmdExit"
        cmdExit.RightToLeft = RightToLeft.No
        cmdExit.Size = New Size(77, 26)
        cmdExit.TabIndex = 145
        cmdExit.TabStop = False
        cmdExit.Text = "Close"
        cmdExit.UseVisualStyleBackColor = False
        ' 
        ' cmdPrint
        ' 
        cmdPrint.BackColor = SystemColors.ButtonFace
        cmdPrint.FlatAppearance.BorderColor = Color.Gray
        cmdPrint.FlatAppearance.MouseOverBackColor = Color.Gainsboro
        cmdPrint.FlatStyle = FlatStyle.Flat
        cmdPrint.Font = New Font("Arial", 9F)
        cmdPrint.ForeColor = SystemColors.ControlText
        cmdPrint.Location = New Point(502, 598)
        cmdPrint.Name = "cmdPrint"
        cmdPrint.RightToLeft = RightToLeft.No
        cmdPrint.Size = New Size(77, 26)
        cmdPrint.TabIndex = 144
        cmdPrint.TabStop = False
        cmdPrint.Text = "Print"
        cmdPrint.UseVisualStyleBackColor = False
        ' 
        ' cmdPreview
        ' 
        cmdPreview.BackColor = SystemColors.ButtonFace
        cmdPreview.Font = New Font("Arial", 8F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        cmdPreview.ForeColor = SystemColors.ControlText
        cmdPreview.Location = New Point(12, 545)
        cmdPreview.Name = "cmdPreview"
        cmdPreview.RightToLeft = RightToLeft.No
        cmdPreview.Size = New Size(77, 26)
        cmdPreview.TabIndex = 143
        cmdPreview.TabStop = False
        cmdPreview.Text = "PreView"
        cmdPreview.UseVisualStyleBackColor = False
        cmdPreview.Visible = False
        ' 
        ' cmdHelp
        ' 
        cmdHelp.BackColor = SystemColors.ButtonFace
        cmdHelp.FlatAppearance.BorderColor = Color.Gray
        cmdHelp.FlatAppearance.MouseOverBackColor = Color.Gainsboro
        cmdHelp.FlatStyle = FlatStyle.Flat
        cmdHelp.Font = New Font("Arial", 9F)
        cmdHelp.ForeColor = SystemColors.ControlText
        cmdHelp.Location = New Point(330, 598)
        cmdHelp.Name = "cmdHelp"
        cmdHelp.RightToLeft = RightToLeft.No
        cmdHelp.Size = New Size(77, 26)
        cmdHelp.TabIndex = 142
        cmdHelp.TabStop = False
        cmdHelp.Text = "Help"
        cmdHelp.UseVisualStyleBackColor = False
        ' 
        ' cmdDown
        ' 
        cmdDown.BackColor = SystemColors.ButtonFace
        cmdDown.FlatAppearance.BorderColor = Color.Gray
        cmdDown.FlatAppearance.MouseOverBackColor = Color.Gainsboro
        cmdDown.FlatStyle = FlatStyle.Flat
        cmdDown.Font = New Font("Arial", 9F)
        cmdDown.ForeColor = SystemColors.ControlText
        cmdDown.Location = New Point(246, 580)
        cmdDown.Name = "cmdDown"
        cmdDown.RightToLeft = RightToLeft.No
        cmdDown.Size = New Size(72, 25)
        cmdDown.TabIndex = 141
        cmdDown.TabStop = False
        cmdDown.Text = "Down"
        cmdDown.UseVisualStyleBackColor = False
        ' 
        ' cmdUp
        ' 
        cmdUp.BackColor = SystemColors.ButtonFace
        cmdUp.FlatAppearance.BorderColor = Color.Gray
        cmdUp.FlatAppearance.MouseOverBackColor = Color.Gainsboro
        cmdUp.FlatStyle = FlatStyle.Flat
        cmdUp.Font = New Font("Arial", 9F)
        cmdUp.ForeColor = SystemColors.ControlText
        cmdUp.Location = New Point(168, 580)
        cmdUp.Name = "cmdUp"
        cmdUp.RightToLeft = RightToLeft.No
        cmdUp.Size = New Size(72, 25)
        cmdUp.TabIndex = 140
        cmdUp.TabStop = False
        cmdUp.Text = "Up"
        cmdUp.UseVisualStyleBackColor = False
        ' 
        ' cmdSelectAll
        ' 
        cmdSelectAll.BackColor = SystemColors.ButtonFace
        cmdSelectAll.FlatAppearance.BorderColor = Color.Gray
        cmdSelectAll.FlatAppearance.MouseOverBackColor = Color.Gainsboro
        cmdSelectAll.FlatStyle = FlatStyle.Flat
        cmdSelectAll.Font = New Font("Arial", 9F)
        cmdSelectAll.ForeColor = SystemColors.ControlText
        cmdSelectAll.Location = New Point(168, 550)
        cmdSelectAll.Name = "cmdSelectAll"
        cmdSelectAll.RightToLeft = RightToLeft.No
        cmdSelectAll.Size = New Size(150, 26)
        cmdSelectAll.TabIndex = 7
        cmdSelectAll.TabStop = False
        cmdSelectAll.Text = "Select All Recipients"
        cmdSelectAll.UseVisualStyleBackColor = False
        ' 
        ' cmdTestPrint
        ' 
        cmdTestPrint.BackColor = SystemColors.ButtonFace
        cmdTestPrint.FlatAppearance.BorderColor = Color.Gray
        cmdTestPrint.FlatAppearance.MouseOverBackColor = Color.Gainsboro
        cmdTestPrint.FlatStyle = FlatStyle.Flat
        cmdTestPrint.Font = New Font("Arial", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        cmdTestPrint.ForeColor = SystemColors.ControlText
        cmdTestPrint.Location = New Point(495, 18)
        cmdTestPrint.Name = "cmdTestPrint"
        cmdTestPrint.RightToLeft = RightToLeft.No
        cmdTestPrint.Size = New Size(177, 26)
        cmdTestPrint.TabIndex = 139
        cmdTestPrint.TabStop = False
        cmdTestPrint.Text = "How-to Test Print Alignment"
        cmdTestPrint.UseVisualStyleBackColor = False
        ' 
        ' txtSearch
        ' 
        txtSearch.AcceptsReturn = True
        txtSearch.BackColor = SystemColors.Window
        txtSearch.Cursor = Cursors.IBeam
        txtSearch.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtSearch.ForeColor = SystemColors.WindowText
        txtSearch.Location = New Point(7, 63)
        txtSearch.MaxLength = 40
        txtSearch.Name = "txtSearch"
        txtSearch.RightToLeft = RightToLeft.No
        txtSearch.Size = New Size(170, 21)
        txtSearch.TabIndex = 126
        txtSearch.TabStop = False
        txtSearch.Text = "Search for Recipient"
        ' 
        ' optTop
        ' 
        optTop.AutoSize = True
        optTop.BackColor = Color.Transparent
        optTop.Checked = True
        optTop.Font = New Font("Arial", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        optTop.ForeColor = SystemColors.ControlText
        optTop.Location = New Point(200, 56)
        optTop.Name = "optTop"
        optTop.RightToLeft = RightToLeft.No
        optTop.Size = New Size(92, 19)
        optTop.TabIndex = 125
        optTop.TabStop = True
        optTop.Text = "Top Window"
        optTop.UseVisualStyleBackColor = False
        ' 
        ' optBottom
        ' 
        optBottom.AutoSize = True
        optBottom.BackColor = Color.Transparent
        optBottom.Font = New Font("Arial", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        optBottom.ForeColor = SystemColors.ControlText
        optBottom.Location = New Point(200, 76)
        optBottom.Name = "optBottom"
        optBottom.RightToLeft = RightToLeft.No
        optBottom.Size = New Size(111, 19)
        optBottom.TabIndex = 124
        optBottom.Text = "Bottom Window"
        optBottom.UseVisualStyleBackColor = False
        ' 
        ' fra1099
        ' 
        fra1099.BackColor = Color.Transparent
        fra1099.Controls.Add(opt1096)
        fra1099.Controls.Add(chkCorrected)
        fra1099.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        fra1099.ForeColor = SystemColors.ControlText
        fra1099.Location = New Point(330, 54)
        fra1099.Name = "fra1099"
        fra1099.Padding = New Padding(0)
        fra1099.RightToLeft = RightToLeft.No
        fra1099.Size = New Size(192, 60)
        fra1099.TabIndex = 118
        fra1099.TabStop = False
        ' 
        ' opt1096
        ' 
        opt1096.AutoSize = True
        opt1096.BackColor = Color.Transparent
        opt1096.Font = New Font("Arial", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt1096.ForeColor = Color.Red
        opt1096.Location = New Point(10, 10)
        opt1096.Name = "opt1096"
        opt1096.RightToLeft = RightToLeft.No
        opt1096.Size = New Size(54, 20)
        opt1096.TabIndex = 120
        opt1096.TabStop = False
        opt1096.Text = "1096"
        opt1096.UseVisualStyleBackColor = False
        ' 
        ' chkCorrected
        ' 
        chkCorrected.AutoSize = True
        chkCorrected.BackColor = Color.Transparent
        chkCorrected.Font = New Font("Arial", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        chkCorrected.ForeColor = Color.Red
        chkCorrected.Location = New Point(10, 35)
        chkCorrected.Name = "chkCorrected"
        chkCorrected.RightToLeft = RightToLeft.No
        chkCorrected.Size = New Size(92, 20)
        chkCorrected.TabIndex = 119
        chkCorrected.Text = "Correction"
        chkCorrected.UseVisualStyleBackColor = False
        ' 
        ' cboTaxForm
        ' 
        cboTaxForm.BackColor = SystemColors.Window
        cboTaxForm.Font = New Font("Arial", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        cboTaxForm.ForeColor = SystemColors.WindowText
        cboTaxForm.Location = New Point(330, 23)
        cboTaxForm.MaxDropDownItems = 22
        cboTaxForm.Name = "cboTaxForm"
        cboTaxForm.RightToLeft = RightToLeft.No
        cboTaxForm.Size = New Size(125, 24)
        cboTaxForm.TabIndex = 117
        cboTaxForm.Text = "Select Tax Form"
        ' 
        ' FraSSN
        ' 
        FraSSN.BackColor = Color.Transparent
        FraSSN.Controls.Add(optYes)
        FraSSN.Controls.Add(optNo)
        FraSSN.Controls.Add(lbTruncateSsn)
        FraSSN.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        FraSSN.ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(192))
        FraSSN.Location = New Point(330, 535)
        FraSSN.Name = "FraSSN"
        FraSSN.Padding = New Padding(0)
        FraSSN.RightToLeft = RightToLeft.No
        FraSSN.Size = New Size(336, 57)
        FraSSN.TabIndex = 107
        FraSSN.TabStop = False
        FraSSN.Text = "Recipient TIN Masking"
        FraSSN.Visible = False
        ' 
        ' optYes
        ' 
        optYes.AutoSize = True
        optYes.BackColor = Color.Transparent
        optYes.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        optYes.ForeColor = Color.Red
        optYes.Location = New Point(95, 36)
        optYes.Name = "optYes"
        optYes.RightToLeft = RightToLeft.No
        optYes.Size = New Size(45, 19)
        optYes.TabIndex = 109
        optYes.Text = "Yes"
        optYes.UseVisualStyleBackColor = False
        ' 
        ' optNo
        ' 
        optNo.AutoSize = True
        optNo.BackColor = Color.Transparent
        optNo.Checked = True
        optNo.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        optNo.ForeColor = Color.Red
        optNo.Location = New Point(167, 36)
        optNo.Name = "optNo"
        optNo.RightToLeft = RightToLeft.No
        optNo.Size = New Size(40, 19)
        optNo.TabIndex = 108
        optNo.TabStop = True
        optNo.Text = "No"
        optNo.UseVisualStyleBackColor = False
        ' 
        ' chkPrintInstructions
        ' 
        chkPrintInstructions.AutoSize = True
        chkPrintInstructions.BackColor = Color.Transparent
        chkPrintInstructions.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        chkPrintInstructions.ForeColor = SystemColors.ControlText
        chkPrintInstructions.Location = New Point(338, 465)
        chkPrintInstructions.Name = "chkPrintInstructions"
        chkPrintInstructions.RightToLeft = RightToLeft.No
        chkPrintInstructions.Size = New Size(181, 19)
        chkPrintInstructions.TabIndex = 105
        chkPrintInstructions.TabStop = False
        chkPrintInstructions.Text = "Print Tax Copy Instructions "
        chkPrintInstructions.UseVisualStyleBackColor = False
        chkPrintInstructions.Visible = False
        ' 
        ' fraPrinting
        ' 
        fraPrinting.BackColor = Color.Transparent
        fraPrinting.Controls.Add(Picture1)
        fraPrinting.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        fraPrinting.ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(192))
        fraPrinting.Location = New Point(330, 230)
        fraPrinting.Name = "fraPrinting"
        fraPrinting.Padding = New Padding(0)
        fraPrinting.RightToLeft = RightToLeft.No
        fraPrinting.Size = New Size(192, 63)
        fraPrinting.TabIndex = 96
        fraPrinting.TabStop = False
        fraPrinting.Text = "Printing"
        ' 
        ' Picture1
        ' 
        Picture1.BackColor = Color.Transparent
        Picture1.Controls.Add(optPreprinted)
        Picture1.Controls.Add(optLaser)
        Picture1.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Picture1.ForeColor = SystemColors.ControlText
        Picture1.Location = New Point(7, 16)
        Picture1.Name = "Picture1"
        Picture1.RightToLeft = RightToLeft.No
        Picture1.Size = New Size(180, 44)
        Picture1.TabIndex = 102
        Picture1.TabStop = True
        ' 
        ' optPreprinted
        ' 
        optPreprinted.AutoSize = True
        optPreprinted.BackColor = Color.Transparent
        optPreprinted.Font = New Font("Arial", 9F, FontStyle.Bold)
        optPreprinted.ForeColor = Color.Red
        optPreprinted.Location = New Point(6, 3)
        optPreprinted.Name = "optPreprinted"
        optPreprinted.RightToLeft = RightToLeft.No
        optPreprinted.Size = New Size(89, 19)
        optPreprinted.TabIndex = 104
        optPreprinted.Text = "Pre-printed"
        optPreprinted.UseVisualStyleBackColor = False
        ' 
        ' optLaser
        ' 
        optLaser.AutoSize = True
        optLaser.BackColor = Color.Transparent
        optLaser.Font = New Font("Arial", 9F, FontStyle.Bold)
        optLaser.ForeColor = SystemColors.ControlText
        optLaser.Location = New Point(6, 22)
        optLaser.Name = "optLaser"
        optLaser.RightToLeft = RightToLeft.No
        optLaser.Size = New Size(163, 19)
        optLaser.TabIndex = 103
        optLaser.TabStop = True
        optLaser.Text = "Laser Generated (Blank)"
        optLaser.UseVisualStyleBackColor = False
        ' 
        ' fraFormat
        ' 
        fraFormat.BackColor = Color.Transparent
        fraFormat.Controls.Add(Picture3)
        fraFormat.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        fraFormat.ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(192))
        fraFormat.Location = New Point(330, 122)
        fraFormat.Name = "fraFormat"
        fraFormat.Padding = New Padding(0)
        fraFormat.RightToLeft = RightToLeft.No
        fraFormat.Size = New Size(192, 102)
        fraFormat.TabIndex = 81
        fraFormat.TabStop = False
        fraFormat.Text = "Format"
        ' 
        ' Picture3
        ' 
        Picture3.BackColor = Color.Transparent
        Picture3.Controls.Add(opt4Vert)
        Picture3.Controls.Add(opt4Horiz)
        Picture3.Controls.Add(opt3Up)
        Picture3.Controls.Add(opt2Up)
        Picture3.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Picture3.ForeColor = SystemColors.ControlText
        Picture3.Location = New Point(7, 16)
        Picture3.Name = "Picture3"
        Picture3.RightToLeft = RightToLeft.No
        Picture3.Size = New Size(180, 83)
        Picture3.TabIndex = 82
        Picture3.TabStop = True
        ' 
        ' opt4Vert
        ' 
        opt4Vert.AutoSize = True
        opt4Vert.BackColor = Color.Transparent
        opt4Vert.Font = New Font("Arial", 9F, FontStyle.Bold)
        opt4Vert.ForeColor = SystemColors.ControlText
        opt4Vert.Location = New Point(6, 62)
        opt4Vert.Name = "opt4Vert"
        opt4Vert.RightToLeft = RightToLeft.No
        opt4Vert.Size = New Size(84, 19)
        opt4Vert.TabIndex = 86
        opt4Vert.Text = "4 UP (Box)"
        opt4Vert.UseVisualStyleBackColor = False
        ' 
        ' opt4Horiz
        ' 
        opt4Horiz.AutoSize = True
        opt4Horiz.BackColor = Color.Transparent
        opt4Horiz.Font = New Font("Arial", 9F, FontStyle.Bold)
        opt4Horiz.ForeColor = SystemColors.ControlText
        opt4Horiz.Location = New Point(6, 42)
        opt4Horiz.Name = "opt4Horiz"
        opt4Horiz.RightToLeft = RightToLeft.No
        opt4Horiz.Size = New Size(119, 19)
        opt4Horiz.TabIndex = 85
        opt4Horiz.Text = "4 UP (Horizontal)"
        opt4Horiz.UseVisualStyleBackColor = False
        ' 
        ' opt3Up
        ' 
        opt3Up.AutoSize = True
        opt3Up.BackColor = Color.Transparent
        opt3Up.Font = New Font("Arial", 9F, FontStyle.Bold)
        opt3Up.ForeColor = SystemColors.ControlText
        opt3Up.Location = New Point(6, 22)
        opt3Up.Name = "opt3Up"
        opt3Up.RightToLeft = RightToLeft.No
        opt3Up.Size = New Size(119, 19)
        opt3Up.TabIndex = 84
        opt3Up.Text = "3 UP (Horizontal)"
        opt3Up.UseVisualStyleBackColor = False
        ' 
        ' opt2Up
        ' 
        opt2Up.AutoSize = True
        opt2Up.BackColor = Color.Transparent
        opt2Up.Checked = True
        opt2Up.Font = New Font("Arial", 9F, FontStyle.Bold)
        opt2Up.ForeColor = SystemColors.ControlText
        opt2Up.Location = New Point(6, 2)
        opt2Up.Name = "opt2Up"
        opt2Up.RightToLeft = RightToLeft.No
        opt2Up.Size = New Size(121, 19)
        opt2Up.TabIndex = 83
        opt2Up.TabStop = True
        opt2Up.Text = "2 UP (Traditional)"
        opt2Up.UseVisualStyleBackColor = False
        ' 
        ' Frame10
        ' 
        Frame10.BackColor = Color.Transparent
        Frame10.Controls.Add(opt99NEC)
        Frame10.Controls.Add(opt99A)
        Frame10.Controls.Add(opt99B)
        Frame10.Controls.Add(opt99DIV)
        Frame10.Controls.Add(opt99INT)
        Frame10.Controls.Add(opt99MISC)
        Frame10.Controls.Add(opt99PATR)
        Frame10.Controls.Add(opt99R)
        Frame10.Controls.Add(opt99S)
        Frame10.Controls.Add(opt99C)
        Frame10.Controls.Add(opt99LTC)
        Frame10.Controls.Add(opt99MSA)
        Frame10.Controls.Add(opt99OID)
        Frame10.Controls.Add(opt99G)
        Frame10.Controls.Add(opt99Q)
        Frame10.Controls.Add(opt99H)
        Frame10.Controls.Add(opt99CAP)
        Frame10.Font = New Font("Arial", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Frame10.ForeColor = SystemColors.ControlText
        Frame10.Location = New Point(1139, 22)
        Frame10.Name = "Frame10"
        Frame10.Padding = New Padding(0)
        Frame10.RightToLeft = RightToLeft.No
        Frame10.Size = New Size(123, 300)
        Frame10.TabIndex = 64
        Frame10.TabStop = False
        ' 
        ' opt99NEC
        ' 
        opt99NEC.BackColor = Color.Transparent
        opt99NEC.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt99NEC.ForeColor = SystemColors.ControlText
        opt99NEC.Location = New Point(16, 276)
        opt99NEC.Name = "opt99NEC"
        opt99NEC.RightToLeft = RightToLeft.No
        opt99NEC.Size = New Size(87, 14)
        opt99NEC.TabIndex = 132
        opt99NEC.Text = "1099 NEC"
        opt99NEC.UseVisualStyleBackColor = False
        ' 
        ' opt99A
        ' 
        opt99A.BackColor = Color.Transparent
        opt99A.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt99A.ForeColor = SystemColors.ControlText
        opt99A.Location = New Point(16, 8)
        opt99A.Name = "opt99A"
        opt99A.RightToLeft = RightToLeft.No
        opt99A.Size = New Size(87, 17)
        opt99A.TabIndex = 80
        opt99A.Text = "1099 A"
        opt99A.UseVisualStyleBackColor = False
        ' 
        ' opt99B
        ' 
        opt99B.BackColor = Color.Transparent
        opt99B.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt99B.ForeColor = SystemColors.ControlText
        opt99B.Location = New Point(16, 29)
        opt99B.Name = "opt99B"
        opt99B.RightToLeft = RightToLeft.No
        opt99B.Size = New Size(87, 14)
        opt99B.TabIndex = 79
        opt99B.Text = "1099 B"
        opt99B.UseVisualStyleBackColor = False
        ' 
        ' opt99DIV
        ' 
        opt99DIV.BackColor = Color.Transparent
        opt99DIV.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt99DIV.ForeColor = SystemColors.ControlText
        opt99DIV.Location = New Point(16, 78)
        opt99DIV.Name = "opt99DIV"
        opt99DIV.RightToLeft = RightToLeft.No
        opt99DIV.Size = New Size(87, 14)
        opt99DIV.TabIndex = 78
        opt99DIV.Text = "1099 DIV"
        opt99DIV.UseVisualStyleBackColor = False
        ' 
        ' opt99INT
        ' 
        opt99INT.BackColor = Color.Transparent
        opt99INT.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt99INT.ForeColor = SystemColors.ControlText
        opt99INT.Location = New Point(16, 128)
        opt99INT.Name = "opt99INT"
        opt99INT.RightToLeft = RightToLeft.No
        opt99INT.Size = New Size(87, 14)
        opt99INT.TabIndex = 77
        opt99INT.Text = "1099 INT"
        opt99INT.UseVisualStyleBackColor = False
        ' 
        ' opt99MISC
        ' 
        opt99MISC.BackColor = Color.Transparent
        opt99MISC.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt99MISC.ForeColor = SystemColors.ControlText
        opt99MISC.Location = New Point(16, 161)
        opt99MISC.Name = "opt99MISC"
        opt99MISC.RightToLeft = RightToLeft.No
        opt99MISC.Size = New Size(87, 14)
        opt99MISC.TabIndex = 76
        opt99MISC.Text = "1099 MISC"
        opt99MISC.UseVisualStyleBackColor = False
        ' 
        ' opt99PATR
        ' 
        opt99PATR.BackColor = Color.Transparent
        opt99PATR.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt99PATR.ForeColor = SystemColors.ControlText
        opt99PATR.Location = New Point(16, 194)
        opt99PATR.Name = "opt99PATR"
        opt99PATR.RightToLeft = RightToLeft.No
        opt99PATR.Size = New Size(87, 14)
        opt99PATR.TabIndex = 75
        opt99PATR.Text = "1099 PATR"
        opt99PATR.UseVisualStyleBackColor = False
        ' 
        ' opt99R
        ' 
        opt99R.BackColor = Color.Transparent
        opt99R.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt99R.ForeColor = SystemColors.ControlText
        opt99R.Location = New Point(16, 227)
        opt99R.Name = "opt99R"
        opt99R.RightToLeft = RightToLeft.No
        opt99R.Size = New Size(87, 14)
        opt99R.TabIndex = 74
        opt99R.Text = "1099 R"
        opt99R.UseVisualStyleBackColor = False
        ' 
        ' opt99S
        ' 
        opt99S.BackColor = Color.Transparent
        opt99S.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt99S.ForeColor = SystemColors.ControlText
        opt99S.Location = New Point(16, 243)
        opt99S.Name = "opt99S"
        opt99S.RightToLeft = RightToLeft.No
        opt99S.Size = New Size(87, 14)
        opt99S.TabIndex = 73
        opt99S.Text = "1099 S"
        opt99S.UseVisualStyleBackColor = False
        ' 
        ' opt99C
        ' 
        opt99C.BackColor = Color.Transparent
        opt99C.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt99C.ForeColor = SystemColors.ControlText
        opt99C.Location = New Point(16, 45)
        opt99C.Name = "opt99C"
        opt99C.RightToLeft = RightToLeft.No
        opt99C.Size = New Size(87, 14)
        opt99C.TabIndex = 72
        opt99C.Text = "1099 C"
        opt99C.UseVisualStyleBackColor = False
        ' 
        ' opt99LTC
        ' 
        opt99LTC.BackColor = Color.Transparent
        opt99LTC.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt99LTC.ForeColor = SystemColors.ControlText
        opt99LTC.Location = New Point(16, 144)
        opt99LTC.Name = "opt99LTC"
        opt99LTC.RightToLeft = RightToLeft.No
        opt99LTC.Size = New Size(87, 14)
        opt99LTC.TabIndex = 71
        opt99LTC.Text = "1099 LTC"
        opt99LTC.UseVisualStyleBackColor = False
        ' 
        ' opt99MSA
        ' 
        opt99MSA.BackColor = Color.Transparent
        opt99MSA.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt99MSA.ForeColor = SystemColors.ControlText
        opt99MSA.Location = New Point(16, 259)
        opt99MSA.Name = "opt99MSA"
        opt99MSA.RightToLeft = RightToLeft.No
        opt99MSA.Size = New Size(87, 14)
        opt99MSA.TabIndex = 70
        opt99MSA.Text = "1099 SA"
        opt99MSA.UseVisualStyleBackColor = False
        ' 
        ' opt99OID
        ' 
        opt99OID.BackColor = Color.Transparent
        opt99OID.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt99OID.ForeColor = SystemColors.ControlText
        opt99OID.Location = New Point(16, 177)
        opt99OID.Name = "opt99OID"
        opt99OID.RightToLeft = RightToLeft.No
        opt99OID.Size = New Size(87, 14)
        opt99OID.TabIndex = 69
        opt99OID.Text = "1099 OID"
        opt99OID.UseVisualStyleBackColor = False
        ' 
        ' opt99G
        ' 
        opt99G.BackColor = Color.Transparent
        opt99G.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt99G.ForeColor = SystemColors.ControlText
        opt99G.Location = New Point(16, 95)
        opt99G.Name = "opt99G"
        opt99G.RightToLeft = RightToLeft.No
        opt99G.Size = New Size(87, 14)
        opt99G.TabIndex = 68
        opt99G.Text = "1099 G"
        opt99G.UseVisualStyleBackColor = False
        ' 
        ' opt99Q
        ' 
        opt99Q.BackColor = Color.Transparent
        opt99Q.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt99Q.ForeColor = SystemColors.ControlText
        opt99Q.Location = New Point(16, 210)
        opt99Q.Name = "opt99Q"
        opt99Q.RightToLeft = RightToLeft.No
        opt99Q.Size = New Size(87, 14)
        opt99Q.TabIndex = 67
        opt99Q.Text = "1099 Q"
        opt99Q.UseVisualStyleBackColor = False
        ' 
        ' opt99H
        ' 
        opt99H.BackColor = Color.Transparent
        opt99H.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt99H.ForeColor = SystemColors.ControlText
        opt99H.Location = New Point(16, 111)
        opt99H.Name = "opt99H"
        opt99H.RightToLeft = RightToLeft.No
        opt99H.Size = New Size(87, 14)
        opt99H.TabIndex = 66
        opt99H.Text = "1099 H"
        opt99H.UseVisualStyleBackColor = False
        ' 
        ' opt99CAP
        ' 
        opt99CAP.BackColor = Color.Transparent
        opt99CAP.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt99CAP.ForeColor = SystemColors.ControlText
        opt99CAP.Location = New Point(16, 62)
        opt99CAP.Name = "opt99CAP"
        opt99CAP.RightToLeft = RightToLeft.No
        opt99CAP.Size = New Size(87, 14)
        opt99CAP.TabIndex = 65
        opt99CAP.TabStop = True
        opt99CAP.Text = "1099 CAP"
        opt99CAP.UseVisualStyleBackColor = False
        ' 
        ' Frame7
        ' 
        Frame7.BackColor = Color.Transparent
        Frame7.Controls.Add(optW2)
        Frame7.Controls.Add(optW2C)
        Frame7.Controls.Add(optW3)
        Frame7.Controls.Add(optW3C)
        Frame7.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Frame7.ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(192))
        Frame7.Location = New Point(991, 304)
        Frame7.Name = "Frame7"
        Frame7.Padding = New Padding(0)
        Frame7.RightToLeft = RightToLeft.No
        Frame7.Size = New Size(123, 100)
        Frame7.TabIndex = 59
        Frame7.TabStop = False
        Frame7.Text = "Tax Forms"
        ' 
        ' optW2
        ' 
        optW2.BackColor = Color.Transparent
        optW2.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        optW2.ForeColor = SystemColors.ControlText
        optW2.Location = New Point(16, 24)
        optW2.Name = "optW2"
        optW2.RightToLeft = RightToLeft.No
        optW2.Size = New Size(50, 14)
        optW2.TabIndex = 63
        optW2.Text = "W2"
        optW2.UseVisualStyleBackColor = False
        ' 
        ' optW2C
        ' 
        optW2C.BackColor = Color.Transparent
        optW2C.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        optW2C.ForeColor = SystemColors.ControlText
        optW2C.Location = New Point(16, 42)
        optW2C.Name = "optW2C"
        optW2C.RightToLeft = RightToLeft.No
        optW2C.Size = New Size(50, 14)
        optW2C.TabIndex = 62
        optW2C.Text = "W2C"
        optW2C.UseVisualStyleBackColor = False
        ' 
        ' optW3
        ' 
        optW3.BackColor = Color.Transparent
        optW3.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        optW3.ForeColor = Color.Red
        optW3.Location = New Point(16, 60)
        optW3.Name = "optW3"
        optW3.RightToLeft = RightToLeft.No
        optW3.Size = New Size(50, 14)
        optW3.TabIndex = 61
        optW3.Text = "W3"
        optW3.UseVisualStyleBackColor = False
        ' 
        ' optW3C
        ' 
        optW3C.BackColor = Color.Transparent
        optW3C.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        optW3C.ForeColor = Color.Red
        optW3C.Location = New Point(16, 78)
        optW3C.Name = "optW3C"
        optW3C.RightToLeft = RightToLeft.No
        optW3C.Size = New Size(50, 14)
        optW3C.TabIndex = 60
        optW3C.Text = "W3C"
        optW3C.UseVisualStyleBackColor = False
        ' 
        ' txtSort
        ' 
        txtSort.AcceptsReturn = True
        txtSort.BackColor = SystemColors.Window
        txtSort.Cursor = Cursors.IBeam
        txtSort.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtSort.ForeColor = SystemColors.WindowText
        txtSort.Location = New Point(787, 80)
        txtSort.MaxLength = 0
        txtSort.Name = "txtSort"
        txtSort.RightToLeft = RightToLeft.No
        txtSort.Size = New Size(89, 20)
        txtSort.TabIndex = 53
        txtSort.TabStop = False
        ' 
        ' fra96Info
        ' 
        fra96Info.BackColor = Color.Transparent
        fra96Info.Controls.Add(cboMethod)
        fra96Info.Controls.Add(txtCount)
        fra96Info.Controls.Add(txtAmt)
        fra96Info.Controls.Add(txtFedTax)
        fra96Info.Controls.Add(txtPrinted)
        fra96Info.Controls.Add(cboState)
        fra96Info.Controls.Add(lblMethod)
        fra96Info.Controls.Add(lblFormsFiled)
        fra96Info.Controls.Add(lblTotalAmount)
        fra96Info.Controls.Add(lblFedTax)
        fra96Info.Controls.Add(lblFormsPrinted)
        fra96Info.Controls.Add(lblState)
        fra96Info.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        fra96Info.ForeColor = Color.Red
        fra96Info.Location = New Point(530, 230)
        fra96Info.Name = "fra96Info"
        fra96Info.Padding = New Padding(0)
        fra96Info.RightToLeft = RightToLeft.No
        fra96Info.Size = New Size(142, 232)
        fra96Info.TabIndex = 42
        fra96Info.TabStop = False
        fra96Info.Text = "1096 Information"
        fra96Info.Visible = False
        ' 
        ' cboMethod
        ' 
        cboMethod.BackColor = SystemColors.Window
        cboMethod.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        cboMethod.ForeColor = SystemColors.WindowText
        cboMethod.Location = New Point(16, 32)
        cboMethod.Name = "cboMethod"
        cboMethod.RightToLeft = RightToLeft.No
        cboMethod.Size = New Size(114, 22)
        cboMethod.TabIndex = 111
        ' 
        ' txtCount
        ' 
        txtCount.AcceptsReturn = True
        txtCount.BackColor = Color.White
        txtCount.Cursor = Cursors.IBeam
        txtCount.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtCount.ForeColor = SystemColors.WindowText
        txtCount.Location = New Point(16, 76)
        txtCount.MaxLength = 0
        txtCount.Name = "txtCount"
        txtCount.ReadOnly = True
        txtCount.RightToLeft = RightToLeft.No
        txtCount.Size = New Size(114, 21)
        txtCount.TabIndex = 47
        txtCount.TabStop = False
        txtCount.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtAmt
        ' 
        txtAmt.AcceptsReturn = True
        txtAmt.BackColor = Color.White
        txtAmt.Cursor = Cursors.IBeam
        txtAmt.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtAmt.ForeColor = SystemColors.WindowText
        txtAmt.Location = New Point(16, 119)
        txtAmt.MaxLength = 0
        txtAmt.Name = "txtAmt"
        txtAmt.ReadOnly = True
        txtAmt.RightToLeft = RightToLeft.No
        txtAmt.Size = New Size(114, 21)
        txtAmt.TabIndex = 46
        txtAmt.TabStop = False
        txtAmt.TextAlign = HorizontalAlignment.Right
        ' 
        ' txtFedTax
        ' 
        txtFedTax.AcceptsReturn = True
        txtFedTax.BackColor = Color.White
        txtFedTax.Cursor = Cursors.IBeam
        txtFedTax.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtFedTax.ForeColor = SystemColors.WindowText
        txtFedTax.Location = New Point(16, 162)
        txtFedTax.MaxLength = 0
        txtFedTax.Name = "txtFedTax"
        txtFedTax.ReadOnly = True
        txtFedTax.RightToLeft = RightToLeft.No
        txtFedTax.Size = New Size(114, 21)
        txtFedTax.TabIndex = 45
        txtFedTax.TabStop = False
        txtFedTax.TextAlign = HorizontalAlignment.Right
        ' 
        ' txtPrinted
        ' 
        txtPrinted.AcceptsReturn = True
        txtPrinted.BackColor = Color.White
        txtPrinted.Cursor = Cursors.IBeam
        txtPrinted.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtPrinted.ForeColor = SystemColors.WindowText
        txtPrinted.Location = New Point(16, 205)
        txtPrinted.MaxLength = 0
        txtPrinted.Name = "txtPrinted"
        txtPrinted.ReadOnly = True
        txtPrinted.RightToLeft = RightToLeft.No
        txtPrinted.Size = New Size(114, 21)
        txtPrinted.TabIndex = 44
        txtPrinted.TabStop = False
        txtPrinted.TextAlign = HorizontalAlignment.Center
        ' 
        ' lblMethod
        ' 
        lblMethod.AutoSize = True
        lblMethod.BackColor = Color.Transparent
        lblMethod.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblMethod.ForeColor = SystemColors.ControlText
        lblMethod.Location = New Point(16, 18)
        lblMethod.Name = "lblMethod"
        lblMethod.RightToLeft = RightToLeft.No
        lblMethod.Size = New Size(81, 14)
        lblMethod.TabIndex = 112
        lblMethod.Text = "Filing Method"
        ' 
        ' lblFormsFiled
        ' 
        lblFormsFiled.AutoSize = True
        lblFormsFiled.BackColor = Color.Transparent
        lblFormsFiled.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblFormsFiled.ForeColor = SystemColors.ControlText
        lblFormsFiled.Location = New Point(16, 62)
        lblFormsFiled.Name = "lblFormsFiled"
        lblFormsFiled.RightToLeft = RightToLeft.No
        lblFormsFiled.Size = New Size(101, 14)
        lblFormsFiled.TabIndex = 52
        lblFormsFiled.Text = "Total Forms Filed"
        ' 
        ' lblTotalAmount
        ' 
        lblTotalAmount.AutoSize = True
        lblTotalAmount.BackColor = Color.Transparent
        lblTotalAmount.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblTotalAmount.ForeColor = SystemColors.ControlText
        lblTotalAmount.Location = New Point(16, 105)
        lblTotalAmount.Name = "lblTotalAmount"
        lblTotalAmount.RightToLeft = RightToLeft.No
        lblTotalAmount.Size = New Size(80, 14)
        lblTotalAmount.TabIndex = 51
        lblTotalAmount.Text = "Total Amount"
        ' 
        ' lblFedTax
        ' 
        lblFedTax.AutoSize = True
        lblFedTax.BackColor = Color.Transparent
        lblFedTax.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblFedTax.ForeColor = SystemColors.ControlText
        lblFedTax.Location = New Point(16, 148)
        lblFedTax.Name = "lblFedTax"
        lblFedTax.RightToLeft = RightToLeft.No
        lblFedTax.Size = New Size(98, 14)
        lblFedTax.TabIndex = 50
        lblFedTax.Text = "Total Federal Tax"
        ' 
        ' lblFormsPrinted
        ' 
        lblFormsPrinted.AutoSize = True
        lblFormsPrinted.BackColor = Color.Transparent
        lblFormsPrinted.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblFormsPrinted.ForeColor = SystemColors.ControlText
        lblFormsPrinted.Location = New Point(16, 191)
        lblFormsPrinted.Name = "lblFormsPrinted"
        lblFormsPrinted.RightToLeft = RightToLeft.No
        lblFormsPrinted.Size = New Size(115, 14)
        lblFormsPrinted.TabIndex = 49
        lblFormsPrinted.Text = "Total Forms Printed"
        ' 
        ' lblState
        ' 
        lblState.BackColor = Color.Transparent
        lblState.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblState.ForeColor = SystemColors.ControlText
        lblState.Location = New Point(22, 238)
        lblState.Name = "lblState"
        lblState.RightToLeft = RightToLeft.No
        lblState.Size = New Size(60, 14)
        lblState.TabIndex = 48
        lblState.Text = "State:"
        ' 
        ' lstTemp
        ' 
        lstTemp.BackColor = SystemColors.Window
        lstTemp.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lstTemp.ForeColor = SystemColors.WindowText
        lstTemp.ItemHeight = 14
        lstTemp.Location = New Point(787, 8)
        lstTemp.Name = "lstTemp"
        lstTemp.RightToLeft = RightToLeft.No
        lstTemp.Size = New Size(80, 18)
        lstTemp.TabIndex = 41
        lstTemp.TabStop = False
        ' 
        ' txtTrans
        ' 
        txtTrans.AcceptsReturn = True
        txtTrans.BackColor = SystemColors.Window
        txtTrans.Cursor = Cursors.IBeam
        txtTrans.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtTrans.ForeColor = SystemColors.WindowText
        txtTrans.Location = New Point(787, 128)
        txtTrans.MaxLength = 0
        txtTrans.Name = "txtTrans"
        txtTrans.RightToLeft = RightToLeft.No
        txtTrans.Size = New Size(89, 20)
        txtTrans.TabIndex = 40
        txtTrans.TabStop = False
        ' 
        ' fraPayees
        ' 
        fraPayees.BackColor = SystemColors.Menu
        fraPayees.Controls.Add(fraThreshold)
        fraPayees.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        fraPayees.ForeColor = SystemColors.ControlText
        fraPayees.Location = New Point(991, 23)
        fraPayees.Name = "fraPayees"
        fraPayees.Padding = New Padding(0)
        fraPayees.RightToLeft = RightToLeft.No
        fraPayees.Size = New Size(142, 84)
        fraPayees.TabIndex = 35
        fraPayees.TabStop = False
        ' 
        ' fraThreshold
        ' 
        fraThreshold.BackColor = SystemColors.Menu
        fraThreshold.Controls.Add(txtThreshold)
        fraThreshold.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        fraThreshold.ForeColor = Color.Blue
        fraThreshold.Location = New Point(8, 12)
        fraThreshold.Name = "fraThreshold"
        fraThreshold.Padding = New Padding(0)
        fraThreshold.RightToLeft = RightToLeft.No
        fraThreshold.Size = New Size(121, 64)
        fraThreshold.TabIndex = 36
        fraThreshold.TabStop = False
        fraThreshold.Text = "Selected"
        ' 
        ' txtThreshold
        ' 
        txtThreshold.AcceptsReturn = True
        txtThreshold.BackColor = Color.White
        txtThreshold.Cursor = Cursors.IBeam
        txtThreshold.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtThreshold.ForeColor = SystemColors.WindowText
        txtThreshold.Location = New Point(16, 35)
        txtThreshold.MaxLength = 0
        txtThreshold.Name = "txtThreshold"
        txtThreshold.RightToLeft = RightToLeft.No
        txtThreshold.Size = New Size(89, 21)
        txtThreshold.TabIndex = 37
        txtThreshold.TabStop = False
        txtThreshold.Text = "0"
        txtThreshold.TextAlign = HorizontalAlignment.Center
        ' 
        ' txtTwipUpDown2
        ' 
        txtTwipUpDown2.AcceptsReturn = True
        txtTwipUpDown2.BackColor = SystemColors.Window
        txtTwipUpDown2.Cursor = Cursors.IBeam
        txtTwipUpDown2.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtTwipUpDown2.ForeColor = SystemColors.WindowText
        txtTwipUpDown2.Location = New Point(931, 80)
        txtTwipUpDown2.MaxLength = 0
        txtTwipUpDown2.Name = "txtTwipUpDown2"
        txtTwipUpDown2.RightToLeft = RightToLeft.No
        txtTwipUpDown2.Size = New Size(41, 20)
        txtTwipUpDown2.TabIndex = 31
        txtTwipUpDown2.TabStop = False
        ' 
        ' txtTwip2ndForm
        ' 
        txtTwip2ndForm.AcceptsReturn = True
        txtTwip2ndForm.BackColor = SystemColors.Window
        txtTwip2ndForm.Cursor = Cursors.IBeam
        txtTwip2ndForm.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtTwip2ndForm.ForeColor = SystemColors.WindowText
        txtTwip2ndForm.Location = New Point(931, 104)
        txtTwip2ndForm.MaxLength = 0
        txtTwip2ndForm.Name = "txtTwip2ndForm"
        txtTwip2ndForm.RightToLeft = RightToLeft.No
        txtTwip2ndForm.Size = New Size(41, 20)
        txtTwip2ndForm.TabIndex = 30
        txtTwip2ndForm.TabStop = False
        ' 
        ' txtTwipLeftRight
        ' 
        txtTwipLeftRight.AcceptsReturn = True
        txtTwipLeftRight.BackColor = SystemColors.Window
        txtTwipLeftRight.Cursor = Cursors.IBeam
        txtTwipLeftRight.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtTwipLeftRight.ForeColor = SystemColors.WindowText
        txtTwipLeftRight.Location = New Point(886, 104)
        txtTwipLeftRight.MaxLength = 0
        txtTwipLeftRight.Name = "txtTwipLeftRight"
        txtTwipLeftRight.RightToLeft = RightToLeft.No
        txtTwipLeftRight.Size = New Size(41, 20)
        txtTwipLeftRight.TabIndex = 29
        txtTwipLeftRight.TabStop = False
        ' 
        ' txtTwipUpDown1
        ' 
        txtTwipUpDown1.AcceptsReturn = True
        txtTwipUpDown1.BackColor = SystemColors.Window
        txtTwipUpDown1.Cursor = Cursors.IBeam
        txtTwipUpDown1.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtTwipUpDown1.ForeColor = SystemColors.WindowText
        txtTwipUpDown1.Location = New Point(886, 80)
        txtTwipUpDown1.MaxLength = 0
        txtTwipUpDown1.Name = "txtTwipUpDown1"
        txtTwipUpDown1.RightToLeft = RightToLeft.No
        txtTwipUpDown1.Size = New Size(41, 20)
        txtTwipUpDown1.TabIndex = 28
        txtTwipUpDown1.TabStop = False
        ' 
        ' txtCompList
        ' 
        txtCompList.AcceptsReturn = True
        txtCompList.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left
        txtCompList.BackColor = Color.White
        txtCompList.BorderStyle = BorderStyle.None
        txtCompList.Cursor = Cursors.IBeam
        txtCompList.Font = New Font("Arial", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtCompList.ForeColor = SystemColors.WindowText
        txtCompList.Location = New Point(9, 27)
        txtCompList.MaxLength = 0
        txtCompList.Name = "txtCompList"
        txtCompList.RightToLeft = RightToLeft.No
        txtCompList.Size = New Size(291, 15)
        txtCompList.TabIndex = 2
        txtCompList.Text = "Select Payer"
        txtCompList.WordWrap = False
        ' 
        ' txtCompID
        ' 
        txtCompID.AcceptsReturn = True
        txtCompID.BackColor = SystemColors.Window
        txtCompID.Cursor = Cursors.IBeam
        txtCompID.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtCompID.ForeColor = SystemColors.WindowText
        txtCompID.Location = New Point(875, 8)
        txtCompID.MaxLength = 0
        txtCompID.Name = "txtCompID"
        txtCompID.RightToLeft = RightToLeft.No
        txtCompID.Size = New Size(33, 20)
        txtCompID.TabIndex = 25
        txtCompID.TabStop = False
        ' 
        ' lstPrinted
        ' 
        lstPrinted.BackColor = Color.White
        lstPrinted.DisplayMember = "TaxIdAndEntityName"
        lstPrinted.Font = New Font("Arial", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        lstPrinted.ForeColor = Color.Blue
        lstPrinted.Location = New Point(8, 357)
        lstPrinted.Name = "lstPrinted"
        lstPrinted.RightToLeft = RightToLeft.No
        lstPrinted.SelectionMode = SelectionMode.MultiSimple
        lstPrinted.Size = New Size(311, 164)
        lstPrinted.TabIndex = 5
        lstPrinted.TabStop = False
        lstPrinted.ValueMember = "Id"
        ' 
        ' fraAlign
        ' 
        fraAlign.BackColor = Color.Transparent
        fraAlign.Controls.Add(cmdAlign)
        fraAlign.Controls.Add(cboForm2Alignment)
        fraAlign.Controls.Add(cboLeftRight)
        fraAlign.Controls.Add(cboLineUpDown)
        fraAlign.Controls.Add(lbl2ndForm)
        fraAlign.Controls.Add(Label9)
        fraAlign.Controls.Add(Label4)
        fraAlign.Controls.Add(lblLine)
        fraAlign.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        fraAlign.ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(192))
        fraAlign.Location = New Point(530, 54)
        fraAlign.Name = "fraAlign"
        fraAlign.Padding = New Padding(0)
        fraAlign.RightToLeft = RightToLeft.No
        fraAlign.Size = New Size(142, 170)
        fraAlign.TabIndex = 15
        fraAlign.TabStop = False
        fraAlign.Text = "Form Alignment"
        ' 
        ' cmdAlign
        ' 
        cmdAlign.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        cmdAlign.BackColor = SystemColors.ButtonFace
        cmdAlign.FlatAppearance.BorderColor = Color.Gray
        cmdAlign.FlatAppearance.MouseOverBackColor = Color.LightGray
        cmdAlign.FlatStyle = FlatStyle.Flat
        cmdAlign.ForeColor = SystemColors.ControlText
        cmdAlign.Location = New Point(10, 134)
        cmdAlign.Name = "cmdAlign"
        cmdAlign.Size = New Size(120, 24)
        cmdAlign.TabIndex = 118
        cmdAlign.TabStop = False
        cmdAlign.Text = "Save  Alignment"
        cmdAlign.UseVisualStyleBackColor = False
        ' 
        ' cboForm2Alignment
        ' 
        cboForm2Alignment.BackColor = SystemColors.Window
        cboForm2Alignment.Enabled = False
        cboForm2Alignment.Font = New Font("Arial", 8.5F)
        cboForm2Alignment.ForeColor = SystemColors.WindowText
        cboForm2Alignment.Location = New Point(7, 155)
        cboForm2Alignment.MaxDropDownItems = 15
        cboForm2Alignment.Name = "cboForm2Alignment"
        cboForm2Alignment.RightToLeft = RightToLeft.No
        cboForm2Alignment.Size = New Size(127, 22)
        cboForm2Alignment.TabIndex = 116
        cboForm2Alignment.TabStop = False
        cboForm2Alignment.Text = "UpDown"
        cboForm2Alignment.Visible = False
        ' 
        ' cboLeftRight
        ' 
        cboLeftRight.BackColor = SystemColors.Window
        cboLeftRight.Font = New Font("Arial", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        cboLeftRight.ForeColor = SystemColors.WindowText
        cboLeftRight.Location = New Point(7, 95)
        cboLeftRight.MaxDropDownItems = 15
        cboLeftRight.Name = "cboLeftRight"
        cboLeftRight.RightToLeft = RightToLeft.No
        cboLeftRight.Size = New Size(127, 23)
        cboLeftRight.TabIndex = 115
        cboLeftRight.TabStop = False
        cboLeftRight.Text = "LeftRight"
        ' 
        ' cboLineUpDown
        ' 
        cboLineUpDown.BackColor = SystemColors.Window
        cboLineUpDown.Font = New Font("Arial", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        cboLineUpDown.ForeColor = SystemColors.WindowText
        cboLineUpDown.Location = New Point(7, 43)
        cboLineUpDown.MaxDropDownItems = 15
        cboLineUpDown.Name = "cboLineUpDown"
        cboLineUpDown.RightToLeft = RightToLeft.No
        cboLineUpDown.Size = New Size(127, 23)
        cboLineUpDown.TabIndex = 114
        cboLineUpDown.TabStop = False
        cboLineUpDown.Text = "UpDown"
        ' 
        ' lbl2ndForm
        ' 
        lbl2ndForm.BackColor = Color.Transparent
        lbl2ndForm.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lbl2ndForm.ForeColor = SystemColors.ControlText
        lbl2ndForm.Location = New Point(15, 130)
        lbl2ndForm.Name = "lbl2ndForm"
        lbl2ndForm.RightToLeft = RightToLeft.No
        lbl2ndForm.Size = New Size(113, 14)
        lbl2ndForm.TabIndex = 26
        lbl2ndForm.Text = "2nd Form Align"
        lbl2ndForm.Visible = False
        ' 
        ' Label9
        ' 
        Label9.AutoSize = True
        Label9.BackColor = Color.Transparent
        Label9.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label9.ForeColor = SystemColors.ControlText
        Label9.Location = New Point(18, 25)
        Label9.Name = "Label9"
        Label9.RightToLeft = RightToLeft.No
        Label9.Size = New Size(91, 14)
        Label9.TabIndex = 24
        Label9.Text = "Page Up / Down"
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.BackColor = Color.Transparent
        Label4.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label4.ForeColor = SystemColors.ControlText
        Label4.Location = New Point(18, 77)
        Label4.Name = "Label4"
        Label4.RightToLeft = RightToLeft.No
        Label4.Size = New Size(66, 14)
        Label4.TabIndex = 16
        Label4.Text = "Left / Right"
        ' 
        ' lblLine
        ' 
        lblLine.BackColor = Color.Transparent
        lblLine.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblLine.ForeColor = SystemColors.ControlText
        lblLine.Location = New Point(204, 164)
        lblLine.Name = "lblLine"
        lblLine.RightToLeft = RightToLeft.No
        lblLine.Size = New Size(60, 14)
        lblLine.TabIndex = 27
        lblLine.Text = "Line"
        lblLine.Visible = False
        ' 
        ' txtRecipId
        ' 
        txtRecipId.AcceptsReturn = True
        txtRecipId.BackColor = SystemColors.Window
        txtRecipId.Cursor = Cursors.IBeam
        txtRecipId.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtRecipId.ForeColor = SystemColors.WindowText
        txtRecipId.Location = New Point(787, 103)
        txtRecipId.MaxLength = 0
        txtRecipId.Name = "txtRecipId"
        txtRecipId.RightToLeft = RightToLeft.No
        txtRecipId.Size = New Size(89, 20)
        txtRecipId.TabIndex = 14
        txtRecipId.TabStop = False
        ' 
        ' txtID
        ' 
        txtID.AcceptsReturn = True
        txtID.BackColor = SystemColors.Window
        txtID.Cursor = Cursors.IBeam
        txtID.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtID.ForeColor = SystemColors.WindowText
        txtID.Location = New Point(878, 56)
        txtID.MaxLength = 0
        txtID.Name = "txtID"
        txtID.RightToLeft = RightToLeft.No
        txtID.Size = New Size(49, 20)
        txtID.TabIndex = 12
        txtID.TabStop = False
        txtID.Visible = False
        ' 
        ' lstPayees
        ' 
        lstPayees.BackColor = Color.White
        lstPayees.DisplayMember = "TaxIdAndEntityName"
        lstPayees.Font = New Font("Arial", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        lstPayees.ForeColor = SystemColors.WindowText
        lstPayees.Location = New Point(8, 148)
        lstPayees.Name = "lstPayees"
        lstPayees.RightToLeft = RightToLeft.No
        lstPayees.SelectionMode = SelectionMode.MultiSimple
        lstPayees.Size = New Size(311, 164)
        lstPayees.TabIndex = 4
        lstPayees.TabStop = False
        lstPayees.ValueMember = "Id"
        ' 
        ' cboSort
        ' 
        cboSort.BackColor = Color.White
        cboSort.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        cboSort.ForeColor = SystemColors.WindowText
        cboSort.Location = New Point(110, 100)
        cboSort.Name = "cboSort"
        cboSort.RightToLeft = RightToLeft.No
        cboSort.Size = New Size(140, 23)
        cboSort.TabIndex = 3
        cboSort.TabStop = False
        cboSort.Text = "Select Sort Option"
        ' 
        ' Frame8
        ' 
        Frame8.BackColor = Color.Transparent
        Frame8.Controls.Add(opt1094C)
        Frame8.Controls.Add(opt1094B)
        Frame8.Controls.Add(opt1095C)
        Frame8.Controls.Add(opt1095B)
        Frame8.Controls.Add(opt98)
        Frame8.Controls.Add(opt3921)
        Frame8.Controls.Add(opt3922)
        Frame8.Controls.Add(opt5498ESA)
        Frame8.Controls.Add(optW2G)
        Frame8.Controls.Add(opt5498)
        Frame8.Controls.Add(opt98T)
        Frame8.Controls.Add(opt98E)
        Frame8.Controls.Add(opt5498MSA)
        Frame8.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Frame8.ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(192))
        Frame8.Location = New Point(980, 124)
        Frame8.Name = "Frame8"
        Frame8.Padding = New Padding(0)
        Frame8.RightToLeft = RightToLeft.No
        Frame8.Size = New Size(153, 166)
        Frame8.TabIndex = 8
        Frame8.TabStop = False
        Frame8.Text = "Other Tax Forms"
        ' 
        ' opt1094C
        ' 
        opt1094C.BackColor = Color.Transparent
        opt1094C.Font = New Font("Arial", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        opt1094C.ForeColor = SystemColors.ControlText
        opt1094C.Location = New Point(80, 144)
        opt1094C.Name = "opt1094C"
        opt1094C.RightToLeft = RightToLeft.No
        opt1094C.Size = New Size(57, 17)
        opt1094C.TabIndex = 130
        opt1094C.Text = "1094-C"
        opt1094C.UseVisualStyleBackColor = False
        ' 
        ' opt1094B
        ' 
        opt1094B.BackColor = Color.Transparent
        opt1094B.Font = New Font("Arial", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        opt1094B.ForeColor = SystemColors.ControlText
        opt1094B.Location = New Point(80, 120)
        opt1094B.Name = "opt1094B"
        opt1094B.RightToLeft = RightToLeft.No
        opt1094B.Size = New Size(57, 17)
        opt1094B.TabIndex = 129
        opt1094B.Text = "1094-B"
        opt1094B.UseVisualStyleBackColor = False
        ' 
        ' opt1095C
        ' 
        opt1095C.BackColor = Color.Transparent
        opt1095C.Font = New Font("Arial", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        opt1095C.ForeColor = SystemColors.ControlText
        opt1095C.Location = New Point(16, 144)
        opt1095C.Name = "opt1095C"
        opt1095C.RightToLeft = RightToLeft.No
        opt1095C.Size = New Size(57, 17)
        opt1095C.TabIndex = 128
        opt1095C.Text = "1095-C"
        opt1095C.UseVisualStyleBackColor = False
        ' 
        ' opt1095B
        ' 
        opt1095B.BackColor = Color.Transparent
        opt1095B.Font = New Font("Arial", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        opt1095B.ForeColor = SystemColors.ControlText
        opt1095B.Location = New Point(16, 120)
        opt1095B.Name = "opt1095B"
        opt1095B.RightToLeft = RightToLeft.No
        opt1095B.Size = New Size(57, 17)
        opt1095B.TabIndex = 127
        opt1095B.Text = "1095-B"
        opt1095B.UseVisualStyleBackColor = False
        ' 
        ' opt98
        ' 
        opt98.BackColor = Color.Transparent
        opt98.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt98.ForeColor = SystemColors.ControlText
        opt98.Location = New Point(75, 22)
        opt98.Name = "opt98"
        opt98.RightToLeft = RightToLeft.No
        opt98.Size = New Size(67, 14)
        opt98.TabIndex = 106
        opt98.Text = "1098"
        opt98.UseVisualStyleBackColor = False
        ' 
        ' opt3921
        ' 
        opt3921.BackColor = Color.Transparent
        opt3921.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt3921.ForeColor = SystemColors.ControlText
        opt3921.Location = New Point(8, 59)
        opt3921.Name = "opt3921"
        opt3921.RightToLeft = RightToLeft.No
        opt3921.Size = New Size(60, 14)
        opt3921.TabIndex = 58
        opt3921.Text = "3921"
        opt3921.UseVisualStyleBackColor = False
        ' 
        ' opt3922
        ' 
        opt3922.BackColor = Color.Transparent
        opt3922.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt3922.ForeColor = SystemColors.ControlText
        opt3922.Location = New Point(75, 59)
        opt3922.Name = "opt3922"
        opt3922.RightToLeft = RightToLeft.No
        opt3922.Size = New Size(67, 14)
        opt3922.TabIndex = 57
        opt3922.Text = "3922"
        opt3922.UseVisualStyleBackColor = False
        ' 
        ' opt5498ESA
        ' 
        opt5498ESA.BackColor = Color.Transparent
        opt5498ESA.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt5498ESA.ForeColor = SystemColors.ControlText
        opt5498ESA.Location = New Point(75, 78)
        opt5498ESA.Name = "opt5498ESA"
        opt5498ESA.RightToLeft = RightToLeft.No
        opt5498ESA.Size = New Size(71, 14)
        opt5498ESA.TabIndex = 21
        opt5498ESA.Text = "5498 ESA"
        opt5498ESA.UseVisualStyleBackColor = False
        ' 
        ' optW2G
        ' 
        optW2G.BackColor = Color.Transparent
        optW2G.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        optW2G.ForeColor = SystemColors.ControlText
        optW2G.Location = New Point(8, 22)
        optW2G.Name = "optW2G"
        optW2G.RightToLeft = RightToLeft.No
        optW2G.Size = New Size(60, 14)
        optW2G.TabIndex = 17
        optW2G.Text = "W-2G"
        optW2G.UseVisualStyleBackColor = False
        ' 
        ' opt5498
        ' 
        opt5498.BackColor = Color.Transparent
        opt5498.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt5498.ForeColor = SystemColors.ControlText
        opt5498.Location = New Point(8, 78)
        opt5498.Name = "opt5498"
        opt5498.RightToLeft = RightToLeft.No
        opt5498.Size = New Size(60, 14)
        opt5498.TabIndex = 20
        opt5498.Text = "5498"
        opt5498.UseVisualStyleBackColor = False
        ' 
        ' opt98T
        ' 
        opt98T.BackColor = Color.Transparent
        opt98T.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt98T.ForeColor = SystemColors.ControlText
        opt98T.Location = New Point(75, 40)
        opt98T.Name = "opt98T"
        opt98T.RightToLeft = RightToLeft.No
        opt98T.Size = New Size(67, 14)
        opt98T.TabIndex = 19
        opt98T.Text = "1098 T"
        opt98T.UseVisualStyleBackColor = False
        ' 
        ' opt98E
        ' 
        opt98E.BackColor = Color.Transparent
        opt98E.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt98E.ForeColor = SystemColors.ControlText
        opt98E.Location = New Point(8, 40)
        opt98E.Name = "opt98E"
        opt98E.RightToLeft = RightToLeft.No
        opt98E.Size = New Size(60, 14)
        opt98E.TabIndex = 18
        opt98E.Text = "1098 E"
        opt98E.UseVisualStyleBackColor = False
        ' 
        ' opt5498MSA
        ' 
        opt5498MSA.BackColor = Color.Transparent
        opt5498MSA.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt5498MSA.ForeColor = SystemColors.ControlText
        opt5498MSA.Location = New Point(8, 96)
        opt5498MSA.Name = "opt5498MSA"
        opt5498MSA.RightToLeft = RightToLeft.No
        opt5498MSA.Size = New Size(74, 14)
        opt5498MSA.TabIndex = 22
        opt5498MSA.Text = "5498 SA"
        opt5498MSA.UseVisualStyleBackColor = False
        ' 
        ' txtLink
        ' 
        txtLink.AcceptsReturn = True
        txtLink.BackColor = SystemColors.Window
        txtLink.Cursor = Cursors.IBeam
        txtLink.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        txtLink.ForeColor = SystemColors.WindowText
        txtLink.Location = New Point(878, 32)
        txtLink.MaxLength = 0
        txtLink.Name = "txtLink"
        txtLink.RightToLeft = RightToLeft.No
        txtLink.Size = New Size(49, 20)
        txtLink.TabIndex = 23
        txtLink.TabStop = False
        txtLink.Visible = False
        ' 
        ' lstSSN
        ' 
        lstSSN.BackColor = SystemColors.Window
        lstSSN.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lstSSN.ForeColor = SystemColors.WindowText
        lstSSN.ItemHeight = 14
        lstSSN.Location = New Point(700, 8)
        lstSSN.Name = "lstSSN"
        lstSSN.RightToLeft = RightToLeft.No
        lstSSN.Size = New Size(80, 116)
        lstSSN.TabIndex = 13
        lstSSN.TabStop = False
        ' 
        ' fraYear
        ' 
        fraYear.BackColor = Color.Transparent
        fraYear.Controls.Add(cboState3C)
        fraYear.Controls.Add(cboYear)
        fraYear.Controls.Add(Label11)
        fraYear.Controls.Add(lblYear)
        fraYear.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        fraYear.ForeColor = Color.Red
        fraYear.Location = New Point(530, 230)
        fraYear.Name = "fraYear"
        fraYear.Padding = New Padding(0)
        fraYear.RightToLeft = RightToLeft.No
        fraYear.Size = New Size(142, 80)
        fraYear.TabIndex = 32
        fraYear.TabStop = False
        fraYear.Text = "W-3C Reported"
        fraYear.Visible = False
        ' 
        ' Label11
        ' 
        Label11.BackColor = Color.Transparent
        Label11.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label11.ForeColor = SystemColors.ControlText
        Label11.Location = New Point(11, 52)
        Label11.Name = "Label11"
        Label11.RightToLeft = RightToLeft.No
        Label11.Size = New Size(41, 14)
        Label11.TabIndex = 39
        Label11.Text = "State:"
        Label11.TextAlign = ContentAlignment.TopRight
        ' 
        ' lblYear
        ' 
        lblYear.BackColor = Color.Transparent
        lblYear.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblYear.ForeColor = SystemColors.ControlText
        lblYear.Location = New Point(20, 24)
        lblYear.Name = "lblYear"
        lblYear.RightToLeft = RightToLeft.No
        lblYear.Size = New Size(34, 14)
        lblYear.TabIndex = 33
        lblYear.Text = "Year:"
        ' 
        ' fraYearW2C
        ' 
        fraYearW2C.BackColor = Color.Transparent
        fraYearW2C.Controls.Add(cboYearW2C)
        fraYearW2C.Controls.Add(Label13)
        fraYearW2C.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        fraYearW2C.ForeColor = SystemColors.ControlText
        fraYearW2C.Location = New Point(330, 54)
        fraYearW2C.Name = "fraYearW2C"
        fraYearW2C.Padding = New Padding(0)
        fraYearW2C.RightToLeft = RightToLeft.No
        fraYearW2C.Size = New Size(192, 48)
        fraYearW2C.TabIndex = 54
        fraYearW2C.TabStop = False
        fraYearW2C.Visible = False
        ' 
        ' Label13
        ' 
        Label13.BackColor = Color.Transparent
        Label13.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label13.ForeColor = SystemColors.ControlText
        Label13.Location = New Point(16, 21)
        Label13.Name = "Label13"
        Label13.RightToLeft = RightToLeft.No
        Label13.Size = New Size(49, 14)
        Label13.TabIndex = 56
        Label13.Text = "Year:"
        ' 
        ' chkSecondForm
        ' 
        chkSecondForm.AutoSize = True
        chkSecondForm.BackColor = Color.Transparent
        chkSecondForm.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        chkSecondForm.ForeColor = SystemColors.ControlText
        chkSecondForm.Location = New Point(710, 498)
        chkSecondForm.Name = "chkSecondForm"
        chkSecondForm.RightToLeft = RightToLeft.No
        chkSecondForm.Size = New Size(246, 19)
        chkSecondForm.TabIndex = 98
        chkSecondForm.TabStop = False
        chkSecondForm.Text = "Print on second form (2-UP forms only)"
        chkSecondForm.UseVisualStyleBackColor = False
        ' 
        ' lblTopList
        ' 
        lblTopList.AutoSize = True
        lblTopList.BackColor = Color.Transparent
        lblTopList.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblTopList.ForeColor = Color.Blue
        lblTopList.Location = New Point(8, 131)
        lblTopList.Name = "lblTopList"
        lblTopList.RightToLeft = RightToLeft.No
        lblTopList.Size = New Size(240, 15)
        lblTopList.TabIndex = 123
        lblTopList.Text = "Recipients/Payees without Forms Printed"
        ' 
        ' lblBottomList
        ' 
        lblBottomList.AutoSize = True
        lblBottomList.BackColor = Color.Transparent
        lblBottomList.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblBottomList.ForeColor = Color.Blue
        lblBottomList.Location = New Point(8, 340)
        lblBottomList.Name = "lblBottomList"
        lblBottomList.RightToLeft = RightToLeft.No
        lblBottomList.Size = New Size(222, 15)
        lblBottomList.TabIndex = 122
        lblBottomList.Text = "Recipients/Payees with Forms Printed"
        ' 
        ' lbMoveRecipient
        ' 
        lbMoveRecipient.AutoSize = True
        lbMoveRecipient.BackColor = Color.Transparent
        lbMoveRecipient.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lbMoveRecipient.ForeColor = SystemColors.ControlText
        lbMoveRecipient.Location = New Point(8, 586)
        lbMoveRecipient.Name = "lbMoveRecipient"
        lbMoveRecipient.RightToLeft = RightToLeft.No
        lbMoveRecipient.Size = New Size(148, 15)
        lbMoveRecipient.TabIndex = 121
        lbMoveRecipient.Text = "Move Recipients/Payees:"
        ' 
        ' Label14
        ' 
        Label14.AutoSize = True
        Label14.BackColor = Color.Transparent
        Label14.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label14.ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(192))
        Label14.Location = New Point(327, 6)
        Label14.Name = "Label14"
        Label14.RightToLeft = RightToLeft.No
        Label14.Size = New Size(62, 15)
        Label14.TabIndex = 1
        Label14.Text = "Tax Form:"
        ' 
        ' lblAnalysis
        ' 
        lblAnalysis.BackColor = Color.Transparent
        lblAnalysis.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblAnalysis.ForeColor = Color.Blue
        lblAnalysis.Location = New Point(2, 610)
        lblAnalysis.Name = "lblAnalysis"
        lblAnalysis.RightToLeft = RightToLeft.No
        lblAnalysis.Size = New Size(300, 18)
        lblAnalysis.TabIndex = 101
        ' 
        ' lblCount
        ' 
        lblCount.BackColor = Color.Transparent
        lblCount.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblCount.ForeColor = Color.Blue
        lblCount.Location = New Point(4, 610)
        lblCount.Name = "lblCount"
        lblCount.RightToLeft = RightToLeft.No
        lblCount.Size = New Size(310, 16)
        lblCount.TabIndex = 100
        lblCount.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' lblMessage
        ' 
        lblMessage.BackColor = SystemColors.ControlLight
        lblMessage.Font = New Font("Arial", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblMessage.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        lblMessage.Location = New Point(70, 150)
        lblMessage.Name = "lblMessage"
        lblMessage.RightToLeft = RightToLeft.No
        lblMessage.Size = New Size(200, 120)
        lblMessage.TabIndex = 11
        ' 
        ' lbSort
        ' 
        lbSort.AutoSize = True
        lbSort.BackColor = Color.Transparent
        lbSort.Font = New Font("Arial", 8F, FontStyle.Bold)
        lbSort.ForeColor = SystemColors.ControlText
        lbSort.Location = New Point(7, 104)
        lbSort.Name = "lbSort"
        lbSort.RightToLeft = RightToLeft.No
        lbSort.Size = New Size(100, 14)
        lbSort.TabIndex = 10
        lbSort.Text = "Sort Recipients:  "
        ' 
        ' lbPayer
        ' 
        lbPayer.AutoSize = True
        lbPayer.BackColor = Color.Transparent
        lbPayer.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lbPayer.ForeColor = Color.Blue
        lbPayer.Location = New Point(7, 6)
        lbPayer.Name = "lbPayer"
        lbPayer.RightToLeft = RightToLeft.No
        lbPayer.Size = New Size(99, 15)
        lbPayer.TabIndex = 0
        lbPayer.Text = "Payer/Company:"
        ' 
        ' txtStateId
        ' 
        txtStateId.Location = New Point(560, 560)
        txtStateId.Name = "txtStateId"
        txtStateId.Size = New Size(79, 21)
        txtStateId.TabIndex = 146
        txtStateId.TabStop = False
        txtStateId.Visible = False
        ' 
        ' lblStateCorrect
        ' 
        lblStateCorrect.AutoSize = True
        lblStateCorrect.BackColor = Color.Transparent
        lblStateCorrect.Location = New Point(558, 474)
        lblStateCorrect.Name = "lblStateCorrect"
        lblStateCorrect.Size = New Size(0, 15)
        lblStateCorrect.TabIndex = 147
        lblStateCorrect.Visible = False
        ' 
        ' lblStateIdCorrect
        ' 
        lblStateIdCorrect.AutoSize = True
        lblStateIdCorrect.BackColor = Color.Transparent
        lblStateIdCorrect.Location = New Point(556, 480)
        lblStateIdCorrect.Name = "lblStateIdCorrect"
        lblStateIdCorrect.Size = New Size(0, 15)
        lblStateIdCorrect.TabIndex = 148
        lblStateIdCorrect.Visible = False
        ' 
        ' lblStateReported
        ' 
        lblStateReported.AutoSize = True
        lblStateReported.BackColor = Color.Transparent
        lblStateReported.Location = New Point(578, 480)
        lblStateReported.Name = "lblStateReported"
        lblStateReported.Size = New Size(0, 15)
        lblStateReported.TabIndex = 149
        lblStateReported.Visible = False
        ' 
        ' lblStateIdReported
        ' 
        lblStateIdReported.AutoSize = True
        lblStateIdReported.BackColor = Color.Transparent
        lblStateIdReported.Location = New Point(596, 476)
        lblStateIdReported.Name = "lblStateIdReported"
        lblStateIdReported.Size = New Size(0, 15)
        lblStateIdReported.TabIndex = 150
        lblStateIdReported.Visible = False
        ' 
        ' btCallView
        ' 
        btCallView.BackColor = SystemColors.ButtonFace
        btCallView.FlatAppearance.BorderColor = Color.Gray
        btCallView.FlatAppearance.MouseOverBackColor = Color.Gainsboro
        btCallView.FlatStyle = FlatStyle.Flat
        btCallView.Location = New Point(416, 598)
        btCallView.Name = "btCallView"
        btCallView.Size = New Size(77, 26)
        btCallView.TabIndex = 151
        btCallView.TabStop = False
        btCallView.Text = "View"
        btCallView.UseVisualStyleBackColor = False
        ' 
        ' chkCalvitro
        ' 
        chkCalvitro.BackColor = SystemColors.Menu
        chkCalvitro.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        chkCalvitro.ForeColor = SystemColors.ControlText
        chkCalvitro.Location = New Point(996, 424)
        chkCalvitro.Name = "chkCalvitro"
        chkCalvitro.RightToLeft = RightToLeft.No
        chkCalvitro.Size = New Size(65, 17)
        chkCalvitro.TabIndex = 113
        chkCalvitro.TabStop = False
        chkCalvitro.Text = "Calvitro?"
        chkCalvitro.UseVisualStyleBackColor = False
        ' 
        ' fraExtraPrinting
        ' 
        fraExtraPrinting.BackColor = Color.Transparent
        fraExtraPrinting.Controls.Add(cboExtraPrinting)
        fraExtraPrinting.FlatStyle = FlatStyle.Popup
        fraExtraPrinting.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        fraExtraPrinting.ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(192))
        fraExtraPrinting.Location = New Point(320, 480)
        fraExtraPrinting.Name = "fraExtraPrinting"
        fraExtraPrinting.Padding = New Padding(0)
        fraExtraPrinting.RightToLeft = RightToLeft.No
        fraExtraPrinting.Size = New Size(360, 48)
        fraExtraPrinting.TabIndex = 152
        fraExtraPrinting.TabStop = False
        fraExtraPrinting.Text = "Print on second form (2-UP forms)"
        fraExtraPrinting.Visible = False
        ' 
        ' cboExtraPrinting
        ' 
        cboExtraPrinting.BackColor = SystemColors.Window
        cboExtraPrinting.DropDownWidth = 350
        cboExtraPrinting.Font = New Font("Arial", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        cboExtraPrinting.ForeColor = SystemColors.WindowText
        cboExtraPrinting.Location = New Point(7, 18)
        cboExtraPrinting.MaxDropDownItems = 15
        cboExtraPrinting.Name = "cboExtraPrinting"
        cboExtraPrinting.RightToLeft = RightToLeft.No
        cboExtraPrinting.Size = New Size(350, 23)
        cboExtraPrinting.TabIndex = 115
        cboExtraPrinting.TabStop = False
        cboExtraPrinting.Text = "ExtraPrinting"
        ' 
        ' fraCalendarYear
        ' 
        fraCalendarYear.BackColor = Color.Transparent
        fraCalendarYear.Controls.Add(Panel1)
        fraCalendarYear.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        fraCalendarYear.ForeColor = Color.FromArgb(CByte(0), CByte(0), CByte(192))
        fraCalendarYear.Location = New Point(710, 230)
        fraCalendarYear.Name = "fraCalendarYear"
        fraCalendarYear.Padding = New Padding(0)
        fraCalendarYear.RightToLeft = RightToLeft.No
        fraCalendarYear.Size = New Size(142, 63)
        fraCalendarYear.TabIndex = 153
        fraCalendarYear.TabStop = False
        fraCalendarYear.Text = "Calendar Year"
        ' 
        ' Panel1
        ' 
        Panel1.BackColor = Color.Transparent
        Panel1.Controls.Add(opt4digit)
        Panel1.Controls.Add(opt2digit)
        Panel1.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Panel1.ForeColor = SystemColors.ControlText
        Panel1.Location = New Point(7, 15)
        Panel1.Name = "Panel1"
        Panel1.RightToLeft = RightToLeft.No
        Panel1.Size = New Size(130, 45)
        Panel1.TabIndex = 102
        Panel1.TabStop = True
        ' 
        ' opt4digit
        ' 
        opt4digit.AutoSize = True
        opt4digit.BackColor = Color.Transparent
        opt4digit.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt4digit.ForeColor = SystemColors.ControlText
        opt4digit.Location = New Point(6, 22)
        opt4digit.Name = "opt4digit"
        opt4digit.RightToLeft = RightToLeft.No
        opt4digit.Size = New Size(118, 19)
        opt4digit.TabIndex = 104
        opt4digit.Text = "Print 4-digit year"
        opt4digit.UseVisualStyleBackColor = False
        ' 
        ' opt2digit
        ' 
        opt2digit.AutoSize = True
        opt2digit.BackColor = Color.Transparent
        opt2digit.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        opt2digit.ForeColor = SystemColors.ControlText
        opt2digit.Location = New Point(6, 3)
        opt2digit.Name = "opt2digit"
        opt2digit.RightToLeft = RightToLeft.No
        opt2digit.Size = New Size(118, 19)
        opt2digit.TabIndex = 103
        opt2digit.Text = "Print 2-digit year"
        opt2digit.UseVisualStyleBackColor = False
        ' 
        ' TaxPrint
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        AutoSizeMode = AutoSizeMode.GrowAndShrink
        BackColor = SystemColors.ControlLight
        ClientSize = New Size(684, 636)
        Controls.Add(fraCalendarYear)
        Controls.Add(fraExtraPrinting)
        Controls.Add(optTop)
        Controls.Add(cboTaxForm)
        Controls.Add(btCallView)
        Controls.Add(lblStateIdReported)
        Controls.Add(lblStateReported)
        Controls.Add(lblStateIdCorrect)
        Controls.Add(lblStateCorrect)
        Controls.Add(cmdExit)
        Controls.Add(cmdPrint)
        Controls.Add(cmdPreview)
        Controls.Add(cmdHelp)
        Controls.Add(cmdDown)
        Controls.Add(cmdUp)
        Controls.Add(cmdSelectAll)
        Controls.Add(cmdTestPrint)
        Controls.Add(txtSearch)
        Controls.Add(optBottom)
        Controls.Add(fra1099)
        Controls.Add(chkCalvitro)
        Controls.Add(FraSSN)
        Controls.Add(chkPrintInstructions)
        Controls.Add(chkTotal)
        Controls.Add(fraPrinting)
        Controls.Add(fraCopy)
        Controls.Add(fraFormat)
        Controls.Add(Frame10)
        Controls.Add(Frame7)
        Controls.Add(txtSort)
        Controls.Add(fra96Info)
        Controls.Add(lstTemp)
        Controls.Add(txtTrans)
        Controls.Add(fraPayees)
        Controls.Add(txtTwipUpDown2)
        Controls.Add(txtTwip2ndForm)
        Controls.Add(txtTwipLeftRight)
        Controls.Add(txtTwipUpDown1)
        Controls.Add(txtCompList)
        Controls.Add(txtCompID)
        Controls.Add(lstPrinted)
        Controls.Add(fraAlign)
        Controls.Add(txtRecipId)
        Controls.Add(txtID)
        Controls.Add(lstPayees)
        Controls.Add(cboSort)
        Controls.Add(cboPayer)
        Controls.Add(Frame8)
        Controls.Add(txtLink)
        Controls.Add(lstSSN)
        Controls.Add(fraYear)
        Controls.Add(fraYearW2C)
        Controls.Add(chkSecondForm)
        Controls.Add(lblTopList)
        Controls.Add(lblBottomList)
        Controls.Add(lbMoveRecipient)
        Controls.Add(Label14)
        Controls.Add(lblAnalysis)
        Controls.Add(lblCount)
        Controls.Add(lblMessage)
        Controls.Add(lbSort)
        Controls.Add(lbPayer)
        Controls.Add(txtStateId)
        Font = New Font("Arial", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        FormBorderStyle = FormBorderStyle.FixedSingle
        Location = New Point(3, 113)
        MaximizeBox = False
        MaximumSize = New Size(700, 675)
        MinimizeBox = False
        MinimumSize = New Size(700, 675)
        Name = "TaxPrint"
        RightToLeft = RightToLeft.No
        ShowIcon = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.Manual
        Text = "Tax Form Printing"
        fraCopy.ResumeLayout(False)
        fraCopy.PerformLayout()
        fraPage1094C.ResumeLayout(False)
        fraOrientation.ResumeLayout(False)
        fraOrientation.PerformLayout()
        fra1099.ResumeLayout(False)
        fra1099.PerformLayout()
        FraSSN.ResumeLayout(False)
        FraSSN.PerformLayout()
        fraPrinting.ResumeLayout(False)
        Picture1.ResumeLayout(False)
        Picture1.PerformLayout()
        fraFormat.ResumeLayout(False)
        Picture3.ResumeLayout(False)
        Picture3.PerformLayout()
        Frame10.ResumeLayout(False)
        Frame7.ResumeLayout(False)
        fra96Info.ResumeLayout(False)
        fra96Info.PerformLayout()
        fraPayees.ResumeLayout(False)
        fraThreshold.ResumeLayout(False)
        fraThreshold.PerformLayout()
        fraAlign.ResumeLayout(False)
        fraAlign.PerformLayout()
        Frame8.ResumeLayout(False)
        fraYear.ResumeLayout(False)
        fraYearW2C.ResumeLayout(False)
        fraExtraPrinting.ResumeLayout(False)
        fraCalendarYear.ResumeLayout(False)
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        ResumeLayout(False)
        PerformLayout()
    End Sub

#End Region

End Class
