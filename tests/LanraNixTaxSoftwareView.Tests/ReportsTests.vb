Imports System.Data.SQLite
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports LanraNix.TaxSoftware.View

''' <summary>The Reports dialog's previews over two payers' 1099-MISC forms, and the rules of the report data.</summary>
Public Class ReportsTests

    ''' <summary>
    ''' Each case picks a report and, for the form-based ones, a form, then checks which report
    ''' class was built and that every pipe-separated value appears somewhere in the preview text.
    ''' In the Totals case, the first payer's two rents of 1,500.00 and 700.00 add up to 2,200.00.
    ''' </summary>
    <Theory>
    <InlineData("List of Payers Report", "", "rpt_PayerList", "Acme Supply|12-3456789|Birch Partners|98-7654321")>
    <InlineData("List of Recipients Report", "", "rpt_PayeeList", "Zimmer|111-22-3333|Lane|555-44-3333")>
    <InlineData("Payer/Recipient Report", "", "rpt_PayerInfo", "Acme Supply|12-3456789|Adams|999-88-7777|Birch Partners|Lane")>
    <InlineData("Summary Report", "1099-MISC", "rpt_info1099misc", "Acme Supply|Zimmer|111-22-3333|1,500.00|Birch Partners|Lane|2,000.00")>
    <InlineData("Totals Report", "1099-MISC", "rpt_info1099MISCtotals", "Acme Supply|12-3456789|2,200.00|Birch Partners|98-7654321|2,000.00")>
    Public Sub Preview_ShowsBothPayersValues(report As String, form As String, reportClass As String, values As String)
        ' MessageBoxes must exist before Preview runs. The preview window opens modally and would
        ' block the test until its timer closes it; the timer also records the window's title.
        Using db = ReportsData.TwoPayers(), dialogs As New MessageBoxes()
            Dim dialog = ReportsData.Preview(report, form, "Last Name")

            Assert.Equal(reportClass, dialog.clientReport.GetType().Name)
            ' Assert.Single proves that exactly one modal window appeared, the preview, and no
            ' error message.
            Assert.StartsWith("Print Preview", Assert.Single(dialogs.Titles))
            ' The lines are joined so that Contains can find each value on any line, in any order.
            Dim text = String.Join(vbLf, dialog.clientReport.PreviewLines)
            Assert.All(values.Split("|"c), Sub(v) Assert.Contains(v, text))
        End Using
    End Sub

    <Fact>
    Public Sub ErrorListPrint_ShowsThePayersRejectedRowsOfTheForm_WithTheTinAsTyped()
        Using db = ReportsData.TwoPayers()
            Dim insert = "INSERT INTO ExcelErrors (FilerId, FileType, TaxId, FirstName, LastName, ValidationError) VALUES (@F, @T, @S, @N, 'Doe', 'Error |TIN is missing.|')"
            For Each row In {(ReportsData.Acme, "1099-MISC", "Ann"), (ReportsData.Acme, "W-2", "Walt"), (ReportsData.Birch, "1099-MISC", "Bea")}
                db.Execute(insert, New SQLiteParameter("@F", row.Item1), New SQLiteParameter("@T", row.Item2), New SQLiteParameter("@S", DataEncryption.Encrypt("123-45-6789")), New SQLiteParameter("@N", row.Item3))
            Next
            ' Written by the timer handler on the UI thread while the click is running, and read
            ' once the Using block ends.
            Dim text = ""
            ' A local timer is used instead of MessageBoxes because the preview's TextBox has to
            ' be read before the window is closed.
            Using errorList As New PayeesErr(New MdiHostVm()), timer As New Timer With {.Interval = 100}
                AddHandler timer.Tick, Sub()
                                           For Each shown In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Text.StartsWith("Print Preview")).ToList()
                                               text = String.Join(vbLf, shown.Controls.OfType(Of TextBox).Single().Lines)
                                               shown.Close()
                                           Next
                                       End Sub
                ' Show creates the form and raises its Load event before Print is pressed.
                errorList.Show()
                ' The timer starts before the click because PerformClick does not return until a
                ' tick closes the modal preview.
                timer.Start()
                errorList.cmdPrint.PerformClick()
            End Using

            ' The heading is matched with its two spaces after the colon.
            Assert.All({"Acme Supply", "List of:  1099-MISC", "Ann Doe", "TIN is missing", "123-45-6789"}, Sub(v) Assert.Contains(v, text))
            Assert.DoesNotContain("Walt", text)
            Assert.DoesNotContain("Bea", text)
        End Using
    End Sub

    <Fact>
    Public Sub W2Summary_OfOnePayer_ShowsItsEmployeesWagesAndTax()
        Using db = ReportsData.TwoPayers(), dialogs As New MessageBoxes()
            ' Builds one finished W-2 row per 1099-MISC row, with wages = rent × 30 and
            ' withholding = rent × 3. So 700 gives 21,000.00 and 2,100.00, and 1,500 gives
            ' 45,000.00. The other payer's 2,000 row is excluded by the payer choice.
            db.Execute("INSERT INTO IrsFormDataW2 (RecipientId, AmtWages, AmtFedIncomeTWH, IsFinished) SELECT RecipientId, AmtRent * 30, AmtRent * 3, 1 FROM IrsFormData1099Misc")
            Dim text As String
            ' Passing a payer makes Preview show the dialog so that the payer combo can be set.
            Using dialog = ReportsData.Preview("Summary Report", "W-2", "Last Name", ReportsData.Acme)
                text = String.Join(vbLf, dialog.clientReport.PreviewLines)
            End Using

            ' Names are printed as first name, two spaces, last name.
            Assert.All({"Acme Supply", "Bob  Adams", "21,000.00", "2,100.00", "Amy  Zimmer", "45,000.00"}, Sub(v) Assert.Contains(v, text))
            Assert.DoesNotContain("Lane", text)
        End Using
    End Sub

    ''' <summary>
    ''' Under the first payer, Last Name order puts Adams before Zimmer. TIN order puts 111-22-3333
    ''' (Zimmer) before 999-88-7777 (Adams).
    ''' </summary>
    <Theory>
    <InlineData("Last Name", "Adams", "Zimmer")>
    <InlineData("TIN", "Zimmer", "Adams")>
    Public Sub Summary_SortsEachPayersRecipientsByTheChosenField(sort As String, first As String, second As String)
        Using db = ReportsData.TwoPayers(), dialogs As New MessageBoxes()
            ' The first line index of each name gives the order.
            Dim lines = ReportsData.Preview("Summary Report", "1099-MISC", sort).clientReport.PreviewLines.ToList()

            Assert.True(lines.FindIndex(Function(l) l.Contains(first)) < lines.FindIndex(Function(l) l.Contains(second)))
        End Using
    End Sub

    <Fact>
    Public Sub Summary_OfAFormWithNoData_ShowsAMessageAndNoReport()
        Using db = ReportsData.TwoPayers(), dialogs As New MessageBoxes()
            ' The 1099-NEC view exists but holds no rows for either payer.
            Dim dialog = ReportsData.Preview("Summary Report", "1099-NEC", "TIN")

            Assert.Null(dialog.clientReport)
            ' Only the titled message appears; no preview window is opened.
            Assert.Equal({"Reports List"}, dialogs.Titles)
        End Using
    End Sub

    ''' <summary>
    ''' No database is used here: the report reads a DataTable named Table1 directly. Rows are
    ''' grouped by FEDERALID, so two rows sharing one payer name but with different ids get separate
    ''' headings and counts. The count label reads "Counts" for 2 and "Count" for 1, and both texts
    ''' are matched exactly.
    ''' </summary>
    <Fact>
    Public Sub Summary1099S_TwoPayersOfOneName_EachGetTheirOwnHeadingAndCount()
        Dim table As New DataTable("Table1")
        For Each column In {"P_NAME", "FEDERALID", "R_SSN"}
            table.Columns.Add(column)
        Next
        table.Rows.Add("Acme", "12-3456789", "111-22-3333")
        table.Rows.Add("Acme", "12-3456789", "999-88-7777")
        table.Rows.Add("Acme", "98-7654321", "555-44-3333")
        Dim report As New rpt_info99s() With {.DataSource = table}

        ' CreateDocument builds the pages that PreviewLines reads.
        report.CreateDocument()

        Dim headings = report.PreviewLines.Where(Function(l) l.Contains("FEDERALID: ") OrElse l.Contains("Record Count")).ToList()
        Assert.Equal({"  FEDERALID: 12-3456789", "  XrLabel2: Record Counts:  2", "  FEDERALID: 98-7654321", "  XrLabel2: Record Count:  1"}, headings)
    End Sub

    <Fact>
    Public Sub Summary_KeepsToTheChosenPayerAndRecipient()
        Using db = ReportsData.TwoPayers()
            ' A payer and a recipient are both chosen by their row ids written as text.
            Dim vm As New ReportContainerVm() With {.StrReport = "Summary Report", .StrTaxForm = "1099-MISC", .StrWhere = ReportsData.Acme.ToString(), .StrRecipient = ReportsData.Adams.ToString()}
            ' A LoadReport that returns False counts as 0 rows.
            Dim count = Function() If(vm.LoadReport(), vm.ReportData.Tables("Table1").Rows.Count, 0)

            Assert.Equal(1, count())
            ' "0" for the recipient means all recipients of the chosen payer: 2.
            vm.StrRecipient = "0"
            Assert.Equal(2, count())
            ' With the payer at "0", all 3 rows come back even though a recipient is still set, so
            ' the recipient choice is ignored when no payer is chosen.
            vm.StrWhere = "0"
            vm.StrRecipient = ReportsData.Adams.ToString()
            Assert.Equal(3, count())
        End Using
    End Sub

