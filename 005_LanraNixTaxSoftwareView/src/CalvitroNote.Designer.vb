<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CalvitroNote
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
        Label2 = New Label()
        Label1 = New Label()
        Label3 = New Label()
        Label7 = New Label()
        LinkLabel1 = New LinkLabel()
        Label8 = New Label()
        Label9 = New Label()
        Label10 = New Label()
        Label11 = New Label()
        Label12 = New Label()
        lbPriceNote = New Label()
        pnlClosePage = New Panel()
        lbClosePage = New Label()
        pnlClosePage.SuspendLayout()
        SuspendLayout()
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.BackColor = Color.Transparent
        Label2.Font = New Font("Arial", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label2.ForeColor = Color.Black
        Label2.Location = New Point(14, 12)
        Label2.Name = "Label2"
        Label2.RightToLeft = RightToLeft.No
        Label2.Size = New Size(54, 16)
        Label2.TabIndex = 142
        Label2.Text = "Review"
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.BackColor = Color.Transparent
        Label1.Font = New Font("Arial", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label1.ForeColor = Color.Black
        Label1.Location = New Point(64, 12)
        Label1.Name = "Label1"
        Label1.RightToLeft = RightToLeft.No
        Label1.Size = New Size(250, 16)
        Label1.TabIndex = 143
        Label1.Text = "all forms prior to e-filing to avoid mistakes."
        ' 
        ' Label3
        ' 
        Label3.BackColor = Color.Transparent
        Label3.Font = New Font("Arial", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label3.ForeColor = Color.Black
        Label3.Location = New Point(14, 38)
        Label3.Name = "Label3"
        Label3.RightToLeft = RightToLeft.No
        Label3.Size = New Size(300, 35)
        Label3.TabIndex = 144
        Label3.Text = "Correction forms CANNOT be e-filed through the software. "
        ' 
        ' Label7
        ' 
        Label7.AutoSize = True
        Label7.BackColor = Color.Transparent
        Label7.Font = New Font("Arial", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label7.ForeColor = Color.Black
        Label7.Location = New Point(14, 82)
        Label7.Name = "Label7"
        Label7.RightToLeft = RightToLeft.No
        Label7.Size = New Size(36, 16)
        Label7.TabIndex = 148
        Label7.Text = "Click"
        ' 
        ' LinkLabel1
        ' 
        LinkLabel1.AutoSize = True
        LinkLabel1.BackColor = Color.Transparent
        LinkLabel1.Font = New Font("Arial", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        LinkLabel1.Location = New Point(46, 82)
        LinkLabel1.Name = "LinkLabel1"
        LinkLabel1.Size = New Size(32, 16)
        LinkLabel1.TabIndex = 149
        LinkLabel1.TabStop = True
        LinkLabel1.Text = "here"
        ' 
        ' Label8
        ' 
        Label8.AutoSize = True
        Label8.BackColor = Color.Transparent
        Label8.Font = New Font("Arial", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label8.ForeColor = Color.Black
        Label8.Location = New Point(75, 82)
        Label8.Name = "Label8"
        Label8.RightToLeft = RightToLeft.No
        Label8.Size = New Size(216, 16)
        Label8.TabIndex = 150
        Label8.Text = "for instructions on e-filing correction "
        ' 
        ' Label9
        ' 
        Label9.AutoSize = True
        Label9.BackColor = Color.Transparent
        Label9.Font = New Font("Arial", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label9.ForeColor = Color.Black
        Label9.Location = New Point(14, 100)
        Label9.Name = "Label9"
        Label9.RightToLeft = RightToLeft.No
        Label9.Size = New Size(98, 16)
        Label9.TabIndex = 151
        Label9.Text = "forms manually."
        ' 
        ' Label10
        ' 
        Label10.AutoSize = True
        Label10.BackColor = Color.Transparent
        Label10.Font = New Font("Arial", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label10.ForeColor = Color.Black
        Label10.Location = New Point(12, 126)
        Label10.Name = "Label10"
        Label10.RightToLeft = RightToLeft.No
        Label10.Size = New Size(86, 16)
        Label10.TabIndex = 152
        Label10.Text = "IMPORTANT:"
        ' 
        ' Label11
        ' 
        Label11.AutoSize = True
        Label11.BackColor = Color.Transparent
        Label11.Font = New Font("Arial", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label11.ForeColor = Color.Red
        Label11.Location = New Point(97, 126)
        Label11.Name = "Label11"
        Label11.RightToLeft = RightToLeft.No
        Label11.Size = New Size(226, 16)
        Label11.TabIndex = 153
        Label11.Text = "Your forms will not be e-filed until you "
        ' 
        ' Label12
        ' 
        Label12.AutoSize = True
        Label12.BackColor = Color.Transparent
        Label12.Font = New Font("Arial", 9.75F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        Label12.ForeColor = Color.Red
        Label12.Location = New Point(14, 144)
        Label12.Name = "Label12"
        Label12.RightToLeft = RightToLeft.No
        Label12.Size = New Size(300, 16)
        Label12.TabIndex = 154
        Label12.Text = "complete the checkout process in the web service."
        ' 
        ' lbPriceNote
        ' 
        lbPriceNote.BackColor = Color.Transparent
        lbPriceNote.Font = New Font("Arial", 9.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lbPriceNote.ForeColor = Color.Blue
        lbPriceNote.Location = New Point(14, 174)
        lbPriceNote.Name = "lbPriceNote"
        lbPriceNote.RightToLeft = RightToLeft.No
        lbPriceNote.Size = New Size(320, 50)
        lbPriceNote.TabIndex = 155
        lbPriceNote.Text = "* Starting at $3.25 per form - E-file Only" & vbCrLf & "* Print/Mail && Corrections available for additional fee"
        ' 
        ' pnlClosePage
        ' 
        pnlClosePage.Anchor = AnchorStyles.Bottom
        pnlClosePage.BackColor = Color.Transparent
        pnlClosePage.BorderStyle = BorderStyle.FixedSingle
        pnlClosePage.Controls.Add(lbClosePage)
        pnlClosePage.Location = New Point(14, 234)
        pnlClosePage.Name = "pnlClosePage"
        pnlClosePage.Size = New Size(310, 71)
        pnlClosePage.TabIndex = 156
        ' 
        ' lbClosePage
        ' 
        lbClosePage.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        lbClosePage.Font = New Font("Arial", 10.2F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lbClosePage.ForeColor = Color.Red
        lbClosePage.Location = New Point(4, 5)
        lbClosePage.Name = "lbClosePage"
        lbClosePage.Size = New Size(300, 59)
        lbClosePage.TabIndex = 0
        lbClosePage.Text = "NOTE:  If you want to e-file multiple form types, please close your e-file browser after each time to avoid errors. "
        lbClosePage.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' CalvitroNote
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        AutoSize = True
        AutoSizeMode = AutoSizeMode.GrowAndShrink
        BackColor = SystemColors.ControlLight
        ClientSize = New Size(339, 321)
        ControlBox = False
        Controls.Add(pnlClosePage)
        Controls.Add(lbPriceNote)
        Controls.Add(Label12)
        Controls.Add(Label11)
        Controls.Add(Label10)
        Controls.Add(Label9)
        Controls.Add(Label8)
        Controls.Add(LinkLabel1)
        Controls.Add(Label7)
        Controls.Add(Label3)
        Controls.Add(Label1)
        Controls.Add(Label2)
        Font = New Font("Arial", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        FormBorderStyle = FormBorderStyle.FixedDialog
        Location = New Point(543, 0)
        MaximizeBox = False
        MaximumSize = New Size(355, 370)
        MinimizeBox = False
        MinimumSize = New Size(340, 250)
        Name = "CalvitroNote"
        ShowIcon = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.Manual
        Text = "Important Notes about E-filing"
        pnlClosePage.ResumeLayout(False)
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Public WithEvents Label2 As Label
    Public WithEvents Label1 As Label
    Public WithEvents Label3 As Label
    Public WithEvents Label7 As Label
    Friend WithEvents LinkLabel1 As LinkLabel
    Public WithEvents Label8 As Label
    Public WithEvents Label9 As Label
    Public WithEvents Label10 As Label
    Public WithEvents Label11 As Label
    Public WithEvents Label12 As Label
    Public WithEvents lbPriceNote As Label
    Friend WithEvents pnlClosePage As Panel
    Friend WithEvents lbClosePage As Label
End Class
