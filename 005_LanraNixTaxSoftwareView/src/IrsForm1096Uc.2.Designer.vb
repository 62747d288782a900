Partial Class IrsForm1096Uc
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()

        Me.Label18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(3, 29)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(19, 21)
        Me.Label18.TabIndex = 475
        Me.Label18.Text = "$"
        '
        'txtFederal
        '
        Me.txtFederal.AcceptsReturn = True
        Me.txtFederal.BackColor = System.Drawing.Color.White
        Me.txtFederal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFederal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFederal.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.txtFederal.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFederal.Location = New System.Drawing.Point(23, 26)
        Me.txtFederal.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.txtFederal.MaxLength = 13
        Me.txtFederal.Name = "txtFederal"
        Me.txtFederal.ReadOnly = True
        Me.txtFederal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFederal.Size = New System.Drawing.Size(167, 19)
        Me.txtFederal.TabIndex = 471
        Me.txtFederal.TabStop = False
        Me.txtFederal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbFedTax
        '
        Me.lbFedTax.AutoSize = True
        Me.lbFedTax.BackColor = System.Drawing.Color.Transparent
        Me.lbFedTax.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbFedTax.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbFedTax.Location = New System.Drawing.Point(19, 1)
        Me.lbFedTax.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbFedTax.Name = "lbFedTax"
        Me.lbFedTax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbFedTax.Size = New System.Drawing.Size(169, 16)
        Me.lbFedTax.TabIndex = 470
        Me.lbFedTax.Text = "Federal income tax withheld"
        '
        'Panel37
        '
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel37.Controls.Add(Me.Label76)
        Me.Panel37.Controls.Add(Me.IrsFormData1099S)
        Me.Panel37.Controls.Add(Me.Label28)
        Me.Panel37.Location = New System.Drawing.Point(530, 158)
        Me.Panel37.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(60, 76)
        Me.Panel37.TabIndex = 235
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label76.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label76.Location = New System.Drawing.Point(0, 19)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label76.Size = New System.Drawing.Size(57, 17)
        Me.Label76.TabIndex = 229
        Me.Label76.Text = "75"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1099S
        '
        Me.IrsFormData1099S.AutoSize = True
        Me.IrsFormData1099S.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1099S.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1099S.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1099S.Name = "IrsFormData1099S"
        Me.IrsFormData1099S.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1099S.TabIndex = 228
        Me.IrsFormData1099S.TabStop = False
        Me.IrsFormData1099S.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(0, 1)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(57, 17)
        Me.Label28.TabIndex = 227
        Me.Label28.Text = "1099-S"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel46
        '
        Me.Panel46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel46.Controls.Add(Me.Label78)
        Me.Panel46.Controls.Add(Me.IrsFormData1099SB)
        Me.Panel46.Controls.Add(Me.Label7)
        Me.Panel46.Location = New System.Drawing.Point(648, 158)
        Me.Panel46.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(60, 76)
        Me.Panel46.TabIndex = 237
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label78.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Location = New System.Drawing.Point(0, 19)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label78.Size = New System.Drawing.Size(57, 17)
        Me.Label78.TabIndex = 229
        Me.Label78.Text = "43"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1099SB
        '
        Me.IrsFormData1099SB.AutoSize = True
        Me.IrsFormData1099SB.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1099SB.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1099SB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1099SB.Name = "IrsFormData1099SB"
        Me.IrsFormData1099SB.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1099SB.TabIndex = 228
        Me.IrsFormData1099SB.TabStop = False
        Me.IrsFormData1099SB.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(0, 1)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(57, 17)
        Me.Label7.TabIndex = 227
        Me.Label7.Text = "1099-SB"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel55
        '
        Me.Panel55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel55.Controls.Add(Me.Label73)
        Me.Panel55.Controls.Add(Me.IrsFormData1099Q)
        Me.Panel55.Controls.Add(Me.Label48)
        Me.Panel55.Location = New System.Drawing.Point(353, 158)
        Me.Panel55.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(59, 76)
        Me.Panel55.TabIndex = 242
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label73.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Location = New System.Drawing.Point(0, 19)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label73.Size = New System.Drawing.Size(57, 17)
        Me.Label73.TabIndex = 229
        Me.Label73.Text = "31"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1099Q
        '
        Me.IrsFormData1099Q.AutoSize = True
        Me.IrsFormData1099Q.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1099Q.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1099Q.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1099Q.Name = "IrsFormData1099Q"
        Me.IrsFormData1099Q.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1099Q.TabIndex = 228
        Me.IrsFormData1099Q.TabStop = False
        Me.IrsFormData1099Q.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(0, 1)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(57, 17)
        Me.Label48.TabIndex = 227
        Me.Label48.Text = "1099-Q"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel64
        '
        Me.Panel64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel64.Controls.Add(Me.Label21)
        Me.Panel64.Controls.Add(Me.IrsFormData1098F)
        Me.Panel64.Controls.Add(Me.Label56)
        Me.Panel64.Location = New System.Drawing.Point(294, 81)
        Me.Panel64.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel64.Name = "Panel64"
        Me.Panel64.Size = New System.Drawing.Size(60, 77)
        Me.Panel64.TabIndex = 248
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(0, 19)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(57, 17)
        Me.Label21.TabIndex = 228
        Me.Label21.Text = "03"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1098F
        '
        Me.IrsFormData1098F.AutoSize = True
        Me.IrsFormData1098F.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1098F.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1098F.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1098F.Name = "IrsFormData1098F"
        Me.IrsFormData1098F.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1098F.TabIndex = 227
        Me.IrsFormData1098F.TabStop = False
        Me.IrsFormData1098F.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(0, 1)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(57, 17)
        Me.Label56.TabIndex = 226
        Me.Label56.Text = "1098-F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel61
        '
        Me.Panel61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel61.Controls.Add(Me.Label77)
        Me.Panel61.Controls.Add(Me.IrsFormData1099Sa)
        Me.Panel61.Controls.Add(Me.Label29)
        Me.Panel61.Location = New System.Drawing.Point(589, 158)
        Me.Panel61.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel61.Name = "Panel61"
        Me.Panel61.Size = New System.Drawing.Size(60, 76)
        Me.Panel61.TabIndex = 247
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label77.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label77.Location = New System.Drawing.Point(0, 19)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label77.Size = New System.Drawing.Size(57, 17)
        Me.Label77.TabIndex = 229
        Me.Label77.Text = "94"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1099Sa
        '
        Me.IrsFormData1099Sa.AutoSize = True
        Me.IrsFormData1099Sa.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1099Sa.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1099Sa.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1099Sa.Name = "IrsFormData1099Sa"
        Me.IrsFormData1099Sa.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1099Sa.TabIndex = 228
        Me.IrsFormData1099Sa.TabStop = False
        Me.IrsFormData1099Sa.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(0, 1)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(57, 17)
        Me.Label29.TabIndex = 227
        Me.Label29.Text = "1099-SA"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel36
        '
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel36.Controls.Add(Me.Label75)
        Me.Panel36.Controls.Add(Me.IrsFormData1099R)
        Me.Panel36.Controls.Add(Me.Label31)
        Me.Panel36.Location = New System.Drawing.Point(471, 158)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(60, 76)
        Me.Panel36.TabIndex = 245
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label75.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label75.Location = New System.Drawing.Point(0, 19)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label75.Size = New System.Drawing.Size(57, 17)
        Me.Label75.TabIndex = 229
        Me.Label75.Text = "98"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1099R
        '
        Me.IrsFormData1099R.AutoSize = True
        Me.IrsFormData1099R.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1099R.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1099R.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1099R.Name = "IrsFormData1099R"
        Me.IrsFormData1099R.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1099R.TabIndex = 228
        Me.IrsFormData1099R.TabStop = False
        Me.IrsFormData1099R.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(0, 1)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(57, 17)
        Me.Label31.TabIndex = 227
        Me.Label31.Text = "1099-R"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel38
        '
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel38.Controls.Add(Me.Label80)
        Me.Panel38.Controls.Add(Me.IrsFormData3922)
        Me.Panel38.Controls.Add(Me.Label39)
        Me.Panel38.Location = New System.Drawing.Point(766, 158)
        Me.Panel38.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(60, 76)
        Me.Panel38.TabIndex = 236
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label80.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label80.Location = New System.Drawing.Point(0, 19)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label80.Size = New System.Drawing.Size(57, 17)
        Me.Label80.TabIndex = 229
        Me.Label80.Text = "26"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData3922
        '
        Me.IrsFormData3922.AutoSize = True
        Me.IrsFormData3922.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData3922.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData3922.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData3922.Name = "IrsFormData3922"
        Me.IrsFormData3922.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData3922.TabIndex = 228
        Me.IrsFormData3922.TabStop = False
        Me.IrsFormData3922.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(0, 1)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(57, 17)
        Me.Label39.TabIndex = 227
        Me.Label39.Text = "3922"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel39
        '
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel39.Controls.Add(Me.Label74)
        Me.Panel39.Controls.Add(Me.IrsFormData1099QA)
        Me.Panel39.Controls.Add(Me.Label47)
        Me.Panel39.Location = New System.Drawing.Point(412, 158)
        Me.Panel39.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(60, 76)
        Me.Panel39.TabIndex = 244
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label74.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label74.Location = New System.Drawing.Point(0, 19)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label74.Size = New System.Drawing.Size(57, 17)
        Me.Label74.TabIndex = 229
        Me.Label74.Text = "1A"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1099QA
        '
        Me.IrsFormData1099QA.AutoSize = True
        Me.IrsFormData1099QA.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1099QA.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1099QA.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1099QA.Name = "IrsFormData1099QA"
        Me.IrsFormData1099QA.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1099QA.TabIndex = 228
        Me.IrsFormData1099QA.TabStop = False
        Me.IrsFormData1099QA.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(0, 1)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(57, 17)
        Me.Label47.TabIndex = 227
        Me.Label47.Text = "1099-QA"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel47
        '
        Me.Panel47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel47.Controls.Add(Me.Label79)
        Me.Panel47.Controls.Add(Me.IrsFormData3921)
        Me.Panel47.Controls.Add(Me.Label38)
        Me.Panel47.Location = New System.Drawing.Point(707, 158)
        Me.Panel47.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(60, 76)
        Me.Panel47.TabIndex = 238
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label79.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.Location = New System.Drawing.Point(0, 19)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label79.Size = New System.Drawing.Size(57, 17)
        Me.Label79.TabIndex = 229
        Me.Label79.Text = "25"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData3921
        '
        Me.IrsFormData3921.AutoSize = True
        Me.IrsFormData3921.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData3921.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData3921.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData3921.Name = "IrsFormData3921"
        Me.IrsFormData3921.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData3921.TabIndex = 228
        Me.IrsFormData3921.TabStop = False
        Me.IrsFormData3921.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(0, 1)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(57, 17)
        Me.Label38.TabIndex = 227
        Me.Label38.Text = "3921"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel52
        '
        Me.Panel52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel52.Controls.Add(Me.Label81)
        Me.Panel52.Controls.Add(Me.Label30)
        Me.Panel52.Controls.Add(Me.IrsFormData5498)
        Me.Panel52.Location = New System.Drawing.Point(825, 158)
        Me.Panel52.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(60, 76)
        Me.Panel52.TabIndex = 239
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label81.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label81.Location = New System.Drawing.Point(0, 19)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label81.Size = New System.Drawing.Size(57, 17)
        Me.Label81.TabIndex = 230
        Me.Label81.Text = "28"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(0, 1)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(57, 17)
        Me.Label30.TabIndex = 229
        Me.Label30.Text = "5498"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData5498
        '
        Me.IrsFormData5498.AutoSize = True
        Me.IrsFormData5498.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData5498.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData5498.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData5498.Name = "IrsFormData5498"
        Me.IrsFormData5498.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData5498.TabIndex = 228
        Me.IrsFormData5498.TabStop = False
        Me.IrsFormData5498.UseVisualStyleBackColor = True
        '
        'Panel53
        '
        Me.Panel53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel53.Controls.Add(Me.Label82)
        Me.Panel53.Controls.Add(Me.IrsFormData5498Esa)
        Me.Panel53.Controls.Add(Me.Label44)
        Me.Panel53.Location = New System.Drawing.Point(884, 158)
        Me.Panel53.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(60, 76)
        Me.Panel53.TabIndex = 240
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label82.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label82.Location = New System.Drawing.Point(0, 19)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label82.Size = New System.Drawing.Size(57, 17)
        Me.Label82.TabIndex = 229
        Me.Label82.Text = "72"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData5498Esa
        '
        Me.IrsFormData5498Esa.AutoSize = True
        Me.IrsFormData5498Esa.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData5498Esa.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData5498Esa.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData5498Esa.Name = "IrsFormData5498Esa"
        Me.IrsFormData5498Esa.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData5498Esa.TabIndex = 228
        Me.IrsFormData5498Esa.TabStop = False
        Me.IrsFormData5498Esa.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label44.Location = New System.Drawing.Point(0, 1)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(57, 17)
        Me.Label44.TabIndex = 227
        Me.Label44.Text = "5498-ESA"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel54
        '
        Me.Panel54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel54.Controls.Add(Me.Label83)
        Me.Panel54.Controls.Add(Me.IrsFormData5498QA)
        Me.Panel54.Controls.Add(Me.Label45)
        Me.Panel54.Location = New System.Drawing.Point(943, 158)
        Me.Panel54.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(61, 76)
        Me.Panel54.TabIndex = 241
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label83.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label83.Location = New System.Drawing.Point(0, 19)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label83.Size = New System.Drawing.Size(57, 17)
        Me.Label83.TabIndex = 229
        Me.Label83.Text = "2A"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData5498QA
        '
        Me.IrsFormData5498QA.AutoSize = True
        Me.IrsFormData5498QA.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData5498QA.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData5498QA.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData5498QA.Name = "IrsFormData5498QA"
        Me.IrsFormData5498QA.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData5498QA.TabIndex = 228
        Me.IrsFormData5498QA.TabStop = False
        Me.IrsFormData5498QA.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(0, 1)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(57, 17)
        Me.Label45.TabIndex = 227
        Me.Label45.Text = "5498-QA"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel56
        '
        Me.Panel56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel56.Controls.Add(Me.Label72)
        Me.Panel56.Controls.Add(Me.IrsFormData1099Patr)
        Me.Panel56.Controls.Add(Me.Label49)
        Me.Panel56.Location = New System.Drawing.Point(294, 158)
        Me.Panel56.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(60, 76)
        Me.Panel56.TabIndex = 243
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.Location = New System.Drawing.Point(0, 19)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label72.Size = New System.Drawing.Size(57, 17)
        Me.Label72.TabIndex = 229
        Me.Label72.Text = "97"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1099Patr
        '
        Me.IrsFormData1099Patr.AutoSize = True
        Me.IrsFormData1099Patr.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1099Patr.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1099Patr.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1099Patr.Name = "IrsFormData1099Patr"
        Me.IrsFormData1099Patr.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1099Patr.TabIndex = 228
        Me.IrsFormData1099Patr.TabStop = False
        Me.IrsFormData1099Patr.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(-4, 1)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(64, 17)
        Me.Label49.TabIndex = 227
        Me.Label49.Text = "1099-PATR"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel57
        '
        Me.Panel57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel57.Controls.Add(Me.Label71)
        Me.Panel57.Controls.Add(Me.IrsFormData1099Oid)
        Me.Panel57.Controls.Add(Me.Label50)
        Me.Panel57.Location = New System.Drawing.Point(235, 158)
        Me.Panel57.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(60, 76)
        Me.Panel57.TabIndex = 234
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label71.Location = New System.Drawing.Point(0, 19)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label71.Size = New System.Drawing.Size(57, 17)
        Me.Label71.TabIndex = 229
        Me.Label71.Text = "96"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1099Oid
        '
        Me.IrsFormData1099Oid.AutoSize = True
        Me.IrsFormData1099Oid.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1099Oid.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1099Oid.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1099Oid.Name = "IrsFormData1099Oid"
        Me.IrsFormData1099Oid.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1099Oid.TabIndex = 228
        Me.IrsFormData1099Oid.TabStop = False
        Me.IrsFormData1099Oid.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label50.Location = New System.Drawing.Point(0, 1)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(57, 17)
        Me.Label50.TabIndex = 227
        Me.Label50.Text = "1099-OID"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel58
        '
        Me.Panel58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel58.Controls.Add(Me.Label70)
        Me.Panel58.Controls.Add(Me.IrsFormData1099Nec)
        Me.Panel58.Controls.Add(Me.Label55)
        Me.Panel58.Location = New System.Drawing.Point(176, 158)
        Me.Panel58.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(60, 76)
        Me.Panel58.TabIndex = 233
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label70.Location = New System.Drawing.Point(0, 19)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label70.Size = New System.Drawing.Size(57, 17)
        Me.Label70.TabIndex = 230
        Me.Label70.Text = "71"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1099Nec
        '
        Me.IrsFormData1099Nec.AutoSize = True
        Me.IrsFormData1099Nec.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1099Nec.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1099Nec.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1099Nec.Name = "IrsFormData1099Nec"
        Me.IrsFormData1099Nec.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1099Nec.TabIndex = 229
        Me.IrsFormData1099Nec.TabStop = False
        Me.IrsFormData1099Nec.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(-1, 1)
        Me.Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(57, 17)
        Me.Label55.TabIndex = 228
        Me.Label55.Text = "1099-NEC"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel59
        '
        Me.Panel59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel59.Controls.Add(Me.Label69)
        Me.Panel59.Controls.Add(Me.IrsFormData1099Misc)
        Me.Panel59.Controls.Add(Me.Label51)
        Me.Panel59.Location = New System.Drawing.Point(117, 158)
        Me.Panel59.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel59.Name = "Panel59"
        Me.Panel59.Size = New System.Drawing.Size(60, 76)
        Me.Panel59.TabIndex = 232
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label69.Location = New System.Drawing.Point(0, 19)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub
End Class
