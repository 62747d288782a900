<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CoveredIndividual
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Label7 = New Label()
        lbLine = New Label()
        Label1 = New Label()
        Label2 = New Label()
        Label3 = New Label()
        Label4 = New Label()
        txtFirstName = New TextBox()
        txtMiName = New TextBox()
        txtLastName = New TextBox()
        txtSuffix = New TextBox()
        Button1 = New Button()
        Button2 = New Button()
        Button3 = New Button()
        txtSSN = New TextBox()
        txtDOB = New TextBox()
        SuspendLayout()
        ' 
        ' Label7
        ' 
        Label7.AutoSize = True
        Label7.BackColor = Color.Transparent
        Label7.Font = New Font("Arial", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label7.ForeColor = Color.Black
        Label7.Location = New Point(11, 10)
        Label7.Margin = New Padding(4, 0, 4, 0)
        Label7.Name = "Label7"
        Label7.RightToLeft = RightToLeft.No
        Label7.Size = New Size(127, 16)
        Label7.TabIndex = 398
        Label7.Text = "Covered Individual"
        Label7.TextAlign = ContentAlignment.BottomLeft
        ' 
        ' lbLine
        ' 
        lbLine.AutoSize = True
        lbLine.BackColor = Color.Transparent
        lbLine.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lbLine.ForeColor = Color.Black
        lbLine.Location = New Point(25, 29)
        lbLine.Margin = New Padding(4, 0, 4, 0)
        lbLine.Name = "lbLine"
        lbLine.RightToLeft = RightToLeft.No
        lbLine.Size = New Size(54, 15)
        lbLine.TabIndex = 399
        lbLine.Text = "Line:  17"
        lbLine.TextAlign = ContentAlignment.BottomLeft
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.BackColor = Color.Transparent
        Label1.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label1.ForeColor = Color.Black
        Label1.Location = New Point(22, 54)
        Label1.Margin = New Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.RightToLeft = RightToLeft.No
        Label1.Size = New Size(71, 15)
        Label1.TabIndex = 400
        Label1.Text = "First Name:"
        Label1.TextAlign = ContentAlignment.BottomLeft
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.BackColor = Color.Transparent
        Label2.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label2.ForeColor = Color.Black
        Label2.Location = New Point(22, 77)
        Label2.Margin = New Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.RightToLeft = RightToLeft.No
        Label2.Size = New Size(83, 15)
        Label2.TabIndex = 401
        Label2.Text = "Middle Name:"
        Label2.TextAlign = ContentAlignment.BottomLeft
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.BackColor = Color.Transparent
        Label3.Font = New Font("Arial", 9F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label3.ForeColor = Color.Black
        Label3.Location = New Point(22, 100)
        Label3.Margin = New Padding(4, 0, 4, 0)
        Label3.Name = "Label3"
        Label3.RightToLeft = RightToLeft.No
        Label3.Size = New Size(71, 15)
        Label3.TabIndex = 402
        Label3.Text = "Last Name:"
        Label3.TextAlign = ContentAlignment.BottomLeft
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.BackColor = Color.Transparent
        Label4.Font = New Font("Arial", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label4.ForeColor = Color.Black
        Label4.Location = New Point(20, 271)
        Label4.Margin = New Padding(4, 0, 4, 0)
        Label4.Name = "Label4"
        Label4.RightToLeft = RightToLeft.No
        Label4.Size = New Size(41, 14)
        Label4.TabIndex = 403
        Label4.Text = "Suffix:"
        Label4.TextAlign = ContentAlignment.BottomLeft
        ' 
        ' txtFirstName
        ' 
        txtFirstName.BackColor = Color.White
        txtFirstName.BorderStyle = BorderStyle.None
        txtFirstName.Cursor = Cursors.IBeam
        txtFirstName.Font = New Font("Courier New", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtFirstName.ForeColor = SystemColors.WindowText
        txtFirstName.Location = New Point(130, 53)
        txtFirstName.Margin = New Padding(4)
        txtFirstName.MaxLength = 20
        txtFirstName.Name = "txtFirstName"
        txtFirstName.RightToLeft = RightToLeft.No
        txtFirstName.Size = New Size(175, 15)
        txtFirstName.TabIndex = 1
        ' 
        ' txtMiName
        ' 
        txtMiName.BackColor = Color.White
        txtMiName.BorderStyle = BorderStyle.None
        txtMiName.Cursor = Cursors.IBeam
        txtMiName.Font = New Font("Courier New", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtMiName.ForeColor = SystemColors.WindowText
        txtMiName.Location = New Point(130, 76)
        txtMiName.Margin = New Padding(4)
        txtMiName.MaxLength = 1
        txtMiName.Name = "txtMiName"
        txtMiName.RightToLeft = RightToLeft.No
        txtMiName.Size = New Size(175, 15)
        txtMiName.TabIndex = 2
        ' 
        ' txtLastName
        ' 
        txtLastName.BackColor = Color.White
        txtLastName.BorderStyle = BorderStyle.None
        txtLastName.Cursor = Cursors.IBeam
        txtLastName.Font = New Font("Courier New", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtLastName.ForeColor = SystemColors.WindowText
        txtLastName.Location = New Point(130, 99)
        txtLastName.Margin = New Padding(4)
        txtLastName.MaxLength = 20
        txtLastName.Name = "txtLastName"
        txtLastName.RightToLeft = RightToLeft.No
        txtLastName.Size = New Size(175, 15)
        txtLastName.TabIndex = 3
        ' 
        ' txtSuffix
        ' 
        txtSuffix.BackColor = Color.White
        txtSuffix.BorderStyle = BorderStyle.None
        txtSuffix.Cursor = Cursors.IBeam
        txtSuffix.Font = New Font("Courier New", 9F)
        txtSuffix.ForeColor = SystemColors.WindowText
        txtSuffix.Location = New Point(143, 270)
        txtSuffix.Margin = New Padding(4)
        txtSuffix.MaxLength = 3
        txtSuffix.Name = "txtSuffix"
        txtSuffix.RightToLeft = RightToLeft.No
        txtSuffix.Size = New Size(175, 14)
        txtSuffix.TabIndex = 4
        txtSuffix.TabStop = False
        txtSuffix.Visible = False
        ' 
        ' Button1
        ' 
        Button1.BackColor = SystemColors.ButtonFace
        Button1.Enabled = False
        Button1.FlatAppearance.BorderColor = Color.Gray
        Button1.FlatAppearance.MouseOverBackColor = Color.Gainsboro
        Button1.FlatStyle = FlatStyle.Flat
        Button1.Font = New Font("Arial", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Button1.Location = New Point(18, 141)
        Button1.Margin = New Padding(4)
        Button1.Name = "Button1"
        Button1.Size = New Size(81, 29)
        Button1.TabIndex = 5
        Button1.Text = "Delete"
        Button1.UseVisualStyleBackColor = False
        ' 
        ' Button2
        ' 
        Button2.BackColor = SystemColors.ButtonFace
        Button2.FlatAppearance.BorderColor = Color.Gray
        Button2.FlatAppearance.MouseOverBackColor = Color.Gainsboro
        Button2.FlatStyle = FlatStyle.Flat
        Button2.Font = New Font("Arial", 9F)
        Button2.Location = New Point(130, 141)
        Button2.Margin = New Padding(4)
        Button2.Name = "Button2"
        Button2.Size = New Size(81, 29)
        Button2.TabIndex = 6
        Button2.Text = "Cancel"
        Button2.UseVisualStyleBackColor = False
        ' 
        ' Button3
        ' 
        Button3.BackColor = SystemColors.ButtonFace
        Button3.Enabled = False
        Button3.FlatAppearance.BorderColor = Color.Gray
        Button3.FlatAppearance.MouseOverBackColor = Color.Gainsboro
        Button3.FlatStyle = FlatStyle.Flat
        Button3.Font = New Font("Arial", 9F)
        Button3.Location = New Point(224, 141)
        Button3.Margin = New Padding(4)
        Button3.Name = "Button3"
        Button3.Size = New Size(81, 29)
        Button3.TabIndex = 7
        Button3.Text = "Save"
        Button3.UseVisualStyleBackColor = False
        ' 
        ' txtSSN
        ' 
        txtSSN.BackColor = Color.White
        txtSSN.BorderStyle = BorderStyle.None
        txtSSN.Cursor = Cursors.IBeam
        txtSSN.Font = New Font("Courier New", 9F)
        txtSSN.ForeColor = SystemColors.WindowText
        txtSSN.Location = New Point(190, 29)
        txtSSN.Margin = New Padding(4)
        txtSSN.MaxLength = 11
        txtSSN.Multiline = True
        txtSSN.Name = "txtSSN"
        txtSSN.RightToLeft = RightToLeft.No
        txtSSN.Size = New Size(108, 15)
        txtSSN.TabIndex = 404
        txtSSN.TabStop = False
        txtSSN.Visible = False
        ' 
        ' txtDOB
        ' 
        txtDOB.BackColor = Color.White
        txtDOB.BorderStyle = BorderStyle.None
        txtDOB.Cursor = Cursors.IBeam
        txtDOB.Font = New Font("Courier New", 9F)
        txtDOB.ForeColor = SystemColors.WindowText
        txtDOB.Location = New Point(190, 6)
        txtDOB.Margin = New Padding(4)
        txtDOB.MaxLength = 10
        txtDOB.Multiline = True
        txtDOB.Name = "txtDOB"
        txtDOB.RightToLeft = RightToLeft.No
        txtDOB.Size = New Size(108, 15)
        txtDOB.TabIndex = 405
        txtDOB.TabStop = False
        txtDOB.Visible = False
        ' 
        ' CoveredIndividual
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        AutoSize = True
        BackColor = SystemColors.ControlLight
        ClientSize = New Size(324, 186)
        ControlBox = False
        Controls.Add(txtDOB)
        Controls.Add(txtSSN)
        Controls.Add(Button3)
        Controls.Add(Button2)
        Controls.Add(Button1)
        Controls.Add(txtSuffix)
        Controls.Add(txtLastName)
        Controls.Add(txtMiName)
        Controls.Add(txtFirstName)
        Controls.Add(Label4)
        Controls.Add(Label3)
        Controls.Add(Label2)
        Controls.Add(Label1)
        Controls.Add(lbLine)
        Controls.Add(Label7)
        FormBorderStyle = FormBorderStyle.FixedSingle
        Margin = New Padding(4)
        MaximizeBox = False
        MaximumSize = New Size(347, 235)
        MinimizeBox = False
        MinimumSize = New Size(335, 220)
        Name = "CoveredIndividual"
        ShowIcon = False
        ShowInTaskbar = False
        Text = "Form"
        ResumeLayout(False)
        PerformLayout()
    End Sub
    Public WithEvents Label7 As Label
    Public WithEvents lbLine As Label
    Public WithEvents Label1 As Label
    Public WithEvents Label2 As Label
    Public WithEvents Label3 As Label
    Public WithEvents Label4 As Label
    Public WithEvents txtFirstName As TextBox
    Public WithEvents txtMiName As TextBox
    Public WithEvents txtLastName As TextBox
    Public WithEvents txtSuffix As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Public WithEvents txtSSN As TextBox
    Public WithEvents txtDOB As TextBox
End Class
