<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmRegistration
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Private components As System.ComponentModel.IContainer
    Public WithEvents cmdClose As System.Windows.Forms.Button
    Public WithEvents cmdApply As System.Windows.Forms.Button
    Public WithEvents cmdNext As System.Windows.Forms.Button
    Public WithEvents txtEmail As System.Windows.Forms.TextBox
    Public WithEvents txtProductKey As System.Windows.Forms.TextBox
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents lblNotes As System.Windows.Forms.Label
    Public WithEvents fraInfo As System.Windows.Forms.Panel
    Public WithEvents lblKeyApply As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents fraApply As System.Windows.Forms.Panel
    Public WithEvents lblInfo1 As System.Windows.Forms.Label
    Public WithEvents lblInfo2 As System.Windows.Forms.Label
    Public WithEvents lblEmailMsg As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents lblKey As System.Windows.Forms.Label
    Public WithEvents picRegister_0 As System.Windows.Forms.Panel
    Public WithEvents cmdYES As System.Windows.Forms.Button
    Public WithEvents chkDoNotShow As System.Windows.Forms.CheckBox
    Public WithEvents lblTitle As System.Windows.Forms.Label
    Public WithEvents lblRegisterInfo As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents lblSoftware As System.Windows.Forms.Label
    Public WithEvents picRegister_1 As System.Windows.Forms.Panel
    Public WithEvents lbKeyMsg As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        cmdClose = New System.Windows.Forms.Button()
        picRegister_0 = New System.Windows.Forms.Panel()
        lblInfo1 = New System.Windows.Forms.Label()
        fraInfo = New System.Windows.Forms.Panel()
        Label16 = New System.Windows.Forms.Label()
        lblNotes = New System.Windows.Forms.Label()
        fraApply = New System.Windows.Forms.Panel()
        lblKeyApply = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        cmdApply = New System.Windows.Forms.Button()
        cmdNext = New System.Windows.Forms.Button()
        txtEmail = New System.Windows.Forms.TextBox()
        txtProductKey = New System.Windows.Forms.TextBox()
        lblInfo2 = New System.Windows.Forms.Label()
        lblEmailMsg = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        lblKey = New System.Windows.Forms.Label()
        lbKeyMsg = New System.Windows.Forms.Label()
        picRegister_1 = New System.Windows.Forms.Panel()
        cmdYES = New System.Windows.Forms.Button()
        chkDoNotShow = New System.Windows.Forms.CheckBox()
        lblTitle = New System.Windows.Forms.Label()
        lblRegisterInfo = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        lblSoftware = New System.Windows.Forms.Label()
        picRegister_0.SuspendLayout()
        fraInfo.SuspendLayout()
        fraApply.SuspendLayout()
        picRegister_1.SuspendLayout()
        SuspendLayout()
        '
        'cmdClose
        '
        cmdClose.BackColor = System.Drawing.SystemColors.Control
        cmdClose.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        cmdClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmdClose.Font = New System.Drawing.Font("Arial", 9.0F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmdClose.ForeColor = System.Drawing.SystemColors.ControlText
        cmdClose.Location = New System.Drawing.Point(312, 392)
        cmdClose.Name = "cmdClose"
        cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdClose.Size = New System.Drawing.Size(73, 25)
        cmdClose.TabIndex = 31
        cmdClose.TabStop = False
        cmdClose.Text = "Close"
        cmdClose.UseVisualStyleBackColor = False
        cmdClose.Visible = False
        '
        'picRegister_0
        '
        picRegister_0.BackColor = System.Drawing.SystemColors.ControlLight
        picRegister_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        picRegister_0.Controls.Add(lblInfo1)
        picRegister_0.Controls.Add(fraInfo)
        picRegister_0.Controls.Add(fraApply)
        picRegister_0.Controls.Add(cmdApply)
        picRegister_0.Controls.Add(cmdNext)
        picRegister_0.Controls.Add(txtEmail)
        picRegister_0.Controls.Add(txtProductKey)
        picRegister_0.Controls.Add(lblInfo2)
        picRegister_0.Controls.Add(lblEmailMsg)
        picRegister_0.Controls.Add(Label1)
        picRegister_0.Controls.Add(Label11)
        picRegister_0.Controls.Add(Label9)
        picRegister_0.Controls.Add(lblKey)
        picRegister_0.Controls.Add(lbKeyMsg)
        picRegister_0.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        picRegister_0.ForeColor = System.Drawing.SystemColors.ControlText
        picRegister_0.Location = New System.Drawing.Point(1, 1)
        picRegister_0.Name = "picRegister_0"
        picRegister_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        picRegister_0.Size = New System.Drawing.Size(380, 369)
        picRegister_0.TabIndex = 0
        picRegister_0.TabStop = True
        '
        'lblInfo1
        '
        lblInfo1.AutoSize = True
        lblInfo1.BackColor = System.Drawing.Color.Transparent
        lblInfo1.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblInfo1.ForeColor = System.Drawing.Color.Black
        lblInfo1.Location = New System.Drawing.Point(14, 325)
        lblInfo1.Name = "lblInfo1"
        lblInfo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblInfo1.Size = New System.Drawing.Size(121, 14)
        lblInfo1.TabIndex = 30
        lblInfo1.Text = "Lost your Product Key?"
        '
        'fraInfo
        '
        fraInfo.BackColor = System.Drawing.Color.Transparent
        fraInfo.Controls.Add(Label16)
        fraInfo.Controls.Add(lblNotes)
        fraInfo.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        fraInfo.ForeColor = System.Drawing.SystemColors.ControlText
        fraInfo.Location = New System.Drawing.Point(11, 230)
        fraInfo.Name = "fraInfo"
        fraInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        fraInfo.Size = New System.Drawing.Size(345, 94)
        fraInfo.TabIndex = 8
        '
        'Label16
        '
        Label16.BackColor = System.Drawing.Color.Transparent
        Label16.Font = New System.Drawing.Font("Arial", 9.0F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.ForeColor = System.Drawing.Color.Red
        Label16.Location = New System.Drawing.Point(4, 55)
        Label16.Name = "Label16"
        Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label16.Size = New System.Drawing.Size(334, 34)
        Label16.TabIndex = 28
        Label16.Text = "If you do not have an email address, you can create one for free on sites like g" &
            "mail.com, yahoo.com and aol.com"
        '
        'lblNotes
        '
        lblNotes.BackColor = System.Drawing.Color.Transparent
        lblNotes.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblNotes.ForeColor = System.Drawing.Color.Red
        lblNotes.Location = New System.Drawing.Point(4, 15)
        lblNotes.Name = "lblNotes"
        lblNotes.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblNotes.Size = New System.Drawing.Size(333, 35)
        lblNotes.TabIndex = 9
        lblNotes.Text = "Notes:  Product key can be found on the CD or the CD Sleeve."
        '
        'fraApply
        '
        fraApply.BackColor = System.Drawing.Color.Transparent
        fraApply.Controls.Add(lblKeyApply)
        fraApply.Controls.Add(Label14)
        fraApply.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        fraApply.ForeColor = System.Drawing.SystemColors.ControlText
        fraApply.Location = New System.Drawing.Point(25, 235)
        fraApply.Name = "fraApply"
        fraApply.RightToLeft = System.Windows.Forms.RightToLeft.No
        fraApply.Size = New System.Drawing.Size(345, 80)
        fraApply.TabIndex = 10
        fraApply.Visible = False
        '
        'lblKeyApply
        '
        lblKeyApply.AutoSize = True
        lblKeyApply.BackColor = System.Drawing.Color.Transparent
        lblKeyApply.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblKeyApply.ForeColor = System.Drawing.Color.Black
        lblKeyApply.Location = New System.Drawing.Point(15, 15)
        lblKeyApply.Name = "lblKeyApply"
        lblKeyApply.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblKeyApply.Size = New System.Drawing.Size(309, 16)
        lblKeyApply.TabIndex = 11
        lblKeyApply.Text = "Your Product key and email have been applied."
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.BackColor = System.Drawing.Color.Transparent
        Label14.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.ForeColor = System.Drawing.Color.Black
        Label14.Location = New System.Drawing.Point(15, 40)
        Label14.Name = "Label14"
        Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label14.Size = New System.Drawing.Size(249, 16)
        Label14.TabIndex = 12
        Label14.Text = "Click OK to begin using your software."
        '
        'cmdApply
        '
        cmdApply.BackColor = System.Drawing.SystemColors.ButtonFace
        cmdApply.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        cmdApply.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        cmdApply.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmdApply.Font = New System.Drawing.Font("Arial", 9.0F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmdApply.ForeColor = System.Drawing.SystemColors.ControlText
        cmdApply.Location = New System.Drawing.Point(282, 205)
        cmdApply.Name = "cmdApply"
        cmdApply.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdApply.Size = New System.Drawing.Size(80, 25)
        cmdApply.TabIndex = 5
        cmdApply.Text = "OK"
        cmdApply.UseVisualStyleBackColor = False
        '
        'cmdNext
        '
        cmdNext.BackColor = System.Drawing.SystemColors.ButtonFace
        cmdNext.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        cmdNext.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        cmdNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmdNext.Font = New System.Drawing.Font("Arial", 9.0F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmdNext.ForeColor = System.Drawing.SystemColors.ControlText
        cmdNext.Location = New System.Drawing.Point(285, 330)
        cmdNext.Name = "cmdNext"
        cmdNext.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdNext.Size = New System.Drawing.Size(80, 25)
        cmdNext.TabIndex = 7
        cmdNext.Text = "OK"
        cmdNext.UseVisualStyleBackColor = False
        '
        'txtEmail
        '
        txtEmail.AcceptsReturn = True
        txtEmail.BackColor = System.Drawing.SystemColors.Window
        txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtEmail.Cursor = System.Windows.Forms.Cursors.IBeam
        txtEmail.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtEmail.ForeColor = System.Drawing.SystemColors.WindowText
        txtEmail.Location = New System.Drawing.Point(152, 96)
        txtEmail.MaxLength = 0
        txtEmail.Name = "txtEmail"
        txtEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtEmail.Size = New System.Drawing.Size(210, 22)
        txtEmail.TabIndex = 2
        '
        'txtProductKey
        '
        txtProductKey.AcceptsReturn = True
        txtProductKey.BackColor = System.Drawing.SystemColors.Window
        txtProductKey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        txtProductKey.Cursor = System.Windows.Forms.Cursors.IBeam
        txtProductKey.Font = New System.Drawing.Font("Arial", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        txtProductKey.ForeColor = System.Drawing.SystemColors.WindowText
        txtProductKey.Location = New System.Drawing.Point(152, 159)
        txtProductKey.MaxLength = 15
        txtProductKey.Name = "txtProductKey"
        txtProductKey.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtProductKey.Size = New System.Drawing.Size(210, 25)
        txtProductKey.TabIndex = 3
        txtProductKey.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblInfo2
        '
        lblInfo2.AutoSize = True
        lblInfo2.BackColor = System.Drawing.Color.Transparent
        lblInfo2.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblInfo2.ForeColor = System.Drawing.Color.Black
        lblInfo2.Location = New System.Drawing.Point(14, 342)
        lblInfo2.Name = "lblInfo2"
        lblInfo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblInfo2.Size = New System.Drawing.Size(150, 14)
        lblInfo2.TabIndex = 29
        lblInfo2.Text = "Email support@helpdesk.example"
        '
        'lblEmailMsg
        '
        lblEmailMsg.BackColor = System.Drawing.Color.Transparent
        lblEmailMsg.Font = New System.Drawing.Font("Arial", 6.75F, System.Drawing.FontStyle.Bold)
        lblEmailMsg.ForeColor = System.Drawing.SystemColors.ControlText
        lblEmailMsg.Location = New System.Drawing.Point(150, 121)
        lblEmailMsg.Name = "lblEmailMsg"
        lblEmailMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblEmailMsg.Size = New System.Drawing.Size(222, 30)
        lblEmailMsg.TabIndex = 27
        lblEmailMsg.Text = "Email address is required to communicate software updates and IRS compliance chan" &
            "ges."
        '
        'Label1
        '
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Font = New System.Drawing.Font("Arial", 9.0F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.Color.Black
        Label1.Location = New System.Drawing.Point(24, 100)
        Label1.Name = "Label1"
        Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label1.Size = New System.Drawing.Size(127, 17)
        Label1.TabIndex = 26
        Label1.Text = "Enter Email Address: "
        '
        'Label11
        '
        Label11.BackColor = System.Drawing.Color.Transparent
        Label11.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.ForeColor = System.Drawing.Color.Black
        Label11.Location = New System.Drawing.Point(20, 45)
        Label11.Name = "Label11"
        Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label11.Size = New System.Drawing.Size(340, 34)
        Label11.TabIndex = 6
        Label11.Text = "Enter your Software Product Key in order to unlock the features in your software" &
            "."
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.BackColor = System.Drawing.Color.Transparent
        Label9.Font = New System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.ForeColor = System.Drawing.Color.Black
        Label9.Location = New System.Drawing.Point(15, 14)
        Label9.Name = "Label9"
        Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label9.Size = New System.Drawing.Size(185, 22)
        Label9.TabIndex = 1
        Label9.Text = "Install Product Key"
        '
        'lblKey
        '
        lblKey.BackColor = System.Drawing.Color.Transparent
        lblKey.Font = New System.Drawing.Font("Arial", 9.0F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblKey.ForeColor = System.Drawing.Color.Black
        lblKey.Location = New System.Drawing.Point(24, 164)
        lblKey.Name = "lblKey"
        lblKey.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblKey.Size = New System.Drawing.Size(127, 17)
        lblKey.TabIndex = 4
        lblKey.Text = "Enter Product Key: "
        '
        'lbKeyMsg
        '
        lbKeyMsg.BackColor = System.Drawing.Color.Transparent
        lbKeyMsg.Font = New System.Drawing.Font("Arial", 6.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lbKeyMsg.ForeColor = System.Drawing.SystemColors.ControlText
        lbKeyMsg.Location = New System.Drawing.Point(24, 180)
        lbKeyMsg.Name = "lbKeyMsg"
        lbKeyMsg.RightToLeft = System.Windows.Forms.RightToLeft.No
        lbKeyMsg.Size = New System.Drawing.Size(150, 25)
        lbKeyMsg.TabIndex = 31
        lbKeyMsg.Text = "(Please enter the product " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "key provided without spaces.)"
        '
        'picRegister_1
        '
        picRegister_1.BackColor = System.Drawing.SystemColors.ControlLight
        picRegister_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        picRegister_1.Controls.Add(cmdYES)
        picRegister_1.Controls.Add(chkDoNotShow)
        picRegister_1.Controls.Add(lblTitle)
        picRegister_1.Controls.Add(lblRegisterInfo)
        picRegister_1.Controls.Add(Label2)
        picRegister_1.Controls.Add(Label3)
        picRegister_1.Controls.Add(Label4)
        picRegister_1.Controls.Add(Label5)
        picRegister_1.Controls.Add(Label6)
        picRegister_1.Controls.Add(Label7)
        picRegister_1.Controls.Add(Label8)
        picRegister_1.Controls.Add(lblSoftware)
        picRegister_1.Font = New System.Drawing.Font("Arial", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        picRegister_1.ForeColor = System.Drawing.SystemColors.ControlText
        picRegister_1.Location = New System.Drawing.Point(1, 1)
        picRegister_1.Name = "picRegister_1"
        picRegister_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        picRegister_1.Size = New System.Drawing.Size(380, 320)
        picRegister_1.TabIndex = 13
        picRegister_1.TabStop = True
        picRegister_1.Visible = False
        '
        'cmdYES
        '
        cmdYES.BackColor = System.Drawing.SystemColors.ButtonFace
        cmdYES.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        cmdYES.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        cmdYES.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        cmdYES.Font = New System.Drawing.Font("Arial", 9.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        cmdYES.ForeColor = System.Drawing.SystemColors.ControlText
        cmdYES.Location = New System.Drawing.Point(144, 280)
        cmdYES.Name = "cmdYES"
        cmdYES.RightToLeft = System.Windows.Forms.RightToLeft.No
        cmdYES.Size = New System.Drawing.Size(100, 26)
        cmdYES.TabIndex = 16
        cmdYES.Text = "Register Now"
        cmdYES.UseVisualStyleBackColor = False
        '
        'chkDoNotShow
        '
        chkDoNotShow.BackColor = System.Drawing.Color.Transparent
        chkDoNotShow.Font = New System.Drawing.Font("Arial", 8.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        chkDoNotShow.ForeColor = System.Drawing.Color.Black
        chkDoNotShow.Location = New System.Drawing.Point(10, 354)
        chkDoNotShow.Name = "chkDoNotShow"
        chkDoNotShow.RightToLeft = System.Windows.Forms.RightToLeft.No
        chkDoNotShow.Size = New System.Drawing.Size(241, 15)
        chkDoNotShow.TabIndex = 14
        chkDoNotShow.TabStop = False
        chkDoNotShow.Text = "Do not show this message again"
        chkDoNotShow.UseVisualStyleBackColor = False
        chkDoNotShow.Visible = False
        '
        'lblTitle
        '
        lblTitle.AutoSize = True
        lblTitle.BackColor = System.Drawing.Color.Transparent
        lblTitle.Font = New System.Drawing.Font("Arial", 14.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblTitle.ForeColor = System.Drawing.Color.Black
        lblTitle.Location = New System.Drawing.Point(8, 15)
        lblTitle.Name = "lblTitle"
        lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblTitle.Size = New System.Drawing.Size(223, 22)
        lblTitle.TabIndex = 25
        lblTitle.Text = "Register Your Software"
        '
        'lblRegisterInfo
        '
        lblRegisterInfo.BackColor = System.Drawing.Color.Transparent
        lblRegisterInfo.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblRegisterInfo.ForeColor = System.Drawing.Color.Black
        lblRegisterInfo.Location = New System.Drawing.Point(15, 45)
        lblRegisterInfo.Name = "lblRegisterInfo"
        lblRegisterInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblRegisterInfo.Size = New System.Drawing.Size(345, 45)
        lblRegisterInfo.TabIndex = 24
        lblRegisterInfo.Text = "Get the most out of your software."
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Font = New System.Drawing.Font("Arial", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.ForeColor = System.Drawing.Color.Black
        Label2.Location = New System.Drawing.Point(15, 100)
        Label2.Name = "Label2"
        Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label2.Size = New System.Drawing.Size(173, 18)
        Label2.TabIndex = 23
        Label2.Text = "Why Should I Register?"
        '
        'Label3
        '
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Font = New System.Drawing.Font("Arial Black", 12.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.ForeColor = System.Drawing.Color.Black
        Label3.Location = New System.Drawing.Point(22, 128)
        Label3.Name = "Label3"
        Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label3.Size = New System.Drawing.Size(17, 17)
        Label3.TabIndex = 22
        Label3.Text = "*"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.BackColor = System.Drawing.Color.Transparent
        Label4.Font = New System.Drawing.Font("Arial", 9.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.Color.Black
        Label4.Location = New System.Drawing.Point(40, 130)
        Label4.Name = "Label4"
        Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label4.Size = New System.Drawing.Size(282, 15)
        Label4.TabIndex = 21
        Label4.Text = "Receive all compliance tax updates for the season"
        '
        'Label5
        '
        Label5.BackColor = System.Drawing.Color.Transparent
        Label5.Font = New System.Drawing.Font("Arial Black", 12.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.ForeColor = System.Drawing.Color.Black
        Label5.Location = New System.Drawing.Point(22, 152)
        Label5.Name = "Label5"
        Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label5.Size = New System.Drawing.Size(17, 17)
        Label5.TabIndex = 20
        Label5.Text = "*"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.Transparent
        Label6.Font = New System.Drawing.Font("Arial", 9.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.ForeColor = System.Drawing.Color.Black
        Label6.Location = New System.Drawing.Point(40, 154)
        Label6.Name = "Label6"
        Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label6.Size = New System.Drawing.Size(259, 15)
        Label6.TabIndex = 19
        Label6.Text = "Receive important notices regarding tax filings"
        '
        'Label7
        '
        Label7.BackColor = System.Drawing.Color.Transparent
        Label7.Font = New System.Drawing.Font("Arial Black", 12.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.ForeColor = System.Drawing.Color.Black
        Label7.Location = New System.Drawing.Point(22, 176)
        Label7.Name = "Label7"
        Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label7.Size = New System.Drawing.Size(17, 17)
        Label7.TabIndex = 18
        Label7.Text = "*"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.BackColor = System.Drawing.Color.Transparent
        Label8.Font = New System.Drawing.Font("Arial", 9.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.ForeColor = System.Drawing.Color.Black
        Label8.Location = New System.Drawing.Point(40, 178)
        Label8.Name = "Label8"
        Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label8.Size = New System.Drawing.Size(320, 15)
        Label8.TabIndex = 17
        Label8.Text = "We will not share your registration with third party vendors"
        '
        'lblSoftware
        '
        lblSoftware.AutoEllipsis = True
        lblSoftware.BackColor = System.Drawing.Color.Transparent
        lblSoftware.Font = New System.Drawing.Font("Arial", 11.25F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        lblSoftware.ForeColor = System.Drawing.Color.Black
        lblSoftware.Location = New System.Drawing.Point(15, 210)
        lblSoftware.Margin = New System.Windows.Forms.Padding(2)
        lblSoftware.Name = "lblSoftware"
        lblSoftware.Padding = New System.Windows.Forms.Padding(1)
        lblSoftware.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblSoftware.Size = New System.Drawing.Size(350, 55)
        lblSoftware.TabIndex = 15
        lblSoftware.Text = "Thank you"
        lblSoftware.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmRegistration
        '
        AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        AutoSize = True
        BackColor = System.Drawing.SystemColors.ControlLight
        ClientSize = New System.Drawing.Size(384, 363)
        Controls.Add(cmdClose)
        Controls.Add(picRegister_1)
        Controls.Add(picRegister_0)
        Font = New System.Drawing.Font("Arial", 9.0F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Location = New System.Drawing.Point(3, 25)
        MaximizeBox = False
        MaximumSize = New System.Drawing.Size(400, 410)
        MinimizeBox = False
        MinimumSize = New System.Drawing.Size(400, 360)
        Name = "FrmRegistration"
        RightToLeft = System.Windows.Forms.RightToLeft.No
        ShowIcon = False
        ShowInTaskbar = False
        StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Text = "Title"
        picRegister_0.ResumeLayout(False)
        picRegister_0.PerformLayout()
        fraInfo.ResumeLayout(False)
        fraApply.ResumeLayout(False)
        fraApply.PerformLayout()
        picRegister_1.ResumeLayout(False)
        picRegister_1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
