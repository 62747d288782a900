Partial Class IrsForm1094Cuc
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Label116.Location = New System.Drawing.Point(14, 221)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(19, 14)
        Label116.TabIndex = 111111
        Label116.Text = "60"
        Label117.AutoSize = True
        Label117.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Label117.Location = New System.Drawing.Point(14, 177)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(19, 14)
        Label117.TabIndex = 111111
        Label117.Text = "58"
        Label118.AutoSize = True
        Label118.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Label118.Location = New System.Drawing.Point(14, 199)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(19, 14)
        Label118.TabIndex = 111111
        Label118.Text = "59"
        Label119.AutoSize = True
        Label119.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Label119.Location = New System.Drawing.Point(14, 155)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(19, 14)
        Label119.TabIndex = 111111
        Label119.Text = "57"
        Label120.AutoSize = True
        Label120.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Label120.Location = New System.Drawing.Point(14, 287)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(19, 14)
        Label120.TabIndex = 111111
        Label120.Text = "63"
        Label121.AutoSize = True
        Label121.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Label121.Location = New System.Drawing.Point(14, 243)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(19, 14)
        Label121.TabIndex = 111111
        Label121.Text = "61"
        Label122.AutoSize = True
        Label122.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Label122.Location = New System.Drawing.Point(14, 111)
        Label122.Name = "Label122"
        Label122.Size = New System.Drawing.Size(19, 14)
        Label122.TabIndex = 1111111
        Label122.Text = "55"
        Label123.AutoSize = True
        Label123.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Label123.Location = New System.Drawing.Point(14, 133)
        Label123.Name = "Label123"
        Label123.Size = New System.Drawing.Size(19, 14)
        Label123.TabIndex = 111111
        Label123.Text = "56"
        Label124.AutoSize = True
        Label124.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Label124.Location = New System.Drawing.Point(14, 67)
        Label124.Name = "Label124"
        Label124.Size = New System.Drawing.Size(19, 14)
        Label124.TabIndex = 1111111
        Label124.Text = "53"
        Label125.AutoSize = True
        Label125.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Label125.Location = New System.Drawing.Point(14, 89)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(19, 14)
        Label125.TabIndex = 111111
        Label125.Text = "54"
        Label126.AutoSize = True
        Label126.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Label126.Location = New System.Drawing.Point(14, 45)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(19, 14)
        Label126.TabIndex = 11111
        Label126.Text = "52"
        Label127.AutoSize = True
        Label127.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Label127.Location = New System.Drawing.Point(14, 23)
        Label127.Name = "Label127"
        Label127.Size = New System.Drawing.Size(19, 14)
        Label127.TabIndex = 111111
        Label127.Text = "51"
        Label128.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Label128.Location = New System.Drawing.Point(234, 5)
        Label128.Name = "Label128"
        Label128.Size = New System.Drawing.Size(95, 14)
        Label128.TabIndex = 11111
        Label128.Text = "EIN"
        Label128.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Label129.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Label129.Location = New System.Drawing.Point(46, 5)
        Label129.Name = "Label129"
        Label129.Size = New System.Drawing.Size(153, 14)
        Label129.TabIndex = 111111
        Label129.Text = "Name"
        Label129.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Label95.AutoSize = True
        Label95.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label95.Location = New System.Drawing.Point(10, 33)
        Label95.Name = "Label95"
        Label95.Size = New System.Drawing.Size(675, 14)
        Label95.TabIndex = 2
        Label95.Text = "Enter the names and EINs of Other ALE Members of the Aggregated ALE Group (who we" & "re members at any time during the calendar year)."
        Label62.AutoSize = True
        Label62.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label62.Location = New System.Drawing.Point(5, 10)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(363, 16)
        Label62.TabIndex = 0
        Label62.Text = "Part IV：   Other ALE Members of Aggregated ALE Group"
        Label4.BackColor = System.Drawing.Color.Transparent
        Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label4.Location = New System.Drawing.Point(714, 4)
        Label4.Name = "Label4"
        Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label4.Size = New System.Drawing.Size(110, 14)
        Label4.TabIndex = 389
        Label4.Text = "OMB No. 1545-2251"
        Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Label44.BackColor = System.Drawing.Color.Transparent
        Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label44.Location = New System.Drawing.Point(4, 32)
        Label44.Name = "Label44"
        Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label44.Size = New System.Drawing.Size(147, 28)
        Label44.TabIndex = 390
        Label44.Text = "Department of the Treasury Internal Revenue Service"
        Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label54.AutoSize = True
        Label54.BackColor = System.Drawing.Color.Transparent
        Label54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label54.Location = New System.Drawing.Point(5, 12)
        Label54.Name = "Label54"
        Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label54.Size = New System.Drawing.Size(31, 14)
        Label54.TabIndex = 391
        Label54.Text = "Form"
        lblInstruction.AutoSize = True
        lblInstruction.BackColor = System.Drawing.Color.Transparent
        lblInstruction.Cursor = System.Windows.Forms.Cursors.Hand
        lblInstruction.Font = New System.Drawing.Font("Arial", 10.8!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        lblInstruction.ForeColor = System.Drawing.Color.Blue
        lblInstruction.Location = New System.Drawing.Point(6, 530)
        lblInstruction.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        lblInstruction.Name = "lblInstruction"
        lblInstruction.RightToLeft = System.Windows.Forms.RightToLeft.No
        lblInstruction.Size = New System.Drawing.Size(227, 18)
        lblInstruction.TabIndex = 1850
        lblInstruction.Text = "Official 1094-C IRS Instructions"
        lblInstruction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

        'IrsForm1094Cuc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Controls.Add(Label54)
        Me.Controls.Add(Label44)
        Me.Controls.Add(lblInstruction)
        Me.Controls.Add(Label4)
        Me.Controls.Add(TabControl1)
        Me.Controls.Add(IsCorrected)
        Me.Controls.Add(lblFormYear)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "IrsForm1094Cuc"
        Me.Size = New System.Drawing.Size(828, 548)
        TabControl1.ResumeLayout(False)
        TabPage.ResumeLayout(False)
        TabPage.PerformLayout()
        TabPage2.ResumeLayout(False)
        TabPage2.PerformLayout()
        TabPage3.ResumeLayout(False)
        TabPage3.PerformLayout()
        Panel8.ResumeLayout(False)
        Panel8.PerformLayout()
        Panel3.ResumeLayout(False)
        Panel3.PerformLayout()
        Panel4.ResumeLayout(False)
        Panel4.PerformLayout()
        Panel5.ResumeLayout(False)
        Panel5.PerformLayout()
        Panel6.ResumeLayout(False)
        Panel6.PerformLayout()
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        Panel7.ResumeLayout(False)
        Panel7.PerformLayout()
        TabPage4.ResumeLayout(False)
        TabPage4.PerformLayout()
        Panel14.ResumeLayout(False)
        Panel14.PerformLayout()
        Panel13.ResumeLayout(False)
        Panel13.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
