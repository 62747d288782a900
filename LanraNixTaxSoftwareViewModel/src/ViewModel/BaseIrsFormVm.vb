' BaseIrsFormVm: the tables the form controls read (DtFiler, DtTax, DtRecip), their shared texts and lookups, and the
' per-recipient form record (its IrsFormData table and property-to-column list given by the form VM) that the 1099, W-2, W-2G, W-2C, 1098, 1098-E, 1098-T and 5498 VMs share.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.SQLite
Imports System.Globalization
Imports System.Linq
Imports LanraNix.Utilities

Namespace ViewModel
    ''' <summary>
    ''' A form VM passes its own table, property-to-column list and extra tax columns to the
    ''' constructor. It loads its row through RetrieveTaxData and saves through UpdateTaxData or
    ''' SaveForm, and the loading and saving methods share TransId and RecipientId.
    ''' </summary>
    Public Class BaseIrsFormVm
        Protected Sub New()
        End Sub

        Protected Sub New(currentRecipientVm As RecipientVm)
            CurrRecipientVm = currentRecipientVm
        End Sub

        ''' <summary>
        ''' The form VM's own table; Delete, FormFlag, RetrieveTaxData and SaveForm all read or
        ''' write it.
        ''' </summary>
        Private ReadOnly _table As String
        ''' <summary>
        ''' Property-to-column pairs, left as an empty array when no list is given.
        ''' </summary>
        Private ReadOnly _columns As KeyValuePair(Of String, String)() = {}
        Private ReadOnly _taxColumns As String

        ''' <summary>columns: "Property" or "Property:Column", comma separated; the form's amounts, boxes and flags (Nothing where the form VM saves through SaveForm).
        ''' taxColumns: "expr AS Name, " read ahead of the form row's own columns.</summary>
        Protected Sub New(currentRecipientVm As RecipientVm, table As String, Optional columns As String = Nothing, Optional taxColumns As String = "")
            Me.New(currentRecipientVm)
            _table = table
            _taxColumns = taxColumns
            ' Each entry splits on ":"; the first part names the property and the last part the
            ' column, so "Box1:Amount1, Box2" gives (Box1, Amount1) and (Box2, Box2).
            If columns IsNot Nothing Then _columns = columns.Split(","c).Select(Function(c) c.Trim().Split(":"c)).Select(Function(c) New KeyValuePair(Of String, String)(c(0), c(c.Length - 1))).ToArray()
        End Sub

        ''' <summary>
        ''' The recipient's Id appears twice, as Id and as RecipientId, ahead of all its
        ''' BusinessEntity columns; TaxId is cast to text because it is stored encrypted.
        ''' </summary>
        Private Const RecipientSql As String = "SELECT r.Id AS Id, r.Id AS RecipientId, CAST(be.TaxId AS TEXT) AS TaxId, be.* FROM Recipient r JOIN BusinessEntity be ON be.Id = r.RecipientEntityId"

        ''' <summary>
        ''' Keeps CurrRecipientVm and its Phone non-null after each load, so bindings on them always
        ''' have an object to read.
        ''' </summary>
        Private Sub EnsureRecipient()
            If CurrRecipientVm Is Nothing Then CurrRecipientVm = New RecipientVm()
            If CurrRecipientVm.Phone Is Nothing Then CurrRecipientVm.Phone = New PhoneNumberVm()
        End Sub

        ''' <summary>"True" or "False": the stored flag (IsPrinted, IsCalviTro) of the form shown; table and id for a form VM that keeps its own row id.</summary>
        Protected Function FormFlag(column As String, Optional table As String = Nothing, Optional id As Object = Nothing) As String
            ' Without an explicit id, the form shown (TransId) is checked; with no id at all the
            ' result is "False" and no query runs.
            id = If(id, TransId)
            If String.IsNullOrEmpty(CStr(id)) Then Return "False"
            Dim dt = Query($"SELECT {column} FROM {If(table, _table)} WHERE Id = @Id;", New SQLiteParameter("@Id", id))
            ' NULL, a missing row or 0 give "False" and any other number gives "True", as CStr of
            ' the Boolean.
            Return CStr(dt.Rows.Count > 0 AndAlso Not IsDBNull(dt.Rows(0)(0)) AndAlso CInt(dt.Rows(0)(0)) <> 0)
        End Function

        ''' <summary>
        ''' Converts a box value to what the column stores. Nothing and blank text become NULL, and
        ''' Booleans and "True"/"False" text become 1 or 0. Grouped numbers lose their commas
        ''' ("-12,345.60" becomes "-12345.60"). Anything else passes through unchanged, including
        ''' "1234.5" with no commas.
        ''' </summary>
        Private Shared Function DbValue(value As Object) As Object
            If value Is Nothing OrElse TypeOf value Is String AndAlso CStr(value).Trim() = String.Empty Then Return DBNull.Value
            If TypeOf value Is Boolean Then Return If(CBool(value), 1, 0)
            Dim flag As Boolean
            If TypeOf value Is String AndAlso Boolean.TryParse(CStr(value), flag) Then Return If(flag, 1, 0)
            If TypeOf value Is String AndAlso Text.RegularExpressions.Regex.IsMatch(CStr(value), "^-?\d{1,3}(,\d{3})+(\.\d+)?$") Then Return CStr(value).Replace(",", "")
            Return value
        End Function

        ''' <summary>
        ''' These tables are Shared, so every form VM sees the one loaded most recently by any of
        ''' them.
        ''' </summary>
        Public Shared Property DtFiler As New DataTable

        Public Shared Property DtRecip As New DataTable

        Public Shared Property DtTax As New DataTable

        Public Shared Function GetCountryName(countryCode As String) As String
            Dim dt = Query(QueryBuilder.GetCountryName(), New SQLiteParameter("@CountryCode", countryCode))
            ' Falls back to the code itself when the lookup finds no country.
            Return If(dt.Rows.Count > 0, dt.Rows(0)("Name").ToString(), countryCode)
        End Function

        ''' <summary>An amount read from the database as the boxes show it ("1,234.50"); empty for none.</summary>
        Public Shared Function GetNumEmpty(amountText As String) As String
            Dim amount As Decimal
            ' Text that is not a number comes back trimmed, and Nothing comes back as "". A number
            ' gets thousands separators and two decimals, so "1234.5" becomes "1,234.50".
            If Not Decimal.TryParse(amountText, NumberStyles.Any, CultureInfo.InvariantCulture, amount) Then Return If(amountText, String.Empty).Trim()
            Return amount.ToString("#,##0.00", CultureInfo.InvariantCulture)
        End Function

        Public Shared Function GetStateName(stateOrProvince As String) As String
            Dim dt = Query("SELECT Name FROM lkupStateOrProvince WHERE StateOrProvinceCode = @StateCode;", New SQLiteParameter("@StateCode", stateOrProvince))
            ' An unknown code is returned as given.
            Return If(dt.Rows.Count > 0, dt.Rows(0)("Name").ToString(), stateOrProvince)
        End Function

        Public Shared ReadOnly Property NoticeActOne As String = "For Privacy Act and Paperwork Reduction Act Notice, see the current General Instructions for Certain Information Returns. This is important tax information and is being furnished to the IRS."

        Public Shared ReadOnly Property NoticeGeneral As String = "For Privacy Act and Paperwork Reduction Act Notice, see the current General Instructions for Certain Information Returns."

        Public Shared ReadOnly Property VoidCorrectedForm As Object = "This is a corrected form and cannot be deleted."

        Public Shared ReadOnly Property VoidEfiledForm As Object = "This form has already been e-filed and cannot be deleted. To change it, file a corrected form."

        Public Shared ReadOnly Property VoidPrintedForm As Object = "This form has already been printed." & vbCrLf & vbCrLf & "Correct Form: issue a corrected form." & vbCrLf & "Delete Form: delete it for good."

        Public Shared ReadOnly Property VoidPrintedW2 As Object = "This W-2 has already been printed." & vbCrLf & vbCrLf & "Correct Form: issue a W-2C." & vbCrLf & "Delete Form: delete it for good."

        Public Shared ReadOnly Property VoidRegularForm As Object = "Are you sure you want to delete this form?"

        ' The date boxes are stored as typed (MM/DD/YYYY); DATE columns are read back in the current culture, as the boxes are checked.
        Protected Friend Shared Function Query(sql As String, ParamArray parameters As SQLiteParameter()) As DataTable
            Return DbUtils.ExecuteSqLiteDataset(Base.DataConnString & ";DateTimeFormat=CurrentCulture", sql, parameters).Tables(0)
        End Function

        Public Property CurrFilerId As Integer

        Public Property CurrRecipientVm As RecipientVm

        Public Overridable Sub Delete()
            ' Removes the row whose Id is TransId from the form VM's table.
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, $"DELETE FROM {_table} WHERE Id = @Id;", {New SQLiteParameter("@Id", TransId)})
        End Sub

        Public Property IsCorrected As Boolean

        Public Property IsVoid As Boolean

        Public Property RecipientId As Integer

        Public Overridable Sub RetrievePayerData(filer As Integer)
            ' Replaces the shared DtFiler with the single payer row, its TaxId as text, and
            ' records that payer as current.
            DtFiler = Query("SELECT f.Id AS filerId, CAST(be.TaxId AS TEXT) AS TaxId, be.* FROM Filer f JOIN BusinessEntity be ON be.Id = f.FilerEntityId WHERE f.Id = @FilerId;", New SQLiteParameter("@FilerId", filer))
            CurrFilerId = filer
        End Sub

        Public Overridable Sub RetrieveRecipientData(currRecipientId As Integer, parentFilerId As Integer)
            ' DtTax holds only the recipient here; RetrieveTaxData later replaces it with the
            ' recipient joined to the form row.
            DtTax = Query(RecipientSql & " WHERE r.Id = @RecipientId;", New SQLiteParameter("@RecipientId", currRecipientId))
            RecipientId = currRecipientId
            EnsureRecipient()
        End Sub

        ''' <summary>The 1099 forms call it as (recipient, filer, trans): DtTax gets the recipient and the form trans (its Id, shown as ClientId).</summary>
        Public Overridable Function RetrieveTaxData(filerId As Object, Optional filer As Object = Nothing, Optional trans As Object = Nothing, Optional getFillingMethod As String = Nothing, Optional stateReported As String = Nothing, Optional stateIdReported As String = Nothing, Optional yearCorrect As String = Nothing) As DataTable
            ' The taxColumns text goes in verbatim ahead of be.*, so it must end with ", ". The
            ' form row must belong to the given recipient, or DtTax comes back empty. The row's Id
            ' is also read as ClientId text.
            DtTax = Query($"SELECT r.Id AS Id, r.Id AS RecipientId, CAST(t.Id AS TEXT) AS ClientId, CAST(be.TaxId AS TEXT) AS TaxId, {_taxColumns}be.*, t.* FROM {_table} t JOIN Recipient r ON r.Id = t.RecipientId JOIN BusinessEntity be ON be.Id = r.RecipientEntityId WHERE t.Id = @Id AND t.RecipientId = @RecipientId;",
                          New SQLiteParameter("@Id", trans), New SQLiteParameter("@RecipientId", filerId))
            ' The first argument is the recipient Id, kept as RecipientId for the next save.
            RecipientId = CInt(filerId)
            EnsureRecipient()
            Return DtTax
        End Function

        Public Overridable ReadOnly Property StrFolder As String
            Get
                Return "Instructions"
            End Get
        End Property

        Public Property TransId As String

        Public Overridable Function UpdateTaxData(Optional getFormType As String = Nothing) As Dictionary(Of String, String)
            ' Reads each listed property by name through late binding and passes its column name
            ' and value as a pair, so (Box1, Amount1) yields "Amount1" with the value of Box1. A
            ' property the class lacks raises MissingMemberException, and the dictionary returned
            ' is always empty.
            SaveForm(_columns.SelectMany(Function(c) New Object() {c.Value, CallByName(Me, c.Key, CallType.Get)}).ToArray())
            Return New Dictionary(Of String, String)
        End Function

        ''' <summary>Saves the form shown (a new one when TransId is empty) as finished, so it is ready for filing; columns: name, value pairs.</summary>
        Protected Sub SaveForm(ParamArray columns As Object())
            ' Even positions hold column names and odd positions hold values; with an odd count,
            ' the integer division drops the last name, which has no value.
            Dim names = Enumerable.Range(0, columns.Length \ 2).Select(Function(i) CStr(columns(2 * i))).ToList()
            ' Each parameter is named after its column, so every column name must also be usable
            ' in a parameter name.
            Dim parameters = names.Select(Function(n, i) New SQLiteParameter("@" & n, DbValue(columns(2 * i + 1)))).ToList()
            parameters.Add(New SQLiteParameter("@RecipientId", RecipientId))
            If String.IsNullOrEmpty(TransId) Then
                ' A new row starts unprinted, not e-filed and finished, with ClientId then set to
                ' its own Id. The UPDATE leaves last_insert_rowid() at the insert's Id, so the
                ' final SELECT returns it.
                Dim sql = $"INSERT INTO {_table} (RecipientId, TaxYear, IsPrinted, IsCalviTro, ClientId, IsFinished, {String.Join(", ", names)}) VALUES (@RecipientId, @TaxYear, 0, 0, '', 1, {String.Join(", ", names.Select(Function(n) "@" & n))}); " &
                          $"UPDATE {_table} SET ClientId = Id WHERE Id = last_insert_rowid(); SELECT last_insert_rowid();"
                parameters.Add(New SQLiteParameter("@TaxYear", BaseVm.SoftwareTaxYear))
                ' The new Id becomes TransId, so the next save of the same form updates this row
                ' instead of adding another.
                TransId = Query(sql, parameters.ToArray()).Rows(0)(0).ToString()
            Else
                parameters.Add(New SQLiteParameter("@Id", TransId))
                ' Also rewrites RecipientId, which moves a form saved after the recipient changed
                ' to that recipient, and sets IsFinished again.
                DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, $"UPDATE {_table} SET RecipientId = @RecipientId, IsFinished = 1, {String.Join(", ", names.Select(Function(n) n & " = @" & n))} WHERE Id = @Id;", parameters.ToArray())
            End If
        End Sub

        Public Property AccountNumber As String

        Public Property StateTaxWithheld1 As String

        Public Property StateTaxWithheld2 As String
    End Class
End Namespace
