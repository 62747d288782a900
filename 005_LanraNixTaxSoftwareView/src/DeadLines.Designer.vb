<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeadLines
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.dgvDeadLines = New System.Windows.Forms.DataGridView()
        Me.colId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colFormType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRecipientCopy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPaperFiling = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colElectronicFiling = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSoftwareVersion = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gbNote = New System.Windows.Forms.Panel()
        Me.lbIRA = New System.Windows.Forms.Label()
        Me.lbTFP2 = New System.Windows.Forms.Label()
        Me.gbDueDate = New System.Windows.Forms.Panel()
        Me.lblDueDate = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.dgvDeadLines, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbNote.SuspendLayout()
        Me.gbDueDate.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdClose.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cmdClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClose.Location = New System.Drawing.Point(230, 559)
        Me.cmdClose.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClose.Size = New System.Drawing.Size(100, 25)
        Me.cmdClose.TabIndex = 18
        Me.cmdClose.Text = "OK"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'dgvDeadLines
        '
        Me.dgvDeadLines.AllowUserToAddRows = False
        Me.dgvDeadLines.AllowUserToDeleteRows = False
        Me.dgvDeadLines.BackgroundColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvDeadLines.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.dgvDeadLines.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDeadLines.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colId, Me.colFormType, Me.colRecipientCopy, Me.colPaperFiling, Me.colElectronicFiling, Me.colSoftwareVersion})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Arial", 9.0!)
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvDeadLines.DefaultCellStyle = DataGridViewCellStyle10
        Me.dgvDeadLines.Location = New System.Drawing.Point(6, 4)
        Me.dgvDeadLines.Margin = New System.Windows.Forms.Padding(4)
        Me.dgvDeadLines.MultiSelect = False
        Me.dgvDeadLines.Name = "dgvDeadLines"
        Me.dgvDeadLines.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvDeadLines.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvDeadLines.RowHeadersVisible = False
        Me.dgvDeadLines.RowHeadersWidth = 51
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.dgvDeadLines.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.dgvDeadLines.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvDeadLines.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvDeadLines.Size = New System.Drawing.Size(545, 392)
        Me.dgvDeadLines.TabIndex = 38
        Me.dgvDeadLines.TabStop = False
        '
        'colId
        '
        Me.colId.DataPropertyName = "Id"
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.colId.DefaultCellStyle = DataGridViewCellStyle8
        Me.colId.HeaderText = "Id"
        Me.colId.MinimumWidth = 6
        Me.colId.Name = "colId"
        Me.colId.ReadOnly = True
        Me.colId.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.colId.Visible = False
        Me.colId.Width = 50
        '
        'colFormType
        '
        Me.colFormType.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.colFormType.DataPropertyName = "FormType"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.colFormType.DefaultCellStyle = DataGridViewCellStyle1
        Me.colFormType.HeaderText = "Form Type"
        Me.colFormType.MinimumWidth = 95
        Me.colFormType.Name = "colFormType"
        Me.colFormType.ReadOnly = True
        Me.colFormType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colFormType.Width = 95
        '
        'colRecipientCopy
        '
        Me.colRecipientCopy.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.colRecipientCopy.DataPropertyName = "RecipientCopy"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.colRecipientCopy.DefaultCellStyle = DataGridViewCellStyle2
        Me.colRecipientCopy.HeaderText = "Filing to Recipient Due Date"
        Me.colRecipientCopy.MinimumWidth = 135
        Me.colRecipientCopy.Name = "colRecipientCopy"
        Me.colRecipientCopy.ReadOnly = True
        Me.colRecipientCopy.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colRecipientCopy.Width = 135
        '
        'colPaperFiling
        '
        Me.colPaperFiling.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.colPaperFiling.DataPropertyName = "PaperFiling"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.colPaperFiling.DefaultCellStyle = DataGridViewCellStyle3
        Me.colPaperFiling.HeaderText = "Paper Filing to IRS/SSA Due Date"
        Me.colPaperFiling.MinimumWidth = 135
        Me.colPaperFiling.Name = "colPaperFiling"
        Me.colPaperFiling.ReadOnly = True
        Me.colPaperFiling.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colPaperFiling.Width = 135
        '
        'colElectronicFiling
        '
        Me.colElectronicFiling.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.colElectronicFiling.DataPropertyName = "ElectronicFiling"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.colElectronicFiling.DefaultCellStyle = DataGridViewCellStyle4
        Me.colElectronicFiling.HeaderText = "Electronic Filing to IRS/SSA Due Date"
        Me.colElectronicFiling.MinimumWidth = 135
        Me.colElectronicFiling.Name = "colElectronicFiling"
        Me.colElectronicFiling.ReadOnly = True
        Me.colElectronicFiling.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colElectronicFiling.Width = 151
        '
        'colSoftwareVersion
        '
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.colSoftwareVersion.DefaultCellStyle = DataGridViewCellStyle5
        Me.colSoftwareVersion.HeaderText = "SoftwareVersion"
        Me.colSoftwareVersion.MinimumWidth = 6
        Me.colSoftwareVersion.Name = "colSoftwareVersion"
        Me.colSoftwareVersion.ReadOnly = True
        Me.colSoftwareVersion.Visible = False
        Me.colSoftwareVersion.Width = 125
        '
        'gbNote
        '
        Me.gbNote.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.gbNote.Controls.Add(Me.lbIRA)
        Me.gbNote.Controls.Add(Me.lbTFP2)
        Me.gbNote.Location = New System.Drawing.Point(6, 461)
        Me.gbNote.Margin = New System.Windows.Forms.Padding(4)
        Me.gbNote.Name = "gbNote"
        Me.gbNote.Size = New System.Drawing.Size(525, 90)
        Me.gbNote.TabIndex = 159
        '
        'lbIRA
        '
        Me.lbIRA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbIRA.BackColor = System.Drawing.Color.Transparent
        Me.lbIRA.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lbIRA.ForeColor = System.Drawing.Color.Black
        Me.lbIRA.Location = New System.Drawing.Point(6, 45)
        Me.lbIRA.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbIRA.Name = "lbIRA"
        Me.lbIRA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbIRA.Size = New System.Drawing.Size(510, 38)
        Me.lbIRA.TabIndex = 163
        Me.lbIRA.Text = "**  Form 5498 (FMV information and RMD, if applicable) will be furnished to the par" & _
    "ticipant by January 31.  "
        '
        'lbTFP2
        '
        Me.lbTFP2.BackColor = System.Drawing.Color.Transparent
        Me.lbTFP2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lbTFP2.ForeColor = System.Drawing.Color.Black
        Me.lbTFP2.Location = New System.Drawing.Point(6, 6)
        Me.lbTFP2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbTFP2.Name = "lbTFP2"
        Me.lbTFP2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbTFP2.Size = New System.Drawing.Size(510, 34)
        Me.lbTFP2.TabIndex = 162
        Me.lbTFP2.Text = "*  Form 1099-MISC (if reported payment is in box 8 or 10), and 1099-S must be fur" & _
    "nished to recipients by February 15. "
        '
        'gbDueDate
        '
        Me.gbDueDate.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.gbDueDate.Controls.Add(Me.lblDueDate)
        Me.gbDueDate.Controls.Add(Me.Label2)
        Me.gbDueDate.Location = New System.Drawing.Point(6, 409)
        Me.gbDueDate.Margin = New System.Windows.Forms.Padding(4)
        Me.gbDueDate.Name = "gbDueDate"
        Me.gbDueDate.Size = New System.Drawing.Size(525, 52)
        Me.gbDueDate.TabIndex = 160
        '
        'lblDueDate
        '
        Me.lblDueDate.BackColor = System.Drawing.Color.Transparent
        Me.lblDueDate.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.lblDueDate.ForeColor = System.Drawing.Color.Red
        Me.lblDueDate.Location = New System.Drawing.Point(45, 9)
        Me.lblDueDate.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDueDate.Name = "lblDueDate"
        Me.lblDueDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDueDate.Size = New System.Drawing.Size(470, 38)
        Me.lblDueDate.TabIndex = 156
        Me.lblDueDate.Text = "If the regular due date falls on a Saturday, Sunday or legal holiday, the due date" & _
    " is the next business day.  A business day is any day that is not a Saturday, Sun" & _
    "day, or legal holiday. "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(3, 8)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(39, 15)
        Me.Label2.TabIndex = 155
        Me.Label2.Text = "Note: "
        '
        'DeadLines
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(534, 598)
        Me.Controls.Add(Me.gbDueDate)
        Me.Controls.Add(Me.gbNote)
        Me.Controls.Add(Me.dgvDeadLines)
        Me.Controls.Add(Me.cmdClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(627, 643)
        Me.MinimizeBox = False
        Me.Name = "DeadLines"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Important Filing Deadlines"
        CType(Me.dgvDeadLines, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbNote.ResumeLayout(False)
        Me.gbDueDate.ResumeLayout(False)
        Me.gbDueDate.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents cmdClose As Button
    Public WithEvents dgvDeadLines As DataGridView
    Friend WithEvents gbNote As Panel
    Public WithEvents lbIRA As Label
    Public WithEvents lbTFP2 As Label
    Friend WithEvents gbDueDate As Panel
    Public WithEvents lblDueDate As Label
    Public WithEvents Label2 As Label
    Friend WithEvents colId As DataGridViewTextBoxColumn
    Friend WithEvents colFormType As DataGridViewTextBoxColumn
    Friend WithEvents colRecipientCopy As DataGridViewTextBoxColumn
    Friend WithEvents colPaperFiling As DataGridViewTextBoxColumn
    Friend WithEvents colElectronicFiling As DataGridViewTextBoxColumn
    Friend WithEvents colSoftwareVersion As DataGridViewTextBoxColumn
End Class
