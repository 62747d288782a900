Imports System.Data.SQLite
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Windows.Forms


''' <summary>Print Forms: each form family previewed through its PrintTax* class as TaxPrint calls it,
''' the PDF's text read back, then the rules (paper kind, offsets, last-4 SSN, totals, printed flags, alignment).</summary>
Public Class PrintTests

    ''' <summary>
    ''' Each preview follows one path: Seed writes a finished form, PopulateRecipientsForPrinting
    ''' fills the payee list, Entries turns its rows into id and transaction pairs, Prepare runs
    ''' once per pair, and Print with View writes the PDF Preview reads.
    ''' </summary>
    <Fact>
    Public Sub Preview1099Misc_CopyB_HoldsPayerBoxValueAndMaskedTin()
        Using db As New ProgramDatabase()
            Dim filer = PrintData.Seed(db, "IrsFormData1099Misc", "AmtRent")
            Dim vm As New PrintTax1099Misc(New MdiHostVm())
            Dim payees = PrintData.List(), printed = PrintData.List()
            vm.PopulateRecipientsForPrinting(filer, payees, printed, "1099-MISC", "TIN", "", False, 2, False)
            For Each entry In PrintData.Entries(payees)
                vm.Prepare1099Misc(filer.ToString(), entry.Item1, entry.Item2)
            Next
            ' After PrintLast4Ssn the seeded TIN 987654321 must show only as ***-**-4321.
            vm.PrintLast4Ssn()
            Dim text = PrintData.Preview(Sub() vm.Print1099Misc("View", "B", "0", "0", "Laser Generated"))
            Assert.Contains("Acme Payroll Inc", text.Keys)
            Assert.Contains("1,234.56", text.Keys)
            Assert.Contains("***-**-4321", text.Keys)
            Assert.DoesNotContain("987-65-4321", text.Keys)
        End Using
    End Sub

    <Fact>
    Public Sub Populate_WithTheWindowsSearchPlaceholder_ListsThePayersRecipients()
        Using db As New ProgramDatabase()
            Dim filer = PrintData.Seed(db, "IrsFormData1099Nec", "AmtNonECompensation")
            Dim placeholder As String
            Using window As New TaxPrint(New MdiHostVm() With {.TaxSoftware = "2024 LaserLink Software by LanraNix"})
                ' The search box's starting text is the placeholder; passed as the search string
                ' it must act as no filter, so the one seeded recipient is listed.
                placeholder = window.txtSearch.Text
            End Using
            Dim payees = PrintData.List(), printed = PrintData.List()
            Call New PrintTax1099Nec(New MdiHostVm()).PopulateRecipientsForPrinting(filer, payees, printed, "1099-NEC", "TIN", placeholder, False, 2, False)
            Assert.Equal(1, payees.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub PreviewW2_CopyA_HoldsWagesAndFullSsn()
        Using db As New ProgramDatabase()
            Dim filer = PrintData.Seed(db, "IrsFormDataW2", "AmtWages")
            Dim vm As New PrintTaxW2(New MdiHostVm())
            Dim payees = PrintData.List(), printed = PrintData.List()
            ' The W-2 overload takes one flag fewer than the 1099 one.
            vm.PopulateRecipientsForPrinting(filer, payees, printed, "W-2", "TIN", "", 2, False)
            For Each entry In PrintData.Entries(payees)
                vm.PrepareW2(filer.ToString(), entry.Item1, entry.Item2)
            Next
            ' Copy A, without PrintLast4Ssn, prints the full SSN hyphenated.
            Dim text = PrintData.Preview(Sub() vm.PrintW2("2UP", "View", "A", "0", "0", "0", "PrePrinted"))
            Assert.Contains("Acme Payroll Inc", text.Keys)
            Assert.Contains("1,234.56", text.Keys)
            Assert.Contains("987-65-4321", text.Keys)
        End Using
    End Sub

    <Fact>
    Public Sub Preview1095B_HoldsIssuerOriginAndCoveredIndividual()
        Using db As New ProgramDatabase()
            Dim filer = PrintData.Seed(db, "IrsFormData1095B", "OriginCoverage")
            ' OriginCoverage is not an Amt column, so Seed stored the text 1,234.56; the update
            ' adds a line-23 individual covered all months, printed as name, two spaces, All 12
            ' months.
            db.Execute("UPDATE IrsFormData1095B SET L23_FirstName = 'Tom', L23_LastName = 'Doe', Is23AllMonths = 1")
            Dim vm As New PrintTax1095B(New MdiHostVm())
            Dim payees = PrintData.List(), printed = PrintData.List()
            vm.PopulateRecipientsForPrinting(filer, payees, printed, "1095-B", "TIN", "", False, 2, False)
            For Each entry In PrintData.Entries(payees)
                vm.Prepare1095B(filer.ToString(), entry.Item1, entry.Item2)
            Next
            vm.PrintLast4Ssn()
            Dim text = PrintData.Preview(Sub() vm.Print1095B("View", "Portrait", "Laser Generated", "B", "False", "0", "0"))
            Assert.Contains("Acme Payroll Inc", text.Keys)
            Assert.Contains("1,234.56", text.Keys)
            Assert.Contains("Tom Doe  All 12 months", text.Keys)
            Assert.Contains("***-**-4321", text.Keys)
        End Using
    End Sub

    <Fact>
    Public Sub Preview1095C_HoldsAgeLines14To16AndCoveredIndividual()
        Using db As New ProgramDatabase()
            Dim ids = AcaData.FilerAndRecipient(db)
            Dim uc As New IrsForm1095Cuc()
            ' The 1095-C goes through its own control so its save rules apply; Save must return no
            ' errors.
            uc.SetNewViewModel(ids.Recipient, ids.Filer)
            uc.txtAge.Text = "44"
            ' The first month's boxes of the three lines are expected together in one printed
            ' string, 1E 95.50 2C.
            uc.MonthBoxes(0, 0).Text = "1E" : uc.MonthBoxes(1, 0).Text = "95.50" : uc.MonthBoxes(2, 0).Text = "2C"
            ' Covered individual row: cell 0 first name, cell 2 last name, cell 6 the all-months
            ' check, printed as Ann Lee  All 12 months.
            uc.dgvCovered.Rows(0).Cells(0).Value = "Ann" : uc.dgvCovered.Rows(0).Cells(2).Value = "Lee" : uc.dgvCovered.Rows(0).Cells(6).Value = True
            Assert.Empty(uc.Save())
            Dim vm As New PrintTax1095C(New MdiHostVm())
            Dim payees = PrintData.List(), printed = PrintData.List()
            vm.PopulateRecipientsForPrinting(ids.Filer, payees, printed, "1095-C", "TIN", "", False, False, 2, False)
            For Each entry In PrintData.Entries(payees)
                vm.Prepare1095C(ids.Filer.ToString(), entry.Item1, entry.Item2)
            Next
            Dim text = PrintData.Preview(Sub() vm.Print1095C("View", "Landscape", "Laser Generated", "B", "False", "0", "0"))
            Assert.Contains("Acme", text.Keys)
            Assert.Contains("44", text.Keys)
            Assert.Contains("1E 95.50 2C", text.Keys)
            Assert.Contains("Ann Lee  All 12 months", text.Keys)
        End Using
    End Sub

    <Fact>
    Public Sub Preview1096_SumsThePayersFormsOfTheType()
        Using db As New ProgramDatabase()
            Dim filer = PrintData.Seed(db, "IrsFormData1099Misc", "AmtRent")
            ' With IsVoid and IsCalviTro cleared and 100 withheld, the 1096 shows one form, 100.00
            ' withheld and 1,234.56 in total.
            db.Execute("UPDATE IrsFormData1099Misc SET IsVoid = 0, IsCalviTro = 0, AmtFederalIncomeTaxWithheld = 100")
            Dim vm As New PrintTax1096(New MdiHostVm())
            ' RetrieveTaxData fills the shared DtTax read next; TotalFormCount must be 1 for the
            ' one seeded form.
            vm.RetrieveTaxData("IrsFormData1099Misc", filer, False, 0)
            Assert.Equal(1, CInt(PrintTax1096.DtTax.Rows(0)("TotalFormCount")))
            vm.Prepare1096ByMethod(filer.ToString(), "IrsFormData1099Misc", 0, 0)
            Dim text = PrintData.Preview(Sub() vm.Print1096("View", "0", "0"))
            Assert.Contains("Acme Payroll Inc", text.Keys)
            ' The seeded payer TIN 123456789 prints hyphenated as an EIN.
            Assert.Contains("12-3456789", text.Keys)
            Assert.Contains("100.00", text.Keys)
            Assert.Contains("1,234.56", text.Keys)
        End Using
    End Sub

    <Fact>
    Public Sub PaperAndOffsets_PrePrintedLeavesLabelsOutAndOffsetsShiftTheValues()
        Using db As New ProgramDatabase()
            Dim filer = PrintData.Seed(db, "IrsFormData1099Misc", "AmtRent")
            Dim vm As New PrintTax1099Misc(New MdiHostVm())
            ' Populate and prepare run again on every call, so each preview is built the same way;
            ' the arguments are the up and left offsets and the paper kind.
            Dim print = Function(up As String, left As String, paper As String)
                            Dim payees = PrintData.List(), printed = PrintData.List()
                            vm.PopulateRecipientsForPrinting(filer, payees, printed, "1099-MISC", "TIN", "", False, 2, False)
                            Dim entry = PrintData.Entries(payees)(0)
                            vm.Prepare1099Misc(filer.ToString(), entry.Item1, entry.Item2)
                            Return PrintData.Preview(Sub() vm.Print1099Misc("View", "A", up, left, paper))
                        End Function
            Dim laser = print("0", "0", "Laser Generated")
            Dim prePrinted = print("0", "0", "PrePrinted")
            Dim shifted = print("12", "-3", "PrePrinted")
            ' Laser Generated draws labels such as 1 Rents and PrePrinted leaves them out, the
            ' amount keeping its point. Offsets 12 and -3 move it: an amount at X 100, Y 500 on
            ' PrePrinted sits at 97, 488, compared to 2 decimal places.
            Assert.Contains("1 Rents", laser.Keys)
            Assert.DoesNotContain("1 Rents", prePrinted.Keys)
            Assert.Equal(laser("1,234.56"), prePrinted("1,234.56"))
            Assert.Equal(prePrinted("1,234.56").X - 3, shifted("1,234.56").X, 2)
            Assert.Equal(prePrinted("1,234.56").Y - 12, shifted("1,234.56").Y, 2)
        End Using
    End Sub

    <Fact>
    Public Sub Totals_CopyCGetsATotalsFormSummingTheRecipients()
        Using db As New ProgramDatabase()
            Dim filer = PrintData.Seed(db, "IrsFormData1099Misc", "AmtRent")
            ' A second finished row for the same recipient with 100 rent, so the totals form must
            ' show 1,234.56 + 100 = 1,334.56.
            db.Execute("INSERT INTO IrsFormData1099Misc (RecipientId, IsFinished, AmtRent) SELECT RecipientId, 1, 100 FROM IrsFormData1099Misc")
            Dim vm As New PrintTax1099Misc(New MdiHostVm())
            Dim payees = PrintData.List(), printed = PrintData.List()
            vm.PopulateRecipientsForPrinting(filer, payees, printed, "1099-MISC", "TIN", "", False, 2, False)
            For Each entry In PrintData.Entries(payees)
                vm.Prepare1099Misc(filer.ToString(), entry.Item1, entry.Item2)
                ' Combined1099Misc follows Prepare for each pair; PrintTotal then adds the totals
                ' form with the transaction id PrintTaxForms gives for totals.
                vm.Combined1099Misc(filer.ToString(), entry.Item1, entry.Item2)
            Next
            vm.PrintTotal(filer.ToString(), New PrintTaxForms().ValueOfTransIdForTotals)
            Dim text = PrintData.Preview(Sub() vm.Print1099Misc("View", "C", "0", "0", "Laser Generated"))
            Assert.Contains("TOTALS", text.Keys)
            Assert.Contains("1,334.56", text.Keys)
        End Using
    End Sub

    <Fact>
    Public Sub PrintedFlags_MovePayeesBetweenListsAndUnfinishedFormsStayOut()
        Using db As New ProgramDatabase()
            Dim filer = PrintData.Seed(db, "IrsFormData1099Misc", "AmtRent")
            ' A copy marked unfinished must never be listed, so the payee count stays 1.
            db.Execute("INSERT INTO IrsFormData1099Misc (RecipientId, IsFinished) SELECT RecipientId, 0 FROM IrsFormData1099Misc")
            Dim vm As New PrintTax1099Misc(New MdiHostVm())
            Dim payees = PrintData.List(), printed = PrintData.List()
            vm.PopulateRecipientsForPrinting(filer, payees, printed, "1099-MISC", "TIN", "", False, 2, False)
            Assert.Equal(1, payees.Items.Count)
            Dim entry = PrintData.Entries(payees)(0)
            ' SetPrinted99Misc moves the payee to the printed list on the next populate; after
            ' SetNotPrinted99Misc, and with 1 in place of 2, neither list holds it.
            vm.SetPrinted99Misc(entry.Item1, entry.Item2)
            vm.PopulateRecipientsForPrinting(filer, payees, printed, "1099-MISC", "TIN", "", False, 2, False)
            Assert.Equal({0, 1}, {payees.Items.Count, printed.Items.Count})
            vm.SetNotPrinted99Misc(entry.Item1, entry.Item2)
            vm.PopulateRecipientsForPrinting(filer, payees, printed, "1099-MISC", "TIN", "", False, 1, False)
            Assert.Equal({0, 0}, {payees.Items.Count, printed.Items.Count})
        End Using
    End Sub

    <Fact>
    Public Sub Alignment_SeededPerFormAndSavedOffsetsReadBack()
        Using db As New ProgramDatabase()
            Dim vm As New PrintTaxForms()
            vm.FormAlignmentList()
            ' DisplayAlignment returns form;line;column;line, and FormAlignmentList seeds each
            ' form at 0.00.
            Assert.Equal("1099-MISC;0.00 Line;0.00 Column;0.00 Line", vm.DisplayAlignment("1099-MISC"))
            vm.UpdateAlignment("1099-MISC", "1.00 Line Down", "0.25 Column Left", "0.00 Line")
            vm.FormAlignmentList()
            ' A new PrintTaxForms reads the saved offsets, so they persist in the database; W-2
            ' keeps its seeded values and 8955-SSA, with no row, gives an empty string.
            Assert.Equal("1099-MISC;1.00 Line Down;0.25 Column Left;0.00 Line", New PrintTaxForms().DisplayAlignment("1099-MISC"))
            Assert.Equal("W-2;0.00 Line;0.00 Column;0.00 Line", vm.DisplayAlignment("W-2"))
            Assert.Equal(String.Empty, vm.DisplayAlignment("8955-SSA"))
        End Using
    End Sub

    <Fact>
    Public Sub PrintWithoutAPrinter_FailsWithAMessageAndRemoveTempPdfClearsThePdfs()
        Using db As New ProgramDatabase()
            Dim filer = PrintData.Seed(db, "IrsFormData1099Misc", "AmtRent")
            Dim vm As New PrintTax1099Misc(New MdiHostVm())
            Dim payees = PrintData.List(), printed = PrintData.List()
            vm.PopulateRecipientsForPrinting(filer, payees, printed, "1099-MISC", "TIN", "", False, 2, False)
            Dim entry = PrintData.Entries(payees)(0)
            vm.Prepare1099Misc(filer.ToString(), entry.Item1, entry.Item2)
            ' LPDEST names lp's default printer; pointing it at a printer that does not exist
            ' makes Print fail, and Record.Exception lets the reset run before any assert.
            Environment.SetEnvironmentVariable("LPDEST", "NoSuchPrinter")
            Dim ex = Record.Exception(Sub() vm.Print1099Misc("Print", "A", "0", "0", "PrePrinted"))
            Environment.SetEnvironmentVariable("LPDEST", Nothing)
            Assert.False(String.IsNullOrEmpty(ex?.Message))
            ' The failed print leaves its PDF in the temp folder until RemoveTempPdf deletes it.
            Assert.NotEmpty(Directory.GetFiles(PrintData.TempFolder, "*.pdf"))
            Dim forms As New PrintTaxForms()
            forms.RemoveTempPdf()
            Assert.Empty(Directory.GetFiles(PrintData.TempFolder, "*.pdf"))
        End Using
    End Sub

    <Fact>
    Public Sub Print1095BWithoutAPrinter_ShowsTheErrorAndLeavesTheFormUnprinted()
        Using db As New ProgramDatabase(), dialogs As New MessageBoxes()
            Dim filer = PrintData.Seed(db, "IrsFormData1095B", "OriginCoverage")
            Dim payees = PrintData.List(), printed = PrintData.List()
            Call New PrintTax1095B(New MdiHostVm()).PopulateRecipientsForPrinting(filer, payees, printed, "1095-B", "TIN", "", False, 2, False)
            Using window As New TaxPrint(New MdiHostVm() With {.TaxSoftware = "2024 LaserLink Software by LanraNix"})
                window.txtCompID.Text = filer.ToString()
                window.opt1095B.Checked = True
                For Each entry In PrintData.Entries(payees)
                    ' lstSSN lines use the id, ten spaces, transaction format that Entries
                    ' rebuilds.
                    window.lstSSN.Items.Add(entry.Item1 & New String(" "c, 10) & entry.Item2)
                Next
                Environment.SetEnvironmentVariable("LPDEST", "NoSuchPrinter")
                ' PrintAca is called by name with Print; the failure must come out as one message
                ' titled Print Tax Forms, and IsPrinted must stay 0, NULL counting as 0.
                Ui.Run(window, "PrintAca", "Print")
                Environment.SetEnvironmentVariable("LPDEST", Nothing)
            End Using
            Assert.Equal(0, CInt(db.Query("SELECT IfNull(IsPrinted, 0) FROM IrsFormData1095B").Rows(0)(0)))
            Assert.Equal({"Print Tax Forms"}, dialogs.Titles)
        End Using
    End Sub

End Class

''' <summary>Test data for printing: one payer and one recipient with a finished form, the print view
''' made by QueryBuilder's script, and the PDF's text with each string's position.</summary>
Friend Module PrintData
    ''' <summary>
    ''' Folder the tests search for the PDFs that printing writes.
    ''' </summary>
    Public ReadOnly TempFolder As String = Path.Combine(Path.GetTempPath(), "LanraNixPrint")

    ''' <summary>Inserts payer, recipient and a finished form row whose column holds 1234.56 (or "1,234.56"
    ''' for text columns).</summary>
    Public Function Seed(db As ProgramDatabase, table As String, column As String) As Integer
        ' TaxIds are written encrypted, the form in which the payer tests find them stored.
        db.Execute("INSERT INTO BusinessEntity (EntityName1, TaxId, AddressStreetLine1, AddressCity, AddressStateOrProvince, AddressPostalCode, AddressCountryCode)
                    VALUES ('Acme Payroll Inc', @PayerTin, '1 Main St', 'Springfield', 'IL', '62701', 'US')", New SQLiteParameter("@PayerTin", DataEncryption.Encrypt("123456789")))
        ' The filer points at the payer entity just inserted, the highest Id.
        db.Execute("INSERT INTO Filer (FilerEntityId) SELECT MAX(Id) FROM BusinessEntity")
        db.Execute("INSERT INTO BusinessEntity (PersNameFirst, PersNameLast, TaxId, AddressStreetLine1, AddressCity, AddressStateOrProvince, AddressPostalCode, AddressCountryCode)
                    VALUES ('Jane', 'Doe', @Tin, '2 Oak Ave', 'Peoria', 'IL', '61602', 'US')", New SQLiteParameter("@Tin", DataEncryption.Encrypt("987654321")))
        ' The two maxima of the cross join pair the newest filer with the recipient entity just
        ' inserted.
        db.Execute("INSERT INTO Recipient (FilerId, RecipientEntityId) SELECT MAX(Filer.Id), MAX(BusinessEntity.Id) FROM Filer, BusinessEntity")
        ' Amt columns get decimal 1234.56 and any other column the text 1,234.56; the tests expect
        ' both to print as 1,234.56.
        Dim value As Object = If(column.StartsWith("Amt"), CObj(1234.56D), "1,234.56")
        db.Execute("INSERT INTO " & table & " (RecipientId, IsFinished, " & column & ") SELECT MAX(Id), 1, @Value FROM Recipient", New SQLiteParameter("@Value", value))
        ' Returns the new filer's id, which the print calls take.
        Return CInt(db.Query("SELECT MAX(Id) FROM Filer").Rows(0)(0))
    End Function

    ''' <summary>A list box bound as on the Print Forms screen.</summary>
    Public Function List() As ListBox
        Return New ListBox() With {.BindingContext = New BindingContext()}
    End Function

    ''' <summary>The selected payees as TaxPrint passes them on: the left 9 characters (the id) and the right 3
    ''' (the transaction) of "column 0, ten spaces, last two characters of column 1".</summary>
    Public Function Entries(payees As ListBox) As List(Of Tuple(Of String, String))
        Dim result As New List(Of Tuple(Of String, String))
        For Each row As DataRowView In payees.Items
            ' For id 42 and transaction 305 the line is 42, ten spaces, 05; the left 9 trimmed
            ' give 42, the right 3 trimmed give 05. An id over 9 characters would be cut.
            Dim entry = row.Item(0).ToString() & New String(" "c, 10) & Trim(StringUtil.GetRight(row.Item(1).ToString(), 2))
            result.Add(Tuple.Create(Trim(StringUtil.GetLeft(entry, 9)), Trim(StringUtil.GetRight(entry, 3))))
        Next
        Return result
    End Function

    ''' <summary>Runs a "View", which writes the temporary PDF and opens it (this machine may have no viewer),
    ''' and returns the text strings of the newest PDF's content streams with their positions.</summary>
    Public Function Preview(view As Action) As Dictionary(Of String, Drawing.PointF)
        Try
            ' Only Win32Exception, as when no viewer opens the file, is swallowed; any other
            ' failure fails the test.
            view()
        Catch ex As System.ComponentModel.Win32Exception
        End Try
        ' Newest PDF by write time, ties broken by name; the one just written is expected to be
        ' last.
        Dim pdf = New DirectoryInfo(TempFolder).GetFiles("*.pdf").OrderBy(Function(f) f.LastWriteTimeUtc).ThenBy(Function(f) f.Name).Last()
        ' Latin-1 maps each byte to one char, so match indexes in the string are byte offsets into
        ' the file.
        Dim latin1 = Encoding.GetEncoding(28591), bytes = File.ReadAllBytes(pdf.FullName)
        Dim content As New StringBuilder()
        For Each m As Match In Regex.Matches(latin1.GetString(bytes), "/FlateDecode>>stream\r?\n")
            ' The match already ends after the line break; the extra 2 skips the zlib header,
            ' since DeflateStream reads raw deflate, and decompression stops at the last block
            ' though the length runs to file end.
            Using inflated As New IO.Compression.DeflateStream(New MemoryStream(bytes, m.Index + m.Length + 2, bytes.Length - m.Index - m.Length - 2), IO.Compression.CompressionMode.Decompress),
                  reader As New StreamReader(inflated, latin1)
                content.Append(reader.ReadToEnd())
            End Using
        Next
        Dim text As New Dictionary(Of String, Drawing.PointF)
        ' Each x y Tm text position followed by a string drawn with Tj, escaped characters allowed
        ' inside the parentheses.
        For Each m As Match In Regex.Matches(content.ToString(), "([\d.\-]+) ([\d.\-]+) Tm\s*\(((?:\\.|[^\\)])*)\)\s*Tj")
            ' The parenthesis and backslash escapes are undone; a string drawn twice keeps its
            ' last position, the dictionary being keyed by text.
            text(m.Groups(3).Value.Replace("\(", "(").Replace("\)", ")").Replace("\\", "\")) = New Drawing.PointF(CSng(Val(m.Groups(1).Value)), CSng(Val(m.Groups(2).Value)))
        Next
        Return text
    End Function
End Module
