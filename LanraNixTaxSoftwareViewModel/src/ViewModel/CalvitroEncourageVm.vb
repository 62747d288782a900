' CalvitroEncourageVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class CalvitroEncourageVm
        Public Sub UpdateCalvitroPopUp()
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
