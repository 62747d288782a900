''' <summary>
''' Step 3 of the e-file account wizard: the account to create, for review, and the outcome.
''' </summary>
Public Class CreateAccountStep3
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label6 As Label
    Friend WithEvents lbCompany As Label
    Friend WithEvents lbCreateAcct As Label
    Friend WithEvents lbEmail As Label
    Friend WithEvents lblAccountMsg As Label
    Friend WithEvents lbName1 As Label
    Friend WithEvents lbName2 As Label

    Public Sub New()
        Panel1 = New Panel() With {.Name = "Panel1", .BorderStyle = BorderStyle.FixedSingle, .BackColor = SystemColors.ControlLight,
            .Location = New Point(4, 5), .Size = New Size(419, 220)}
        Label6 = New Label() With {.Name = "Label6", .Text = "Review Your Account", .AutoSize = True,
            .Font = New Font("Arial", 9.75F, FontStyle.Bold), .Location = New Point(4, 8)}
        lblAccountMsg = New Label() With {.Name = "lblAccountMsg", .Text = "Please check the information below.", .AutoSize = True,
            .Font = New Font("Arial", 9.0F), .Location = New Point(10, 34)}
        lbName1 = NewValue("lbName1", 65)
        lbName2 = NewValue("lbName2", 89)
        lbEmail = NewValue("lbEmail", 113)
        lbCompany = NewValue("lbCompany", 137)
        lbCreateAcct = New Label() With {.Name = "lbCreateAcct", .Text = "Click ""Create Account"" to create your e-file account.", .AutoSize = True,
            .Font = New Font("Arial", 9.0F), .Location = New Point(10, 175)}
        Panel1.Controls.AddRange(New Control() {Label6, lblAccountMsg, lbName1, lbName2, lbEmail, lbCompany, lbCreateAcct,
            NewCaption("First Name:", 65), NewCaption("Last Name:", 89), NewCaption("Email:", 113), NewCaption("Company:", 137)})
        Controls.Add(Panel1)
        BackColor = SystemColors.ControlLight
        Name = "CreateAccountStep3"
        Size = New Size(430, 230)
    End Sub

    Private Shared Function NewValue(name As String, top As Integer) As Label
        Return New Label() With {.Name = name, .Font = New Font("Arial", 9.0F), .Location = New Point(128, top), .Size = New Size(252, 17)}
    End Function

    Private Shared Function NewCaption(text As String, top As Integer) As Label
        Return New Label() With {.Text = text, .Font = New Font("Arial", 9.0F, FontStyle.Bold), .TextAlign = ContentAlignment.MiddleRight,
            .Location = New Point(10, top), .Size = New Size(111, 17)}
    End Function

End Class
