' AcaFormDb: the SQL the ACA form view models share: the recipient's form row, one form row saved by Id.
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.SQLite
Imports System.Linq
Imports LanraNix.Utilities

Namespace ViewModel
    Friend Module AcaFormDb
        Friend ReadOnly Months As String() = {"Jan", "Feb", "Mar", "April", "May", "June", "July", "Aug", "Sep", "Oct", "Nov", "Dec"}

        Private Const EntityColumns As String = "be.EntityName1, be.EntityName2, be.PersNameFirst, be.PersNameMiddle, be.PersNameLast, be.PersNameSuffix, CAST(be.TaxId AS TEXT) AS TaxId, be.IsTaxIdSsn, be.AddressStreetLine1, be.AddressStreetLine2, be.AddressCity, be.AddressStateOrProvince, be.AddressPostalCode, be.AddressCountryCode, be.Phone, be.CompContactName"

        Friend Function Query(sql As String, ParamArray values() As Object) As DataTable
            Return BaseIrsFormVm.Query(sql, Params(values))
        End Function

        Friend Sub Execute(sql As String, ParamArray values() As Object)
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, sql, Params(values))
        End Sub

        Private Function Params(values() As Object) As SQLiteParameter()
            Return values.Select(Function(v, i) New SQLiteParameter("@p" & i, If(v, DBNull.Value))).ToArray()
        End Function

        ''' <summary>The form table's rows of the recipient (its Id as FormId and as ClientId text, the one with Id clientId when given: the ready grid's ClientId), with the recipient's entity columns and Id = Recipient.Id.</summary>
        Friend Function Recipient(recipientId As Integer, formTable As String, Optional clientId As String = Nothing) As DataTable
            Return Query("SELECT t.Id AS FormId, CAST(t.Id AS TEXT) AS ClientId, " & EntityColumns & ", r.Id AS Id, r.FilerId, t.* FROM " & formTable & " t JOIN Recipient r ON r.Id = t.RecipientId JOIN BusinessEntity be ON be.Id = r.RecipientEntityId " &
                         "WHERE t.RecipientId = @p0 AND (@p1 IS NULL OR @p1 = '' OR t.Id = @p1) ORDER BY t.Id DESC", recipientId, clientId)
        End Function

        ''' <summary>Updates row id of table, or inserts it when id is 0; returns the row's Id.</summary>
        Friend Function Save(table As String, id As Integer, values As Dictionary(Of String, Object)) As Integer
            Dim names = values.Keys.ToList()
            Dim args = values.Values.ToList()
            If id > 0 Then
                args.Add(id)
                Execute("UPDATE " & table & " SET " & String.Join(", ", names.Select(Function(n, i) n & " = @p" & i)) & " WHERE Id = @p" & names.Count, args.ToArray())
                Return id
            End If
            Return CInt(Query("INSERT INTO " & table & " (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", names.Select(Function(n, i) "@p" & i)) & "); SELECT last_insert_rowid();", args.ToArray()).Rows(0)(0))
        End Function

        Friend Function Dob(value As String) As Object
            Return If(String.Equals(value, "MM/DD/YYYY", StringComparison.OrdinalIgnoreCase), Nothing, Blank(value))
        End Function

        Friend Function Blank(value As String) As Object
            Return If(String.IsNullOrWhiteSpace(value), Nothing, CObj(value.Trim()))
        End Function
    End Module
End Namespace
