Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FilerUc
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnDeleteFiler = New System.Windows.Forms.Button()
        Me.btnEditFilerDetails = New System.Windows.Forms.Button()
        Me.lblPayerAddress = New System.Windows.Forms.Label()
        Me.lblTaxId = New System.Windows.Forms.Label()
        Me.lblFilerName2 = New System.Windows.Forms.Label()
        Me.lblFilerName1 = New System.Windows.Forms.Label()
        Me.lblTotalRecipients = New System.Windows.Forms.Label()
        Me.lbPayerDetails = New System.Windows.Forms.Label()
        Me.btnNewRecipient = New System.Windows.Forms.Button()
        Me.cmdImport = New System.Windows.Forms.Button()
        Me.cmdEmpList = New System.Windows.Forms.Button()
        Me.btnRecipientEdit = New System.Windows.Forms.Button()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.lbRecipientList = New System.Windows.Forms.Label()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.dgvRecipients = New System.Windows.Forms.DataGridView()
        Me.colRecipientId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRecipientTaxId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRecipientFullName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRecipientPersonCompany = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lbSearch = New System.Windows.Forms.Label()
        CType(Me.dgvRecipients, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnDeleteFiler
        '
        Me.btnDeleteFiler.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteFiler.BackColor = System.Drawing.SystemColors.Control
        Me.btnDeleteFiler.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnDeleteFiler.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.btnDeleteFiler.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDeleteFiler.Location = New System.Drawing.Point(15, 129)
        Me.btnDeleteFiler.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDeleteFiler.Name = "btnDeleteFiler"
        Me.btnDeleteFiler.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnDeleteFiler.Size = New System.Drawing.Size(99, 29)
        Me.btnDeleteFiler.TabIndex = 49
        Me.btnDeleteFiler.TabStop = False
        Me.btnDeleteFiler.Text = "Delete Payer"
        Me.btnDeleteFiler.UseVisualStyleBackColor = False
        Me.btnDeleteFiler.Visible = False
        '
        'btnEditFilerDetails
        '
        Me.btnEditFilerDetails.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnEditFilerDetails.Enabled = False
        Me.btnEditFilerDetails.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnEditFilerDetails.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnEditFilerDetails.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEditFilerDetails.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnEditFilerDetails.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnEditFilerDetails.Location = New System.Drawing.Point(493, 11)
        Me.btnEditFilerDetails.Margin = New System.Windows.Forms.Padding(4)
        Me.btnEditFilerDetails.Name = "btnEditFilerDetails"
        Me.btnEditFilerDetails.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnEditFilerDetails.Size = New System.Drawing.Size(111, 30)
        Me.btnEditFilerDetails.TabIndex = 41
        Me.btnEditFilerDetails.Text = "View / Edit"
        Me.btnEditFilerDetails.UseVisualStyleBackColor = False
        '
        'lblPayerAddress
        '
        Me.lblPayerAddress.BackColor = System.Drawing.Color.Transparent
        Me.lblPayerAddress.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.lblPayerAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblPayerAddress.Location = New System.Drawing.Point(298, 68)
        Me.lblPayerAddress.Margin = New System.Windows.Forms.Padding(4)
        Me.lblPayerAddress.Name = "lblPayerAddress"
        Me.lblPayerAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPayerAddress.Size = New System.Drawing.Size(311, 90)
        Me.lblPayerAddress.TabIndex = 46
        '
        'lblTaxId
        '
        Me.lblTaxId.BackColor = System.Drawing.Color.Transparent
        Me.lblTaxId.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaxId.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTaxId.Location = New System.Drawing.Point(298, 45)
        Me.lblTaxId.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTaxId.Name = "lblTaxId"
        Me.lblTaxId.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTaxId.Size = New System.Drawing.Size(192, 20)
        Me.lblTaxId.TabIndex = 45
        '
        'lblFilerName2
        '
        Me.lblFilerName2.BackColor = System.Drawing.Color.Transparent
        Me.lblFilerName2.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.lblFilerName2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFilerName2.Location = New System.Drawing.Point(14, 72)
        Me.lblFilerName2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFilerName2.Name = "lblFilerName2"
        Me.lblFilerName2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFilerName2.Size = New System.Drawing.Size(269, 40)
        Me.lblFilerName2.TabIndex = 44
        Me.lblFilerName2.UseMnemonic = False
        '
        'lblFilerName1
        '
        Me.lblFilerName1.BackColor = System.Drawing.Color.Transparent
        Me.lblFilerName1.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFilerName1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFilerName1.Location = New System.Drawing.Point(14, 45)
        Me.lblFilerName1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFilerName1.Name = "lblFilerName1"
        Me.lblFilerName1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFilerName1.Size = New System.Drawing.Size(269, 25)
        Me.lblFilerName1.TabIndex = 43
        Me.lblFilerName1.UseMnemonic = False
        '
        'lblTotalRecipients
        '
        Me.lblTotalRecipients.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalRecipients.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblTotalRecipients.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTotalRecipients.Location = New System.Drawing.Point(153, 164)
        Me.lblTotalRecipients.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTotalRecipients.Name = "lblTotalRecipients"
        Me.lblTotalRecipients.Size = New System.Drawing.Size(66, 19)
        Me.lblTotalRecipients.TabIndex = 42
        Me.lblTotalRecipients.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbPayerDetails
        '
        Me.lbPayerDetails.AutoSize = True
        Me.lbPayerDetails.BackColor = System.Drawing.Color.Transparent
        Me.lbPayerDetails.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold)
        Me.lbPayerDetails.ForeColor = System.Drawing.Color.Blue
        Me.lbPayerDetails.Location = New System.Drawing.Point(10, 14)
        Me.lbPayerDetails.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbPayerDetails.Name = "lbPayerDetails"
        Me.lbPayerDetails.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbPayerDetails.Size = New System.Drawing.Size(170, 16)
        Me.lbPayerDetails.TabIndex = 39
        Me.lbPayerDetails.Text = "Payer/Company Details:"
        '
        'btnNewRecipient
        '
        Me.btnNewRecipient.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNewRecipient.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnNewRecipient.Enabled = False
        Me.btnNewRecipient.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnNewRecipient.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnNewRecipient.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNewRecipient.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnNewRecipient.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnNewRecipient.Location = New System.Drawing.Point(179, 410)
        Me.btnNewRecipient.Margin = New System.Windows.Forms.Padding(4)
        Me.btnNewRecipient.Name = "btnNewRecipient"
        Me.btnNewRecipient.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnNewRecipient.Size = New System.Drawing.Size(186, 29)
        Me.btnNewRecipient.TabIndex = 51
        Me.btnNewRecipient.TabStop = False
        Me.btnNewRecipient.Text = "Add Recipients Manually"
        Me.btnNewRecipient.UseVisualStyleBackColor = False
        '
        'cmdImport
        '
        Me.cmdImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdImport.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdImport.Enabled = False
        Me.cmdImport.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdImport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.cmdImport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdImport.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmdImport.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdImport.Location = New System.Drawing.Point(13, 410)
        Me.cmdImport.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdImport.Name = "cmdImport"
        Me.cmdImport.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdImport.Size = New System.Drawing.Size(146, 29)
        Me.cmdImport.TabIndex = 53
        Me.cmdImport.Text = "Import Recipients"
        Me.cmdImport.UseVisualStyleBackColor = False
        '
        'cmdEmpList
        '
        Me.cmdEmpList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdEmpList.BackColor = System.Drawing.SystemColors.Control
        Me.cmdEmpList.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdEmpList.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.cmdEmpList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdEmpList.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.cmdEmpList.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdEmpList.Location = New System.Drawing.Point(370, 406)
        Me.cmdEmpList.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdEmpList.Name = "cmdEmpList"
        Me.cmdEmpList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdEmpList.Size = New System.Drawing.Size(70, 29)
        Me.cmdEmpList.TabIndex = 59
        Me.cmdEmpList.TabStop = False
        Me.cmdEmpList.Text = "Payee List"
        Me.cmdEmpList.UseVisualStyleBackColor = False
        Me.cmdEmpList.Visible = False
        '
        'btnRecipientEdit
        '
        Me.btnRecipientEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRecipientEdit.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnRecipientEdit.Enabled = False
        Me.btnRecipientEdit.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnRecipientEdit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnRecipientEdit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRecipientEdit.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnRecipientEdit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnRecipientEdit.Location = New System.Drawing.Point(445, 410)
        Me.btnRecipientEdit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnRecipientEdit.Name = "btnRecipientEdit"
        Me.btnRecipientEdit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnRecipientEdit.Size = New System.Drawing.Size(158, 29)
        Me.btnRecipientEdit.TabIndex = 56
        Me.btnRecipientEdit.Text = "View / Edit Recipient"
        Me.btnRecipientEdit.UseVisualStyleBackColor = False
        '
        'txtSearch
        '
        Me.txtSearch.AcceptsReturn = True
        Me.txtSearch.BackColor = System.Drawing.SystemColors.Window
        Me.txtSearch.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSearch.Font = New System.Drawing.Font("Courier New", 9.75!)
        Me.txtSearch.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSearch.Location = New System.Drawing.Point(455, 162)
        Me.txtSearch.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSearch.MaxLength = 40
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSearch.Size = New System.Drawing.Size(148, 22)
        Me.txtSearch.TabIndex = 57
        Me.txtSearch.TabStop = False
        Me.txtSearch.Visible = False
        '
        'lbRecipientList
        '
        Me.lbRecipientList.AutoSize = True
        Me.lbRecipientList.BackColor = System.Drawing.Color.Transparent
        Me.lbRecipientList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbRecipientList.ForeColor = System.Drawing.Color.Blue
        Me.lbRecipientList.Location = New System.Drawing.Point(14, 166)
        Me.lbRecipientList.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbRecipientList.Name = "lbRecipientList"
        Me.lbRecipientList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbRecipientList.Size = New System.Drawing.Size(115, 15)
        Me.lbRecipientList.TabIndex = 58
        Me.lbRecipientList.Text = "Recipients/Payees:"
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(0, 0)
        Me.Splitter1.Margin = New System.Windows.Forms.Padding(4)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(4, 443)
        Me.Splitter1.TabIndex = 60
        Me.Splitter1.TabStop = False
        '
        'dgvRecipients
        '
        Me.dgvRecipients.AllowUserToAddRows = False
        Me.dgvRecipients.AllowUserToDeleteRows = False
        Me.dgvRecipients.AllowUserToOrderColumns = True
        Me.dgvRecipients.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgvRecipients.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvRecipients.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvRecipients.ColumnHeadersHeight = 30
        Me.dgvRecipients.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colRecipientId, Me.colRecipientTaxId, Me.colRecipientFullName, Me.colRecipientPersonCompany})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvRecipients.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvRecipients.Location = New System.Drawing.Point(11, 190)
        Me.dgvRecipients.Margin = New System.Windows.Forms.Padding(4)
        Me.dgvRecipients.MultiSelect = False
        Me.dgvRecipients.Name = "dgvRecipients"
        Me.dgvRecipients.ReadOnly = True
        Me.dgvRecipients.RowHeadersVisible = False
        Me.dgvRecipients.RowHeadersWidth = 51
        Me.dgvRecipients.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvRecipients.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvRecipients.Size = New System.Drawing.Size(592, 210)
        Me.dgvRecipients.TabIndex = 61
        '
        'colRecipientId
        '
        Me.colRecipientId.DataPropertyName = "Id"
        Me.colRecipientId.HeaderText = "Id"
        Me.colRecipientId.MinimumWidth = 6
        Me.colRecipientId.Name = "colRecipientId"
        Me.colRecipientId.ReadOnly = True
        Me.colRecipientId.Visible = False
        Me.colRecipientId.Width = 125
        '
        'colRecipientTaxId
        '
        Me.colRecipientTaxId.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.colRecipientTaxId.DataPropertyName = "TaxId"
        Me.colRecipientTaxId.HeaderText = "Tax Id"
        Me.colRecipientTaxId.MinimumWidth = 6
        Me.colRecipientTaxId.Name = "colRecipientTaxId"
        Me.colRecipientTaxId.ReadOnly = True
        Me.colRecipientTaxId.Width = 65
        '
        'colRecipientFullName
        '
        Me.colRecipientFullName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.colRecipientFullName.DataPropertyName = "AllName"
        Me.colRecipientFullName.HeaderText = "Name"
        Me.colRecipientFullName.MinimumWidth = 15
        Me.colRecipientFullName.Name = "colRecipientFullName"
        Me.colRecipientFullName.ReadOnly = True
        Me.colRecipientFullName.Width = 65
        '
        'colRecipientPersonCompany
        '
        Me.colRecipientPersonCompany.DataPropertyName = "EntityName2"
        Me.colRecipientPersonCompany.HeaderText = "(Company)"
        Me.colRecipientPersonCompany.MinimumWidth = 6
        Me.colRecipientPersonCompany.Name = "colRecipientPersonCompany"
        Me.colRecipientPersonCompany.ReadOnly = True
        Me.colRecipientPersonCompany.Width = 381
        '
        'lbSearch
        '
        Me.lbSearch.AutoSize = True
        Me.lbSearch.BackColor = System.Drawing.Color.Transparent
        Me.lbSearch.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbSearch.Location = New System.Drawing.Point(306, 166)
        Me.lbSearch.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbSearch.Name = "lbSearch"
        Me.lbSearch.Size = New System.Drawing.Size(122, 15)
        Me.lbSearch.TabIndex = 62
        Me.lbSearch.Text = "Search (Recipients):"
        Me.lbSearch.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lbSearch.Visible = False
        '
        'FilerUc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.lbSearch)
        Me.Controls.Add(Me.dgvRecipients)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.btnNewRecipient)
        Me.Controls.Add(Me.cmdImport)
        Me.Controls.Add(Me.cmdEmpList)
        Me.Controls.Add(Me.btnRecipientEdit)
        Me.Controls.Add(Me.txtSearch)
        Me.Controls.Add(Me.lbRecipientList)
        Me.Controls.Add(Me.btnDeleteFiler)
        Me.Controls.Add(Me.btnEditFilerDetails)
        Me.Controls.Add(Me.lblPayerAddress)
        Me.Controls.Add(Me.lblTaxId)
        Me.Controls.Add(Me.lblFilerName2)
        Me.Controls.Add(Me.lblFilerName1)
        Me.Controls.Add(Me.lblTotalRecipients)
        Me.Controls.Add(Me.lbPayerDetails)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FilerUc"
        Me.Size = New System.Drawing.Size(612, 443)
        CType(Me.dgvRecipients, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents btnDeleteFiler As Button
    Public WithEvents btnEditFilerDetails As Button
    Public WithEvents lblPayerAddress As Label
    Public WithEvents lblTaxId As Label
    Public WithEvents lblFilerName2 As Label
    Public WithEvents lblFilerName1 As Label
    Public WithEvents lblTotalRecipients As Label
    Public WithEvents lbPayerDetails As Label
    Public WithEvents btnNewRecipient As Button
    Public WithEvents cmdImport As Button
    Public WithEvents cmdEmpList As Button
    Public WithEvents btnRecipientEdit As Button
    Public WithEvents txtSearch As TextBox
    Public WithEvents lbRecipientList As Label
    Friend WithEvents Splitter1 As Splitter
    Friend WithEvents lbSearch As Label
    Friend WithEvents colRecipientId As DataGridViewTextBoxColumn
    Friend WithEvents colRecipientTaxId As DataGridViewTextBoxColumn
    Friend WithEvents colRecipientFullName As DataGridViewTextBoxColumn
    Friend WithEvents colRecipientPersonCompany As DataGridViewTextBoxColumn
    Public WithEvents dgvRecipients As DataGridView
End Class
