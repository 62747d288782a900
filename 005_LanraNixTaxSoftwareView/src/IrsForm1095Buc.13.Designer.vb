Partial Public Class IrsForm1095Buc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        TabPage3.Controls.Add(Panel292)
        TabPage3.Controls.Add(Panel294)
        TabPage3.Controls.Add(Panel295)
        TabPage3.Controls.Add(Panel296)
        TabPage3.Controls.Add(Panel297)
        TabPage3.Controls.Add(Panel298)
        TabPage3.Controls.Add(Panel299)
        TabPage3.Controls.Add(Panel300)
        TabPage3.Controls.Add(Panel301)
        TabPage3.Controls.Add(Panel302)
        TabPage3.Controls.Add(Panel303)
        TabPage3.Controls.Add(Panel304)
        TabPage3.Controls.Add(Panel305)
        TabPage3.Controls.Add(Panel306)
        TabPage3.Controls.Add(Panel307)
        TabPage3.Controls.Add(Panel308)
        TabPage3.Controls.Add(Panel310)
        TabPage3.Controls.Add(Panel311)
        TabPage3.Controls.Add(Panel312)
        TabPage3.Controls.Add(Panel313)
        TabPage3.Controls.Add(Panel314)
        TabPage3.Controls.Add(Panel315)
        TabPage3.Controls.Add(Panel316)
        TabPage3.Controls.Add(Panel317)
        TabPage3.Controls.Add(Panel318)
        TabPage3.Controls.Add(Panel319)
        TabPage3.Controls.Add(Panel320)
        TabPage3.Controls.Add(Panel321)
        TabPage3.Controls.Add(Panel322)
        TabPage3.Controls.Add(Panel323)
        TabPage3.Controls.Add(Panel324)
        TabPage3.Controls.Add(Panel326)
        TabPage3.Controls.Add(Panel327)
        TabPage3.Controls.Add(Panel328)
        TabPage3.Controls.Add(Panel329)
        TabPage3.Controls.Add(Panel330)
        TabPage3.Controls.Add(Panel331)
        TabPage3.Controls.Add(Panel332)
        TabPage3.Controls.Add(Panel333)
        TabPage3.Controls.Add(Panel334)
        TabPage3.Controls.Add(Panel335)
        TabPage3.Controls.Add(Panel336)
        TabPage3.Controls.Add(Panel337)
        TabPage3.Controls.Add(Panel338)
        TabPage3.Controls.Add(Panel339)
        TabPage3.Controls.Add(Panel340)
        TabPage3.Controls.Add(Panel342)
        TabPage3.Controls.Add(Panel343)
        TabPage3.Controls.Add(Panel344)
        TabPage3.Controls.Add(Panel345)
        TabPage3.Controls.Add(Panel346)
        TabPage3.Controls.Add(Panel347)
        TabPage3.Controls.Add(Panel348)
        TabPage3.Controls.Add(Panel349)
        TabPage3.Controls.Add(Panel350)
        TabPage3.Controls.Add(Panel351)
        TabPage3.Controls.Add(Panel352)
        TabPage3.Controls.Add(Panel353)
        TabPage3.Controls.Add(Panel354)
        TabPage3.Controls.Add(Panel355)
        TabPage3.Controls.Add(Panel356)
        TabPage3.Controls.Add(Panel358)
        TabPage3.Controls.Add(Panel359)
        TabPage3.Controls.Add(Panel360)
        TabPage3.Controls.Add(Panel361)
        TabPage3.Controls.Add(Panel362)
        TabPage3.Controls.Add(Panel363)
        TabPage3.Controls.Add(Panel364)
        TabPage3.Controls.Add(Panel365)
        TabPage3.Controls.Add(Panel366)
        TabPage3.Controls.Add(Panel367)
        TabPage3.Controls.Add(Panel368)
        TabPage3.Controls.Add(Panel369)
        TabPage3.Controls.Add(Panel370)
        TabPage3.Controls.Add(Panel371)
        TabPage3.Controls.Add(Panel375)
        TabPage3.Controls.Add(Panel376)
        TabPage3.Controls.Add(Panel52)
        TabPage3.Controls.Add(Panel53)
        TabPage3.Controls.Add(Panel54)
        TabPage3.Controls.Add(Panel55)
        TabPage3.Controls.Add(Panel56)
        TabPage3.Controls.Add(Panel57)
        TabPage3.Controls.Add(Panel58)
        TabPage3.Controls.Add(Panel59)
        TabPage3.Controls.Add(Panel60)
        TabPage3.Controls.Add(Panel61)
        TabPage3.Controls.Add(Panel62)
        TabPage3.Controls.Add(Panel63)
        TabPage3.Controls.Add(Panel65)
        TabPage3.Controls.Add(Panel66)
        TabPage3.Controls.Add(Panel67)
        TabPage3.Controls.Add(Panel68)
        TabPage3.Controls.Add(Panel69)
        TabPage3.Controls.Add(Panel70)
        TabPage3.Controls.Add(Panel71)
        TabPage3.Controls.Add(Panel72)
        TabPage3.Controls.Add(Panel73)
        TabPage3.Controls.Add(Panel74)
        TabPage3.Controls.Add(Panel75)
        TabPage3.Controls.Add(Panel76)
        TabPage3.Controls.Add(Panel77)
        TabPage3.Controls.Add(Panel78)
        TabPage3.Controls.Add(Panel79)
        TabPage3.Controls.Add(Panel81)
        TabPage3.Controls.Add(Panel82)
        TabPage3.Controls.Add(Panel83)
        TabPage3.Controls.Add(Panel85)
        TabPage3.Controls.Add(Panel86)
        TabPage3.Controls.Add(Panel87)
        TabPage3.Controls.Add(Panel88)
        TabPage3.Controls.Add(Panel89)
        TabPage3.Controls.Add(Panel90)
        TabPage3.Controls.Add(Panel206)
        TabPage3.Controls.Add(Panel207)
        TabPage3.Controls.Add(Panel208)
        TabPage3.Controls.Add(Panel209)
        TabPage3.Controls.Add(Panel210)
        TabPage3.Controls.Add(Panel211)
        TabPage3.Controls.Add(Panel213)
        TabPage3.Controls.Add(Panel214)
        TabPage3.Controls.Add(Panel215)
        TabPage3.Controls.Add(Panel216)
        TabPage3.Controls.Add(Panel217)
        TabPage3.Controls.Add(Panel218)
        TabPage3.Controls.Add(Panel219)
        TabPage3.Controls.Add(Panel220)
        TabPage3.Controls.Add(Panel221)
        TabPage3.Controls.Add(Panel222)
        TabPage3.Controls.Add(Panel223)
        TabPage3.Controls.Add(Panel224)
        TabPage3.Controls.Add(Panel225)
        TabPage3.Controls.Add(Panel226)
        TabPage3.Controls.Add(Panel227)
        TabPage3.Controls.Add(Panel229)
        TabPage3.Controls.Add(Panel230)
        TabPage3.Controls.Add(Panel231)
        TabPage3.Controls.Add(Panel232)
        TabPage3.Controls.Add(Panel233)
        TabPage3.Controls.Add(Panel234)
        TabPage3.Controls.Add(Panel235)
        TabPage3.Controls.Add(Panel236)
        TabPage3.Controls.Add(Panel237)
        TabPage3.Controls.Add(Panel238)
        TabPage3.Controls.Add(Panel239)
        TabPage3.Controls.Add(Panel240)
        TabPage3.Controls.Add(Panel241)
        TabPage3.Controls.Add(Panel242)
        TabPage3.Controls.Add(Panel243)
        TabPage3.Controls.Add(Panel245)
        TabPage3.Controls.Add(Panel246)
        TabPage3.Controls.Add(Panel247)
        TabPage3.Controls.Add(Panel248)
        TabPage3.Controls.Add(Panel249)
        TabPage3.Controls.Add(Panel250)
        TabPage3.Controls.Add(Panel251)
        TabPage3.Controls.Add(Panel252)
        TabPage3.Controls.Add(Panel253)
        TabPage3.Controls.Add(Panel254)
        TabPage3.Controls.Add(Panel255)
        TabPage3.Controls.Add(Panel258)
        TabPage3.Controls.Add(Panel274)
        TabPage3.Controls.Add(Panel276)
        TabPage3.Controls.Add(Panel277)
        TabPage3.Controls.Add(Panel278)
        TabPage3.Controls.Add(Panel279)
        TabPage3.Controls.Add(Panel280)
        TabPage3.Controls.Add(Panel244)
        TabPage3.Controls.Add(Panel228)
        TabPage3.Controls.Add(Panel212)
        TabPage3.Controls.Add(Panel80)
        TabPage3.Controls.Add(Panel64)
        TabPage3.Controls.Add(Panel357)
        TabPage3.Controls.Add(Panel341)
        TabPage3.Controls.Add(Panel325)
        TabPage3.Controls.Add(Panel293)
        TabPage3.Controls.Add(Panel273)
        TabPage3.Controls.Add(Panel309)
        TabPage3.Font = New Font("Arial", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TabPage3.Location = New Point(4, 22)
        TabPage3.Margin = New Padding(2, 4, 4, 3)
        TabPage3.Name = "TabPage3"
        TabPage3.Padding = New Padding(4, 3, 4, 3)
        TabPage3.Size = New Size(895, 454)
        TabPage3.TabIndex = 2
        TabPage3.Text = "               Part IV  (Continued)                  "
        '
        'Label93
        '
        Label93.AutoSize = True
        Label93.BackColor = Color.Transparent
        Label93.Font = New Font("Arial", 11.25!, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label93.ForeColor = Color.Black
        Label93.Location = New Point(4, 7)
        Label93.Margin = New Padding(4, 0, 4, 0)
        Label93.Name = "Label93"
        Label93.RightToLeft = RightToLeft.No
        Label93.Size = New Size(368, 18)
        Label93.TabIndex = 2313
        Label93.Text = "Part IV:  Covered Individuals — Continuation Sheet"
        '
        'Panel281
        '
        Panel281.BackColor = Color.Transparent
        Panel281.BorderStyle = BorderStyle.FixedSingle
        Panel281.Controls.Add(chkIs34Nov)
        Panel281.Location = New Point(799, 414)
        Panel281.Margin = New Padding(4, 3, 4, 3)
        Panel281.Name = "Panel281"
        Panel281.Size = New Size(38, 30)
        Panel281.TabIndex = 292
        Panel281.TabStop = True
        '
        'chkIs34Nov
        '
        chkIs34Nov.AutoSize = True
        chkIs34Nov.Enabled = False
        chkIs34Nov.Location = New Point(12, 6)
        chkIs34Nov.Margin = New Padding(4, 3, 4, 3)
        chkIs34Nov.Name = "chkIs34Nov"
        chkIs34Nov.Size = New Size(15, 14)
        chkIs34Nov.TabIndex = 483
        chkIs34Nov.TabStop = False
        chkIs34Nov.UseVisualStyleBackColor = True
        '
        'Panel282
        '
        Panel282.BackColor = Color.Transparent
        Panel282.BorderStyle = BorderStyle.FixedSingle
        Panel282.Controls.Add(chkIs34Oct)
        Panel282.Location = New Point(763, 414)
        Panel282.Margin = New Padding(4, 3, 4, 3)
        Panel282.Name = "Panel282"
        Panel282.Size = New Size(38, 30)
        Panel282.TabIndex = 291
        Panel282.TabStop = True
        '
        'chkIs34Oct
        '
        chkIs34Oct.AutoSize = True
        chkIs34Oct.Enabled = False
        chkIs34Oct.Location = New Point(12, 6)
        chkIs34Oct.Margin = New Padding(4, 3, 4, 3)
        chkIs34Oct.Name = "chkIs34Oct"
        chkIs34Oct.Size = New Size(15, 14)
        chkIs34Oct.TabIndex = 483
        chkIs34Oct.TabStop = False
        chkIs34Oct.UseVisualStyleBackColor = True
        '
        'Panel283
        '
        Panel283.BackColor = Color.Transparent
        Panel283.BorderStyle = BorderStyle.FixedSingle
        Panel283.Controls.Add(chkIs34Sep)
        Panel283.Location = New Point(726, 414)
        Panel283.Margin = New Padding(4, 3, 4, 3)
        Panel283.Name = "Panel283"
        Panel283.Size = New Size(38, 30)
        Panel283.TabIndex = 290
        Panel283.TabStop = True
        '
        'chkIs34Sep
        '
        chkIs34Sep.AutoSize = True
        chkIs34Sep.Enabled = False
        chkIs34Sep.Location = New Point(12, 6)
        chkIs34Sep.Margin = New Padding(4, 3, 4, 3)
        chkIs34Sep.Name = "chkIs34Sep"
        chkIs34Sep.Size = New Size(15, 14)
        chkIs34Sep.TabIndex = 483
        chkIs34Sep.TabStop = False
        chkIs34Sep.UseVisualStyleBackColor = True
        '
        'Panel284
        '
        Panel284.BackColor = Color.Transparent
        Panel284.BorderStyle = BorderStyle.FixedSingle
        Panel284.Controls.Add(chkIs34Aug)
        Panel284.Location = New Point(690, 414)
        Panel284.Margin = New Padding(4, 3, 4, 3)
        Panel284.Name = "Panel284"
        Panel284.Size = New Size(38, 30)
        Panel284.TabIndex = 289
        Panel284.TabStop = True
        '
        'chkIs34Aug
        '
        chkIs34Aug.AutoSize = True
        chkIs34Aug.Enabled = False
        chkIs34Aug.Location = New Point(12, 6)
        chkIs34Aug.Margin = New Padding(4, 3, 4, 3)
        chkIs34Aug.Name = "chkIs34Aug"
        chkIs34Aug.Size = New Size(15, 14)
        chkIs34Aug.TabIndex = 483
        chkIs34Aug.TabStop = False
        chkIs34Aug.UseVisualStyleBackColor = True
        '
        'Panel285
        '
        Panel285.BackColor = Color.Transparent
        Panel285.BorderStyle = BorderStyle.FixedSingle
        Panel285.Controls.Add(chkIs34Dec)
        Panel285.Location = New Point(835, 414)
        Panel285.Margin = New Padding(4, 3, 4, 3)
        Panel285.Name = "Panel285"
        Panel285.Size = New Size(38, 30)
        Panel285.TabIndex = 293
        Panel285.TabStop = True
        '
        'chkIs34Dec
        '
        chkIs34Dec.AutoSize = True
        chkIs34Dec.Enabled = False
        chkIs34Dec.Location = New Point(12, 6)
        chkIs34Dec.Margin = New Padding(4, 3, 4, 3)
        chkIs34Dec.Name = "chkIs34Dec"
        chkIs34Dec.Size = New Size(15, 14)
        chkIs34Dec.TabIndex = 483
        chkIs34Dec.TabStop = False
        chkIs34Dec.UseVisualStyleBackColor = True
        '
        'Panel286
        '
        Panel286.BackColor = Color.Transparent
        Panel286.BorderStyle = BorderStyle.FixedSingle
        Panel286.Controls.Add(chkIs34July)
        Panel286.Location = New Point(653, 414)
        Panel286.Margin = New Padding(4, 3, 4, 3)
        Panel286.Name = "Panel286"
        Panel286.Size = New Size(38, 30)
        Panel286.TabIndex = 288
        Panel286.TabStop = True
        '
        'chkIs34July
        '
        chkIs34July.AutoSize = True
        chkIs34July.Enabled = False
        chkIs34July.Location = New Point(12, 6)
        chkIs34July.Margin = New Padding(4, 3, 4, 3)
        chkIs34July.Name = "chkIs34July"
        chkIs34July.Size = New Size(15, 14)
        chkIs34July.TabIndex = 483
        chkIs34July.TabStop = False
        chkIs34July.UseVisualStyleBackColor = True
        '
        'Panel287
        '
        Panel287.BackColor = Color.Transparent
        Panel287.BorderStyle = BorderStyle.FixedSingle
        Panel287.Controls.Add(chkIs34May)
        Panel287.Location = New Point(581, 414)
        Panel287.Margin = New Padding(4, 3, 4, 3)
        Panel287.Name = "Panel287"
        Panel287.Size = New Size(38, 30)
        Panel287.TabIndex = 286
        Panel287.TabStop = True
        '
        'chkIs34May
        '
        chkIs34May.AutoSize = True
        chkIs34May.Enabled = False
        chkIs34May.Location = New Point(12, 6)
        chkIs34May.Margin = New Padding(4, 3, 4, 3)
        chkIs34May.Name = "chkIs34May"
        chkIs34May.Size = New Size(15, 14)
        chkIs34May.TabIndex = 483
        chkIs34May.TabStop = False
        chkIs34May.UseVisualStyleBackColor = True
        '
        'Panel288
        '
        Panel288.BackColor = Color.Transparent
        Panel288.BorderStyle = BorderStyle.FixedSingle
        Panel288.Controls.Add(chkIs34April)
        Panel288.Location = New Point(544, 414)
        Panel288.Margin = New Padding(4, 3, 4, 3)
        Panel288.Name = "Panel288"
        Panel288.Size = New Size(38, 30)
        Panel288.TabIndex = 285
        Panel288.TabStop = True
        '
        'chkIs34April
        '
        chkIs34April.AutoSize = True
        chkIs34April.Enabled = False
        chkIs34April.Location = New Point(12, 6)
        chkIs34April.Margin = New Padding(4, 3, 4, 3)
        chkIs34April.Name = "chkIs34April"
        chkIs34April.Size = New Size(15, 14)
        chkIs34April.TabIndex = 483
        chkIs34April.TabStop = False
        chkIs34April.UseVisualStyleBackColor = True
        '
        'Panel289
        '
        Panel289.BackColor = Color.Transparent
        Panel289.BorderStyle = BorderStyle.FixedSingle
        Panel289.Controls.Add(chkIs34Mar)
        Panel289.Location = New Point(507, 414)
        Panel289.Margin = New Padding(4, 3, 4, 3)
        Panel289.Name = "Panel289"
        Panel289.Size = New Size(38, 30)
        Panel289.TabIndex = 284
        Panel289.TabStop = True
        '
        'chkIs34Mar
        '
        chkIs34Mar.AutoSize = True
        chkIs34Mar.Enabled = False
        chkIs34Mar.Location = New Point(12, 6)
        chkIs34Mar.Margin = New Padding(4, 3, 4, 3)
        chkIs34Mar.Name = "chkIs34Mar"
        chkIs34Mar.Size = New Size(15, 14)
        chkIs34Mar.TabIndex = 483
        chkIs34Mar.TabStop = False
        chkIs34Mar.UseVisualStyleBackColor = True
        '
        'Panel290
        '
        Panel290.BackColor = Color.Transparent
        Panel290.BorderStyle = BorderStyle.FixedSingle
        Panel290.Controls.Add(chkIs34Feb)
        Panel290.Location = New Point(470, 414)
        Panel290.Margin = New Padding(4, 3, 4, 3)
        Panel290.Name = "Panel290"
        Panel290.Size = New Size(38, 30)
        Panel290.TabIndex = 283
        Panel290.TabStop = True
        '
        'chkIs34Feb
        '
        chkIs34Feb.AutoSize = True
        chkIs34Feb.Enabled = False
        chkIs34Feb.Location = New Point(12, 6)
        chkIs34Feb.Margin = New Padding(4, 3, 4, 3)
        chkIs34Feb.Name = "chkIs34Feb"
        chkIs34Feb.Size = New Size(15, 14)
        chkIs34Feb.TabIndex = 483
        chkIs34Feb.TabStop = False
        chkIs34Feb.UseVisualStyleBackColor = True
        '
        'Panel291
        '
        Panel291.BackColor = Color.Transparent
        Panel291.BorderStyle = BorderStyle.FixedSingle
        Panel291.Controls.Add(chkIs34June)
        Panel291.Location = New Point(617, 414)
        Panel291.Margin = New Padding(4, 3, 4, 3)
        Panel291.Name = "Panel291"
        Panel291.Size = New Size(38, 30)
        Panel291.TabIndex = 287
        Panel291.TabStop = True
        '
        'chkIs34June
        '
        chkIs34June.AutoSize = True
        chkIs34June.Enabled = False
        chkIs34June.Location = New Point(12, 6)
        chkIs34June.Margin = New Padding(4, 3, 4, 3)
        chkIs34June.Name = "chkIs34June"
        chkIs34June.Size = New Size(15, 14)
        chkIs34June.TabIndex = 483
        chkIs34June.TabStop = False
        chkIs34June.UseVisualStyleBackColor = True
        '
        'Panel292
        '
        Panel292.BackColor = Color.Transparent
        Panel292.BorderStyle = BorderStyle.FixedSingle
        Panel292.Controls.Add(chkIs34Jan)
        Panel292.Location = New Point(433, 414)
        Panel292.Margin = New Padding(4, 3, 4, 3)
        Panel292.Name = "Panel292"
        Panel292.Size = New Size(38, 30)
        Panel292.TabIndex = 282
        Panel292.TabStop = True
        '
        'chkIs34Jan
        '
        chkIs34Jan.AutoSize = True
        chkIs34Jan.Enabled = False
        chkIs34Jan.Location = New Point(12, 6)
        chkIs34Jan.Margin = New Padding(4, 3, 4, 3)
        chkIs34Jan.Name = "chkIs34Jan"
        chkIs34Jan.Size = New Size(15, 14)
        chkIs34Jan.TabIndex = 483
        chkIs34Jan.TabStop = False
        chkIs34Jan.UseVisualStyleBackColor = True
        '
        'Panel294
        '
        Panel294.BackColor = Color.Transparent
        Panel294.BorderStyle = BorderStyle.FixedSingle
        Panel294.Controls.Add(DtpL34_Dob)
        Panel294.Location = New Point(301, 414)
        Panel294.Margin = New Padding(4, 3, 4, 3)
        Panel294.Name = "Panel294"
        Panel294.Size = New Size(82, 30)
        Panel294.TabIndex = 280
        Panel294.TabStop = True
        '
        'DtpL34_Dob
        '
        DtpL34_Dob.AcceptsReturn = True
        DtpL34_Dob.BackColor = Color.White
        DtpL34_Dob.BorderStyle = BorderStyle.None
        DtpL34_Dob.Cursor = Cursors.IBeam
        DtpL34_Dob.Font = New Font("Courier New", 9.0!)
        DtpL34_Dob.ForeColor = SystemColors.WindowText
        DtpL34_Dob.Location = New Point(2, 6)
        DtpL34_Dob.Margin = New Padding(4, 3, 4, 3)
        DtpL34_Dob.MaxLength = 10
        DtpL34_Dob.Name = "DtpL34_Dob"
        DtpL34_Dob.ReadOnly = True
        DtpL34_Dob.RightToLeft = RightToLeft.No
        DtpL34_Dob.Size = New Size(76, 14)
        DtpL34_Dob.TabIndex = 69
        DtpL34_Dob.TextAlign = HorizontalAlignment.Center
        '
        'Panel295
        '
        Panel295.BackColor = Color.Transparent
        Panel295.BorderStyle = BorderStyle.FixedSingle
        Panel295.Controls.Add(txtL34_TIN)
        Panel295.Location = New Point(220, 414)
        Panel295.Margin = New Padding(4, 3, 4, 3)
        Panel295.Name = "Panel295"
        Panel295.Size = New Size(82, 30)
        Panel295.TabIndex = 279
        Panel295.TabStop = True
        '
        'txtL34_TIN
        '
        txtL34_TIN.AcceptsReturn = True
        txtL34_TIN.BackColor = Color.White
        txtL34_TIN.BorderStyle = BorderStyle.None
        txtL34_TIN.Cursor = Cursors.IBeam
        txtL34_TIN.Font = New Font("Courier New", 9.0!)
        txtL34_TIN.ForeColor = SystemColors.WindowText
        txtL34_TIN.Location = New Point(1, 6)
        txtL34_TIN.Margin = New Padding(4, 3, 4, 3)
        txtL34_TIN.MaxLength = 11
        txtL34_TIN.Name = "txtL34_TIN"
        txtL34_TIN.ReadOnly = True
        txtL34_TIN.RightToLeft = RightToLeft.No
        txtL34_TIN.Size = New Size(78, 14)
        txtL34_TIN.TabIndex = 68
        txtL34_TIN.TextAlign = HorizontalAlignment.Center
        '
        'Panel296
        '
        Panel296.BackColor = Color.Transparent
        Panel296.BorderStyle = BorderStyle.FixedSingle
        Panel296.Controls.Add(txtL34_Name)
        Panel296.Controls.Add(Label94)
        Panel296.Location = New Point(6, 414)
        Panel296.Margin = New Padding(4, 3, 4, 3)
        Panel296.Name = "Panel296"
        Panel296.Size = New Size(216, 30)
        Panel296.TabIndex = 278
        Panel296.TabStop = True
        '
        'txtL34_Name
        '
        txtL34_Name.BackColor = Color.White
        txtL34_Name.BorderStyle = BorderStyle.None
        txtL34_Name.Cursor = Cursors.IBeam
        txtL34_Name.Font = New Font("Courier New", 9.0!)
        txtL34_Name.ForeColor = SystemColors.WindowText
        txtL34_Name.Location = New Point(20, 6)
        txtL34_Name.Margin = New Padding(4, 3, 4, 3)
        txtL34_Name.MaxLength = 47
        txtL34_Name.Name = "txtL34_Name"
        txtL34_Name.ReadOnly = True
        txtL34_Name.RightToLeft = RightToLeft.No
        txtL34_Name.Size = New Size(191, 14)
        txtL34_Name.TabIndex = 67
        '
        'Label94
        '
        Label94.AutoSize = True
        Label94.BackColor = Color.Transparent
        Label94.Font = New Font("Arial", 8.25!, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label94.ForeColor = SystemColors.WindowText
        Label94.Location = New Point(0, 5)
        Label94.Margin = New Padding(4, 0, 4, 0)
        Label94.Name = "Label94"
        Label94.RightToLeft = RightToLeft.No
        Label94.Size = New Size(19, 14)
        Label94.TabIndex = 476
        Label94.Text = "40"
        '
        'Panel297
        '
        Panel297.BackColor = Color.Transparent
        Panel297.BorderStyle = BorderStyle.FixedSingle
        Panel297.Controls.Add(chkIs33Nov)
        Panel297.Location = New Point(799, 385)
        Panel297.Margin = New Padding(4, 3, 4, 3)
        Panel297.Name = "Panel297"
        Panel297.Size = New Size(38, 30)
        Panel297.TabIndex = 276
        Panel297.TabStop = True
        '
        'chkIs33Nov
        '
        chkIs33Nov.AutoSize = True
        chkIs33Nov.Enabled = False
        chkIs33Nov.Location = New Point(12, 6)
        chkIs33Nov.Margin = New Padding(4, 3, 4, 3)
        chkIs33Nov.Name = "chkIs33Nov"
        chkIs33Nov.Size = New Size(15, 14)
        chkIs33Nov.TabIndex = 483
        chkIs33Nov.TabStop = False
        chkIs33Nov.UseVisualStyleBackColor = True
        '
        'Panel298
        '
        Panel298.BackColor = Color.Transparent
        Panel298.BorderStyle = BorderStyle.FixedSingle
        Panel298.Controls.Add(chkIs33Oct)
        Panel298.Location = New Point(763, 385)
        Panel298.Margin = New Padding(4, 3, 4, 3)
        Panel298.Name = "Panel298"
        Panel298.Size = New Size(38, 30)
        Panel298.TabIndex = 275
        Panel298.TabStop = True
        '
        'chkIs33Oct
        '
        chkIs33Oct.AutoSize = True
        chkIs33Oct.Enabled = False
        chkIs33Oct.Location = New Point(12, 6)
        chkIs33Oct.Margin = New Padding(4, 3, 4, 3)
        chkIs33Oct.Name = "chkIs33Oct"
        chkIs33Oct.Size = New Size(15, 14)
        chkIs33Oct.TabIndex = 483
        chkIs33Oct.TabStop = False
        chkIs33Oct.UseVisualStyleBackColor = True
        '
        'Panel299
        '
        Panel299.BackColor = Color.Transparent
        Panel299.BorderStyle = BorderStyle.FixedSingle
        Panel299.Controls.Add(chkIs33Sep)
        Panel299.Location = New Point(726, 385)
        Panel299.Margin = New Padding(4, 3, 4, 3)
        Panel299.Name = "Panel299"
        Panel299.Size = New Size(38, 30)
        Panel299.TabIndex = 274
        Panel299.TabStop = True
        '
        'chkIs33Sep
        '
        chkIs33Sep.AutoSize = True
        chkIs33Sep.Enabled = False
        chkIs33Sep.Location = New Point(12, 6)
        chkIs33Sep.Margin = New Padding(4, 3, 4, 3)
        chkIs33Sep.Name = "chkIs33Sep"
        chkIs33Sep.Size = New Size(15, 14)
        chkIs33Sep.TabIndex = 483
        chkIs33Sep.TabStop = False
        chkIs33Sep.UseVisualStyleBackColor = True
        '
        'Panel300
        '
        Panel300.BackColor = Color.Transparent
        Panel300.BorderStyle = BorderStyle.FixedSingle
        Panel300.Controls.Add(chkIs33Aug)
        Panel300.Location = New Point(690, 385)
        Panel300.Margin = New Padding(4, 3, 4, 3)
        Panel300.Name = "Panel300"
        Panel300.Size = New Size(38, 30)
        Panel300.TabIndex = 273
        Panel300.TabStop = True
        '
        'chkIs33Aug
        '
        chkIs33Aug.AutoSize = True
        chkIs33Aug.Enabled = False
        chkIs33Aug.Location = New Point(12, 6)
        chkIs33Aug.Margin = New Padding(4, 3, 4, 3)
        chkIs33Aug.Name = "chkIs33Aug"
        chkIs33Aug.Size = New Size(15, 14)
        chkIs33Aug.TabIndex = 483
        chkIs33Aug.TabStop = False
        chkIs33Aug.UseVisualStyleBackColor = True
        '
        'Panel301
        '
        Panel301.BackColor = Color.Transparent
        Panel301.BorderStyle = BorderStyle.FixedSingle
        Panel301.Controls.Add(chkIs33Dec)
        Panel301.Location = New Point(835, 385)
        Panel301.Margin = New Padding(4, 3, 4, 3)
        Panel301.Name = "Panel301"
        Panel301.Size = New Size(38, 30)
        Panel301.TabIndex = 277
        Panel301.TabStop = True
        '
        'chkIs33Dec
        '
        chkIs33Dec.AutoSize = True
        chkIs33Dec.Enabled = False
        chkIs33Dec.Location = New Point(12, 6)
        chkIs33Dec.Margin = New Padding(4, 3, 4, 3)
        chkIs33Dec.Name = "chkIs33Dec"
        chkIs33Dec.Size = New Size(15, 14)
        chkIs33Dec.TabIndex = 483
        chkIs33Dec.TabStop = False
        chkIs33Dec.UseVisualStyleBackColor = True
        '
        'Panel302
        '
        Panel302.BackColor = Color.Transparent
        Panel302.BorderStyle = BorderStyle.FixedSingle
        Panel302.Controls.Add(chkIs33July)
        Panel302.Location = New Point(653, 385)
        Panel302.Margin = New Padding(4, 3, 4, 3)
        Panel302.Name = "Panel302"
        Panel302.Size = New Size(38, 30)
        Panel302.TabIndex = 272
        Panel302.TabStop = True
        '
        'chkIs33July
        '
        chkIs33July.AutoSize = True
        chkIs33July.Enabled = False
        chkIs33July.Location = New Point(12, 6)
        chkIs33July.Margin = New Padding(4, 3, 4, 3)
        chkIs33July.Name = "chkIs33July"
        chkIs33July.Size = New Size(15, 14)
        chkIs33July.TabIndex = 483
        chkIs33July.TabStop = False
        chkIs33July.UseVisualStyleBackColor = True
        '
        'Panel303
        '
        Panel303.BackColor = Color.Transparent
        Panel303.BorderStyle = BorderStyle.FixedSingle
        Panel303.Controls.Add(chkIs33May)
        Panel303.Location = New Point(581, 385)
        Panel303.Margin = New Padding(4, 3, 4, 3)
        Panel303.Name = "Panel303"
        Panel303.Size = New Size(38, 30)
        Panel303.TabIndex = 270
        Panel303.TabStop = True
        '
        'chkIs33May
        '
        chkIs33May.AutoSize = True
        chkIs33May.Enabled = False
        chkIs33May.Location = New Point(12, 6)
        chkIs33May.Margin = New Padding(4, 3, 4, 3)
        chkIs33May.Name = "chkIs33May"
        chkIs33May.Size = New Size(15, 14)
        chkIs33May.TabIndex = 483
        chkIs33May.TabStop = False
        chkIs33May.UseVisualStyleBackColor = True
        '
        'Panel304
        '
        Panel304.BackColor = Color.Transparent
        Panel304.BorderStyle = BorderStyle.FixedSingle
        Panel304.Controls.Add(chkIs33April)
        Panel304.Location = New Point(544, 385)
        Panel304.Margin = New Padding(4, 3, 4, 3)
        Panel304.Name = "Panel304"
        Panel304.Size = New Size(38, 30)
        Panel304.TabIndex = 269
        Panel304.TabStop = True
        '
        'chkIs33April
        '
        chkIs33April.AutoSize = True
        chkIs33April.Enabled = False
        chkIs33April.Location = New Point(12, 6)
        chkIs33April.Margin = New Padding(4, 3, 4, 3)
        chkIs33April.Name = "chkIs33April"
        chkIs33April.Size = New Size(15, 14)
        chkIs33April.TabIndex = 483
        chkIs33April.TabStop = False
        chkIs33April.UseVisualStyleBackColor = True
        '
        'Panel305
        '
        Panel305.BackColor = Color.Transparent
        Panel305.BorderStyle = BorderStyle.FixedSingle
        Panel305.Controls.Add(chkIs33Mar)
        Panel305.Location = New Point(507, 385)
        Panel305.Margin = New Padding(4, 3, 4, 3)
        Panel305.Name = "Panel305"
        Panel305.Size = New Size(38, 30)
        Panel305.TabIndex = 268
        Panel305.TabStop = True
        '
        'chkIs33Mar
        '
        chkIs33Mar.AutoSize = True
        chkIs33Mar.Enabled = False
        chkIs33Mar.Location = New Point(12, 6)
        chkIs33Mar.Margin = New Padding(4, 3, 4, 3)
        chkIs33Mar.Name = "chkIs33Mar"
        chkIs33Mar.Size = New Size(15, 14)
        chkIs33Mar.TabIndex = 483
        chkIs33Mar.TabStop = False
        chkIs33Mar.UseVisualStyleBackColor = True
        '
        'Panel306
        '
        Panel306.BackColor = Color.Transparent
        Panel306.BorderStyle = BorderStyle.FixedSingle
        Panel306.Controls.Add(chkIs33Feb)
        Panel306.Location = New Point(470, 385)
        Panel306.Margin = New Padding(4, 3, 4, 3)
        Panel306.Name = "Panel306"
        Panel306.Size = New Size(38, 30)
        Panel306.TabIndex = 267
        Panel306.TabStop = True
        '
        'chkIs33Feb
        '
        chkIs33Feb.AutoSize = True
        chkIs33Feb.Enabled = False
        chkIs33Feb.Location = New Point(12, 6)
        chkIs33Feb.Margin = New Padding(4, 3, 4, 3)
        chkIs33Feb.Name = "chkIs33Feb"
        chkIs33Feb.Size = New Size(15, 14)
        chkIs33Feb.TabIndex = 483
        chkIs33Feb.TabStop = False
        chkIs33Feb.UseVisualStyleBackColor = True
        '
        'Panel307
        '
        Panel307.BackColor = Color.Transparent
    End Sub

End Class
