' ValidationList: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public NotInheritable Class ValidationList
        Public Shared Function FormatNumber(value As String, Optional arg2 As Boolean = Nothing) As String
            Throw New NotImplementedException()
        End Function

        Public Shared Function IsValid1099BAmount(tempAmt As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Shared Function TrimCommaSeparator(value As String) As String
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
