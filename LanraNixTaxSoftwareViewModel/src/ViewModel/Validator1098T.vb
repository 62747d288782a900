' Validator1098T: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class Validator1098T
        Public Function Valid(vm As IrsForm1098Tvm) As Object
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
