' Validator1099C: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    Public Class Validator1099C
        Public Function Valid(vm As IrsForm1099CVm) As Dictionary(Of String, String)
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
