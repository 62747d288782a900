' ValidatorW3C: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class ValidatorW3C
        Public Function Valid(vm As IrsFormW3CVm) As Object
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
