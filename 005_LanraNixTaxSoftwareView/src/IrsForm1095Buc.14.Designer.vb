Partial Class IrsForm1095Buc
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Panel307.BorderStyle = BorderStyle.FixedSingle
        Panel307.Controls.Add(chkIs33June)
        Panel307.Location = New Point(617, 385)
        Panel307.Margin = New Padding(4, 3, 4, 3)
        Panel307.Name = "Panel307"
        Panel307.Size = New Size(38, 30)
        Panel307.TabIndex = 271
        Panel307.TabStop = True
        chkIs33June.AutoSize = True
        chkIs33June.Enabled = False
        chkIs33June.Location = New Point(12, 6)
        chkIs33June.Margin = New Padding(4, 3, 4, 3)
        chkIs33June.Name = "chkIs33June"
        chkIs33June.Size = New Size(15, 14)
        chkIs33June.TabIndex = 483
        chkIs33June.TabStop = False
        chkIs33June.UseVisualStyleBackColor = True
        Panel308.BackColor = Color.Transparent
        Panel308.BorderStyle = BorderStyle.FixedSingle
        Panel308.Controls.Add(chkIs33Jan)
        Panel308.Location = New Point(433, 385)
        Panel308.Margin = New Padding(4, 3, 4, 3)
        Panel308.Name = "Panel308"
        Panel308.Size = New Size(38, 30)
        Panel308.TabIndex = 266
        Panel308.TabStop = True
        chkIs33Jan.AutoSize = True
        chkIs33Jan.Enabled = False
        chkIs33Jan.Location = New Point(12, 6)
        chkIs33Jan.Margin = New Padding(4, 3, 4, 3)
        chkIs33Jan.Name = "chkIs33Jan"
        chkIs33Jan.Size = New Size(15, 14)
        chkIs33Jan.TabIndex = 483
        chkIs33Jan.TabStop = False
        chkIs33Jan.UseVisualStyleBackColor = True
        Panel310.BackColor = Color.Transparent
        Panel310.BorderStyle = BorderStyle.FixedSingle
        Panel310.Controls.Add(DtpL33_Dob)
        Panel310.Location = New Point(301, 385)
        Panel310.Margin = New Padding(4, 3, 4, 3)
        Panel310.Name = "Panel310"
        Panel310.Size = New Size(82, 30)
        Panel310.TabIndex = 264
        Panel310.TabStop = True
        DtpL33_Dob.AcceptsReturn = True
        DtpL33_Dob.BackColor = Color.White
        DtpL33_Dob.BorderStyle = BorderStyle.None
        DtpL33_Dob.Cursor = Cursors.IBeam
        DtpL33_Dob.Font = New Font("Courier New", 9F)
        DtpL33_Dob.ForeColor = SystemColors.WindowText
        DtpL33_Dob.Location = New Point(2, 6)
        DtpL33_Dob.Margin = New Padding(4, 3, 4, 3)
        DtpL33_Dob.MaxLength = 10
        DtpL33_Dob.Name = "DtpL33_Dob"
        DtpL33_Dob.ReadOnly = True
        DtpL33_Dob.RightToLeft = RightToLeft.No
        DtpL33_Dob.Size = New Size(76, 14)
        DtpL33_Dob.TabIndex = 66
        DtpL33_Dob.TextAlign = HorizontalAlignment.Center
        Panel311.BackColor = Color.Transparent
        Panel311.BorderStyle = BorderStyle.FixedSingle
        Panel311.Controls.Add(txtL33_TIN)
        Panel311.Location = New Point(220, 385)
        Panel311.Margin = New Padding(4, 3, 4, 3)
        Panel311.Name = "Panel311"
        Panel311.Size = New Size(82, 30)
        Panel311.TabIndex = 263
        Panel311.TabStop = True
        txtL33_TIN.AcceptsReturn = True
        txtL33_TIN.BackColor = Color.White
        txtL33_TIN.BorderStyle = BorderStyle.None
        txtL33_TIN.Cursor = Cursors.IBeam
        txtL33_TIN.Font = New Font("Courier New", 9F)
        txtL33_TIN.ForeColor = SystemColors.WindowText
        txtL33_TIN.Location = New Point(1, 6)
        txtL33_TIN.Margin = New Padding(4, 3, 4, 3)
        txtL33_TIN.MaxLength = 11
        txtL33_TIN.Name = "txtL33_TIN"
        txtL33_TIN.ReadOnly = True
        txtL33_TIN.RightToLeft = RightToLeft.No
        txtL33_TIN.Size = New Size(78, 14)
        txtL33_TIN.TabIndex = 65
        txtL33_TIN.TextAlign = HorizontalAlignment.Center
        Panel293.BackColor = Color.Transparent
        Panel293.BorderStyle = BorderStyle.FixedSingle
        Panel293.Controls.Add(chkIs34AllMonths)
        Panel293.Location = New Point(382, 414)
        Panel293.Margin = New Padding(4, 3, 4, 3)
        Panel293.Name = "Panel293"
        Panel293.Size = New Size(53, 30)
        Panel293.TabIndex = 281
        Panel293.TabStop = True
        chkIs34AllMonths.AutoSize = True
        chkIs34AllMonths.Enabled = False
        chkIs34AllMonths.Location = New Point(19, 6)
        chkIs34AllMonths.Margin = New Padding(4, 3, 4, 3)
        chkIs34AllMonths.Name = "chkIs34AllMonths"
        chkIs34AllMonths.Size = New Size(15, 14)
        chkIs34AllMonths.TabIndex = 482
        chkIs34AllMonths.TabStop = False
        chkIs34AllMonths.UseVisualStyleBackColor = True
        Panel309.BackColor = Color.Transparent
        Panel309.BorderStyle = BorderStyle.FixedSingle
        Panel309.Controls.Add(chkIs33AllMonths)
        Panel309.Location = New Point(382, 385)
        Panel309.Margin = New Padding(4, 3, 4, 3)
        Panel309.Name = "Panel309"
        Panel309.Size = New Size(53, 30)
        Panel309.TabIndex = 265
        Panel309.TabStop = True
        chkIs33AllMonths.AutoSize = True
        chkIs33AllMonths.Enabled = False
        chkIs33AllMonths.Location = New Point(19, 6)
        chkIs33AllMonths.Margin = New Padding(4, 3, 4, 3)
        chkIs33AllMonths.Name = "chkIs33AllMonths"
        chkIs33AllMonths.Size = New Size(15, 14)
        chkIs33AllMonths.TabIndex = 482
        chkIs33AllMonths.TabStop = False
        chkIs33AllMonths.UseVisualStyleBackColor = True
        chkIsVoid.AutoSize = True
        chkIsVoid.Enabled = False
        chkIsVoid.Location = New Point(624, 7)
        chkIsVoid.Margin = New Padding(4, 3, 4, 3)
        chkIsVoid.Name = "chkIsVoid"
        chkIsVoid.Size = New Size(15, 14)
        chkIsVoid.TabIndex = 1858
        chkIsVoid.UseVisualStyleBackColor = True
        chkIsCorrected.AutoSize = True
        chkIsCorrected.Location = New Point(624, 33)
        chkIsCorrected.Margin = New Padding(4, 3, 4, 3)
        chkIsCorrected.Name = "chkIsCorrected"
        chkIsCorrected.Size = New Size(15, 14)
        chkIsCorrected.TabIndex = 1859
        chkIsCorrected.UseVisualStyleBackColor = True
        Label4.AutoSize = True
        Label4.BackColor = Color.Transparent
        Label4.Font = New Font("Arial", 9.75F)
        Label4.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label4.Location = New Point(646, 32)
        Label4.Margin = New Padding(4, 0, 4, 0)
        Label4.Name = "Label4"
        Label4.RightToLeft = RightToLeft.No
        Label4.Size = New Size(87, 16)
        Label4.TabIndex = 1856
        Label4.Text = "CORRECTED"
        Label36.AutoSize = True
        Label36.BackColor = Color.Transparent
        Label36.Font = New Font("Arial", 9.75F)
        Label36.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label36.Location = New Point(646, 6)
        Label36.Margin = New Padding(4, 0, 4, 0)
        Label36.Name = "Label36"
        Label36.RightToLeft = RightToLeft.No
        Label36.Size = New Size(38, 16)
        Label36.TabIndex = 1857
        Label36.Text = "VOID"
        lblFormYear.BackColor = Color.Transparent
        lblFormYear.Font = New Font("Arial", 24F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblFormYear.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        lblFormYear.Location = New Point(780, 18)
        lblFormYear.Margin = New Padding(4, 0, 4, 0)
        lblFormYear.Name = "lblFormYear"
        lblFormYear.RightToLeft = RightToLeft.No
        lblFormYear.Size = New Size(110, 37)
        lblFormYear.TabIndex = 1855
        lblFormYear.Text = "2017"
        lblFormYear.TextAlign = ContentAlignment.MiddleCenter
        Label8.BackColor = Color.Transparent
        Label8.Font = New Font("Arial", 18F, FontStyle.Bold)
        Label8.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label8.Location = New Point(175, 13)
        Label8.Margin = New Padding(4, 0, 4, 0)
        Label8.Name = "Label8"
        Label8.RightToLeft = RightToLeft.No
        Label8.Size = New Size(420, 35)
        Label8.TabIndex = 1853
        Label8.Text = "Health Coverage"
        Label8.TextAlign = ContentAlignment.TopCenter
        Label2.BackColor = Color.Transparent
        Label2.Font = New Font("Arial", 18F, FontStyle.Bold)
        Label2.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label2.Location = New Point(35, 2)
        Label2.Margin = New Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.RightToLeft = RightToLeft.No
        Label2.Size = New Size(105, 29)
        Label2.TabIndex = 1850
        Label2.Text = "1095-B"
        Label102.BackColor = Color.Transparent
        Label102.Font = New Font("Arial", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label102.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label102.Location = New Point(5, 29)
        Label102.Margin = New Padding(4, 0, 4, 0)
        Label102.Name = "Label102"
        Label102.RightToLeft = RightToLeft.No
        Label102.Size = New Size(147, 28)
        Label102.TabIndex = 1863
        Label102.Text = "Department of the Treasury Internal Revenue Service"
        Label102.TextAlign = ContentAlignment.BottomLeft
        Label103.BackColor = Color.Transparent
        Label103.Font = New Font("Arial", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label103.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label103.Location = New Point(5, 13)
        Label103.Margin = New Padding(4, 0, 4, 0)
        Label103.Name = "Label103"
        Label103.RightToLeft = RightToLeft.No
        Label103.Size = New Size(38, 16)
        Label103.TabIndex = 1864
        Label103.Text = "Form"
        Label101.BackColor = Color.Transparent
        Label101.Font = New Font("Arial", 6.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label101.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label101.Location = New Point(780, 4)
        Label101.Margin = New Padding(4, 0, 4, 0)
        Label101.Name = "Label101"
        Label101.RightToLeft = RightToLeft.No
        Label101.Size = New Size(110, 15)
        Label101.TabIndex = 1865
        Label101.Text = "OMB No. 1545-2252"
        Label101.TextAlign = ContentAlignment.TopCenter
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        AutoSize = True
        AutoSizeMode = AutoSizeMode.GrowAndShrink
        BackColor = SystemColors.ControlLight
        Controls.Add(Label101)
        Controls.Add(Label103)
        Controls.Add(lblInstruction)
        Controls.Add(TabControl1)
        Controls.Add(chkIsVoid)
        Controls.Add(chkIsCorrected)
        Controls.Add(Label4)
        Controls.Add(Label36)
        Controls.Add(lblFormYear)
        Controls.Add(Label8)
        Controls.Add(Label102)
        Controls.Add(Label2)
        Margin = New Padding(4, 3, 4, 3)
        Name = "IrsForm1095Buc"
        Size = New Size(912, 564)
        Panel190.ResumeLayout(False)
        Panel190.PerformLayout()
        Panel191.ResumeLayout(False)
        Panel191.PerformLayout()
        Panel192.ResumeLayout(False)
        Panel192.PerformLayout()
        Panel193.ResumeLayout(False)
        Panel193.PerformLayout()
        Panel194.ResumeLayout(False)
        Panel194.PerformLayout()
        Panel195.ResumeLayout(False)
        Panel195.PerformLayout()
        Panel196.ResumeLayout(False)
        Panel196.PerformLayout()
        Panel197.ResumeLayout(False)
        Panel197.PerformLayout()
        Panel198.ResumeLayout(False)
        Panel198.PerformLayout()
        Panel199.ResumeLayout(False)
        Panel199.PerformLayout()
        Panel200.ResumeLayout(False)
        Panel200.PerformLayout()
        Panel201.ResumeLayout(False)
        Panel201.PerformLayout()
        Panel202.ResumeLayout(False)
        Panel202.PerformLayout()
        Panel312.ResumeLayout(False)
        Panel312.PerformLayout()
        Panel328.ResumeLayout(False)
        Panel328.PerformLayout()
        Panel329.ResumeLayout(False)
        Panel329.PerformLayout()
        Panel330.ResumeLayout(False)
        Panel330.PerformLayout()
        Panel331.ResumeLayout(False)
        Panel331.PerformLayout()
        Panel332.ResumeLayout(False)
        Panel332.PerformLayout()
        Panel333.ResumeLayout(False)
        Panel333.PerformLayout()
        Panel334.ResumeLayout(False)
        Panel334.PerformLayout()
        Panel335.ResumeLayout(False)
        Panel335.PerformLayout()
        Panel336.ResumeLayout(False)
        Panel336.PerformLayout()
        Panel337.ResumeLayout(False)
        Panel337.PerformLayout()
        Panel338.ResumeLayout(False)
        Panel338.PerformLayout()
        Panel339.ResumeLayout(False)
        Panel339.PerformLayout()
        Panel340.ResumeLayout(False)
        Panel340.PerformLayout()
        Panel341.ResumeLayout(False)
        Panel341.PerformLayout()
        Panel342.ResumeLayout(False)
        Panel342.PerformLayout()
        Panel343.ResumeLayout(False)
        Panel343.PerformLayout()
        Panel344.ResumeLayout(False)
        Panel344.PerformLayout()
        Panel345.ResumeLayout(False)
        Panel345.PerformLayout()
        Panel317.ResumeLayout(False)
        Panel317.PerformLayout()
        Panel318.ResumeLayout(False)
        Panel318.PerformLayout()
        Panel316.ResumeLayout(False)
        Panel316.PerformLayout()
        Panel320.ResumeLayout(False)
        Panel320.PerformLayout()
        Panel315.ResumeLayout(False)
        Panel315.PerformLayout()
        Panel321.ResumeLayout(False)
        Panel321.PerformLayout()
        Panel322.ResumeLayout(False)
        Panel322.PerformLayout()
        Panel314.ResumeLayout(False)
        Panel314.PerformLayout()
        Panel323.ResumeLayout(False)
        Panel323.PerformLayout()
        Panel324.ResumeLayout(False)
        Panel324.PerformLayout()
        Panel313.ResumeLayout(False)
        Panel313.PerformLayout()
        Panel325.ResumeLayout(False)
        Panel325.PerformLayout()
        Panel326.ResumeLayout(False)
        Panel326.PerformLayout()
        Panel319.ResumeLayout(False)
        Panel319.PerformLayout()
        Panel327.ResumeLayout(False)
        Panel327.PerformLayout()
        Panel72.ResumeLayout(False)
        Panel72.PerformLayout()
        Panel71.ResumeLayout(False)
        Panel71.PerformLayout()
        Panel73.ResumeLayout(False)
        Panel73.PerformLayout()
        Panel70.ResumeLayout(False)
        Panel70.PerformLayout()
        Panel74.ResumeLayout(False)
        Panel74.PerformLayout()
        Panel363.ResumeLayout(False)
        Panel363.PerformLayout()
        Panel364.ResumeLayout(False)
        Panel364.PerformLayout()
        Panel361.ResumeLayout(False)
        Panel361.PerformLayout()
        Panel362.ResumeLayout(False)
        Panel362.PerformLayout()
        Panel365.ResumeLayout(False)
        Panel365.PerformLayout()
        Panel366.ResumeLayout(False)
        Panel366.PerformLayout()
        Panel367.ResumeLayout(False)
        Panel367.PerformLayout()
        Panel368.ResumeLayout(False)
        Panel368.PerformLayout()
        Panel369.ResumeLayout(False)
        Panel369.PerformLayout()
        Panel371.ResumeLayout(False)
        Panel371.PerformLayout()
        Panel372.ResumeLayout(False)
        Panel372.PerformLayout()
        Panel373.ResumeLayout(False)
        Panel373.PerformLayout()
        Panel374.ResumeLayout(False)
        Panel374.PerformLayout()
        Panel375.ResumeLayout(False)
        Panel375.PerformLayout()
        Panel376.ResumeLayout(False)
        Panel376.PerformLayout()
        Panel52.ResumeLayout(False)
        Panel52.PerformLayout()
        Panel53.ResumeLayout(False)
        Panel53.PerformLayout()
        Panel54.ResumeLayout(False)
        Panel54.PerformLayout()
        Panel55.ResumeLayout(False)
        Panel55.PerformLayout()
        Panel56.ResumeLayout(False)
        Panel56.PerformLayout()
        Panel57.ResumeLayout(False)
        Panel57.PerformLayout()
        Panel58.ResumeLayout(False)
        Panel58.PerformLayout()
        Panel59.ResumeLayout(False)
        Panel59.PerformLayout()
        Panel60.ResumeLayout(False)
        Panel60.PerformLayout()
        Panel61.ResumeLayout(False)
        Panel61.PerformLayout()
        Panel62.ResumeLayout(False)
        Panel62.PerformLayout()
        Panel75.ResumeLayout(False)
        Panel75.PerformLayout()
        Panel346.ResumeLayout(False)
        Panel346.PerformLayout()
        Panel347.ResumeLayout(False)
        Panel347.PerformLayout()
        Panel348.ResumeLayout(False)
        Panel348.PerformLayout()
        Panel349.ResumeLayout(False)
        Panel349.PerformLayout()
        Panel350.ResumeLayout(False)
        Panel350.PerformLayout()
        Panel351.ResumeLayout(False)
        Panel351.PerformLayout()
        Panel352.ResumeLayout(False)
        Panel352.PerformLayout()
        Panel353.ResumeLayout(False)
        Panel353.PerformLayout()
        Panel354.ResumeLayout(False)
        Panel354.PerformLayout()
        Panel370.ResumeLayout(False)
        Panel370.PerformLayout()
        Panel360.ResumeLayout(False)
        Panel360.PerformLayout()
        Panel63.ResumeLayout(False)
        Panel63.PerformLayout()
        Panel64.ResumeLayout(False)
        Panel64.PerformLayout()
        Panel65.ResumeLayout(False)
        Panel65.PerformLayout()
        Panel359.ResumeLayout(False)
        Panel359.PerformLayout()
        Panel66.ResumeLayout(False)
        Panel66.PerformLayout()
        Panel67.ResumeLayout(False)
        Panel67.PerformLayout()
        Panel358.ResumeLayout(False)
        Panel358.PerformLayout()
        Panel68.ResumeLayout(False)
        Panel68.PerformLayout()
        Panel357.ResumeLayout(False)
        Panel357.PerformLayout()
        Panel69.ResumeLayout(False)
        Panel69.PerformLayout()
        Panel355.ResumeLayout(False)
        Panel355.PerformLayout()
        Panel356.ResumeLayout(False)
        Panel356.PerformLayout()
        Panel203.ResumeLayout(False)
        Panel203.PerformLayout()
        Panel166.ResumeLayout(False)
        Panel166.PerformLayout()
        Panel167.ResumeLayout(False)
        Panel167.PerformLayout()
        Panel165.ResumeLayout(False)
        Panel165.PerformLayout()
        Panel163.ResumeLayout(False)
        Panel163.PerformLayout()
        Panel164.ResumeLayout(False)
        Panel164.PerformLayout()
        Panel161.ResumeLayout(False)
        Panel161.PerformLayout()
        Panel162.ResumeLayout(False)
        Panel162.PerformLayout()
        Panel159.ResumeLayout(False)
        Panel159.PerformLayout()
        Panel160.ResumeLayout(False)
        Panel160.PerformLayout()
        Panel158.ResumeLayout(False)
        Panel158.PerformLayout()
        Panel189.ResumeLayout(False)
        Panel189.PerformLayout()
        Panel168.ResumeLayout(False)
        Panel168.PerformLayout()
        Panel145.ResumeLayout(False)
        Panel145.PerformLayout()
        Panel48.ResumeLayout(False)
        Panel48.PerformLayout()
        Panel144.ResumeLayout(False)
        Panel144.PerformLayout()
        Panel47.ResumeLayout(False)
        Panel47.PerformLayout()
        Panel172.ResumeLayout(False)
        Panel172.PerformLayout()
        Panel173.ResumeLayout(False)
        Panel173.PerformLayout()
        Panel169.ResumeLayout(False)
        Panel169.PerformLayout()
        Panel170.ResumeLayout(False)
        Panel170.PerformLayout()
        Panel171.ResumeLayout(False)
        Panel171.PerformLayout()
        Panel233.ResumeLayout(False)
        Panel233.PerformLayout()
        Panel238.ResumeLayout(False)
        Panel238.PerformLayout()
        Panel250.ResumeLayout(False)
        Panel250.PerformLayout()
        Panel204.ResumeLayout(False)
        Panel204.PerformLayout()
        Panel237.ResumeLayout(False)
        Panel237.PerformLayout()
        Panel251.ResumeLayout(False)
        Panel251.PerformLayout()
        Panel205.ResumeLayout(False)
        Panel205.PerformLayout()
        Panel236.ResumeLayout(False)
        Panel236.PerformLayout()
        Panel252.ResumeLayout(False)
        Panel252.PerformLayout()
        Panel174.ResumeLayout(False)
        Panel174.PerformLayout()
        Panel178.ResumeLayout(False)
        Panel178.PerformLayout()
        Panel175.ResumeLayout(False)
        Panel175.PerformLayout()
        Panel235.ResumeLayout(False)
        Panel235.PerformLayout()
        Panel254.ResumeLayout(False)
        Panel254.PerformLayout()
        Panel176.ResumeLayout(False)
        Panel176.PerformLayout()
        Panel255.ResumeLayout(False)
        Panel255.PerformLayout()
        Panel177.ResumeLayout(False)
        Panel177.PerformLayout()
        Panel234.ResumeLayout(False)
        Panel234.PerformLayout()
        Panel245.ResumeLayout(False)
        Panel245.PerformLayout()
        Panel253.ResumeLayout(False)
        Panel253.PerformLayout()
        Panel256.ResumeLayout(False)
        Panel256.PerformLayout()
        Panel179.ResumeLayout(False)
        Panel179.PerformLayout()
        Panel184.ResumeLayout(False)
        Panel184.PerformLayout()
        Panel244.ResumeLayout(False)
        Panel244.PerformLayout()
        Panel180.ResumeLayout(False)
        Panel180.PerformLayout()
        Panel181.ResumeLayout(False)
        Panel181.PerformLayout()
        Panel187.ResumeLayout(False)
        Panel187.PerformLayout()
        Panel242.ResumeLayout(False)
        Panel242.PerformLayout()
        Panel182.ResumeLayout(False)
        Panel182.PerformLayout()
        Panel257.ResumeLayout(False)
        Panel257.PerformLayout()
        Panel183.ResumeLayout(False)
        Panel183.PerformLayout()
        Panel186.ResumeLayout(False)
        Panel186.PerformLayout()
        Panel185.ResumeLayout(False)
        Panel185.PerformLayout()
        Panel246.ResumeLayout(False)
        Panel246.PerformLayout()
        Panel188.ResumeLayout(False)
        Panel188.PerformLayout()
        Panel243.ResumeLayout(False)
        Panel243.PerformLayout()
        Panel240.ResumeLayout(False)
        Panel240.PerformLayout()
        Panel247.ResumeLayout(False)
        Panel247.PerformLayout()
        Panel239.ResumeLayout(False)
        Panel239.PerformLayout()
        Panel248.ResumeLayout(False)
        Panel248.PerformLayout()
        Panel241.ResumeLayout(False)
        Panel241.PerformLayout()
        Panel249.ResumeLayout(False)
        Panel249.PerformLayout()
        Panel146.ResumeLayout(False)
        Panel146.PerformLayout()
        Panel268.ResumeLayout(False)
        Panel268.PerformLayout()
        Panel271.ResumeLayout(False)
        Panel271.PerformLayout()
        Panel267.ResumeLayout(False)
        Panel267.PerformLayout()
        Panel270.ResumeLayout(False)
        Panel270.PerformLayout()
        Panel269.ResumeLayout(False)
        Panel269.PerformLayout()
        Panel272.ResumeLayout(False)
        Panel272.PerformLayout()
        Panel45.ResumeLayout(False)
        Panel45.PerformLayout()
        Panel43.ResumeLayout(False)
        Panel43.PerformLayout()
        Panel44.ResumeLayout(False)
        Panel44.PerformLayout()
        Panel42.ResumeLayout(False)
        Panel42.PerformLayout()
        Panel41.ResumeLayout(False)
        Panel41.PerformLayout()
        Panel266.ResumeLayout(False)
        Panel266.PerformLayout()
        Panel273.ResumeLayout(False)
        Panel273.PerformLayout()
        Panel275.ResumeLayout(False)
        Panel278.ResumeLayout(False)
        Panel278.PerformLayout()
        Panel274.ResumeLayout(False)
        Panel279.ResumeLayout(False)
        Panel280.ResumeLayout(False)
        Panel280.PerformLayout()
        Panel276.ResumeLayout(False)
        Panel276.PerformLayout()
        Panel277.ResumeLayout(False)
        Panel258.ResumeLayout(False)
        Panel258.PerformLayout()
        Panel149.ResumeLayout(False)
        Panel149.PerformLayout()
        Panel260.ResumeLayout(False)
        Panel260.PerformLayout()
        Panel147.ResumeLayout(False)
        Panel147.PerformLayout()
        Panel148.ResumeLayout(False)
        Panel148.PerformLayout()
        Panel150.ResumeLayout(False)
        Panel150.PerformLayout()
        Panel152.ResumeLayout(False)
        Panel152.PerformLayout()
        Panel153.ResumeLayout(False)
        Panel153.PerformLayout()
        Panel155.ResumeLayout(False)
        Panel155.PerformLayout()
        Panel156.ResumeLayout(False)
        Panel156.PerformLayout()
        Panel151.ResumeLayout(False)
        Panel151.PerformLayout()
        Panel157.ResumeLayout(False)
        Panel157.PerformLayout()
        Panel259.ResumeLayout(False)
        Panel259.PerformLayout()
        Panel154.ResumeLayout(False)
        Panel154.PerformLayout()
        Panel26.ResumeLayout(False)
        Panel26.PerformLayout()
        Panel28.ResumeLayout(False)
        Panel28.PerformLayout()
        Panel265.ResumeLayout(False)
        Panel265.PerformLayout()
        Panel29.ResumeLayout(False)
        Panel29.PerformLayout()
        Panel32.ResumeLayout(False)
        Panel32.PerformLayout()
        Panel264.ResumeLayout(False)
        Panel264.PerformLayout()
        Panel33.ResumeLayout(False)
        Panel33.PerformLayout()
        Panel34.ResumeLayout(False)
        Panel34.PerformLayout()
        Panel263.ResumeLayout(False)
        Panel263.PerformLayout()
        Panel35.ResumeLayout(False)
        Panel35.PerformLayout()
        Panel36.ResumeLayout(False)
        Panel36.PerformLayout()
        Panel262.ResumeLayout(False)
        Panel262.PerformLayout()
        Panel39.ResumeLayout(False)
        Panel39.PerformLayout()
        Panel261.ResumeLayout(False)
        Panel261.PerformLayout()
        Panel40.ResumeLayout(False)
        Panel40.PerformLayout()
    End Sub

End Class
