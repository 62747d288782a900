' Declared with the controls CalvitroForms uses; the on-screen instructions window is the e-file issue's job.
Public Class CalviTroOnScreen
    Inherits System.Windows.Forms.Form

    Friend WithEvents tabACA As TabControl
    Friend WithEvents TabLLTR As TabControl

    Public Sub New()
        tabACA = New TabControl() With {.Name = "tabACA"}
        TabLLTR = New TabControl() With {.Name = "TabLLTR"}
        Controls.AddRange(New Control() {tabACA, TabLLTR})
    End Sub

End Class
