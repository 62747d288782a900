Partial Public Class IrsFormW3CUc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Blanks every reported and corrected amount box, the state and establishment fields and both
    ''' explanation lines, and unchecks the third-party sick pay, Yes and No boxes. The year handler
    ''' calls it first, so figures from a previously chosen year never stay next to a new year's
    ''' data.
    ''' </summary>
    Private Sub ResetTaxData()
        cbIsThirdPartySickPay.CheckState = CheckState.Unchecked
        txtWagesReported.Text = String.Empty
        txtFederalTaxReported.Text = String.Empty
        txtSSwagesReported.Text = String.Empty
        txtSStaxReported.Text = String.Empty
        txtMedicareWagesReported.Text = String.Empty
        txtMedicareTaxReported.Text = String.Empty
        txtSStipsReported.Text = String.Empty
        txtAllocatedTipsReported.Text = String.Empty
        txtDependentCareReported.Text = String.Empty
        txtNonqualifiedPlansReported.Text = String.Empty
        txtDeferredCompReported.Text = String.Empty
        txtThirdPartyTaxReported.Text = String.Empty
        txtStateIdCorrect.Text = String.Empty
        txtAmtStateWagesReported.Text = String.Empty
        txtAmtStateTaxReported.Text = String.Empty
        txtAmtLocalWagesReported.Text = String.Empty
        txtAmtLocalTaxReported.Text = String.Empty
        txtOfficeOnly.Text = String.Empty
        txtTotalFormCount.Text = String.Empty
        cbbStateCorrect.Text = String.Empty
        txtWagesCorrect.Text = String.Empty
        txtFederalTaxCorrect.Text = String.Empty
        txtSSwagesCorrect.Text = String.Empty
        txtSStaxCorrect.Text = String.Empty
        txtMedicareWagesCorrect.Text = String.Empty
        txtMedicareTaxCorrect.Text = String.Empty
        txtSStipsCorrect.Text = String.Empty
        txtAllocatedTipsCorrect.Text = String.Empty
        txtDependentCareCorrect.Text = String.Empty
        txtNonqualifiedPlansCorrect.Text = String.Empty
        txtDeferredCompCorrect.Text = String.Empty
        txtThirdPartyTaxCorrect.Text = String.Empty
        txtStateIdCorrect.Text = String.Empty
        txtAmtStateWagesCorrect.Text = String.Empty
        txtAmtStateTaxCorrect.Text = String.Empty
        txtAmtLocalWagesCorrect.Text = String.Empty
        txtAmtLocalTaxCorrect.Text = String.Empty
        cbIsYes.CheckState = CheckState.Unchecked
        cbIsNo.CheckState = CheckState.Unchecked
        txtEinReported.Text = String.Empty
        txtEstablishmentReported.Text = String.Empty
        txtEstablishmentCorrect.Text = String.Empty
        txtStateReported.Text = String.Empty
        txtStateIdReported.Text = String.Empty
        txtExplanation1.Text = String.Empty
        txtExplanation2.Text = String.Empty
        dptReturnDate.Text = String.Empty
    End Sub
    ''' <summary>
    ''' Makes the payer checkboxes act like a single-choice group. Boxes are matched by their Text,
    ''' not by reference, so every box whose caption equals checkedCb's keeps its state. Passing
    ''' Nothing unchecks all of them.
    ''' </summary>
    Public Sub ResetKindOfPayer(Optional ByVal checkedCb As CheckBox = Nothing)
        For Each cb As CheckBox In _kindOfPayers
            If checkedCb Is Nothing OrElse cb.Text <> checkedCb.Text Then
                cb.CheckState = CheckState.Unchecked
            End If
        Next
    End Sub
    ''' <summary>
    ''' Same single-choice rule as ResetKindOfPayer, applied to the employer-kind checkboxes: a box
    ''' is matched by caption, and Nothing clears the whole group.
    ''' </summary>
    Public Sub ResetKindOfEmployers(Optional ByVal checkedCb As CheckBox = Nothing)
        For Each cb As CheckBox In _kindOfEmployers
            If checkedCb Is Nothing OrElse cb.Text <> checkedCb.Text Then
                cb.CheckState = CheckState.Unchecked
            End If
        Next
    End Sub
    ''' <summary>
    ''' After the other payer boxes are cleared, the clicked box is forced to Checked whatever its
    ''' own toggle did. Clicking an already checked box therefore never leaves the group empty.
    ''' </summary>
    Private Sub cbKindOfPayers_MouseUp(sender As Object, e As EventArgs)
        Dim cb As New CheckBox
        cb = CType(sender, CheckBox)
        ResetKindOfPayer(cb)
        cb.CheckState = CheckState.Checked
    End Sub

    ''' <summary>
    ''' Employer-kind counterpart of the payer MouseUp handler. The clicked box always ends up as
    ''' the only checked one in _kindOfEmployers.
    ''' </summary>
    Private Sub cbKindOfEmployers_MouseUp(sender As Object, e As EventArgs)
        Dim cb As New CheckBox
        cb = CType(sender, CheckBox)
        ResetKindOfEmployers(cb)
        cb.CheckState = CheckState.Checked
    End Sub
    ''' <summary>
    ''' Fills the parent DataList's ready-for-filing grid with recipients of the selected filer
    ''' whose W-2c data is finished and whose isCalviTro is not 2. sqlCommand is appended after a
    ''' trailing "and", so it must be a complete SQL condition on the irs alias. The parent form
    ''' must be a DataList with a filer selected, because its Id goes into the query.
    ''' </summary>
    Private Sub LoadReadyForFilling(sqlCommand As String)
        Dim dataListUserControl As DataList = TryCast(Me.ParentForm, DataList)
        Dim sSQLCmd As String = "Select distinct recip.RecipientEntityId As Id, bus.TaxId as RecipientTIN, bus.PersNameFirst as RecipientFirstName, bus.PersNameLast as RecipientLastName, bus.EntityName2 as RecipientCompanyName, recip.Id as RecipId, irs.ClientId as ClientId from BusinessEntity bus, Recipient recip, IrsFormDataW2c irs where recip.RecipientEntityId = bus.Id And irs.RecipientId = recip.Id And irs.IsFinished = 1  and recip.FilerId = " & CType(dataListUserControl.SelectedFiler, ViewModel.BaseBusinessEntityVm).Id & " and irs.isCalviTro <> 2 and " & sqlCommand

        Dim datTable As DataTable = _currMdiHostVm.GetDetails(sSQLCmd)
        ' TaxId is read encrypted. Each row's RecipientTIN is replaced in place with its decrypted
        ' text before binding, so the grid shows the readable TIN.
        For count As Integer = 0 To datTable.Rows.Count - 1 Step 1
            datTable.Rows(count)("RecipientTIN") = LanraNix.Utilities.DataEncryption.Decrypt(CStr(datTable.Rows(count)("RecipientTIN")))
        Next
        dataListUserControl.dgvRecipFormsReadyForFiling.DataSource = datTable
        ' Binding a new source can leave a row selected. Clearing it means no recipient looks
        ' picked until the user chooses one.
        dataListUserControl.dgvRecipFormsReadyForFiling.ClearSelection()
    End Sub
    ''' <summary>
    ''' Looks for the DtYearCorrected row whose Id equals the selected value. An Id of 0 only clears
    ''' the form. Any other Id loads the year's other W-3c data, records it as YearCorrected,
    ''' retrieves the filer's tax states and then calls LoadStates. The grid is also narrowed to
    ''' forms with that YearCorrected.
    ''' </summary>
    Private Sub cbbYearCorrect_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbbYearCorrect.SelectedIndexChanged
        ResetTaxData()
        For Each Row As DataRow In Vm.DtYearCorrected.Rows
            If Row("Id") = cbbYearCorrect.SelectedValue Then
                If cbbYearCorrect.SelectedValue <> 0 Then
                    Vm.Getw3COtherDataByYear(_filer, cbbYearCorrect.Text)
                    Vm.YearCorrected = cbbYearCorrect.Text
                    Vm.RetrieveTaxStates(_filer, _notCalvitroFiling, cbbYearCorrect.Text)
                    LoadReadyForFilling("irs.YearCorrected=" & cbbYearCorrect.Text)
                    LoadStates()
                Else
                    ResetTaxData()
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' A DtTaxStates row must match both the shown state code and the selected Id, since one code
    ''' can appear in several rows. A reported state code of "X" means no reported state, so both
    ''' reported state boxes are blanked.
    ''' </summary>
    Private Sub cbbState_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbbStateCorrect.SelectedIndexChanged
        For Each Row As DataRow In Vm.DtTaxStates.Rows
            If Row("StateCodeCorrect") = cbbStateCorrect.Text And Row("Id") = cbbStateCorrect.SelectedValue Then
                txtStateIdCorrect.Text = Row("StateIdCorrect").ToString()
                If Row("StateCode").ToString() <> "X" Then
                    txtStateReported.Text = Row("StateCode").ToString()
                    txtStateIdReported.Text = Row("StateId").ToString()
                Else
                    txtStateReported.Text = String.Empty
                    txtStateIdReported.Text = String.Empty
                End If

                ' Tax data is fetched using the state values just written into the text boxes.
                ' Those boxes must therefore be filled before this call.
                Vm.RetrieveTaxData(_filer, _notCalvitroFiling, cbbStateCorrect.Text, txtStateIdCorrect.Text, txtStateReported.Text, txtStateIdReported.Text, cbbYearCorrect.Text)
                FillTaxData()
                ' For a real state, a form qualifies when either of its two state slots pairs this
                ' corrected code with this reported code. With corrected "NY" and reported "NJ",
                ' the condition becomes StateCode1Correct='NY' and StateCode1Reported='NJ', or the
                ' same pair in slot 2. Single quotes are doubled so the codes stay inside the SQL
                ' literals.
                If Not cbbStateCorrect.Text.Equals("X") Then
                    LoadReadyForFilling("irs.YearCorrected=" & cbbYearCorrect.Text & " and ((irs.StateCode1Correct ='" & cbbStateCorrect.Text.Replace("'", "''") & "' and irs.StateCode1Reported ='" & txtStateReported.Text.Replace("'", "''") & "' ) or (irs.StateCode2Correct ='" & cbbStateCorrect.Text.Replace("'", "''") & "' and irs.StateCode2Reported = '" & txtStateReported.Text.Replace("'", "''") & "' ))")
                Else
                    LoadReadyForFilling("irs.YearCorrected=" & cbbYearCorrect.Text)
                End If

                ' These state and local amounts come from the matched row and are set after
                ' FillTaxData. They are therefore the values left in these boxes, passed through
                ' GetNumEmpty.
                txtAmtStateTaxReported.Text = GetNumEmpty(Row("StateTax").ToString())
                txtAmtStateWagesReported.Text = GetNumEmpty(Row("StateWages").ToString())
                txtAmtLocalWagesReported.Text = GetNumEmpty(Row("LocalWages").ToString())
                txtAmtLocalTaxReported.Text = GetNumEmpty(Row("LocalTax").ToString())

                txtAmtStateTaxCorrect.Text = GetNumEmpty(Row("StateTaxCorrected").ToString())
                txtAmtStateWagesCorrect.Text = GetNumEmpty(Row("StateWagesCorrected").ToString())
                txtAmtLocalWagesCorrect.Text = GetNumEmpty(Row("LocalWagesCorrected").ToString())
                txtAmtLocalTaxCorrect.Text = GetNumEmpty(Row("LocalTaxCorrected").ToString())
            End If
        Next
    End Sub
    ''' <summary>
    ''' Shared by phone, fax, EIN, establishment, return-date and third-party-tax boxes. Only
    ''' numeric characters, Backspace and "." get through, and any other key is swallowed.
    ''' </summary>
    Private Sub txtPhone_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPhoneNum.KeyPress, txtFaxNum.KeyPress, txtEstablishmentCorrect.KeyPress, dptReturnDate.KeyPress, txtThirdPartyTaxReported.KeyPress, txtEinReported.KeyPress, txtFilerEIN.KeyPress, txtThirdPartyTaxCorrect.KeyPress
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "."c Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Builds a "(xxx) xxx-" mask while the user types. Typing 5 gives "(5". At "(555", length 4,
    ''' ") " is appended to make "(555) ". At "(555) 123", length 9, "-" is appended. The caret is
    ''' moved to the end after each insertion. The handler does nothing after Backspace, so deleting
    ''' a bracket or dash does not put it straight back.
    ''' </summary>
    Private Sub txtPhone_TextChanged(sender As Object, e As EventArgs) Handles txtPhoneNum.TextChanged, txtFaxNum.TextChanged
        If _changeCode = Keys.Back Or String.IsNullOrEmpty(sender.text) Then
            Return
        End If
        If sender.text.Length = 1 And sender.text.StartsWith("(") = False Then
            sender.text = "(" & sender.text
            sender.SelectionStart = Len(sender.Text)
        End If
        If sender.text.Length = 4 And Len(sender.text) - Len(Replace(sender.text, ") ", "")) = 0 Then
            sender.text = sender.text & ") "
            sender.SelectionStart = Len(sender.Text)
        End If
        If sender.text.Length = 9 And Len(sender.text) - Len(Replace(sender.text, "-", "")) = 0 Then
            sender.text = sender.text & "-"
            sender.SelectionStart = Len(sender.Text)
        End If
    End Sub
    ''' <summary>
    ''' KeyDown fires before TextChanged, so _changeCode holds the key behind the current text
    ''' change. That lets the formatter tell deletions from typing.
    ''' </summary>
    Private Sub txtPhone_KeyDown(sender As Object, e As KeyEventArgs) Handles txtPhoneNum.KeyDown, txtFaxNum.KeyDown
        _changeCode = e.KeyCode
    End Sub


    ''' <summary>
    ''' Choosing Yes makes the return date editable.
    ''' </summary>
    Private Sub cbIsYes_Click(sender As Object, e As EventArgs) Handles cbIsYes.Click
        dptReturnDate.ReadOnly = False
    End Sub

    ''' <summary>
    ''' Choosing No clears any entered return date and locks the field, so a date cannot remain
    ''' alongside a No answer.
    ''' </summary>
    Private Sub cbIsNo_Click(sender As Object, e As EventArgs) Handles cbIsNo.Click
        dptReturnDate.Text = String.Empty
        dptReturnDate.ReadOnly = True
    End Sub

    Private Sub txtFilerName_TextChanged(sender As Object, e As EventArgs) Handles txtFilerName.TextChanged

    End Sub

    Private Sub txtEinReported_TextChanged(sender As Object, e As EventArgs) Handles txtEinReported.TextChanged

    End Sub

    Private Sub cbIsMilitary_CheckedChanged(sender As Object, e As EventArgs) Handles cbIsMilitary.CheckedChanged

    End Sub

    Private Sub txtThirdPartyTaxCorrect_TextChanged(sender As Object, e As EventArgs) Handles txtThirdPartyTaxCorrect.TextChanged

    End Sub

    Private Sub cbIsNo_CheckedChanged(sender As Object, e As EventArgs) Handles cbIsNo.CheckedChanged

    End Sub

    Private Sub txtContactPerson_TextChanged(sender As Object, e As EventArgs) Handles txtContactPerson.TextChanged

    End Sub

    Private Sub txtExplanation1_TextChanged(sender As Object, e As EventArgs) Handles txtExplanation1.TextChanged

    End Sub

End Class
