Partial Class IrsForm1096Uc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblFormYear = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.txtPhone = New System.Windows.Forms.TextBox()
        Me.lbPhone = New System.Windows.Forms.Label()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.txtPersonName = New System.Windows.Forms.TextBox()
        Me.lbContactName = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.txtFilerEntityName2 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressCityStateZip = New System.Windows.Forms.TextBox()
        Me.lbCityStateZip = New System.Windows.Forms.Label()
        Me.txtFilerAddressLine2 = New System.Windows.Forms.TextBox()
        Me.txtFilerAddressLine1 = New System.Windows.Forms.TextBox()
        Me.lbAddress = New System.Windows.Forms.Label()
        Me.txtFilerEntityName1 = New System.Windows.Forms.TextBox()
        Me.lbFilerName = New System.Windows.Forms.Label()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel63 = New System.Windows.Forms.Panel()
        Me.Panel62 = New System.Windows.Forms.Panel()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.IrsFormData1099LS = New System.Windows.Forms.CheckBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtFederal = New System.Windows.Forms.TextBox()
        Me.lbFedTax = New System.Windows.Forms.Label()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.IrsFormData1099S = New System.Windows.Forms.CheckBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.IrsFormData1099SB = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel55 = New System.Windows.Forms.Panel()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.IrsFormData1099Q = New System.Windows.Forms.CheckBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Panel64 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.IrsFormData1098F = New System.Windows.Forms.CheckBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Panel61 = New System.Windows.Forms.Panel()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.IrsFormData1099Sa = New System.Windows.Forms.CheckBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.IrsFormData1099R = New System.Windows.Forms.CheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.IrsFormData3922 = New System.Windows.Forms.CheckBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.IrsFormData1099QA = New System.Windows.Forms.CheckBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.IrsFormData3921 = New System.Windows.Forms.CheckBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Panel52 = New System.Windows.Forms.Panel()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.IrsFormData5498 = New System.Windows.Forms.CheckBox()
        Me.Panel53 = New System.Windows.Forms.Panel()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.IrsFormData5498Esa = New System.Windows.Forms.CheckBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Panel54 = New System.Windows.Forms.Panel()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.IrsFormData5498QA = New System.Windows.Forms.CheckBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Panel56 = New System.Windows.Forms.Panel()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.IrsFormData1099Patr = New System.Windows.Forms.CheckBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Panel57 = New System.Windows.Forms.Panel()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.IrsFormData1099Oid = New System.Windows.Forms.CheckBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Panel58 = New System.Windows.Forms.Panel()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.IrsFormData1099Nec = New System.Windows.Forms.CheckBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Panel59 = New System.Windows.Forms.Panel()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.IrsFormData1099Misc = New System.Windows.Forms.CheckBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Panel60 = New System.Windows.Forms.Panel()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.IrsFormData1099Ltc = New System.Windows.Forms.CheckBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.IrsFormData1099A = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Panel48 = New System.Windows.Forms.Panel()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.IrsFormData1099b = New System.Windows.Forms.CheckBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.IrsFormData1099Div = New System.Windows.Forms.CheckBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Panel51 = New System.Windows.Forms.Panel()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.IrsFormData1098t = New System.Windows.Forms.CheckBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.IrsFormData1099c = New System.Windows.Forms.CheckBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Panel50 = New System.Windows.Forms.Panel()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.IrsFormData1099Cap = New System.Windows.Forms.CheckBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.IrsFormData1099G = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.IrsFormData1099Int = New System.Windows.Forms.CheckBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.IrsFormData1099K = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.IrsFormData1098Q = New System.Windows.Forms.CheckBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.IrsFormData1098E = New System.Windows.Forms.CheckBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.IrsFormData1098C = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.IrsFormData1098 = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.IrsFormData1097BTC = New System.Windows.Forms.CheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.IrsFormDataW2g = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtTotalAmout = New System.Windows.Forms.TextBox()
        Me.lbTotalAmount = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtTotalForm = New System.Windows.Forms.TextBox()
        Me.lbTotalForms = New System.Windows.Forms.Label()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSSN = New System.Windows.Forms.TextBox()
        Me.lbSSN = New System.Windows.Forms.Label()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtTaxpayerNo = New System.Windows.Forms.TextBox()
        Me.lbEIN = New System.Windows.Forms.Label()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.txtFaxNum = New System.Windows.Forms.TextBox()
        Me.lbFax = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.txtEmailAddress = New System.Windows.Forms.TextBox()
        Me.lbEmail = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.IrsFormData5498Sa = New System.Windows.Forms.CheckBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.PanelAll = New System.Windows.Forms.Panel()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel62.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel55.SuspendLayout()
        Me.Panel64.SuspendLayout()
        Me.Panel61.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.Panel52.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.Panel54.SuspendLayout()
        Me.Panel56.SuspendLayout()
        Me.Panel57.SuspendLayout()
        Me.Panel58.SuspendLayout()
        Me.Panel59.SuspendLayout()
        Me.Panel60.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel51.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.Panel50.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblFormYear
        '
        Me.lblFormYear.BackColor = System.Drawing.Color.Transparent
        Me.lblFormYear.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.lblFormYear.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFormYear.Location = New System.Drawing.Point(846, 31)
        Me.lblFormYear.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFormYear.Name = "lblFormYear"
        Me.lblFormYear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFormYear.Size = New System.Drawing.Size(156, 55)
        Me.lblFormYear.TabIndex = 200
        Me.lblFormYear.Text = "2017"
        Me.lblFormYear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(35, 2)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(83, 35)
        Me.Label2.TabIndex = 153
        Me.Label2.Text = "1096"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(2, 8)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(670, 69)
        Me.Label8.TabIndex = 197
        Me.Label8.Text = "Annual Summary and Transmittal of " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "U.S. Information Returns"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.lblFormYear)
        Me.Panel2.Controls.Add(Me.Panel6)
        Me.Panel2.Location = New System.Drawing.Point(-1, -1)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1020, 91)
        Me.Panel2.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Location = New System.Drawing.Point(171, -1)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(675, 91)
        Me.Panel4.TabIndex = 201
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label19)
        Me.Panel6.Location = New System.Drawing.Point(844, -1)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(161, 30)
        Me.Panel6.TabIndex = 202
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(2, 4)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(154, 17)
        Me.Label19.TabIndex = 388
        Me.Label19.Text = "OMB No. 1545--0108"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Controls.Add(Me.Panel21)
        Me.Panel1.Controls.Add(Me.Panel19)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Panel17)
        Me.Panel1.Controls.Add(Me.Panel15)
        Me.Panel1.Controls.Add(Me.Panel13)
        Me.Panel1.Controls.Add(Me.Panel10)
        Me.Panel1.Controls.Add(Me.Panel9)
        Me.Panel1.Controls.Add(Me.Panel8)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Panel23)
        Me.Panel1.Controls.Add(Me.Panel22)
        Me.Panel1.Controls.Add(Me.Panel18)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Panel1.Location = New System.Drawing.Point(5, 12)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1004, 644)
        Me.Panel1.TabIndex = 276
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Location = New System.Drawing.Point(697, 379)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(52, 1)
        Me.Panel7.TabIndex = 171
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.txtPhone)
        Me.Panel21.Controls.Add(Me.lbPhone)
        Me.Panel21.Location = New System.Drawing.Point(396, 302)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(258, 57)
        Me.Panel21.TabIndex = 169
        '
        'txtPhone
        '
        Me.txtPhone.AcceptsReturn = True
        Me.txtPhone.BackColor = System.Drawing.Color.White
        Me.txtPhone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPhone.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPhone.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txtPhone.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPhone.Location = New System.Drawing.Point(9, 26)
        Me.txtPhone.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPhone.MaxLength = 14
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.ReadOnly = True
        Me.txtPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPhone.Size = New System.Drawing.Size(213, 19)
        Me.txtPhone.TabIndex = 226
        Me.txtPhone.TabStop = False
        '
        'lbPhone
        '
        Me.lbPhone.AutoSize = True
        Me.lbPhone.BackColor = System.Drawing.Color.Transparent
        Me.lbPhone.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbPhone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbPhone.Location = New System.Drawing.Point(5, 2)
        Me.lbPhone.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbPhone.Name = "lbPhone"
        Me.lbPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbPhone.Size = New System.Drawing.Size(112, 16)
        Me.lbPhone.TabIndex = 225
        Me.lbPhone.Text = "Telephone number"
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.txtPersonName)
        Me.Panel19.Controls.Add(Me.lbContactName)
        Me.Panel19.Location = New System.Drawing.Point(-1, 302)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(398, 57)
        Me.Panel19.TabIndex = 167
        '
        'txtPersonName
        '
        Me.txtPersonName.AcceptsReturn = True
        Me.txtPersonName.BackColor = System.Drawing.Color.White
        Me.txtPersonName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPersonName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPersonName.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txtPersonName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPersonName.Location = New System.Drawing.Point(9, 26)
        Me.txtPersonName.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtPersonName.MaxLength = 0
        Me.txtPersonName.Name = "txtPersonName"
        Me.txtPersonName.ReadOnly = True
        Me.txtPersonName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPersonName.Size = New System.Drawing.Size(350, 19)
        Me.txtPersonName.TabIndex = 226
        Me.txtPersonName.TabStop = False
        '
        'lbContactName
        '
        Me.lbContactName.AutoSize = True
        Me.lbContactName.BackColor = System.Drawing.Color.Transparent
        Me.lbContactName.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbContactName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbContactName.Location = New System.Drawing.Point(5, 2)
        Me.lbContactName.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbContactName.Name = "lbContactName"
        Me.lbContactName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbContactName.Size = New System.Drawing.Size(160, 16)
        Me.lbContactName.TabIndex = 225
        Me.lbContactName.Text = "Name of person to contact"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(708, 299)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(250, 29)
        Me.Label9.TabIndex = 165
        Me.Label9.Text = "For Official Use Only"
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Location = New System.Drawing.Point(915, 339)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(31, 41)
        Me.Panel17.TabIndex = 164
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Location = New System.Drawing.Point(871, 339)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(30, 41)
        Me.Panel15.TabIndex = 162
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Location = New System.Drawing.Point(812, 339)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(31, 41)
        Me.Panel13.TabIndex = 160
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Location = New System.Drawing.Point(726, 339)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(30, 41)
        Me.Panel10.TabIndex = 157
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Location = New System.Drawing.Point(684, 339)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(30, 41)
        Me.Panel9.TabIndex = 156
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Panel16)
        Me.Panel8.Controls.Add(Me.Panel14)
        Me.Panel8.Controls.Add(Me.Panel12)
        Me.Panel8.Controls.Add(Me.Panel11)
        Me.Panel8.Location = New System.Drawing.Point(684, 339)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(291, 41)
        Me.Panel8.TabIndex = 155
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Location = New System.Drawing.Point(260, 0)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(30, 41)
        Me.Panel16.TabIndex = 163
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Location = New System.Drawing.Point(158, 0)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(31, 41)
        Me.Panel14.TabIndex = 161
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Location = New System.Drawing.Point(99, 0)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(31, 41)
        Me.Panel12.TabIndex = 159
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Location = New System.Drawing.Point(71, 0)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(30, 41)
        Me.Panel11.TabIndex = 158
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.txtFilerEntityName2)
        Me.Panel5.Controls.Add(Me.txtFilerAddressCityStateZip)
        Me.Panel5.Controls.Add(Me.lbCityStateZip)
        Me.Panel5.Controls.Add(Me.txtFilerAddressLine2)
        Me.Panel5.Controls.Add(Me.txtFilerAddressLine1)
        Me.Panel5.Controls.Add(Me.lbAddress)
        Me.Panel5.Controls.Add(Me.txtFilerEntityName1)
        Me.Panel5.Controls.Add(Me.lbFilerName)
        Me.Panel5.Location = New System.Drawing.Point(-1, 89)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(600, 214)
        Me.Panel5.TabIndex = 1
        '
        'txtFilerEntityName2
        '
        Me.txtFilerEntityName2.AcceptsReturn = True
        Me.txtFilerEntityName2.BackColor = System.Drawing.Color.White
        Me.txtFilerEntityName2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerEntityName2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerEntityName2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txtFilerEntityName2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerEntityName2.Location = New System.Drawing.Point(23, 54)
        Me.txtFilerEntityName2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtFilerEntityName2.MaxLength = 0
        Me.txtFilerEntityName2.Name = "txtFilerEntityName2"
        Me.txtFilerEntityName2.ReadOnly = True
        Me.txtFilerEntityName2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerEntityName2.Size = New System.Drawing.Size(550, 19)
        Me.txtFilerEntityName2.TabIndex = 230
        Me.txtFilerEntityName2.TabStop = False
        '
        'txtFilerAddressCityStateZip
        '
        Me.txtFilerAddressCityStateZip.AcceptsReturn = True
        Me.txtFilerAddressCityStateZip.BackColor = System.Drawing.Color.White
        Me.txtFilerAddressCityStateZip.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerAddressCityStateZip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerAddressCityStateZip.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txtFilerAddressCityStateZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerAddressCityStateZip.Location = New System.Drawing.Point(23, 184)
        Me.txtFilerAddressCityStateZip.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtFilerAddressCityStateZip.MaxLength = 0
        Me.txtFilerAddressCityStateZip.Name = "txtFilerAddressCityStateZip"
        Me.txtFilerAddressCityStateZip.ReadOnly = True
        Me.txtFilerAddressCityStateZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressCityStateZip.Size = New System.Drawing.Size(550, 19)
        Me.txtFilerAddressCityStateZip.TabIndex = 229
        Me.txtFilerAddressCityStateZip.TabStop = False
        '
        'lbCityStateZip
        '
        Me.lbCityStateZip.AutoSize = True
        Me.lbCityStateZip.BackColor = System.Drawing.Color.Transparent
        Me.lbCityStateZip.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbCityStateZip.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbCityStateZip.Location = New System.Drawing.Point(19, 160)
        Me.lbCityStateZip.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbCityStateZip.Name = "lbCityStateZip"
        Me.lbCityStateZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbCityStateZip.Size = New System.Drawing.Size(409, 16)
        Me.lbCityStateZip.TabIndex = 228
        Me.lbCityStateZip.Text = "City or town, state or province, country, and ZIP or foreign postal code"
        '
        'txtFilerAddressLine2
        '
        Me.txtFilerAddressLine2.AcceptsReturn = True
        Me.txtFilerAddressLine2.BackColor = System.Drawing.Color.White
        Me.txtFilerAddressLine2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerAddressLine2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerAddressLine2.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txtFilerAddressLine2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerAddressLine2.Location = New System.Drawing.Point(23, 131)
        Me.txtFilerAddressLine2.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtFilerAddressLine2.MaxLength = 0
        Me.txtFilerAddressLine2.Name = "txtFilerAddressLine2"
        Me.txtFilerAddressLine2.ReadOnly = True
        Me.txtFilerAddressLine2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressLine2.Size = New System.Drawing.Size(550, 19)
        Me.txtFilerAddressLine2.TabIndex = 227
        Me.txtFilerAddressLine2.TabStop = False
        '
        'txtFilerAddressLine1
        '
        Me.txtFilerAddressLine1.AcceptsReturn = True
        Me.txtFilerAddressLine1.BackColor = System.Drawing.Color.White
        Me.txtFilerAddressLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerAddressLine1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerAddressLine1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txtFilerAddressLine1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerAddressLine1.Location = New System.Drawing.Point(23, 106)
        Me.txtFilerAddressLine1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtFilerAddressLine1.MaxLength = 0
        Me.txtFilerAddressLine1.Name = "txtFilerAddressLine1"
        Me.txtFilerAddressLine1.ReadOnly = True
        Me.txtFilerAddressLine1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerAddressLine1.Size = New System.Drawing.Size(550, 19)
        Me.txtFilerAddressLine1.TabIndex = 226
        Me.txtFilerAddressLine1.TabStop = False
        '
        'lbAddress
        '
        Me.lbAddress.AutoSize = True
        Me.lbAddress.BackColor = System.Drawing.Color.Transparent
        Me.lbAddress.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbAddress.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbAddress.Location = New System.Drawing.Point(19, 82)
        Me.lbAddress.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbAddress.Name = "lbAddress"
        Me.lbAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbAddress.Size = New System.Drawing.Size(282, 16)
        Me.lbAddress.TabIndex = 225
        Me.lbAddress.Text = "Street address (including room or suite number)"
        '
        'txtFilerEntityName1
        '
        Me.txtFilerEntityName1.AcceptsReturn = True
        Me.txtFilerEntityName1.BackColor = System.Drawing.Color.White
        Me.txtFilerEntityName1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFilerEntityName1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFilerEntityName1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txtFilerEntityName1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFilerEntityName1.Location = New System.Drawing.Point(23, 29)
        Me.txtFilerEntityName1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtFilerEntityName1.MaxLength = 0
        Me.txtFilerEntityName1.Name = "txtFilerEntityName1"
        Me.txtFilerEntityName1.ReadOnly = True
        Me.txtFilerEntityName1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFilerEntityName1.Size = New System.Drawing.Size(550, 19)
        Me.txtFilerEntityName1.TabIndex = 224
        Me.txtFilerEntityName1.TabStop = False
        '
        'lbFilerName
        '
        Me.lbFilerName.AutoSize = True
        Me.lbFilerName.BackColor = System.Drawing.Color.Transparent
        Me.lbFilerName.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbFilerName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbFilerName.Location = New System.Drawing.Point(19, 5)
        Me.lbFilerName.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbFilerName.Name = "lbFilerName"
        Me.lbFilerName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbFilerName.Size = New System.Drawing.Size(90, 16)
        Me.lbFilerName.TabIndex = 223
        Me.lbFilerName.Text = "FILER'S name"
        '
        'Panel23
        '
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.Panel63)
        Me.Panel23.Controls.Add(Me.Panel62)
        Me.Panel23.Controls.Add(Me.Panel27)
        Me.Panel23.Controls.Add(Me.Panel37)
        Me.Panel23.Controls.Add(Me.Panel46)
        Me.Panel23.Controls.Add(Me.Panel55)
        Me.Panel23.Controls.Add(Me.Panel64)
        Me.Panel23.Controls.Add(Me.Panel61)
        Me.Panel23.Controls.Add(Me.Panel36)
        Me.Panel23.Controls.Add(Me.Panel38)
        Me.Panel23.Controls.Add(Me.Panel39)
        Me.Panel23.Controls.Add(Me.Panel47)
        Me.Panel23.Controls.Add(Me.Panel52)
        Me.Panel23.Controls.Add(Me.Panel53)
        Me.Panel23.Controls.Add(Me.Panel54)
        Me.Panel23.Controls.Add(Me.Panel56)
        Me.Panel23.Controls.Add(Me.Panel57)
        Me.Panel23.Controls.Add(Me.Panel58)
        Me.Panel23.Controls.Add(Me.Panel59)
        Me.Panel23.Controls.Add(Me.Panel60)
        Me.Panel23.Controls.Add(Me.Panel35)
        Me.Panel23.Controls.Add(Me.Panel48)
        Me.Panel23.Controls.Add(Me.Panel40)
        Me.Panel23.Controls.Add(Me.Panel51)
        Me.Panel23.Controls.Add(Me.Panel49)
        Me.Panel23.Controls.Add(Me.Panel50)
        Me.Panel23.Controls.Add(Me.Panel41)
        Me.Panel23.Controls.Add(Me.Panel42)
        Me.Panel23.Controls.Add(Me.Panel43)
        Me.Panel23.Controls.Add(Me.Panel44)
        Me.Panel23.Controls.Add(Me.Panel45)
        Me.Panel23.Controls.Add(Me.Panel34)
        Me.Panel23.Controls.Add(Me.Panel33)
        Me.Panel23.Controls.Add(Me.Panel32)
        Me.Panel23.Controls.Add(Me.Panel31)
        Me.Panel23.Controls.Add(Me.Panel30)
        Me.Panel23.Controls.Add(Me.Panel28)
        Me.Panel23.Controls.Add(Me.Panel26)
        Me.Panel23.Controls.Add(Me.Panel25)
        Me.Panel23.Controls.Add(Me.Panel24)
        Me.Panel23.Controls.Add(Me.Panel29)
        Me.Panel23.Location = New System.Drawing.Point(-1, 409)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(1004, 310)
        Me.Panel23.TabIndex = 166
        '
        'Panel63
        '
        Me.Panel63.BackColor = System.Drawing.Color.Red
        Me.Panel63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel63.Location = New System.Drawing.Point(707, 80)
        Me.Panel63.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel63.Name = "Panel63"
        Me.Panel63.Size = New System.Drawing.Size(60, 78)
        Me.Panel63.TabIndex = 250
        '
        'Panel62
        '
        Me.Panel62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel62.Controls.Add(Me.Label67)
        Me.Panel62.Controls.Add(Me.IrsFormData1099LS)
        Me.Panel62.Controls.Add(Me.Label54)
        Me.Panel62.Location = New System.Drawing.Point(-1, 158)
        Me.Panel62.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(60, 76)
        Me.Panel62.TabIndex = 249
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Arial", 7.2000003!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label67.Location = New System.Drawing.Point(0, 19)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label67.Size = New System.Drawing.Size(57, 17)
        Me.Label67.TabIndex = 228
        Me.Label67.Text = "16"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1099LS
        '
        Me.IrsFormData1099LS.AutoSize = True
        Me.IrsFormData1099LS.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1099LS.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1099LS.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1099LS.Name = "IrsFormData1099LS"
        Me.IrsFormData1099LS.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1099LS.TabIndex = 227
        Me.IrsFormData1099LS.TabStop = False
        Me.IrsFormData1099LS.UseVisualStyleBackColor = True
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Arial", 7.2000003!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label54.Location = New System.Drawing.Point(0, 1)
        Me.Label54.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(57, 17)
        Me.Label54.TabIndex = 226
        Me.Label54.Text = "1099-LS"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel27
        '
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.Label10)
        Me.Panel27.Controls.Add(Me.Label18)
        Me.Panel27.Controls.Add(Me.txtFederal)
        Me.Panel27.Controls.Add(Me.lbFedTax)
        Me.Panel27.Location = New System.Drawing.Point(551, -1)
        Me.Panel27.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(203, 54)
        Me.Panel27.TabIndex = 3
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(0, 1)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(19, 21)
        Me.Label10.TabIndex = 556
        Me.Label10.Text = "4"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
