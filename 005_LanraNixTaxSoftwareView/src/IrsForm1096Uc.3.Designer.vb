Partial Class IrsForm1096Uc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'Label69
        '
        Me.Label69.Size = New System.Drawing.Size(57, 17)
        Me.Label69.TabIndex = 228
        Me.Label69.Text = "95"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1099Misc
        '
        Me.IrsFormData1099Misc.AutoSize = True
        Me.IrsFormData1099Misc.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1099Misc.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1099Misc.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1099Misc.Name = "IrsFormData1099Misc"
        Me.IrsFormData1099Misc.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1099Misc.TabIndex = 227
        Me.IrsFormData1099Misc.TabStop = False
        Me.IrsFormData1099Misc.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label51.Location = New System.Drawing.Point(-2, 2)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(62, 17)
        Me.Label51.TabIndex = 226
        Me.Label51.Text = "1099-MISC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel60
        '
        Me.Panel60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel60.Controls.Add(Me.Label68)
        Me.Panel60.Controls.Add(Me.IrsFormData1099Ltc)
        Me.Panel60.Controls.Add(Me.Label52)
        Me.Panel60.Location = New System.Drawing.Point(58, 158)
        Me.Panel60.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel60.Name = "Panel60"
        Me.Panel60.Size = New System.Drawing.Size(60, 76)
        Me.Panel60.TabIndex = 231
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label68.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label68.Location = New System.Drawing.Point(0, 19)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label68.Size = New System.Drawing.Size(57, 17)
        Me.Label68.TabIndex = 228
        Me.Label68.Text = "93"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1099Ltc
        '
        Me.IrsFormData1099Ltc.AutoSize = True
        Me.IrsFormData1099Ltc.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1099Ltc.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1099Ltc.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1099Ltc.Name = "IrsFormData1099Ltc"
        Me.IrsFormData1099Ltc.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1099Ltc.TabIndex = 227
        Me.IrsFormData1099Ltc.TabStop = False
        Me.IrsFormData1099Ltc.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label52.Location = New System.Drawing.Point(0, 2)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(57, 17)
        Me.Label52.TabIndex = 226
        Me.Label52.Text = "1099-LTC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel35
        '
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel35.Controls.Add(Me.Label59)
        Me.Panel35.Controls.Add(Me.IrsFormData1099A)
        Me.Panel35.Controls.Add(Me.Label27)
        Me.Panel35.Location = New System.Drawing.Point(471, 81)
        Me.Panel35.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(60, 77)
        Me.Panel35.TabIndex = 230
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(0, 19)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(57, 17)
        Me.Label59.TabIndex = 228
        Me.Label59.Text = "80"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1099A
        '
        Me.IrsFormData1099A.AutoSize = True
        Me.IrsFormData1099A.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1099A.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1099A.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1099A.Name = "IrsFormData1099A"
        Me.IrsFormData1099A.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1099A.TabIndex = 227
        Me.IrsFormData1099A.TabStop = False
        Me.IrsFormData1099A.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(0, 0)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(57, 17)
        Me.Label27.TabIndex = 226
        Me.Label27.Text = "1099-A"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel48
        '
        Me.Panel48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel48.Controls.Add(Me.Label60)
        Me.Panel48.Controls.Add(Me.IrsFormData1099b)
        Me.Panel48.Controls.Add(Me.Label40)
        Me.Panel48.Location = New System.Drawing.Point(530, 81)
        Me.Panel48.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(60, 77)
        Me.Panel48.TabIndex = 228
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(0, 19)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(57, 17)
        Me.Label60.TabIndex = 228
        Me.Label60.Text = "79"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1099b
        '
        Me.IrsFormData1099b.AutoSize = True
        Me.IrsFormData1099b.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1099b.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1099b.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1099b.Name = "IrsFormData1099b"
        Me.IrsFormData1099b.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1099b.TabIndex = 227
        Me.IrsFormData1099b.TabStop = False
        Me.IrsFormData1099b.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(0, 0)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(57, 17)
        Me.Label40.TabIndex = 226
        Me.Label40.Text = "1099-B"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel40
        '
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel40.Controls.Add(Me.Label63)
        Me.Panel40.Controls.Add(Me.IrsFormData1099Div)
        Me.Panel40.Controls.Add(Me.Label32)
        Me.Panel40.Location = New System.Drawing.Point(766, 81)
        Me.Panel40.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(60, 77)
        Me.Panel40.TabIndex = 228
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label63.Location = New System.Drawing.Point(0, 19)
        Me.Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(57, 17)
        Me.Label63.TabIndex = 228
        Me.Label63.Text = "91"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1099Div
        '
        Me.IrsFormData1099Div.AutoSize = True
        Me.IrsFormData1099Div.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1099Div.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1099Div.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1099Div.Name = "IrsFormData1099Div"
        Me.IrsFormData1099Div.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1099Div.TabIndex = 227
        Me.IrsFormData1099Div.TabStop = False
        Me.IrsFormData1099Div.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(0, 0)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(57, 17)
        Me.Label32.TabIndex = 226
        Me.Label32.Text = "1099-DIV"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel51
        '
        Me.Panel51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel51.Controls.Add(Me.Label58)
        Me.Panel51.Controls.Add(Me.IrsFormData1098t)
        Me.Panel51.Controls.Add(Me.Label43)
        Me.Panel51.Location = New System.Drawing.Point(412, 81)
        Me.Panel51.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(60, 77)
        Me.Panel51.TabIndex = 229
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label58.Location = New System.Drawing.Point(0, 19)
        Me.Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(57, 17)
        Me.Label58.TabIndex = 228
        Me.Label58.Text = "83"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1098t
        '
        Me.IrsFormData1098t.AutoSize = True
        Me.IrsFormData1098t.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1098t.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1098t.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1098t.Name = "IrsFormData1098t"
        Me.IrsFormData1098t.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1098t.TabIndex = 227
        Me.IrsFormData1098t.TabStop = False
        Me.IrsFormData1098t.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label43.Location = New System.Drawing.Point(0, 1)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(57, 17)
        Me.Label43.TabIndex = 226
        Me.Label43.Text = "1098-T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel49
        '
        Me.Panel49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel49.Controls.Add(Me.Label61)
        Me.Panel49.Controls.Add(Me.IrsFormData1099c)
        Me.Panel49.Controls.Add(Me.Label41)
        Me.Panel49.Location = New System.Drawing.Point(589, 81)
        Me.Panel49.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(60, 77)
        Me.Panel49.TabIndex = 228
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(0, 19)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(57, 17)
        Me.Label61.TabIndex = 228
        Me.Label61.Text = "85"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1099c
        '
        Me.IrsFormData1099c.AutoSize = True
        Me.IrsFormData1099c.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1099c.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1099c.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1099c.Name = "IrsFormData1099c"
        Me.IrsFormData1099c.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1099c.TabIndex = 227
        Me.IrsFormData1099c.TabStop = False
        Me.IrsFormData1099c.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label41.Location = New System.Drawing.Point(0, 0)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(57, 17)
        Me.Label41.TabIndex = 226
        Me.Label41.Text = "1099-C"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel50
        '
        Me.Panel50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel50.Controls.Add(Me.Label62)
        Me.Panel50.Controls.Add(Me.IrsFormData1099Cap)
        Me.Panel50.Controls.Add(Me.Label42)
        Me.Panel50.Location = New System.Drawing.Point(648, 81)
        Me.Panel50.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(60, 77)
        Me.Panel50.TabIndex = 228
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label62.Location = New System.Drawing.Point(0, 19)
        Me.Label62.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(57, 17)
        Me.Label62.TabIndex = 228
        Me.Label62.Text = "73"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1099Cap
        '
        Me.IrsFormData1099Cap.AutoSize = True
        Me.IrsFormData1099Cap.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1099Cap.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1099Cap.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1099Cap.Name = "IrsFormData1099Cap"
        Me.IrsFormData1099Cap.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1099Cap.TabIndex = 227
        Me.IrsFormData1099Cap.TabStop = False
        Me.IrsFormData1099Cap.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label42.Location = New System.Drawing.Point(0, 0)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(57, 17)
        Me.Label42.TabIndex = 226
        Me.Label42.Text = "1099-CAP"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel41
        '
        Me.Panel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel41.Controls.Add(Me.Label64)
        Me.Panel41.Controls.Add(Me.IrsFormData1099G)
        Me.Panel41.Controls.Add(Me.Label33)
        Me.Panel41.Location = New System.Drawing.Point(825, 81)
        Me.Panel41.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(60, 77)
        Me.Panel41.TabIndex = 228
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label64.Location = New System.Drawing.Point(0, 19)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(57, 17)
        Me.Label64.TabIndex = 228
        Me.Label64.Text = "86"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1099G
        '
        Me.IrsFormData1099G.AutoSize = True
        Me.IrsFormData1099G.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1099G.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1099G.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1099G.Name = "IrsFormData1099G"
        Me.IrsFormData1099G.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1099G.TabIndex = 227
        Me.IrsFormData1099G.TabStop = False
        Me.IrsFormData1099G.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(0, 0)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(57, 17)
        Me.Label33.TabIndex = 226
        Me.Label33.Text = "1099-G"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel42
        '
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel42.Controls.Add(Me.Label65)
        Me.Panel42.Controls.Add(Me.IrsFormData1099Int)
        Me.Panel42.Controls.Add(Me.Label34)
        Me.Panel42.Location = New System.Drawing.Point(884, 81)
        Me.Panel42.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(60, 77)
        Me.Panel42.TabIndex = 228
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Location = New System.Drawing.Point(0, 19)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(57, 17)
        Me.Label65.TabIndex = 228
        Me.Label65.Text = "92"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1099Int
        '
        Me.IrsFormData1099Int.AutoSize = True
        Me.IrsFormData1099Int.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1099Int.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1099Int.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1099Int.Name = "IrsFormData1099Int"
        Me.IrsFormData1099Int.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1099Int.TabIndex = 227
        Me.IrsFormData1099Int.TabStop = False
        Me.IrsFormData1099Int.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(0, 0)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(57, 17)
        Me.Label34.TabIndex = 226
        Me.Label34.Text = "1099-INT"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel43
        '
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel43.Controls.Add(Me.Label66)
        Me.Panel43.Controls.Add(Me.IrsFormData1099K)
        Me.Panel43.Controls.Add(Me.Label35)
        Me.Panel43.Location = New System.Drawing.Point(943, 81)
        Me.Panel43.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(61, 77)
        Me.Panel43.TabIndex = 228
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label66.Location = New System.Drawing.Point(0, 19)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(57, 17)
        Me.Label66.TabIndex = 228
        Me.Label66.Text = "10"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1099K
        '
        Me.IrsFormData1099K.AutoSize = True
        Me.IrsFormData1099K.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1099K.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1099K.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1099K.Name = "IrsFormData1099K"
        Me.IrsFormData1099K.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1099K.TabIndex = 227
        Me.IrsFormData1099K.TabStop = False
        Me.IrsFormData1099K.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(0, 0)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(57, 17)
        Me.Label35.TabIndex = 226
        Me.Label35.Text = "1099-K"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel44
        '
        Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel44.Controls.Add(Me.Label26)
        Me.Panel44.Controls.Add(Me.IrsFormData1098Q)
        Me.Panel44.Controls.Add(Me.Label36)
        Me.Panel44.Location = New System.Drawing.Point(353, 81)
        Me.Panel44.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(60, 77)
        Me.Panel44.TabIndex = 228
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(0, 19)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(57, 17)
        Me.Label26.TabIndex = 228
        Me.Label26.Text = "74"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1098Q
        '
        Me.IrsFormData1098Q.AutoSize = True
        Me.IrsFormData1098Q.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1098Q.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1098Q.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1098Q.Name = "IrsFormData1098Q"
        Me.IrsFormData1098Q.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1098Q.TabIndex = 227
        Me.IrsFormData1098Q.TabStop = False
        Me.IrsFormData1098Q.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(0, 1)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(57, 17)
        Me.Label36.TabIndex = 226
        Me.Label36.Text = "1098-Q" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel45
        '
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel45.Controls.Add(Me.Label17)
        Me.Panel45.Controls.Add(Me.IrsFormData1098E)
        Me.Panel45.Controls.Add(Me.Label37)
        Me.Panel45.Location = New System.Drawing.Point(235, 81)
        Me.Panel45.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(60, 77)
        Me.Panel45.TabIndex = 228
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(0, 19)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(57, 17)
        Me.Label17.TabIndex = 228
        Me.Label17.Text = "84"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1098E
        '
        Me.IrsFormData1098E.AutoSize = True
        Me.IrsFormData1098E.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1098E.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1098E.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1098E.Name = "IrsFormData1098E"
        Me.IrsFormData1098E.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1098E.TabIndex = 227
        Me.IrsFormData1098E.TabStop = False
        Me.IrsFormData1098E.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(0, 1)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(57, 17)
        Me.Label37.TabIndex = 226
        Me.Label37.Text = "1098-E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel34
        '
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel34.Controls.Add(Me.Label16)
        Me.Panel34.Controls.Add(Me.IrsFormData1098C)
        Me.Panel34.Controls.Add(Me.Label25)
        Me.Panel34.Location = New System.Drawing.Point(176, 81)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(60, 77)
        Me.Panel34.TabIndex = 10
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(0, 19)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(57, 17)
        Me.Label16.TabIndex = 228
        Me.Label16.Text = "78"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1098C
        '
        Me.IrsFormData1098C.AutoSize = True
        Me.IrsFormData1098C.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1098C.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1098C.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1098C.Name = "IrsFormData1098C"
        Me.IrsFormData1098C.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1098C.TabIndex = 227
        Me.IrsFormData1098C.TabStop = False
        Me.IrsFormData1098C.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(0, 1)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(57, 17)
        Me.Label25.TabIndex = 226
        Me.Label25.Text = "1098-C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel33
        '
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Controls.Add(Me.Label15)
        Me.Panel33.Controls.Add(Me.IrsFormData1098)
        Me.Panel33.Controls.Add(Me.Label24)
        Me.Panel33.Location = New System.Drawing.Point(117, 81)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(60, 77)
        Me.Panel33.TabIndex = 9
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(0, 19)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(57, 17)
        Me.Label15.TabIndex = 228
        Me.Label15.Text = "81"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1098
        '
        Me.IrsFormData1098.AutoSize = True
        Me.IrsFormData1098.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1098.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1098.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1098.Name = "IrsFormData1098"
        Me.IrsFormData1098.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1098.TabIndex = 227
        Me.IrsFormData1098.TabStop = False
        Me.IrsFormData1098.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(0, 1)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(57, 17)
        Me.Label24.TabIndex = 226
        Me.Label24.Text = "1098" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel32
        '
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.Label14)
        Me.Panel32.Controls.Add(Me.IrsFormData1097BTC)
        Me.Panel32.Controls.Add(Me.Label23)
        Me.Panel32.Location = New System.Drawing.Point(58, 81)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(60, 77)
        Me.Panel32.TabIndex = 8
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(0, 19)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(57, 17)
        Me.Label14.TabIndex = 228
        Me.Label14.Text = "50"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormData1097BTC
        '
        Me.IrsFormData1097BTC.AutoCheck = False
        Me.IrsFormData1097BTC.AutoSize = True
        Me.IrsFormData1097BTC.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormData1097BTC.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormData1097BTC.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormData1097BTC.Name = "IrsFormData1097BTC"
        Me.IrsFormData1097BTC.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormData1097BTC.TabIndex = 227
        Me.IrsFormData1097BTC.TabStop = False
        Me.IrsFormData1097BTC.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(0, 1)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(57, 17)
        Me.Label23.TabIndex = 226
        Me.Label23.Text = "1097-BTC"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel31
        '
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.Label13)
        Me.Panel31.Controls.Add(Me.IrsFormDataW2g)
        Me.Panel31.Controls.Add(Me.Label22)
        Me.Panel31.Location = New System.Drawing.Point(-1, 81)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(60, 77)
        Me.Panel31.TabIndex = 7
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(0, 19)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(57, 17)
        Me.Label13.TabIndex = 228
        Me.Label13.Text = "32"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'IrsFormDataW2g
        '
        Me.IrsFormDataW2g.AutoSize = True
        Me.IrsFormDataW2g.Font = New System.Drawing.Font("Courier New", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.IrsFormDataW2g.Location = New System.Drawing.Point(21, 48)
        Me.IrsFormDataW2g.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.IrsFormDataW2g.Name = "IrsFormDataW2g"
        Me.IrsFormDataW2g.Size = New System.Drawing.Size(18, 17)
        Me.IrsFormDataW2g.TabIndex = 227
        Me.IrsFormDataW2g.TabStop = False
    End Sub
End Class
