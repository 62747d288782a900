' Declared with the controls CreateAcount uses; the wizard step itself is the e-file issue's job.
Public Class CreateAccountStep3
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents Label6 As Label
    Friend WithEvents lbCompany As Label
    Friend WithEvents lbCreateAcct As Label
    Friend WithEvents lbEmail As Label
    Friend WithEvents lblAccountMsg As Label
    Friend WithEvents lbName1 As Label
    Friend WithEvents lbName2 As Label

    Public Sub New()
        Label6 = New Label() With {.Name = "Label6"}
        lbCompany = New Label() With {.Name = "lbCompany"}
        lbCreateAcct = New Label() With {.Name = "lbCreateAcct"}
        lbEmail = New Label() With {.Name = "lbEmail"}
        lblAccountMsg = New Label() With {.Name = "lblAccountMsg"}
        lbName1 = New Label() With {.Name = "lbName1"}
        lbName2 = New Label() With {.Name = "lbName2"}
        Controls.AddRange(New Control() {Label6, lbCompany, lbCreateAcct, lbEmail, lblAccountMsg, lbName1, lbName2})
    End Sub

End Class
