' Validator1099Nec: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    Public Class Validator1099Nec
        Public Function Valid(vm As IrsForm1099NecVm) As Dictionary(Of String, String)
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
