Imports System.Data.SQLite
Imports System.Windows.Forms
Imports LanraNix.TaxSoftware.View


''' <summary>
''' Every test runs inside a Using ProgramDatabase, and most build their view models on a new
''' MdiHostVm.
''' </summary>
Public Class PayersTests

    ''' <summary>
    ''' Builds an unsaved payer (id 0) with an EIN and a full US address and phone, which the
    ''' validator accepts; tests change one field to trip one rule, and Update saves it.
    ''' </summary>
    Private Shared Function NewPayer(host As MdiHostVm, name As String) As FilerVm
        Dim payer = New FilerVm(host, 0)
        payer.EntityName1 = name : payer.TaxId = "12-3456789" : payer.IsTaxIdSsn = False
        payer.AddressLine1 = "1 Main St" : payer.City = "Springfield" : payer.StateOrProvince = "IL"
        payer.PostalCode = "62701" : payer.CountryCode = "US" : payer.Phone.Number = "(217) 555-0100"
        Return payer
    End Function

    ''' <summary>
    ''' Builds an unsaved recipient of the given payer with an SSN and a US address; some tests give
    ''' two recipients the same SSN.
    ''' </summary>
    Private Shared Function NewRecipient(host As MdiHostVm, payer As FilerVm, first As String, ssn As String) As RecipientVm
        Dim r = New RecipientVm(host, payer, 0)
        r.PersonNameFirst = first : r.PersonNameLast = "Doe" : r.TaxId = ssn : r.IsTaxIdSsn = True
        r.AddressLine1 = "2 Oak Ave" : r.City = "Peoria" : r.StateOrProvince = "IL" : r.PostalCode = "61602" : r.CountryCode = "US"
        Return r
    End Function

    <Fact>
    Public Sub AddPayerWithRecipient_IsListedWithItsRecipient()
        Using db As New ProgramDatabase()
            Dim host As New MdiHostVm()
            Dim payer = NewPayer(host, "Acme Inc")
            Dim v As New FilerAndRecipientValidator()
            ' PayerValid's result is not checked here: EmailValid returns every message the
            ' validator has gathered, so the empty result covers payer and email together.
            v.PayerValid(payer, "Filer")
            Assert.Empty(v.EmailValid(payer.ContactEmail))
            payer.Update()
            Dim recipient = NewRecipient(host, payer, "Jane", "234-56-7890")
            Assert.Empty(New FilerAndRecipientValidator().RecipientValid(recipient, Nothing))
            recipient.Update()

            Dim list As New MasterPayersVm(host)
            list.GetData()
            Assert.Equal("Acme Inc", Assert.Single(list.Filers).EntityName1)
            Dim shown As New FilerVm()
            shown.GetPayerRecipientData(list.Filers(0).Id)
            Assert.Equal("Jane Doe", Assert.Single(shown.Recipients).AllName)
            ' TaxId read as text must equal the encryption of the typed SSN, so it is stored
            ' encrypted and the same input encrypts the same way each time.
            Dim stored = db.Query("SELECT CAST(TaxId AS TEXT) FROM BusinessEntity WHERE Id = @Id", New SQLiteParameter("@Id", recipient.BusinessEntityId)).Rows(0)(0)
            Assert.Equal(DataEncryption.Encrypt("234-56-7890"), stored)
            ' Read back through GetPayerRecipientData, the same TaxId comes out decrypted and
            ' hyphenated.
            Assert.Equal("234-56-7890", shown.Recipients(0).TaxId)
        End Using
    End Sub

    <Fact>
    Public Sub PayerSavedEditedOrDeleted_ShowsAsItIsInTheListTheGridBinds()
        Using New ProgramDatabase()
            Dim host As New MdiHostVm()
            Dim list As New MasterPayersVm(host)
            ' The list is loaded once, before the payer exists; the asserts read list.Filers
            ' without loading again, so each Update and the Delete must reach this list.
            list.GetData()
            Dim payer = NewPayer(host, "Acme Inc")
            payer.Update()
            Assert.Equal("Acme Inc", Assert.Single(list.Filers).EntityName1)
            payer.EntityName1 = "Acme Corp"
            payer.Update()
            Assert.Equal("Acme Corp", Assert.Single(list.Filers).EntityName1)
            payer.Delete()
            Assert.Empty(list.Filers)
        End Using
    End Sub

    ''' <summary>A message box shown over the State ID dialog must not stay among its owned forms: under Mono the
    ''' finalizer of either lays the dialog out again, after a collection may have finalized its fonts. The main
    ''' window, made as the program makes it, sees to that for every dialog.</summary>
    <Fact>
    Public Sub StateIdDialog_ClosedAfterItsMessage_KeepsNoMessageBoxForTheCollector()
        Using db As New ProgramDatabase(), host As New MdiHost()
            ' Payer id 0 with an EIN, as for a payer not yet saved.
            Dim dialog As New StateId(0, "12-3456789")
            Dim messages As New List(Of String)
            Dim saved = False
            Dim timer As New Timer With {.Interval = 200}
            ' The timer keeps ticking inside ShowDialog's loop and a message box's loop. With no
            ' box yet, the Save click is posted with BeginInvoke, so the tick returns before the
            ' message box shows. A later tick records the box owned by the dialog and closes it;
            ' the next one closes the dialog.
            AddHandler timer.Tick, Sub()
                                       Dim box = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Owner Is dialog)
                                       If box IsNot Nothing Then
                                           messages.Add(box.Text)
                                           box.Close()
                                       ElseIf Not saved Then
                                           saved = True
                                           dialog.BeginInvoke(Sub() dialog.BtSave.PerformClick())
                                       ElseIf messages.Count > 0 Then
                                           dialog.btClose.PerformClick()
                                       End If
                                   End Sub
            timer.Start()
            dialog.ShowDialog()
            timer.Stop()
            ' Only one message is expected, and the closed box must no longer be among the
            ' dialog's owned forms.
            Assert.Equal({"State ID"}, messages)
            Assert.Empty(dialog.OwnedForms)
        End Using
    End Sub

    <Fact>
    Public Sub EditPayer_ReadsBackTheNewValues()
        Using New ProgramDatabase()
            Dim host As New MdiHostVm()
            Dim payer = NewPayer(host, "Acme Inc")
            payer.Update()
            ' A second FilerVm loaded by id is edited, so the update must go through the stored
            ' row rather than the object that created it.
            Dim edited = New FilerVm(host, payer.Id)
            edited.City = "Chicago" : edited.KindOfPayer = "941"
            edited.Update()
            Dim reread = New FilerVm(host, payer.Id)
            ' TaxIdFormatted gives the EIN back hyphenated; GetFilers still returning 1 shows the
            ' edit added no payer.
            Assert.Equal(("Chicago", "941", "12-3456789"), (reread.City, reread.KindOfPayer, reread.TaxIdFormatted))
            Assert.Equal(1, host.GetFilers())
        End Using
    End Sub

    <Fact>
    Public Sub DeletePayer_RemovesItsRecipientsFormsAndStateIds()
        Using db As New ProgramDatabase()
            Dim host As New MdiHostVm()
            Dim payer = NewPayer(host, "Acme Inc")
            payer.Update()
            ' A second payer is kept to show that the delete touches only its own rows.
            Dim keep = NewPayer(host, "Other Co")
            keep.Update()
            NewRecipient(host, payer, "Jane", "234-56-7890").Update()
            Dim john = NewRecipient(host, payer, "John", "345-67-8901")
            john.Update()
            ' A W-2 row for John and a KY state ID give the payer a form and a state code besides
            ' two recipients.
            db.Execute("INSERT INTO IrsFormDataW2 (RecipientId) VALUES (@Id)", New SQLiteParameter("@Id", john.Id))
            Dim stateId As New StateCodeVm() With {.FilerId = payer.Id, .StateCode = "KY", .StateId = "123456"}
            stateId.SaveStateCode()

            payer.Delete()

            ' After the delete no recipient, W-2 or state code row remains, and the one
            ' BusinessEntity left is the other payer's, so the recipients' entities go too.
            Assert.Equal(0, db.Query("SELECT * FROM Recipient").Rows.Count)
            Assert.Equal(0, db.Query("SELECT * FROM IrsFormDataW2").Rows.Count)
            Assert.Equal(0, db.Query("SELECT * FROM StateCode").Rows.Count)
            Assert.Equal(1, db.Query("SELECT * FROM BusinessEntity").Rows.Count)
            Assert.Equal(1, host.GetFilers())
        End Using
    End Sub

    <Fact>
    Public Sub StateIdOfNewPayer_MovesToThePayerWhenSaved()
        Using New ProgramDatabase()
            Dim host As New MdiHostVm()
            ' FilerId 0 plus the EIN holds a state ID for a payer not yet saved; SaveTempStateCode
            ' then ties it to the new payer's id.
            Dim stateId As New StateCodeVm() With {.FilerId = 0, .FilerEin = "12-3456789", .StateCode = "IA", .StateId = "123456789001"}
            stateId.SaveStateCode()
            Dim payer = NewPayer(host, "Acme Inc")
            payer.Update()
            payer.SaveTempStateCode(payer.Id)

            Dim saved As New StateCodeVm() With {.FilerId = payer.Id, .StateCode = "IA", .StateId = "123456789002"}
            ' Saving IA again with a new ID must replace the stored value; StateID comes back
            ' padded, hence the Trim.
            saved.UpdateStateCode()
            saved.UpdateStateIdTaxForms()
            Assert.Equal("123456789002", saved.GetStateByStateCode("IA", payer.Id).Rows(0)("StateID").ToString().Trim())
            ' Delete works on SId, so it is read from GetStateTaxData's first row first;
            ' afterwards GetStateCode returns no rows.
            saved.SId = CInt(saved.GetStateTaxData().Rows(0)("Id"))
            saved.Delete()
            Assert.Equal(0, saved.GetStateCode().Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub StateIdDialog_DeleteRemovesTheStateChosenInTheCombo()
        Using db As New ProgramDatabase()
            ' Filer 7 has no payer row; the state codes alone fill the dialog's combo.
            For Each state In {"CA", "NY"}
                Call New StateCodeVm() With {.FilerId = 7, .StateCode = state, .StateId = "123456"}.SaveStateCode()
            Next
            Using dialog As New StateId(7, "12-3456789")
                ' Shown so the combo is bound before a value is selected; the delete must take NY
                ' from the combo and leave CA.
                dialog.Show()
                dialog.cboState.SelectedValue = "NY"
                dialog.btDelete.PerformClick()
            End Using
            Assert.Equal("CA", Assert.Single(db.Query("SELECT StateCode FROM StateCode").Rows.Cast(Of DataRow)())(0))
        End Using
    End Sub

    <Fact>
    Public Sub PayerDialog_DeleteAnsweredNo_StaysOpenAndKeepsThePayer()
        Using New ProgramDatabase()
            Dim host As New MdiHostVm() With {.TaxSoftware = "1099"}
            Dim payer = NewPayer(host, "Acme Inc")
            payer.Update()
            ' DialogAnswer answers No to the confirmation and keeps its text; the dialog must stay
            ' undisposed and the payer saved.
            Using dialog As New Filer(host, New FilerVm(host, payer.Id), Nothing, Filer.EntityTypeEnum.Filer), answer As New DialogAnswer("No")
                dialog.Show()
                dialog.btnDelete.PerformClick()
                Assert.Equal({"Delete?"}, answer.Texts)
                Assert.False(dialog.IsDisposed)
            End Using
            Assert.Equal(1, host.GetFilers())
        End Using
    End Sub

    ''' <summary>Leaving the tax ID box finds the stored recipient of that SSN: a new recipient is prefilled, its foreign province
    ''' shown; one being edited keeps what was typed.</summary>
    <Fact>
    Public Sub RecipientTaxIdLeft_PrefillsANewRecipientWithItsProvince_AndLeavesAnEditedOne()
        Using New ProgramDatabase()
            Dim host As New MdiHostVm() With {.TaxSoftware = "1099"}
            Dim payer = NewPayer(host, "Acme Inc")
            payer.Update()
            Dim other = NewPayer(host, "Other Co")
            other.Update()
            ' Both recipients share one SSN: John under the other payer is the one edited, Jane
            ' under Acme has a German address with a province.
            Dim edited = NewRecipient(host, other, "John", "234-56-7890")
            edited.Update()
            Dim stored = NewRecipient(host, payer, "Jane", "234-56-7890")
            stored.CountryCode = "DE" : stored.StateOrProvince = "Bavaria" : stored.PostalCode = "80331"
            stored.Update()
            ' Nothing opens the dialog for a new recipient; the RecipientVm opens John for
            ' editing.
            For Each recipient In {Nothing, New RecipientVm(host, other, edited.Id)}
                Using dialog As New Filer(host, other, recipient, Filer.EntityTypeEnum.Recipient), answer As New DialogAnswer("OK")
                    dialog.Show()
                    dialog.optSSN.Checked = True
                    dialog.txtRecipientNameFirst.Text = "Typed"
                    ' Typed without hyphens, it still has to match the stored 234-56-7890.
                    dialog.txtTaxId.Text = "234567890"
                    Ui.Run(dialog, "txtTaxId_Leave", dialog.txtTaxId, EventArgs.Empty)
                    ' For a new recipient the typed name gives way to Jane's and the province box
                    ' shows Bavaria; for the edited one the typed name and US stay.
                    If recipient Is Nothing Then
                        Assert.Equal(("Jane", "Bavaria", True), (dialog.txtRecipientNameFirst.Text, dialog.tbProvince.Text, dialog.tbProvince.Visible))
                    Else
                        Assert.Equal(("Typed", "US"), (dialog.txtRecipientNameFirst.Text, CStr(dialog.cboCountry.SelectedValue)))
                    End If
                End Using
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PayerValid_RefusesBadEinMissingNameAndUsAddressWithoutStateOrZip()
        Using New ProgramDatabase()
            Dim payer = NewPayer(New MdiHostVm(), "")
            ' Four faults at once: blank name, an EIN the rules refuse, no state and a four-digit
            ' ZIP; the messages are expected in that order.
            payer.TaxId = "07-3456789"
            payer.StateOrProvince = "" : payer.PostalCode = "6270"
            Dim errors = New FilerAndRecipientValidator().PayerValid(payer, "Filer")
            Assert.Equal({"Payer/Company name is required.", "Please enter a valid EIN.", "Please select a valid U.S. state.",
                          "Please enter a valid ZIP code: 99999 or 99999-9999."}, errors.Values.ToArray())
        End Using
    End Sub

    <Fact>
    Public Sub PayerValid_AcceptsForeignAddressWithoutUsStateAndZip()
        Using New ProgramDatabase()
            Dim payer = NewPayer(New MdiHostVm(), "Maple Ltd")
            ' With country CA a province and a Canadian postal code pass; the US state and ZIP
            ' rules do not apply.
            payer.CountryCode = "CA" : payer.StateOrProvince = "ON" : payer.PostalCode = "K1A 0B1"
            Assert.Empty(New FilerAndRecipientValidator().PayerValid(payer, "Filer"))
        End Using
    End Sub

    <Fact>
    Public Sub EmailAndPhone_AreGatheredByOneValidator()
        Using New ProgramDatabase()
            Dim payer = NewPayer(New MdiHostVm(), "Acme Inc")
            ' The short phone fails PayerValid and the bad email adds a second message, and
            ' EmailValid returns both because the validator gathers them.
            payer.Phone.Number = "(217) 555"
            Dim v As New FilerAndRecipientValidator()
            v.PayerValid(payer, "Filer")
            Assert.Equal(2, v.EmailValid("jane@").Count)
        End Using
    End Sub

    ''' <summary>
    ''' Arguments are tax ID, SSN or EIN, the form-link flag and the expected result: 666 area, 00
    ''' group, 123-45-6789 and 222-22-2222 are refused; 912-34-5678 passes only without the
    ''' form-link flag; the EIN 07-3456789 is refused.
    ''' </summary>
    <Theory>
    <InlineData("234-56-7890", True, False, True)>
    <InlineData("666-12-3456", True, False, False)>
    <InlineData("123-00-4567", True, False, False)>
    <InlineData("123-45-6789", True, False, False)>
    <InlineData("222-22-2222", True, False, False)>
    <InlineData("912-34-5678", True, False, True)>
    <InlineData("912-34-5678", True, True, False)>
    <InlineData("12-3456789", False, False, True)>
    <InlineData("07-3456789", False, False, False)>
    Public Sub IsValidTaxId_FollowsTheSsnAndEinRules(taxId As String, ssn As Boolean, formLink As Boolean, valid As Boolean)
        Using New ProgramDatabase()
            Assert.Equal(valid, ValidationTaxId.IsValidTaxId(taxId, ssn, formLink))
        End Using
    End Sub

End Class
