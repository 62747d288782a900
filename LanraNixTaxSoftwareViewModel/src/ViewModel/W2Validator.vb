' W2Validator: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class W2Validator
        Public Function Valid(vm As IrsFormW2Vm) As Object
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
