' ValidationList: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Runtime.CompilerServices
Imports LanraNix.Utilities

Namespace ViewModel
    Public Module ValidationList
        Public Function FormatNumber(value As String, Optional arg2 As Boolean = Nothing) As String
            Throw New NotImplementedException()
        End Function

        Public Function IsValid1099BAmount(tempAmt As String) As Boolean
            Throw New NotImplementedException()
        End Function

        <Extension>
        Public Function TrimCommaSeparator(value As String) As String
            Return StringUtil.TrimComma(value)
        End Function
    End Module
End Namespace
