' OptionToCalvitroVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class OptionToCalvitroVm
        Public Sub UpdateOptionToCalvitro(arg1 As String)
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
