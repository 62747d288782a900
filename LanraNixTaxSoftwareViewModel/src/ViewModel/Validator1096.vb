' Validator1096: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    Public Class Validator1096
        Public Function ValidForm(vm As IrsForm1096Vm) As Dictionary(Of String, String)
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
