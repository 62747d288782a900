Imports System.Reflection
Imports System.Windows.Forms
Imports LanraNix.TaxSoftware.View

''' <summary>
''' Each test opens its own ProgramDatabase in a Using block and seeds a filer and a recipient
''' through AcaData.
''' </summary>
Public Class AcaFormsTests

    <Fact>
    Public Sub Form1095B_TwoCoveredIndividuals_SavedAndReopened()
        ' IrsForm1095Buc's constructor reads BaseVm.SoftwareTaxYear, so the VM is driven as the control's Save does.
        Using db As New ProgramDatabase()
            Dim ids = AcaData.FilerAndRecipient(db)
            ' The VM's l17 and l18 fields land in the L23 and L24 columns, as the reads below
            ' show.
            Dim vm As New IrsForm1095BVm(Nothing) With {.CurrFilerId = ids.Filer, .RecipientId = ids.Recipient, .OriginCoverage = "B", .EmployerName = "Acme",
                .l17FirstName = "Ann", .l17LastName = "Lee", .l17Dob = "02/03/1980", .is17AllMonths = True,
                .l18FirstName = "Bo", .l18LastName = "Lee", .l18Tin = "123456789", .is18Jan = True, .is18Feb = True}
            Assert.Empty(New Validator1095B().Valid(vm))
            ' An empty result from UpdateTaxData means the save raised no errors.
            Assert.Empty(vm.UpdateTaxData())

            ' A fresh VM reads the saved row back, so nothing comes from the VM that saved it.
            Dim row = New IrsForm1095BVm(Nothing).RetrieveTaxData(ids.Recipient, ids.Filer, "").Rows(0)
            Assert.Equal({"Ann", "Lee", "02/03/1980", "True"}, {row("L23_FirstName"), row("L23_LastName"), row("L23_Dob"), row("Is23AllMonths")}.Select(Function(v) v.ToString()))
            ' Is24Mar was never set, so it must read back as "False".
            Assert.Equal({"Bo", "123456789", "True", "True", "False"}, {row("L24_FirstName"), row("L24_TIN"), row("Is24Jan"), row("Is24Feb"), row("Is24Mar")}.Select(Function(v) v.ToString()))
            ' The last name comes from the seeded recipient entity.
            Assert.Equal("Lee", row("PersNameLast"))
        End Using
    End Sub

    <Fact>
    Public Sub Validator1095B_CoveredIndividualNeedsNameAndMonths()
        Dim errors = New Validator1095B().Valid(New IrsForm1095BVm(Nothing) With {
            .l17Tin = "123456789", .is17Jan = True,
            .l18FirstName = "Bo", .l18LastName = "Lee",
            .l19FirstName = "Cy", .l19LastName = "Lee", .is19AllMonths = True,
            .l20Dob = "MM/DD/YYYY"})
        Assert.Equal({"Line17", "Line18"}, errors.Keys)
        Assert.Contains("name", errors("Line17"))
        Assert.Contains("All 12 Months", errors("Line18"))
    End Sub

    <Fact>
    Public Sub Form1095C_SavedThroughControl_Reopens()
        Using db As New ProgramDatabase()
            Dim ids = AcaData.FilerAndRecipient(db)
            Dim uc As New IrsForm1095Cuc()
            uc.SetNewViewModel(ids.Recipient, ids.Filer)
            Assert.Equal("Ann Lee", uc.txtRecipientName.Text)
            uc.txtAge.Text = "44"
            ' Typed in lower case; the reopened box must show "1E", so the code is saved
            ' upper-cased.
            uc.MonthBoxes(0, 0).Text = "1e"
            ' MonthBoxes is indexed by row, then column.
            uc.MonthBoxes(1, 1).Text = "95.50"
            uc.MonthBoxes(2, 0).Text = "2C"
            ' Row 0 gets column 6 checked and row 1 gets column 7. The reopened grid must keep row
            ' 1's column 6 False.
            uc.dgvCovered.Rows(0).Cells(0).Value = "Ann" : uc.dgvCovered.Rows(0).Cells(2).Value = "Lee" : uc.dgvCovered.Rows(0).Cells(6).Value = True
            uc.dgvCovered.Rows(1).Cells(0).Value = "Bo" : uc.dgvCovered.Rows(1).Cells(2).Value = "Lee" : uc.dgvCovered.Rows(1).Cells(7).Value = True
            Assert.Empty(uc.Save())

            Dim reopened As New IrsForm1095Cuc()
            reopened.SetViewModel(ids.Recipient, ids.Filer, "")
            Assert.Equal({"44", "1E", "95.50", "2C"}, {reopened.txtAge.Text, reopened.MonthBoxes(0, 0).Text, reopened.MonthBoxes(1, 1).Text, reopened.MonthBoxes(2, 0).Text})
            Assert.Equal({"Ann", "True", "Bo", "False", "True"}, {reopened.dgvCovered.Rows(0).Cells(0).Value, reopened.dgvCovered.Rows(0).Cells(6).Value,
                reopened.dgvCovered.Rows(1).Cells(0).Value, reopened.dgvCovered.Rows(1).Cells(6).Value, reopened.dgvCovered.Rows(1).Cells(7).Value}.Select(Function(v) v.ToString()))
            ' Just after loading, the control must report no unsaved changes.
            Assert.False(reopened.Changes())
        End Using
    End Sub

    <Fact>
    Public Sub Form1095C_ReadyRowOpensAndSavesOverItself()
        ' DataList's ready list hands the control the recipient, the filer and the row's ClientId.
        Using db As New ProgramDatabase()
            Dim ids = AcaData.FilerAndRecipient(db)
            Dim uc As New IrsForm1095Cuc()
            uc.SetNewViewModel(ids.Recipient, ids.Filer)
            uc.MonthBoxes(0, 0).Text = "1E"
            Assert.Empty(uc.Save())
            Dim ready As New DataGridView
            ' The grid is filled with the saved 1095-C rows, and the first row's ClientId reopens
            ' the existing record.
            Call New DataListVm(Nothing, IrsFormType.IrsForm1095C).PopulateFilledRecipients(ids.Filer, ready, 2, "")

            Dim reopened As New IrsForm1095Cuc()
            reopened.SetViewModel(ids.Recipient, ids.Filer, CStr(CType(ready.DataSource, DataTable).Rows(0)("ClientId")))
            Assert.Equal({"Ann Lee", "1E"}, {reopened.txtRecipientName.Text, reopened.MonthBoxes(0, 0).Text})
            reopened.MonthBoxes(0, 0).Text = "1H"
            Assert.Empty(reopened.Save())
            ' A single row holding "1H" shows the second save overwrote the first instead of
            ' adding a row. Trim allows for padded column text.
            Assert.Equal({"1H"}, db.Query("SELECT CoverageAllMonths FROM IrsFormData1095C").Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString().Trim()))
        End Using
    End Sub

    <Fact>
    Public Sub Form1095C_Line15BoxHoldingOnlyAPeriod_SavesAsAnEmptyBox()
        ' The line-15 key filter lets one period through.
        Using db As New ProgramDatabase()
            Dim ids = AcaData.FilerAndRecipient(db)
            Dim uc As New IrsForm1095Cuc()
            uc.SetNewViewModel(ids.Recipient, ids.Filer)
            ' A lone period passes the key filter but holds no amount.
            uc.MonthBoxes(1, 0).Text = "."
            Assert.Empty(uc.Save())
            Dim row = db.Query("SELECT ContributionAllMonths, ContributionJan FROM IrsFormData1095C").Rows(0)
            ' Both the all-months and the January contribution columns must stay NULL.
            Assert.Equal({DBNull.Value, DBNull.Value}, row.ItemArray)
        End Using
    End Sub

    <Fact>
    Public Sub Form1095B_CoveredRow18_KeepsTheDialogsSsnAndDob()
        Using db As New ProgramDatabase()
            Dim ids = AcaData.FilerAndRecipient(db)
            Dim uc As New IrsForm1095Buc()
            uc.SetNewViewModel(ids.Recipient, ids.Filer)
            ' The dialog opened by the click is modal and blocks the call. The timer's ticks run
            ' inside its message loop, fill in the dialog and click Button3 to close it.
            Using timer As New Timer With {.Interval = 50}
                AddHandler timer.Tick,
                    Sub()
                        For Each dialog In Application.OpenForms.OfType(Of CoveredIndividual)().ToList()
                            dialog.txtFirstName.Text = "Bo" : dialog.txtLastName.Text = "Lee"
                            dialog.txtSSN.Text = "123-45-6780" : dialog.txtDOB.Text = "02/03/2010"
                            CType(Box(dialog, "Button3"), Button).PerformClick()
                        Next
                    End Sub
                timer.Start()
                ' OnClick is protected, so it is reached through reflection.
                GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(uc.txtL18_Name, {EventArgs.Empty})
            End Using
            ' First and last name are joined with two spaces, and the SSN and date of birth are
            ' copied from the dialog unchanged.
            Assert.Equal({"Bo  Lee", "123-45-6780", "02/03/2010"}, {uc.txtL18_Name.Text, uc.txtL18_TIN.Text, uc.DtpL18_Dob.Text})
        End Using
    End Sub

    <Fact>
    Public Sub Form1094C_SavedThroughControl_WithMonthlyCountsAndMembers()
        Using db As New ProgramDatabase()
            Dim ids = AcaData.FilerAndRecipient(db)
            Dim uc As New IrsForm1094Cuc()
            uc.Vm.RetrievePayerData(ids.Filer)
            Box(uc, "FName").Text = "Acme"
            Box(uc, "JanALEmemberCount").Text = "12"
            Box(uc, "AllSection4980hCount").Text = "40"
            Box(uc, "Name36").Text = "Acme West"
            Box(uc, "EIN36").Text = "12-3456789"
            ' Typing one character at a time checks that the phone box formats itself as the text
            ' changes.
            For Each ch In "5551234567"
                Box(uc, "PPhone").Text &= ch
            Next
            Assert.Equal("(555) 123-4567", Box(uc, "PPhone").Text)
            Assert.Empty(uc.Save())

            ' A fresh VM reads the saved 1094-C, and the values are trimmed before comparing.
            Dim row = New IrsForm1094Cvm(Nothing).RetrieveTaxData(ids.Filer).Rows(0)
            Assert.Equal({"12", "40", "Acme West", "12-3456789", "(555) 123-4567"},
                         {row("P3JanALEmemberCount"), row("P3AllMonthsSection4980hCount"), row("P4L36Name"), row("P4L36EIN"), row("ProviderPhone")}.Select(Function(v) v.ToString().Trim()))
            ' No finished 1095-C for the filer: counting them removes the 1094-C.
            Assert.Equal(0L, New IrsForm1094Cvm(Nothing).Get1095CTotalNumber(CStr(ids.Filer)).Rows(0)("CountTotal"))
            ' Counting with no finished 1095-C leaves the 1094-C table empty.
            Assert.Equal(0, db.Query("SELECT * FROM IrsFormData1094C").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Form1094C_CountBoxesTakeDigitsOnly_EinBoxesHyphenate()
        Dim uc As New IrsForm1094Cuc()
        ' Press returns Handled, so True means the key was refused. Letters are refused and digits
        ' pass in every count box.
        For Each name In {"JanALEmemberCount", "DecSection4980hCount", "TotalALE"}
            Assert.True(Press(Box(uc, name), "a"c), name)
            Assert.False(Press(Box(uc, name), "7"c), name)
        Next
        Dim ein = Box(uc, "EIN40")
        ein.Text = "12"
        ' After "12", the third digit makes the handler add the hyphen itself and not mark the key
        ' handled. Because OnKeyPress is raised directly, the digit is never inserted, so the text
        ' is just "12-".
        Assert.False(Press(ein, "3"c))
        Assert.Equal("12-", ein.Text)
        Assert.True(Press(ein, "x"c))
    End Sub

    <Fact>
    Public Sub Validator1094C_EinsAndCounts()
        ' The nine plain digits in ProviderEin raise nothing. "12-345" is a short EIN. Names 37
        ' and 38 are missing next to EINs. "4a" is not a count.
        Dim vm As New IrsForm1094Cvm(Nothing) With {.ProviderEin = "123456789", .Ein37 = "12-345", .Ein38 = "12-3456789", .TotalFormForALE = "4a"}
        Assert.Equal({"Ein37", "Name37", "Name38", "Counts"}, New Validator1094C().Valid(vm).Keys)
    End Sub

    <Fact>
    Public Sub Form1094B_SavedThroughControl_RemovedWithoutFinished1095B()
        Using db As New ProgramDatabase()
            Dim ids = AcaData.FilerAndRecipient(db)
            Dim uc As New IrsForm1094Bvb()
            uc.Vm.RetrievePayerData(ids.Filer)
            uc.txtFilerEntityName1.Text = "Acme"
            uc.txtTitle.Text = "Director"
            Assert.Empty(uc.Save())
            Assert.Equal("Director", uc.Vm.RetrieveTaxData(ids.Filer).Rows(0)("ContactTitle"))

            ' With no 1095-B saved, counting forms removes the 1094-B row that was just saved.
            uc.Vm.RetrieveTotalFormCount(ids.Filer)
            Assert.Equal(0, uc.Vm.RetrieveTaxData(ids.Filer).Rows.Count)
        End Using
    End Sub

    <Theory>
    <InlineData("10", "2,880", "12")>
    <InlineData("10", "1439", "10")>
    Public Sub FteCalculator_AddsPartTimeHoursPer1440Truncated(fullTime As String, partTimeHours As String, expected As String)
        ' FteCalculator is not public, so it is created with Activator's nonPublic flag.
        Dim form = CType(Activator.CreateInstance(GetType(IrsForm1095Cuc).Assembly.GetType("LanraNix.TaxSoftware.View.FteCalculator"), True), Form)
        ' The controls are found recursively by name, because the form's own fields are not
        ' visible here.
        form.Controls.Find("txtFullTime", True)(0).Text = fullTime
        form.Controls.Find("txtPartTime", True)(0).Text = partTimeHours
        ' The click handler is invoked directly, with no visible form.
        form.GetType().GetMethod("cmdCalculate_Click", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form, {Nothing, EventArgs.Empty})
        ' Part-time hours are divided by 1440 and truncated, then added. 2,880 / 1440 = 2 gives 10
        ' + 2 = 12, and 1439 / 1440 gives 0, so the result stays 10. The comma in "2,880" is
        ' accepted.
        Assert.Equal(expected, form.Controls.Find("lblEmployees", True)(0).Text)
    End Sub

    Private Shared Function Box(uc As Control, name As String) As Control
        ' Searches all nested controls and takes the first match. An unknown name throws
        ' IndexOutOfRangeException.
        Return uc.Controls.Find(name, True)(0)
    End Function

    Private Shared Function Press(box As Control, ch As Char) As Boolean
        Dim e As New KeyPressEventArgs(ch)
        ' Raising OnKeyPress directly runs the control's handlers without inserting the character
        ' into the text.
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {e})
        Return e.Handled
    End Function

