Partial Class IrsForm1094Cuc
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(IrsForm1094Cuc))
        Label1 = New Label()
        Label2 = New Label()
        lblFormYear = New Label()
        IsCorrected = New CheckBox()
        TabControl1 = New TabControl()
        TabPage = New TabPage()
        Panel16 = New Panel()
        Panel15 = New Panel()
        pnDivider1 = New Panel()
        Label36 = New Label()
        Label35 = New Label()
        FContactFirstName = New TextBox()
        FContactSuffix = New TextBox()
        FContactLastName = New TextBox()
        FContactMI = New TextBox()
        PContactSuffix = New TextBox()
        PContactLastName = New TextBox()
        PContactMI = New TextBox()
        Reserved = New MaskedTextBox()
        cboCountry = New ComboBox()
        PContactFirstName = New TextBox()
        PPhone = New TextBox()
        PCity = New TextBox()
        PState = New TextBox()
        PStreet = New TextBox()
        PPostal = New TextBox()
        PName = New TextBox()
        PEIN = New TextBox()
        FStreet2 = New TextBox()
        Label130 = New Label()
        Button1 = New Button()
        IsAuthoritative = New CheckBox()
        TotalFormCount = New MaskedTextBox()
        Label43 = New Label()
        Label42 = New Label()
        Label37 = New Label()
        Label34 = New Label()
        Label41 = New Label()
        Label39 = New Label()
        Label32 = New Label()
        Label31 = New Label()
        Label29 = New Label()
        Label27 = New Label()
        Label22 = New Label()
        Label19 = New Label()
        Label17 = New Label()
        FEIN = New MaskedTextBox()
        FCity = New MaskedTextBox()
        FPhone = New MaskedTextBox()
        FPostal = New MaskedTextBox()
        FState = New MaskedTextBox()
        FName = New MaskedTextBox()
        FStreet1 = New TextBox()
        Label16 = New Label()
        Label14 = New Label()
        Label12 = New Label()
        Label10 = New Label()
        Label9 = New Label()
        Label8 = New Label()
        Label6 = New Label()
        Label5 = New Label()
        Label38 = New Label()
        Label40 = New Label()
        Label28 = New Label()
        Label26 = New Label()
        Label33 = New Label()
        Label30 = New Label()
        Label20 = New Label()
        Label21 = New Label()
        Label13 = New Label()
        Label23 = New Label()
        Label25 = New Label()
        Label18 = New Label()
        Label24 = New Label()
        Label7 = New Label()
        Label11 = New Label()
        Label15 = New Label()
        TabPage2 = New TabPage()
        Label3 = New Label()
        Panel19 = New Panel()
        Panel18 = New Panel()
        Panel17 = New Panel()
        ContactTitle = New TextBox()
        Label53 = New Label()
        Label52 = New Label()
        Is4980h = New CheckBox()
        Is98percent = New CheckBox()
        IsQualifying = New CheckBox()
        IsReserved = New CheckBox()
        Label51 = New Label()
        IsALENo = New CheckBox()
        IsALEYes = New CheckBox()
        TotalALE = New TextBox()
        Label50 = New Label()
        Label49 = New Label()
        Label48 = New Label()
        Label47 = New Label()
        Label46 = New Label()
        Label45 = New Label()
        TabPage3 = New TabPage()
        Panel8 = New Panel()
        Label84 = New Label()
        Label88 = New Label()
        Label89 = New Label()
        Label90 = New Label()
        Label91 = New Label()
        Label92 = New Label()
        Label93 = New Label()
        Label78 = New Label()
        Label79 = New Label()
        Label77 = New Label()
        Label86 = New Label()
        Label73 = New Label()
        Label87 = New Label()
        Label83 = New Label()
        Label74 = New Label()
        Label75 = New Label()
        Label76 = New Label()
        Label65 = New Label()
        Label82 = New Label()
        Label80 = New Label()
        Label70 = New Label()
        Label72 = New Label()
        Label66 = New Label()
        Label67 = New Label()
        Label81 = New Label()
        Label85 = New Label()
        Panel1 = New Panel()
        SepAggregatedGroup = New CheckBox()
        OctAggregatedGroup = New CheckBox()
        NovAggregatedGroup = New CheckBox()
        JuneAggregatedGroup = New CheckBox()
        AugAggregatedGroup = New CheckBox()
        JulyAggregatedGroup = New CheckBox()
        DecAggregatedGroup = New CheckBox()
        MayAggregatedGroup = New CheckBox()
        AprAggregatedGroup = New CheckBox()
        MarAggregatedGroup = New CheckBox()
        FebAggregatedGroup = New CheckBox()
        JanAggregatedGroup = New CheckBox()
        AllAggregatedGroup = New CheckBox()
        DecEssentialOfferNo = New CheckBox()
        DecEssentialOfferYes = New CheckBox()
        NovEssentialOfferNo = New CheckBox()
        NovEssentialOfferYes = New CheckBox()
        JulyEssentialOfferNo = New CheckBox()
        SepEssentialOfferYes = New CheckBox()
        SepEssentialOfferNo = New CheckBox()
        OctEssentialOfferYes = New CheckBox()
        OctEssentialOfferNo = New CheckBox()
        AugEssentialOfferYes = New CheckBox()
        AugEssentialOfferNo = New CheckBox()
        JulyEssentialOfferYes = New CheckBox()
        JuneEssentialOfferNo = New CheckBox()
        JuneEssentialOfferYes = New CheckBox()
        MayEssentialOfferNo = New CheckBox()
        MayEssentialOfferYes = New CheckBox()
        AprEssentialOfferNo = New CheckBox()
        AprEssentialOfferYes = New CheckBox()
        MarEssentialOfferNo = New CheckBox()
        MarEssentialOfferYes = New CheckBox()
        FebEssentialOfferNo = New CheckBox()
        FebEssentialOfferYes = New CheckBox()
        JanEssentialOfferNo = New CheckBox()
        AllEssentialOfferNo = New CheckBox()
        JanEssentialOfferYes = New CheckBox()
        AllEssentialOfferYes = New CheckBox()
        DecSection4980hCount = New TextBox()
        AllSection4980hCount = New TextBox()
        NovSection4980hCount = New TextBox()
        AllALEmemberCount = New TextBox()
        OctSection4980hCount = New TextBox()
        DecALEmemberCount = New TextBox()
        SepSection4980hCount = New TextBox()
        NovALEmemberCount = New TextBox()
        AugSection4980hCount = New TextBox()
        OctALEmemberCount = New TextBox()
        JulySection4980hCount = New TextBox()
        SepALEmemberCount = New TextBox()
        JuneSection4980hCount = New TextBox()
        AugALEmemberCount = New TextBox()
        MaySection4980hCount = New TextBox()
        AprSection4980hCount = New TextBox()
        MarSection4980hCount = New TextBox()
        FebSection4980hCount = New TextBox()
        JulyALEmemberCount = New TextBox()
        JuneALEmemberCount = New TextBox()
        FebALEmemberCount = New TextBox()
        MarALEmemberCount = New TextBox()
        JanSection4980hCount = New TextBox()
        AprALEmemberCount = New TextBox()
        MayALEmemberCount = New TextBox()
        JanALEmemberCount = New TextBox()
        Panel3 = New Panel()
        Label61 = New Label()
        Label68 = New Label()
        Panel4 = New Panel()
        Label58 = New Label()
        Label71 = New Label()
        Panel5 = New Panel()
        Label63 = New Label()
        Label69 = New Label()
        Panel6 = New Panel()
        Label59 = New Label()
        Label64 = New Label()
        Panel2 = New Panel()
        Label57 = New Label()
        Label56 = New Label()
        Label55 = New Label()
        panl3 = New Panel()
        Panel9 = New Panel()
        Panel10 = New Panel()
        Panel11 = New Panel()
        Panel12 = New Panel()
        Panel7 = New Panel()
        Yes = New Label()
        Label60 = New Label()
        TabPage4 = New TabPage()
        Panel14 = New Panel()
        EIN50 = New TextBox()
        EIN44 = New TextBox()
        EIN49 = New TextBox()
        EIN48 = New TextBox()
        EIN47 = New TextBox()
        EIN46 = New TextBox()
        EIN45 = New TextBox()
        EIN43 = New TextBox()
        EIN37 = New TextBox()
        EIN38 = New TextBox()
        EIN39 = New TextBox()
        EIN40 = New TextBox()
        EIN41 = New TextBox()
        EIN42 = New TextBox()
        EIN36 = New TextBox()
        Name49 = New TextBox()
        Name50 = New TextBox()
        Name44 = New TextBox()
        Name45 = New TextBox()
        Name46 = New TextBox()
        Name43 = New TextBox()
        Name48 = New TextBox()
        Name37 = New TextBox()
        Name38 = New TextBox()
        Name39 = New TextBox()
        Name40 = New TextBox()
        Name41 = New TextBox()
        Name47 = New TextBox()
        Name42 = New TextBox()
        Name36 = New TextBox()
        Label114 = New Label()
        Label113 = New Label()
        Label112 = New Label()
        Label111 = New Label()
        Label110 = New Label()
        Label109 = New Label()
        Label108 = New Label()
        Label107 = New Label()
        Label106 = New Label()
        Label105 = New Label()
        Label104 = New Label()
        Label103 = New Label()
        Label102 = New Label()
        Label101 = New Label()
        Label98 = New Label()
        Label97 = New Label()
        Label96 = New Label()
        Panel13 = New Panel()
        EIN65 = New TextBox()
        EIN59 = New TextBox()
        EIN64 = New TextBox()
        EIN63 = New TextBox()
        EIN62 = New TextBox()
        EIN61 = New TextBox()
        EIN60 = New TextBox()
        EIN58 = New TextBox()
        EIN52 = New TextBox()
        EIN53 = New TextBox()
        EIN54 = New TextBox()
        EIN55 = New TextBox()
        EIN56 = New TextBox()
        EIN57 = New TextBox()
        EIN51 = New TextBox()
        Name64 = New TextBox()
        Name65 = New TextBox()
        Name59 = New TextBox()
        Name60 = New TextBox()
        Name61 = New TextBox()
        Name58 = New TextBox()
        Name63 = New TextBox()
        Name52 = New TextBox()
        Name53 = New TextBox()
        Name54 = New TextBox()
        Name55 = New TextBox()
        Name56 = New TextBox()
        Name62 = New TextBox()
        Name57 = New TextBox()
        Name51 = New TextBox()
        Label99 = New Label()
        Label100 = New Label()
        Label115 = New Label()
        Label116 = New Label()
        Label117 = New Label()
        Label118 = New Label()
        Label119 = New Label()
        Label120 = New Label()
        Label121 = New Label()
        Label122 = New Label()
        Label123 = New Label()
        Label124 = New Label()
        Label125 = New Label()
        Label126 = New Label()
        Label127 = New Label()
        Label128 = New Label()
        Label129 = New Label()
        Label95 = New Label()
        Label62 = New Label()
        Label4 = New Label()
        Label44 = New Label()
        Label54 = New Label()
        lblInstruction = New Label()
        TabControl1.SuspendLayout()
        TabPage.SuspendLayout()
        TabPage2.SuspendLayout()
        TabPage3.SuspendLayout()
        Panel8.SuspendLayout()
        Panel3.SuspendLayout()
        Panel4.SuspendLayout()
        Panel5.SuspendLayout()
        Panel6.SuspendLayout()
        Panel2.SuspendLayout()
        Panel7.SuspendLayout()
        TabPage4.SuspendLayout()
        Panel14.SuspendLayout()
        Panel13.SuspendLayout()
        SuspendLayout()
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Font = New Font("Arial", 18F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label1.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label1.Location = New Point(35, 2)
        Label1.Name = "Label1"
        Label1.Size = New Size(90, 29)
        Label1.TabIndex = 0
        Label1.Text = "1094-C"
        ' 
        ' Label2
        ' 
        Label2.Font = New Font("Arial", 12.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label2.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        Label2.Location = New Point(130, 4)
        Label2.Margin = New Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.Size = New Size(450, 45)
        Label2.TabIndex = 1
        Label2.Text = "Transmittal of Employer-Provided Health Insurance Offer and Coverage Information Returns"
        Label2.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' lblFormYear
        ' 
        lblFormYear.Font = New Font("Arial", 24F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblFormYear.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        lblFormYear.Location = New Point(714, 19)
        lblFormYear.Name = "lblFormYear"
        lblFormYear.Size = New Size(110, 33)
        lblFormYear.TabIndex = 3
        lblFormYear.Text = "2017"
        lblFormYear.TextAlign = ContentAlignment.TopCenter
        ' 
        ' IsCorrected
        ' 
        IsCorrected.AutoSize = True
        IsCorrected.Font = New Font("Arial", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        IsCorrected.ForeColor = Color.FromArgb(CByte(192), CByte(0), CByte(0))
        IsCorrected.Location = New Point(590, 9)
        IsCorrected.Name = "IsCorrected"
        IsCorrected.Size = New Size(106, 20)
        IsCorrected.TabIndex = 4
        IsCorrected.Text = "CORRECTED"
        IsCorrected.UseVisualStyleBackColor = True
        ' 
        ' TabControl1
        ' 
        TabControl1.Controls.Add(TabPage)
        TabControl1.Controls.Add(TabPage2)
        TabControl1.Controls.Add(TabPage3)
        TabControl1.Controls.Add(TabPage4)
        TabControl1.Font = New Font("Segoe UI", 9.75F)
        TabControl1.ItemSize = New Size(202, 22)
        TabControl1.Location = New Point(5, 65)
        TabControl1.Name = "TabControl1"
        TabControl1.SelectedIndex = 0
        TabControl1.ShowToolTips = True
        TabControl1.Size = New Size(820, 460)
        TabControl1.SizeMode = TabSizeMode.Fixed
        TabControl1.TabIndex = 5
        ' 
        ' TabPage
        ' 
        TabPage.BackColor = SystemColors.ControlLight
        TabPage.Controls.Add(Panel16)
        TabPage.Controls.Add(Panel15)
        TabPage.Controls.Add(pnDivider1)
        TabPage.Controls.Add(Label36)
        TabPage.Controls.Add(Label35)
        TabPage.Controls.Add(FContactFirstName)
        TabPage.Controls.Add(FContactSuffix)
        TabPage.Controls.Add(FContactLastName)
        TabPage.Controls.Add(FContactMI)
        TabPage.Controls.Add(PContactSuffix)
        TabPage.Controls.Add(PContactLastName)
        TabPage.Controls.Add(PContactMI)
        TabPage.Controls.Add(Reserved)
        TabPage.Controls.Add(cboCountry)
        TabPage.Controls.Add(PContactFirstName)
        TabPage.Controls.Add(PPhone)
        TabPage.Controls.Add(PCity)
        TabPage.Controls.Add(PState)
        TabPage.Controls.Add(PStreet)
        TabPage.Controls.Add(PPostal)
        TabPage.Controls.Add(PName)
        TabPage.Controls.Add(PEIN)
        TabPage.Controls.Add(FStreet2)
        TabPage.Controls.Add(Label130)
        TabPage.Controls.Add(Button1)
        TabPage.Controls.Add(IsAuthoritative)
        TabPage.Controls.Add(TotalFormCount)
        TabPage.Controls.Add(Label43)
        TabPage.Controls.Add(Label42)
        TabPage.Controls.Add(Label37)
        TabPage.Controls.Add(Label34)
        TabPage.Controls.Add(Label41)
        TabPage.Controls.Add(Label39)
        TabPage.Controls.Add(Label32)
        TabPage.Controls.Add(Label31)
        TabPage.Controls.Add(Label29)
        TabPage.Controls.Add(Label27)
        TabPage.Controls.Add(Label22)
        TabPage.Controls.Add(Label19)
        TabPage.Controls.Add(Label17)
        TabPage.Controls.Add(FEIN)
        TabPage.Controls.Add(FCity)
        TabPage.Controls.Add(FPhone)
        TabPage.Controls.Add(FPostal)
        TabPage.Controls.Add(FState)
        TabPage.Controls.Add(FName)
        TabPage.Controls.Add(FStreet1)
        TabPage.Controls.Add(Label16)
        TabPage.Controls.Add(Label14)
        TabPage.Controls.Add(Label12)
        TabPage.Controls.Add(Label10)
        TabPage.Controls.Add(Label9)
        TabPage.Controls.Add(Label8)
        TabPage.Controls.Add(Label6)
        TabPage.Controls.Add(Label5)
        TabPage.Controls.Add(Label38)
        TabPage.Controls.Add(Label40)
        TabPage.Controls.Add(Label28)
        TabPage.Controls.Add(Label26)
        TabPage.Controls.Add(Label33)
        TabPage.Controls.Add(Label30)
        TabPage.Controls.Add(Label20)
        TabPage.Controls.Add(Label21)
        TabPage.Controls.Add(Label13)
        TabPage.Controls.Add(Label23)
        TabPage.Controls.Add(Label25)
        TabPage.Controls.Add(Label18)
        TabPage.Controls.Add(Label24)
        TabPage.Controls.Add(Label7)
        TabPage.Controls.Add(Label11)
        TabPage.Controls.Add(Label15)
        TabPage.Font = New Font("Arial", 7.8F)
        TabPage.Location = New Point(4, 26)
        TabPage.Name = "TabPage"
        TabPage.Padding = New Padding(3)
        TabPage.RightToLeft = RightToLeft.No
        TabPage.Size = New Size(812, 430)
        TabPage.TabIndex = 0
        TabPage.Text = "Part I"
        ' 
        ' Panel16
        ' 
        Panel16.BackColor = Color.Transparent
        Panel16.BorderStyle = BorderStyle.FixedSingle
        Panel16.Location = New Point(29, 367)
        Panel16.Margin = New Padding(4)
        Panel16.Name = "Panel16"
        Panel16.Size = New Size(725, 1)
        Panel16.TabIndex = 912126
        Panel16.TabStop = True
        ' 
        ' Panel15
        ' 
        Panel15.BackColor = Color.Transparent
        Panel15.BorderStyle = BorderStyle.FixedSingle
        Panel15.Location = New Point(29, 336)
        Panel15.Margin = New Padding(4)
        Panel15.Name = "Panel15"
        Panel15.Size = New Size(725, 1)
        Panel15.TabIndex = 912125
        Panel15.TabStop = True
        ' 
        ' pnDivider1
        ' 
        pnDivider1.BackColor = Color.Transparent
        pnDivider1.BorderStyle = BorderStyle.FixedSingle
        pnDivider1.Location = New Point(29, 181)
        pnDivider1.Margin = New Padding(4)
        pnDivider1.Name = "pnDivider1"
        pnDivider1.Size = New Size(725, 1)
        pnDivider1.TabIndex = 912124
        pnDivider1.TabStop = True
        ' 
        ' Label36
        ' 
        Label36.AutoSize = True
        Label36.Font = New Font("Arial", 8F, FontStyle.Bold)
        Label36.Location = New Point(34, 346)
        Label36.Name = "Label36"
        Label36.Size = New Size(19, 14)
        Label36.TabIndex = 46
        Label36.Text = "17"
        ' 
        ' Label35
        ' 
        Label35.AutoSize = True
        Label35.Font = New Font("Arial", 8F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label35.Location = New Point(51, 346)
        Label35.Name = "Label35"
        Label35.Size = New Size(531, 14)
        Label35.TabIndex = 45
        Label35.Text = "Reserved  . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . . ."
        ' 
        ' FContactFirstName
        ' 
        FContactFirstName.BackColor = Color.White
        FContactFirstName.BorderStyle = BorderStyle.None
        FContactFirstName.Font = New Font("Courier New", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        FContactFirstName.Location = New Point(51, 160)
        FContactFirstName.MaxLength = 20
        FContactFirstName.Name = "FContactFirstName"
        FContactFirstName.Size = New Size(109, 14)
        FContactFirstName.TabIndex = 7
        ' 
        ' FContactSuffix
        ' 
        FContactSuffix.BackColor = Color.White
        FContactSuffix.BorderStyle = BorderStyle.None
        FContactSuffix.Font = New Font("Courier New", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        FContactSuffix.Location = New Point(296, 160)
        FContactSuffix.MaxLength = 3
        FContactSuffix.Name = "FContactSuffix"
        FContactSuffix.Size = New Size(20, 14)
        FContactSuffix.TabIndex = 10
        FContactSuffix.TextAlign = HorizontalAlignment.Center
        ' 
        ' FContactLastName
        ' 
        FContactLastName.BackColor = Color.White
        FContactLastName.BorderStyle = BorderStyle.None
        FContactLastName.Font = New Font("Courier New", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        FContactLastName.Location = New Point(180, 160)
        FContactLastName.MaxLength = 20
        FContactLastName.Name = "FContactLastName"
        FContactLastName.Size = New Size(114, 14)
        FContactLastName.TabIndex = 9
        ' 
        ' FContactMI
        ' 
        FContactMI.BackColor = Color.White
        FContactMI.BorderStyle = BorderStyle.None
        FContactMI.Font = New Font("Courier New", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        FContactMI.Location = New Point(163, 160)
        FContactMI.MaxLength = 1
        FContactMI.Name = "FContactMI"
        FContactMI.Size = New Size(15, 14)
        FContactMI.TabIndex = 8
        FContactMI.TextAlign = HorizontalAlignment.Center
        ' 
        ' PContactSuffix
        ' 
        PContactSuffix.BackColor = Color.White
        PContactSuffix.BorderStyle = BorderStyle.None
        PContactSuffix.Font = New Font("Courier New", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        PContactSuffix.Location = New Point(296, 316)
        PContactSuffix.MaxLength = 3
        PContactSuffix.Name = "PContactSuffix"
        PContactSuffix.Size = New Size(20, 14)
        PContactSuffix.TabIndex = 22
        PContactSuffix.TextAlign = HorizontalAlignment.Center
        ' 
        ' PContactLastName
        ' 
        PContactLastName.BackColor = Color.White
        PContactLastName.BorderStyle = BorderStyle.None
        PContactLastName.Font = New Font("Courier New", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        PContactLastName.Location = New Point(180, 316)
        PContactLastName.MaxLength = 20
        PContactLastName.Name = "PContactLastName"
        PContactLastName.Size = New Size(114, 14)
        PContactLastName.TabIndex = 21
        ' 
        ' PContactMI
        ' 
        PContactMI.BackColor = Color.White
        PContactMI.BorderStyle = BorderStyle.None
        PContactMI.Font = New Font("Courier New", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        PContactMI.Location = New Point(163, 316)
        PContactMI.MaxLength = 1
        PContactMI.Name = "PContactMI"
        PContactMI.Size = New Size(15, 14)
        PContactMI.TabIndex = 20
        PContactMI.TextAlign = HorizontalAlignment.Center
        ' 
        ' Reserved
        ' 
        Reserved.BackColor = Color.LightGray
        Reserved.Enabled = False
        Reserved.Location = New Point(673, 343)
        Reserved.Name = "Reserved"
        Reserved.ReadOnly = True
        Reserved.Size = New Size(22, 19)
        Reserved.TabIndex = 63
        Reserved.TabStop = False
        ' 
        ' cboCountry
        ' 
        cboCountry.BackColor = Color.White
        cboCountry.DropDownStyle = ComboBoxStyle.DropDownList
        cboCountry.DropDownWidth = 475
        cboCountry.Font = New Font("Courier New", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        cboCountry.ForeColor = SystemColors.WindowText
        cboCountry.Location = New Point(535, 275)
        cboCountry.Name = "cboCountry"
        cboCountry.RightToLeft = RightToLeft.No
        cboCountry.Size = New Size(120, 23)
        cboCountry.TabIndex = 17
        cboCountry.TabStop = False
        ' 
        ' PContactFirstName
        ' 
        PContactFirstName.BackColor = Color.White
        PContactFirstName.BorderStyle = BorderStyle.None
        PContactFirstName.Font = New Font("Courier New", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        PContactFirstName.Location = New Point(51, 316)
        PContactFirstName.MaxLength = 20
        PContactFirstName.Name = "PContactFirstName"
        PContactFirstName.Size = New Size(109, 14)
        PContactFirstName.TabIndex = 19
        ' 
        ' PPhone
        ' 
        PPhone.BackColor = Color.White
        PPhone.BorderStyle = BorderStyle.None
        PPhone.Font = New Font("Courier New", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        PPhone.Location = New Point(545, 316)
        PPhone.MaxLength = 14
        PPhone.Name = "PPhone"
        PPhone.Size = New Size(200, 14)
        PPhone.TabIndex = 23
        PPhone.TextAlign = HorizontalAlignment.Center
        ' 
        ' PCity
        ' 
        PCity.BackColor = Color.White
        PCity.BorderStyle = BorderStyle.None
        PCity.Font = New Font("Courier New", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        PCity.Location = New Point(51, 277)
        PCity.MaxLength = 29
        PCity.Name = "PCity"
        PCity.Size = New Size(265, 14)
        PCity.TabIndex = 15
        ' 
        ' PState
        ' 
        PState.BackColor = Color.White
        PState.BorderStyle = BorderStyle.None
        PState.Font = New Font("Courier New", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        PState.Location = New Point(362, 277)
        PState.MaxLength = 45
        PState.Name = "PState"
        PState.Size = New Size(130, 14)
        PState.TabIndex = 16
        ' 
        ' PStreet
        ' 
        PStreet.BackColor = Color.White
        PStreet.BorderStyle = BorderStyle.None
        PStreet.Font = New Font("Courier New", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        PStreet.Location = New Point(51, 239)
        PStreet.MaxLength = 70
        PStreet.Name = "PStreet"
        PStreet.Size = New Size(416, 14)
        PStreet.TabIndex = 14
        ' 
        ' PPostal
        ' 
        PPostal.BackColor = Color.White
        PPostal.BorderStyle = BorderStyle.None
        PPostal.Font = New Font("Courier New", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        PPostal.Location = New Point(659, 277)
        PPostal.MaxLength = 23
        PPostal.Name = "PPostal"
        PPostal.Size = New Size(88, 14)
        PPostal.TabIndex = 18
        ' 
        ' PName
        ' 
        PName.BackColor = Color.White
        PName.BorderStyle = BorderStyle.None
        PName.Font = New Font("Courier New", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        PName.Location = New Point(51, 202)
        PName.MaxLength = 75
        PName.Name = "PName"
        PName.Size = New Size(416, 14)
        PName.TabIndex = 12
        ' 
        ' PEIN
        ' 
        PEIN.BackColor = Color.White
        PEIN.BorderStyle = BorderStyle.None
        PEIN.Font = New Font("Courier New", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        PEIN.Location = New Point(545, 202)
        PEIN.MaxLength = 10
        PEIN.Name = "PEIN"
        PEIN.Size = New Size(200, 14)
        PEIN.TabIndex = 13
        PEIN.TextAlign = HorizontalAlignment.Center
        ' 
        ' FStreet2
        ' 
        FStreet2.BackColor = Color.White
        FStreet2.BorderStyle = BorderStyle.None
        FStreet2.Font = New Font("Courier New", 9F)
        FStreet2.Location = New Point(426, 86)
        FStreet2.Name = "FStreet2"
        FStreet2.ReadOnly = True
        FStreet2.Size = New Size(307, 14)
        FStreet2.TabIndex = 3
        FStreet2.TabStop = False
        ' 
        ' Label130
        ' 
        Label130.AutoSize = True
        Label130.Location = New Point(13, 345)
        Label130.Name = "Label130"
        Label130.Size = New Size(0, 14)
        Label130.TabIndex = 64
        ' 
        ' Button1
        ' 
        Button1.BackColor = Color.WhiteSmoke
        Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), Image)
        Button1.BackgroundImageLayout = ImageLayout.Zoom
        Button1.ImageAlign = ContentAlignment.MiddleRight
        Button1.Location = New Point(662, 394)
        Button1.Name = "Button1"
        Button1.RightToLeft = RightToLeft.Yes
        Button1.Size = New Size(27, 27)
        Button1.TabIndex = 61
        Button1.UseVisualStyleBackColor = False
        ' 
        ' IsAuthoritative
        ' 
        IsAuthoritative.AutoSize = True
        IsAuthoritative.CheckAlign = ContentAlignment.MiddleCenter
        IsAuthoritative.Font = New Font("Arial", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        IsAuthoritative.Location = New Point(730, 402)
        IsAuthoritative.Name = "IsAuthoritative"
        IsAuthoritative.Size = New Size(15, 14)
        IsAuthoritative.TabIndex = 25
        IsAuthoritative.UseVisualStyleBackColor = True
        ' 
        ' TotalFormCount
        ' 
        TotalFormCount.BackColor = Color.White
        TotalFormCount.BorderStyle = BorderStyle.None
        TotalFormCount.Font = New Font("Courier New", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        TotalFormCount.Location = New Point(654, 375)
        TotalFormCount.Name = "TotalFormCount"
        TotalFormCount.Size = New Size(89, 15)
        TotalFormCount.SkipLiterals = False
        TotalFormCount.TabIndex = 24
        TotalFormCount.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label43
        ' 
        Label43.AutoSize = True
        Label43.Font = New Font("Arial", 8.25F)
        Label43.Location = New Point(51, 375)
        Label43.Name = "Label43"
        Label43.Size = New Size(297, 14)
        Label43.TabIndex = 57
        Label43.Text = "Total number of Forms 1095-C submitted with this transmittal"
        ' 
        ' Label42
        ' 
        Label42.AutoSize = True
        Label42.Font = New Font("Arial", 8F, FontStyle.Bold)
        Label42.Location = New Point(34, 402)
        Label42.Name = "Label42"
        Label42.Size = New Size(19, 14)
        Label42.TabIndex = 56
        Label42.Text = "19"
        ' 
        ' Label37
        ' 
        Label37.AutoSize = True
        Label37.Font = New Font("Arial", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label37.Location = New Point(51, 402)
        Label37.Name = "Label37"
        Label37.Size = New Size(576, 14)
        Label37.TabIndex = 55
        Label37.Text = "Is this the authoritative transmittal for this ALE Member?  If ""Yes,"" check the box and continue.  If ""No,"" see instructions"
        ' 
        ' Label34
        ' 
        Label34.AutoSize = True
        Label34.Font = New Font("Arial", 8F, FontStyle.Bold)
        Label34.Location = New Point(34, 375)
        Label34.Name = "Label34"
        Label34.Size = New Size(19, 14)
        Label34.TabIndex = 54
        Label34.Text = "18"
        ' 
        ' Label41
        ' 
        Label41.AutoSize = True
        Label41.Font = New Font("Arial", 8F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label41.Location = New Point(34, 300)
        Label41.Name = "Label41"
        Label41.Size = New Size(19, 14)
        Label41.TabIndex = 51
        Label41.Text = "15"
        ' 
        ' Label39
        ' 
        Label39.AutoSize = True
        Label39.Font = New Font("Arial", 8F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label39.Location = New Point(528, 300)
        Label39.Name = "Label39"
        Label39.Size = New Size(19, 14)
        Label39.TabIndex = 123
        Label39.Text = "16"
        ' 
        ' Label32
        ' 
        Label32.AutoSize = True
        Label32.Font = New Font("Arial", 8F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label32.Location = New Point(528, 261)
        Label32.Name = "Label32"
        Label32.Size = New Size(19, 14)
        Label32.TabIndex = 123
        Label32.Text = "14"
        ' 
        ' Label31
        ' 
        Label31.AutoSize = True
        Label31.Font = New Font("Arial", 8F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label31.Location = New Point(34, 224)
        Label31.Name = "Label31"
        Label31.Size = New Size(18, 14)
        Label31.TabIndex = 39
        Label31.Text = "11"
        ' 
        ' Label29
        ' 
        Label29.AutoSize = True
        Label29.Font = New Font("Arial", 8F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label29.Location = New Point(34, 261)
        Label29.Name = "Label29"
        Label29.Size = New Size(19, 14)
        Label29.TabIndex = 37
        Label29.Text = "12"
        ' 
        ' Label27
        ' 
        Label27.AutoSize = True
        Label27.Font = New Font("Arial", 8F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label27.Location = New Point(346, 261)
        Label27.Name = "Label27"
        Label27.Size = New Size(19, 14)
        Label27.TabIndex = 35
        Label27.Text = "13"
        ' 
        ' Label22
        ' 
        Label22.AutoSize = True
        Label22.Font = New Font("Arial", 8F, FontStyle.Bold)
        Label22.Location = New Point(528, 107)
        Label22.Name = "Label22"
        Label22.Size = New Size(13, 14)
        Label22.TabIndex = 30
        Label22.Text = "6"
        ' 
        ' Label19
        ' 
        Label19.AutoSize = True
        Label19.Font = New Font("Arial", 8F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label19.Location = New Point(34, 186)
        Label19.Name = "Label19"
        Label19.Size = New Size(13, 14)
        Label19.TabIndex = 27
        Label19.Text = "9"
        ' 
        ' Label17
        ' 
        Label17.AutoSize = True
        Label17.Font = New Font("Arial", 8F, FontStyle.Bold)
        Label17.Location = New Point(346, 107)
        Label17.Name = "Label17"
        Label17.Size = New Size(13, 14)
        Label17.TabIndex = 123
        Label17.Text = "5"
        ' 
        ' FEIN
        ' 
        FEIN.BackColor = Color.White
        FEIN.BorderStyle = BorderStyle.None
        FEIN.Font = New Font("Courier New", 9F, FontStyle.Bold)
        FEIN.Location = New Point(545, 49)
        FEIN.Name = "FEIN"
        FEIN.ReadOnly = True
        FEIN.Size = New Size(200, 14)
        FEIN.TabIndex = 1
        FEIN.TabStop = False
        FEIN.TextAlign = HorizontalAlignment.Center
        ' 
        ' FCity
        ' 
        FCity.BackColor = Color.White
        FCity.BorderStyle = BorderStyle.None
        FCity.Font = New Font("Courier New", 9F)
        FCity.Location = New Point(51, 123)
        FCity.Name = "FCity"
        FCity.ReadOnly = True
        FCity.Size = New Size(265, 14)
        FCity.TabIndex = 4
        FCity.TabStop = False
        ' 
        ' FPhone
        ' 
        FPhone.BackColor = Color.White
        FPhone.BorderStyle = BorderStyle.None
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
