' CalvitroReportVm: the lists of e-filed forms and of exported payers/recipients.
Imports System
Imports System.Data
Imports LanraNix.Utilities

Namespace ViewModel
    Public Class CalvitroReportVm
        Public ReadOnly Property ExportTitle As String
            Get
                Return "Exported Payers/Recipients"
            End Get
        End Property

        ''' <summary>The e-filed recipients of a payer for one form type, their TIN in clear.</summary>
        Public Function GetEmployeeCalvitroByFilter(form As String, payer As String) As Object
            ' The form query is wrapped as a subquery, so its trailing semicolon is trimmed first;
            ' the outer SELECT casts TIN to text and keeps seven columns. CInt converts payer
            ' before any SQL runs, so a non-numeric payer string throws here.
            Dim list = Query("SELECT CAST(TIN AS TEXT) AS TIN, FirstName, LastName, CompanyName, EntityName1, EntityName2, FormType FROM (" &
                             QueryBuilder.GetEmployeeCalvitroByFilter(form, CInt(payer)).TrimEnd(";"c) & ")")
            ' Each TIN is decrypted in place, so the caller gets the table with clear values
            ' rather than the stored ones.
            For Each row As DataRow In list.Rows
                row("TIN") = DataEncryption.Decrypt(row("TIN"))
            Next
            Return list
        End Function

        Public Function GetExportedPayerList() As Object
            Return Query(QueryBuilder.GetExportedPayerList)
        End Function

        Public Function GetExportedRecipientList(payer As String) As Object
            Return Query(QueryBuilder.GetExportedRecipientList(CInt(payer)))
        End Function

        Public Function GetFilterByFormType(form As String) As Object
            Return Query(QueryBuilder.GetPayerByFormType(form, 1))
        End Function

        ''' <summary>
        ''' Only the first table of the dataset is returned, so each SQL passed here should produce
        ''' one result set.
        ''' </summary>
        Private Shared Function Query(sql As String) As DataTable
            Return DbUtils.ExecuteSqLiteDataset(Base.DataConnString, sql, Nothing).Tables(0)
        End Function
    End Class
End Namespace
