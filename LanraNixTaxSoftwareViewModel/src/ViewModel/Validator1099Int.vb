' Validator1099Int: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class Validator1099Int
        Public Function Valid(vm As IrsForm1099IntVm) As Object
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
