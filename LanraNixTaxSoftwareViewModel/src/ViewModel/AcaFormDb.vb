' AcaFormDb: the SQL the ACA form view models share: payer and recipient rows, one form row saved by Id.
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
            Return DbUtils.ExecuteSqLiteDataset(Base.DataConnString, sql, Params(values)).Tables(0)
        End Function

        Friend Sub Execute(sql As String, ParamArray values() As Object)
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, sql, Params(values))
        End Sub

        Private Function Params(values() As Object) As SQLiteParameter()
            Return values.Select(Function(v, i) New SQLiteParameter("@p" & i, If(v, DBNull.Value))).ToArray()
        End Function

        Friend Function Payer(filerId As Integer) As DataTable
            Return Query("SELECT be.Id, " & EntityColumns & ", f.Id AS filerId FROM Filer f JOIN BusinessEntity be ON be.Id = f.FilerEntityId WHERE f.Id = @p0", filerId)
        End Function

        ''' <summary>The recipient's entity columns with Id and RecipientId = Recipient.Id, then the form table's columns when formTable is given (its Id as FormId).</summary>
        Friend Function Recipient(recipientId As Integer, Optional formTable As String = Nothing, Optional clientId As String = Nothing) As DataTable
            If formTable Is Nothing Then
                Return Query("SELECT " & EntityColumns & ", r.Id AS Id, r.Id AS RecipientId, r.FilerId FROM Recipient r JOIN BusinessEntity be ON be.Id = r.RecipientEntityId WHERE r.Id = @p0", recipientId)
            End If
            Return Query("SELECT t.Id AS FormId, " & EntityColumns & ", r.Id AS Id, r.FilerId, t.* FROM " & formTable & " t JOIN Recipient r ON r.Id = t.RecipientId JOIN BusinessEntity be ON be.Id = r.RecipientEntityId " &
                         "WHERE t.RecipientId = @p0 AND (@p1 IS NULL OR @p1 = '' OR t.ClientId = @p1) ORDER BY t.Id DESC", recipientId, clientId)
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
