' W3Validator: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class W3Validator
        Public Function Valid(vm As IrsFormW3Vm) As Object
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
