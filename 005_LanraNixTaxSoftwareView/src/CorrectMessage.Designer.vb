<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CorrectMessage
    Inherits Form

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
        Me.Label1 = New Label()
        Me.Label2 = New Label()
        Me.Label3 = New Label()
        Me.Label4 = New Label()
        Me.Label5 = New Label()
        Me.Label7 = New Label()
        Me.Label8 = New Label()
        Me.LinkLabel1 = New LinkLabel()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = Color.Transparent
        Me.Label1.Font = New Font("Arial", 9.0!)
        Me.Label1.Location = New Point(24, 20)
        Me.Label1.Margin = New Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New Size(319, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "You have selected to file a correction form.  This form type"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = Color.Transparent
        Me.Label2.Font = New Font("Arial", 9.0!, FontStyle.Bold)
        Me.Label2.Location = New Point(24, 38)
        Me.Label2.Margin = New Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New Size(55, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "CANNOT"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = Color.Transparent
        Me.Label3.Font = New Font("Arial", 9.0!)
        Me.Label3.Location = New Point(82, 38)
        Me.Label3.Margin = New Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New Size(271, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "be e-filed through the software.  It must be paper"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = Color.Transparent
        Me.Label4.Font = New Font("Arial", 9.0!)
        Me.Label4.Location = New Point(24, 56)
        Me.Label4.Margin = New Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New Size(204, 15)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "filed or filed directly on the e-file site."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = Color.Transparent
        Me.Label5.Font = New Font("Arial", 9.0!)
        Me.Label5.Location = New Point(24, 98)
        Me.Label5.Margin = New Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New Size(97, 15)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "on the e-file site."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = Color.Transparent
        Me.Label7.Font = New Font("Arial", 9.0!)
        Me.Label7.Location = New Point(85, 79)
        Me.Label7.Margin = New Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New Size(267, 15)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "for instructions for filing correction forms directly"
        '
        'Label8
        '
        Me.Label8.BackColor = Color.Transparent
        Me.Label8.Font = New Font("Arial", 9.0!, FontStyle.Bold)
        Me.Label8.ForeColor = Color.Red
        Me.Label8.Location = New Point(24, 124)
        Me.Label8.Margin = New Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New Size(350, 49)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "NOTE:  If you are e-filing your forms and have not yet e-filed this form, you wil" &
    "l need to uncheck the CORRECTED box prior to e-filing."
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = Color.Transparent
        Me.LinkLabel1.Font = New Font("Arial", 9.0!)
        Me.LinkLabel1.Location = New Point(24, 79)
        Me.LinkLabel1.Margin = New Padding(4, 0, 4, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New Size(62, 15)
        Me.LinkLabel1.TabIndex = 8
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Click here"
        '
        'CorrectMessage
        '
        Me.AutoScaleDimensions = New SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = SystemColors.ControlLightLight
        Me.ClientSize = New Size(391, 188)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.Margin = New Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MaximumSize = New Size(407, 227)
        Me.MinimizeBox = False
        Me.MinimumSize = New Size(404, 227)
        Me.Name = "CorrectMessage"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Text = "Correction Form Notice"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents LinkLabel1 As LinkLabel
End Class
