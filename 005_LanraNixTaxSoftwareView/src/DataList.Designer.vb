Partial Class DataList
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DataList))
        Panel1 = New Panel()
        splitcontainerMain = New SplitContainer()
        txtCompList = New TextBox()
        gbxRecipients = New GroupBox()
        pnlRecipientSearch = New Panel()
        Label2 = New Label()
        txtSearch = New TextBox()
        cmdSearch = New Button()
        pnlCount1 = New Label()
        dgvRecipFormsNotReadyForFiling = New DataGridView()
        RecipientId = New DataGridViewTextBoxColumn()
        colRecipFrmNotReadyTIN = New DataGridViewTextBoxColumn()
        colRecipFrmNotReadyFname = New DataGridViewTextBoxColumn()
        colRecipFrmNotReadyLname = New DataGridViewTextBoxColumn()
        colRecipFrmNotReadyCname = New DataGridViewTextBoxColumn()
        RecipId = New DataGridViewTextBoxColumn()
        pnlCount2 = New Label()
        lblEmployees = New Label()
        dgvRecipFormsReadyForFiling = New DataGridView()
        Id = New DataGridViewTextBoxColumn()
        RecipientTIN = New DataGridViewTextBoxColumn()
        RecipientFirstName = New DataGridViewTextBoxColumn()
        RecipientLastName = New DataGridViewTextBoxColumn()
        RecipientCompanyName = New DataGridViewTextBoxColumn()
        ClientId = New DataGridViewTextBoxColumn()
        lbReadyToFile = New Label()
        cboCompany = New ComboBox()
        lblCompany = New Label()
        cbGetCalvitro = New ComboBox()
        lbFilingMethod = New Label()
        TabControl1 = New TabControl()
        tabIrsForm = New TabPage()
        btnResizeDisplaySections = New Button()
        btnSave = New Button()
        cmdDelete = New Button()
        cmdCompPrint = New Button()
        cmdNew = New Button()
        CmdCancel = New Button()
        TaxIdAndEntityName = New DataGridViewTextBoxColumn()
        Panel1.SuspendLayout()
        CType(splitcontainerMain, ComponentModel.ISupportInitialize).BeginInit()
        splitcontainerMain.Panel1.SuspendLayout()
        splitcontainerMain.Panel2.SuspendLayout()
        splitcontainerMain.SuspendLayout()
        gbxRecipients.SuspendLayout()
        pnlRecipientSearch.SuspendLayout()
        CType(dgvRecipFormsNotReadyForFiling, ComponentModel.ISupportInitialize).BeginInit()
        CType(dgvRecipFormsReadyForFiling, ComponentModel.ISupportInitialize).BeginInit()
        TabControl1.SuspendLayout()
        SuspendLayout()
        ' 
        ' Panel1
        ' 
        Panel1.AutoScroll = True
        Panel1.Controls.Add(splitcontainerMain)
        Panel1.Dock = DockStyle.Fill
        Panel1.Location = New Point(0, 0)
        Panel1.Name = "Panel1"
        Panel1.Size = New Size(1194, 661)
        Panel1.TabIndex = 0
        ' 
        ' splitcontainerMain
        ' 
        splitcontainerMain.BackColor = SystemColors.ControlLight
        splitcontainerMain.Dock = DockStyle.Fill
        splitcontainerMain.IsSplitterFixed = True
        splitcontainerMain.Location = New Point(0, 0)
        splitcontainerMain.Name = "splitcontainerMain"
        ' 
        ' splitcontainerMain.Panel1
        ' 
        splitcontainerMain.Panel1.BackColor = SystemColors.ControlLight
        splitcontainerMain.Panel1.Controls.Add(txtCompList)
        splitcontainerMain.Panel1.Controls.Add(gbxRecipients)
        splitcontainerMain.Panel1.Controls.Add(cboCompany)
        splitcontainerMain.Panel1.Controls.Add(lblCompany)
        splitcontainerMain.Panel1MinSize = 284
        ' 
        ' splitcontainerMain.Panel2
        ' 
        splitcontainerMain.Panel2.AutoScroll = True
        splitcontainerMain.Panel2.BackColor = Color.Transparent
        splitcontainerMain.Panel2.Controls.Add(cbGetCalvitro)
        splitcontainerMain.Panel2.Controls.Add(lbFilingMethod)
        splitcontainerMain.Panel2.Controls.Add(TabControl1)
        splitcontainerMain.Panel2.Controls.Add(btnResizeDisplaySections)
        splitcontainerMain.Panel2.Controls.Add(btnSave)
        splitcontainerMain.Panel2.Controls.Add(cmdDelete)
        splitcontainerMain.Panel2.Controls.Add(cmdCompPrint)
        splitcontainerMain.Panel2.Controls.Add(cmdNew)
        splitcontainerMain.Panel2.Controls.Add(CmdCancel)
        splitcontainerMain.Size = New Size(1194, 661)
        splitcontainerMain.SplitterDistance = 298
        splitcontainerMain.SplitterWidth = 2
        splitcontainerMain.TabIndex = 2
        ' 
        ' txtCompList
        ' 
        txtCompList.AcceptsReturn = True
        txtCompList.BackColor = Color.White
        txtCompList.BorderStyle = BorderStyle.None
        txtCompList.Cursor = Cursors.IBeam
        txtCompList.Font = New Font("Arial", 9F)
        txtCompList.ForeColor = SystemColors.WindowText
        txtCompList.Location = New Point(7, 23)
        txtCompList.MaxLength = 0
        txtCompList.Name = "txtCompList"
        txtCompList.RightToLeft = RightToLeft.No
        txtCompList.Size = New Size(265, 14)
        txtCompList.TabIndex = 46
        ' 
        ' gbxRecipients
        ' 
        gbxRecipients.Controls.Add(pnlRecipientSearch)
        gbxRecipients.Controls.Add(pnlCount1)
        gbxRecipients.Controls.Add(dgvRecipFormsNotReadyForFiling)
        gbxRecipients.Controls.Add(pnlCount2)
        gbxRecipients.Controls.Add(lblEmployees)
        gbxRecipients.Controls.Add(dgvRecipFormsReadyForFiling)
        gbxRecipients.Controls.Add(lbReadyToFile)
        gbxRecipients.FlatStyle = FlatStyle.System
        gbxRecipients.ForeColor = Color.Black
        gbxRecipients.Location = New Point(3, 47)
        gbxRecipients.Name = "gbxRecipients"
        gbxRecipients.Size = New Size(292, 608)
        gbxRecipients.TabIndex = 45
        gbxRecipients.TabStop = False
        gbxRecipients.Text = "Recipients/Payees"
        ' 
        ' pnlRecipientSearch
        ' 
        pnlRecipientSearch.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        pnlRecipientSearch.Controls.Add(Label2)
        pnlRecipientSearch.Controls.Add(txtSearch)
        pnlRecipientSearch.Controls.Add(cmdSearch)
        pnlRecipientSearch.Location = New Point(20, 15)
        pnlRecipientSearch.Name = "pnlRecipientSearch"
        pnlRecipientSearch.Size = New Size(267, 28)
        pnlRecipientSearch.TabIndex = 41
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.ForeColor = Color.Blue
        Label2.Location = New Point(2, 6)
        Label2.Margin = New Padding(2)
        Label2.Name = "Label2"
        Label2.Size = New Size(49, 15)
        Label2.TabIndex = 40
        Label2.Text = "Search:"
        ' 
        ' txtSearch
        ' 
        txtSearch.AcceptsReturn = True
        txtSearch.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        txtSearch.BackColor = SystemColors.Window
        txtSearch.Cursor = Cursors.IBeam
        txtSearch.Font = New Font("Arial", 9F, FontStyle.Bold)
        txtSearch.ForeColor = SystemColors.WindowText
        txtSearch.Location = New Point(55, 3)
        txtSearch.Margin = New Padding(2)
        txtSearch.MaxLength = 40
        txtSearch.Name = "txtSearch"
        txtSearch.RightToLeft = RightToLeft.No
        txtSearch.Size = New Size(182, 21)
        txtSearch.TabIndex = 21
        txtSearch.TabStop = False
        ' 
        ' cmdSearch
        ' 
        cmdSearch.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        cmdSearch.BackColor = Color.Transparent
        cmdSearch.BackgroundImage = CType(resources.GetObject("cmdSearch.BackgroundImage"), Image)
        cmdSearch.BackgroundImageLayout = ImageLayout.Center
        cmdSearch.FlatStyle = FlatStyle.System
        cmdSearch.Font = New Font("Arial", 8F)
        cmdSearch.ForeColor = Color.Transparent
        cmdSearch.Location = New Point(242, 3)
        cmdSearch.Margin = New Padding(2)
        cmdSearch.Name = "cmdSearch"
        cmdSearch.RightToLeft = RightToLeft.No
        cmdSearch.Size = New Size(20, 20)
        cmdSearch.TabIndex = 34
        cmdSearch.TabStop = False
        cmdSearch.UseVisualStyleBackColor = False
        cmdSearch.Visible = False
        ' 
        ' pnlCount1
        ' 
        pnlCount1.BorderStyle = BorderStyle.Fixed3D
        pnlCount1.FlatStyle = FlatStyle.Flat
        pnlCount1.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        pnlCount1.Location = New Point(3, 303)
        pnlCount1.Name = "pnlCount1"
        pnlCount1.Size = New Size(285, 18)
        pnlCount1.TabIndex = 35
        pnlCount1.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' dgvRecipFormsNotReadyForFiling
        ' 
        dgvRecipFormsNotReadyForFiling.AllowUserToAddRows = False
        dgvRecipFormsNotReadyForFiling.AllowUserToDeleteRows = False
        dgvRecipFormsNotReadyForFiling.AllowUserToOrderColumns = True
        dgvRecipFormsNotReadyForFiling.BackgroundColor = SystemColors.Control
        dgvRecipFormsNotReadyForFiling.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        dgvRecipFormsNotReadyForFiling.Columns.AddRange(New DataGridViewColumn() {RecipientId, colRecipFrmNotReadyTIN, colRecipFrmNotReadyFname, colRecipFrmNotReadyLname, colRecipFrmNotReadyCname, RecipId})
        dgvRecipFormsNotReadyForFiling.Location = New Point(3, 63)
        dgvRecipFormsNotReadyForFiling.MultiSelect = False
        dgvRecipFormsNotReadyForFiling.Name = "dgvRecipFormsNotReadyForFiling"
        dgvRecipFormsNotReadyForFiling.ReadOnly = True
        dgvRecipFormsNotReadyForFiling.RowHeadersVisible = False
        dgvRecipFormsNotReadyForFiling.RowHeadersWidth = 51
        dgvRecipFormsNotReadyForFiling.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        dgvRecipFormsNotReadyForFiling.Size = New Size(285, 237)
        dgvRecipFormsNotReadyForFiling.TabIndex = 37
        dgvRecipFormsNotReadyForFiling.TabStop = False
        ' 
        ' RecipientId
        ' 
        RecipientId.DataPropertyName = "Id"
        RecipientId.HeaderText = "Id"
        RecipientId.MinimumWidth = 6
        RecipientId.Name = "RecipientId"
        RecipientId.ReadOnly = True
        RecipientId.Visible = False
        RecipientId.Width = 125
        ' 
        ' colRecipFrmNotReadyTIN
        ' 
        colRecipFrmNotReadyTIN.AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
        colRecipFrmNotReadyTIN.DataPropertyName = "RecipientTIN"
        colRecipFrmNotReadyTIN.HeaderText = "TIN"
        colRecipFrmNotReadyTIN.MinimumWidth = 70
        colRecipFrmNotReadyTIN.Name = "colRecipFrmNotReadyTIN"
        colRecipFrmNotReadyTIN.ReadOnly = True
        colRecipFrmNotReadyTIN.Width = 70
        ' 
        ' colRecipFrmNotReadyFname
        ' 
        colRecipFrmNotReadyFname.AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
        colRecipFrmNotReadyFname.DataPropertyName = "RecipientFirstName"
        colRecipFrmNotReadyFname.HeaderText = "First Name"
        colRecipFrmNotReadyFname.MinimumWidth = 93
        colRecipFrmNotReadyFname.Name = "colRecipFrmNotReadyFname"
        colRecipFrmNotReadyFname.ReadOnly = True
        colRecipFrmNotReadyFname.Width = 93
        ' 
        ' colRecipFrmNotReadyLname
        ' 
        colRecipFrmNotReadyLname.AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
        colRecipFrmNotReadyLname.DataPropertyName = "RecipientLastName"
        colRecipFrmNotReadyLname.HeaderText = "Last Name"
        colRecipFrmNotReadyLname.MinimumWidth = 93
        colRecipFrmNotReadyLname.Name = "colRecipFrmNotReadyLname"
        colRecipFrmNotReadyLname.ReadOnly = True
        colRecipFrmNotReadyLname.Width = 93
        ' 
        ' colRecipFrmNotReadyCname
        ' 
        colRecipFrmNotReadyCname.AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
        colRecipFrmNotReadyCname.DataPropertyName = "RecipientCompanyName"
        colRecipFrmNotReadyCname.HeaderText = "Company Name"
        colRecipFrmNotReadyCname.MinimumWidth = 120
        colRecipFrmNotReadyCname.Name = "colRecipFrmNotReadyCname"
        colRecipFrmNotReadyCname.ReadOnly = True
        colRecipFrmNotReadyCname.Width = 120
        ' 
        ' RecipId
        ' 
        RecipId.DataPropertyName = "RecipId"
        RecipId.HeaderText = "RecipId"
        RecipId.MinimumWidth = 6
        RecipId.Name = "RecipId"
        RecipId.ReadOnly = True
        RecipId.Visible = False
        RecipId.Width = 125
        ' 
        ' pnlCount2
        ' 
        pnlCount2.BorderStyle = BorderStyle.Fixed3D
        pnlCount2.FlatStyle = FlatStyle.Flat
        pnlCount2.Font = New Font("Arial", 8.25F, FontStyle.Bold)
        pnlCount2.Location = New Point(3, 584)
        pnlCount2.Name = "pnlCount2"
        pnlCount2.Size = New Size(285, 18)
        pnlCount2.TabIndex = 36
        pnlCount2.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' lblEmployees
        ' 
        lblEmployees.AutoSize = True
        lblEmployees.BackColor = Color.Transparent
        lblEmployees.Font = New Font("Arial", 9F, FontStyle.Bold)
        lblEmployees.ForeColor = Color.Blue
        lblEmployees.Location = New Point(5, 47)
        lblEmployees.Name = "lblEmployees"
        lblEmployees.RightToLeft = RightToLeft.No
        lblEmployees.Size = New Size(246, 15)
        lblEmployees.TabIndex = 27
        lblEmployees.Text = "Recipients/payees (forms not ready to file)"
        ' 
        ' dgvRecipFormsReadyForFiling
        ' 
        dgvRecipFormsReadyForFiling.AllowUserToAddRows = False
        dgvRecipFormsReadyForFiling.AllowUserToDeleteRows = False
        dgvRecipFormsReadyForFiling.AllowUserToOrderColumns = True
        dgvRecipFormsReadyForFiling.BackgroundColor = SystemColors.Control
        dgvRecipFormsReadyForFiling.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        dgvRecipFormsReadyForFiling.Columns.AddRange(New DataGridViewColumn() {Id, RecipientTIN, RecipientFirstName, RecipientLastName, RecipientCompanyName, ClientId})
        dgvRecipFormsReadyForFiling.Location = New Point(3, 344)
        dgvRecipFormsReadyForFiling.MultiSelect = False
        dgvRecipFormsReadyForFiling.Name = "dgvRecipFormsReadyForFiling"
        dgvRecipFormsReadyForFiling.ReadOnly = True
        dgvRecipFormsReadyForFiling.RowHeadersVisible = False
        dgvRecipFormsReadyForFiling.RowHeadersWidth = 51
        dgvRecipFormsReadyForFiling.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        dgvRecipFormsReadyForFiling.Size = New Size(285, 237)
        dgvRecipFormsReadyForFiling.TabIndex = 39
        dgvRecipFormsReadyForFiling.TabStop = False
        ' 
        ' Id
        ' 
        Id.DataPropertyName = "Id"
        Id.HeaderText = "Id"
        Id.MinimumWidth = 6
        Id.Name = "Id"
        Id.ReadOnly = True
        Id.Visible = False
        Id.Width = 125
        ' 
        ' RecipientTIN
        ' 
        RecipientTIN.AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
        RecipientTIN.DataPropertyName = "RecipientTIN"
        RecipientTIN.HeaderText = "TIN"
        RecipientTIN.MinimumWidth = 70
        RecipientTIN.Name = "RecipientTIN"
        RecipientTIN.ReadOnly = True
        RecipientTIN.Width = 70
        ' 
        ' RecipientFirstName
        ' 
        RecipientFirstName.AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
        RecipientFirstName.DataPropertyName = "RecipientFirstName"
        RecipientFirstName.HeaderText = "First Name"
        RecipientFirstName.MinimumWidth = 93
        RecipientFirstName.Name = "RecipientFirstName"
        RecipientFirstName.ReadOnly = True
        RecipientFirstName.Width = 93
        ' 
        ' RecipientLastName
        ' 
        RecipientLastName.AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
        RecipientLastName.DataPropertyName = "RecipientLastName"
        RecipientLastName.HeaderText = "Last Name"
        RecipientLastName.MinimumWidth = 93
        RecipientLastName.Name = "RecipientLastName"
        RecipientLastName.ReadOnly = True
        RecipientLastName.Width = 93
        ' 
        ' RecipientCompanyName
        ' 
        RecipientCompanyName.AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells
        RecipientCompanyName.DataPropertyName = "RecipientCompanyName"
        RecipientCompanyName.HeaderText = "Company Name"
        RecipientCompanyName.MinimumWidth = 120
        RecipientCompanyName.Name = "RecipientCompanyName"
        RecipientCompanyName.ReadOnly = True
        RecipientCompanyName.Width = 120
        ' 
        ' ClientId
        ' 
        ClientId.DataPropertyName = "ClientId"
        ClientId.HeaderText = "Transaction"
        ClientId.MinimumWidth = 6
        ClientId.Name = "ClientId"
        ClientId.ReadOnly = True
        ClientId.Visible = False
        ClientId.Width = 125
        ' 
        ' lbReadyToFile
        ' 
        lbReadyToFile.AutoSize = True
        lbReadyToFile.BackColor = Color.Transparent
        lbReadyToFile.Font = New Font("Arial", 9F, FontStyle.Bold)
        lbReadyToFile.ForeColor = Color.Blue
        lbReadyToFile.Location = New Point(5, 328)
        lbReadyToFile.Name = "lbReadyToFile"
        lbReadyToFile.RightToLeft = RightToLeft.No
        lbReadyToFile.Size = New Size(225, 15)
        lbReadyToFile.TabIndex = 19
        lbReadyToFile.Text = "Recipients/payees (forms ready to file)"
        ' 
        ' cboCompany
        ' 
        cboCompany.BackColor = Color.White
        cboCompany.Font = New Font("Arial", 9F)
        cboCompany.ForeColor = Color.Black
        cboCompany.Location = New Point(3, 19)
        cboCompany.MaxDropDownItems = 15
        cboCompany.Name = "cboCompany"
        cboCompany.RightToLeft = RightToLeft.No
        cboCompany.Size = New Size(289, 23)
        cboCompany.TabIndex = 43
        cboCompany.TabStop = False
        ' 
        ' lblCompany
        ' 
        lblCompany.BackColor = Color.Transparent
        lblCompany.Font = New Font("Arial", 9F, FontStyle.Bold)
        lblCompany.ForeColor = Color.Blue
        lblCompany.Location = New Point(3, 3)
        lblCompany.Name = "lblCompany"
        lblCompany.RightToLeft = RightToLeft.No
        lblCompany.Size = New Size(100, 14)
        lblCompany.TabIndex = 42
        lblCompany.Text = "Payer/Company:"
        ' 
        ' cbGetCalvitro
        ' 
        cbGetCalvitro.Anchor = AnchorStyles.Bottom
        cbGetCalvitro.Font = New Font("Arial", 9F)
        cbGetCalvitro.FormattingEnabled = True
        cbGetCalvitro.Items.AddRange(New Object() {"", "Paper", "E-File", "All"})
        cbGetCalvitro.Location = New Point(461, 626)
        cbGetCalvitro.Name = "cbGetCalvitro"
        cbGetCalvitro.Size = New Size(85, 23)
        cbGetCalvitro.TabIndex = 280
        cbGetCalvitro.Visible = False
        ' 
        ' lbFilingMethod
        ' 
        lbFilingMethod.Anchor = AnchorStyles.Bottom
        lbFilingMethod.AutoSize = True
        lbFilingMethod.BackColor = Color.Transparent
        lbFilingMethod.Font = New Font("Arial", 9.75F, FontStyle.Bold)
        lbFilingMethod.ForeColor = Color.Blue
        lbFilingMethod.Location = New Point(356, 630)
        lbFilingMethod.Name = "lbFilingMethod"
        lbFilingMethod.RightToLeft = RightToLeft.No
        lbFilingMethod.Size = New Size(102, 16)
        lbFilingMethod.TabIndex = 279
        lbFilingMethod.Text = "Filing Method: "
        lbFilingMethod.TextAlign = ContentAlignment.MiddleRight
        lbFilingMethod.Visible = False
        ' 
        ' TabControl1
        ' 
        TabControl1.Controls.Add(tabIrsForm)
        TabControl1.ItemSize = New Size(40, 20)
        TabControl1.Location = New Point(1, 2)
        TabControl1.Name = "TabControl1"
        TabControl1.SelectedIndex = 0
        TabControl1.Size = New Size(885, 600)
        TabControl1.TabIndex = 286
        TabControl1.TabStop = False
        ' 
        ' tabIrsForm
        ' 
        tabIrsForm.AutoScroll = True
        tabIrsForm.BackColor = SystemColors.ControlLight
        tabIrsForm.Location = New Point(4, 24)
        tabIrsForm.Name = "tabIrsForm"
        tabIrsForm.Padding = New Padding(3)
        tabIrsForm.Size = New Size(877, 572)
        tabIrsForm.TabIndex = 0
        tabIrsForm.Text = "Form"
        ' 
        ' btnResizeDisplaySections
        ' 
        btnResizeDisplaySections.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        btnResizeDisplaySections.BackColor = SystemColors.ButtonFace
        btnResizeDisplaySections.FlatAppearance.BorderColor = Color.Gray
        btnResizeDisplaySections.FlatAppearance.MouseOverBackColor = Color.Gainsboro
        btnResizeDisplaySections.FlatStyle = FlatStyle.Flat
        btnResizeDisplaySections.Font = New Font("Arial", 9F)
        btnResizeDisplaySections.ForeColor = SystemColors.ControlText
        btnResizeDisplaySections.Location = New Point(5, 625)
        btnResizeDisplaySections.Name = "btnResizeDisplaySections"
        btnResizeDisplaySections.RightToLeft = RightToLeft.No
        btnResizeDisplaySections.Size = New Size(125, 25)
        btnResizeDisplaySections.TabIndex = 285
        btnResizeDisplaySections.TabStop = False
        btnResizeDisplaySections.Text = "<-- Hide Selectors"
        btnResizeDisplaySections.UseVisualStyleBackColor = False
        ' 
        ' btnSave
        ' 
        btnSave.Anchor = AnchorStyles.Bottom
        btnSave.BackColor = SystemColors.ButtonFace
        btnSave.Enabled = False
        btnSave.FlatAppearance.BorderColor = Color.Gray
        btnSave.FlatAppearance.MouseOverBackColor = Color.Gainsboro
        btnSave.FlatStyle = FlatStyle.Flat
        btnSave.Font = New Font("Arial", 9F)
        btnSave.ForeColor = SystemColors.ControlText
        btnSave.Location = New Point(790, 625)
        btnSave.Name = "btnSave"
        btnSave.RightToLeft = RightToLeft.No
        btnSave.Size = New Size(92, 25)
        btnSave.TabIndex = 284
        btnSave.TabStop = False
        btnSave.Text = "Save"
        btnSave.UseVisualStyleBackColor = False
        ' 
        ' cmdDelete
        ' 
        cmdDelete.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        cmdDelete.BackColor = SystemColors.ButtonFace
        cmdDelete.Enabled = False
        cmdDelete.FlatAppearance.BorderColor = Color.Gray
        cmdDelete.FlatAppearance.MouseOverBackColor = Color.Gainsboro
        cmdDelete.FlatStyle = FlatStyle.Flat
        cmdDelete.Font = New Font("Arial", 9F)
        cmdDelete.ForeColor = SystemColors.ControlText
        cmdDelete.Location = New Point(145, 625)
        cmdDelete.Name = "cmdDelete"
        cmdDelete.RightToLeft = RightToLeft.No
        cmdDelete.Size = New Size(92, 25)
        cmdDelete.TabIndex = 281
        cmdDelete.TabStop = False
        cmdDelete.Text = "Delete"
        cmdDelete.UseVisualStyleBackColor = False
        ' 
        ' cmdCompPrint
        ' 
        cmdCompPrint.Anchor = AnchorStyles.Bottom
        cmdCompPrint.BackColor = SystemColors.ButtonFace
        cmdCompPrint.Enabled = False
        cmdCompPrint.FlatAppearance.BorderColor = Color.Gray
        cmdCompPrint.FlatAppearance.MouseOverBackColor = Color.Gainsboro
        cmdCompPrint.FlatStyle = FlatStyle.Flat
        cmdCompPrint.Font = New Font("Arial", 9F)
        cmdCompPrint.ForeColor = SystemColors.ControlText
        cmdCompPrint.Location = New Point(680, 625)
        cmdCompPrint.Name = "cmdCompPrint"
        cmdCompPrint.RightToLeft = RightToLeft.No
        cmdCompPrint.Size = New Size(92, 25)
        cmdCompPrint.TabIndex = 282
        cmdCompPrint.TabStop = False
        cmdCompPrint.Text = "Print"
        cmdCompPrint.UseVisualStyleBackColor = False
        ' 
        ' cmdNew
        ' 
        cmdNew.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        cmdNew.BackColor = SystemColors.ButtonFace
        cmdNew.Enabled = False
        cmdNew.FlatAppearance.BorderColor = Color.Gray
        cmdNew.FlatAppearance.MouseOverBackColor = Color.Gainsboro
        cmdNew.FlatStyle = FlatStyle.Flat
        cmdNew.Font = New Font("Arial", 9F)
        cmdNew.ForeColor = SystemColors.ControlText
        cmdNew.Location = New Point(250, 625)
        cmdNew.Name = "cmdNew"
        cmdNew.RightToLeft = RightToLeft.No
        cmdNew.Size = New Size(92, 25)
        cmdNew.TabIndex = 283
        cmdNew.TabStop = False
        cmdNew.Text = "New"
        cmdNew.UseVisualStyleBackColor = False
        ' 
        ' CmdCancel
        ' 
        CmdCancel.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        CmdCancel.BackColor = SystemColors.ButtonFace
        CmdCancel.Enabled = False
        CmdCancel.FlatAppearance.BorderColor = Color.Gray
        CmdCancel.FlatAppearance.MouseOverBackColor = Color.LightGray
        CmdCancel.FlatStyle = FlatStyle.Flat
        CmdCancel.Font = New Font("Arial", 9F)
        CmdCancel.ForeColor = SystemColors.ControlText
        CmdCancel.Location = New Point(145, 625)
        CmdCancel.Name = "CmdCancel"
        CmdCancel.RightToLeft = RightToLeft.No
        CmdCancel.Size = New Size(92, 25)
        CmdCancel.TabIndex = 281
        CmdCancel.TabStop = False
        CmdCancel.Text = "Cancel"
        CmdCancel.UseVisualStyleBackColor = False
        CmdCancel.Visible = False
        ' 
        ' TaxIdAndEntityName
        ' 
        TaxIdAndEntityName.MinimumWidth = 6
        TaxIdAndEntityName.Name = "TaxIdAndEntityName"
        TaxIdAndEntityName.Width = 125
        ' 
        ' DataList
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        AutoScroll = True
        BackColor = SystemColors.ControlLight
        ClientSize = New Size(1194, 661)
        Controls.Add(Panel1)
        Font = New Font("Arial", 9F)
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        Location = New Point(6, 69)
        MinimizeBox = False
        MinimumSize = New Size(1150, 700)
        Name = "DataList"
        RightToLeft = RightToLeft.No
        ShowInTaskbar = False
        StartPosition = FormStartPosition.Manual
        Text = "Payer and Recipient Selection"
        Panel1.ResumeLayout(False)
        splitcontainerMain.Panel1.ResumeLayout(False)
        splitcontainerMain.Panel1.PerformLayout()
        splitcontainerMain.Panel2.ResumeLayout(False)
        splitcontainerMain.Panel2.PerformLayout()
        CType(splitcontainerMain, ComponentModel.ISupportInitialize).EndInit()
        splitcontainerMain.ResumeLayout(False)
        gbxRecipients.ResumeLayout(False)
        gbxRecipients.PerformLayout()
        pnlRecipientSearch.ResumeLayout(False)
        pnlRecipientSearch.PerformLayout()
        CType(dgvRecipFormsNotReadyForFiling, ComponentModel.ISupportInitialize).EndInit()
        CType(dgvRecipFormsReadyForFiling, ComponentModel.ISupportInitialize).EndInit()
        TabControl1.ResumeLayout(False)
        ResumeLayout(False)
    End Sub

End Class
