<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExcelImport
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents cmdClose As System.Windows.Forms.Button
    Public WithEvents cmdDBReset As System.Windows.Forms.Button
    Public WithEvents cmdImport As System.Windows.Forms.Button
    Public WithEvents cmdTemplate As System.Windows.Forms.Button
    Public WithEvents cmdImportHelp As System.Windows.Forms.Button
    Public WithEvents cboFiler As System.Windows.Forms.ComboBox
    Public WithEvents txtYear As System.Windows.Forms.TextBox
    Public WithEvents txtExcelRecordCount As System.Windows.Forms.TextBox
    Public WithEvents cboTaxForm As System.Windows.Forms.ComboBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents lblRecordNumber As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.cmdDBReset = New System.Windows.Forms.Button()
        Me.cmdImport = New System.Windows.Forms.Button()
        Me.cmdTemplate = New System.Windows.Forms.Button()
        Me.cmdImportHelp = New System.Windows.Forms.Button()
        Me.cboFiler = New System.Windows.Forms.ComboBox()
        Me.txtYear = New System.Windows.Forms.TextBox()
        Me.txtExcelRecordCount = New System.Windows.Forms.TextBox()
        Me.cboTaxForm = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblRecordNumber = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbPanel = New System.Windows.Forms.Label()
        Me.gridExcel = New System.Windows.Forms.DataGridView()
        Me.gridError = New System.Windows.Forms.DataGridView()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        CType(Me.gridExcel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdClose.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Arial", 9!)
        Me.cmdClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClose.Location = New System.Drawing.Point(500, 405)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClose.Size = New System.Drawing.Size(70, 25)
        Me.cmdClose.TabIndex = 48
        Me.cmdClose.TabStop = False
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'cmdDBReset
        '
        Me.cmdDBReset.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdDBReset.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdDBReset.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.cmdDBReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdDBReset.Font = New System.Drawing.Font("Arial", 9!)
        Me.cmdDBReset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDBReset.Location = New System.Drawing.Point(378, 405)
        Me.cmdDBReset.Name = "cmdDBReset"
        Me.cmdDBReset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdDBReset.Size = New System.Drawing.Size(110, 25)
        Me.cmdDBReset.TabIndex = 47
        Me.cmdDBReset.TabStop = False
        Me.cmdDBReset.Text = "Reset Database"
        Me.cmdDBReset.UseVisualStyleBackColor = False
        '
        'cmdImport
        '
        Me.cmdImport.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdImport.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdImport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.cmdImport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdImport.Font = New System.Drawing.Font("Arial", 9!)
        Me.cmdImport.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdImport.Location = New System.Drawing.Point(257, 405)
        Me.cmdImport.Name = "cmdImport"
        Me.cmdImport.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdImport.Size = New System.Drawing.Size(110, 25)
        Me.cmdImport.TabIndex = 46
        Me.cmdImport.TabStop = False
        Me.cmdImport.Text = "Import"
        Me.cmdImport.UseVisualStyleBackColor = False
        '
        'cmdTemplate
        '
        Me.cmdTemplate.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdTemplate.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdTemplate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.cmdTemplate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdTemplate.Font = New System.Drawing.Font("Arial", 9!)
        Me.cmdTemplate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdTemplate.Location = New System.Drawing.Point(135, 405)
        Me.cmdTemplate.Name = "cmdTemplate"
        Me.cmdTemplate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdTemplate.Size = New System.Drawing.Size(110, 25)
        Me.cmdTemplate.TabIndex = 45
        Me.cmdTemplate.TabStop = False
        Me.cmdTemplate.Text = "Get Template"
        Me.cmdTemplate.UseVisualStyleBackColor = False
        '
        'cmdImportHelp
        '
        Me.cmdImportHelp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdImportHelp.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdImportHelp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.cmdImportHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdImportHelp.Font = New System.Drawing.Font("Arial", 9!)
        Me.cmdImportHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdImportHelp.Location = New System.Drawing.Point(9, 405)
        Me.cmdImportHelp.Name = "cmdImportHelp"
        Me.cmdImportHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdImportHelp.Size = New System.Drawing.Size(70, 25)
        Me.cmdImportHelp.TabIndex = 44
        Me.cmdImportHelp.TabStop = False
        Me.cmdImportHelp.Text = "Help"
        Me.cmdImportHelp.UseVisualStyleBackColor = False
        '
        'cboFiler
        '
        Me.cboFiler.BackColor = System.Drawing.Color.White
        Me.cboFiler.DisplayMember = "EntityName1"
        Me.cboFiler.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFiler.Font = New System.Drawing.Font("Arial", 9!)
        Me.cboFiler.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboFiler.Location = New System.Drawing.Point(110, 6)
        Me.cboFiler.MaxDropDownItems = 15
        Me.cboFiler.Name = "cboFiler"
        Me.cboFiler.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboFiler.Size = New System.Drawing.Size(350, 23)
        Me.cboFiler.TabIndex = 1
        Me.cboFiler.TabStop = False
        Me.cboFiler.ValueMember = "Id"
        '
        'txtYear
        '
        Me.txtYear.AcceptsReturn = True
        Me.txtYear.BackColor = System.Drawing.Color.White
        Me.txtYear.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYear.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
        Me.txtYear.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtYear.Location = New System.Drawing.Point(309, 43)
        Me.txtYear.MaxLength = 4
        Me.txtYear.Name = "txtYear"
        Me.txtYear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtYear.Size = New System.Drawing.Size(50, 21)
        Me.txtYear.TabIndex = 4
        Me.txtYear.TabStop = False
        Me.txtYear.Text = "Year"
        Me.txtYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtYear.Visible = False
        '
        'txtExcelRecordCount
        '
        Me.txtExcelRecordCount.AcceptsReturn = True
        Me.txtExcelRecordCount.BackColor = System.Drawing.Color.White
        Me.txtExcelRecordCount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtExcelRecordCount.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
        Me.txtExcelRecordCount.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtExcelRecordCount.Location = New System.Drawing.Point(516, 43)
        Me.txtExcelRecordCount.MaxLength = 5
        Me.txtExcelRecordCount.Name = "txtExcelRecordCount"
        Me.txtExcelRecordCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtExcelRecordCount.Size = New System.Drawing.Size(52, 21)
        Me.txtExcelRecordCount.TabIndex = 5
        Me.txtExcelRecordCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cboTaxForm
        '
        Me.cboTaxForm.BackColor = System.Drawing.Color.White
        Me.cboTaxForm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTaxForm.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold)
        Me.cboTaxForm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboTaxForm.Location = New System.Drawing.Point(152, 42)
        Me.cboTaxForm.MaxDropDownItems = 20
        Me.cboTaxForm.Name = "cboTaxForm"
        Me.cboTaxForm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTaxForm.Size = New System.Drawing.Size(145, 23)
        Me.cboTaxForm.TabIndex = 3
        Me.cboTaxForm.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(8, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(96, 14)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Payer/Company:"
        '
        'lblRecordNumber
        '
        Me.lblRecordNumber.AutoSize = True
        Me.lblRecordNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblRecordNumber.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRecordNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRecordNumber.Location = New System.Drawing.Point(380, 47)
        Me.lblRecordNumber.Name = "lblRecordNumber"
        Me.lblRecordNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRecordNumber.Size = New System.Drawing.Size(133, 14)
        Me.lblRecordNumber.TabIndex = 21
        Me.lblRecordNumber.Text = "# of Records to Import:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(8, 47)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(138, 14)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Select Import Template:"
        '
        'lbPanel
        '
        Me.lbPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbPanel.Location = New System.Drawing.Point(9, 367)
        Me.lbPanel.Name = "lbPanel"
        Me.lbPanel.Size = New System.Drawing.Size(560, 20)
        Me.lbPanel.TabIndex = 51
        Me.lbPanel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gridExcel
        '
        Me.gridExcel.AllowUserToAddRows = False
        Me.gridExcel.BackgroundColor = System.Drawing.SystemColors.Control
        Me.gridExcel.ColumnHeadersHeight = 29
        Me.gridExcel.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.gridExcel.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystroke
        Me.gridExcel.Location = New System.Drawing.Point(9, 72)
        Me.gridExcel.Name = "gridExcel"
        Me.gridExcel.RowHeadersWidth = 22
        Me.gridExcel.ShowCellToolTips = False
        Me.gridExcel.ShowEditingIcon = False
        Me.gridExcel.ShowRowErrors = False
        Me.gridExcel.Size = New System.Drawing.Size(560, 289)
        Me.gridExcel.TabIndex = 52
        Me.gridExcel.TabStop = False
        '
        'gridError
        '
        Me.gridError.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridError.Location = New System.Drawing.Point(614, 71)
        Me.gridError.Name = "gridError"
        Me.gridError.RowHeadersWidth = 51
        Me.gridError.Size = New System.Drawing.Size(344, 289)
        Me.gridError.TabIndex = 53
        Me.gridError.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 6.75!)
        Me.TextBox1.Location = New System.Drawing.Point(500, 10)
        Me.TextBox1.MaxLength = 100
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(70, 18)
        Me.TextBox1.TabIndex = 54
        Me.TextBox1.Visible = False
        '
        'ExcelImport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(579, 441)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.gridError)
        Me.Controls.Add(Me.gridExcel)
        Me.Controls.Add(Me.lbPanel)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdDBReset)
        Me.Controls.Add(Me.cmdImport)
        Me.Controls.Add(Me.cmdTemplate)
        Me.Controls.Add(Me.cmdImportHelp)
        Me.Controls.Add(Me.cboFiler)
        Me.Controls.Add(Me.txtYear)
        Me.Controls.Add(Me.txtExcelRecordCount)
        Me.Controls.Add(Me.cboTaxForm)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblRecordNumber)
        Me.Controls.Add(Me.Label7)
        Me.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(595, 480)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(595, 480)
        Me.Name = "ExcelImport"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import Data"
        CType(Me.gridExcel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbPanel As Label
    Friend WithEvents gridExcel As DataGridView
    Friend WithEvents gridError As DataGridView
    Friend WithEvents TextBox1 As TextBox
End Class
