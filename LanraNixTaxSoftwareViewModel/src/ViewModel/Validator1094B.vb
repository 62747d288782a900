' Validator1094B: the 1094-B has one entry of its own, the contact title (Line 9), which is free text.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    Public Class Validator1094B
        Public Function Valid(vm As String) As Dictionary(Of String, String)
            Dim errors As New Dictionary(Of String, String)
            If vm IsNot Nothing AndAlso vm.Length > 100 Then errors("ContactTitle") = "The contact title is limited to 100 characters."
            Return errors
        End Function
    End Class
End Namespace
