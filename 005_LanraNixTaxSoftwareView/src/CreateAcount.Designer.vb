<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreateAcount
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
        btnPreStep = New Button()
        btnNextStep = New Button()
        CreateAccountStep11 = New CreateAccountStep1()
        CreateAccountStep31 = New CreateAccountStep3()
        CreateAccountStep21 = New CreateAccountStep2()
        SuspendLayout()
        ' 
        ' btnPreStep
        ' 
        btnPreStep.BackColor = SystemColors.ButtonFace
        btnPreStep.FlatAppearance.BorderColor = Color.Gray
        btnPreStep.FlatAppearance.MouseOverBackColor = Color.Gainsboro
        btnPreStep.FlatStyle = FlatStyle.Flat
        btnPreStep.Font = New Font("Arial", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btnPreStep.Location = New Point(26, 404)
        btnPreStep.Margin = New Padding(4, 3, 4, 3)
        btnPreStep.Name = "btnPreStep"
        btnPreStep.Size = New Size(174, 31)
        btnPreStep.TabIndex = 1
        btnPreStep.Text = "Cancel"
        btnPreStep.UseVisualStyleBackColor = False
        ' 
        ' btnNextStep
        ' 
        btnNextStep.BackColor = SystemColors.ButtonFace
        btnNextStep.FlatAppearance.BorderColor = Color.Gray
        btnNextStep.FlatAppearance.MouseOverBackColor = Color.Gainsboro
        btnNextStep.FlatStyle = FlatStyle.Flat
        btnNextStep.Font = New Font("Arial", 9F)
        btnNextStep.Location = New Point(253, 404)
        btnNextStep.Margin = New Padding(4, 3, 4, 3)
        btnNextStep.Name = "btnNextStep"
        btnNextStep.Size = New Size(174, 31)
        btnNextStep.TabIndex = 2
        btnNextStep.Text = "Continue to Next Step"
        btnNextStep.UseVisualStyleBackColor = False
        ' 
        ' CreateAccountStep11
        ' 
        CreateAccountStep11.BackColor = SystemColors.ControlLight
        CreateAccountStep11.Location = New Point(14, 14)
        CreateAccountStep11.Margin = New Padding(5)
        CreateAccountStep11.Name = "CreateAccountStep11"
        CreateAccountStep11.Size = New Size(430, 380)
        CreateAccountStep11.TabIndex = 0
        ' 
        ' CreateAccountStep31
        ' 
        CreateAccountStep31.BackColor = SystemColors.ControlLight
        CreateAccountStep31.Location = New Point(14, 14)
        CreateAccountStep31.Margin = New Padding(5)
        CreateAccountStep31.Name = "CreateAccountStep31"
        CreateAccountStep31.Size = New Size(430, 380)
        CreateAccountStep31.TabIndex = 4
        CreateAccountStep31.Visible = False
        ' 
        ' CreateAccountStep21
        ' 
        CreateAccountStep21.BackColor = SystemColors.ControlLight
        CreateAccountStep21.Location = New Point(14, 14)
        CreateAccountStep21.Margin = New Padding(5)
        CreateAccountStep21.Name = "CreateAccountStep21"
        CreateAccountStep21.Size = New Size(430, 380)
        CreateAccountStep21.TabIndex = 3
        CreateAccountStep21.Visible = False
        ' 
        ' CreateAcount
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = SystemColors.ControlLight
        ClientSize = New Size(454, 451)
        Controls.Add(btnNextStep)
        Controls.Add(btnPreStep)
        Controls.Add(CreateAccountStep11)
        Controls.Add(CreateAccountStep31)
        Controls.Add(CreateAccountStep21)
        FormBorderStyle = FormBorderStyle.FixedDialog
        Margin = New Padding(4, 3, 4, 3)
        MaximizeBox = False
        MaximumSize = New Size(470, 490)
        MinimizeBox = False
        MinimumSize = New Size(470, 300)
        Name = "CreateAcount"
        ShowIcon = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterScreen
        Text = "Create Acount"
        ResumeLayout(False)
    End Sub
    Friend WithEvents CreateAccountStep11 As CreateAccountStep1
    Friend WithEvents btnPreStep As Button
    Friend WithEvents btnNextStep As Button
    Friend WithEvents CreateAccountStep21 As CreateAccountStep2
    Friend WithEvents CreateAccountStep31 As CreateAccountStep3
End Class
