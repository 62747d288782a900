' LogInVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class LogInVm
        Public Function CanUpdateEmail() As Boolean
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
