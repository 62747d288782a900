' BaseFormPopupVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Data

Namespace ViewModel
    Public Class BaseFormPopupVm
        Public Sub CreateBusinessEntityAllPayers()
            Throw New NotImplementedException()
        End Sub

        Public Sub CreateBusinessEntityAllRecipients()
            Throw New NotImplementedException()
        End Sub

        Public Sub CreateBusinessEntityRecipientsOfOnePayer(id As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub CreateBusinessEntitySinglePayer(id As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub CreateCalvitroAccountforPreparer()
            Throw New NotImplementedException()
        End Sub

        Public Function IsSqliteDb(dbName As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function LinkPreviousBusinessEntity(dbName As String, dt As DataTable) As String
            Throw New NotImplementedException()
        End Function

        Public Sub LinkPreviousCalvitro(dbName As String, dtCalvitro As DataTable)
            Throw New NotImplementedException()
        End Sub

        Public Function LinkPreviousPayers(dbName As String, dtPayer As DataTable) As String
            Throw New NotImplementedException()
        End Function

        Public Function LinkPreviousRecipients(dbName As String, dtRecip As DataTable) As String
            Throw New NotImplementedException()
        End Function

        Public Sub LinkPreviousStateId(dbName As String, dtState As DataTable)
            Throw New NotImplementedException()
        End Sub

        Public Function ListOfRecipientsPerPayer(pVal As String, dt As DataTable) As Object
            Throw New NotImplementedException()
        End Function

        Public Function PayerExist(selectedId As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Sub ResetBusinessEntityDescription()
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
