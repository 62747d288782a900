<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CalvitroMsg
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CalvitroMsg))
        Panel1 = New Panel()
        Label12 = New Label()
        Label11 = New Label()
        Label10 = New Label()
        Label9 = New Label()
        Label8 = New Label()
        Label7 = New Label()
        Label6 = New Label()
        Label5 = New Label()
        Label4 = New Label()
        Label3 = New Label()
        Label2 = New Label()
        Label1 = New Label()
        btnClose = New Button()
        btnCalvitro = New Button()
        PictureBox1 = New PictureBox()
        Panel2 = New Panel()
        Label20 = New Label()
        Label21 = New Label()
        Label22 = New Label()
        txtCalvitroDate = New Label()
        Panel1.SuspendLayout()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        Panel2.SuspendLayout()
        SuspendLayout()
        ' 
        ' Panel1
        ' 
        Panel1.BackColor = Color.White
        Panel1.Controls.Add(Label12)
        Panel1.Controls.Add(Label11)
        Panel1.Controls.Add(Label10)
        Panel1.Controls.Add(Label9)
        Panel1.Controls.Add(Label8)
        Panel1.Controls.Add(Label7)
        Panel1.Controls.Add(Label6)
        Panel1.Controls.Add(Label5)
        Panel1.Controls.Add(Label4)
        Panel1.Controls.Add(Label3)
        Panel1.Controls.Add(Label2)
        Panel1.Controls.Add(Label1)
        Panel1.Location = New Point(1, 1)
        Panel1.Name = "Panel1"
        Panel1.Size = New Size(272, 137)
        Panel1.TabIndex = 0
        Panel1.Visible = False
        ' 
        ' Label12
        ' 
        Label12.AutoSize = True
        Label12.Location = New Point(100, 95)
        Label12.Name = "Label12"
        Label12.Size = New Size(79, 15)
        Label12.TabIndex = 11
        Label12.Text = "*  1099-MISC"
        ' 
        ' Label11
        ' 
        Label11.AutoSize = True
        Label11.Location = New Point(200, 95)
        Label11.Name = "Label11"
        Label11.Size = New Size(40, 15)
        Label11.TabIndex = 10
        Label11.Text = "*  W-2"
        ' 
        ' Label10
        ' 
        Label10.AutoSize = True
        Label10.Location = New Point(200, 74)
        Label10.Name = "Label10"
        Label10.Size = New Size(58, 15)
        Label10.TabIndex = 9
        Label10.Text = "*  1099-S"
        ' 
        ' Label9
        ' 
        Label9.AutoSize = True
        Label9.Location = New Point(200, 53)
        Label9.Name = "Label9"
        Label9.Size = New Size(59, 15)
        Label9.TabIndex = 8
        Label9.Text = "*  1099-R"
        ' 
        ' Label8
        ' 
        Label8.AutoSize = True
        Label8.Location = New Point(100, 74)
        Label8.Name = "Label8"
        Label8.Size = New Size(69, 15)
        Label8.TabIndex = 7
        Label8.Text = "*  1099-INT"
        ' 
        ' Label7
        ' 
        Label7.AutoSize = True
        Label7.Location = New Point(100, 53)
        Label7.Name = "Label7"
        Label7.Size = New Size(69, 15)
        Label7.TabIndex = 6
        Label7.Text = "*  1099-DIV"
        ' 
        ' Label6
        ' 
        Label6.AutoSize = True
        Label6.Location = New Point(20, 95)
        Label6.Name = "Label6"
        Label6.Size = New Size(58, 15)
        Label6.TabIndex = 5
        Label6.Text = "*  1099-B"
        ' 
        ' Label5
        ' 
        Label5.AutoSize = True
        Label5.Location = New Point(20, 74)
        Label5.Name = "Label5"
        Label5.Size = New Size(57, 15)
        Label5.TabIndex = 4
        Label5.Text = "*  1098-T"
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.Location = New Point(20, 53)
        Label4.Name = "Label4"
        Label4.Size = New Size(46, 15)
        Label4.TabIndex = 3
        Label4.Text = "*  1098"
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.Location = New Point(100, 116)
        Label3.Name = "Label3"
        Label3.Size = New Size(76, 15)
        Label3.TabIndex = 2
        Label3.Text = "*  1099-NEC"
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Location = New Point(19, 116)
        Label2.Name = "Label2"
        Label2.Size = New Size(59, 15)
        Label2.TabIndex = 1
        Label2.Text = "*  1099-C"
        ' 
        ' Label1
        ' 
        Label1.Font = New Font("Arial", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label1.Location = New Point(10, 10)
        Label1.Name = "Label1"
        Label1.Size = New Size(250, 35)
        Label1.TabIndex = 0
        Label1.Text = "The following forms are available to e-file from this software:"
        ' 
        ' btnClose
        ' 
        btnClose.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        btnClose.BackColor = SystemColors.ButtonFace
        btnClose.DialogResult = DialogResult.OK
        btnClose.FlatAppearance.BorderColor = Color.Gray
        btnClose.FlatAppearance.MouseOverBackColor = Color.Gainsboro
        btnClose.FlatStyle = FlatStyle.Flat
        btnClose.Font = New Font("Arial", 9F)
        btnClose.ForeColor = SystemColors.ControlText
        btnClose.Location = New Point(285, 158)
        btnClose.Name = "btnClose"
        btnClose.RightToLeft = RightToLeft.No
        btnClose.Size = New Size(90, 25)
        btnClose.TabIndex = 592
        btnClose.TabStop = False
        btnClose.Text = "Close"
        btnClose.UseVisualStyleBackColor = False
        ' 
        ' btnCalvitro
        ' 
        btnCalvitro.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        btnCalvitro.BackColor = SystemColors.ButtonFace
        btnCalvitro.DialogResult = DialogResult.OK
        btnCalvitro.FlatAppearance.BorderColor = Color.Gray
        btnCalvitro.FlatAppearance.MouseOverBackColor = Color.Gainsboro
        btnCalvitro.FlatStyle = FlatStyle.Flat
        btnCalvitro.Font = New Font("Arial", 9F)
        btnCalvitro.ForeColor = SystemColors.ControlText
        btnCalvitro.Location = New Point(285, 126)
        btnCalvitro.Name = "btnCalvitro"
        btnCalvitro.RightToLeft = RightToLeft.No
        btnCalvitro.Size = New Size(90, 25)
        btnCalvitro.TabIndex = 591
        btnCalvitro.TabStop = False
        btnCalvitro.Text = "E-File Forms"
        btnCalvitro.UseVisualStyleBackColor = False
        ' 
        ' PictureBox1
        ' 
        PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), Image)
        PictureBox1.Location = New Point(274, 15)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(113, 35)
        PictureBox1.SizeMode = PictureBoxSizeMode.AutoSize
        PictureBox1.TabIndex = 593
        PictureBox1.TabStop = False
        ' 
        ' Panel2
        ' 
        Panel2.BackColor = Color.White
        Panel2.Controls.Add(Label20)
        Panel2.Controls.Add(Label21)
        Panel2.Controls.Add(Label22)
        Panel2.Location = New Point(1, 1)
        Panel2.Name = "Panel2"
        Panel2.Size = New Size(265, 120)
        Panel2.TabIndex = 595
        Panel2.Visible = False
        ' 
        ' Label20
        ' 
        Label20.AutoSize = True
        Label20.Location = New Point(50, 85)
        Label20.Name = "Label20"
        Label20.Size = New Size(61, 15)
        Label20.TabIndex = 2
        Label20.Text = "2. 1095-C"
        ' 
        ' Label21
        ' 
        Label21.AutoSize = True
        Label21.Location = New Point(50, 60)
        Label21.Name = "Label21"
        Label21.Size = New Size(60, 15)
        Label21.TabIndex = 1
        Label21.Text = "1. 1095-B"
        ' 
        ' Label22
        ' 
        Label22.Location = New Point(20, 18)
        Label22.Name = "Label22"
        Label22.Size = New Size(240, 33)
        Label22.TabIndex = 0
        Label22.Text = "The following forms are available to e-file from this software:"
        ' 
        ' txtCalvitroDate
        ' 
        txtCalvitroDate.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left
        txtCalvitroDate.BackColor = Color.Transparent
        txtCalvitroDate.Font = New Font("Arial", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        txtCalvitroDate.ForeColor = Color.Blue
        txtCalvitroDate.Location = New Point(5, 140)
        txtCalvitroDate.Name = "txtCalvitroDate"
        txtCalvitroDate.RightToLeft = RightToLeft.No
        txtCalvitroDate.Size = New Size(265, 52)
        txtCalvitroDate.TabIndex = 1421
        txtCalvitroDate.Text = "E-Filing for 2023 tax forms begins November 1, 2023 and ends October 31, 2024.  You cannot e-file 2023 tax forms after this date."
        txtCalvitroDate.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' CalvitroMsg
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.White
        ClientSize = New Size(394, 198)
        Controls.Add(txtCalvitroDate)
        Controls.Add(Panel1)
        Controls.Add(btnClose)
        Controls.Add(PictureBox1)
        Controls.Add(btnCalvitro)
        Controls.Add(Panel2)
        Font = New Font("Arial", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        FormBorderStyle = FormBorderStyle.FixedDialog
        Location = New Point(3, 29)
        MaximizeBox = False
        MaximumSize = New Size(410, 237)
        MinimizeBox = False
        MinimumSize = New Size(410, 237)
        Name = "CalvitroMsg"
        ShowIcon = False
        ShowInTaskbar = False
        Text = "E-File Here!"
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Public WithEvents btnCalvitro As Button
    Public WithEvents btnClose As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label12 As Label
    Public WithEvents txtCalvitroDate As Label
End Class
