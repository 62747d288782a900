' CalvitroReportVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    Public Class CalvitroReportVm
        Public ReadOnly Property ExportTitle As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Function GetEmployeeCalvitroByFilter(form As String, payer As String) As Object
            Throw New NotImplementedException()
        End Function

        Public Function GetExportedPayerList() As Object
            Throw New NotImplementedException()
        End Function

        Public Function GetExportedRecipientList(payer As String) As Object
            Throw New NotImplementedException()
        End Function

        Public Function GetFilterByFormType(form As String) As Object
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
