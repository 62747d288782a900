Partial Class IrsForm1094Cuc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'FPhone
        '
        Me.FPhone.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FPhone.Location = New System.Drawing.Point(545, 160)
        Me.FPhone.Name = "FPhone"
        Me.FPhone.ReadOnly = True
        Me.FPhone.Size = New System.Drawing.Size(200, 14)
        Me.FPhone.TabIndex = 11
        Me.FPhone.TabStop = False
        Me.FPhone.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FPostal
        '
        Me.FPostal.BackColor = System.Drawing.Color.White
        Me.FPostal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FPostal.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.FPostal.Location = New System.Drawing.Point(545, 123)
        Me.FPostal.Name = "FPostal"
        Me.FPostal.ReadOnly = True
        Me.FPostal.Size = New System.Drawing.Size(200, 14)
        Me.FPostal.TabIndex = 6
        Me.FPostal.TabStop = False
        '
        'FState
        '
        Me.FState.BackColor = System.Drawing.Color.White
        Me.FState.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FState.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.FState.Location = New System.Drawing.Point(362, 123)
        Me.FState.Name = "FState"
        Me.FState.ReadOnly = True
        Me.FState.Size = New System.Drawing.Size(130, 14)
        Me.FState.TabIndex = 5
        Me.FState.TabStop = False
        '
        'FName
        '
        Me.FName.BackColor = System.Drawing.Color.White
        Me.FName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FName.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.FName.Location = New System.Drawing.Point(51, 49)
        Me.FName.Name = "FName"
        Me.FName.ReadOnly = True
        Me.FName.Size = New System.Drawing.Size(416, 14)
        Me.FName.TabIndex = 0
        Me.FName.TabStop = False
        '
        'FStreet1
        '
        Me.FStreet1.BackColor = System.Drawing.Color.White
        Me.FStreet1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FStreet1.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.FStreet1.Location = New System.Drawing.Point(51, 86)
        Me.FStreet1.Name = "FStreet1"
        Me.FStreet1.ReadOnly = True
        Me.FStreet1.Size = New System.Drawing.Size(370, 14)
        Me.FStreet1.TabIndex = 2
        Me.FStreet1.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(528, 186)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(19, 14)
        Me.Label16.TabIndex = 123123
        Me.Label16.Text = "10"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(34, 70)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(13, 14)
        Me.Label14.TabIndex = 1223
        Me.Label14.Text = "3"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(528, 144)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(13, 14)
        Me.Label12.TabIndex = 8123
        Me.Label12.Text = "8"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(34, 107)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 14)
        Me.Label10.TabIndex = 622
        Me.Label10.Text = "4"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(34, 144)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 14)
        Me.Label9.TabIndex = 524
        Me.Label9.Text = "7"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(379, 16)
        Me.Label8.TabIndex = 555
        Me.Label8.Text = "Part I:   Applicable Large Employer Member (ALE Member)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(34, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 14)
        Me.Label6.TabIndex = 2999
        Me.Label6.Text = "1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(528, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 14)
        Me.Label5.TabIndex = 99
        Me.Label5.Text = "2"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label38.Location = New System.Drawing.Point(545, 300)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(133, 14)
        Me.Label38.TabIndex = 48
        Me.Label38.Text = "Contact telephone number"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label40.Location = New System.Drawing.Point(51, 300)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(135, 14)
        Me.Label40.TabIndex = 50
        Me.Label40.Text = "Name of person to contact"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label28.Location = New System.Drawing.Point(51, 261)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(66, 14)
        Me.Label28.TabIndex = 36
        Me.Label28.Text = "City or town"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label26.Location = New System.Drawing.Point(362, 261)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(90, 14)
        Me.Label26.TabIndex = 34
        Me.Label26.Text = "State or province"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label33.Location = New System.Drawing.Point(545, 261)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(193, 14)
        Me.Label33.TabIndex = 43
        Me.Label33.Text = "Country and ZIP or foreign postal code"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label30.Location = New System.Drawing.Point(51, 223)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(216, 14)
        Me.Label30.TabIndex = 38
        Me.Label30.Text = "Street address (including room or suite no.)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label20.Location = New System.Drawing.Point(51, 186)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(286, 14)
        Me.Label20.TabIndex = 28
        Me.Label20.Text = "Name of Designated Government Entity (only if applicable)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label21.Location = New System.Drawing.Point(545, 186)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(179, 14)
        Me.Label21.TabIndex = 29
        Me.Label21.Text = "Employer identification number (EIN)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label13.Location = New System.Drawing.Point(545, 144)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(133, 14)
        Me.Label13.TabIndex = 912123
        Me.Label13.Text = "Contact telephone number"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label23.Location = New System.Drawing.Point(51, 144)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(135, 14)
        Me.Label23.TabIndex = 31
        Me.Label23.Text = "Name of person to contact"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label25.Location = New System.Drawing.Point(51, 107)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(66, 14)
        Me.Label25.TabIndex = 33
        Me.Label25.Text = "City or town"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label18.Location = New System.Drawing.Point(362, 107)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(90, 14)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "State or province"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(545, 107)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(193, 14)
        Me.Label24.TabIndex = 32
        Me.Label24.Text = "Country and ZIP or foreign postal code"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label7.Location = New System.Drawing.Point(545, 33)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(179, 14)
        Me.Label7.TabIndex = 999
        Me.Label7.Text = "Employer identification number (EIN)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label11.Location = New System.Drawing.Point(51, 70)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(216, 14)
        Me.Label11.TabIndex = 12332
        Me.Label11.Text = "Street address (including room or suite no.)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label15.Location = New System.Drawing.Point(51, 33)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(165, 14)
        Me.Label15.TabIndex = 1112
        Me.Label15.Text = "Name of ALE Member (Employer)"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Panel19)
        Me.TabPage2.Controls.Add(Me.Panel18)
        Me.TabPage2.Controls.Add(Me.Panel17)
        Me.TabPage2.Controls.Add(Me.ContactTitle)
        Me.TabPage2.Controls.Add(Me.Label53)
        Me.TabPage2.Controls.Add(Me.Label52)
        Me.TabPage2.Controls.Add(Me.Is4980h)
        Me.TabPage2.Controls.Add(Me.Is98percent)
        Me.TabPage2.Controls.Add(Me.IsQualifying)
        Me.TabPage2.Controls.Add(Me.IsReserved)
        Me.TabPage2.Controls.Add(Me.Label51)
        Me.TabPage2.Controls.Add(Me.IsALENo)
        Me.TabPage2.Controls.Add(Me.IsALEYes)
        Me.TabPage2.Controls.Add(Me.TotalALE)
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.Label47)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(812, 430)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Part II"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label3.Location = New System.Drawing.Point(56, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(159, 14)
        Me.Label3.TabIndex = 912128
        Me.Label3.Text = "If ""No,"" do not complete Part IV. "
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Transparent
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Location = New System.Drawing.Point(29, 157)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(725, 1)
        Me.Panel19.TabIndex = 912127
        Me.Panel19.TabStop = True
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Transparent
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Location = New System.Drawing.Point(29, 105)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(725, 1)
        Me.Panel18.TabIndex = 912126
        Me.Panel18.TabStop = True
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Transparent
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Location = New System.Drawing.Point(29, 60)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(725, 1)
        Me.Panel17.TabIndex = 912125
        Me.Panel17.TabStop = True
        '
        'ContactTitle
        '
        Me.ContactTitle.BackColor = System.Drawing.Color.White
        Me.ContactTitle.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactTitle.Location = New System.Drawing.Point(72, 208)
        Me.ContactTitle.MaxLength = 35
        Me.ContactTitle.Name = "ContactTitle"
        Me.ContactTitle.Size = New System.Drawing.Size(225, 22)
        Me.ContactTitle.TabIndex = 8
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(30, 212)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(38, 14)
        Me.Label53.TabIndex = 17
        Me.Label53.Text = "Title："
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label52.Location = New System.Drawing.Point(30, 162)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(662, 33)
        Me.Label52.TabIndex = 16
        Me.Label52.Text = "Under penalties of perjury, I declare that I have examined this return and accomp" &
    "anying documents, and to the best of my knowledge and belief, they are true, cor" &
    "rect, and complete."
        '
        'Is4980h
        '
        Me.Is4980h.AutoSize = True
        Me.Is4980h.Enabled = False
        Me.Is4980h.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Is4980h.Location = New System.Drawing.Point(406, 133)
        Me.Is4980h.Name = "Is4980h"
        Me.Is4980h.Size = New System.Drawing.Size(86, 18)
        Me.Is4980h.TabIndex = 6
        Me.Is4980h.TabStop = False
        Me.Is4980h.Text = "C. Reserved"
        Me.Is4980h.UseVisualStyleBackColor = True
        '
        'Is98percent
        '
        Me.Is98percent.AutoSize = True
        Me.Is98percent.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Is98percent.Location = New System.Drawing.Point(550, 133)
        Me.Is98percent.Name = "Is98percent"
        Me.Is98percent.Size = New System.Drawing.Size(128, 18)
        Me.Is98percent.TabIndex = 7
        Me.Is98percent.Text = "D. 98% Offer Method"
        Me.Is98percent.UseVisualStyleBackColor = True
        '
        'IsQualifying
        '
        Me.IsQualifying.AutoSize = True
        Me.IsQualifying.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.IsQualifying.Location = New System.Drawing.Point(59, 133)
        Me.IsQualifying.Name = "IsQualifying"
        Me.IsQualifying.Size = New System.Drawing.Size(155, 18)
        Me.IsQualifying.TabIndex = 4
        Me.IsQualifying.Text = "A. Qualifying Offer Method"
        Me.IsQualifying.UseVisualStyleBackColor = True
        '
        'IsReserved
        '
        Me.IsReserved.AutoSize = True
        Me.IsReserved.Enabled = False
        Me.IsReserved.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.IsReserved.Location = New System.Drawing.Point(257, 133)
        Me.IsReserved.Name = "IsReserved"
        Me.IsReserved.Size = New System.Drawing.Size(86, 18)
        Me.IsReserved.TabIndex = 5
        Me.IsReserved.TabStop = False
        Me.IsReserved.Text = "B. Reserved"
        Me.IsReserved.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(56, 114)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(265, 14)
        Me.Label51.TabIndex = 11
        Me.Label51.Text = "Certifications of Eligibility (select all that apply):"
        '
        'IsALENo
        '
        Me.IsALENo.AutoSize = True
        Me.IsALENo.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.IsALENo.Location = New System.Drawing.Point(592, 68)
        Me.IsALENo.Name = "IsALENo"
        Me.IsALENo.Size = New System.Drawing.Size(39, 18)
        Me.IsALENo.TabIndex = 3
        Me.IsALENo.Text = "No"
        Me.IsALENo.UseVisualStyleBackColor = True
        '
        'IsALEYes
        '
        Me.IsALEYes.AutoSize = True
        Me.IsALEYes.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.IsALEYes.Location = New System.Drawing.Point(535, 68)
        Me.IsALEYes.Name = "IsALEYes"
        Me.IsALEYes.Size = New System.Drawing.Size(45, 18)
        Me.IsALEYes.TabIndex = 2
        Me.IsALEYes.Text = "Yes"
        Me.IsALEYes.UseVisualStyleBackColor = True
        '
        'TotalALE
        '
        Me.TotalALE.BackColor = System.Drawing.Color.White
        Me.TotalALE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TotalALE.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalALE.Location = New System.Drawing.Point(535, 37)
        Me.TotalALE.MaxLength = 9
        Me.TotalALE.Name = "TotalALE"
        Me.TotalALE.Size = New System.Drawing.Size(88, 15)
        Me.TotalALE.TabIndex = 1
        Me.TotalALE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label50.Location = New System.Drawing.Point(56, 39)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(348, 14)
        Me.Label50.TabIndex = 111
        Me.Label50.Text = "Total number of Forms 1095-C filed by and/or on behalf of ALE Member"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(34, 114)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(19, 14)
        Me.Label49.TabIndex = 11
        Me.Label49.Text = "22"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label48.Location = New System.Drawing.Point(34, 69)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(19, 14)
        Me.Label48.TabIndex = 411
        Me.Label48.Text = "21"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Label47.Location = New System.Drawing.Point(56, 69)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(279, 14)
        Me.Label47.TabIndex = 3111
        Me.Label47.Text = "Is ALE Member a member of an Aggregated ALE Group? "
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label46.Location = New System.Drawing.Point(34, 39)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(19, 14)
        Me.Label46.TabIndex = 2111
        Me.Label46.Text = "20"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(5, 10)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(219, 16)
        Me.Label45.TabIndex = 111
        Me.Label45.Text = "Part II:   ALE Member Information"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage3.Controls.Add(Me.Panel8)
        Me.TabPage3.Controls.Add(Me.Panel1)
        Me.TabPage3.Controls.Add(Me.SepAggregatedGroup)
        Me.TabPage3.Controls.Add(Me.OctAggregatedGroup)
        Me.TabPage3.Controls.Add(Me.NovAggregatedGroup)
        Me.TabPage3.Controls.Add(Me.JuneAggregatedGroup)
        Me.TabPage3.Controls.Add(Me.AugAggregatedGroup)
        Me.TabPage3.Controls.Add(Me.JulyAggregatedGroup)
        Me.TabPage3.Controls.Add(Me.DecAggregatedGroup)
        Me.TabPage3.Controls.Add(Me.MayAggregatedGroup)
        Me.TabPage3.Controls.Add(Me.AprAggregatedGroup)
        Me.TabPage3.Controls.Add(Me.MarAggregatedGroup)
        Me.TabPage3.Controls.Add(Me.FebAggregatedGroup)
        Me.TabPage3.Controls.Add(Me.JanAggregatedGroup)
        Me.TabPage3.Controls.Add(Me.AllAggregatedGroup)
        Me.TabPage3.Controls.Add(Me.DecEssentialOfferNo)
        Me.TabPage3.Controls.Add(Me.DecEssentialOfferYes)
        Me.TabPage3.Controls.Add(Me.NovEssentialOfferNo)
        Me.TabPage3.Controls.Add(Me.NovEssentialOfferYes)
        Me.TabPage3.Controls.Add(Me.JulyEssentialOfferNo)
        Me.TabPage3.Controls.Add(Me.SepEssentialOfferYes)
        Me.TabPage3.Controls.Add(Me.SepEssentialOfferNo)
        Me.TabPage3.Controls.Add(Me.OctEssentialOfferYes)
        Me.TabPage3.Controls.Add(Me.OctEssentialOfferNo)
        Me.TabPage3.Controls.Add(Me.AugEssentialOfferYes)
        Me.TabPage3.Controls.Add(Me.AugEssentialOfferNo)
        Me.TabPage3.Controls.Add(Me.JulyEssentialOfferYes)
        Me.TabPage3.Controls.Add(Me.JuneEssentialOfferNo)
        Me.TabPage3.Controls.Add(Me.JuneEssentialOfferYes)
        Me.TabPage3.Controls.Add(Me.MayEssentialOfferNo)
        Me.TabPage3.Controls.Add(Me.MayEssentialOfferYes)
        Me.TabPage3.Controls.Add(Me.AprEssentialOfferNo)
        Me.TabPage3.Controls.Add(Me.AprEssentialOfferYes)
        Me.TabPage3.Controls.Add(Me.MarEssentialOfferNo)
        Me.TabPage3.Controls.Add(Me.MarEssentialOfferYes)
        Me.TabPage3.Controls.Add(Me.FebEssentialOfferNo)
        Me.TabPage3.Controls.Add(Me.FebEssentialOfferYes)
        Me.TabPage3.Controls.Add(Me.JanEssentialOfferNo)
        Me.TabPage3.Controls.Add(Me.AllEssentialOfferNo)
        Me.TabPage3.Controls.Add(Me.JanEssentialOfferYes)
        Me.TabPage3.Controls.Add(Me.AllEssentialOfferYes)
        Me.TabPage3.Controls.Add(Me.DecSection4980hCount)
        Me.TabPage3.Controls.Add(Me.AllSection4980hCount)
        Me.TabPage3.Controls.Add(Me.NovSection4980hCount)
        Me.TabPage3.Controls.Add(Me.AllALEmemberCount)
        Me.TabPage3.Controls.Add(Me.OctSection4980hCount)
        Me.TabPage3.Controls.Add(Me.DecALEmemberCount)
        Me.TabPage3.Controls.Add(Me.SepSection4980hCount)
        Me.TabPage3.Controls.Add(Me.NovALEmemberCount)
        Me.TabPage3.Controls.Add(Me.AugSection4980hCount)
        Me.TabPage3.Controls.Add(Me.OctALEmemberCount)
        Me.TabPage3.Controls.Add(Me.JulySection4980hCount)
        Me.TabPage3.Controls.Add(Me.SepALEmemberCount)
        Me.TabPage3.Controls.Add(Me.JuneSection4980hCount)
        Me.TabPage3.Controls.Add(Me.AugALEmemberCount)
        Me.TabPage3.Controls.Add(Me.MaySection4980hCount)
        Me.TabPage3.Controls.Add(Me.AprSection4980hCount)
        Me.TabPage3.Controls.Add(Me.MarSection4980hCount)
        Me.TabPage3.Controls.Add(Me.FebSection4980hCount)
        Me.TabPage3.Controls.Add(Me.JulyALEmemberCount)
        Me.TabPage3.Controls.Add(Me.JuneALEmemberCount)
        Me.TabPage3.Controls.Add(Me.FebALEmemberCount)
        Me.TabPage3.Controls.Add(Me.MarALEmemberCount)
        Me.TabPage3.Controls.Add(Me.JanSection4980hCount)
        Me.TabPage3.Controls.Add(Me.AprALEmemberCount)
        Me.TabPage3.Controls.Add(Me.MayALEmemberCount)
        Me.TabPage3.Controls.Add(Me.JanALEmemberCount)
        Me.TabPage3.Controls.Add(Me.Panel3)
        Me.TabPage3.Controls.Add(Me.Panel4)
        Me.TabPage3.Controls.Add(Me.Panel5)
        Me.TabPage3.Controls.Add(Me.Panel6)
        Me.TabPage3.Controls.Add(Me.Panel2)
        Me.TabPage3.Controls.Add(Me.Label55)
        Me.TabPage3.Controls.Add(Me.panl3)
        Me.TabPage3.Controls.Add(Me.Panel9)
        Me.TabPage3.Controls.Add(Me.Panel10)
        Me.TabPage3.Controls.Add(Me.Panel11)
        Me.TabPage3.Controls.Add(Me.Panel12)
        Me.TabPage3.Controls.Add(Me.Panel7)
        Me.TabPage3.Font = New System.Drawing.Font("Arial", 7.8!)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(812, 430)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Part III"
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label84)
        Me.Panel8.Controls.Add(Me.Label88)
        Me.Panel8.Controls.Add(Me.Label89)
        Me.Panel8.Controls.Add(Me.Label90)
        Me.Panel8.Controls.Add(Me.Label91)
        Me.Panel8.Controls.Add(Me.Label92)
        Me.Panel8.Controls.Add(Me.Label93)
        Me.Panel8.Controls.Add(Me.Label78)
        Me.Panel8.Controls.Add(Me.Label79)
        Me.Panel8.Controls.Add(Me.Label77)
        Me.Panel8.Controls.Add(Me.Label86)
        Me.Panel8.Controls.Add(Me.Label73)
        Me.Panel8.Controls.Add(Me.Label87)
        Me.Panel8.Controls.Add(Me.Label83)
        Me.Panel8.Controls.Add(Me.Label74)
        Me.Panel8.Controls.Add(Me.Label75)
        Me.Panel8.Controls.Add(Me.Label76)
        Me.Panel8.Controls.Add(Me.Label65)
        Me.Panel8.Controls.Add(Me.Label82)
        Me.Panel8.Controls.Add(Me.Label80)
        Me.Panel8.Controls.Add(Me.Label70)
        Me.Panel8.Controls.Add(Me.Label72)
        Me.Panel8.Controls.Add(Me.Label66)
        Me.Panel8.Controls.Add(Me.Label67)
        Me.Panel8.Controls.Add(Me.Label81)
        Me.Panel8.Controls.Add(Me.Label85)
        Me.Panel8.Location = New System.Drawing.Point(24, 88)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(119, 333)
        Me.Panel8.TabIndex = 121211
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label84.Location = New System.Drawing.Point(56, 307)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(29, 15)
        Me.Label84.TabIndex = 11
        Me.Label84.Text = "Dec"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label88.Location = New System.Drawing.Point(56, 281)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(28, 15)
        Me.Label88.TabIndex = 12
        Me.Label88.Text = "Nov"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label89.Location = New System.Drawing.Point(56, 256)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(25, 15)
        Me.Label89.TabIndex = 13
        Me.Label89.Text = "Oct"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label90.Location = New System.Drawing.Point(56, 231)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(32, 15)
        Me.Label90.TabIndex = 14
        Me.Label90.Text = "Sept"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label91.Location = New System.Drawing.Point(56, 205)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(28, 15)
        Me.Label91.TabIndex = 15
        Me.Label91.Text = "Aug"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label92.Location = New System.Drawing.Point(56, 180)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(28, 15)
        Me.Label92.TabIndex = 16
        Me.Label92.Text = "July"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label93.Location = New System.Drawing.Point(56, 155)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(34, 15)
        Me.Label93.TabIndex = 17
        Me.Label93.Text = "June"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label78.Location = New System.Drawing.Point(56, 129)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(28, 15)
        Me.Label78.TabIndex = 10
        Me.Label78.Text = "May"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label79.Location = New System.Drawing.Point(4, 307)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(19, 14)
        Me.Label79.TabIndex = 11
        Me.Label79.Text = "35"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label77.Location = New System.Drawing.Point(56, 104)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(25, 15)
        Me.Label77.TabIndex = 9
        Me.Label77.Text = "Apr"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label86.Location = New System.Drawing.Point(4, 104)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(19, 14)
        Me.Label86.TabIndex = 18
        Me.Label86.Text = "27"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label73.Location = New System.Drawing.Point(56, 53)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(28, 15)
        Me.Label73.TabIndex = 5
        Me.Label73.Text = "Feb"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label87.Location = New System.Drawing.Point(4, 79)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(19, 14)
        Me.Label87.TabIndex = 19
        Me.Label87.Text = "26"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label83.Location = New System.Drawing.Point(56, 79)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(27, 15)
        Me.Label83.TabIndex = 15
        Me.Label83.Text = "Mar"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label74.Location = New System.Drawing.Point(4, 281)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(19, 14)
        Me.Label74.TabIndex = 6
        Me.Label74.Text = "34"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label75.Location = New System.Drawing.Point(4, 256)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(19, 14)
        Me.Label75.TabIndex = 7
        Me.Label75.Text = "33"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label76.Location = New System.Drawing.Point(4, 231)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(19, 14)
        Me.Label76.TabIndex = 8
        Me.Label76.Text = "32"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label65.Location = New System.Drawing.Point(4, 3)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(19, 14)
        Me.Label65.TabIndex = 0
        Me.Label65.Text = "23"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label82.Location = New System.Drawing.Point(4, 28)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(19, 14)
        Me.Label82.TabIndex = 14
        Me.Label82.Text = "24"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Label80.Location = New System.Drawing.Point(56, 28)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(27, 15)
        Me.Label80.TabIndex = 12
        Me.Label80.Text = "Jan"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label70.Location = New System.Drawing.Point(4, 205)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(19, 14)
        Me.Label70.TabIndex = 3
        Me.Label70.Text = "31"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label72.Location = New System.Drawing.Point(4, 129)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(19, 14)
        Me.Label72.TabIndex = 4
        Me.Label72.Text = "28"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label66.Location = New System.Drawing.Point(4, 180)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(19, 14)
        Me.Label66.TabIndex = 1
        Me.Label66.Text = "30"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label67.Location = New System.Drawing.Point(4, 155)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(19, 14)
        Me.Label67.TabIndex = 2
        Me.Label67.Text = "29"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(35, 3)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(82, 15)
        Me.Label81.TabIndex = 13
        Me.Label81.Text = "All 12 months"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label85.Location = New System.Drawing.Point(4, 53)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(19, 14)
        Me.Label85.TabIndex = 17
        Me.Label85.Text = "25"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(24, 35)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(119, 54)
        Me.Panel1.TabIndex = 131313
        '
        'SepAggregatedGroup
        '
        Me.SepAggregatedGroup.AutoSize = True
        Me.SepAggregatedGroup.Location = New System.Drawing.Point(578, 323)
        Me.SepAggregatedGroup.Name = "SepAggregatedGroup"
        Me.SepAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        Me.SepAggregatedGroup.TabIndex = 50
        Me.SepAggregatedGroup.UseVisualStyleBackColor = True
        '
        'OctAggregatedGroup
        '
        Me.OctAggregatedGroup.AutoSize = True
        Me.OctAggregatedGroup.Location = New System.Drawing.Point(578, 348)
        Me.OctAggregatedGroup.Name = "OctAggregatedGroup"
        Me.OctAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        Me.OctAggregatedGroup.TabIndex = 55
        Me.OctAggregatedGroup.UseVisualStyleBackColor = True
        '
        'NovAggregatedGroup
        '
        Me.NovAggregatedGroup.AutoSize = True
        Me.NovAggregatedGroup.Location = New System.Drawing.Point(578, 373)
        Me.NovAggregatedGroup.Name = "NovAggregatedGroup"
        Me.NovAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        Me.NovAggregatedGroup.TabIndex = 60
        Me.NovAggregatedGroup.UseVisualStyleBackColor = True
        '
        'JuneAggregatedGroup
        '
        Me.JuneAggregatedGroup.AutoSize = True
        Me.JuneAggregatedGroup.Location = New System.Drawing.Point(578, 247)
        Me.JuneAggregatedGroup.Name = "JuneAggregatedGroup"
        Me.JuneAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        Me.JuneAggregatedGroup.TabIndex = 35
        Me.JuneAggregatedGroup.UseVisualStyleBackColor = True
        '
        'AugAggregatedGroup
        '
        Me.AugAggregatedGroup.AutoSize = True
        Me.AugAggregatedGroup.Location = New System.Drawing.Point(578, 297)
        Me.AugAggregatedGroup.Name = "AugAggregatedGroup"
        Me.AugAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        Me.AugAggregatedGroup.TabIndex = 45
        Me.AugAggregatedGroup.UseVisualStyleBackColor = True
        '
        'JulyAggregatedGroup
        '
        Me.JulyAggregatedGroup.AutoSize = True
        Me.JulyAggregatedGroup.Location = New System.Drawing.Point(578, 272)
        Me.JulyAggregatedGroup.Name = "JulyAggregatedGroup"
        Me.JulyAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        Me.JulyAggregatedGroup.TabIndex = 40
        Me.JulyAggregatedGroup.UseVisualStyleBackColor = True
        '
        'DecAggregatedGroup
        '
        Me.DecAggregatedGroup.AutoSize = True
    End Sub
End Class
