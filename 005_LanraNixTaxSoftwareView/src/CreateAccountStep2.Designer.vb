<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CreateAccountStep2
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
        Panel1 = New System.Windows.Forms.Panel()
        txtName2 = New System.Windows.Forms.TextBox()
        Label2 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        txtCompany = New System.Windows.Forms.TextBox()
        txtEmail = New System.Windows.Forms.TextBox()
        txtName1 = New System.Windows.Forms.TextBox()
        Label8 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Panel1.SuspendLayout()
        SuspendLayout()
        ' 
        ' Panel1
        ' 
        Panel1.BackColor = System.Drawing.SystemColors.ControlLight
        Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1.Controls.Add(txtName2)
        Panel1.Controls.Add(Label2)
        Panel1.Controls.Add(Label11)
        Panel1.Controls.Add(txtCompany)
        Panel1.Controls.Add(txtEmail)
        Panel1.Controls.Add(txtName1)
        Panel1.Controls.Add(Label8)
        Panel1.Controls.Add(Label7)
        Panel1.Controls.Add(Label5)
        Panel1.Controls.Add(Label1)
        Panel1.Controls.Add(Label6)
        Panel1.Location = New System.Drawing.Point(4, 5)
        Panel1.Margin = New System.Windows.Forms.Padding(4)
        Panel1.Name = "Panel1"
        Panel1.Size = New System.Drawing.Size(419, 173)
        Panel1.TabIndex = 1
        ' 
        ' txtName2
        ' 
        txtName2.AcceptsReturn = True
        txtName2.BackColor = System.Drawing.Color.White
        txtName2.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtName2.Cursor = System.Windows.Forms.Cursors.IBeam
        txtName2.Font = New System.Drawing.Font("Arial", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        txtName2.ForeColor = System.Drawing.SystemColors.WindowText
        txtName2.Location = New System.Drawing.Point(128, 89)
        txtName2.Margin = New System.Windows.Forms.Padding(4)
        txtName2.MaxLength = 50
        txtName2.Name = "txtName2"
        txtName2.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtName2.Size = New System.Drawing.Size(252, 18)
        txtName2.TabIndex = 2
        ' 
        ' Label2
        ' 
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Font = New System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label2.ForeColor = System.Drawing.Color.Black
        Label2.Location = New System.Drawing.Point(40, 89)
        Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label2.Size = New System.Drawing.Size(81, 17)
        Label2.TabIndex = 402
        Label2.Text = "Last Name:"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' Label11
        ' 
        Label11.AutoSize = True
        Label11.BackColor = System.Drawing.Color.Transparent
        Label11.Font = New System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label11.ForeColor = System.Drawing.Color.Black
        Label11.Location = New System.Drawing.Point(352, 34)
        Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label11.Name = "Label11"
        Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label11.Size = New System.Drawing.Size(35, 15)
        Label11.TabIndex = 401
        Label11.Text = "Bold."
        Label11.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        ' 
        ' txtCompany
        ' 
        txtCompany.AcceptsReturn = True
        txtCompany.BackColor = System.Drawing.Color.White
        txtCompany.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtCompany.Cursor = System.Windows.Forms.Cursors.IBeam
        txtCompany.Font = New System.Drawing.Font("Arial", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        txtCompany.ForeColor = System.Drawing.SystemColors.WindowText
        txtCompany.Location = New System.Drawing.Point(128, 137)
        txtCompany.Margin = New System.Windows.Forms.Padding(4)
        txtCompany.MaxLength = 50
        txtCompany.Name = "txtCompany"
        txtCompany.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtCompany.Size = New System.Drawing.Size(252, 18)
        txtCompany.TabIndex = 4
        ' 
        ' txtEmail
        ' 
        txtEmail.AcceptsReturn = True
        txtEmail.BackColor = System.Drawing.Color.White
        txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtEmail.Cursor = System.Windows.Forms.Cursors.IBeam
        txtEmail.Enabled = False
        txtEmail.Font = New System.Drawing.Font("Arial", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        txtEmail.ForeColor = System.Drawing.SystemColors.WindowText
        txtEmail.Location = New System.Drawing.Point(128, 113)
        txtEmail.Margin = New System.Windows.Forms.Padding(4)
        txtEmail.MaxLength = 256
        txtEmail.Name = "txtEmail"
        txtEmail.ReadOnly = True
        txtEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtEmail.Size = New System.Drawing.Size(252, 18)
        txtEmail.TabIndex = 3
        ' 
        ' txtName1
        ' 
        txtName1.AcceptsReturn = True
        txtName1.BackColor = System.Drawing.Color.White
        txtName1.BorderStyle = System.Windows.Forms.BorderStyle.None
        txtName1.Cursor = System.Windows.Forms.Cursors.IBeam
        txtName1.Font = New System.Drawing.Font("Arial", 11.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        txtName1.ForeColor = System.Drawing.SystemColors.WindowText
        txtName1.Location = New System.Drawing.Point(128, 65)
        txtName1.Margin = New System.Windows.Forms.Padding(4)
        txtName1.MaxLength = 50
        txtName1.Name = "txtName1"
        txtName1.RightToLeft = System.Windows.Forms.RightToLeft.No
        txtName1.Size = New System.Drawing.Size(252, 18)
        txtName1.TabIndex = 1
        ' 
        ' Label8
        ' 
        Label8.BackColor = System.Drawing.Color.Transparent
        Label8.Font = New System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label8.ForeColor = System.Drawing.Color.Black
        Label8.Location = New System.Drawing.Point(55, 137)
        Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label8.Name = "Label8"
        Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label8.Size = New System.Drawing.Size(66, 17)
        Label8.TabIndex = 394
        Label8.Text = "Company:"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' Label7
        ' 
        Label7.BackColor = System.Drawing.Color.Transparent
        Label7.Font = New System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label7.ForeColor = System.Drawing.Color.Black
        Label7.Location = New System.Drawing.Point(72, 113)
        Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label7.Name = "Label7"
        Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label7.Size = New System.Drawing.Size(49, 17)
        Label7.TabIndex = 393
        Label7.Text = "Email:"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' Label5
        ' 
        Label5.BackColor = System.Drawing.Color.Transparent
        Label5.Font = New System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label5.ForeColor = System.Drawing.Color.Black
        Label5.Location = New System.Drawing.Point(40, 65)
        Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label5.Size = New System.Drawing.Size(81, 17)
        Label5.TabIndex = 392
        Label5.Text = "First Name:"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Font = New System.Drawing.Font("Arial", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label1.ForeColor = System.Drawing.Color.Black
        Label1.Location = New System.Drawing.Point(10, 34)
        Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label1.Size = New System.Drawing.Size(345, 15)
        Label1.TabIndex = 388
        Label1.Text = "Please fill out the following information.  Required fields are in"
        Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        ' 
        ' Label6
        ' 
        Label6.AutoSize = True
        Label6.BackColor = System.Drawing.Color.Transparent
        Label6.Font = New System.Drawing.Font("Arial", 9.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label6.ForeColor = System.Drawing.Color.Black
        Label6.Location = New System.Drawing.Point(4, 8)
        Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label6.Size = New System.Drawing.Size(135, 16)
        Label6.TabIndex = 387
        Label6.Text = "Account Information"
        Label6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        ' 
        ' CreateAccountStep2
        ' 
        AutoScaleDimensions = New System.Drawing.SizeF(7F, 15F)
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        BackColor = System.Drawing.SystemColors.ControlLight
        Controls.Add(Panel1)
        Margin = New System.Windows.Forms.Padding(4)
        Name = "CreateAccountStep2"
        Size = New System.Drawing.Size(430, 230)
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        ResumeLayout(False)
    End Sub

    Friend WithEvents Panel1 As Panel
    Public WithEvents txtCompany As TextBox
    Public WithEvents txtEmail As TextBox
    Public WithEvents txtName1 As TextBox
    Public WithEvents Label8 As Label
    Public WithEvents Label7 As Label
    Public WithEvents Label5 As Label
    Public WithEvents Label1 As Label
    Public WithEvents Label6 As Label
    Public WithEvents txtName2 As TextBox
    Public WithEvents Label2 As Label
    Public WithEvents Label11 As Label
End Class
