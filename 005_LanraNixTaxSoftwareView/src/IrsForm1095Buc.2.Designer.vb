Partial Class IrsForm1095Buc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Panel44.SuspendLayout()
        Panel42.SuspendLayout()
        Panel41.SuspendLayout()
        Panel266.SuspendLayout()
        Panel273.SuspendLayout()
        Panel275.SuspendLayout()
        Panel278.SuspendLayout()
        Panel274.SuspendLayout()
        Panel279.SuspendLayout()
        Panel280.SuspendLayout()
        Panel276.SuspendLayout()
        Panel277.SuspendLayout()
        Panel258.SuspendLayout()
        Panel149.SuspendLayout()
        Panel260.SuspendLayout()
        Panel147.SuspendLayout()
        Panel148.SuspendLayout()
        Panel150.SuspendLayout()
        Panel152.SuspendLayout()
        Panel153.SuspendLayout()
        Panel155.SuspendLayout()
        Panel156.SuspendLayout()
        Panel151.SuspendLayout()
        Panel157.SuspendLayout()
        Panel259.SuspendLayout()
        Panel154.SuspendLayout()
        Panel26.SuspendLayout()
        Panel28.SuspendLayout()
        Panel265.SuspendLayout()
        Panel29.SuspendLayout()
        Panel32.SuspendLayout()
        Panel264.SuspendLayout()
        Panel33.SuspendLayout()
        Panel34.SuspendLayout()
        Panel263.SuspendLayout()
        Panel35.SuspendLayout()
        Panel36.SuspendLayout()
        Panel262.SuspendLayout()
        Panel39.SuspendLayout()
        Panel261.SuspendLayout()
        Panel40.SuspendLayout()
        Panel46.SuspendLayout()
        Panel90.SuspendLayout()
        Panel206.SuspendLayout()
        Panel207.SuspendLayout()
        Panel208.SuspendLayout()
        Panel209.SuspendLayout()
        Panel210.SuspendLayout()
        Panel211.SuspendLayout()
        Panel212.SuspendLayout()
        Panel213.SuspendLayout()
        Panel214.SuspendLayout()
        Panel215.SuspendLayout()
        Panel216.SuspendLayout()
        Panel141.SuspendLayout()
        Panel76.SuspendLayout()
        Panel77.SuspendLayout()
        Panel78.SuspendLayout()
        Panel79.SuspendLayout()
        Panel80.SuspendLayout()
        Panel81.SuspendLayout()
        Panel82.SuspendLayout()
        Panel83.SuspendLayout()
        Panel217.SuspendLayout()
        Panel85.SuspendLayout()
        Panel86.SuspendLayout()
        Panel87.SuspendLayout()
        Panel88.SuspendLayout()
        Panel89.SuspendLayout()
        Panel10.SuspendLayout()
        Panel225.SuspendLayout()
        Panel17.SuspendLayout()
        Panel224.SuspendLayout()
        Panel15.SuspendLayout()
        Panel223.SuspendLayout()
        Panel139.SuspendLayout()
        Panel218.SuspendLayout()
        Panel221.SuspendLayout()
        Panel135.SuspendLayout()
        Panel220.SuspendLayout()
        Panel132.SuspendLayout()
        Panel219.SuspendLayout()
        Panel134.SuspendLayout()
        Panel222.SuspendLayout()
        Panel133.SuspendLayout()
        Panel226.SuspendLayout()
        Panel227.SuspendLayout()
        Panel138.SuspendLayout()
        Panel228.SuspendLayout()
        Panel19.SuspendLayout()
        Panel9.SuspendLayout()
        Panel140.SuspendLayout()
        Panel142.SuspendLayout()
        Panel143.SuspendLayout()
        Panel136.SuspendLayout()
        Panel137.SuspendLayout()
        Panel229.SuspendLayout()
        Panel232.SuspendLayout()
        Panel20.SuspendLayout()
        Panel21.SuspendLayout()
        Panel22.SuspendLayout()
        Panel231.SuspendLayout()
        Panel23.SuspendLayout()
        Panel24.SuspendLayout()
        Panel230.SuspendLayout()
        Panel25.SuspendLayout()
        Panel7.SuspendLayout()
        TabPage2.SuspendLayout()
        Panel49.SuspendLayout()
        Panel51.SuspendLayout()
        Panel50.SuspendLayout()
        Panel37.SuspendLayout()
        Panel38.SuspendLayout()
        Panel30.SuspendLayout()
        Panel31.SuspendLayout()
        Panel8.SuspendLayout()
        Panel12.SuspendLayout()
        TabPage1.SuspendLayout()
        TabControl1.SuspendLayout()
        TabPage3.SuspendLayout()
        Panel281.SuspendLayout()
        Panel282.SuspendLayout()
        Panel283.SuspendLayout()
        Panel284.SuspendLayout()
        Panel285.SuspendLayout()
        Panel286.SuspendLayout()
        Panel287.SuspendLayout()
        Panel288.SuspendLayout()
        Panel289.SuspendLayout()
        Panel290.SuspendLayout()
        Panel291.SuspendLayout()
        Panel292.SuspendLayout()
        Panel294.SuspendLayout()
        Panel295.SuspendLayout()
        Panel296.SuspendLayout()
        Panel297.SuspendLayout()
        Panel298.SuspendLayout()
        Panel299.SuspendLayout()
        Panel300.SuspendLayout()
        Panel301.SuspendLayout()
        Panel302.SuspendLayout()
        Panel303.SuspendLayout()
        Panel304.SuspendLayout()
        Panel305.SuspendLayout()
        Panel306.SuspendLayout()
        Panel307.SuspendLayout()
        Panel308.SuspendLayout()
        Panel310.SuspendLayout()
        Panel311.SuspendLayout()
        Panel293.SuspendLayout()
        Panel309.SuspendLayout()
        SuspendLayout()
        ' 
        ' chkIs29June
        ' 
        chkIs29June.AutoSize = True
        chkIs29June.Enabled = False
        chkIs29June.Location = New Point(12, 6)
        chkIs29June.Margin = New Padding(4, 3, 4, 3)
        chkIs29June.Name = "chkIs29June"
        chkIs29June.Size = New Size(15, 14)
        chkIs29June.TabIndex = 483
        chkIs29June.TabStop = False
        chkIs29June.UseVisualStyleBackColor = True
        ' 
        ' lblL34_Suffix
        ' 
        lblL34_Suffix.AutoSize = True
        lblL34_Suffix.Location = New Point(913, 429)
        lblL34_Suffix.Margin = New Padding(4, 0, 4, 0)
        lblL34_Suffix.Name = "lblL34_Suffix"
        lblL34_Suffix.Size = New Size(0, 14)
        lblL34_Suffix.TabIndex = 1964
        lblL34_Suffix.Visible = False
        ' 
        ' lblL34_LastName
        ' 
        lblL34_LastName.AutoSize = True
        lblL34_LastName.Location = New Point(876, 429)
        lblL34_LastName.Margin = New Padding(4, 0, 4, 0)
        lblL34_LastName.Name = "lblL34_LastName"
        lblL34_LastName.Size = New Size(0, 14)
        lblL34_LastName.TabIndex = 1963
        lblL34_LastName.Visible = False
        ' 
        ' lblL34_MI
        ' 
        lblL34_MI.AutoSize = True
        lblL34_MI.Location = New Point(845, 429)
        lblL34_MI.Margin = New Padding(4, 0, 4, 0)
        lblL34_MI.Name = "lblL34_MI"
        lblL34_MI.Size = New Size(0, 14)
        lblL34_MI.TabIndex = 1962
        lblL34_MI.Visible = False
        ' 
        ' chkIs27Oct
        ' 
        chkIs27Oct.AutoSize = True
        chkIs27Oct.Enabled = False
        chkIs27Oct.Location = New Point(12, 6)
        chkIs27Oct.Margin = New Padding(4, 3, 4, 3)
        chkIs27Oct.Name = "chkIs27Oct"
        chkIs27Oct.Size = New Size(15, 14)
        chkIs27Oct.TabIndex = 483
        chkIs27Oct.TabStop = False
        chkIs27Oct.UseVisualStyleBackColor = True
        ' 
        ' chkIs27Nov
        ' 
        chkIs27Nov.AutoSize = True
        chkIs27Nov.Enabled = False
        chkIs27Nov.Location = New Point(12, 6)
        chkIs27Nov.Margin = New Padding(4, 3, 4, 3)
        chkIs27Nov.Name = "chkIs27Nov"
        chkIs27Nov.Size = New Size(15, 14)
        chkIs27Nov.TabIndex = 483
        chkIs27Nov.TabStop = False
        chkIs27Nov.UseVisualStyleBackColor = True
        ' 
        ' txtL28_Name
        ' 
        txtL28_Name.BackColor = Color.White
        txtL28_Name.BorderStyle = BorderStyle.None
        txtL28_Name.Cursor = Cursors.IBeam
        txtL28_Name.Font = New Font("Courier New", 9F)
        txtL28_Name.ForeColor = SystemColors.WindowText
        txtL28_Name.Location = New Point(20, 6)
        txtL28_Name.Margin = New Padding(4, 3, 4, 3)
        txtL28_Name.MaxLength = 47
        txtL28_Name.Name = "txtL28_Name"
        txtL28_Name.ReadOnly = True
        txtL28_Name.RightToLeft = RightToLeft.No
        txtL28_Name.Size = New Size(191, 14)
        txtL28_Name.TabIndex = 49
        ' 
        ' Label66
        ' 
        Label66.AutoSize = True
        Label66.BackColor = Color.Transparent
        Label66.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label66.ForeColor = SystemColors.WindowText
        Label66.Location = New Point(0, 5)
        Label66.Margin = New Padding(4, 0, 4, 0)
        Label66.Name = "Label66"
        Label66.RightToLeft = RightToLeft.No
        Label66.Size = New Size(19, 14)
        Label66.TabIndex = 476
        Label66.Text = "34"
        ' 
        ' txtL28_TIN
        ' 
        txtL28_TIN.AcceptsReturn = True
        txtL28_TIN.BackColor = Color.White
        txtL28_TIN.BorderStyle = BorderStyle.None
        txtL28_TIN.Cursor = Cursors.IBeam
        txtL28_TIN.Font = New Font("Courier New", 9F)
        txtL28_TIN.ForeColor = SystemColors.WindowText
        txtL28_TIN.Location = New Point(1, 6)
        txtL28_TIN.Margin = New Padding(4, 3, 4, 3)
        txtL28_TIN.MaxLength = 11
        txtL28_TIN.Name = "txtL28_TIN"
        txtL28_TIN.ReadOnly = True
        txtL28_TIN.RightToLeft = RightToLeft.No
        txtL28_TIN.Size = New Size(78, 14)
        txtL28_TIN.TabIndex = 50
        txtL28_TIN.TextAlign = HorizontalAlignment.Center
        ' 
        ' DtpL28_Dob
        ' 
        DtpL28_Dob.AcceptsReturn = True
        DtpL28_Dob.BackColor = Color.White
        DtpL28_Dob.BorderStyle = BorderStyle.None
        DtpL28_Dob.Cursor = Cursors.IBeam
        DtpL28_Dob.Font = New Font("Courier New", 9F)
        DtpL28_Dob.ForeColor = SystemColors.WindowText
        DtpL28_Dob.Location = New Point(2, 6)
        DtpL28_Dob.Margin = New Padding(4, 3, 4, 3)
        DtpL28_Dob.MaxLength = 10
        DtpL28_Dob.Name = "DtpL28_Dob"
        DtpL28_Dob.ReadOnly = True
        DtpL28_Dob.RightToLeft = RightToLeft.No
        DtpL28_Dob.Size = New Size(76, 14)
        DtpL28_Dob.TabIndex = 51
        DtpL28_Dob.TextAlign = HorizontalAlignment.Center
        ' 
        ' chkIs28AllMonths
        ' 
        chkIs28AllMonths.AutoSize = True
        chkIs28AllMonths.Enabled = False
        chkIs28AllMonths.Location = New Point(19, 6)
        chkIs28AllMonths.Margin = New Padding(4, 3, 4, 3)
        chkIs28AllMonths.Name = "chkIs28AllMonths"
        chkIs28AllMonths.Size = New Size(15, 14)
        chkIs28AllMonths.TabIndex = 482
        chkIs28AllMonths.TabStop = False
        chkIs28AllMonths.UseVisualStyleBackColor = True
        ' 
        ' chkIs28Jan
        ' 
        chkIs28Jan.AutoSize = True
        chkIs28Jan.Enabled = False
        chkIs28Jan.Location = New Point(12, 6)
        chkIs28Jan.Margin = New Padding(4, 3, 4, 3)
        chkIs28Jan.Name = "chkIs28Jan"
        chkIs28Jan.Size = New Size(15, 14)
        chkIs28Jan.TabIndex = 483
        chkIs28Jan.TabStop = False
        chkIs28Jan.UseVisualStyleBackColor = True
        ' 
        ' chkIs28June
        ' 
        chkIs28June.AutoSize = True
        chkIs28June.Enabled = False
        chkIs28June.Location = New Point(12, 6)
        chkIs28June.Margin = New Padding(4, 3, 4, 3)
        chkIs28June.Name = "chkIs28June"
        chkIs28June.Size = New Size(15, 14)
        chkIs28June.TabIndex = 483
        chkIs28June.TabStop = False
        chkIs28June.UseVisualStyleBackColor = True
        ' 
        ' chkIs28Feb
        ' 
        chkIs28Feb.AutoSize = True
        chkIs28Feb.Enabled = False
        chkIs28Feb.Location = New Point(12, 6)
        chkIs28Feb.Margin = New Padding(4, 3, 4, 3)
        chkIs28Feb.Name = "chkIs28Feb"
        chkIs28Feb.Size = New Size(15, 14)
        chkIs28Feb.TabIndex = 483
        chkIs28Feb.TabStop = False
        chkIs28Feb.UseVisualStyleBackColor = True
        ' 
        ' chkIs28Mar
        ' 
        chkIs28Mar.AutoSize = True
        chkIs28Mar.Enabled = False
        chkIs28Mar.Location = New Point(12, 6)
        chkIs28Mar.Margin = New Padding(4, 3, 4, 3)
        chkIs28Mar.Name = "chkIs28Mar"
        chkIs28Mar.Size = New Size(15, 14)
        chkIs28Mar.TabIndex = 483
        chkIs28Mar.TabStop = False
        chkIs28Mar.UseVisualStyleBackColor = True
        ' 
        ' lblL34_FirstName
        ' 
        lblL34_FirstName.AutoSize = True
        lblL34_FirstName.Location = New Point(807, 429)
        lblL34_FirstName.Margin = New Padding(4, 0, 4, 0)
        lblL34_FirstName.Name = "lblL34_FirstName"
        lblL34_FirstName.Size = New Size(0, 14)
        lblL34_FirstName.TabIndex = 1961
        lblL34_FirstName.Visible = False
        ' 
        ' chkIs29Feb
        ' 
        chkIs29Feb.AutoSize = True
        chkIs29Feb.Enabled = False
        chkIs29Feb.Location = New Point(12, 6)
        chkIs29Feb.Margin = New Padding(4, 3, 4, 3)
        chkIs29Feb.Name = "chkIs29Feb"
        chkIs29Feb.Size = New Size(15, 14)
        chkIs29Feb.TabIndex = 483
        chkIs29Feb.TabStop = False
        chkIs29Feb.UseVisualStyleBackColor = True
        ' 
        ' chkIs28April
        ' 
        chkIs28April.AutoSize = True
        chkIs28April.Enabled = False
        chkIs28April.Location = New Point(12, 6)
        chkIs28April.Margin = New Padding(4, 3, 4, 3)
        chkIs28April.Name = "chkIs28April"
        chkIs28April.Size = New Size(15, 14)
        chkIs28April.TabIndex = 483
        chkIs28April.TabStop = False
        chkIs28April.UseVisualStyleBackColor = True
        ' 
        ' lblL33_Suffix
        ' 
        lblL33_Suffix.AutoSize = True
        lblL33_Suffix.Location = New Point(760, 429)
        lblL33_Suffix.Margin = New Padding(4, 0, 4, 0)
        lblL33_Suffix.Name = "lblL33_Suffix"
        lblL33_Suffix.Size = New Size(0, 14)
        lblL33_Suffix.TabIndex = 1960
        lblL33_Suffix.Visible = False
        ' 
        ' lblL33_LastName
        ' 
        lblL33_LastName.AutoSize = True
        lblL33_LastName.Location = New Point(722, 429)
        lblL33_LastName.Margin = New Padding(4, 0, 4, 0)
        lblL33_LastName.Name = "lblL33_LastName"
        lblL33_LastName.Size = New Size(0, 14)
        lblL33_LastName.TabIndex = 1959
        lblL33_LastName.Visible = False
        ' 
        ' lblL33_MI
        ' 
        lblL33_MI.AutoSize = True
        lblL33_MI.Location = New Point(691, 429)
        lblL33_MI.Margin = New Padding(4, 0, 4, 0)
        lblL33_MI.Name = "lblL33_MI"
        lblL33_MI.Size = New Size(0, 14)
        lblL33_MI.TabIndex = 1958
        lblL33_MI.Visible = False
        ' 
        ' lblL33_FirstName
        ' 
        lblL33_FirstName.AutoSize = True
        lblL33_FirstName.Location = New Point(653, 429)
        lblL33_FirstName.Margin = New Padding(4, 0, 4, 0)
        lblL33_FirstName.Name = "lblL33_FirstName"
        lblL33_FirstName.Size = New Size(0, 14)
        lblL33_FirstName.TabIndex = 1957
        lblL33_FirstName.Visible = False
        ' 
        ' lblL32_Suffix
        ' 
        lblL32_Suffix.AutoSize = True
        lblL32_Suffix.Location = New Point(913, 405)
        lblL32_Suffix.Margin = New Padding(4, 0, 4, 0)
        lblL32_Suffix.Name = "lblL32_Suffix"
        lblL32_Suffix.Size = New Size(0, 14)
        lblL32_Suffix.TabIndex = 1956
        lblL32_Suffix.Visible = False
        ' 
        ' lblL32_LastName
        ' 
        lblL32_LastName.AutoSize = True
        lblL32_LastName.Location = New Point(876, 405)
        lblL32_LastName.Margin = New Padding(4, 0, 4, 0)
        lblL32_LastName.Name = "lblL32_LastName"
        lblL32_LastName.Size = New Size(0, 14)
        lblL32_LastName.TabIndex = 1955
        lblL32_LastName.Visible = False
        ' 
        ' lblL32_MI
        ' 
        lblL32_MI.AutoSize = True
        lblL32_MI.Location = New Point(845, 405)
        lblL32_MI.Margin = New Padding(4, 0, 4, 0)
        lblL32_MI.Name = "lblL32_MI"
        lblL32_MI.Size = New Size(0, 14)
        lblL32_MI.TabIndex = 1954
        lblL32_MI.Visible = False
        ' 
        ' chkIs29Jan
        ' 
        chkIs29Jan.AutoSize = True
        chkIs29Jan.Enabled = False
        chkIs29Jan.Location = New Point(12, 6)
        chkIs29Jan.Margin = New Padding(4, 3, 4, 3)
        chkIs29Jan.Name = "chkIs29Jan"
        chkIs29Jan.Size = New Size(15, 14)
        chkIs29Jan.TabIndex = 483
        chkIs29Jan.TabStop = False
        chkIs29Jan.UseVisualStyleBackColor = True
        ' 
        ' chkIs29AllMonths
        ' 
        chkIs29AllMonths.AutoSize = True
        chkIs29AllMonths.Enabled = False
        chkIs29AllMonths.Location = New Point(19, 6)
        chkIs29AllMonths.Margin = New Padding(4, 3, 4, 3)
        chkIs29AllMonths.Name = "chkIs29AllMonths"
        chkIs29AllMonths.Size = New Size(15, 14)
        chkIs29AllMonths.TabIndex = 482
        chkIs29AllMonths.TabStop = False
        chkIs29AllMonths.UseVisualStyleBackColor = True
        ' 
        ' lblL32_FirstName
        ' 
        lblL32_FirstName.AutoSize = True
        lblL32_FirstName.Location = New Point(807, 405)
        lblL32_FirstName.Margin = New Padding(4, 0, 4, 0)
        lblL32_FirstName.Name = "lblL32_FirstName"
        lblL32_FirstName.Size = New Size(0, 14)
        lblL32_FirstName.TabIndex = 1953
        lblL32_FirstName.Visible = False
        ' 
        ' chkIs28May
        ' 
        chkIs28May.AutoSize = True
        chkIs28May.Enabled = False
        chkIs28May.Location = New Point(12, 6)
        chkIs28May.Margin = New Padding(4, 3, 4, 3)
        chkIs28May.Name = "chkIs28May"
        chkIs28May.Size = New Size(15, 14)
        chkIs28May.TabIndex = 483
        chkIs28May.TabStop = False
        chkIs28May.UseVisualStyleBackColor = True
        ' 
        ' DtpL29_Dob
        ' 
        DtpL29_Dob.AcceptsReturn = True
        DtpL29_Dob.BackColor = Color.White
        DtpL29_Dob.BorderStyle = BorderStyle.None
        DtpL29_Dob.Cursor = Cursors.IBeam
        DtpL29_Dob.Font = New Font("Courier New", 9F)
        DtpL29_Dob.ForeColor = SystemColors.WindowText
        DtpL29_Dob.Location = New Point(2, 6)
        DtpL29_Dob.Margin = New Padding(4, 3, 4, 3)
        DtpL29_Dob.MaxLength = 10
        DtpL29_Dob.Name = "DtpL29_Dob"
        DtpL29_Dob.ReadOnly = True
        DtpL29_Dob.RightToLeft = RightToLeft.No
        DtpL29_Dob.Size = New Size(76, 14)
        DtpL29_Dob.TabIndex = 54
        DtpL29_Dob.TextAlign = HorizontalAlignment.Center
        ' 
        ' lblL31_Suffix
        ' 
        lblL31_Suffix.AutoSize = True
        lblL31_Suffix.Location = New Point(760, 405)
        lblL31_Suffix.Margin = New Padding(4, 0, 4, 0)
        lblL31_Suffix.Name = "lblL31_Suffix"
        lblL31_Suffix.Size = New Size(0, 14)
        lblL31_Suffix.TabIndex = 1952
        lblL31_Suffix.Visible = False
        ' 
        ' lblL31_LastName
        ' 
        lblL31_LastName.AutoSize = True
        lblL31_LastName.Location = New Point(722, 405)
        lblL31_LastName.Margin = New Padding(4, 0, 4, 0)
        lblL31_LastName.Name = "lblL31_LastName"
        lblL31_LastName.Size = New Size(0, 14)
        lblL31_LastName.TabIndex = 1951
        lblL31_LastName.Visible = False
        ' 
        ' lblL31_MI
        ' 
        lblL31_MI.AutoSize = True
        lblL31_MI.Location = New Point(691, 405)
        lblL31_MI.Margin = New Padding(4, 0, 4, 0)
        lblL31_MI.Name = "lblL31_MI"
        lblL31_MI.Size = New Size(0, 14)
        lblL31_MI.TabIndex = 1950
        lblL31_MI.Visible = False
        ' 
        ' lblL31_FirstName
        ' 
        lblL31_FirstName.AutoSize = True
        lblL31_FirstName.Location = New Point(653, 405)
        lblL31_FirstName.Margin = New Padding(4, 0, 4, 0)
        lblL31_FirstName.Name = "lblL31_FirstName"
        lblL31_FirstName.Size = New Size(0, 14)
        lblL31_FirstName.TabIndex = 1949
        lblL31_FirstName.Visible = False
        ' 
        ' lblL30_Suffix
        ' 
        lblL30_Suffix.AutoSize = True
        lblL30_Suffix.Location = New Point(913, 384)
        lblL30_Suffix.Margin = New Padding(4, 0, 4, 0)
        lblL30_Suffix.Name = "lblL30_Suffix"
        lblL30_Suffix.Size = New Size(0, 14)
        lblL30_Suffix.TabIndex = 1948
        lblL30_Suffix.Visible = False
        ' 
        ' chkIs28July
        ' 
        chkIs28July.AutoSize = True
        chkIs28July.Enabled = False
        chkIs28July.Location = New Point(12, 6)
        chkIs28July.Margin = New Padding(4, 3, 4, 3)
        chkIs28July.Name = "chkIs28July"
        chkIs28July.Size = New Size(15, 14)
        chkIs28July.TabIndex = 483
        chkIs28July.TabStop = False
        chkIs28July.UseVisualStyleBackColor = True
        ' 
        ' lblL30_LastName
        ' 
        lblL30_LastName.AutoSize = True
        lblL30_LastName.Location = New Point(876, 384)
        lblL30_LastName.Margin = New Padding(4, 0, 4, 0)
        lblL30_LastName.Name = "lblL30_LastName"
        lblL30_LastName.Size = New Size(0, 14)
        lblL30_LastName.TabIndex = 1947
        lblL30_LastName.Visible = False
        ' 
        ' txtL29_TIN
        ' 
        txtL29_TIN.AcceptsReturn = True
        txtL29_TIN.BackColor = Color.White
        txtL29_TIN.BorderStyle = BorderStyle.None
        txtL29_TIN.Cursor = Cursors.IBeam
        txtL29_TIN.Font = New Font("Courier New", 9F)
        txtL29_TIN.ForeColor = SystemColors.WindowText
        txtL29_TIN.Location = New Point(1, 6)
        txtL29_TIN.Margin = New Padding(4, 3, 4, 3)
        txtL29_TIN.MaxLength = 11
        txtL29_TIN.Name = "txtL29_TIN"
        txtL29_TIN.ReadOnly = True
        txtL29_TIN.RightToLeft = RightToLeft.No
        txtL29_TIN.Size = New Size(78, 14)
        txtL29_TIN.TabIndex = 53
        txtL29_TIN.TextAlign = HorizontalAlignment.Center
        ' 
        ' chkIs28Dec
        ' 
        chkIs28Dec.AutoSize = True
        chkIs28Dec.Enabled = False
        chkIs28Dec.Location = New Point(12, 6)
        chkIs28Dec.Margin = New Padding(4, 3, 4, 3)
        chkIs28Dec.Name = "chkIs28Dec"
        chkIs28Dec.Size = New Size(15, 14)
        chkIs28Dec.TabIndex = 483
        chkIs28Dec.TabStop = False
        chkIs28Dec.UseVisualStyleBackColor = True
        ' 
        ' lblL30_MI
        ' 
        lblL30_MI.AutoSize = True
        lblL30_MI.Location = New Point(844, 384)
        lblL30_MI.Margin = New Padding(4, 0, 4, 0)
        lblL30_MI.Name = "lblL30_MI"
        lblL30_MI.Size = New Size(0, 14)
        lblL30_MI.TabIndex = 1946
        lblL30_MI.Visible = False
        ' 
        ' lblL30_FirstName
        ' 
        lblL30_FirstName.AutoSize = True
        lblL30_FirstName.Location = New Point(806, 384)
        lblL30_FirstName.Margin = New Padding(4, 0, 4, 0)
        lblL30_FirstName.Name = "lblL30_FirstName"
        lblL30_FirstName.Size = New Size(0, 14)
        lblL30_FirstName.TabIndex = 1945
        lblL30_FirstName.Visible = False
        ' 
        ' lblL29_Suffix
        ' 
        lblL29_Suffix.AutoSize = True
        lblL29_Suffix.Location = New Point(758, 384)
        lblL29_Suffix.Margin = New Padding(4, 0, 4, 0)
        lblL29_Suffix.Name = "lblL29_Suffix"
        lblL29_Suffix.Size = New Size(0, 14)
        lblL29_Suffix.TabIndex = 1944
        lblL29_Suffix.Visible = False
        ' 
        ' lblL29_LastName
        ' 
        lblL29_LastName.AutoSize = True
        lblL29_LastName.Location = New Point(721, 384)
        lblL29_LastName.Margin = New Padding(4, 0, 4, 0)
        lblL29_LastName.Name = "lblL29_LastName"
        lblL29_LastName.Size = New Size(0, 14)
        lblL29_LastName.TabIndex = 1943
        lblL29_LastName.Visible = False
        ' 
        ' lblL27_FirstName
        ' 
        lblL27_FirstName.AutoSize = True
        lblL27_FirstName.Location = New Point(348, 429)
        lblL27_FirstName.Margin = New Padding(4, 0, 4, 0)
        lblL27_FirstName.Name = "lblL27_FirstName"
        lblL27_FirstName.Size = New Size(0, 14)
        lblL27_FirstName.TabIndex = 1933
        lblL27_FirstName.Visible = False
        ' 
        ' Label99
        ' 
        Label99.AutoSize = True
        Label99.BackColor = Color.Transparent
        Label99.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label99.ForeColor = SystemColors.WindowText
        Label99.Location = New Point(0, 5)
        Label99.Margin = New Padding(4, 0, 4, 0)
        Label99.Name = "Label99"
        Label99.RightToLeft = RightToLeft.No
        Label99.Size = New Size(19, 14)
        Label99.TabIndex = 476
        Label99.Text = "35"
        ' 
        ' chkIs28Nov
        ' 
        chkIs28Nov.AutoSize = True
        chkIs28Nov.Enabled = False
        chkIs28Nov.Location = New Point(12, 6)
        chkIs28Nov.Margin = New Padding(4, 3, 4, 3)
        chkIs28Nov.Name = "chkIs28Nov"
        chkIs28Nov.Size = New Size(15, 14)
        chkIs28Nov.TabIndex = 483
        chkIs28Nov.TabStop = False
        chkIs28Nov.UseVisualStyleBackColor = True
        ' 
        ' chkIs28Oct
        ' 
        chkIs28Oct.AutoSize = True
        chkIs28Oct.Enabled = False
        chkIs28Oct.Location = New Point(12, 6)
        chkIs28Oct.Margin = New Padding(4, 3, 4, 3)
        chkIs28Oct.Name = "chkIs28Oct"
        chkIs28Oct.Size = New Size(15, 14)
        chkIs28Oct.TabIndex = 483
        chkIs28Oct.TabStop = False
        chkIs28Oct.UseVisualStyleBackColor = True
        ' 
        ' chkIs28Sep
        ' 
        chkIs28Sep.AutoSize = True
        chkIs28Sep.Enabled = False
        chkIs28Sep.Location = New Point(12, 6)
        chkIs28Sep.Margin = New Padding(4, 3, 4, 3)
        chkIs28Sep.Name = "chkIs28Sep"
        chkIs28Sep.Size = New Size(15, 14)
        chkIs28Sep.TabIndex = 483
        chkIs28Sep.TabStop = False
        chkIs28Sep.UseVisualStyleBackColor = True
        ' 
        ' lblL29_MI
        ' 
        lblL29_MI.AutoSize = True
        lblL29_MI.Location = New Point(690, 384)
        lblL29_MI.Margin = New Padding(4, 0, 4, 0)
        lblL29_MI.Name = "lblL29_MI"
        lblL29_MI.Size = New Size(0, 14)
        lblL29_MI.TabIndex = 1942
        lblL29_MI.Visible = False
        ' 
        ' lblL29_FirstName
        ' 
        lblL29_FirstName.AutoSize = True
        lblL29_FirstName.Location = New Point(652, 384)
        lblL29_FirstName.Margin = New Padding(4, 0, 4, 0)
        lblL29_FirstName.Name = "lblL29_FirstName"
        lblL29_FirstName.Size = New Size(0, 14)
        lblL29_FirstName.TabIndex = 1941
        lblL29_FirstName.Visible = False
        ' 
        ' lblL28_Suffix
        ' 
        lblL28_Suffix.AutoSize = True
        lblL28_Suffix.Location = New Point(608, 429)
        lblL28_Suffix.Margin = New Padding(4, 0, 4, 0)
        lblL28_Suffix.Name = "lblL28_Suffix"
        lblL28_Suffix.Size = New Size(0, 14)
        lblL28_Suffix.TabIndex = 1940
        lblL28_Suffix.Visible = False
        ' 
        ' lblL28_LastName
        ' 
        lblL28_LastName.AutoSize = True
        lblL28_LastName.Location = New Point(570, 429)
        lblL28_LastName.Margin = New Padding(4, 0, 4, 0)
        lblL28_LastName.Name = "lblL28_LastName"
        lblL28_LastName.Size = New Size(0, 14)
        lblL28_LastName.TabIndex = 1939
        lblL28_LastName.Visible = False
        ' 
        ' lblL28_MI
        ' 
        lblL28_MI.AutoSize = True
        lblL28_MI.Location = New Point(539, 429)
        lblL28_MI.Margin = New Padding(4, 0, 4, 0)
        lblL28_MI.Name = "lblL28_MI"
        lblL28_MI.Size = New Size(0, 14)
        lblL28_MI.TabIndex = 1938
        lblL28_MI.Visible = False
        ' 
        ' lblL28_FirstName
        ' 
        lblL28_FirstName.AutoSize = True
        lblL28_FirstName.Location = New Point(502, 429)
        lblL28_FirstName.Margin = New Padding(4, 0, 4, 0)
        lblL28_FirstName.Name = "lblL28_FirstName"
        lblL28_FirstName.Size = New Size(0, 14)
        lblL28_FirstName.TabIndex = 1937
        lblL28_FirstName.Visible = False
        ' 
        ' lblL27_Suffix
        ' 
        lblL27_Suffix.AutoSize = True
        lblL27_Suffix.Location = New Point(454, 429)
        lblL27_Suffix.Margin = New Padding(4, 0, 4, 0)
        lblL27_Suffix.Name = "lblL27_Suffix"
        lblL27_Suffix.Size = New Size(0, 14)
        lblL27_Suffix.TabIndex = 1936
        lblL27_Suffix.Visible = False
        ' 
        ' lblL27_LastName
        ' 
        lblL27_LastName.AutoSize = True
        lblL27_LastName.Location = New Point(416, 429)
        lblL27_LastName.Margin = New Padding(4, 0, 4, 0)
        lblL27_LastName.Name = "lblL27_LastName"
        lblL27_LastName.Size = New Size(0, 14)
        lblL27_LastName.TabIndex = 1935
        lblL27_LastName.Visible = False
        ' 
        ' lblL27_MI
        ' 
        lblL27_MI.AutoSize = True
        lblL27_MI.Location = New Point(385, 429)
        lblL27_MI.Margin = New Padding(4, 0, 4, 0)
        lblL27_MI.Name = "lblL27_MI"
        lblL27_MI.Size = New Size(0, 14)
        lblL27_MI.TabIndex = 1934
        lblL27_MI.Visible = False
        ' 
        ' txtL29_Name
        ' 
        txtL29_Name.BackColor = Color.White
        txtL29_Name.BorderStyle = BorderStyle.None
        txtL29_Name.Cursor = Cursors.IBeam
        txtL29_Name.Font = New Font("Courier New", 9F)
        txtL29_Name.ForeColor = SystemColors.WindowText
        txtL29_Name.Location = New Point(20, 6)
        txtL29_Name.Margin = New Padding(4, 3, 4, 3)
        txtL29_Name.MaxLength = 47
        txtL29_Name.Name = "txtL29_Name"
        txtL29_Name.ReadOnly = True
        txtL29_Name.RightToLeft = RightToLeft.No
        txtL29_Name.Size = New Size(191, 14)
        txtL29_Name.TabIndex = 52
        ' 
        ' chkIs28Aug
        ' 
        chkIs28Aug.AutoSize = True
        chkIs28Aug.Enabled = False
        chkIs28Aug.Location = New Point(12, 6)
        chkIs28Aug.Margin = New Padding(4, 3, 4, 3)
        chkIs28Aug.Name = "chkIs28Aug"
        chkIs28Aug.Size = New Size(15, 14)
        chkIs28Aug.TabIndex = 483
        chkIs28Aug.TabStop = False
        chkIs28Aug.UseVisualStyleBackColor = True
        ' 
        ' lblL26_Suffix
        ' 
        lblL26_Suffix.AutoSize = True
        lblL26_Suffix.Location = New Point(608, 405)
        lblL26_Suffix.Margin = New Padding(4, 0, 4, 0)
        lblL26_Suffix.Name = "lblL26_Suffix"
        lblL26_Suffix.Size = New Size(0, 14)
        lblL26_Suffix.TabIndex = 1932
        lblL26_Suffix.Visible = False
        ' 
        ' chkIs27Sep
        ' 
        chkIs27Sep.AutoSize = True
        chkIs27Sep.Enabled = False
        chkIs27Sep.Location = New Point(12, 6)
        chkIs27Sep.Margin = New Padding(4, 3, 4, 3)
        chkIs27Sep.Name = "chkIs27Sep"
        chkIs27Sep.Size = New Size(15, 14)
        chkIs27Sep.TabIndex = 483
        chkIs27Sep.TabStop = False
        chkIs27Sep.UseVisualStyleBackColor = True
        ' 
        ' chkIs27Dec
        ' 
        chkIs27Dec.AutoSize = True
        chkIs27Dec.Enabled = False
        chkIs27Dec.Location = New Point(12, 6)
        chkIs27Dec.Margin = New Padding(4, 3, 4, 3)
        chkIs27Dec.Name = "chkIs27Dec"
        chkIs27Dec.Size = New Size(15, 14)
        chkIs27Dec.TabIndex = 483
        chkIs27Dec.TabStop = False
        chkIs27Dec.UseVisualStyleBackColor = True
        ' 
        ' chkIs27July
        ' 
        chkIs27July.AutoSize = True
        chkIs27July.Enabled = False
        chkIs27July.Location = New Point(12, 6)
        chkIs27July.Margin = New Padding(4, 3, 4, 3)
        chkIs27July.Name = "chkIs27July"
        chkIs27July.Size = New Size(15, 14)
        chkIs27July.TabIndex = 483
        chkIs27July.TabStop = False
        chkIs27July.UseVisualStyleBackColor = True
        ' 
        ' chkIs27May
        ' 
        chkIs27May.AutoSize = True
        chkIs27May.Enabled = False
        chkIs27May.Location = New Point(12, 6)
        chkIs27May.Margin = New Padding(4, 3, 4, 3)
        chkIs27May.Name = "chkIs27May"
        chkIs27May.Size = New Size(15, 14)
        chkIs27May.TabIndex = 483
        chkIs27May.TabStop = False
        chkIs27May.UseVisualStyleBackColor = True
        ' 
        ' txtL33_Name
        ' 
        txtL33_Name.BackColor = Color.White
        txtL33_Name.BorderStyle = BorderStyle.None
        txtL33_Name.Cursor = Cursors.IBeam
        txtL33_Name.Font = New Font("Courier New", 9F)
        txtL33_Name.ForeColor = SystemColors.WindowText
        txtL33_Name.Location = New Point(20, 6)
        txtL33_Name.Margin = New Padding(4, 3, 4, 3)
        txtL33_Name.MaxLength = 47
        txtL33_Name.Name = "txtL33_Name"
        txtL33_Name.ReadOnly = True
        txtL33_Name.RightToLeft = RightToLeft.No
        txtL33_Name.Size = New Size(191, 14)
        txtL33_Name.TabIndex = 64
        ' 
        ' lblL26_LastName
        ' 
        lblL26_LastName.AutoSize = True
        lblL26_LastName.Location = New Point(570, 405)
        lblL26_LastName.Margin = New Padding(4, 0, 4, 0)
        lblL26_LastName.Name = "lblL26_LastName"
        lblL26_LastName.Size = New Size(0, 14)
        lblL26_LastName.TabIndex = 1931
        lblL26_LastName.Visible = False
        ' 
        ' chkIs27Aug
        ' 
        chkIs27Aug.AutoSize = True
        chkIs27Aug.Enabled = False
        chkIs27Aug.Location = New Point(12, 6)
        chkIs27Aug.Margin = New Padding(4, 3, 4, 3)
        chkIs27Aug.Name = "chkIs27Aug"
        chkIs27Aug.Size = New Size(15, 14)
        chkIs27Aug.TabIndex = 483
        chkIs27Aug.TabStop = False
        chkIs27Aug.UseVisualStyleBackColor = True
        ' 
        ' lblL26_MI
        ' 
        lblL26_MI.AutoSize = True
        lblL26_MI.Location = New Point(539, 405)
        lblL26_MI.Margin = New Padding(4, 0, 4, 0)
        lblL26_MI.Name = "lblL26_MI"
        lblL26_MI.Size = New Size(0, 14)
        lblL26_MI.TabIndex = 1930
        lblL26_MI.Visible = False
        ' 
        ' lblL26_FirstName
        ' 
        lblL26_FirstName.AutoSize = True
        lblL26_FirstName.Location = New Point(502, 405)
        lblL26_FirstName.Margin = New Padding(4, 0, 4, 0)
        lblL26_FirstName.Name = "lblL26_FirstName"
        lblL26_FirstName.Size = New Size(0, 14)
        lblL26_FirstName.TabIndex = 1929
        lblL26_FirstName.Visible = False
        ' 
        ' lblL25_Suffix
        ' 
        lblL25_Suffix.AutoSize = True
        lblL25_Suffix.Location = New Point(454, 405)
        lblL25_Suffix.Margin = New Padding(4, 0, 4, 0)

    End Sub

End Class
