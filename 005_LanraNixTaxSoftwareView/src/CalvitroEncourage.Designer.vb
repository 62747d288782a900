<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CalvitroEncourage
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CalvitroEncourage))
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.cbIsNotShow = New System.Windows.Forms.CheckBox()
    Me.btnCalvitro = New System.Windows.Forms.Button()
    Me.btnCancel = New System.Windows.Forms.Button()
    Me.PictureBox1 = New System.Windows.Forms.PictureBox()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Label1
    '
    Me.Label1.BackColor = System.Drawing.Color.Transparent
    Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(58, 10)
    Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(408, 81)
    Me.Label1.TabIndex = 1
    Me.Label1.Text = resources.GetString("Label1.Text")
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.BackColor = System.Drawing.Color.Transparent
    Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(64, 98)
    Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(214, 64)
    Me.Label2.TabIndex = 2
    Me.Label2.Text = "Why e-file?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    *  Track the status of filings 24/7 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    *  Easier correction process " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    *  Filings available for four years "
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label3.Location = New System.Drawing.Point(30, 202)
    Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(163, 13)
    Me.Label3.TabIndex = 3
    Me.Label3.Text = "Do not show this message again "
    '
    'cbIsNotShow
    '
    Me.cbIsNotShow.AutoSize = True
    Me.cbIsNotShow.Location = New System.Drawing.Point(12, 202)
    Me.cbIsNotShow.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.cbIsNotShow.Name = "cbIsNotShow"
    Me.cbIsNotShow.Size = New System.Drawing.Size(15, 14)
    Me.cbIsNotShow.TabIndex = 589
    Me.cbIsNotShow.TabStop = False
    Me.cbIsNotShow.UseVisualStyleBackColor = True
    '
    'btnCalvitro
    '
    Me.btnCalvitro.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnCalvitro.BackColor = System.Drawing.SystemColors.ButtonFace
    Me.btnCalvitro.DialogResult = System.Windows.Forms.DialogResult.OK
    Me.btnCalvitro.FlatAppearance.BorderColor = System.Drawing.Color.Gray
    Me.btnCalvitro.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
    Me.btnCalvitro.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnCalvitro.Font = New System.Drawing.Font("Arial", 9.0!)
    Me.btnCalvitro.ForeColor = System.Drawing.SystemColors.ControlText
    Me.btnCalvitro.Location = New System.Drawing.Point(268, 193)
    Me.btnCalvitro.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.btnCalvitro.Name = "btnCalvitro"
    Me.btnCalvitro.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.btnCalvitro.Size = New System.Drawing.Size(88, 29)
    Me.btnCalvitro.TabIndex = 590
    Me.btnCalvitro.TabStop = False
    Me.btnCalvitro.Text = "E-File"
    Me.btnCalvitro.UseVisualStyleBackColor = False
    '
    'btnCancel
    '
    Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnCancel.BackColor = System.Drawing.SystemColors.ButtonFace
    Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnCancel.FlatAppearance.BorderColor = System.Drawing.Color.Gray
    Me.btnCancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
    Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!)
    Me.btnCancel.ForeColor = System.Drawing.SystemColors.ControlText
    Me.btnCancel.Location = New System.Drawing.Point(368, 193)
    Me.btnCancel.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.btnCancel.Name = "btnCancel"
    Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.btnCancel.Size = New System.Drawing.Size(88, 29)
    Me.btnCancel.TabIndex = 591
    Me.btnCancel.TabStop = False
    Me.btnCancel.Text = "Not Now"
    Me.btnCancel.UseVisualStyleBackColor = False
    '
    'PictureBox1
    '
    Me.PictureBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
    Me.PictureBox1.Location = New System.Drawing.Point(12, 14)
    Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
    Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
    Me.PictureBox1.TabIndex = 592
    Me.PictureBox1.TabStop = False
    '
    'CalvitroEncourage
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.SystemColors.ControlLight
    Me.ClientSize = New System.Drawing.Size(471, 234)
    Me.Controls.Add(Me.PictureBox1)
    Me.Controls.Add(Me.btnCancel)
    Me.Controls.Add(Me.btnCalvitro)
    Me.Controls.Add(Me.cbIsNotShow)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.Label1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.Location = New System.Drawing.Point(415, 242)
    Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
    Me.MaximizeBox = False
    Me.MaximumSize = New System.Drawing.Size(487, 273)
    Me.MinimizeBox = False
    Me.MinimumSize = New System.Drawing.Size(487, 273)
    Me.Name = "CalvitroEncourage"
    Me.ShowIcon = False
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = "E-File"
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents cbIsNotShow As System.Windows.Forms.CheckBox
  Public WithEvents btnCalvitro As System.Windows.Forms.Button
  Public WithEvents btnCancel As System.Windows.Forms.Button
  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
