Imports System.Data.SQLite
Imports System.Windows.Forms
Imports DocumentFormat.OpenXml.Packaging
Imports DocumentFormat.OpenXml.Spreadsheet

''' <summary>Import ▸ Excel: workbooks made from the template import their good rows into the forms lists and their refused rows into the error list.</summary>
Public Class ExcelImportTests

    ' form text, import VM, forms list (-1: the recipients list), the boxes of the good rows, of the bad row, and its message
    ' (1099-NEC and W-2 go through ExcelImport's Import button in the next test)
    Public Shared ReadOnly Property Families As New TheoryData(Of String, Type, Integer, String, String, String) From {
        {"Recipients List", GetType(ExcelImportRecipient), -1, "", "LastName=", "The recipient's last name or company name is required."},
        {"W-2C", GetType(ExcelImportW2CVm), IrsFormType.W2C, "WagesReported=1000;WagesCorrect=1200", "WagesReported=1000;WagesCorrect=1000", "Nothing is corrected: every correct value equals the previously reported one."},
        {"1098-E", GetType(ExcelImport1098EVm), IrsFormType.F1098E, "AmtLoanInterest=600.00", "AmtLoanInterest=", "Box 1 (student loan interest) is required."},
        {"5498", GetType(ExcelImport5498Vm), IrsFormType.F5498, "AmtIraContributions=6000.00", "AmtIraContributions=x", "AmtIraContributions must be an amount of zero or more."},
        {"1095-B", GetType(ExcelImport1095Bvm), IrsFormType.F1095B, "OriginCoverage=B;l17FirstName=Kim;l17LastName=Lee;is17AllMonths=TRUE", "l17Tin=123456789", "Line 17: the covered individual's first and last name are required."},
        {"1095-C", GetType(ExcelImport1095Cvm), IrsFormType.F1095C, "CoverageAllMonths=1E;ContributionAllMonths=100.00", "TaxId=12", "The recipient's TIN must have 9 digits."}}

    ''' <summary>
    ''' The theory runs once per Families row. Each workbook gets three rows: two with the good
    ''' boxes and one with the bad. The test then checks the import counts, where the good rows went
    ''' and what the error list shows.
    ''' </summary>
    <Theory, MemberData(NameOf(Families))>
    Public Sub Workbook_ImportsTwoGoodRows_AndListsTheBadOne(formText As String, vmType As Type, form As Integer, good As String, bad As String, message As String)
        Using db = ExcelImportDb.Create()
            ' Workbook gives row i to the i-th person, so Ann Lee and Bob Ray get the good boxes
            ' and Cy Moe gets the bad ones. The error list should therefore hold only Cy's row.
            Dim book = ExcelImportDb.Workbook(formText, good, good, bad)
            ' adding:=False makes Import call DeleteData once the file is accepted, so the payer's
            ' earlier data is overwritten.
            Dim result = ExcelImportDb.Import(vmType, book, adding:=False)
            ' Imported is the row count of dtExcel after the refused rows are removed from it, and
            ' Errors is the row count GetImportErrorData read. Three rows should split into 2 and
            ' 1.
            Assert.Equal({2, 1}, {result.Imported, result.Errors})

            If form < 0 Then
                ' The recipients list has no forms table, so it is checked directly in Recipient.
                ' The two good rows became recipients of Filer 1, and the row whose LastName is
                ' blank did not.
                Assert.Equal(2L, db.Query("SELECT COUNT(*) FROM Recipient WHERE FilerId = 1").Rows(0)(0))
            Else
                Dim ready As New DataGridView
                ' Call New lets VB invoke a method on a new object without naming it. This fills
                ' the ready list of payer 1, passing filing method 2.
                Call New DataListVm(Nothing, CType(form, IrsFormType)).PopulateFilledRecipients(1, ready, 2, Nothing)
                ' Only Lee and Ray are listed, in that order: the forms of the two good rows,
                ' without Moe's refused row.
                Assert.Equal({"Lee", "Ray"}, CType(ready.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("RecipientLastName"))))
            End If

            ' The view assembly is reached through the public DbUpdate type, and PayeesErr is
            ' created from it by name with a fresh MdiHostVm.
            Using errorList As Form = Activator.CreateInstance(GetType(LanraNix.TaxSoftware.View.DbUpdate).Assembly.GetType("LanraNix.TaxSoftware.View.PayeesErr"), New MdiHostVm())
                errorList.Show()
                ' DoEvents lets queued window messages run, so the form finishes showing before
                ' its controls are read.
                Application.DoEvents()
                Dim grid As DataGridView = Ui.Member(errorList, "dgvErrors")
                ' The list combo must show the family's form text, so the errors listed belong to
                ' the list just imported.
                Assert.Equal(formText, CType(Ui.Member(errorList, "cboList"), ComboBox).Text)
                ' Exactly one refused row, Cy's, and its ValidationError cell must carry the
                ' family's message.
                Assert.Equal(1, grid.Rows.Count)
                Assert.Equal(message, grid.Rows(0).Cells("ValidationError").Value.ToString().Trim())
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' These two families go through the real form's Import button instead of ExcelImportDb.Import,
    ''' with ImportDialogs answering the dialogs the click opens.
    ''' </summary>
    <Theory, InlineData("1099-NEC", IrsFormType.F1099Nec, "NonEmployeeCompensation=2,500.00", "NonEmployeeCompensation=12a"),
        InlineData("W-2", IrsFormType.W2, "Wages=50000.00;FedTax=4000.00", "Wages=-5")>
    Public Sub ImportButton_OverwritesWithTheGoodRows_AndSavesTheBadOneToTheErrorList(formText As String, form As IrsFormType, good As String, bad As String)
        ' ImportDialogs starts its timer here, before the form opens, so the file dialog the
        ' Import button shows receives the three-row workbook's path.
        Using db = ExcelImportDb.Create(), dialogs As New ImportDialogs(ExcelImportDb.Workbook(formText, good, good, bad))
            Dim host As New MdiHostVm()
            ' The host loads its payers before the import form is built on it.
            host.GetFilers()
            Using import As Form = Activator.CreateInstance(GetType(LanraNix.TaxSoftware.View.DbUpdate).Assembly.GetType("LanraNix.TaxSoftware.View.ExcelImport"), host, Nothing)
                import.Show()
                Application.DoEvents()
                Dim forms As ComboBox = Ui.Member(import, "cboTaxForm")
                forms.Items.Add(formText) ' as TaxFormList lists it once the software is registered
                ' Setting SelectedIndex raises the combo's selection event, which is the step the
                ' W-2 test below relies on to get _vm set.
                forms.SelectedIndex = 0
                ' Three, matching the three rows the workbook holds.
                CType(Ui.Member(import, "txtExcelRecordCount"), TextBox).Text = "3"
                ' The click handler is private, so Ui.Run calls it by reflection with a null
                ' sender. Its modal dialogs are answered on ImportDialogs' timer while they pump
                ' messages.
                Ui.Run(import, "CmdImport_Click", Nothing, EventArgs.Empty)
                ' After a successful import the status label reads the form's name with a leading
                ' space.
                Assert.Equal(" " & formText & " file is imported.", CType(Ui.Member(import, "lbPanel"), Label).Text)
            End Using
            Dim ready As New DataGridView
            ' Overwrite was answered, so only the forms of the two good rows remain for payer 1.
            Call New DataListVm(Nothing, form).PopulateFilledRecipients(1, ready, 2, Nothing)
            Assert.Equal(2, CType(ready.DataSource, DataTable).Rows.Count)
            ' Distinct keeps the first-seen order, so the three titles must first appear in this
            ' order. The file dialog is never recorded, because ImportDialogs handles it before
            ' Titles.Add.
            Assert.Equal({"Tax Forms Import", "Import Data", "Errors Found"}, dialogs.Titles.Distinct())
            ' vwExcelErrors must hold a single row, and its first name is Cy, the third workbook
            ' row.
            Assert.Equal("Cy", db.Query("SELECT FirstName FROM vwExcelErrors").Rows.Cast(Of DataRow)().Single()(0))
        End Using
    End Sub

    ''' <summary>
    ''' The import form is built on a host whose payers were never loaded. Choosing W-2 or W-2C must
    ''' still create its view model.
    ''' </summary>
    <Theory, InlineData("W-2"), InlineData("W-2C")>
    Public Sub W2Form_ChosenWithNoPayer_IsSetUpForImport(formText As String)
        ' A bare ProgramDatabase: no payer is inserted, which is the case the test names.
        Using db As New ProgramDatabase(), dialogs As New MessageBoxes(), import As Form = Activator.CreateInstance(GetType(LanraNix.TaxSoftware.View.DbUpdate).Assembly.GetType("LanraNix.TaxSoftware.View.ExcelImport"), New MdiHostVm(), Nothing)
            import.Show()
            Dim forms As ComboBox = Ui.Member(import, "cboTaxForm")
            forms.Items.Add(formText)
            forms.SelectedIndex = 0
            ' _vm is read by reflection, and a non-null value shows the selection handler set the
            ' form up.
            Assert.NotNull(Ui.Member(import, "_vm"))
        End Using
    End Sub

    ''' <summary>
    ''' The same two recipients are imported twice. Adding keeps the first two forms and adds two
    ''' more (4), while overwriting deletes them first (2). Recipients stay at 2 either way, so the
    ''' second run reuses the existing recipients.
    ''' </summary>
    <Theory, InlineData(True, 4, 2), InlineData(False, 2, 2)>
    Public Sub SecondImport_AddsToTheFormsOfTheSameRecipients_OrOverwritesThem(adding As Boolean, forms As Long, recipients As Long)
        Using db = ExcelImportDb.Create()
            ' Both rows hold valid boxes, so no row is refused in either run.
            Dim book = ExcelImportDb.Workbook("1099-NEC", "NonEmployeeCompensation=900.00", "NonEmployeeCompensation=900.00")
            ' The first run always overwrites, starting from Create's single payer.
            ExcelImportDb.Import(GetType(ExcelImport1099NecVm), book, False)
            ExcelImportDb.Import(GetType(ExcelImport1099NecVm), book, adding)
            ' SQLite returns COUNT(*) as Long, hence the Long parameters.
            Assert.Equal(forms, db.Query("SELECT COUNT(*) FROM IrsFormData1099Nec").Rows(0)(0))
            Assert.Equal(recipients, db.Query("SELECT COUNT(*) FROM Recipient").Rows(0)(0))
        End Using
    End Sub

    <Fact>
    Public Sub Template_HasTheFormsTab_WithTheRecipientAndBoxColumns()
        ' A unique temp name per run, so no two tests share a workbook file.
        Dim book = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xlsx")
        BaseExcelImport.CreateTemplate("W-2", book)
        Using doc = SpreadsheetDocument.Open(book, False)
            ' The template has one sheet, named after the form. FileOfAnotherForm relies on this
            ' naming to refuse a 1099-NEC file for W-2.
            Assert.Equal("W-2", doc.WorkbookPart.Workbook.Sheets.Elements(Of Sheet)().Single().Name.Value)
            ' Assert.Equal compares sequences, so the header names must match IExcelRowW2's
            ' properties one for one, in the order GetProperties gives them.
            Assert.Equal(GetType(IExcelRowW2).GetProperties().Select(Function(p) p.Name), ExcelImportDb.Headers(doc).Keys)
        End Using
        ' The file is deleted only after the Using block has closed the package.
        IO.File.Delete(book)
    End Sub

    <Fact>
    Public Sub DateCell_HoldingExcelsDateSerial_PassesTheFormsDateRule()
        Using db = ExcelImportDb.Create()
            ' AcquisitionDate is written as a serial number string, the way Excel stores dates.
            ' The import must read it as a date that passes the 1099-A date rule, so the row
            ' imports with no errors.
            Dim result = ExcelImportDb.Import(GetType(ExcelImport1099Avm), ExcelImportDb.Workbook("1099-A", "AcquisitionDate=45306;AmtBalance=900.00"), False)
            Assert.Equal({1, 0}, {result.Imported, result.Errors})
        End Using
    End Sub

    <Fact>
    Public Sub FileOfAnotherForm_IsRefused_AndNothingIsDeleted()
        Using db = ExcelImportDb.Create()
            ' The W-2 view model is handed a workbook made from the 1099-NEC template, whose only
            ' sheet is named "1099-NEC".
            Dim result = ExcelImportDb.Import(GetType(ExcelImportW2Vm), ExcelImportDb.Workbook("1099-NEC", "NonEmployeeCompensation=1.00"), False)
            ' GetExcelData returns this message, so Import returns at the message check, before
            ' DeleteData, and no data is deleted.
            Assert.Equal("No W-2 rows were found. Please use the W-2 template (tab ""W-2"") and enter the data from row 6.", result.Message)
        End Using
    End Sub

    <Fact>
    Public Sub BoxRules_W2States_BlankTin_And5498Codes()
        ' IllegalStateW2 returns True for "pr" and False for "TX".
        Assert.Equal({True, False}, {BaseExcelImport.IllegalStateW2("pr"), BaseExcelImport.IllegalStateW2("TX")})
        ' A TIN holding only the mask's spaces and dashes counts as blank and becomes "", while a
        ' filled TIN is returned unchanged.
        Assert.Equal({"", "123-45-6789"}, {ExcelUtil.BlankTinInput("   -  -"), ExcelUtil.BlankTinInput("123-45-6789")})
        ' Box 13 and 14 codes come back uppercased, with their letters put in one fixed order.
        ' "df" becomes "FD" and "rq" becomes "QR", while "PL" and "dd" keep their order.
        Assert.Equal({"FD", "PL", "QR", "DD"}, {ExcelUtil.ArrangeCode13Of5498("df"), ExcelUtil.ArrangeCode13Of5498("PL"), ExcelUtil.ArrangeCode14Of5498("rq"), ExcelUtil.ArrangeCode14Of5498("dd")})
    End Sub
End Class

''' <summary>While in use, answers ExcelImport's dialogs: the file dialog opens the workbook, the others take Overwrite, Close or OK.</summary>
Friend NotInheritable Class ImportDialogs
    Implements IDisposable
    ''' <summary>
    ''' A WinForms timer ticks on the UI thread, and those ticks also run inside a modal dialog's
    ''' message loop. That is how the handler reaches dialogs the test itself opened.
    ''' </summary>
    Private ReadOnly _timer As New Timer With {.Interval = 50}
    ''' <summary>
    ''' The title of each non-file dialog handled, in order, with repeats.
    ''' </summary>
    Public ReadOnly Titles As New List(Of String)

    Public Sub New(book As String)
        AddHandler _timer.Tick,
            Sub()
                ' ToList takes a snapshot, because clicking a button closes a dialog and changes
                ' Application.OpenForms during the loop.
                For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                    ' Captions are compared with "&" removed, so a mnemonic caption such as
                    ' "&Open" matches "Open".
                    Dim button = Function(text As String) Descendants(dialog).OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = text)
                    If button("Open") IsNot Nothing Then
                        ' The file name box is the editable ComboBox of exactly that type
                        ' (GetType() Is excludes derived types). The path is typed there, then
                        ' Open returns it to the form.
                        Descendants(dialog).OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = book
                        button("Open").PerformClick()
                    Else
                        Titles.Add(dialog.Text)
                        ' The first of these that exists is clicked, so Overwrite is chosen over
                        ' Yes and Close over OK. A dialog with none of them is closed.
                        Dim answer = {"Overwrite", "Yes", "Close", "OK"}.Select(button).FirstOrDefault(Function(b) b IsNot Nothing)
                        If answer IsNot Nothing Then answer.PerformClick() Else dialog.Close()
                    End If
                Next
            End Sub
        _timer.Start()
    End Sub

    Private Shared Function Descendants(c As Windows.Forms.Control) As IEnumerable(Of Windows.Forms.Control)
        ' Flattens the control tree depth-first: each child followed by its own descendants.
        Return c.Controls.Cast(Of Windows.Forms.Control)().SelectMany(Function(x) {x}.Concat(Descendants(x)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing stops the timer, so dialogs shown after the Using block are left alone.
        _timer.Dispose()
    End Sub
End Class

''' <summary>A program database with one payer (Filer 1), workbooks made from the import template, and the import run as ExcelImport's Import button runs it.</summary>
Friend Module ExcelImportDb
    Function Create() As ProgramDatabase
        Dim db As New ProgramDatabase()
        ' One payer, BusinessEntity 1, with its TIN encrypted through DataEncryption, and Filer 1
        ' pointing at it.
        db.Execute("INSERT INTO BusinessEntity (Id, EntityName1, TaxId, IsTaxIdSsn, AddressStreetLine1, AddressCity, AddressStateOrProvince, AddressPostalCode, AddressCountryCode, CompKindOfPayer, CompKindOfEmployer)
                    VALUES (1, 'Acme Payer', @T, 0, '1 Main St', 'Austin', 'TX', '78701', 'US', '941', 'None apply'); INSERT INTO Filer (Id, FilerEntityId) VALUES (1, 1);",
                   New SQLiteParameter("@T", DataEncryption.Encrypt("741234567")))
        Return db
    End Function

    ''' <summary>The form's template with a row per recipient (Ann Lee, Bob Ray, Cy Moe): the recipient's columns, then the row's boxes ("Column=value;…").</summary>
    Function Workbook(formText As String, ParamArray rows As String()) As String
        Dim book = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".xlsx")
        BaseExcelImport.CreateTemplate(formText, book)
        ' Row i takes person i, so a workbook holds at most three rows.
        Dim people = {"111223333;Ann;Lee", "444556666;Bob;Ray", "777889999;Cy;Moe"}
        Using doc = SpreadsheetDocument.Open(book, True)
            Dim columns = Headers(doc)
            Dim data = doc.WorkbookPart.WorksheetParts.Single().Worksheet.GetFirstChild(Of SheetData)()
            For i = 0 To rows.Length - 1
                ' Data starts at row 6, the row FileOfAnotherForm's message names. RowIndex needs
                ' a UInteger.
                Dim p = people(i).Split(";"c), index = CUInt(6 + i)
                ' The recipient columns come first, then the row's boxes. GroupBy with Last lets a
                ' later box override a same-named column: for "LastName=", Cy's LastName becomes
                ' "" instead of "Moe". Empty pieces are dropped.
                Dim values = $"TaxId={p(0)};FirstName={p(1)};LastName={p(2)};Address1={i + 1} Oak St;City=Dallas;State=tx;Zip=75201;{rows(i)}".
                    Split(";"c).Where(Function(v) v <> "").Select(Function(v) v.Split("="c)).GroupBy(Function(v) v(0)).ToDictionary(Function(g) g.Key, Function(g) g.Last()(1))
                Dim row As New Row With {.RowIndex = index}
                ' Only keys the template has as headers get a cell, and any other key is skipped.
                For Each header In columns.Where(Function(h) values.ContainsKey(h.Key))
                    ' Each cell is written as a string at letter plus row: header letter "C" on
                    ' row 6 gives "C6", even for amounts and dates.
                    row.AppendChild(New Cell With {.CellReference = header.Value & index, .DataType = CellValues.String, .CellValue = New CellValue(values(header.Key))})
                Next
                data.AppendChild(row)
            Next
        End Using
        ' The package is saved when the Using block disposes it, before the path is returned.
        Return book
    End Function

    ''' <summary>The template's columns (row 1: property names) and their letters.</summary>
    Function Headers(doc As SpreadsheetDocument) As Dictionary(Of String, String)
        Dim data = doc.WorkbookPart.WorksheetParts.Single().Worksheet.GetFirstChild(Of SheetData)()
        ' Maps each row 1 cell's CellValue.Text to its column letters; reference "AB1" keeps "AB".
        ' The header text must therefore sit in the cell itself.
        Return data.Elements(Of Row)().First(Function(r) r.RowIndex.Value = 1UI).Elements(Of Cell)().
            ToDictionary(Function(c) c.CellValue.Text, Function(c) New String(c.CellReference.Value.Where(AddressOf Char.IsLetter).ToArray()))
    End Function

    ''' <summary>ExcelImport.CmdImport_Click's steps after the file is chosen (Overwrite unless adding).</summary>
    Function Import(vmType As Type, book As String, adding As Boolean) As (Message As String, Imported As Integer, Errors As Integer)
        ' The view model is built on a FilerVm with Id 1, the payer Create inserted.
        Dim vm = CType(Activator.CreateInstance(vmType, New FilerVm() With {.Id = 1}), BaseExcelImport)
        vm.CleanUpTempFolder()
        vm.CorrectedYear = "2022"
        Dim dtExcel As New DataTable, dtError As New DataTable
        Dim message = vm.GetExcelData(book, 10, dtExcel)
        ' A non-empty message means the file was refused, and nothing after this runs.
        If message <> String.Empty Then Return (message, 0, 0)
        ' Overwrite mode deletes only after the file has been accepted.
        If Not adding Then vm.DeleteData()
        vm.ValidateExcelData(dtExcel)
        ' The error rows are read into dtError before DeleteExcelErrorData removes them from
        ' dtExcel, so the two counts do not overlap.
        vm.GetImportErrorData(dtError)
        vm.DeleteExcelErrorData(dtExcel)
        vm.SaveToErrorExcel(dtExcel)
        vm.Modify(dtExcel)
        vm.PrepareData()
        vm.UpdateTaxForm(dtExcel)
        ' With the 1 refused row removed from 3, dtExcel's count is the 2 rows handed to
        ' UpdateTaxForm.
        Return (message, dtExcel.Rows.Count, dtError.Rows.Count)
    End Function
End Module
