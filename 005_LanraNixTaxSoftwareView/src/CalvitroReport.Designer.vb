<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CalvitroReport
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboPayer = New System.Windows.Forms.ComboBox()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.dgvCalvitro = New System.Windows.Forms.DataGridView()
        CType(Me.dgvCalvitro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(47, 15)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Payer/Company:"
        '
        'cboPayer
        '
        Me.cboPayer.BackColor = System.Drawing.Color.White
        Me.cboPayer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayer.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPayer.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboPayer.Location = New System.Drawing.Point(172, 10)
        Me.cboPayer.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cboPayer.MaxDropDownItems = 15
        Me.cboPayer.Name = "cboPayer"
        Me.cboPayer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboPayer.Size = New System.Drawing.Size(350, 22)
        Me.cboPayer.TabIndex = 2
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdClose.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClose.Location = New System.Drawing.Point(562, 325)
        Me.cmdClose.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClose.Size = New System.Drawing.Size(105, 25)
        Me.cmdClose.TabIndex = 7
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'cmdPrint
        '
        Me.cmdPrint.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.cmdPrint.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdPrint.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.cmdPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPrint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPrint.Location = New System.Drawing.Point(443, 325)
        Me.cmdPrint.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdPrint.Size = New System.Drawing.Size(105, 25)
        Me.cmdPrint.TabIndex = 6
        Me.cmdPrint.Text = "View / Print"
        Me.cmdPrint.UseVisualStyleBackColor = False
        '
        'dgvCalvitro
        '
        Me.dgvCalvitro.AllowUserToAddRows = False
        Me.dgvCalvitro.AllowUserToDeleteRows = False
        Me.dgvCalvitro.AllowUserToOrderColumns = True
        Me.dgvCalvitro.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.dgvCalvitro.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCalvitro.Location = New System.Drawing.Point(14, 48)
        Me.dgvCalvitro.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dgvCalvitro.Name = "dgvCalvitro"
        Me.dgvCalvitro.ReadOnly = True
        Me.dgvCalvitro.Size = New System.Drawing.Size(653, 263)
        Me.dgvCalvitro.TabIndex = 11
        '
        'CalvitroReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(681, 366)
        Me.Controls.Add(Me.dgvCalvitro)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cboPayer)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(543, 0)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(742, 438)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(697, 405)
        Me.Name = "CalvitroReport"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "E-filed Recipient List"
        CType(Me.dgvCalvitro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Public WithEvents cboPayer As ComboBox
    Public WithEvents cmdClose As Button
    Public WithEvents cmdPrint As Button
    Friend WithEvents dgvCalvitro As DataGridView
End Class