End Class

Friend Module AcaData
    ''' <summary>A US filer with an EIN and one recipient, Ann Lee; returns Filer.Id and Recipient.Id.</summary>
    Friend Function FilerAndRecipient(db As ProgramDatabase) As (Filer As Integer, Recipient As Integer)
        ' Tax ids are stored encrypted through DataEncryption.Encrypt, as the program reads them.
        ' Entity 1 is the filer's business and entity 2 is the recipient person, with IsTaxIdSsn =
        ' 1. Filer 7 points to entity 1, and recipient 9 belongs to filer 7 and points to entity
        ' 2.
        db.Execute("INSERT INTO BusinessEntity (Id, EntityName1, TaxId, AddressStreetLine1, AddressCity, AddressStateOrProvince, AddressPostalCode, AddressCountryCode, Phone) " &
                   "VALUES (1, 'Acme', @ein, '1 Main St', 'Austin', 'TX', '78701', 'US', '(555) 000-1111');" &
                   "INSERT INTO BusinessEntity (Id, PersNameFirst, PersNameLast, TaxId, IsTaxIdSsn, AddressStreetLine1, AddressCity, AddressStateOrProvince, AddressPostalCode, AddressCountryCode) " &
                   "VALUES (2, 'Ann', 'Lee', @ssn, 1, '2 Elm St', 'Austin', 'TX', '78702', 'US');" &
                   "INSERT INTO Filer (Id, FilerEntityId) VALUES (7, 1); INSERT INTO Recipient (Id, FilerId, RecipientEntityId) VALUES (9, 7, 2);",
                   New Data.SQLite.SQLiteParameter("@ein", DataEncryption.Encrypt("12-3456789")), New Data.SQLite.SQLiteParameter("@ssn", DataEncryption.Encrypt("123-45-6789")))
        ' The ids match the Filer and Recipient rows inserted above.
        Return (7, 9)
    End Function
End Module
