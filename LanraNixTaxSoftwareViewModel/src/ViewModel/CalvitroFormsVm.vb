' CalvitroFormsVm: the forms to e-file (or payers/recipients to export), their transmission to the partner API and the
' status read back, which marks the forms e-filed (IsCalviTro) in the program's database.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel
    ''' <summary>
    ''' Rows are collected into TableList or TableListFor94C, turned into dictionaries by
    ''' PrepareTaxData, and sent through Update. Call ResetDataTable first, since TableList and
    ''' TableListFor94C start as Nothing.
    ''' </summary>
    Public Class CalvitroFormsVm
        Private Const Received As String = "Received"
        Private Const PayersRecipients As String = "Payers_Recipients"
        ''' <summary>
        ''' Maps a form type to its table; a type not listed here throws KeyNotFoundException in the
        ''' queries that use it, and Transmit marks no table for it.
        ''' </summary>
        Private Shared ReadOnly FormTables As New Dictionary(Of String, String) From {
            {"W-2", "IrsFormDataW2"}, {"1099-MISC", "IrsFormData1099Misc"}, {"1099-NEC", "IrsFormData1099Nec"},
            {"1099-DIV", "IrsFormData1099Div"}, {"1099-INT", "IrsFormData1099Int"}, {"1099-B", "IrsFormData1099b"},
            {"1099-C", "IrsFormData1099C"}, {"1099-R", "IrsFormData1099R"}, {"1099-S", "IrsFormData1099S"},
            {"1098", "IrsFormData1098"}, {"1098-T", "IrsFormData1098T"}, {"1095-B", "IrsFormData1095B"}, {"1095-C", "IrsFormData1095C"}}
        Private _forms As New List(Of Object)
        ''' <summary>
        ''' The last filing status read by Transmit; it returns to "False" after a failed Update.
        ''' </summary>
        Private _status As String = "False"

        Public Property BaseUrl As String

        Public Property CalvitroResult As String

        Public ReadOnly Property CalvitroStatus As String
            Get
                Return _status
            End Get
        End Property

        Public Property CdSoftware As String

        Public Sub CollectRecipientsOfPayerToExport(payer As String)
            ' The QueryBuilder SQL is wrapped by ExportColumns, so the export row carries PFIN and
            ' RFIN as the stored text.
            TableList.Add(Query(ExportColumns(QueryBuilder.CollectRecipientsOfPayerToExport(CInt(payer)))))
        End Sub

        Public Sub CollectRecipientsToExport(recipient As String)
            TableList.Add(Query(ExportColumns(QueryBuilder.CollectRecipientsToExport(CInt(recipient)))))
        End Sub

        Public Sub Get1094CByFiler(formType As String, payer As String, corrected As Integer)
            ' These rows go to the separate 1094-C list, which PrepareTaxData reads for "1094-C".
            TableListFor94C.Add(Query("SELECT * FROM IrsFormData1094C WHERE FilerId = @filer AND IsCorrected = @corrected;",
                                      New SQLiteParameter("@filer", payer), New SQLiteParameter("@corrected", corrected)))
        End Sub

        ''' <summary>The recipients of a payer with forms of this type, e-filed (1) or not (0): fid and "TIN-name".</summary>
        Public Function GetEmployeeByFormType(form As String, efiled As Integer, payer As String, text As String) As Object
            ' Void and corrected forms are left out, and GROUP BY gives one row per recipient
            ' however many forms it has.
            Dim recipients = Query($"SELECT r.Id AS fid, CAST(bus.TaxId AS TEXT) AS TaxId, bus.PersNameFirst, bus.PersNameMiddle, bus.PersNameLast, bus.EntityName2
                FROM Recipient r INNER JOIN {FormTables(form)} frm ON frm.RecipientId = r.Id
                INNER JOIN BusinessEntity bus ON bus.Id = r.RecipientEntityId
                WHERE r.FilerId = @filer AND frm.IsVoid = 0 AND frm.IsCorrected = 0 AND frm.IsCalviTro = @efiled GROUP BY r.Id;",
                New SQLiteParameter("@filer", payer), New SQLiteParameter("@efiled", efiled))
            recipients.Columns.Add("TIN")
            recipients.Columns.Add("TaxIdAndEntityName")
            For Each row As DataRow In recipients.Rows
                row("TIN") = DataEncryption.Decrypt(row("TaxId"))
                ' Entries read as the TIN, "-", then the company name when there is no last name,
                ' or else the first, middle and last names; for "Ann", "", "Lee", Trim drops the
                ' middle blank and gives "Ann Lee".
                row("TaxIdAndEntityName") = row("TIN") & "-" & If(String.IsNullOrEmpty(row("PersNameLast").ToString()), row("EntityName2").ToString(),
                    Trim(row("PersNameFirst") & " " & row("PersNameMiddle")) & " " & row("PersNameLast"))
            Next
            Dim sortColumns As New Dictionary(Of String, String) From {{"First Name", "PersNameFirst"}, {"Last Name", "PersNameLast"}, {"Company Name", "EntityName2"}}
            ' "First Name", "Last Name" and "Company Name" each pick their column, and any other
            ' text sorts by decrypted TIN; ToTable returns the rows in that order.
            recipients.DefaultView.Sort = If(sortColumns.ContainsKey(text), sortColumns(text), "TIN")
            Return recipients.DefaultView.ToTable()
        End Function

        ''' <summary>The payer's recipients to export (0) or exported (1); the stored TIN that starts each line is shown decrypted.</summary>
        Public Function GetEmployeeToExport(isExport As Integer, payer As String, sort As String) As Object
            Dim employees = Query(QueryBuilder.GetEmployeeToExport(CInt(payer), isExport, sort))
            For Each row As DataRow In employees.Rows
                ' Splits at the first "-" only, so a name containing "-" keeps it; the part before
                ' it is the stored TIN, which is decrypted.
                Dim parts = row("TaxIdAndEntityName").ToString().Split({"-"c}, 2)
                row("TaxIdAndEntityName") = DataEncryption.Decrypt(parts(0)) & "-" & parts.Last()
            Next
            Return employees
        End Function

        Public Function GetFilerByFormType(form As String, isCalvitro As Integer) As DataTable
            Return Query(QueryBuilder.GetPayerByFormType(form, isCalvitro))
        End Function

        Public Function GetPayersToExport(isExport As Integer) As DataTable
            Return Query(QueryBuilder.GetPayersToExport(isExport))
        End Function

        Public Sub GetRecipientsOfPayersToExport(payer As String, isExport As Integer)
            TableList.Add(Query(QueryBuilder.GetRecipientsOfPayersToExport(CInt(payer), isExport)))
        End Sub

        Public Sub GetRecipientToExport(recipient As String)
            ' Runs the same query as CollectRecipientsToExport but without the ExportColumns
            ' wrapper.
            TableList.Add(Query(QueryBuilder.CollectRecipientsToExport(CInt(recipient))))
        End Sub

        Public Sub GetSinglePayerToExport(payer As String, isExport As Integer)
            TableList.Add(Query(QueryBuilder.GetSinglePayerToExport(CInt(payer), isExport)))
        End Sub

        ''' <summary>All forms of this type of a payer's recipients, e-filed (1) or not (0).</summary>
        Public Sub GetTaxDataByFiler(form As String, payer As String, efiled As Integer)
            ' TaxDataQuery ends inside its WHERE clause, so these conditions are appended with
            ' AND.
            TableList.Add(Query(TaxDataQuery(form) & " AND r.FilerId = @filer AND frm.IsCalviTro = @efiled;",
                                New SQLiteParameter("@filer", payer), New SQLiteParameter("@efiled", efiled)))
        End Sub

        Public Sub GetTaxDataByRecipient(form As String, recipient As String)
            TableList.Add(Query(TaxDataQuery(form) & " AND r.Id = @recipient;", New SQLiteParameter("@recipient", recipient)))
        End Sub

        Public Property Is1095C As Boolean

        Public Property Oldpayer As String

        Public Property PartnerSite As String

        ''' <summary>Turns the collected rows into the forms to send: 1095-C and 1094-C into their shared lists.</summary>
        Public Sub PrepareTaxData(form As String)
            ' 1095-C and 1094-C rows go to the Shared result lists and all other forms to this
            ' instance's list; 1094-C rows are read from TableListFor94C. Calling it twice for the
            ' same rows adds them twice.
            Dim target = Payload(form)
            For Each table As DataTable In If(form = "1094-C", TableListFor94C, TableList)
                For Each row As DataRow In table.Rows
                    target.Add(RowValues(row))
                Next
            Next
        End Sub

        Public Sub Reset(tableList As List(Of DataTable), form As String, payer As String)
            For Each table As DataTable In tableList
                For Each row As DataRow In table.Rows
                    ' Passes 0, 0 for each row's Id, where Transmit passes 1, 0 for a received
                    ' form.
                    Execute(QueryBuilder.UpdateFormToCalvitro(form, CInt(row("Id")), 0, 0))
                Next
            Next
        End Sub

        Public Sub ResetDataTable(form As String)
            ' The Shared Result1094C and Result1095C lists are not cleared here.
            TableList = New List(Of DataTable)
            TableListFor94C = New List(Of DataTable)
            _forms = New List(Of Object)
        End Sub

        Public Sub ResetExport(tableList As List(Of DataTable))
            For Each table As DataTable In tableList
                For Each row As DataRow In table.Rows
                    ' Undoes what Transmit does for an exported row: the export mark goes back to
                    ' 0 and its temporary export data is deleted.
                    Execute(QueryBuilder.UpdateBusinessEntityExport(CInt(row("Id")), 0))
                    Execute(QueryBuilder.DeleteTempExportData(CInt(row("Id"))))
                Next
            Next
        End Sub

        Public Shared Property Result1094C As List(Of Object)

        Public Shared Property Result1095C As List(Of Object)

        Public Property SelectedItem As String

        Public Property SelectedValue As String

        Public ReadOnly Property SessionExpired As Boolean
            Get
                Return WebApiCall.SessionExpired
            End Get
        End Property

        Public Property TableList As List(Of DataTable)

        Public Property TableListFor94C As List(Of DataTable)

        ''' <summary>Sends the prepared forms (and the automatic 1094-C of 1095-Cs), reads each one's status back and marks
        ''' the received ones e-filed; for the export, marks payers and recipients exported. CalvitroResult ends Completed or Error.</summary>
        Public Function Update() As Object
            ' Any exception stops the sending and ends in "Error"; forms marked before the failure
            ' stay marked, because Transmit marks each one as soon as its status is read.
            Try
                CalvitroResult = "Sending " & SelectedItem & " . . ."
                ' The payer/recipient export builds its rows straight from TableList. The forms
                ' use the list that PrepareTaxData filled for SelectedItem, so PrepareTaxData must
                ' run first with the same form type.
                If SelectedItem = PayersRecipients Then
                    Dim rows As New List(Of Object)
                    For Each table As DataTable In TableList
                        For Each row As DataRow In table.Rows
                            rows.Add(RowValues(row))
                        Next
                    Next
                    Transmit(PayersRecipients, rows)
                Else
                    Transmit(SelectedItem, Payload(SelectedItem))
                    ' The 1094-C list is sent after the 1095-Cs, and only when Is1095C is set and
                    ' the list has rows.
                    If Is1095C AndAlso Result1094C IsNot Nothing AndAlso Result1094C.Count > 0 Then Transmit("1094-C", Result1094C)
                End If
                CalvitroResult = "Completed"
            Catch ex As Exception
                _status = "False"
                CalvitroResult = "Error"
            End Try
            Return CalvitroResult
        End Function

        Public Sub UpdateOptionToCalvitro(answer As String)
            Execute("UPDATE Preparer SET OptionToCalvitro = @option;", New SQLiteParameter("@option", answer))
        End Sub

        Public Sub Wait(milliseconds As Integer)
            ' Blocks the calling thread for the given time.
            Threading.Thread.Sleep(milliseconds)
        End Sub

        Private Sub Transmit(formType As String, forms As List(Of Object))
            ' An empty list makes no call.
            If forms.Count = 0 Then Return
            ' Each returned id is paired with the form at the same position, and the loop runs
            ' over the ids.
            Dim ids = WebApiCall.SubmitForms(BaseUrl, formType, forms)
            For index As Integer = 0 To ids.Count - 1
                _status = WebApiCall.FilingStatus(BaseUrl, ids(index))
                ' Only a "Received" status marks anything; the status of the last form read stays
                ' in CalvitroStatus.
                If _status <> Received Then Continue For
                Dim form = CType(forms(index), Dictionary(Of String, Object))
                If formType = PayersRecipients Then
                    ' Both the recipient entity (Id) and the payer entity (PId) are marked
                    ' exported, and the row is recorded in TempExportPayer, which ResetExport
                    ' deletes again.
                    Execute(QueryBuilder.UpdateBusinessEntityExport(CInt(form("Id")), 1))
                    Execute(QueryBuilder.UpdateBusinessEntityExport(CInt(form("PId")), 1))
                    ' Value gives Nothing for keys that RowValues left out because the column was
                    ' NULL.
                    Execute("INSERT INTO TempExportPayer (PId, Id, PFIN, PName, RFIN, RName1, RName2) VALUES (@pid, @id, @pfin, @pname, @rfin, @rname1, @rname2);",
                            New SQLiteParameter("@pid", form("PId")), New SQLiteParameter("@id", form("Id")), New SQLiteParameter("@pfin", Value(form, "PFIN")),
                            New SQLiteParameter("@pname", Value(form, "PName")), New SQLiteParameter("@rfin", Value(form, "RFIN")),
                            New SQLiteParameter("@rname1", Value(form, "RName1")), New SQLiteParameter("@rname2", Value(form, "RName2")))
                ElseIf FormTables.ContainsKey(formType) Then
                    ' Marks the form e-filed; 1094-C is not in FormTables, so its forms get a
                    ' status read but no mark.
                    Execute(QueryBuilder.UpdateFormToCalvitro(formType, CInt(form("Id")), 1, 0))
                End If
            Next
        End Sub

        Private Function Payload(form As String) As List(Of Object)
            If form = "1095-C" Then
                ' Created on first use and kept Shared across instances.
                If Result1095C Is Nothing Then Result1095C = New List(Of Object)
                Return Result1095C
            ElseIf form = "1094-C" Then
                If Result1094C Is Nothing Then Result1094C = New List(Of Object)
                Return Result1094C
            End If
            Return _forms
        End Function

        Private Shared Function RowValues(row As DataRow) As Dictionary(Of String, Object)
            Dim values As New Dictionary(Of String, Object)
            For Each column As DataColumn In row.Table.Columns
                ' NULL columns are left out of the dictionary rather than stored.
                If IsDBNull(row(column)) Then Continue For
                ' Columns ending in "TaxId" (TaxId, PayerTaxId, RecipientTaxId), PFIN and RFIN
                ' hold stored encrypted text and are sent decrypted.
                Dim isTaxId = column.ColumnName.EndsWith("TaxId") OrElse column.ColumnName = "PFIN" OrElse column.ColumnName = "RFIN"
                values(column.ColumnName) = If(isTaxId, DataEncryption.Decrypt(row(column)), row(column))
            Next
            Return values
        End Function

        Private Shared Function Value(values As Dictionary(Of String, Object), key As String) As Object
            Return If(values.ContainsKey(key), values(key), Nothing)
        End Function

        ''' <summary>The columns of a payer/recipient export row, TINs read as the stored (encrypted) text.</summary>
        Private Shared Function ExportColumns(sql As String) As String
            ' Wraps any query as a subquery that returns the fixed export columns.
            Return "SELECT Id, PId, FormType, CAST(PFIN AS TEXT) AS PFIN, PName, CAST(RFIN AS TEXT) AS RFIN, RName1, RName2 FROM (" & sql & ")"
        End Function

        Private Shared Function TaxDataQuery(form As String) As String
            ' Joins each form to its recipient and payer entities, with names and TINs as text,
            ' and leaves out void and corrected forms. The WHERE clause is left open for the
            ' caller's AND conditions and closing semicolon.
            Return $"SELECT frm.*, r.FilerId, pbus.EntityName1 AS PayerName, CAST(pbus.TaxId AS TEXT) AS PayerTaxId,
                rbus.PersNameFirst AS RecipientFirstName, rbus.PersNameLast AS RecipientLastName, rbus.EntityName2 AS RecipientCompany, CAST(rbus.TaxId AS TEXT) AS RecipientTaxId
                FROM {FormTables(form)} frm INNER JOIN Recipient r ON r.Id = frm.RecipientId
                INNER JOIN BusinessEntity rbus ON rbus.Id = r.RecipientEntityId
                INNER JOIN Filer f ON f.Id = r.FilerId INNER JOIN BusinessEntity pbus ON pbus.Id = f.FilerEntityId
                WHERE frm.IsVoid = 0 AND frm.IsCorrected = 0"
        End Function

        Private Shared Function Query(sql As String, ParamArray parameters As SQLiteParameter()) As DataTable
            ' Query and Execute both run against the program's database.
            Return DbUtils.ExecuteSqLiteDataset(Base.DataConnString, sql, parameters).Tables(0)
        End Function

        Private Shared Sub Execute(sql As String, ParamArray parameters As SQLiteParameter())
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, sql, parameters)
        End Sub
    End Class
End Namespace
