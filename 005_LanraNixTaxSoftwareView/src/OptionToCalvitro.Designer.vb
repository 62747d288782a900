<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class OptionToCalvitro
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnLater = New System.Windows.Forms.Button()
        Me.lbDescription = New System.Windows.Forms.Label()
        Me.lbMessage = New System.Windows.Forms.Label()
        Me.lbNew = New System.Windows.Forms.Label()
        Me.btnNo = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnOK.Location = New System.Drawing.Point(311, 195)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnOK.Size = New System.Drawing.Size(117, 30)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "Show me now"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnLater
        '
        Me.btnLater.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnLater.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnLater.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnLater.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnLater.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnLater.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLater.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnLater.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnLater.Location = New System.Drawing.Point(167, 195)
        Me.btnLater.Name = "btnLater"
        Me.btnLater.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnLater.Size = New System.Drawing.Size(117, 30)
        Me.btnLater.TabIndex = 2
        Me.btnLater.TabStop = False
        Me.btnLater.Text = "Maybe Later"
        Me.btnLater.UseVisualStyleBackColor = False
        '
        'lbDescription
        '
        Me.lbDescription.BackColor = System.Drawing.Color.Transparent
        Me.lbDescription.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lbDescription.Location = New System.Drawing.Point(24, 110)
        Me.lbDescription.Name = "lbDescription"
        Me.lbDescription.Size = New System.Drawing.Size(400, 70)
        Me.lbDescription.TabIndex = 593
        Me.lbDescription.Text = "All of your payers and recipients will be available for you online." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You will still receive t" &
    "he same calvitro credits." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Interested in trying?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lbMessage
        '
        Me.lbMessage.BackColor = System.Drawing.Color.Transparent
        Me.lbMessage.Font = New System.Drawing.Font("Arial", 10.25!, System.Drawing.FontStyle.Bold)
        Me.lbMessage.Location = New System.Drawing.Point(24, 45)
        Me.lbMessage.Name = "lbMessage"
        Me.lbMessage.Size = New System.Drawing.Size(400, 55)
        Me.lbMessage.TabIndex = 592
        Me.lbMessage.Text = "File your W-2s and 1099s online.  Everything is done online eliminating the need " &
    "for paper.  Saving you time, money and resources."
        '
        'lbNew
        '
        Me.lbNew.AutoSize = True
        Me.lbNew.BackColor = System.Drawing.Color.Transparent
        Me.lbNew.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbNew.Location = New System.Drawing.Point(10, 14)
        Me.lbNew.Name = "lbNew"
        Me.lbNew.Size = New System.Drawing.Size(112, 19)
        Me.lbNew.TabIndex = 596
        Me.lbNew.Text = "NEW for 2020"
        '
        'btnNo
        '
        Me.btnNo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnNo.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnNo.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnNo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnNo.Location = New System.Drawing.Point(24, 195)
        Me.btnNo.Name = "btnNo"
        Me.btnNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnNo.Size = New System.Drawing.Size(117, 30)
        Me.btnNo.TabIndex = 1
        Me.btnNo.TabStop = False
        Me.btnNo.Text = "Not Interested"
        Me.btnNo.UseVisualStyleBackColor = False
        '
        'OptionToCalvitro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(454, 241)
        Me.Controls.Add(Me.btnNo)
        Me.Controls.Add(Me.lbNew)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnLater)
        Me.Controls.Add(Me.lbDescription)
        Me.Controls.Add(Me.lbMessage)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(470, 280)
        Me.Name = "OptionToCalvitro"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calvitro Option"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents btnOK As Button
    Public WithEvents btnLater As Button
    Friend WithEvents lbDescription As Label
    Friend WithEvents lbMessage As Label
    Friend WithEvents lbNew As Label
    Public WithEvents btnNo As Button
End Class