End Class

''' <summary>Acme Supply (Amy Zimmer 1,500.00 and Bob Adams 700.00 rent) and Birch Partners (Cara Lane 2,000.00), with the report views.</summary>
Friend Module ReportsData

    ''' <summary>
    ''' Row ids written by TwoPayers and read by the tests. They are shared module state and are
    ''' overwritten on every call.
    ''' </summary>
    Public Acme, Birch, Adams As Long

    ''' <summary>
    ''' Runs the view scripts the reports read, then adds two payers and three recipients, each with
    ''' one finished 1099-MISC rent row.
    ''' </summary>
    Function TwoPayers() As ProgramDatabase
        Dim db As New ProgramDatabase()
        For Each script In {QueryBuilder.CreateViewFilers(), QueryBuilder.CreateViewRecipients(), QueryBuilder.CreateViewExcelErrors(),
                            QueryBuilder.CreateView1099Misc(), QueryBuilder.ModifyView1099MiscTotals(), QueryBuilder.CreateView1099Nec()}
            ' The scripts drop views before recreating them. Creating a trivial view under each
            ' dropped name first keeps a plain DROP VIEW from failing on a fresh database. The
            ' lookahead skips DROP VIEW IF EXISTS, which needs nothing created beforehand.
            For Each dropped As Match In Regex.Matches(script, "DROP VIEW\s+(?!IF\b)(\w+)", RegexOptions.IgnoreCase)
                db.Execute($"CREATE VIEW IF NOT EXISTS {dropped.Groups(1).Value} AS SELECT 1;")
            Next
            db.Execute(script)
        Next
        Acme = Payer(db, "Acme Supply", "12-3456789")
        Birch = Payer(db, "Birch Partners", "98-7654321")
        Recipient(db, Acme, "Amy", "Zimmer", "111-22-3333", 1500)
        Adams = Recipient(db, Acme, "Bob", "Adams", "999-88-7777", 700)
        Recipient(db, Birch, "Cara", "Lane", "555-44-3333", 2000)
        Return db
    End Function

    ''' <summary>
    ''' Inserts the entity, then a Filer pointing at it through last_insert_rowid(). The final
    ''' SELECT therefore returns the Filer id, not the entity id. The EIN is stored encrypted.
    ''' </summary>
    Private Function Payer(db As ProgramDatabase, name As String, ein As String) As Long
        Return CLng(db.Query("INSERT INTO BusinessEntity (EntityName1, TaxId, AddressCountryCode) VALUES (@N, @T, 'US');
                              INSERT INTO Filer (FilerEntityId) VALUES (last_insert_rowid()); SELECT last_insert_rowid();",
                             New SQLiteParameter("@N", name), New SQLiteParameter("@T", DataEncryption.Encrypt(ein))).Rows(0)(0))
    End Function

    ''' <summary>
    ''' Same pattern as Payer, but it returns the Recipient id and then adds that recipient's
    ''' 1099-MISC row.
    ''' </summary>
    Private Function Recipient(db As ProgramDatabase, filer As Long, first As String, last As String, ssn As String, rent As Decimal) As Long
        Dim id = CLng(db.Query("INSERT INTO BusinessEntity (PersNameFirst, PersNameLast, TaxId, AddressCountryCode) VALUES (@N, @L, @T, 'US');
                                INSERT INTO Recipient (FilerId, RecipientEntityId) VALUES (@F, last_insert_rowid()); SELECT last_insert_rowid();",
                               New SQLiteParameter("@N", first), New SQLiteParameter("@L", last), New SQLiteParameter("@T", DataEncryption.Encrypt(ssn)),
                               New SQLiteParameter("@F", filer)).Rows(0)(0))
        db.Execute("INSERT INTO IrsFormData1099Misc (RecipientId, AmtRent, IsFinished) VALUES (@R, @A, 1)", New SQLiteParameter("@R", id), New SQLiteParameter("@A", rent))
        Return id
    End Function

    ''' <summary>Picks report, form, payer (if given, in the shown dialog) and sort in the Reports dialog and presses Preview (the preview window is closed by MessageBoxes).</summary>
    Function Preview(report As String, form As String, sort As String, Optional payer As Long = 0) As Reports
        ' The host view model's TaxSoftware title is the edition the dialog works under.
        Dim dialog As New Reports(New MdiHostVm() With {.TaxSoftware = "2024 LaserLink Software by LanraNix"})
        ' SelectedValue on a data-bound combo takes effect only once binding has happened, which
        ' showing the form brings about.
        If payer <> 0 Then dialog.Show()
        dialog.cboReports.Text = report
        dialog.cboTaxForms.Text = form
        If payer <> 0 Then dialog.cboPayer.SelectedValue = payer.ToString()
        dialog.cboSort.Text = sort
        ' OnClick is invoked directly because PerformClick raises Click only when the button can
        ' be selected, and the dialog stays hidden when no payer is given.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dialog.cmdPreview, {EventArgs.Empty})
        Return dialog
    End Function

End Module
