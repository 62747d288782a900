' BaseExcelImport: reads a workbook made from the form's template (001), checks each row with the recipient rules and the
' form's own validator, saves the good rows (Recipient, BusinessEntity, the form's IrsFormData table through its form VM)
' and the refused ones with their messages to ExcelErrors (vwExcelErrors). A form's VM names its row interface, form VM,
' validator and table.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.SQLite
Imports System.IO
Imports System.Linq
Imports ImportExport.Calvitro
Imports LanraNix.Utilities

Namespace ViewModel
    ''' <summary>
    ''' The call order follows from what each method reads. GetExcelData fills the table, and
    ''' ValidateExcelData adds ValidationError and copies refused rows to _errors for
    ''' SaveToErrorExcel and GetImportErrorData. DeleteExcelErrorData then drops those rows, Modify
    ''' reduces tax ids to digits, PrepareData loads the payer's recipients, and UpdateTaxForm
    ''' saves.
    ''' </summary>
    Public Class BaseExcelImport
        Protected ReadOnly CurrentFilerVm As FilerVm
        Private ReadOnly _rowInterface As Type
        Private ReadOnly _formVm As Type
        Private ReadOnly _validator As Type
        Private ReadOnly _table As String
        ''' <summary>
        ''' Starts with no columns; ValidateExcelData replaces it with a copy of the sheet's columns
        ''' holding only the refused rows.
        ''' </summary>
        Private _errors As New DataTable
        ''' <summary>
        ''' Maps tax id digits to the Recipient.Id of the current payer. PrepareData fills it, and
        ''' UpdateTaxForm adds each recipient it creates.
        ''' </summary>
        Private _recipients As New Dictionary(Of String, Integer)

        Public Const ErrorColumn As String = "ValidationError"
        ''' <summary>
        ''' These columns are saved as the recipient and to ExcelErrors, and every other column of
        ''' the row interface is a form box. Each row interface must declare them all, since the
        ''' checks and inserts read them by name.
        ''' </summary>
        Private Shared ReadOnly RecipientColumns As String() = {"TaxId", "FirstName", "LastName", "CompanyName", "Address1", "Address2", "City", "State", "Zip"}
        Private Shared ReadOnly TempFolder As String = Path.Combine(Path.GetTempPath(), "LanraNixExcelImport")

        Protected Sub New(currentFilerVm As FilerVm)
            ' Used for the recipients list, which has no form VM, validator or table. Only
            ' recipients are checked and saved, and DeleteData removes the payer's recipients.
            Me.New(currentFilerVm, GetType(IExcelRowRecipient), Nothing, Nothing, Nothing)
        End Sub

        Protected Sub New(currentFilerVm As FilerVm, rowInterface As Type, formVm As Type, validator As Type, table As String)
            Me.CurrentFilerVm = currentFilerVm
            _rowInterface = rowInterface
            _formVm = formVm
            _validator = validator
            _table = table
        End Sub

        ''' <summary>The form's text, as the import list and the template's tab show it.</summary>
        Public ReadOnly Property FormText As String
            Get
                ' Takes the first argument of the first ImportExportTitleAttribute; First throws
                ' when the interface has none.
                Return CStr(_rowInterface.CustomAttributes.First(Function(a) a.AttributeType Is GetType(ImportExportTitleAttribute)).ConstructorArguments(0).Value)
            End Get
        End Property

        ''' <summary>Writes the empty template of the form named formText (its tab and columns) to fileName.</summary>
        Public Shared Sub CreateTemplate(formText As String, fileName As String)
            ' Creates every subclass in the assembly with a single Nothing argument to compare
            ' FormText. Each subclass therefore needs a public one-argument constructor that
            ' accepts Nothing, and First throws when no form has this text.
            Dim vm = GetType(BaseExcelImport).Assembly.GetTypes().Where(Function(t) t.IsSubclassOf(GetType(BaseExcelImport))).
                Select(Function(t) CType(Activator.CreateInstance(t, New Object() {Nothing}), BaseExcelImport)).First(Function(v) v.FormText = formText)
            ' Visual Basic needs Call here to invoke a method directly on a New expression.
            Call New ExcelTemplate().CreateTemplate(New List(Of Type) From {vm._rowInterface}, fileName, Nothing, Nothing)
        End Sub

        Public Sub CleanUpTempFolder()
            If Directory.Exists(TempFolder) Then Directory.Delete(TempFolder, True)
        End Sub

        Public Property CorrectedYear As String

        ''' <summary>Overwrite: the payer's forms of this type go; for the recipients list, the payer's recipients and all their forms.</summary>
        Public Sub DeleteData()
            Dim filer = {New SQLiteParameter("@FilerId", CurrentFilerVm.Id), New SQLiteParameter("@IsDelete", "0")}
            If _table Is Nothing Then
                DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, QueryBuilder.DeleteAllFormsByFiler & QueryBuilder.UpdateRecipientEntity & QueryBuilder.DeleteRecipientsOfFiler, filer)
            Else
                ' Only this form's rows go; the recipients stay.
                DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, $"DELETE FROM {_table} WHERE RecipientId IN (SELECT Id FROM Recipient WHERE FilerId = @FilerId);", filer)
            End If
        End Sub

        Public Sub DeleteExcelErrorData(dtExcel As DataTable)
            ' Select returns an array, so removing rows inside the loop does not disturb the
            ' iteration. The column exists only after ValidateExcelData.
            For Each row In dtExcel.Select($"{ErrorColumn} <> ''")
                dtExcel.Rows.Remove(row)
            Next
        End Sub

        ''' <summary>Fills dtExcel with up to recordNum rows of the form's tab (a column per template column); a message when none can be read.</summary>
        Public Function GetExcelData(selectedFilePath As String, recordNum As Integer, dtExcel As DataTable) As String
            Dim items As List(Of Object)
            Try
                Directory.CreateDirectory(TempFolder)
                ' The sheet is read from a copy in TempFolder. The copy replaces any earlier copy
                ' of the same name and stays until CleanUpTempFolder.
                Dim copy = Path.Combine(TempFolder, Path.GetFileName(selectedFilePath))
                File.Copy(selectedFilePath, copy, True)
                Using stream = File.OpenRead(copy)
                    ' Maps the row interface to ExcelRow, the type the importer creates for each
                    ' sheet row.
                    items = New ImportExcelData().Import(stream, New Dictionary(Of Type, Type) From {{_rowInterface, GetType(ExcelRow)}})
                End Using
            Catch ex As Exception
                ' Any failure returns the message and leaves dtExcel unchanged.
                Return "The Excel file could not be read: " & ex.Message
            End Try
            If items.Count = 0 Then Return $"No {FormText} rows were found. Please use the {FormText} template (tab ""{FormText}"") and enter the data from row {ImportConstants.DataStartRow}."
            Dim columns = _rowInterface.GetProperties()
            For Each column In columns
                ' Adds one text column per property of the interface, in the order GetProperties
                ' returns, which the values below follow.
                dtExcel.Columns.Add(column.Name, GetType(String))
            Next
            ' recordNum caps the rows; 0 leaves the columns with no rows.
            For Each item In items.Take(recordNum)
                ' Null values become empty text in CellText.
                dtExcel.Rows.Add(columns.Select(Function(c) CellText(c.Name, CStr(c.GetValue(item)))).ToArray())
            Next
            Return String.Empty
        End Function

        Public Sub GetImportErrorData(dtError As DataTable)
            ' Before ValidateExcelData, _errors has no rows, so nothing is merged.
            dtError.Merge(_errors)
        End Sub

        Public Shared Function IllegalStateW2(stateGetValue As String) As Boolean
            ' Nothing or spaces give empty text, which is not in the list, so the result is False;
            ' " pr " becomes "PR" and gives True.
            Return {"AS", "GU", "MP", "PR", "VI"}.Contains(If(stateGetValue, String.Empty).Trim().ToUpperInvariant())
        End Function

        ''' <summary>The good rows as they are saved: the tax id as its digits, the state upper-case.</summary>
        Public Sub Modify(dtExcel As DataTable)
            For Each row As DataRow In dtExcel.Rows
                ' Example: "123-45-6789" becomes "123456789", the form the _recipients keys take.
                row("TaxId") = Digits(CStr(row("TaxId")))
                row("State") = CStr(row("State")).ToUpperInvariant()
            Next
        End Sub

        ''' <summary>The payer's recipients by tax id, so that a row for a known recipient adds its form to that recipient.</summary>
        Public Sub PrepareData()
            ' Cleared first so that recipients of an earlier payer do not remain.
            _recipients.Clear()
            Dim dt = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "SELECT r.Id, CAST(be.TaxId AS TEXT) AS TaxId FROM Recipient r JOIN BusinessEntity be ON be.Id = r.RecipientEntityId WHERE r.FilerId = @FilerId;",
                                                  {New SQLiteParameter("@FilerId", CurrentFilerVm.Id)}).Tables(0)
            For Each row As DataRow In dt.Rows
                ' Stored tax ids are decrypted and reduced to digits to match the rows after
                ' Modify. When two recipients share one tax id, the entry keeps the Id of the
                ' later row.
                _recipients(Digits(DataEncryption.Decrypt(row("TaxId").ToString()))) = CInt(row("Id"))
            Next
        End Sub

        Public ReadOnly Property RecipientList As String = "Recipients List"

        ''' <summary>The refused rows replace the payer's earlier error list of this form.</summary>
        Public Sub SaveToErrorExcel(dtExcel As DataTable)
            Dim keys = {New SQLiteParameter("@FilerId", CurrentFilerVm.Id), New SQLiteParameter("@FileType", FormText)}
            ' The delete runs even when there are no refused rows, so an import without errors
            ' clears the earlier list.
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "DELETE FROM ExcelErrors WHERE FilerId = @FilerId AND FileType = @FileType;", keys)
            For Each row As DataRow In _errors.Rows
                ' TaxId is encrypted as in BusinessEntity; the other recipient columns are stored
                ' as read.
                Dim parameters = RecipientColumns.Select(Function(c) New SQLiteParameter("@" & c, If(c = "TaxId", DataEncryption.Encrypt(CStr(row(c))), row(c)))).
                    Concat({New SQLiteParameter("@FilerId", CurrentFilerVm.Id), New SQLiteParameter("@FileType", FormText), New SQLiteParameter("@Error", row(ErrorColumn))}).ToArray()
                DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, $"INSERT INTO ExcelErrors (FilerId, FileType, {String.Join(", ", RecipientColumns)}, ValidationError) VALUES (@FilerId, @FileType, {String.Join(", ", RecipientColumns.Select(Function(c) "@" & c))}, @Error);", parameters)
            Next
        End Sub

        Public ReadOnly Property SelectPayer As String = "Select a Payer"

        Public ReadOnly Property String1 As Object = "Reading "

        Public ReadOnly Property String2 As Object = " data from the Excel file..."

        Public ReadOnly Property StringChecking As Object = "Checking "

        Public ReadOnly Property StringData As Object = " data..."

        Public ReadOnly Property StringError As Object = " errors..."

        Public ReadOnly Property StringFileImported As Object = " file is imported."

        Public ReadOnly Property StringIsImported As Object = " is imported."

        Public ReadOnly Property StringRecord As Object = "Recording "

        Public ReadOnly Property StringSaving As Object = "Saving "

        Public ReadOnly Property StringSavingData As String = "Saving data..."

        Public ReadOnly Property StringValidate As Object = "Validating "

        ''' <summary>Saves each row: its recipient (a new one unless the payer has one with that tax id), then its form.</summary>
        Public Sub UpdateTaxForm(dtExcel As DataTable)
            For Each row As DataRow In dtExcel.Rows
                Dim recipientId As Integer
                ' The key is the row's TaxId as it stands, so Modify must run first. A tax id that
                ' still holds dashes misses an existing recipient and creates a new one.
                If Not _recipients.TryGetValue(CStr(row("TaxId")), recipientId) Then
                    recipientId = InsertRecipient(row)
                    ' A later row with the same tax id in this sheet joins this recipient.
                    _recipients(CStr(row("TaxId"))) = recipientId
                End If
                If _formVm IsNot Nothing Then
                    Dim vm = NewFormVm(row)
                    vm.RecipientId = recipientId
                    ' RecipientId is set after NewFormVm, which fills only the boxes.
                    vm.UpdateTaxData(FormText)
                End If
            Next
        End Sub

        ''' <summary>Adds the ValidationError column: the recipient's and the form's messages of each row, empty for a good row.</summary>
        Public Sub ValidateExcelData(dtExcel As DataTable)
            ' Adding the column a second time to the same table throws, so each table can be
            ' validated only once.
            dtExcel.Columns.Add(ErrorColumn, GetType(String))
            For Each row As DataRow In dtExcel.Rows
                Dim messages = RecipientErrors(row)
                If _validator IsNot Nothing Then
                    ' The validator is created per row and called late-bound, so any type fits
                    ' that has a Valid method taking the form VM and returning a dictionary of
                    ' messages. Only the dictionary's values are kept.
                    Dim errors As Dictionary(Of String, String) = CObj(Activator.CreateInstance(_validator)).Valid(NewFormVm(row))
                    messages.AddRange(errors.Values)
                End If
                ' A row with no messages gets empty text, which marks it as good for the later
                ' filters.
                row(ErrorColumn) = String.Join(" ", messages)
            Next
            ' Clone copies the columns, ValidationError included, but no rows.
            _errors = dtExcel.Clone()
            For Each row In dtExcel.Select($"{ErrorColumn} <> ''")
                _errors.ImportRow(row)
            Next
        End Sub

        Public ReadOnly Property YearName As String = "YYYY"

        ''' <summary>The form VM holding the row's boxes (each column not of the recipient sets the VM property of its name).</summary>
        Protected Overridable Sub Fill(vm As Object, row As DataRow, boxes As IEnumerable(Of String))
            For Each box In boxes
                ' Sets the VM property named after the column. An empty cell in a column whose
                ' name starts with lowercase "is" passes "False"; other empty cells pass empty
                ' text.
                CallByName(vm, box, CallType.Let, If(CStr(row(box)) = String.Empty AndAlso box.StartsWith("is"), "False", row(box)))
            Next
        End Sub

        Private Function NewFormVm(row As DataRow) As BaseIrsFormVm
            ' The form VM also needs a public constructor taking one argument that accepts
            ' Nothing.
            Dim vm = CType(Activator.CreateInstance(_formVm, New Object() {Nothing}), BaseIrsFormVm)
            vm.CurrFilerId = CurrentFilerVm.Id
            ' Except removes the recipient columns and also any repeated names.
            Fill(vm, row, _rowInterface.GetProperties().Select(Function(p) p.Name).Except(RecipientColumns))
            Return vm
        End Function

        Private Shared Function RecipientErrors(row As DataRow) As List(Of String)
            Dim messages As New List(Of String)
            ' Counts digits only, so "123-45-6789" passes and "12345678" does not.
            If Digits(CStr(row("TaxId"))).Length <> 9 Then messages.Add("The recipient's TIN must have 9 digits.")
            ' Either the last name or the company name is enough.
            If CStr(row("LastName")) = String.Empty AndAlso CStr(row("CompanyName")) = String.Empty Then messages.Add("The recipient's last name or company name is required.")
            If {"Address1", "City", "State", "Zip"}.Any(Function(c) CStr(row(c)) = String.Empty) Then messages.Add("The recipient's address, city, state and ZIP code are required.")
            Return messages
        End Function

        Private Function InsertRecipient(row As DataRow) As Integer
            ' Empty cells are stored as NULL.
            Dim text = Function(c As String) If(CStr(row(c)) = String.Empty, CObj(DBNull.Value), row(c))
            ' Encrypted once; the same text goes to TaxId and to the start of Description,
            ' followed by the non-empty names.
            Dim taxId = DataEncryption.Encrypt(CStr(row("TaxId")))
            Dim description = String.Join(" ", {taxId, CStr(row("FirstName")), CStr(row("LastName")), CStr(row("CompanyName"))}.Where(Function(s) s <> String.Empty))
            ' The Recipient insert takes the BusinessEntity's new Id through last_insert_rowid(),
            ' and the final SELECT returns the Recipient's own new Id. The country is always 'US'.
            Dim sql = "INSERT INTO BusinessEntity (PersNameFirst, PersNameLast, EntityName2, TaxId, IsTaxIdSsn, AddressStreetLine1, AddressStreetLine2, AddressCity, AddressStateOrProvince, AddressPostalCode, AddressCountryCode, Description) " &
                      "VALUES (@First, @Last, @Company, @TaxId, @IsSsn, @Address1, @Address2, @City, @State, @Zip, 'US', @Description); " &
                      "INSERT INTO Recipient (FilerId, RecipientEntityId) VALUES (@FilerId, last_insert_rowid()); SELECT last_insert_rowid();"
            Return CInt(DbUtils.ExecuteSqLiteDataset(Base.DataConnString, sql, {New SQLiteParameter("@First", text("FirstName")), New SQLiteParameter("@Last", text("LastName")),
                New SQLiteParameter("@Company", text("CompanyName")), New SQLiteParameter("@TaxId", taxId), New SQLiteParameter("@IsSsn", If(CStr(row("LastName")) = String.Empty, 0, 1)),
                New SQLiteParameter("@Address1", text("Address1")), New SQLiteParameter("@Address2", text("Address2")), New SQLiteParameter("@City", text("City")),
                New SQLiteParameter("@State", text("State")), New SQLiteParameter("@Zip", text("Zip")), New SQLiteParameter("@Description", description),
                New SQLiteParameter("@FilerId", CurrentFilerVm.Id)}).Tables(0).Rows(0)(0))
        End Function

        ''' <summary>A date column's cell holding Excel's date serial becomes the date as the forms take it (MM/DD/YYYY).</summary>
        Private Shared Function CellText(column As String, value As String) As String
            Dim serial As Double
            value = If(value, String.Empty).Trim()
            ' Only columns whose name contains "Date" or ends with "Dob", and whose cell parses as
            ' a number, are converted. Text already typed as a date fails the parse and comes back
            ' trimmed.
            If (column.Contains("Date") OrElse column.EndsWith("Dob")) AndAlso Double.TryParse(value, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, serial) Then
                ' FromOADate counts days from Excel's base date, and the format drops any time
                ' part of a fractional serial.
                Return Date.FromOADate(serial).ToString("MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture)
            End If
            Return value
        End Function

        Private Shared Function Digits(text As String) As String
            ' Keeps only digit characters; Nothing gives empty text.
            Return New String(If(text, String.Empty).Where(AddressOf Char.IsDigit).ToArray())
        End Function
    End Class
End Namespace
