' Validator1098: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    Public Class Validator1098
        Public Function Valid(vm As IrsForm1098Vm) As Dictionary(Of String, String)
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
