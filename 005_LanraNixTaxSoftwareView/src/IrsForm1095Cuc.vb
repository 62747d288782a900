' Declared so DataList compiles; the entry control itself is its forms issue's job.
Public Class IrsForm1095Cuc
    Inherits System.Windows.Forms.UserControl

    Public Property CurrentMdiHostVm As MdiHostVm

    Public Function Changes() As Boolean
        Throw New NotImplementedException()
    End Function

    Public Function CanDelete() As Boolean
        Throw New NotImplementedException()
    End Function

    Public Sub ResetWithoutRecipient()
        Throw New NotImplementedException()
    End Sub

    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        Throw New NotImplementedException()
    End Sub

    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        Throw New NotImplementedException()
    End Sub

End Class
