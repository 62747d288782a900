' Event handlers for the payer/recipient edit form: they format and check the tax ID, prefill
' recipient fields from an existing record with the same tax ID, delete the entity after
' confirmation, select text on focus or double-click, complete country and state combos, and shape
' phone and postal code input as the user types. _changeCode is shared state: KeyDown stores the
' last key code, and the later KeyPress and TextChanged handlers read it. That works because
' WinForms raises KeyDown before KeyPress and TextChanged for the same keystroke. _entityType and
' the form title decide whether a recipient lookup runs, and each lookup replaces
' _currentRecipientVm.
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.ViewModel

Partial Friend Class Filer
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Runs when either tax type option changes, so the current ID is reformatted for the newly
	''' selected type before anything else reads txtTaxId.Text.
	''' </summary>
	Private Sub optTax_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSSN.CheckedChanged, optEIN.CheckedChanged
		'Set mask on the text box
		txtTaxId.Text = StringUtil.GetFormattedTaxId(txtTaxId.Text, optSSN.Checked)

		' With EIN selected, the two kind combos are enabled only while the payer combo is
		' visible. With SSN selected, both combos are always disabled and blanked, so no kind
		' value is kept for a person's SSN.
		If Not optSSN.Checked Then
			If cboKindOfPayer.Visible Then
				cboKindOfPayer.Enabled = True
				cboKindOfEmployer.Enabled = True
			End If
		Else
			cboKindOfPayer.Enabled = False
			cboKindOfEmployer.Enabled = False
            cboKindOfPayer.Text = String.Empty
            cboKindOfEmployer.Text = String.Empty
        End If

        'Search for Recipient with the same Tax Id
        If Not txtTaxId.Text = "000-00-0000" Then
            ' The lookup runs only for recipients, only with a non-empty ID, and only while the
            ' form title contains "New", so an existing record being edited is never overwritten
            ' by a match.
            If _entityType = EntityTypeEnum.Recipient AndAlso Not String.IsNullOrEmpty(txtTaxId.Text) AndAlso Me.Text.Contains("New") Then
                _currentRecipientVm = New RecipientVm()
                ' The displayed tax ID is passed through DataEncryption.Encrypt first, so the
                ' query receives the encrypted form of the formatted text, such as the encrypted
                ' "123-45-6789".
                Dim dRecipient As DataTable = _currentRecipientVm.GetRecipientByTaxId(DataEncryption.Encrypt(txtTaxId.Text), _businessId)
                ' Only the first matching row is used. Each field on the form is overwritten with
                ' that row's value or with an empty string.
                If dRecipient.Rows.Count > 0 Then
                    ' A DBNull column gives an empty ToString, so IIf yields "" in place of the
                    ' database null. IIf evaluates both branches, so every named column must exist
                    ' in the returned table.
                    txtRecipientNameFirst.Text = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("PersNameFirst").ToString), "", dRecipient.Rows(0).Item("PersNameFirst"))
                    txtRecipientNameMiddle.Text = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("PersNameMiddle").ToString), "", dRecipient.Rows(0).Item("PersNameMiddle"))
                    txtRecipientNameLast.Text = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("PersNameLast").ToString), "", dRecipient.Rows(0).Item("PersNameLast"))
                    txtRecipientNameSuffix.Text = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("PersNameSuffix").ToString), "", dRecipient.Rows(0).Item("PersNameSuffix"))
                    txtRecipientNameAlternate.Text = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("EntityName2").ToString), "", dRecipient.Rows(0).Item("EntityName2"))
                    txtAddressLine1.Text = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("AddressStreetLine1").ToString), "", dRecipient.Rows(0).Item("AddressStreetLine1"))
                    txtAddressLine2.Text = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("AddressStreetLine2").ToString), "", dRecipient.Rows(0).Item("AddressStreetLine2"))
                    ' The country code is applied first because the branch below reads it back to
                    ' decide how the state is set.
                    cboCountry.SelectedValue = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("AddressCountryCode").ToString), "", dRecipient.Rows(0).Item("AddressCountryCode"))
                    ' For any value other than "US", including an empty code, the state goes
                    ' through SetStateOrProvince. For "US" it is matched directly against the
                    ' combo's values.
                    If cboCountry.SelectedValue <> "US" Then
                        SetStateOrProvince(IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("AddressStateOrProvince").ToString), "", dRecipient.Rows(0).Item("AddressStateOrProvince")))
                    Else
                        cboStateOrProvince.SelectedValue = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("AddressStateOrProvince").ToString), "", dRecipient.Rows(0).Item("AddressStateOrProvince"))
                    End If
                    txtCity.Text = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("AddressCity").ToString), "", dRecipient.Rows(0).Item("AddressCity"))
                    txtPostalCode.Text = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("AddressPostalCode").ToString), "", dRecipient.Rows(0).Item("AddressPostalCode"))
                    txtPhone.Text = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("Phone").ToString), "", dRecipient.Rows(0).Item("Phone"))
                    txtEmail.Text = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("Email").ToString), "", dRecipient.Rows(0).Item("Email"))
                    ' The account is cleared, not copied from the match, so a found recipient
                    ' never brings its account number into the new record.
                    txtAccount.Text = String.Empty
                End If
            End If
        End If
	End Sub

	''' <summary>
	''' Confirms, deletes through _vm, marks _vm for reload and closes the form. The message wording
	''' depends on _entityType because a payer deletion also covers its payees.
	''' </summary>
	Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Dim strErrorMessage As String = ""

        If _entityType = EntityTypeEnum.Filer Then
            strErrorMessage = "Do you want to Delete this payer?" & vbCrLf & "This action will delete ALL its payees' information as well as ALL tax forms."
		Else
            strErrorMessage = "Do you want to Delete this Recipient?" & vbCrLf & "This action will also delete ALL tax forms for this recipient."
		End If
        ' Any answer other than Yes leaves the data and the form untouched.
        If MsgBox(strErrorMessage, MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "Delete?") = MsgBoxResult.Yes Then
            Cursor = Cursors.WaitCursor
            'Delete Filer and all its Payees plus related information
            _vm.Delete()
            ' Reload is set to 1 on the view model before the form closes, so the flag outlives
            ' this form.
            _vm.Reload = 1

            Cursor = Cursors.Default
            Me.Close()
        End If

	End Sub

	''' <summary>
	''' Reformats the ID when focus leaves, then validates it by length and by ValidationTaxId.
	''' "Applied For" and blank text skip validation and the lookup entirely.
	''' </summary>
	Private Sub txtTaxId_Leave(sender As Object, e As EventArgs) Handles txtTaxId.Leave

		Dim fWhichTypeOfSSN As Boolean

		'---------- set mask on the txt Recipient Id
		txtTaxId.Text = StringUtil.GetFormattedTaxId(txtTaxId.Text, optSSN.Checked)

		If Not txtTaxId.Text = "Applied For" AndAlso Not txtTaxId.Text.Trim = String.Empty Then
			If optSSN.Checked Then
                ' A formatted SSN is 11 characters with dashes, as in "123-45-6789". Any other
                ' length is rejected at once, without calling the validator.
                If txtTaxId.Text.Length = 11 Then
                    If Not ValidationTaxId.IsValidTaxId(txtTaxId.Text, optSSN.Checked, False) Then
                        ' A failing ID that starts with "9" gets the ITIN message. Every other
                        ' failing SSN gets the list of disallowed patterns.
                        If (txtTaxId.Text.Substring(0, 1) = "9") Then
                            MsgBox(" Invalid ITIN.", MsgBoxStyle.Critical, "Error")
                        Else
                            MsgBox("Invalid TIN." & vbNewLine & "- SSN could not be:" & vbNewLine & "*First 3-digit: 666. " & vbNewLine & "*000-XX-XXXX, XXX-00-XXXX, XXX-XX-0000." & vbNewLine _
                      & "*123-45-6789, 219-09-9999, 078-05-1120." & vbNewLine & "*111-11-1111, 222-22-2222, 333-33-3333, etc.", MsgBoxStyle.Exclamation, "Error")
                        End If
                    Else
                        ' Only a valid ID enables btStateId. An invalid one leaves the button as
                        ' it was.
                        btStateId.Enabled = True
                    End If
                ElseIf Not txtTaxId.Text.Length = 11 Then
                    MsgBox("Invalid TIN.", MsgBoxStyle.Critical, "Error")
                End If
            End If
            If Not optSSN.Checked Then
                ' A formatted EIN is 10 characters, as in "12-3456789".
                If txtTaxId.Text.Length = 10 Then
                    ' fWhichTypeOfSSN is never assigned, so False is passed here, which selects
                    ' EIN validation just as optSSN.Checked would.
                    If Not ValidationTaxId.IsValidTaxId(txtTaxId.Text, fWhichTypeOfSSN, False) Then
                        MsgBox("Invalid EIN.", MsgBoxStyle.Critical, "Error")
                    Else
                        btStateId.Enabled = True
                    End If
                ElseIf Not txtTaxId.Text.Length = 10 Then
                    MsgBox("Invalid EIN.", MsgBoxStyle.Critical, "Error")
                End If
            End If
            'Search for Recipient with the same Tax Id
            If Not txtTaxId.Text = "000-00-0000" Then
                ' Like the prefill on the SSN/EIN choice, this runs only while the form title
                ' contains "New", and passes the tax ID as displayed.
                If _entityType = EntityTypeEnum.Recipient AndAlso Me.Text.Contains("New") Then
                    ' The check at the top of this handler already excludes blank text, so no
                    ' empty-string test is repeated before the lookup.
                    _currentRecipientVm = New RecipientVm()
                    Dim dRecipient As DataTable = _currentRecipientVm.GetRecipientByTaxId(txtTaxId.Text, _businessId)
                    If dRecipient.Rows.Count > 0 Then
                        txtRecipientNameFirst.Text = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("PersNameFirst").ToString), "", dRecipient.Rows(0).Item("PersNameFirst"))
                        txtRecipientNameMiddle.Text = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("PersNameMiddle").ToString), "", dRecipient.Rows(0).Item("PersNameMiddle"))
                        txtRecipientNameLast.Text = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("PersNameLast").ToString), "", dRecipient.Rows(0).Item("PersNameLast"))
                        txtRecipientNameSuffix.Text = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("PersNameSuffix").ToString), "", dRecipient.Rows(0).Item("PersNameSuffix"))
                        txtRecipientNameAlternate.Text = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("EntityName2").ToString), "", dRecipient.Rows(0).Item("EntityName2"))
                        txtAddressLine1.Text = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("AddressStreetLine1").ToString), "", dRecipient.Rows(0).Item("AddressStreetLine1"))
                        txtAddressLine2.Text = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("AddressStreetLine2").ToString), "", dRecipient.Rows(0).Item("AddressStreetLine2"))
                        cboCountry.SelectedValue = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("AddressCountryCode").ToString), "", dRecipient.Rows(0).Item("AddressCountryCode"))
                        If cboCountry.SelectedValue <> "US" Then
                            SetStateOrProvince(IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("AddressStateOrProvince").ToString), "", dRecipient.Rows(0).Item("AddressStateOrProvince")))
                        Else
                            cboStateOrProvince.SelectedValue = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("AddressStateOrProvince").ToString), "", dRecipient.Rows(0).Item("AddressStateOrProvince"))
                        End If
                        txtCity.Text = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("AddressCity").ToString), "", dRecipient.Rows(0).Item("AddressCity"))
                        txtPostalCode.Text = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("AddressPostalCode").ToString), "", dRecipient.Rows(0).Item("AddressPostalCode"))
                        txtPhone.Text = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("Phone").ToString), "", dRecipient.Rows(0).Item("Phone"))
                        txtEmail.Text = IIf(String.IsNullOrEmpty(dRecipient.Rows(0).Item("Email").ToString), "", dRecipient.Rows(0).Item("Email"))
                        txtAccount.Text = String.Empty
                    End If
                End If
            End If
        End If

	End Sub

    ''' <summary>
    ''' Attaches the select-all double-click handler to TextBoxes on the form, inside its containers
    ''' and one level deeper. A TextBox nested more than three levels down gets no handler. Each
    ''' call adds the handler again.
    ''' </summary>
    Private Sub AddHandlers()
        Dim ctl As Control
        For Each ctl In Me.Controls
            If TypeOf ctl Is TextBox Then
                AddHandler CType(ctl, TextBox).DoubleClick, AddressOf txt_DoubleClick
            End If
            If ctl.HasChildren Then
                For Each ctlChild As Control In ctl.Controls
                    If TypeOf ctlChild Is TextBox Then
                        AddHandler CType(ctlChild, TextBox).DoubleClick, AddressOf txt_DoubleClick
                    End If
                    If ctlChild.HasChildren Then
                        For Each ctlChild2 As Control In ctlChild.Controls
                            If TypeOf ctlChild2 Is TextBox Then
                                AddHandler CType(ctlChild2, TextBox).DoubleClick, AddressOf txt_DoubleClick
                            End If
                        Next
                    End If
                Next
            End If
        Next

    End Sub
    Private Sub txt_DoubleClick(ByVal sender As System.Object, e As EventArgs)
        ' TryCast lets any non-TextBox sender pass through with no effect.
        Dim txt = TryCast(sender, TextBox)
        If txt IsNot Nothing Then
            txt.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' A new FilerVm is created for each event, so the autocomplete helpers keep no state between
    ''' keystrokes.
    ''' </summary>
    Private Sub cboCountry_KeyUp(sender As Object, e As KeyEventArgs) Handles cboCountry.KeyUp
        Dim objFilerVm As New FilerVm
        objFilerVm.AutoCompleteCombo_KeyUp(Me.cboCountry, e)
    End Sub

    Private Sub cboCountry_Leave(sender As Object, e As EventArgs) Handles cboCountry.Leave
        Dim objFilerVm As New FilerVm
        ' A country left empty falls back to "UNITED STATES" before autocomplete resolves it. The
        ' state list is then rebuilt for that country, so the state choices always follow the
        ' final country.
        If Me.cboCountry.Text = String.Empty Then Me.cboCountry.Text = "UNITED STATES"
        objFilerVm.AutoCompleteCombo_Leave(cboCountry)
        Call SetListOfStateOrProvince()
    End Sub

    Private Sub cboStateOrProvince_KeyUp(sender As Object, e As KeyEventArgs) Handles cboStateOrProvince.KeyUp
        Dim objFilerVm As New FilerVm
        objFilerVm.AutoCompleteCombo_KeyUp(Me.cboStateOrProvince, e)
    End Sub

    Private Sub cboStateOrProvince_Leave(sender As Object, e As EventArgs) Handles cboStateOrProvince.Leave
        Dim objFilerVm As New FilerVm
        objFilerVm.AutoCompleteCombo_Leave(cboStateOrProvince)
    End Sub

    Private Sub cboCountry_Enter(sender As Object, e As EventArgs) Handles cboCountry.Enter
        ' Selecting the whole text on entry makes the first keystroke replace the current country
        ' instead of appending to it.
        Me.cboCountry.SelectionStart = 0
        Me.cboCountry.SelectionLength = Me.cboCountry.Text.Length
    End Sub

    ''' <summary>
    ''' Builds the "(999) 999-9999" shape while typing. sender is late-bound here. Typing 5 gives
    ''' "(5". At "(555)", which has 4 characters and no ")", the text becomes "(555) ". At 9
    ''' characters, "(555) 123", it becomes "(555) 123-".
    ''' </summary>
    Private Sub txtPhone_TextChanged(sender As Object, e As EventArgs) Handles _
        txtPhone.TextChanged

        ' Key code 8 is Backspace, so deleting never re-adds punctuation. Setting Text below
        ' raises this event again, but the new lengths (2, 6 and 10) match none of the rules, so
        ' the call does not repeat itself.
        If _changeCode = 8 Or String.IsNullOrEmpty(sender.text) Then
            'Do nothing
        Else
            If sender.text.Length = 1 And sender.text.StartsWith("(") = False Then
                sender.text = "(" + sender.text
                ' The caret is moved to the end because replacing Text resets it to the start.
                sender.SelectionStart = Len(sender.Text)
            End If

            If sender.text.Length = 4 And Len(sender.text) - Len(Replace(sender.text, ")", "")) = 0 Then
                sender.text = sender.text + ") "
                sender.SelectionStart = Len(sender.Text)
            End If

            If sender.text.Length = 9 And Len(sender.text) - Len(Replace(sender.text, "-", "")) = 0 Then
                sender.text = sender.text + "-"
                sender.SelectionStart = Len(sender.Text)
            End If
        End If
    End Sub

    Private Sub txtPhone_KeyDown(sender As Object, e As KeyEventArgs) Handles _
        txtPhone.KeyDown,
        txtPostalCode.KeyDown

        ' Shared by the phone and postal boxes, so _changeCode always holds the key of the most
        ' recent keystroke in either box.
        _changeCode = e.KeyCode
    End Sub

    Private Sub IrsFormFilerChange_KeyPress(sender As Object, e As KeyPressEventArgs) Handles _
        txtPostalCode.KeyPress

        ' After Backspace, nothing is filtered or inserted, so deletions go through unchanged.
        If Not _changeCode = 8 Then
            'IF COUNTRY = UNITED STATES
            'POSTAL CODE 99999-9999
            If _entityType = EntityTypeEnum.Fw2Recipient OrElse cboCountry.Text.ToUpper = "UNITED STATES" Then
                ' For W-2 recipients or a United States address, keys other than digits, Backspace
                ' and "." are marked handled, so they never reach the box.
                If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> "." Then e.Handled = True
                ' KeyPress fires before the character is inserted. At "12345" with no dash, typing
                ' 6 first appends "-" and moves the caret to the end, and the 6 then lands after
                ' it, giving "12345-6".
                If sender.text.Length = 5 And Len(sender.Text) - Len(Replace(sender.text, "-", "")) = 0 And e.KeyChar <> ControlChars.Back And e.KeyChar <> "." And e.KeyChar <> "." Then sender.text = sender.text + "-" : sender.SelectionStart = Len(sender.Text)
            End If

        End If
    End Sub


End Class
