' PrintTaxFormBase: what the slip-form PrintTax* classes share. Prepare collects one print row per chosen
' recipient from the form's print view, Combined/PrintTotal add the totals form, Print writes them to a
' temporary PDF (PrintTaxForms.RemoveTempPdf removes it) and opens or prints it, SetPrinted marks the rows.
' Each form gives its name, table, print source and boxes ("label=COLUMN,COLUMN|…") as data.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.SQLite
Imports System.Diagnostics
Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports LanraNix.Utilities

Namespace ViewModel
    ''' <summary>
    ''' Prepare, Combine, AddSummary, AddTotal, MaskLast4 and ExtraPrinting only queue or set state.
    ''' Print consumes that state and then clears the queue, masking and extra printing, so one
    ''' instance can run successive print jobs. Running totals are cleared only by AddTotal.
    ''' </summary>
    Public MustInherit Class PrintTaxFormBase
        Protected ReadOnly CurrentMdiHostVm As MdiHostVm
        Private ReadOnly _formName As String, _table As String, _source As String, _boxes As String, _perPage As Integer
        ''' <summary>
        ''' Forms queued for the next Print, in order. A Nothing entry prints as a VOID form.
        ''' </summary>
        Private ReadOnly _rows As New List(Of DataRow)
        ''' <summary>
        ''' Running totals from Combine. They reach the queue only through AddTotal.
        ''' </summary>
        Private _totals As DataRow
        ''' <summary>
        ''' When true, the next Print shows the recipient TIN as its last four characters.
        ''' </summary>
        Private _last4 As Boolean
        ''' <summary>
        ''' Extra-printing choice read by the next Print to add VOID forms.
        ''' </summary>
        Private _extra As String

        Protected Sub New(currentMdiHostVm As MdiHostVm, formName As String, table As String, source As String, boxes As String, perPage As Integer)
            Me.CurrentMdiHostVm = currentMdiHostVm
            _formName = formName : _table = table : _boxes = boxes : _perPage = perPage
            ' The default source joins the form table to its recipient, filer and both business
            ' entities. It aliases the columns to the names Fetch, LeftBlocks and Combine expect
            ' (COMPFEDID, P_*, Filer*, R_*, Rec*). The table name is concatenated into the SQL, so
            ' it must be a plain table name.
            _source = If(source, "(SELECT t.*, Filer.Id AS COMPFEDID, fe.EntityName1 AS P_NAME, fe.EntityName2 AS P_NAME2, fe.TaxId AS FEDERALID,
                fe.AddressStreetLine1 AS P_ADDRLN1, fe.AddressStreetLine2 AS P_ADDRLN2, fe.AddressCity AS FilerCity,
                fe.AddressStateOrProvince AS FilerState, fe.AddressPostalCode AS FilerZip, fe.Phone, re.TaxId AS R_SSN,
                re.EntityName2 AS R_NAME2, re.PersNameFirst AS R_FNAME, re.PersNameMiddle AS R_MNAME, re.PersNameLast AS R_LNAME,
                re.PersNameSuffix AS R_SUFFIX, re.AddressStreetLine1 AS RecAddress1, re.AddressStreetLine2 AS RecAddress2,
                re.AddressCity AS RecCity, re.AddressStateOrProvince AS RecState, re.AddressPostalCode AS RecZip
                FROM " & table & " t JOIN Recipient ON Recipient.Id = t.RecipientId JOIN Filer ON Filer.Id = Recipient.FilerId
                JOIN BusinessEntity fe ON fe.Id = Filer.FilerEntityId JOIN BusinessEntity re ON re.Id = Recipient.RecipientEntityId)")
        End Sub

        ''' <summary>Fills the not-printed and printed lists with the payer's finished forms: column 0 the
        ''' form's Id, column 1 the recipient's name and masked TIN ending in the transaction "00".</summary>
        Protected Sub Populate(filerId As Integer, payees As ListBox, printed As ListBox, sort As String, search As String, filingMethod As Integer)
            ' Only finished forms of the filer are listed. @Method 2 admits every filing method.
            ' Otherwise IsCalviTro, with NULL as 0, must equal it, so 0 picks rows whose
            ' IsCalviTro is NULL or 0. A NULL IsPrinted counts as not printed.
            Dim sql = "SELECT t.Id, re.PersNameFirst, re.PersNameLast, re.EntityName1, re.EntityName2, CAST(re.TaxId AS TEXT) AS TaxId, IFNULL(t.IsPrinted, 0) AS IsPrinted
                FROM " & _table & " t JOIN Recipient r ON r.Id = t.RecipientId JOIN BusinessEntity re ON re.Id = r.RecipientEntityId
                WHERE r.FilerId = @FilerId AND t.IsFinished = 1 AND (@Method = 2 OR IFNULL(t.IsCalviTro, 0) = @Method)"
            Dim data = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, sql,
                {New SQLiteParameter("@FilerId", filerId), New SQLiteParameter("@Method", filingMethod)}).Tables(0)
            ' Index 0 holds not-printed forms and index 1 printed ones. The row's IsPrinted picks
            ' the index.
            Dim lists = {New DataTable(), New DataTable()}
            For Each l In lists
                l.Columns.Add("Id", GetType(String)) : l.Columns.Add("Display", GetType(String)) : l.Columns.Add("SortKey", GetType(String))
            Next
            For Each r As DataRow In data.Rows
                ' A person's name comes first. When first and last names are both blank, the
                ' entity names are used instead.
                Dim name = Trim(r("PersNameFirst").ToString() & " " & r("PersNameLast").ToString())
                If name = "" Then name = Trim(r("EntityName1").ToString() & " " & r("EntityName2").ToString())
                ' The decrypted TIN feeds both the masked display and the default sort key.
                Dim tin = DataEncryption.Decrypt(r("TaxId"))
                Dim display = name & "  " & MaskTin(tin) & "  00"
                ' Rows whose display text does not contain the search, case-insensitively, are
                ' skipped. The display holds only the masked TIN, so only its last four digits are
                ' searchable.
                If search <> "" AndAlso search <> New PrintTaxForms().SearchRecipient AndAlso
                    display.IndexOf(search, StringComparison.OrdinalIgnoreCase) < 0 Then Continue For
                ' Keys compare as strings. "First Name", "Last Name" and "Company Name" pick a
                ' name column, and any other sort uses the decrypted TIN.
                Dim key = If(sort = "First Name", r("PersNameFirst").ToString(), If(sort = "Last Name", r("PersNameLast").ToString(),
                          If(sort = "Company Name", r("EntityName1").ToString(), tin)))
                lists(If(CBool(r("IsPrinted")), 1, 0)).Rows.Add(r("Id").ToString(), display, key)
            Next
            ' Each list binds to its table's sorted view with Id as the value member.
            ' ClearSelected leaves nothing selected after rebinding.
            For Each bind In {Tuple.Create(payees, lists(0)), Tuple.Create(printed, lists(1))}
                bind.Item2.DefaultView.Sort = "SortKey"
                bind.Item1.DataSource = bind.Item2.DefaultView
                bind.Item1.DisplayMember = "Display"
                bind.Item1.ValueMember = "Id"
                bind.Item1.ClearSelected()
            Next
        End Sub

        ''' <summary>Adds the form of row recipId to the next Print; the "99999" void entry adds a VOID form
        ''' and the totals entry nothing (PrintTotal adds that).</summary>
        Protected Sub Prepare(compId As String, recipId As String, trans As String)
            ' Created only to read the void transaction value.
            Dim forms As New PrintTaxForms()
            ' "99999" marks the list's special entries, which have no form row. Only the void
            ' transaction queues a Nothing entry, and any other transaction queues nothing.
            If recipId = "99999" Then
                If trans = forms.ValueOfTransIdForVoid Then _rows.Add(Nothing)
                Return
            End If
            Dim row = Fetch(compId, recipId)
            ' A row of another payer, or a missing Id, queues nothing and raises no error.
            If row IsNot Nothing Then _rows.Add(row)
        End Sub

        Private Function Fetch(compId As String, recipId As String) As DataRow
            ' Both COMPFEDID and Id must match. The PayerTin and RecipientTin text copies are what
            ' LeftBlocks decrypts, and only the first matching row is used.
            Dim t = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "SELECT *, CAST(FEDERALID AS TEXT) AS PayerTin, CAST(R_SSN AS TEXT) AS RecipientTin FROM " & _source & " WHERE COMPFEDID = @CompId AND Id = @Id",
                {New SQLiteParameter("@CompId", compId), New SQLiteParameter("@Id", recipId)}).Tables(0)
            Return If(t.Rows.Count = 0, Nothing, t.Rows(0))
        End Function

        ''' <summary>Adds the rows of a summary form's print SQL (columns P_NAME ..., FEDERALID) to the next Print.</summary>
        Protected Function AddSummary(sql As String, ParamArray parameters As SQLiteParameter()) As DataTable
            ' The trailing semicolon is trimmed because the query is wrapped as a subquery. These
            ' rows have no RecipientTin column, so LeftBlocks prints no recipient block for them.
            Dim t = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "SELECT *, CAST(FEDERALID AS TEXT) AS PayerTin FROM (" & sql.Trim().TrimEnd(";"c) & ")", parameters).Tables(0)
            ' Appended after whatever is already queued, in query order.
            _rows.AddRange(t.Rows.Cast(Of DataRow)())
            Return t
        End Function

        ''' <summary>Sums the amounts of row recipId into the totals form.</summary>
        Protected Sub Combine(compId As String, recipId As String, trans As String)
            If recipId = "99999" Then Return
            Dim row = Fetch(compId, recipId)
            If row Is Nothing Then Return
            ' The first row seeds the totals with a cloned schema and copies the payer fields, so
            ' the totals form keeps the payer block. RecipientTin stays DBNull, which makes
            ' LeftBlocks print "TOTALS".
            If _totals Is Nothing Then
                _totals = row.Table.Clone().NewRow()
                For Each c As DataColumn In row.Table.Columns
                    If c.ColumnName.StartsWith("P_") OrElse c.ColumnName.StartsWith("Filer") OrElse c.ColumnName = "PayerTin" OrElse c.ColumnName = "Phone" Then _totals(c.ColumnName) = row(c)
                Next
            End If
            ' Only Decimal and Double columns add, and DBNull values are skipped. For example,
            ' values 100.50 and 200 give 300.50, while dates and flags on the totals form stay
            ' blank.
            For Each c As DataColumn In row.Table.Columns
                If (c.DataType Is GetType(Decimal) OrElse c.DataType Is GetType(Double)) AndAlso Not IsDBNull(row(c)) Then
                    _totals(c.ColumnName) = If(IsDBNull(_totals(c.ColumnName)), 0D, CDec(_totals(c.ColumnName))) + CDec(row(c))
                End If
            Next
        End Sub

        Protected Sub AddTotal()
            ' Clearing after queuing means a later Combine starts a fresh total.
            If _totals IsNot Nothing Then _rows.Add(_totals)
            _totals = Nothing
        End Sub

        Protected Sub MaskLast4()
            _last4 = True
        End Sub

        Protected Sub ExtraPrinting(addPrint As String)
            _extra = addPrint
        End Sub

        ''' <summary>Writes the prepared forms under the copy to a temporary PDF, then opens it ("View") or
        ''' sends it to the default printer; the prepared forms, masking and extra printing are then cleared. Continuous
        ''' forms (yearWidth 2 or 4) print the calendar year with that many digits.</summary>
        Protected Sub Print(output As String, copy As String, twipUpDown As String, twipLeftRight As String, printType As String, Optional landscape As Boolean = False, Optional yearWidth As Integer = 0)
            ' The loop works on a copy, so the VOID entries added below never enter _rows.
            Dim rows = New List(Of DataRow)(_rows)
            If _extra IsNot Nothing Then
                ' Contains and StartsWith are case-sensitive here. "Void And …" gives two VOID
                ' forms, "Void…" gives one, and other text gives none.
                For i = 1 To If(_extra.Contains("And"), 2, If(_extra.StartsWith("Void"), 1, 0)) : rows.Add(Nothing) : Next
            End If
            ' A Nothing printType counts as not laser.
            Dim laser = printType IsNot Nothing AndAlso printType.StartsWith("Laser")
            Try
                Dim path = PrintTaxForms.NewTempPdf(_formName & "_" & copy)
                ' Val reads the leading number of each offset string, so "120abc" gives 120 and
                ' non-numeric text gives 0.
                Dim pdf As New TaxFormPdf(path, _perPage, laser, CSng(Val(twipUpDown)), CSng(Val(twipLeftRight)), landscape)
                For Each row In rows
                    If row Is Nothing Then
                        pdf.AddForm("Form " & _formName, "Copy " & copy, New List(Of KeyValuePair(Of String, String)) From {Pair("", "VOID")}, New List(Of KeyValuePair(Of String, String)))
                    Else
                        Dim boxes = BoxesOf(row)
                        ' The year box goes first. For example, yearWidth 2 takes the last two
                        ' characters of SoftwareTaxYear.
                        If yearWidth > 0 Then boxes.Insert(0, Pair("For calendar year", Right(BaseVm.SoftwareTaxYear, yearWidth)))
                        pdf.AddForm("Form " & _formName, "Copy " & copy, LeftBlocks(row), boxes)
                    End If
                Next
                ' The PDF is closed before Output so the file is complete when it is opened or
                ' printed.
                pdf.Close()
                PrintTaxForms.Output(output, path)
            Finally
                ' This runs even on failure, so queued forms never leak into the next Print.
                ' Running totals are left alone.
                _rows.Clear() : _last4 = False : _extra = Nothing
            End Try
        End Sub

        Private Function LeftBlocks(row As DataRow) As List(Of KeyValuePair(Of String, String))
            Dim blocks As New List(Of KeyValuePair(Of String, String)) From {
                Pair("PAYER'S name, street address, city or town, state or province, country, ZIP and telephone no.",
                     Join(vbLf, Text(row, "P_NAME"), Text(row, "P_NAME2"), Text(row, "P_ADDRLN1"),
                          Join(" ", Text(row, "FilerCity"), Text(row, "FilerState"), Text(row, "FilerZip")), Text(row, "Phone"))),
                Pair("PAYER'S TIN", FormatTin(DataEncryption.Decrypt(row("PayerTin")), False))}
            ' There are three cases. Without a RecipientTin column, as in AddSummary rows, no
            ' recipient block is printed. With a value, the TIN, name and address are printed.
            ' DBNull, as in the Combine totals, prints "TOTALS".
            If Not row.Table.Columns.Contains("RecipientTin") Then
            ElseIf Not IsDBNull(row("RecipientTin")) Then
                Dim tin = DataEncryption.Decrypt(row("RecipientTin"))
                ' Masking gives "***-**-" plus the last four characters. Otherwise a 9-character
                ' TIN prints as ddd-dd-dddd.
                blocks.Add(Pair("RECIPIENT'S TIN", If(_last4, MaskTin(tin), FormatTin(tin, True))))
                blocks.Add(Pair("RECIPIENT'S name", Join(" ", Text(row, "R_FNAME"), Text(row, "R_MNAME"), Text(row, "R_LNAME"), Text(row, "R_SUFFIX"), Text(row, "R_NAME2"))))
                blocks.Add(Pair("Street address", Join(" ", Text(row, "RecAddress1"), Text(row, "RecAddress2"))))
                blocks.Add(Pair("City or town, state or province, country, and ZIP", Join(" ", Text(row, "RecCity"), Text(row, "RecState"), Text(row, "RecZip"))))
            Else
                blocks.Add(Pair("RECIPIENT'S name", "TOTALS"))
            End If
            ' The account number appears only when the source has an ACCT_NO column.
            If row.Table.Columns.Contains("ACCT_NO") Then blocks.Add(Pair("Account number", Text(row, "ACCT_NO")))
            Return blocks
        End Function

        ''' <summary>The form's boxes from its data: each "label=COLUMN,COLUMN" gives a box whose value joins
        ''' the columns' texts.</summary>
        Protected Overridable Function BoxesOf(row As DataRow) As List(Of KeyValuePair(Of String, String))
            ' The fallback keeps column order. "Amt" is stripped from labels, so AmtTaxable
            ' becomes "Taxable", and Is* columns keep their names unless listed in NotBoxes.
            If _boxes = "" Then
                Return row.Table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).
                    Where(Function(c) c.StartsWith("Amt") OrElse (c.StartsWith("Is") AndAlso Not NotBoxes.Contains(c))).
                    Select(Function(c) Pair(If(c.StartsWith("Amt"), c.Substring(3), c), Text(row, c))).ToList()
            End If
            ' Each entry must contain "=", or b(1) throws. Columns missing from the row print
            ' blank, and blank parts are dropped from the joined value.
            Return _boxes.Split("|"c).Select(Function(b) b.Split("="c)).
                Select(Function(b) Pair(b(0), Join(" ", b(1).Split(","c).Select(Function(c) Text(row, c)).ToArray()))).ToList()
        End Function

        Private Shared ReadOnly NotBoxes As String() = {"IsVoid", "IsCorrected", "IsPrinted", "IsFinished", "IsCalviTro", "IsStateFiling1", "IsStateFiling2"}

        ''' <summary>The 1095 forms' covered individuals, lines first to last (columns L&lt;n&gt;_…, Is&lt;n&gt;&lt;month&gt;): one box per
        ''' named person, with "All 12 months" or the months covered.</summary>
        Protected Shared Function WithCoveredIndividuals(boxes As List(Of KeyValuePair(Of String, String)), row As DataRow, first As Integer, last As Integer) As List(Of KeyValuePair(Of String, String))
            ' These names must match the column suffixes exactly, as in Is3April and Is3Jan.
            Dim months = {"Jan", "Feb", "Mar", "April", "May", "June", "July", "Aug", "Sep", "Oct", "Nov", "Dec"}
            For n = first To last
                Dim l = "L" & n & "_"
                Dim name = Join(" ", Text(row, l & "FirstName"), Text(row, l & "MI"), Text(row, l & "LastName"), Text(row, l & "Suffix"))
                ' Lines with no name part print no box.
                If name = "" Then Continue For
                ' An "X" in Is<n>AllMonths wins. Otherwise the marked months are listed, so Is2Jan
                ' and Is2Feb true give "Jan Feb".
                Dim covered = If(Text(row, "Is" & n & "AllMonths") = "X", "All 12 months",
                                 Join(" ", months.Where(Function(m) Text(row, "Is" & n & m) = "X").ToArray()))
                boxes.Add(Pair(n & " Covered individual, TIN, date of birth, months of coverage",
                               Join("  ", name, Text(row, l & "TIN"), Text(row, l & "Dob"), covered)))
            Next
            Return boxes
        End Function

        Protected Shared Function Pair(label As String, value As String) As KeyValuePair(Of String, String)
            Return New KeyValuePair(Of String, String)(label, value)
        End Function

        Protected Shared Function Text(row As DataRow, column As String) As String
            ' A missing column or DBNull gives "", so callers can name columns that a form may
            ' lack.
            If Not row.Table.Columns.Contains(column) OrElse IsDBNull(row(column)) Then Return ""
            Dim v = row(column)
            ' True prints "X" and false prints blank.
            If TypeOf v Is Boolean Then Return If(CBool(v), "X", "")
            ' Zero prints blank, and other numbers get two decimals with grouping, so 1234.5 gives
            ' "1,234.50".
            If TypeOf v Is Decimal OrElse TypeOf v Is Double Then Return If(CDec(v) = 0, "", CDec(v).ToString("#,##0.00"))
            Return v.ToString().Trim()
        End Function

        Protected Shared Function Join(separator As String, ParamArray parts As String()) As String
            ' Empty parts are dropped, so no separators double up: "A", "" and "B" joined by a
            ' space give "A B".
            Return String.Join(separator, parts.Where(Function(p) p <> ""))
        End Function

        Protected Shared Function MaskTin(tin As String) As String
            ' "123456789" gives "***-**-6789". A TIN of four or fewer characters follows the mask
            ' whole.
            Return "***-**-" & If(tin.Length > 4, tin.Substring(tin.Length - 4), tin)
        End Function

        Private Shared Function FormatTin(tin As String, ssn As Boolean) As String
            ' Only 9-character TINs are formatted. An SSN splits 3-2-4, otherwise it splits 2-7 as
            ' an EIN. Any other length is returned unchanged.
            If tin.Length <> 9 Then Return tin
            Return If(ssn, tin.Substring(0, 3) & "-" & tin.Substring(3, 2) & "-" & tin.Substring(5), tin.Substring(0, 2) & "-" & tin.Substring(2))
        End Function

        ''' <summary>Opens ("View") or prints the form's IRS instruction PDF from the program's Instructions folder; a missing file gets OpenSite's message.</summary>
        Protected Shared Sub PrintInstructions(output As String, fileName As String)
            ' The path is relative to the application base directory, not the working directory.
            Dim pdf = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Instructions", fileName)
            If File.Exists(pdf) Then PrintTaxForms.Output(output, pdf) Else WebApiCall.OpenSite(pdf)
        End Sub

        ''' <summary>Marks the form row recipId printed or not printed.</summary>
        Protected Sub SetPrinted(recipId As String, printed As Boolean)
            ' The "99999" special entries have no row to update.
            If recipId = "99999" Then Return
            ' The form row is updated by its Id, and Populate's IsPrinted split then moves it
            ' between the lists.
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "UPDATE " & _table & " SET IsPrinted = @Printed WHERE Id = @Id",
                {New SQLiteParameter("@Printed", printed), New SQLiteParameter("@Id", recipId)})
        End Sub
    End Class
End Namespace
