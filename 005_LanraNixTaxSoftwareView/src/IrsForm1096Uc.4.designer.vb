Partial Class IrsForm1096Uc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.IrsFormDataW2g.UseVisualStyleBackColor = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(0, 1)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(57, 17)
        Me.Label22.TabIndex = 226
        Me.Label22.Text = "W-2G"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel30
        '
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.Label57)
        Me.Panel30.Location = New System.Drawing.Point(551, 52)
        Me.Panel30.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(452, 30)
        Me.Panel30.TabIndex = 6
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Red
        Me.Label57.Font = New System.Drawing.Font("Arial Narrow", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Location = New System.Drawing.Point(0, 0)
        Me.Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(452, 29)
        Me.Label57.TabIndex = 229
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel28
        '
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.Label11)
        Me.Panel28.Controls.Add(Me.txtTotalAmout)
        Me.Panel28.Controls.Add(Me.lbTotalAmount)
        Me.Panel28.Controls.Add(Me.Label53)
        Me.Panel28.Location = New System.Drawing.Point(752, -1)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(252, 54)
        Me.Panel28.TabIndex = 4
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(1, 1)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(19, 21)
        Me.Label11.TabIndex = 556
        Me.Label11.Text = "5"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTotalAmout
        '
        Me.txtTotalAmout.AcceptsReturn = True
        Me.txtTotalAmout.BackColor = System.Drawing.Color.White
        Me.txtTotalAmout.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalAmout.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalAmout.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.txtTotalAmout.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTotalAmout.Location = New System.Drawing.Point(24, 26)
        Me.txtTotalAmout.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTotalAmout.MaxLength = 13
        Me.txtTotalAmout.Name = "txtTotalAmout"
        Me.txtTotalAmout.ReadOnly = True
        Me.txtTotalAmout.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTotalAmout.Size = New System.Drawing.Size(200, 19)
        Me.txtTotalAmout.TabIndex = 473
        Me.txtTotalAmout.TabStop = False
        Me.txtTotalAmout.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbTotalAmount
        '
        Me.lbTotalAmount.AutoSize = True
        Me.lbTotalAmount.BackColor = System.Drawing.Color.Transparent
        Me.lbTotalAmount.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbTotalAmount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbTotalAmount.Location = New System.Drawing.Point(19, 1)
        Me.lbTotalAmount.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbTotalAmount.Name = "lbTotalAmount"
        Me.lbTotalAmount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbTotalAmount.Size = New System.Drawing.Size(250, 16)
        Me.lbTotalAmount.TabIndex = 472
        Me.lbTotalAmount.Text = "Total amount reported with this Form 1096"
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(4, 29)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(19, 21)
        Me.Label53.TabIndex = 474
        Me.Label53.Text = "$"
        '
        'Panel26
        '
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Controls.Add(Me.Label5)
        Me.Panel26.Controls.Add(Me.txtTotalForm)
        Me.Panel26.Controls.Add(Me.lbTotalForms)
        Me.Panel26.Location = New System.Drawing.Point(396, -1)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(157, 54)
        Me.Panel26.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(0, 1)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(19, 21)
        Me.Label5.TabIndex = 556
        Me.Label5.Text = "3"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTotalForm
        '
        Me.txtTotalForm.AcceptsReturn = True
        Me.txtTotalForm.BackColor = System.Drawing.Color.White
        Me.txtTotalForm.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalForm.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalForm.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.txtTotalForm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTotalForm.Location = New System.Drawing.Point(13, 26)
        Me.txtTotalForm.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTotalForm.MaxLength = 13
        Me.txtTotalForm.Name = "txtTotalForm"
        Me.txtTotalForm.ReadOnly = True
        Me.txtTotalForm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTotalForm.Size = New System.Drawing.Size(130, 19)
        Me.txtTotalForm.TabIndex = 469
        Me.txtTotalForm.TabStop = False
        Me.txtTotalForm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbTotalForms
        '
        Me.lbTotalForms.AutoSize = True
        Me.lbTotalForms.BackColor = System.Drawing.Color.Transparent
        Me.lbTotalForms.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbTotalForms.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbTotalForms.Location = New System.Drawing.Point(19, 1)
        Me.lbTotalForms.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbTotalForms.Name = "lbTotalForms"
        Me.lbTotalForms.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbTotalForms.Size = New System.Drawing.Size(131, 16)
        Me.lbTotalForms.TabIndex = 468
        Me.lbTotalForms.Text = "Total number of forms"
        '
        'Panel25
        '
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.Label4)
        Me.Panel25.Controls.Add(Me.txtSSN)
        Me.Panel25.Controls.Add(Me.lbSSN)
        Me.Panel25.Location = New System.Drawing.Point(197, -1)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(200, 54)
        Me.Panel25.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(0, 1)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(19, 21)
        Me.Label4.TabIndex = 556
        Me.Label4.Text = "2"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtSSN
        '
        Me.txtSSN.AcceptsReturn = True
        Me.txtSSN.BackColor = System.Drawing.Color.White
        Me.txtSSN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSSN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSSN.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.txtSSN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSSN.Location = New System.Drawing.Point(12, 26)
        Me.txtSSN.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtSSN.MaxLength = 13
        Me.txtSSN.Name = "txtSSN"
        Me.txtSSN.ReadOnly = True
        Me.txtSSN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSSN.Size = New System.Drawing.Size(165, 19)
        Me.txtSSN.TabIndex = 467
        Me.txtSSN.TabStop = False
        Me.txtSSN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbSSN
        '
        Me.lbSSN.AutoSize = True
        Me.lbSSN.BackColor = System.Drawing.Color.Transparent
        Me.lbSSN.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbSSN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbSSN.Location = New System.Drawing.Point(19, 1)
        Me.lbSSN.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbSSN.Name = "lbSSN"
        Me.lbSSN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbSSN.Size = New System.Drawing.Size(140, 16)
        Me.lbSSN.TabIndex = 466
        Me.lbSSN.Text = "Social security number"
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.Label1)
        Me.Panel24.Controls.Add(Me.txtTaxpayerNo)
        Me.Panel24.Controls.Add(Me.lbEIN)
        Me.Panel24.Location = New System.Drawing.Point(-1, -1)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(200, 54)
        Me.Panel24.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(0, 1)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(19, 21)
        Me.Label1.TabIndex = 556
        Me.Label1.Text = "1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTaxpayerNo
        '
        Me.txtTaxpayerNo.AcceptsReturn = True
        Me.txtTaxpayerNo.BackColor = System.Drawing.Color.White
        Me.txtTaxpayerNo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTaxpayerNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTaxpayerNo.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.txtTaxpayerNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTaxpayerNo.Location = New System.Drawing.Point(12, 26)
        Me.txtTaxpayerNo.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtTaxpayerNo.MaxLength = 13
        Me.txtTaxpayerNo.Name = "txtTaxpayerNo"
        Me.txtTaxpayerNo.ReadOnly = True
        Me.txtTaxpayerNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTaxpayerNo.Size = New System.Drawing.Size(165, 19)
        Me.txtTaxpayerNo.TabIndex = 465
        Me.txtTaxpayerNo.TabStop = False
        Me.txtTaxpayerNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbEIN
        '
        Me.lbEIN.AutoSize = True
        Me.lbEIN.BackColor = System.Drawing.Color.Transparent
        Me.lbEIN.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbEIN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbEIN.Location = New System.Drawing.Point(19, 0)
        Me.lbEIN.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbEIN.Name = "lbEIN"
        Me.lbEIN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbEIN.Size = New System.Drawing.Size(185, 16)
        Me.lbEIN.TabIndex = 464
        Me.lbEIN.Text = "Employer identification number"
        '
        'Panel29
        '
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.Label12)
        Me.Panel29.Controls.Add(Me.Label20)
        Me.Panel29.Location = New System.Drawing.Point(-1, 52)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(553, 30)
        Me.Panel29.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(0, 5)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(19, 21)
        Me.Label12.TabIndex = 556
        Me.Label12.Text = "6"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(19, 4)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(476, 17)
        Me.Label20.TabIndex = 465
        Me.Label20.Text = "Enter an ""X"" in only one box below to indicate the type of form being filed."
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.txtFaxNum)
        Me.Panel22.Controls.Add(Me.lbFax)
        Me.Panel22.Location = New System.Drawing.Point(396, 358)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(258, 54)
        Me.Panel22.TabIndex = 170
        '
        'txtFaxNum
        '
        Me.txtFaxNum.AcceptsReturn = True
        Me.txtFaxNum.BackColor = System.Drawing.Color.White
        Me.txtFaxNum.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFaxNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFaxNum.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txtFaxNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFaxNum.Location = New System.Drawing.Point(9, 26)
        Me.txtFaxNum.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtFaxNum.MaxLength = 14
        Me.txtFaxNum.Name = "txtFaxNum"
        Me.txtFaxNum.ReadOnly = True
        Me.txtFaxNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFaxNum.Size = New System.Drawing.Size(213, 19)
        Me.txtFaxNum.TabIndex = 226
        Me.txtFaxNum.TabStop = False
        '
        'lbFax
        '
        Me.lbFax.AutoSize = True
        Me.lbFax.BackColor = System.Drawing.Color.Transparent
        Me.lbFax.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbFax.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbFax.Location = New System.Drawing.Point(5, 2)
        Me.lbFax.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbFax.Name = "lbFax"
        Me.lbFax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbFax.Size = New System.Drawing.Size(76, 16)
        Me.lbFax.TabIndex = 225
        Me.lbFax.Text = "Fax number"
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.txtEmailAddress)
        Me.Panel18.Controls.Add(Me.lbEmail)
        Me.Panel18.Location = New System.Drawing.Point(-1, 358)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(398, 54)
        Me.Panel18.TabIndex = 168
        '
        'txtEmailAddress
        '
        Me.txtEmailAddress.AcceptsReturn = True
        Me.txtEmailAddress.BackColor = System.Drawing.Color.White
        Me.txtEmailAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEmailAddress.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEmailAddress.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txtEmailAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEmailAddress.Location = New System.Drawing.Point(9, 26)
        Me.txtEmailAddress.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtEmailAddress.MaxLength = 0
        Me.txtEmailAddress.Name = "txtEmailAddress"
        Me.txtEmailAddress.ReadOnly = True
        Me.txtEmailAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEmailAddress.Size = New System.Drawing.Size(350, 19)
        Me.txtEmailAddress.TabIndex = 228
        Me.txtEmailAddress.TabStop = False
        '
        'lbEmail
        '
        Me.lbEmail.AutoSize = True
        Me.lbEmail.BackColor = System.Drawing.Color.Transparent
        Me.lbEmail.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbEmail.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbEmail.Location = New System.Drawing.Point(5, 2)
        Me.lbEmail.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbEmail.Name = "lbEmail"
        Me.lbEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbEmail.Size = New System.Drawing.Size(90, 16)
        Me.lbEmail.TabIndex = 227
        Me.lbEmail.Text = "Email address"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Location = New System.Drawing.Point(5, 12)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(174, 91)
        Me.Panel3.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(3, 50)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(168, 35)
        Me.Label6.TabIndex = 386
        Me.Label6.Text = "Department of the Treasury Internal Revenue Service"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(3, 18)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(44, 21)
        Me.Label3.TabIndex = 361
        Me.Label3.Text = "Form"
        '
        'lblInstruction
        '
        Me.lblInstruction.AutoSize = True
        Me.lblInstruction.BackColor = System.Drawing.Color.Transparent
        Me.lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInstruction.Font = New System.Drawing.Font("Arial", 10.8!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point)
        Me.lblInstruction.ForeColor = System.Drawing.Color.Blue
        Me.lblInstruction.Location = New System.Drawing.Point(3, 744)
        Me.lblInstruction.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblInstruction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInstruction.Size = New System.Drawing.Size(264, 21)
        Me.lblInstruction.TabIndex = 467
        Me.lblInstruction.Text = "Official 1096  IRS Instructions"
        '
        'Panel20
        '
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label85)
        Me.Panel20.Controls.Add(Me.IrsFormData5498Sa)
        Me.Panel20.Controls.Add(Me.Label86)
        Me.Panel20.Location = New System.Drawing.Point(5, 656)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(60, 76)
        Me.Panel20.TabIndex = 468
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label85.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label85.Location = New System.Drawing.Point(0, 19)
        Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label85.Size = New System.Drawing.Size(57, 17)
        Me.Label85.TabIndex = 229
        Me.Label85.Text = "27"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData5498Sa
        '
        Me.IrsFormData5498Sa.AutoSize = True
        Me.IrsFormData5498Sa.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData5498Sa.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData5498Sa.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData5498Sa.Name = "IrsFormData5498Sa"
        Me.IrsFormData5498Sa.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData5498Sa.TabIndex = 228
        Me.IrsFormData5498Sa.TabStop = False
        Me.IrsFormData5498Sa.UseVisualStyleBackColor = True
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label86.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label86.Location = New System.Drawing.Point(0, 1)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label86.Size = New System.Drawing.Size(57, 17)
        Me.Label86.TabIndex = 227
        Me.Label86.Text = "5498-SA"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PanelAll
        '
        Me.PanelAll.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelAll.Location = New System.Drawing.Point(6, 506)
        Me.PanelAll.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.PanelAll.Name = "PanelAll"
        Me.PanelAll.Size = New System.Drawing.Size(1003, 226)
        Me.PanelAll.TabIndex = 249
        '
        'IrsForm1096Uc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.lblInstruction)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelAll)
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "IrsForm1096Uc"
        Me.Size = New System.Drawing.Size(1014, 775)
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel62.ResumeLayout(False)
        Me.Panel62.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        Me.Panel46.ResumeLayout(False)
        Me.Panel46.PerformLayout()
        Me.Panel55.ResumeLayout(False)
        Me.Panel55.PerformLayout()
        Me.Panel64.ResumeLayout(False)
        Me.Panel64.PerformLayout()
        Me.Panel61.ResumeLayout(False)
        Me.Panel61.PerformLayout()
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Panel38.ResumeLayout(False)
        Me.Panel38.PerformLayout()
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        Me.Panel47.ResumeLayout(False)
        Me.Panel47.PerformLayout()
        Me.Panel52.ResumeLayout(False)
        Me.Panel52.PerformLayout()
        Me.Panel53.ResumeLayout(False)
        Me.Panel53.PerformLayout()
        Me.Panel54.ResumeLayout(False)
        Me.Panel54.PerformLayout()
        Me.Panel56.ResumeLayout(False)
        Me.Panel56.PerformLayout()
        Me.Panel57.ResumeLayout(False)
        Me.Panel57.PerformLayout()
        Me.Panel58.ResumeLayout(False)
        Me.Panel58.PerformLayout()
        Me.Panel59.ResumeLayout(False)
        Me.Panel59.PerformLayout()
        Me.Panel60.ResumeLayout(False)
        Me.Panel60.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.Panel48.ResumeLayout(False)
        Me.Panel48.PerformLayout()
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        Me.Panel51.ResumeLayout(False)
        Me.Panel51.PerformLayout()
        Me.Panel49.ResumeLayout(False)
        Me.Panel49.PerformLayout()
        Me.Panel50.ResumeLayout(False)
        Me.Panel50.PerformLayout()
        Me.Panel41.ResumeLayout(False)
        Me.Panel41.PerformLayout()
        Me.Panel42.ResumeLayout(False)
        Me.Panel42.PerformLayout()
        Me.Panel43.ResumeLayout(False)
        Me.Panel43.PerformLayout()
        Me.Panel44.ResumeLayout(False)
        Me.Panel44.PerformLayout()
        Me.Panel45.ResumeLayout(False)
        Me.Panel45.PerformLayout()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel26.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.Panel29.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
