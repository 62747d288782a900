<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MessagePresenter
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
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnCopyToClipboard = New System.Windows.Forms.Button
        Me.lstMessages = New System.Windows.Forms.ListBox
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnOk.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOk.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnOk.Location = New System.Drawing.Point(490, 262)
        Me.btnOk.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(105, 26)
        Me.btnOk.TabIndex = 1
        Me.btnOk.Text = "OK"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnCopyToClipboard
        '
        Me.btnCopyToClipboard.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnCopyToClipboard.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnCopyToClipboard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCopyToClipboard.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnCopyToClipboard.Location = New System.Drawing.Point(11, 262)
        Me.btnCopyToClipboard.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnCopyToClipboard.Name = "btnCopyToClipboard"
        Me.btnCopyToClipboard.Size = New System.Drawing.Size(140, 26)
        Me.btnCopyToClipboard.TabIndex = 2
        Me.btnCopyToClipboard.Text = "Copy to Clipboard"
        Me.btnCopyToClipboard.UseVisualStyleBackColor = True
        '
        'lstMessages
        '
        Me.lstMessages.BackColor = System.Drawing.Color.White
        Me.lstMessages.Font = New System.Drawing.Font("Arial", 10.8!)
        Me.lstMessages.FormattingEnabled = True
        Me.lstMessages.HorizontalScrollbar = True
        Me.lstMessages.Location = New System.Drawing.Point(8, 8)
        Me.lstMessages.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lstMessages.Name = "lstMessages"
        Me.lstMessages.ScrollAlwaysVisible = True
        Me.lstMessages.Size = New System.Drawing.Size(595, 228)
        Me.lstMessages.TabIndex = 3
        Me.lstMessages.TabStop = False
        '
        'MessagePresenter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(611, 304)
        Me.Controls.Add(Me.lstMessages)
        Me.Controls.Add(Me.btnCopyToClipboard)
        Me.Controls.Add(Me.btnOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(627, 343)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(627, 343)
        Me.Name = "MessagePresenter"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Error List"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCopyToClipboard As System.Windows.Forms.Button
    Friend WithEvents lstMessages As System.Windows.Forms.ListBox
End Class
