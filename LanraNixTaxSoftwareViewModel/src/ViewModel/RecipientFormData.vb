' RecipientFormData: the table work the W-2/W-2G/W-2C/1098/5498 form VMs share (payer, recipient, one form row by ClientId).
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.SQLite
Imports System.Linq
Imports LanraNix.Utilities

Namespace ViewModel
    Friend Module RecipientFormData

        Friend Function Query(sql As String, ParamArray parameters As SQLiteParameter()) As DataTable
            Return DbUtils.ExecuteSqLiteDataset(Base.DataConnString, sql, parameters).Tables(0)
        End Function

        ' TaxId is read as text first: its column is declared INT, which the data adapter reads as 0.
        Friend Sub FillPayer(filerId As Integer)
            BaseIrsFormVm.DtFiler = Query("SELECT f.Id AS Id, f.Id AS filerId, CAST(be.TaxId AS TEXT) AS TaxId, be.* FROM Filer f " &
                "INNER JOIN BusinessEntity be ON be.Id = f.FilerEntityId WHERE f.Id = @filer", New SQLiteParameter("@filer", filerId))
        End Sub

        ''' <summary>DtTax = the recipient's row, joined with the form row whose ClientId is trans when a table is given; leadingColumns ("expr AS Name, ") come first and win over same-named columns.</summary>
        Friend Function FillRecipient(recipientId As Integer, Optional table As String = Nothing, Optional trans As String = Nothing, Optional leadingColumns As String = "") As DataTable
            Dim sql = "SELECT r.Id AS Id, r.Id AS RecipientId, CAST(be.TaxId AS TEXT) AS TaxId, " & leadingColumns & "be.*" & If(table Is Nothing, "", ", t.*") &
                " FROM Recipient r INNER JOIN BusinessEntity be ON be.Id = r.RecipientEntityId" &
                If(table Is Nothing, "", " INNER JOIN " & table & " t ON t.RecipientId = r.Id AND t.ClientId = @trans") &
                " WHERE r.Id = @recipient"
            BaseIrsFormVm.DtTax = Query(sql, New SQLiteParameter("@recipient", recipientId), New SQLiteParameter("@trans", trans))
            Return BaseIrsFormVm.DtTax
        End Function

        ''' <summary>Inserts (no trans yet; ClientId = the new Id) or updates the form row; columns come as name, value pairs. Returns the ClientId.</summary>
        Friend Function Save(table As String, recipientId As Integer, trans As String, ParamArray columns As Object()) As String
            Dim names As New List(Of String)
            Dim parameters As New List(Of SQLiteParameter) From {New SQLiteParameter("@recipient", recipientId), New SQLiteParameter("@trans", trans)}
            For i = 0 To columns.Length - 1 Step 2
                names.Add(CStr(columns(i)))
                parameters.Add(New SQLiteParameter("@p" & i, DbValue(columns(i + 1))))
            Next
            Dim sql As String
            If String.IsNullOrEmpty(trans) Then
                sql = "INSERT INTO " & table & " (RecipientId, IsFinished, " & String.Join(", ", names) & ") VALUES (@recipient, 1, " &
                    String.Join(", ", names.Select(Function(n, k) "@p" & (k * 2))) & ");" &
                    " UPDATE " & table & " SET ClientId = CAST(Id AS TEXT) WHERE Id = last_insert_rowid();" &
                    " SELECT ClientId FROM " & table & " WHERE Id = last_insert_rowid();"
            Else
                sql = "UPDATE " & table & " SET IsFinished = 1, " & String.Join(", ", names.Select(Function(n, k) n & " = @p" & (k * 2))) &
                    " WHERE ClientId = @trans; SELECT @trans AS ClientId;"
            End If
            Return Query(sql, parameters.ToArray()).Rows(0)("ClientId").ToString()
        End Function

        ''' <summary>A date box's text when it is a date; the empty mask ("  /  /") and blanks give Nothing.</summary>
        Friend Function DateText(text As String) As String
            Return If(Microsoft.VisualBasic.IsDate(text), text, Nothing)
        End Function

        ''' <summary>Errors for date boxes holding digits that make no date; pairs of field name and text.</summary>
        Friend Function DateErrors(errors As Dictionary(Of String, String), ParamArray fields As String()) As Dictionary(Of String, String)
            For i = 0 To fields.Length - 1 Step 2
                If fields(i + 1) IsNot Nothing AndAlso fields(i + 1).Any(AddressOf Char.IsDigit) AndAlso Not Microsoft.VisualBasic.IsDate(fields(i + 1)) Then
                    errors(fields(i)) = fields(i) & " is not a valid date (MM/DD/YYYY)."
                End If
            Next
            Return errors
        End Function

        Friend Sub Delete(table As String, trans As String)
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "DELETE FROM " & table & " WHERE ClientId = @trans", {New SQLiteParameter("@trans", trans)})
        End Sub

        ''' <summary>"True" when the saved form's flag column (IsPrinted, IsCalviTro) is set.</summary>
        Friend Function Flag(table As String, column As String, trans As String) As String
            Dim dt = Query("SELECT IfNull(" & column & ", 0) AS F FROM " & table & " WHERE ClientId = @trans", New SQLiteParameter("@trans", trans))
            Return (dt.Rows.Count > 0 AndAlso Convert.ToInt32(dt.Rows(0)("F")) <> 0).ToString()
        End Function

        Private Function DbValue(value As Object) As Object
            If value Is Nothing OrElse (TypeOf value Is String AndAlso String.IsNullOrWhiteSpace(CStr(value))) Then Return DBNull.Value
            If TypeOf value Is Boolean Then Return If(CBool(value), 1, 0)
            Return value
        End Function

        ''' <summary>Errors for amount boxes whose text is not a non-negative number; pairs of field name and text.</summary>
        Friend Function AmountErrors(ParamArray fields As String()) As Dictionary(Of String, String)
            Dim errors As New Dictionary(Of String, String)
            For i = 0 To fields.Length - 1 Step 2
                Dim d As Decimal
                If Not String.IsNullOrWhiteSpace(fields(i + 1)) AndAlso
                    (Not Decimal.TryParse(fields(i + 1).Replace(",", ""), Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, d) OrElse d < 0) Then
                    errors(fields(i)) = fields(i) & " must be an amount of zero or more."
                End If
            Next
            Return errors
        End Function
    End Module
End Namespace
