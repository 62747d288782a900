<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Reports
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public WithEvents cmdPreview As System.Windows.Forms.Button
    Public WithEvents cmdHelp As System.Windows.Forms.Button
    Public WithEvents txtPersID As System.Windows.Forms.TextBox
    Public WithEvents txtTIN As System.Windows.Forms.TextBox
    Public WithEvents txtPayerID As System.Windows.Forms.TextBox
    Public WithEvents cboSort As System.Windows.Forms.ComboBox
    Public WithEvents cboReports As System.Windows.Forms.ComboBox
    Public WithEvents optPayerList As System.Windows.Forms.RadioButton
    Public WithEvents optTaxList As System.Windows.Forms.RadioButton
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents txtPayer As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents fraCompany As System.Windows.Forms.GroupBox
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents lblTotalNum As System.Windows.Forms.Label
    Public WithEvents lblPrintedNum As System.Windows.Forms.Label
    Public WithEvents lblFiledNum As System.Windows.Forms.Label
    Public WithEvents lblTotal As System.Windows.Forms.Label
    Public WithEvents lblPrinted As System.Windows.Forms.Label
    Public WithEvents lblFiled As System.Windows.Forms.Label
    Public WithEvents lblMessage As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Reports))
        Me.cmdPreview = New System.Windows.Forms.Button()
        Me.cmdHelp = New System.Windows.Forms.Button()
        Me.txtPersID = New System.Windows.Forms.TextBox()
        Me.txtTIN = New System.Windows.Forms.TextBox()
        Me.txtPayerID = New System.Windows.Forms.TextBox()
        Me.cboSort = New System.Windows.Forms.ComboBox()
        Me.cboReports = New System.Windows.Forms.ComboBox()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.optPayerList = New System.Windows.Forms.RadioButton()
        Me.optTaxList = New System.Windows.Forms.RadioButton()
        Me.fraCompany = New System.Windows.Forms.GroupBox()
        Me.txtPayer = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblTotalNum = New System.Windows.Forms.Label()
        Me.lblPrintedNum = New System.Windows.Forms.Label()
        Me.lblFiledNum = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.lblPrinted = New System.Windows.Forms.Label()
        Me.lblFiled = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.pnlPayer = New System.Windows.Forms.Panel()
        Me.cboPayer = New System.Windows.Forms.ComboBox()
        Me.lbPayer = New System.Windows.Forms.Label()
        Me.pnlRecipient = New System.Windows.Forms.Panel()
        Me.cboRecipient = New System.Windows.Forms.ComboBox()
        Me.lbRecipients = New System.Windows.Forms.Label()
        Me.pnlTaxForm = New System.Windows.Forms.Panel()
        Me.cboTaxForms = New System.Windows.Forms.ComboBox()
        Me.lbTaxForm = New System.Windows.Forms.Label()
        Me.Frame1.SuspendLayout()
        Me.fraCompany.SuspendLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPayer.SuspendLayout()
        Me.pnlRecipient.SuspendLayout()
        Me.pnlTaxForm.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdPreview
        '
        Me.cmdPreview.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdPreview.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdPreview.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.cmdPreview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPreview.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmdPreview.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPreview.Location = New System.Drawing.Point(109, 328)
        Me.cmdPreview.Name = "cmdPreview"
        Me.cmdPreview.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPreview.Size = New System.Drawing.Size(80, 27)
        Me.cmdPreview.TabIndex = 4
        Me.cmdPreview.Text = "View / Print"
        Me.cmdPreview.UseVisualStyleBackColor = False
        '
        'cmdHelp
        '
        Me.cmdHelp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdHelp.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdHelp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.cmdHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdHelp.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmdHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdHelp.Location = New System.Drawing.Point(12, 328)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdHelp.Size = New System.Drawing.Size(80, 27)
        Me.cmdHelp.TabIndex = 3
        Me.cmdHelp.Text = "Help"
        Me.cmdHelp.UseVisualStyleBackColor = False
        '
        'txtPersID
        '
        Me.txtPersID.AcceptsReturn = True
        Me.txtPersID.BackColor = System.Drawing.SystemColors.Window
        Me.txtPersID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPersID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPersID.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtPersID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPersID.Location = New System.Drawing.Point(528, 143)
        Me.txtPersID.MaxLength = 0
        Me.txtPersID.Name = "txtPersID"
        Me.txtPersID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPersID.Size = New System.Drawing.Size(73, 20)
        Me.txtPersID.TabIndex = 67
        Me.txtPersID.TabStop = False
        '
        'txtTIN
        '
        Me.txtTIN.AcceptsReturn = True
        Me.txtTIN.BackColor = System.Drawing.SystemColors.Window
        Me.txtTIN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTIN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtTIN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTIN.Location = New System.Drawing.Point(528, 119)
        Me.txtTIN.MaxLength = 0
        Me.txtTIN.Name = "txtTIN"
        Me.txtTIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTIN.Size = New System.Drawing.Size(113, 20)
        Me.txtTIN.TabIndex = 66
        Me.txtTIN.TabStop = False
        '
        'txtPayerID
        '
        Me.txtPayerID.AcceptsReturn = True
        Me.txtPayerID.BackColor = System.Drawing.Color.White
        Me.txtPayerID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPayerID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPayerID.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.txtPayerID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPayerID.Location = New System.Drawing.Point(688, 152)
        Me.txtPayerID.MaxLength = 0
        Me.txtPayerID.Name = "txtPayerID"
        Me.txtPayerID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPayerID.Size = New System.Drawing.Size(33, 13)
        Me.txtPayerID.TabIndex = 63
        Me.txtPayerID.Text = "-1"
        Me.txtPayerID.Visible = False
        '
        'cboSort
        '
        Me.cboSort.BackColor = System.Drawing.Color.White
        Me.cboSort.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboSort.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboSort.Location = New System.Drawing.Point(16, 289)
        Me.cboSort.Name = "cboSort"
        Me.cboSort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboSort.Size = New System.Drawing.Size(175, 23)
        Me.cboSort.TabIndex = 61
        Me.cboSort.Text = "Select Sort Option"
        '
        'cboReports
        '
        Me.cboReports.BackColor = System.Drawing.SystemColors.Window
        Me.cboReports.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboReports.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboReports.Location = New System.Drawing.Point(16, 38)
        Me.cboReports.Name = "cboReports"
        Me.cboReports.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboReports.Size = New System.Drawing.Size(257, 23)
        Me.cboReports.TabIndex = 56
        Me.cboReports.Text = "Select Report"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.Frame1.Controls.Add(Me.optPayerList)
        Me.Frame1.Controls.Add(Me.optTaxList)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(528, 232)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(193, 57)
        Me.Frame1.TabIndex = 48
        Me.Frame1.TabStop = False
        '
        'optPayerList
        '
        Me.optPayerList.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.optPayerList.Checked = True
        Me.optPayerList.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optPayerList.ForeColor = System.Drawing.Color.Red
        Me.optPayerList.Location = New System.Drawing.Point(16, 15)
        Me.optPayerList.Name = "optPayerList"
        Me.optPayerList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optPayerList.Size = New System.Drawing.Size(147, 17)
        Me.optPayerList.TabIndex = 50
        Me.optPayerList.TabStop = True
        Me.optPayerList.Text = "Payer/Payee Reports"
        Me.optPayerList.UseVisualStyleBackColor = False
        '
        'optTaxList
        '
        Me.optTaxList.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.optTaxList.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.optTaxList.ForeColor = System.Drawing.Color.Red
        Me.optTaxList.Location = New System.Drawing.Point(16, 32)
        Me.optTaxList.Name = "optTaxList"
        Me.optTaxList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTaxList.Size = New System.Drawing.Size(167, 17)
        Me.optTaxList.TabIndex = 49
        Me.optTaxList.TabStop = True
        Me.optTaxList.Text = "Summary && Total Reports"
        Me.optTaxList.UseVisualStyleBackColor = False
        '
        'fraCompany
        '
        Me.fraCompany.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.fraCompany.Controls.Add(Me.txtPayer)
        Me.fraCompany.Controls.Add(Me.Label5)
        Me.fraCompany.Controls.Add(Me.Label4)
        Me.fraCompany.Controls.Add(Me.Label3)
        Me.fraCompany.Controls.Add(Me.Label2)
        Me.fraCompany.Controls.Add(Me.Label1)
        Me.fraCompany.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.fraCompany.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraCompany.Location = New System.Drawing.Point(528, 176)
        Me.fraCompany.Name = "fraCompany"
        Me.fraCompany.Padding = New System.Windows.Forms.Padding(0)
        Me.fraCompany.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraCompany.Size = New System.Drawing.Size(209, 49)
        Me.fraCompany.TabIndex = 6
        Me.fraCompany.TabStop = False
        Me.fraCompany.Text = "Companies (Payers)"
        '
        'txtPayer
        '
        Me.txtPayer.AcceptsReturn = True
        Me.txtPayer.BackColor = System.Drawing.Color.White
        Me.txtPayer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPayer.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPayer.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtPayer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPayer.Location = New System.Drawing.Point(10, 20)
        Me.txtPayer.MaxLength = 0
        Me.txtPayer.Name = "txtPayer"
        Me.txtPayer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPayer.Size = New System.Drawing.Size(173, 13)
        Me.txtPayer.TabIndex = 2
        Me.txtPayer.Text = "ALL"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(32, 117)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(113, 14)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Contact name"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(98, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(49, 14)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "/ Fax"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(32, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(65, 14)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Telephone"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(32, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(113, 15)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Address"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(64, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(121, 14)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Federal ID (or SSN)"
        Me.Label1.Visible = False
        '
        'Image1
        '
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(720, 24)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image1.TabIndex = 69
        Me.Image1.TabStop = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(16, 268)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(160, 15)
        Me.Label8.TabIndex = 62
        Me.Label8.Text = "Sort Report by"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(15, 17)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(169, 15)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Select Report to Run"
        '
        'lblTotalNum
        '
        Me.lblTotalNum.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.lblTotalNum.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTotalNum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTotalNum.Location = New System.Drawing.Point(536, 48)
        Me.lblTotalNum.Name = "lblTotalNum"
        Me.lblTotalNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotalNum.Size = New System.Drawing.Size(33, 13)
        Me.lblTotalNum.TabIndex = 21
        Me.lblTotalNum.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPrintedNum
        '
        Me.lblPrintedNum.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.lblPrintedNum.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPrintedNum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPrintedNum.Location = New System.Drawing.Point(536, 32)
        Me.lblPrintedNum.Name = "lblPrintedNum"
        Me.lblPrintedNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPrintedNum.Size = New System.Drawing.Size(33, 13)
        Me.lblPrintedNum.TabIndex = 20
        Me.lblPrintedNum.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFiledNum
        '
        Me.lblFiledNum.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.lblFiledNum.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblFiledNum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFiledNum.Location = New System.Drawing.Point(536, 17)
        Me.lblFiledNum.Name = "lblFiledNum"
        Me.lblFiledNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFiledNum.Size = New System.Drawing.Size(33, 13)
        Me.lblFiledNum.TabIndex = 1
        Me.lblFiledNum.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTotal
        '
        Me.lblTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.lblTotal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTotal.ForeColor = System.Drawing.Color.Red
        Me.lblTotal.Location = New System.Drawing.Point(584, 48)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTotal.Size = New System.Drawing.Size(121, 13)
        Me.lblTotal.TabIndex = 19
        '
        'lblPrinted
        '
        Me.lblPrinted.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.lblPrinted.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPrinted.ForeColor = System.Drawing.Color.Red
        Me.lblPrinted.Location = New System.Drawing.Point(584, 32)
        Me.lblPrinted.Name = "lblPrinted"
        Me.lblPrinted.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPrinted.Size = New System.Drawing.Size(121, 13)
        Me.lblPrinted.TabIndex = 18
        '
        'lblFiled
        '
        Me.lblFiled.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.lblFiled.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblFiled.ForeColor = System.Drawing.Color.Red
        Me.lblFiled.Location = New System.Drawing.Point(584, 17)
        Me.lblFiled.Name = "lblFiled"
        Me.lblFiled.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFiled.Size = New System.Drawing.Size(121, 13)
        Me.lblFiled.TabIndex = 17
        '
        'lblMessage
        '
        Me.lblMessage.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMessage.Font = New System.Drawing.Font("Times New Roman", 6.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblMessage.ForeColor = System.Drawing.Color.Blue
        Me.lblMessage.Location = New System.Drawing.Point(536, 80)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMessage.Size = New System.Drawing.Size(187, 14)
        Me.lblMessage.TabIndex = 16
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdClose.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmdClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClose.Location = New System.Drawing.Point(205, 328)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClose.Size = New System.Drawing.Size(80, 27)
        Me.cmdClose.TabIndex = 5
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'pnlPayer
        '
        Me.pnlPayer.Controls.Add(Me.cboPayer)
        Me.pnlPayer.Controls.Add(Me.lbPayer)
        Me.pnlPayer.Location = New System.Drawing.Point(10, 70)
        Me.pnlPayer.Name = "pnlPayer"
        Me.pnlPayer.Size = New System.Drawing.Size(277, 58)
        Me.pnlPayer.TabIndex = 70
        '
        'cboPayer
        '
        Me.cboPayer.BackColor = System.Drawing.Color.White
        Me.cboPayer.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboPayer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboPayer.Location = New System.Drawing.Point(10, 29)
        Me.cboPayer.MaxDropDownItems = 15
        Me.cboPayer.Name = "cboPayer"
        Me.cboPayer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboPayer.Size = New System.Drawing.Size(257, 23)
        Me.cboPayer.TabIndex = 59
        Me.cboPayer.TabStop = False
        Me.cboPayer.Text = "Select Payer"
        '
        'lbPayer
        '
        Me.lbPayer.BackColor = System.Drawing.Color.Transparent
        Me.lbPayer.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbPayer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbPayer.Location = New System.Drawing.Point(8, 8)
        Me.lbPayer.Name = "lbPayer"
        Me.lbPayer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbPayer.Size = New System.Drawing.Size(169, 15)
        Me.lbPayer.TabIndex = 60
        Me.lbPayer.Text = "Select Payer (Company)"
        '
        'pnlRecipient
        '
        Me.pnlRecipient.Controls.Add(Me.cboRecipient)
        Me.pnlRecipient.Controls.Add(Me.lbRecipients)
        Me.pnlRecipient.Location = New System.Drawing.Point(10, 135)
        Me.pnlRecipient.Name = "pnlRecipient"
        Me.pnlRecipient.Size = New System.Drawing.Size(277, 58)
        Me.pnlRecipient.TabIndex = 71
        '
        'cboRecipient
        '
        Me.cboRecipient.BackColor = System.Drawing.Color.White
        Me.cboRecipient.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboRecipient.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboRecipient.Location = New System.Drawing.Point(10, 29)
        Me.cboRecipient.MaxDropDownItems = 15
        Me.cboRecipient.Name = "cboRecipient"
        Me.cboRecipient.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboRecipient.Size = New System.Drawing.Size(257, 23)
        Me.cboRecipient.TabIndex = 62
        Me.cboRecipient.TabStop = False
        Me.cboRecipient.Text = "Select Recipient(s)"
        '
        'lbRecipients
        '
        Me.lbRecipients.BackColor = System.Drawing.Color.Transparent
        Me.lbRecipients.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbRecipients.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbRecipients.Location = New System.Drawing.Point(8, 8)
        Me.lbRecipients.Name = "lbRecipients"
        Me.lbRecipients.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbRecipients.Size = New System.Drawing.Size(169, 15)
        Me.lbRecipients.TabIndex = 61
        Me.lbRecipients.Text = "Select Recipient (Payee)"
        '
        'pnlTaxForm
        '
        Me.pnlTaxForm.Controls.Add(Me.cboTaxForms)
        Me.pnlTaxForm.Controls.Add(Me.lbTaxForm)
        Me.pnlTaxForm.Location = New System.Drawing.Point(10, 200)
        Me.pnlTaxForm.Name = "pnlTaxForm"
        Me.pnlTaxForm.Size = New System.Drawing.Size(277, 58)
        Me.pnlTaxForm.TabIndex = 72
        '
        'cboTaxForms
        '
        Me.cboTaxForms.BackColor = System.Drawing.Color.White
        Me.cboTaxForms.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cboTaxForms.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTaxForms.IntegralHeight = False
        Me.cboTaxForms.ItemHeight = 15
        Me.cboTaxForms.Location = New System.Drawing.Point(10, 29)
        Me.cboTaxForms.MaxDropDownItems = 20
        Me.cboTaxForms.Name = "cboTaxForms"
        Me.cboTaxForms.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTaxForms.Size = New System.Drawing.Size(170, 23)
        Me.cboTaxForms.TabIndex = 67
        Me.cboTaxForms.TabStop = False
        Me.cboTaxForms.Text = "Select Form"
        '
        'lbTaxForm
        '
        Me.lbTaxForm.BackColor = System.Drawing.Color.Transparent
        Me.lbTaxForm.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbTaxForm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbTaxForm.Location = New System.Drawing.Point(8, 8)
        Me.lbTaxForm.Name = "lbTaxForm"
        Me.lbTaxForm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbTaxForm.Size = New System.Drawing.Size(260, 15)
        Me.lbTaxForm.TabIndex = 66
        Me.lbTaxForm.Text = "Select Form to Run Summary or Totals Report"
        '
        'Reports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(297, 363)
        Me.Controls.Add(Me.pnlTaxForm)
        Me.Controls.Add(Me.pnlRecipient)
        Me.Controls.Add(Me.pnlPayer)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdPreview)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.txtPersID)
        Me.Controls.Add(Me.txtTIN)
        Me.Controls.Add(Me.txtPayerID)
        Me.Controls.Add(Me.cboSort)
        Me.Controls.Add(Me.cboReports)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.fraCompany)
        Me.Controls.Add(Me.Image1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lblTotalNum)
        Me.Controls.Add(Me.lblPrintedNum)
        Me.Controls.Add(Me.lblFiledNum)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.lblPrinted)
        Me.Controls.Add(Me.lblFiled)
        Me.Controls.Add(Me.lblMessage)
        Me.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(315, 410)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(313, 402)
        Me.Name = "Reports"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Payers & Recipients Reports"
        Me.Frame1.ResumeLayout(False)
        Me.fraCompany.ResumeLayout(False)
        Me.fraCompany.PerformLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPayer.ResumeLayout(False)
        Me.pnlRecipient.ResumeLayout(False)
        Me.pnlTaxForm.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents cmdClose As Button
    Friend WithEvents pnlPayer As Panel
    Public WithEvents cboPayer As ComboBox
    Public WithEvents lbPayer As Label
    Friend WithEvents pnlRecipient As Panel
    Public WithEvents cboRecipient As ComboBox
    Public WithEvents lbRecipients As Label
    Friend WithEvents pnlTaxForm As Panel
    Public WithEvents cboTaxForms As ComboBox
    Public WithEvents lbTaxForm As Label
End Class
