Partial Class IrsForm1094Cuc
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        DecAggregatedGroup.Location = New System.Drawing.Point(578, 399)
        DecAggregatedGroup.Name = "DecAggregatedGroup"
        DecAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        DecAggregatedGroup.TabIndex = 65
        DecAggregatedGroup.UseVisualStyleBackColor = True
        MayAggregatedGroup.AutoSize = True
        MayAggregatedGroup.Location = New System.Drawing.Point(578, 221)
        MayAggregatedGroup.Name = "MayAggregatedGroup"
        MayAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        MayAggregatedGroup.TabIndex = 30
        MayAggregatedGroup.UseVisualStyleBackColor = True
        AprAggregatedGroup.AutoSize = True
        AprAggregatedGroup.Location = New System.Drawing.Point(578, 196)
        AprAggregatedGroup.Name = "AprAggregatedGroup"
        AprAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        AprAggregatedGroup.TabIndex = 25
        AprAggregatedGroup.UseVisualStyleBackColor = True
        MarAggregatedGroup.AutoSize = True
        MarAggregatedGroup.Location = New System.Drawing.Point(578, 171)
        MarAggregatedGroup.Name = "MarAggregatedGroup"
        MarAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        MarAggregatedGroup.TabIndex = 20
        MarAggregatedGroup.UseVisualStyleBackColor = True
        FebAggregatedGroup.AutoSize = True
        FebAggregatedGroup.Location = New System.Drawing.Point(578, 146)
        FebAggregatedGroup.Name = "FebAggregatedGroup"
        FebAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        FebAggregatedGroup.TabIndex = 15
        FebAggregatedGroup.UseVisualStyleBackColor = True
        JanAggregatedGroup.AutoSize = True
        JanAggregatedGroup.Location = New System.Drawing.Point(578, 120)
        JanAggregatedGroup.Name = "JanAggregatedGroup"
        JanAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        JanAggregatedGroup.TabIndex = 10
        JanAggregatedGroup.UseVisualStyleBackColor = True
        AllAggregatedGroup.AutoSize = True
        AllAggregatedGroup.Location = New System.Drawing.Point(578, 95)
        AllAggregatedGroup.Name = "AllAggregatedGroup"
        AllAggregatedGroup.Size = New System.Drawing.Size(15, 14)
        AllAggregatedGroup.TabIndex = 5
        AllAggregatedGroup.UseVisualStyleBackColor = True
        DecEssentialOfferNo.AutoSize = True
        DecEssentialOfferNo.Location = New System.Drawing.Point(241, 399)
        DecEssentialOfferNo.Name = "DecEssentialOfferNo"
        DecEssentialOfferNo.Size = New System.Drawing.Size(15, 14)
        DecEssentialOfferNo.TabIndex = 62
        DecEssentialOfferNo.UseVisualStyleBackColor = True
        DecEssentialOfferYes.AutoSize = True
        DecEssentialOfferYes.Location = New System.Drawing.Point(180, 399)
        DecEssentialOfferYes.Name = "DecEssentialOfferYes"
        DecEssentialOfferYes.Size = New System.Drawing.Size(15, 14)
        DecEssentialOfferYes.TabIndex = 61
        DecEssentialOfferYes.UseVisualStyleBackColor = True
        NovEssentialOfferNo.AutoSize = True
        NovEssentialOfferNo.Location = New System.Drawing.Point(241, 373)
        NovEssentialOfferNo.Name = "NovEssentialOfferNo"
        NovEssentialOfferNo.Size = New System.Drawing.Size(15, 14)
        NovEssentialOfferNo.TabIndex = 57
        NovEssentialOfferNo.UseVisualStyleBackColor = True
        NovEssentialOfferYes.AutoSize = True
        NovEssentialOfferYes.Location = New System.Drawing.Point(180, 373)
        NovEssentialOfferYes.Name = "NovEssentialOfferYes"
        NovEssentialOfferYes.Size = New System.Drawing.Size(15, 14)
        NovEssentialOfferYes.TabIndex = 56
        NovEssentialOfferYes.UseVisualStyleBackColor = True
        JulyEssentialOfferNo.AutoSize = True
        JulyEssentialOfferNo.Location = New System.Drawing.Point(241, 272)
        JulyEssentialOfferNo.Name = "JulyEssentialOfferNo"
        JulyEssentialOfferNo.Size = New System.Drawing.Size(15, 14)
        JulyEssentialOfferNo.TabIndex = 37
        JulyEssentialOfferNo.UseVisualStyleBackColor = True
        SepEssentialOfferYes.AutoSize = True
        SepEssentialOfferYes.Location = New System.Drawing.Point(180, 323)
        SepEssentialOfferYes.Name = "SepEssentialOfferYes"
        SepEssentialOfferYes.Size = New System.Drawing.Size(15, 14)
        SepEssentialOfferYes.TabIndex = 46
        SepEssentialOfferYes.UseVisualStyleBackColor = True
        SepEssentialOfferNo.AutoSize = True
        SepEssentialOfferNo.Location = New System.Drawing.Point(241, 323)
        SepEssentialOfferNo.Name = "SepEssentialOfferNo"
        SepEssentialOfferNo.Size = New System.Drawing.Size(15, 14)
        SepEssentialOfferNo.TabIndex = 47
        SepEssentialOfferNo.UseVisualStyleBackColor = True
        OctEssentialOfferYes.AutoSize = True
        OctEssentialOfferYes.Location = New System.Drawing.Point(180, 348)
        OctEssentialOfferYes.Name = "OctEssentialOfferYes"
        OctEssentialOfferYes.Size = New System.Drawing.Size(15, 14)
        OctEssentialOfferYes.TabIndex = 51
        OctEssentialOfferYes.UseVisualStyleBackColor = True
        OctEssentialOfferNo.AutoSize = True
        OctEssentialOfferNo.Location = New System.Drawing.Point(241, 348)
        OctEssentialOfferNo.Name = "OctEssentialOfferNo"
        OctEssentialOfferNo.Size = New System.Drawing.Size(15, 14)
        OctEssentialOfferNo.TabIndex = 52
        OctEssentialOfferNo.UseVisualStyleBackColor = True
        AugEssentialOfferYes.AutoSize = True
        AugEssentialOfferYes.Location = New System.Drawing.Point(180, 297)
        AugEssentialOfferYes.Name = "AugEssentialOfferYes"
        AugEssentialOfferYes.Size = New System.Drawing.Size(15, 14)
        AugEssentialOfferYes.TabIndex = 41
        AugEssentialOfferYes.UseVisualStyleBackColor = True
        AugEssentialOfferNo.AutoSize = True
        AugEssentialOfferNo.Location = New System.Drawing.Point(241, 297)
        AugEssentialOfferNo.Name = "AugEssentialOfferNo"
        AugEssentialOfferNo.Size = New System.Drawing.Size(15, 14)
        AugEssentialOfferNo.TabIndex = 42
        AugEssentialOfferNo.UseVisualStyleBackColor = True
        JulyEssentialOfferYes.AutoSize = True
        JulyEssentialOfferYes.Location = New System.Drawing.Point(180, 272)
        JulyEssentialOfferYes.Name = "JulyEssentialOfferYes"
        JulyEssentialOfferYes.Size = New System.Drawing.Size(15, 14)
        JulyEssentialOfferYes.TabIndex = 36
        JulyEssentialOfferYes.UseVisualStyleBackColor = True
        JuneEssentialOfferNo.AutoSize = True
        JuneEssentialOfferNo.Location = New System.Drawing.Point(241, 247)
        JuneEssentialOfferNo.Name = "JuneEssentialOfferNo"
        JuneEssentialOfferNo.Size = New System.Drawing.Size(15, 14)
        JuneEssentialOfferNo.TabIndex = 32
        JuneEssentialOfferNo.UseVisualStyleBackColor = True
        JuneEssentialOfferYes.AutoSize = True
        JuneEssentialOfferYes.Location = New System.Drawing.Point(180, 247)
        JuneEssentialOfferYes.Name = "JuneEssentialOfferYes"
        JuneEssentialOfferYes.Size = New System.Drawing.Size(15, 14)
        JuneEssentialOfferYes.TabIndex = 31
        JuneEssentialOfferYes.UseVisualStyleBackColor = True
        MayEssentialOfferNo.AutoSize = True
        MayEssentialOfferNo.Location = New System.Drawing.Point(241, 221)
        MayEssentialOfferNo.Name = "MayEssentialOfferNo"
        MayEssentialOfferNo.Size = New System.Drawing.Size(15, 14)
        MayEssentialOfferNo.TabIndex = 27
        MayEssentialOfferNo.UseVisualStyleBackColor = True
        MayEssentialOfferYes.AutoSize = True
        MayEssentialOfferYes.Location = New System.Drawing.Point(180, 221)
        MayEssentialOfferYes.Name = "MayEssentialOfferYes"
        MayEssentialOfferYes.Size = New System.Drawing.Size(15, 14)
        MayEssentialOfferYes.TabIndex = 26
        MayEssentialOfferYes.UseVisualStyleBackColor = True
        AprEssentialOfferNo.AutoSize = True
        AprEssentialOfferNo.Location = New System.Drawing.Point(241, 196)
        AprEssentialOfferNo.Name = "AprEssentialOfferNo"
        AprEssentialOfferNo.Size = New System.Drawing.Size(15, 14)
        AprEssentialOfferNo.TabIndex = 22
        AprEssentialOfferNo.UseVisualStyleBackColor = True
        AprEssentialOfferYes.AutoSize = True
        AprEssentialOfferYes.Location = New System.Drawing.Point(180, 196)
        AprEssentialOfferYes.Name = "AprEssentialOfferYes"
        AprEssentialOfferYes.Size = New System.Drawing.Size(15, 14)
        AprEssentialOfferYes.TabIndex = 21
        AprEssentialOfferYes.UseVisualStyleBackColor = True
        MarEssentialOfferNo.AutoSize = True
        MarEssentialOfferNo.Location = New System.Drawing.Point(241, 171)
        MarEssentialOfferNo.Name = "MarEssentialOfferNo"
        MarEssentialOfferNo.Size = New System.Drawing.Size(15, 14)
        MarEssentialOfferNo.TabIndex = 17
        MarEssentialOfferNo.UseVisualStyleBackColor = True
        MarEssentialOfferYes.AutoSize = True
        MarEssentialOfferYes.Location = New System.Drawing.Point(180, 171)
        MarEssentialOfferYes.Name = "MarEssentialOfferYes"
        MarEssentialOfferYes.Size = New System.Drawing.Size(15, 14)
        MarEssentialOfferYes.TabIndex = 16
        MarEssentialOfferYes.UseVisualStyleBackColor = True
        FebEssentialOfferNo.AutoSize = True
        FebEssentialOfferNo.Location = New System.Drawing.Point(241, 146)
        FebEssentialOfferNo.Name = "FebEssentialOfferNo"
        FebEssentialOfferNo.Size = New System.Drawing.Size(15, 14)
        FebEssentialOfferNo.TabIndex = 12
        FebEssentialOfferNo.UseVisualStyleBackColor = True
        FebEssentialOfferYes.AutoSize = True
        FebEssentialOfferYes.Location = New System.Drawing.Point(180, 146)
        FebEssentialOfferYes.Name = "FebEssentialOfferYes"
        FebEssentialOfferYes.Size = New System.Drawing.Size(15, 14)
        FebEssentialOfferYes.TabIndex = 11
        FebEssentialOfferYes.UseVisualStyleBackColor = True
        JanEssentialOfferNo.AutoSize = True
        JanEssentialOfferNo.Location = New System.Drawing.Point(241, 120)
        JanEssentialOfferNo.Name = "JanEssentialOfferNo"
        JanEssentialOfferNo.Size = New System.Drawing.Size(15, 14)
        JanEssentialOfferNo.TabIndex = 7
        JanEssentialOfferNo.UseVisualStyleBackColor = True
        AllEssentialOfferNo.AutoSize = True
        AllEssentialOfferNo.Location = New System.Drawing.Point(241, 95)
        AllEssentialOfferNo.Name = "AllEssentialOfferNo"
        AllEssentialOfferNo.Size = New System.Drawing.Size(15, 14)
        AllEssentialOfferNo.TabIndex = 2
        AllEssentialOfferNo.UseVisualStyleBackColor = True
        JanEssentialOfferYes.AutoSize = True
        JanEssentialOfferYes.Location = New System.Drawing.Point(180, 120)
        JanEssentialOfferYes.Name = "JanEssentialOfferYes"
        JanEssentialOfferYes.Size = New System.Drawing.Size(15, 14)
        JanEssentialOfferYes.TabIndex = 6
        JanEssentialOfferYes.UseVisualStyleBackColor = True
        AllEssentialOfferYes.AutoSize = True
        AllEssentialOfferYes.Location = New System.Drawing.Point(180, 95)
        AllEssentialOfferYes.Name = "AllEssentialOfferYes"
        AllEssentialOfferYes.Size = New System.Drawing.Size(15, 14)
        AllEssentialOfferYes.TabIndex = 1
        AllEssentialOfferYes.UseVisualStyleBackColor = True
        DecSection4980hCount.BackColor = System.Drawing.Color.White
        DecSection4980hCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        DecSection4980hCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        DecSection4980hCount.Location = New System.Drawing.Point(306, 399)
        DecSection4980hCount.MaxLength = 9
        DecSection4980hCount.Name = "DecSection4980hCount"
        DecSection4980hCount.Size = New System.Drawing.Size(100, 14)
        DecSection4980hCount.TabIndex = 63
        DecSection4980hCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        AllSection4980hCount.BackColor = System.Drawing.Color.White
        AllSection4980hCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        AllSection4980hCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        AllSection4980hCount.Location = New System.Drawing.Point(306, 95)
        AllSection4980hCount.MaxLength = 9
        AllSection4980hCount.Name = "AllSection4980hCount"
        AllSection4980hCount.Size = New System.Drawing.Size(100, 14)
        AllSection4980hCount.TabIndex = 3
        AllSection4980hCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NovSection4980hCount.BackColor = System.Drawing.Color.White
        NovSection4980hCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        NovSection4980hCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        NovSection4980hCount.Location = New System.Drawing.Point(306, 373)
        NovSection4980hCount.MaxLength = 9
        NovSection4980hCount.Name = "NovSection4980hCount"
        NovSection4980hCount.Size = New System.Drawing.Size(100, 14)
        NovSection4980hCount.TabIndex = 58
        NovSection4980hCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        AllALEmemberCount.BackColor = System.Drawing.Color.White
        AllALEmemberCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        AllALEmemberCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        AllALEmemberCount.Location = New System.Drawing.Point(428, 95)
        AllALEmemberCount.MaxLength = 9
        AllALEmemberCount.Name = "AllALEmemberCount"
        AllALEmemberCount.Size = New System.Drawing.Size(100, 14)
        AllALEmemberCount.TabIndex = 4
        AllALEmemberCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        OctSection4980hCount.BackColor = System.Drawing.Color.White
        OctSection4980hCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        OctSection4980hCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        OctSection4980hCount.Location = New System.Drawing.Point(306, 348)
        OctSection4980hCount.MaxLength = 9
        OctSection4980hCount.Name = "OctSection4980hCount"
        OctSection4980hCount.Size = New System.Drawing.Size(100, 14)
        OctSection4980hCount.TabIndex = 53
        OctSection4980hCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        DecALEmemberCount.BackColor = System.Drawing.Color.White
        DecALEmemberCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        DecALEmemberCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        DecALEmemberCount.Location = New System.Drawing.Point(428, 399)
        DecALEmemberCount.MaxLength = 9
        DecALEmemberCount.Name = "DecALEmemberCount"
        DecALEmemberCount.Size = New System.Drawing.Size(100, 14)
        DecALEmemberCount.TabIndex = 64
        DecALEmemberCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        SepSection4980hCount.BackColor = System.Drawing.Color.White
        SepSection4980hCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        SepSection4980hCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        SepSection4980hCount.Location = New System.Drawing.Point(306, 323)
        SepSection4980hCount.MaxLength = 9
        SepSection4980hCount.Name = "SepSection4980hCount"
        SepSection4980hCount.Size = New System.Drawing.Size(100, 14)
        SepSection4980hCount.TabIndex = 48
        SepSection4980hCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        NovALEmemberCount.BackColor = System.Drawing.Color.White
        NovALEmemberCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        NovALEmemberCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        NovALEmemberCount.Location = New System.Drawing.Point(428, 373)
        NovALEmemberCount.MaxLength = 9
        NovALEmemberCount.Name = "NovALEmemberCount"
        NovALEmemberCount.Size = New System.Drawing.Size(100, 14)
        NovALEmemberCount.TabIndex = 59
        NovALEmemberCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        AugSection4980hCount.BackColor = System.Drawing.Color.White
        AugSection4980hCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        AugSection4980hCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        AugSection4980hCount.Location = New System.Drawing.Point(306, 297)
        AugSection4980hCount.MaxLength = 9
        AugSection4980hCount.Name = "AugSection4980hCount"
        AugSection4980hCount.Size = New System.Drawing.Size(100, 14)
        AugSection4980hCount.TabIndex = 43
        AugSection4980hCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        OctALEmemberCount.BackColor = System.Drawing.Color.White
        OctALEmemberCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        OctALEmemberCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        OctALEmemberCount.Location = New System.Drawing.Point(428, 348)
        OctALEmemberCount.MaxLength = 9
        OctALEmemberCount.Name = "OctALEmemberCount"
        OctALEmemberCount.Size = New System.Drawing.Size(100, 14)
        OctALEmemberCount.TabIndex = 54
        OctALEmemberCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        JulySection4980hCount.BackColor = System.Drawing.Color.White
        JulySection4980hCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        JulySection4980hCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        JulySection4980hCount.Location = New System.Drawing.Point(306, 272)
        JulySection4980hCount.MaxLength = 9
        JulySection4980hCount.Name = "JulySection4980hCount"
        JulySection4980hCount.Size = New System.Drawing.Size(100, 14)
        JulySection4980hCount.TabIndex = 38
        JulySection4980hCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        SepALEmemberCount.BackColor = System.Drawing.Color.White
        SepALEmemberCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        SepALEmemberCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        SepALEmemberCount.Location = New System.Drawing.Point(428, 323)
        SepALEmemberCount.MaxLength = 9
        SepALEmemberCount.Name = "SepALEmemberCount"
        SepALEmemberCount.Size = New System.Drawing.Size(100, 14)
        SepALEmemberCount.TabIndex = 49
        SepALEmemberCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        JuneSection4980hCount.BackColor = System.Drawing.Color.White
        JuneSection4980hCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        JuneSection4980hCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        JuneSection4980hCount.Location = New System.Drawing.Point(306, 247)
        JuneSection4980hCount.MaxLength = 9
        JuneSection4980hCount.Name = "JuneSection4980hCount"
        JuneSection4980hCount.Size = New System.Drawing.Size(100, 14)
        JuneSection4980hCount.TabIndex = 33
        JuneSection4980hCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        AugALEmemberCount.BackColor = System.Drawing.Color.White
        AugALEmemberCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        AugALEmemberCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        AugALEmemberCount.Location = New System.Drawing.Point(428, 297)
        AugALEmemberCount.MaxLength = 9
        AugALEmemberCount.Name = "AugALEmemberCount"
        AugALEmemberCount.Size = New System.Drawing.Size(100, 14)
        AugALEmemberCount.TabIndex = 44
        AugALEmemberCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        MaySection4980hCount.BackColor = System.Drawing.Color.White
        MaySection4980hCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        MaySection4980hCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        MaySection4980hCount.Location = New System.Drawing.Point(306, 221)
        MaySection4980hCount.MaxLength = 9
        MaySection4980hCount.Name = "MaySection4980hCount"
        MaySection4980hCount.Size = New System.Drawing.Size(100, 14)
        MaySection4980hCount.TabIndex = 28
        MaySection4980hCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        AprSection4980hCount.BackColor = System.Drawing.Color.White
        AprSection4980hCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        AprSection4980hCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        AprSection4980hCount.Location = New System.Drawing.Point(306, 196)
        AprSection4980hCount.MaxLength = 9
        AprSection4980hCount.Name = "AprSection4980hCount"
        AprSection4980hCount.Size = New System.Drawing.Size(100, 14)
        AprSection4980hCount.TabIndex = 23
        AprSection4980hCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        MarSection4980hCount.BackColor = System.Drawing.Color.White
        MarSection4980hCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        MarSection4980hCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        MarSection4980hCount.Location = New System.Drawing.Point(306, 171)
        MarSection4980hCount.MaxLength = 9
        MarSection4980hCount.Name = "MarSection4980hCount"
        MarSection4980hCount.Size = New System.Drawing.Size(100, 14)
        MarSection4980hCount.TabIndex = 18
        MarSection4980hCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        FebSection4980hCount.BackColor = System.Drawing.Color.White
        FebSection4980hCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        FebSection4980hCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        FebSection4980hCount.Location = New System.Drawing.Point(306, 146)
        FebSection4980hCount.MaxLength = 9
        FebSection4980hCount.Name = "FebSection4980hCount"
        FebSection4980hCount.Size = New System.Drawing.Size(100, 14)
        FebSection4980hCount.TabIndex = 13
        FebSection4980hCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        JulyALEmemberCount.BackColor = System.Drawing.Color.White
        JulyALEmemberCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        JulyALEmemberCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        JulyALEmemberCount.Location = New System.Drawing.Point(428, 272)
        JulyALEmemberCount.MaxLength = 9
        JulyALEmemberCount.Name = "JulyALEmemberCount"
        JulyALEmemberCount.Size = New System.Drawing.Size(100, 14)
        JulyALEmemberCount.TabIndex = 39
        JulyALEmemberCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        JuneALEmemberCount.BackColor = System.Drawing.Color.White
        JuneALEmemberCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        JuneALEmemberCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        JuneALEmemberCount.Location = New System.Drawing.Point(428, 247)
        JuneALEmemberCount.MaxLength = 9
        JuneALEmemberCount.Name = "JuneALEmemberCount"
        JuneALEmemberCount.Size = New System.Drawing.Size(100, 14)
        JuneALEmemberCount.TabIndex = 34
        JuneALEmemberCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        FebALEmemberCount.BackColor = System.Drawing.Color.White
        FebALEmemberCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        FebALEmemberCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        FebALEmemberCount.Location = New System.Drawing.Point(428, 146)
        FebALEmemberCount.MaxLength = 9
        FebALEmemberCount.Name = "FebALEmemberCount"
        FebALEmemberCount.Size = New System.Drawing.Size(100, 14)
        FebALEmemberCount.TabIndex = 14
        FebALEmemberCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        MarALEmemberCount.BackColor = System.Drawing.Color.White
        MarALEmemberCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        MarALEmemberCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        MarALEmemberCount.Location = New System.Drawing.Point(428, 171)
        MarALEmemberCount.MaxLength = 9
        MarALEmemberCount.Name = "MarALEmemberCount"
        MarALEmemberCount.Size = New System.Drawing.Size(100, 14)
        MarALEmemberCount.TabIndex = 19
        MarALEmemberCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        JanSection4980hCount.BackColor = System.Drawing.Color.White
        JanSection4980hCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        JanSection4980hCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        JanSection4980hCount.Location = New System.Drawing.Point(306, 120)
        JanSection4980hCount.MaxLength = 9
        JanSection4980hCount.Name = "JanSection4980hCount"
        JanSection4980hCount.Size = New System.Drawing.Size(100, 14)
        JanSection4980hCount.TabIndex = 8
        JanSection4980hCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        AprALEmemberCount.BackColor = System.Drawing.Color.White
        AprALEmemberCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        AprALEmemberCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        AprALEmemberCount.Location = New System.Drawing.Point(428, 196)
        AprALEmemberCount.MaxLength = 9
        AprALEmemberCount.Name = "AprALEmemberCount"
        AprALEmemberCount.Size = New System.Drawing.Size(100, 14)
        AprALEmemberCount.TabIndex = 24
        AprALEmemberCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        MayALEmemberCount.BackColor = System.Drawing.Color.White
        MayALEmemberCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        MayALEmemberCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        MayALEmemberCount.Location = New System.Drawing.Point(428, 221)
        MayALEmemberCount.MaxLength = 9
        MayALEmemberCount.Name = "MayALEmemberCount"
        MayALEmemberCount.Size = New System.Drawing.Size(100, 14)
        MayALEmemberCount.TabIndex = 29
        MayALEmemberCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        JanALEmemberCount.BackColor = System.Drawing.Color.White
        JanALEmemberCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        JanALEmemberCount.Font = New System.Drawing.Font("Courier New", 9.0!)
        JanALEmemberCount.Location = New System.Drawing.Point(428, 120)
        JanALEmemberCount.MaxLength = 9
        JanALEmemberCount.Name = "JanALEmemberCount"
        JanALEmemberCount.Size = New System.Drawing.Size(100, 14)
        JanALEmemberCount.TabIndex = 9
        JanALEmemberCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel3.Controls.Add(Label61)
        Panel3.Controls.Add(Label68)
        Panel3.Location = New System.Drawing.Point(294, 35)
        Panel3.Name = "Panel3"
        Panel3.Size = New System.Drawing.Size(127, 54)
        Panel3.TabIndex = 1313111
        Label61.AutoSize = True
        Label61.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label61.Location = New System.Drawing.Point(2, 4)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(22, 14)
        Label61.TabIndex = 22
        Label61.Text = "(b)"
        Label68.Font = New System.Drawing.Font("Arial", 8.25!)
        Label68.Location = New System.Drawing.Point(20, 1)
        Label68.Name = "Label68"
        Label68.Size = New System.Drawing.Size(103, 50)
        Label68.TabIndex = 17
        Label68.Text = "Section 4980H Full-Time Employee Count for ALE Member"
        Label68.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel4.Controls.Add(Label58)
        Panel4.Controls.Add(Label71)
        Panel4.Location = New System.Drawing.Point(419, 35)
        Panel4.Name = "Panel4"
        Panel4.Size = New System.Drawing.Size(119, 54)
        Panel4.TabIndex = 231231313
        Label58.AutoSize = True
        Label58.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label58.Location = New System.Drawing.Point(3, 4)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(21, 14)
        Label58.TabIndex = 4
        Label58.Text = "(c)"
        Label71.Font = New System.Drawing.Font("Arial", 8.25!)
        Label71.Location = New System.Drawing.Point(22, 4)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(90, 44)
        Label71.TabIndex = 20
        Label71.Text = "Total Employee Count for ALE Member" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Label71.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel5.Controls.Add(Label63)
        Panel5.Controls.Add(Label69)
        Panel5.Location = New System.Drawing.Point(537, 35)
        Panel5.Name = "Panel5"
        Panel5.Size = New System.Drawing.Size(96, 54)
        Panel5.TabIndex = 121211
        Label63.AutoSize = True
        Label63.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label63.Location = New System.Drawing.Point(2, 4)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(22, 14)
        Label63.TabIndex = 24
        Label63.Text = "(d)"
        Label69.Font = New System.Drawing.Font("Arial", 8.25!)
        Label69.Location = New System.Drawing.Point(22, 4)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(70, 44)
        Label69.TabIndex = 18
        Label69.Text = " Aggregated Group Indicator"
        Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel6.Controls.Add(Label59)
        Panel6.Controls.Add(Label64)
        Panel6.Location = New System.Drawing.Point(632, 35)
        Panel6.Name = "Panel6"
        Panel6.Size = New System.Drawing.Size(96, 54)
        Panel6.TabIndex = 121211
        Label59.AutoSize = True
        Label59.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label59.Location = New System.Drawing.Point(2, 4)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(22, 14)
        Label59.TabIndex = 5
        Label59.Text = "(e)"
        Label64.AutoSize = True
        Label64.Font = New System.Drawing.Font("Arial", 8.25!)
        Label64.Location = New System.Drawing.Point(26, 4)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(54, 14)
        Label64.TabIndex = 25
        Label64.Text = "Reserved"
        Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2.Controls.Add(Label57)
        Panel2.Controls.Add(Label56)
        Panel2.Location = New System.Drawing.Point(142, 35)
        Panel2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 1)
        Panel2.Name = "Panel2"
        Panel2.Size = New System.Drawing.Size(154, 37)
        Panel2.TabIndex = 121211
        Label57.Font = New System.Drawing.Font("Arial", 8.25!)
        Label57.Location = New System.Drawing.Point(18, 3)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(135, 30)
        Label57.TabIndex = 3
        Label57.Text = "Minimum Essential Coverage Offer Indicator"
        Label57.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Label56.AutoSize = True
        Label56.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label56.Location = New System.Drawing.Point(2, 2)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(21, 14)
        Label56.TabIndex = 2
        Label56.Text = "(a)"
        Label55.AutoSize = True
        Label55.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label55.Location = New System.Drawing.Point(5, 10)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(294, 16)
        Label55.TabIndex = 1456456
        Label55.Text = "Part III:   ALE Member Information — Monthly"
        panl3.BackColor = System.Drawing.Color.LightGray
        panl3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        panl3.ForeColor = System.Drawing.SystemColors.AppWorkspace
        panl3.Location = New System.Drawing.Point(632, 88)
        panl3.Name = "panl3"
        panl3.Size = New System.Drawing.Size(96, 333)
        panl3.TabIndex = 121211
        Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel9.Location = New System.Drawing.Point(141, 88)
        Panel9.Name = "Panel9"
        Panel9.Size = New System.Drawing.Size(154, 333)
        Panel9.TabIndex = 231231314
        Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel10.Location = New System.Drawing.Point(294, 88)
        Panel10.Name = "Panel10"
        Panel10.Size = New System.Drawing.Size(127, 333)
        Panel10.TabIndex = 231231315
        Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel11.Location = New System.Drawing.Point(420, 88)
        Panel11.Name = "Panel11"
        Panel11.Size = New System.Drawing.Size(118, 333)
        Panel11.TabIndex = 231231316
        Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel12.Location = New System.Drawing.Point(537, 88)
        Panel12.Name = "Panel12"
        Panel12.Size = New System.Drawing.Size(96, 333)
        Panel12.TabIndex = 231231317
        Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel7.Controls.Add(Yes)
        Panel7.Controls.Add(Label60)
        Panel7.Location = New System.Drawing.Point(141, 71)
        Panel7.Name = "Panel7"
        Panel7.Size = New System.Drawing.Size(155, 18)
        Panel7.TabIndex = 121211
        Yes.AutoSize = True
        Yes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Yes.Location = New System.Drawing.Point(30, 1)
        Yes.Name = "Yes"
        Yes.Size = New System.Drawing.Size(27, 14)
        Yes.TabIndex = 23
        Yes.Text = "Yes"
        Label60.AutoSize = True
        Label60.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label60.Location = New System.Drawing.Point(96, 1)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(21, 14)
        Label60.TabIndex = 21
        Label60.Text = "No"
        TabPage4.BackColor = System.Drawing.SystemColors.ControlLight
        TabPage4.Controls.Add(Panel14)
        TabPage4.Controls.Add(Panel13)
        TabPage4.Controls.Add(Label95)
        TabPage4.Controls.Add(Label62)
        TabPage4.Font = New System.Drawing.Font("Arial", 7.8!)
        TabPage4.Location = New System.Drawing.Point(4, 26)
        TabPage4.Name = "TabPage4"
        TabPage4.Padding = New System.Windows.Forms.Padding(3)
        TabPage4.Size = New System.Drawing.Size(812, 430)
        TabPage4.TabIndex = 3
        TabPage4.Text = "Part IV"
        Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel14.Controls.Add(EIN50)
        Panel14.Controls.Add(EIN44)
        Panel14.Controls.Add(EIN49)
        Panel14.Controls.Add(EIN48)
        Panel14.Controls.Add(EIN47)
        Panel14.Controls.Add(EIN46)
        Panel14.Controls.Add(EIN45)
        Panel14.Controls.Add(EIN43)
        Panel14.Controls.Add(EIN37)
        Panel14.Controls.Add(EIN38)
        Panel14.Controls.Add(EIN39)
        Panel14.Controls.Add(EIN40)
        Panel14.Controls.Add(EIN41)
        Panel14.Controls.Add(EIN42)
        Panel14.Controls.Add(EIN36)
        Panel14.Controls.Add(Name49)
        Panel14.Controls.Add(Name50)
        Panel14.Controls.Add(Name44)
        Panel14.Controls.Add(Name45)
        Panel14.Controls.Add(Name46)
        Panel14.Controls.Add(Name43)
        Panel14.Controls.Add(Name48)
        Panel14.Controls.Add(Name37)
        Panel14.Controls.Add(Name38)
        Panel14.Controls.Add(Name39)
        Panel14.Controls.Add(Name40)
        Panel14.Controls.Add(Name41)
        Panel14.Controls.Add(Name47)
        Panel14.Controls.Add(Name42)
        Panel14.Controls.Add(Name36)
        Panel14.Controls.Add(Label114)
        Panel14.Controls.Add(Label113)
        Panel14.Controls.Add(Label112)
        Panel14.Controls.Add(Label111)
        Panel14.Controls.Add(Label110)
        Panel14.Controls.Add(Label109)
        Panel14.Controls.Add(Label108)
        Panel14.Controls.Add(Label107)
        Panel14.Controls.Add(Label106)
        Panel14.Controls.Add(Label105)
        Panel14.Controls.Add(Label104)
        Panel14.Controls.Add(Label103)
        Panel14.Controls.Add(Label102)
        Panel14.Controls.Add(Label101)
        Panel14.Controls.Add(Label98)
        Panel14.Controls.Add(Label97)
        Panel14.Controls.Add(Label96)
        Panel14.Location = New System.Drawing.Point(24, 55)
        Panel14.Name = "Panel14"
        Panel14.Size = New System.Drawing.Size(353, 360)
        Panel14.TabIndex = 11111
        EIN50.BackColor = System.Drawing.Color.White
        EIN50.BorderStyle = System.Windows.Forms.BorderStyle.None
        EIN50.Font = New System.Drawing.Font("Courier New", 9.0!)
        EIN50.Location = New System.Drawing.Point(230, 331)
        EIN50.MaxLength = 10
        EIN50.Name = "EIN50"
        EIN50.Size = New System.Drawing.Size(95, 14)
        EIN50.TabIndex = 30
        EIN50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        EIN44.BackColor = System.Drawing.Color.White
        EIN44.BorderStyle = System.Windows.Forms.BorderStyle.None
        EIN44.Font = New System.Drawing.Font("Courier New", 9.0!)
        EIN44.Location = New System.Drawing.Point(230, 199)
        EIN44.MaxLength = 10
        EIN44.Name = "EIN44"
    End Sub

End Class
