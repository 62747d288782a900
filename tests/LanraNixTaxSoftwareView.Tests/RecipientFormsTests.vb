Imports System.Data.SQLite
Imports System.Windows.Forms


''' <summary>Payer, recipients and the W-2 views the recipient-form tests need in a ProgramDatabase.</summary>
Public Module RecipientFormsDb

    ''' <summary>
    ''' Both INSERTs go in one Execute call because last_insert_rowid() reports the row most
    ''' recently inserted on the connection running it, so the Filer row links to the BusinessEntity
    ''' row just written. The TIN is stored encrypted; the 1096 test later expects "12-3456789" back
    ''' in its taxpayer box. Returning MAX(Id) relies on this being the newest Filer row.
    ''' </summary>
    Public Function AddFiler(db As ProgramDatabase) As Integer
        db.Execute("INSERT INTO BusinessEntity (EntityName1, TaxId, AddressCity, AddressStateOrProvince, AddressPostalCode, AddressCountryCode, CompKindOfPayer, CompKindOfEmployer) " &
                   "VALUES ('Acme', @tin, 'Austin', 'TX', '73301', 'US', '941', 'None apply'); INSERT INTO Filer (FilerEntityId) VALUES (last_insert_rowid());",
                   New SQLiteParameter("@tin", DataEncryption.Encrypt("12-3456789")))
        Return CInt(db.Query("SELECT MAX(Id) FROM Filer").Rows(0)(0))
    End Function

    ''' <summary>
    ''' Works like AddFiler but links the new entity to filerId through a Recipient row. Only a last
    ''' name is stored and no first name, which the 1098-E payer test depends on. Each call adds a
    ''' new entity, so two recipients with the same last name still get distinct Ids.
    ''' </summary>
    Public Function AddRecipient(db As ProgramDatabase, filerId As Integer, lastName As String) As Integer
        db.Execute("INSERT INTO BusinessEntity (PersNameLast, TaxId, IsTaxIdSsn, AddressCity, AddressStateOrProvince, AddressPostalCode, AddressCountryCode) " &
                   "VALUES (@last, @tin, 1, 'Austin', 'TX', '73301', 'US'); INSERT INTO Recipient (FilerId, RecipientEntityId) VALUES (@filer, last_insert_rowid());",
                   New SQLiteParameter("@last", lastName), New SQLiteParameter("@tin", DataEncryption.Encrypt("123-45-6789")), New SQLiteParameter("@filer", filerId))
        Return CInt(db.Query("SELECT MAX(Id) FROM Recipient").Rows(0)(0))
    End Function

    ''' <summary>
    ''' Gives the control a parent Form, as it has when the program shows it. The generic signature
    ''' returns the same control typed as T, so callers keep typed member access. The host form is
    ''' never shown or disposed here.
    ''' </summary>
    Public Function OnForm(Of T As Control)(control As T) As T
        Dim host As New Form()
        host.Controls.Add(control)
        Return control
    End Function

End Module

''' <summary>
''' Every test that touches data opens its own ProgramDatabase, so rows saved in one test are never
''' seen by another.
''' </summary>
Public Class RecipientFormsTests

    ''' <summary>Each form: saved through its control for two recipients, reopened through its VM, corrected, and the first deleted.</summary>
    <Theory>
    <InlineData("W-2", "IrsFormDataW2", "AmtWages")>
    <InlineData("W-2G", "IrsFormDataW2G", "AmtReportWinnings")>
    <InlineData("1098", "IrsFormData1098", "AmtMortgageInterest")>
    <InlineData("1098-E", "IrsFormData1098E", "AmtLoanInterest")>
    <InlineData("1098-T", "IrsFormData1098T", "AmtTuition")>
    <InlineData("5498", "IrsFormData5498", "AmtIraContributions")>
    Public Sub Form_SavedForTwoRecipients_ReopensCorrectsAndDeletes(form As String, table As String, column As String)
        Using db As New ProgramDatabase()
            Dim filer = AddFiler(db)
            Dim saved As New List(Of Object)
            ' Each pass makes its own recipient, named from the amount: the first is "Doe1000.5",
            ' the second "Doe2000".
            For Each amount In {"1000.5", "2000"}
                Dim recipient = AddRecipient(db, filer, "Doe" & amount)
                ' uc is declared As Object, so members that exist only on some control types (Vm,
                ' txtRecipientNameLast, cbbCodeA) are bound at run time.
                Dim uc As Object = OnForm(CType(NewControl(form), Control))
                uc.Vm.RecipientId = recipient
                uc.txtRecipientNameLast.Text = "Doe"
                AmountBox(uc, form).Text = amount
                ' A W-2 box 12 code must come with an amount (see
                ' W2Box12_CodeAndAmountGoTogether_CodesOnce), so both are filled together.
                If form = "W-2" Then
                    uc.cbbCodeA.SelectedValue = W2Box12CodesEnum.D
                    uc.txtAmtA.Text = "50"
                ElseIf form = "1098" Then
                    uc.txtPointPaid.Text = "12.25"
                End If
                ' Save returns a dictionary of validation errors; empty means the record was
                ' written.
                Assert.Empty(uc.Save())
                ' A fresh control's Vm reads the record back, so the check does not rest on state
                ' held by the control that saved it. TransId is what identifies the saved record.
                Dim reopened = NewControl(form).Vm.RetrieveTaxData(recipient, filer, uc.Vm.TransId)
                ' Comparing as Decimal lets the text "1000.5" match however the column returns the
                ' value.
                Assert.Equal(CDec(amount), CDec(reopened.Rows(0)(column)))
                Assert.Equal("Doe" & amount, reopened.Rows(0)("PersNameLast"))
                If form = "1098" Then Assert.Equal(12.25, CDbl(reopened.Rows(0)("AmtPointPaid")))
                saved.Add(uc)
            Next
            ' If re-saving the second control inserted a new row instead of updating its own, the
            ' table would hold 3 rows and 2 after the delete; the count of 1 and the value 2500
            ' show the correction updated in place.
            AmountBox(saved(1), form).Text = "2500"
            Assert.Empty(saved(1).Save())
            saved(0).Vm.Delete()
            ' table and column come from the InlineData row for the form under test.
            Dim rows = db.Query("SELECT " & column & " FROM " & table)
            Assert.Equal(1, rows.Rows.Count)
            Assert.Equal(2500D, CDec(rows.Rows(0)(0)))
            ' The enum value chosen in the combo box is stored as the code text "D".
            If form = "W-2" Then Assert.Equal("D", db.Query("SELECT CodeA FROM IrsFormDataW2").Rows(0)(0))
        End Using
    End Sub

    ''' <summary>The whole entry path of the controls whose load and fill reach no member of another part yet (RecipientVm's Phone is set as its constructor would).</summary>
    <Theory>
    <InlineData("1098-E")>
    <InlineData("5498")>
    Public Sub Form_NewAndReopenedThroughItsControl(form As String)
        Using db As New ProgramDatabase()
            Dim filer = AddFiler(db)
            Dim recipient = AddRecipient(db, filer, "Doe")
            Dim uc As Object = OnForm(CType(NewControl(form), Control))
            ' CurrRecipientVm is set by hand, with Phone filled as RecipientVm's constructor would
            ' fill it.
            uc.Vm.CurrRecipientVm = New RecipientVm() With {.Phone = New PhoneNumberVm()}
            ' SetNewViewModel loads the stored recipient into the control, which is why the
            ' last-name box reads "Doe" with nothing typed.
            uc.SetNewViewModel(recipient, filer)
            Assert.Equal("Doe", uc.txtRecipientNameLast.Text)
            AmountBox(uc, form).Text = "321.5"
            Assert.Empty(uc.Save())
            Dim reopened As Object = OnForm(CType(NewControl(form), Control))
            reopened.Vm.CurrRecipientVm = New RecipientVm() With {.Phone = New PhoneNumberVm()}
            reopened.SetViewModel(recipient, filer, uc.Vm.TransId)
            ' Read back as Decimal so the check holds whatever display format the box applies to
            ' 321.5.
            Assert.Equal(321.5D, CDec(AmountBox(reopened, form).Text))
            Assert.Equal(uc.Vm.TransId, reopened.Vm.TransId)
        End Using
    End Sub

    ''' <summary>A recipient with a last name only (as AddRecipient makes) stays on screen, typed amount included, after the payer dialog.</summary>
    <Fact>
    Public Sub Form1098E_PayerEdited_KeepsARecipientWithoutFirstName()
        Using db As New ProgramDatabase()
            Dim filer = AddFiler(db)
            ' The host VM carries TaxSoftware "1099" for the control to read.
            Dim uc = OnForm(New IrsForm1098Euc() With {.CurrentMdiHostVm = New MdiHostVm() With {.TaxSoftware = "1099"}})
            uc.Vm.CurrRecipientVm = New RecipientVm() With {.Phone = New PhoneNumberVm()}
            uc.SetNewViewModel(AddRecipient(db, filer, "Doe"), filer)
            uc.txtAmtLoanInterest.Text = "321.50"
            ' Payer_Click runs with DialogAnswer set to "Cancel" for the payer dialog it opens.
            ' Ui.Run calls the named handler with the sender and arguments given.
            Using New DialogAnswer("Cancel")
                Ui.Run(uc, "Payer_Click", uc.txtFilerName, EventArgs.Empty)
            End Using
            ' Comparing one tuple puts both the name and the amount into a single failure message;
            ' the amount must keep its typed text "321.50".
            Assert.Equal(Tuple.Create("Doe", "321.50"), Tuple.Create(uc.txtRecipientNameLast.Text, uc.txtAmtLoanInterest.Text))
        End Using
    End Sub

    ''' <summary>Leaving W-2G's state ID box compares it with the payer's stored ID of the state; a state with none stored passes quietly.</summary>
    <Fact>
    Public Sub W2GStateIdLeft_ForAStateWithNoStoredId_ShowsNothing()
        ' No filer is added, so no state ID is stored for "CA"; answer.Texts stays empty when
        ' leaving the box shows no message.
        Using db As New ProgramDatabase(), answer As New DialogAnswer("OK")
            Dim uc = OnForm(New IrsFormW2GUc())
            uc.txtStateName.Text = "CA"
            uc.txtStateId.Text = "123456"
            Ui.Run(uc, "txtStateId_Leave", uc.txtStateId, EventArgs.Empty)
            Assert.Empty(answer.Texts)
        End Using
    End Sub

    <Fact>
    Public Sub W3_ShowsTheTotalsOfTwoSavedW2s_AndSavesIt()
        Using db As New ProgramDatabase()
            Dim filer = AddFiler(db)
            ' Each tuple holds wages, box 12a code, box 12a amount and state code for one W-2.
            For Each w2 In {("1000.5", "D", "50", "CA"), ("2000", "E", "25", "NY")}
                ' The VM is built without a control and saved straight through UpdateTaxData.
                Dim vm As New IrsFormW2Vm(Nothing) With {.RecipientId = AddRecipient(db, filer, "Doe"), .Wages = w2.Item1, .SsWages = w2.Item1,
                    .CodeA = w2.Item2, .AmtA = w2.Item3, .StateCode1 = w2.Item4, .StateWages1 = w2.Item1}
                vm.UpdateTaxData()
            Next
            Dim uc = OnForm(New IrsFormw3Uc())
            uc.Vm.RetrievePayerData(filer)
            Dim totals = uc.Vm.RetrieveTaxData(filer, 0).Rows(0)
            ' Wages add up to 1000.5 + 2000 = 3000.5, box 12 amounts to 50 + 25 = 75, and W2Num
            ' counts the two forms.
            Assert.Equal(3000.5D, CDec(totals("SumWages")))
            Assert.Equal(3000.5D, CDec(totals("SumSSWages")))
            Assert.Equal(75D, CDec(totals("SumCodeAmt")))
            Assert.Equal(2, CInt(totals("W2Num")))
            uc.Vm.RetrieveTaxStates(filer, 0)
            ' The state list opens with a blank row, then one row for each state seen on the W-2s.
            Assert.Equal({"", "CA", "NY"}, uc.Vm.DtTaxStates.Rows.Cast(Of DataRow)().Select(Function(r) r("StateCode").ToString()))
            ' Filtering on "NY" keeps only the second W-2, so SumWages is 2000.
            Assert.Equal(2000D, CDec(uc.Vm.RetrieveTaxData(filer, 0, "NY", "").Rows(0)("SumWages")))

            uc.Vm.KindOfPayer = "941"
            uc.Vm.KindOfEmployer = "None apply"
            uc.txtControlNumber.Text = "77"
            uc.txtWages.Text = "3,000.50"
            Assert.Empty(uc.Save())
            Dim w3 = db.Query("SELECT * FROM IrsFormDataW3").Rows(0)
            Assert.Equal(3000.5D, CDec(w3("SumWages")))
            Assert.True(CBool(w3("is941")) AndAlso CBool(w3("isNoneApply")))
            ' A new VM reads the W-3 back from the database, so ControlNo "77" proves it was
            ' saved.
            Assert.Equal("77", New IrsFormW3Vm(Nothing).RetrieveTaxData(filer, 0).Rows(0)("ControlNo"))
        End Using
    End Sub

    <Fact>
    Public Sub Form1096_TotalsPerFilingMethod_PaperSaved()
        Using db As New ProgramDatabase()
            Dim filer = AddFiler(db)
            For Each amount In {"1000", "2000"}
                Dim vm As New IrsForm1098Vm(Nothing) With {.RecipientId = AddRecipient(db, filer, "Doe"), .Mortage = amount, .PointPaid = "10"}
                vm.UpdateTaxData()
            Next
            ' Only the 2000 form is marked IsCalviTro, leaving the 1000 form as the only one filed
            ' on paper.
            db.Execute("UPDATE IrsFormData1098 SET IsCalviTro = 1 WHERE AmtMortgageInterest = 2000")
            Dim uc = OnForm(New IrsForm1096Uc())
            uc.SetViewModel(filer)
            Assert.Equal("12-3456789", uc.txtTaxpayerNo.Text)
            ' The third argument picks the filing method, and TotalAmount adds mortgage interest
            ' and points. Method 2 takes both forms: 1000 + 10 + 2000 + 10 = 3020. Method 1 takes
            ' the marked form: 2010. Method 0 takes the paper form: 1010.
            For Each expected In {(2, 2, 3020D), (1, 1, 2010D), (0, 1, 1010D)}
                Dim totals = uc.Vm.RetrieveTaxData("IrsFormData1098", filer, expected.Item1).Rows(0)
                Assert.Equal(expected.Item2, CInt(totals("totalForms")))
                Assert.Equal(expected.Item3, CDec(totals("TotalAmount")))
            Next
            ' GetFormType names the form table that Save totals.
            uc.GetFormType = "IrsFormData1098"
            uc.txtPhone.Text = "(555) 123-4567"
            Assert.Empty(uc.Save())
            Dim saved = db.Query("SELECT * FROM IrsFormData1096").Rows(0)
            ' The saved 1096 holds the paper totals (1 form, 1010), filing "P", with the 1098 flag
            ' set.
            Assert.Equal(Tuple.Create(1, 1010D, "P", True), Tuple.Create(CInt(saved("TotalFormCount")), CDec(saved("TotalReportedAmount")), saved("FILING").ToString(), CBool(saved("IrsFormData1098"))))
            ' The contact phone entered on the 1096 is written to the filer's BusinessEntity row.
            Assert.Equal("(555) 123-4567", db.Query("SELECT Phone FROM BusinessEntity WHERE Id = (SELECT FilerEntityId FROM Filer)").Rows(0)(0))
            Assert.Equal(0, uc.Vm.RetrieveTaxData("IrsFormData1099Misc", filer, 2).Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub W2C_SavedForTwoEmployees_ReopensInItsControl()
        Using db As New ProgramDatabase()
            Dim filer = AddFiler(db)
            For Each correct In {"1100", "2200"}
                Dim recipient = AddRecipient(db, filer, "Doe" & correct)
                Dim uc = OnForm(New IrsFormW2CUc())
                uc.SetNewViewModel(recipient, filer)
                uc.txtYearCorrected.Text = "2022"
                ' "1,000" is entered with a separator and read back as 1000; the state code goes
                ' in as "ca" and comes back as "CA".
                uc.Boxes("WagesReported").Text = "1,000"
                uc.Boxes("WagesCorrect").Text = correct
                uc.Boxes("StateCode1Reported").Text = "ca"
                uc.Boxes("StateCode1Correct").Text = "ca"
                Assert.Empty(uc.Save())
                Dim reopened = OnForm(New IrsFormW2CUc())
                reopened.SetViewModel(recipient, filer, uc.Vm.TransId)
                Assert.Equal(Tuple.Create("2022", CDec(correct), 1000D, "CA"), Tuple.Create(reopened.txtYearCorrected.Text, CDec(reopened.Boxes("WagesCorrect").Text),
                    CDec(reopened.Boxes("WagesReported").Text), reopened.Boxes("StateCode1Correct").Text))
                Assert.Contains("Doe" & correct, reopened.lblEmployee.Text)
                ' Changes() is false right after SetViewModel, so loading a saved record is not
                ' counted as an edit.
                Assert.False(reopened.Changes())
            Next
            ' Each save marks its W-2C finished, so both records carry IsFinished = 1.
            Assert.Equal(2, db.Query("SELECT * FROM IrsFormDataW2C WHERE IsFinished = 1").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub W3C_ShowsTheTotalsOfTwoSavedW2Cs_AndSavesIt()
        Using db As New ProgramDatabase()
            Dim filer = AddFiler(db)
            For Each amount In {1000D, 2000D}
                Dim w2c As New IrsFormW2CVm(Nothing) With {.RecipientId = AddRecipient(db, filer, "Doe"), .YearCorrected = "2022"}
                w2c.Values("WagesReported") = amount.ToString()
                w2c.Values("WagesCorrect") = (amount + 100).ToString()
                w2c.Values("CorrectCodeA") = "D"
                w2c.Values("CorrectAmtA") = "10"
                w2c.Values("StateCode1Reported") = "CA"
                ' Both forms report CA, but the second corrects its state to NY.
                w2c.Values("StateCode1Correct") = If(amount = 1000D, "CA", "NY")
                w2c.Values("AmtStateWages1Correct") = amount.ToString()
                w2c.UpdateTaxData()
            Next
            Dim vm As New IrsFormW3CVm(Nothing)
            vm.UpdateNullStateValueW2C()
            vm.RetrievePayerData(filer)
            vm.RetrieveYearData(filer, 2)
            Assert.Equal({"", "2022"}, vm.DtYearCorrected.Rows.Cast(Of DataRow)().Select(Function(r) r("YearCorrected").ToString()))
            vm.RetrieveTaxStates(filer, 2, "2022")
            ' The first row, "X", covers all states: its StateWagesCorrected is 1000 + 2000 =
            ' 3000.
            Assert.Equal({"X", "CA", "NY"}, vm.DtTaxStates.Rows.Cast(Of DataRow)().Select(Function(r) r("StateCodeCorrect").ToString()))
            Assert.Equal(3000D, CDec(vm.DtTaxStates.Rows(0)("StateWagesCorrected")))
            Dim all = vm.RetrieveTaxData(filer, 2, "X", "", "", "", "2022").Rows(0)
            ' DeferredCompCorrect is 20, the two code D amounts of 10 added together.
            Assert.Equal(Tuple.Create(2, 3000D, 3200D, 20D), Tuple.Create(CInt(all("TotalFormCount")), CDec(all("WagesReported")), CDec(all("WagesCorrect")), CDec(all("DeferredCompCorrect"))))
            ' Filtering on corrected state CA keeps only the first form, whose corrected wages are
            ' 1100.
            Assert.Equal(1100D, CDec(vm.RetrieveTaxData(filer, 2, "CA", "", "CA", "", "2022").Rows(0)("WagesCorrect")))
            ' No W-2C is marked for filing method 1, so the row comes back with a count of 0.
            Assert.Equal(0, CInt(vm.RetrieveTaxData(filer, 1, "X", "", "", "", "2022").Rows(0)("TotalFormCount")))

            vm.YearCorrected = "2022"
            vm.Explanation1 = "Wages were understated"
            Assert.Empty(New ValidatorW3C().Valid(vm))
            vm.UpdateTaxData()
            vm.Getw3COtherDataByYear(filer, "2022")
            Assert.Equal("Wages were understated", vm.DtOtherData.Rows(0)("Explanation1"))
        End Using
    End Sub

    ''' <summary>In DataList the filing method reloads the W-3C shown: Paper totals only the W-2Cs filed on paper.</summary>
    <Fact>
    Public Sub W3C_FilingMethodPaper_ShowsOnlyThePaperW2Cs()
        Using db = Forms1099Db.Create()
            For Each w2c In {(1, "1000"), (2, "2000")}
                Dim vm As New IrsFormW2CVm(Nothing) With {.RecipientId = w2c.Item1, .YearCorrected = "2022"}
                vm.Values("WagesReported") = w2c.Item2
                ' This is string concatenation, so the corrected wages are "10005" and "20005",
                ' both different from the reported wages.
                vm.Values("WagesCorrect") = w2c.Item2 & "5"
                vm.UpdateTaxData()
            Next
            ' Recipient 2's W-2C is marked IsCalviTro, so only recipient 1's counts as paper.
            db.Execute("UPDATE IrsFormDataW2C SET IsCalviTro = 1 WHERE RecipientId = 2;")
            Using dl = Forms1099Db.OpenDataList(IrsFormType.W3C), answer As New DialogAnswer("OK")
                CType(Ui.Member(dl, "cboCompany"), ComboBox).SelectedIndex = 1
                CType(Ui.Member(dl, "cbGetCalvitro"), ComboBox).SelectedIndex = 1
                Dim uc As Control = Ui.Member(dl, "IrsFormW3Cuc1")
                CType(uc.Controls.Find("cbbYearCorrect", True)(0), ComboBox).SelectedIndex = 1
                ' With Paper selected, reported wages show only recipient 1's 1000, formatted as
                ' "1,000.00".
                Assert.Equal(("Paper", "1,000.00"), (dl.Controls.Find("cbGetCalvitro", True)(0).Text, uc.Controls.Find("txtWagesReported", True)(0).Text))
            End Using
        End Using
    End Sub

    <Theory>
    <InlineData("2022", "100", "200", "")>
    <InlineData("2022", "100", "100.00", "NoChange")>
    <InlineData("22", "100", "200", "YearCorrected")>
    Public Sub W2C_NeedsTheYearAndOneCorrectedBox(year As String, reported As String, correct As String, errorKey As String)
        Dim vm As New IrsFormW2CVm(Nothing) With {.YearCorrected = year}
        vm.Values("WagesReported") = reported
        vm.Values("WagesCorrect") = correct
        ' Valid returns errors keyed by box. "100" against "100.00" is the same amount, so it
        ' fails with NoChange, and the two-digit year "22" fails with YearCorrected.
        Assert.Equal(If(errorKey = "", {}, {errorKey}), New ValidatorW2C().Valid(vm).Keys.ToArray())
    End Sub

    <Theory>
    <InlineData("D", "50", "", "", "")>
    <InlineData("D", "", "", "", "Box 12a")>
    <InlineData("", "50", "", "", "Box 12a")>
    <InlineData("D", "50", "D", "10", "Box 12b")>
    Public Sub W2Box12_CodeAndAmountGoTogether_CodesOnce(codeA As String, amtA As String, codeB As String, amtB As String, errorKey As String)
        ' A code without an amount, or an amount without a code, fails on Box 12a; repeating code
        ' D in 12b fails on Box 12b.
        Dim errors = New W2Validator().Valid(New IrsFormW2Vm(Nothing) With {.CodeA = codeA, .AmtA = amtA, .CodeB = codeB, .AmtB = amtB})
        Assert.Equal(If(errorKey = "", {}, {errorKey}), errors.Keys.ToArray())
    End Sub

    <Theory>
    <InlineData("165,000.00", Nothing)>
    <InlineData("170,000.00", "The sum of Box 3 and Box 7 must not be greater than 168,600.00.")>
    Public Sub W2_SocialSecurityWagesAndTax_AreCheckedAgainstThe2024Limits(ssWages As String, message As String)
        Using db As New ProgramDatabase()
            Dim uc As Object = OnForm(New IrsFormw2Uc())
            uc.Vm.RecipientId = AddRecipient(db, AddFiler(db), "Doe")
            uc.txtRecipientNameLast.Text = "Doe"
            uc.txtSSWages.Text = ssWages
            uc.txtSSTWH.Text = "10,230.00"
            ' 165,000.00 passes, and 170,000.00 is refused with the message naming 168,600.00.
            Dim errors As Dictionary(Of String, String) = uc.Save()
            Assert.Equal(message, errors.Values.FirstOrDefault())
            ' A refused save writes nothing, so the table holds 0 rows then and 1 row otherwise.
            Assert.Equal(If(message Is Nothing, 1, 0), db.Query("SELECT * FROM IrsFormDataW2").Rows.Count)
        End Using
    End Sub

    <Theory>
    <InlineData("(555) 123-4567", "a@b.com", 0)>
    <InlineData("5551234567", "a@b.com", 1)>
    <InlineData("", "not-mail", 1)>
    Public Sub Form1096Contact_PhoneAndEmailFormats(phone As String, email As String, errorCount As Integer)
        ' Only the parenthesised phone format and an address-shaped email pass; each bad field
        ' adds one error.
        Assert.Equal(errorCount, New Validator1096().ValidForm(New IrsForm1096Vm(Nothing) With {.ContactNum = phone, .ContactEmail = email}).Count)
    End Sub

    ''' <summary>
    ''' Case Else returns the 5498 control for "5498" and for any other string.
    ''' </summary>
    Private Shared Function NewControl(form As String) As Object
        Select Case form
            Case "W-2" : Return New IrsFormw2Uc()
            Case "W-2G" : Return New IrsFormW2GUc()
            Case "1098" : Return New IrsForm1098Uc()
            Case "1098-E" : Return New IrsForm1098Euc()
            Case "1098-T" : Return New IrsForm1098Tuc()
            Case Else : Return New IrsForm5498Uc()
        End Select
    End Function

    ''' <summary>
    ''' Returns the control holding the amount that the form's table column stores, matched by the
    ''' same form key as NewControl.
    ''' </summary>
    Private Shared Function AmountBox(uc As Object, form As String) As Control
        Select Case form
            Case "W-2" : Return uc.txtWages
            Case "W-2G" : Return uc.txtAmtReportWinnings
            Case "1098" : Return uc.txtMortage
            Case "1098-E" : Return uc.txtAmtLoanInterest
            Case "1098-T" : Return uc.txtQualifiledReceived
            Case Else : Return uc.txtAmtIraContributions
        End Select
    End Function

End Class
