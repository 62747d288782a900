' UpdateCalvitroAccount: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class UpdateCalvitroAccount
        Public Sub CreateNewCalvitroAccount(eSend As String, currCalvitroSite As String, arg3 As Boolean, arg4 As String, arg5 As Boolean)
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
