' ReportContainerVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class ReportContainerVm
        Public Function LoadReport() As Boolean
            Throw New NotImplementedException()
        End Function

        Public Property StrRecipient As String

        Public Property StrReport As String

        Public Property StrSort As String

        Public Property StrTaxForm As String

        Public Property StrWhere As String
    End Class
End Namespace
