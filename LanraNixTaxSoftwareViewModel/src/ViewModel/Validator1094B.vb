' Validator1094B: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    Public Class Validator1094B
        Public Function Valid(vm As String) As Dictionary(Of String, String)
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
