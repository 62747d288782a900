<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class QuickHelpUserControl
    Inherits System.Windows.Forms.Form

    'Form 重寫 Dispose，以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer
    Public WithEvents picHelp As System.Windows.Forms.PictureBox
    Public WithEvents lblHelp As System.Windows.Forms.Label

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(QuickHelpUserControl))
        Me.picHelp = New System.Windows.Forms.PictureBox()
        Me.lblHelp = New System.Windows.Forms.Label()
        CType(Me.picHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picHelp
        '
        Me.picHelp.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.picHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.picHelp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.picHelp.ForeColor = System.Drawing.SystemColors.WindowText
        Me.picHelp.Image = CType(resources.GetObject("picHelp.Image"), System.Drawing.Image)
        Me.picHelp.Location = New System.Drawing.Point(1, 1)
        Me.picHelp.Name = "picHelp"
        Me.picHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.picHelp.Size = New System.Drawing.Size(77, 77)
        Me.picHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picHelp.TabIndex = 0
        Me.picHelp.TabStop = False
        '
        'lblHelp
        '
        Me.lblHelp.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.lblHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHelp.ForeColor = System.Drawing.Color.Red
        Me.lblHelp.Location = New System.Drawing.Point(232, 208)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHelp.Size = New System.Drawing.Size(108, 23)
        Me.lblHelp.TabIndex = 1
        Me.lblHelp.Text = "Quick Help"
        '
        'QuickHelpUserControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(85, 80)
        Me.ControlBox = False
        Me.Controls.Add(Me.picHelp)
        Me.Controls.Add(Me.lblHelp)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "QuickHelpUserControl"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
        CType(Me.picHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
