' Fills the payer section of this 1099-INT control from the first row of BaseIrsFormVm.DtFiler,
' copying each value into Vm.CurrRecipientVm.ParentFilerVm and the matching text boxes. It also
' handles the void and corrected check boxes and the two state/state ID pairs. Each state pair is
' checked against the payer's state ID list, looked up through StateCodeVm using _payerId.
' CanDelete decides whether the form is deleted, switched to a correction or left alone, and it
' reports the outcome through the hosting DataList's IsDeleted flag. EnabledStateDirect runs after
' state edits and correction toggles, so the direct state filing boxes always follow the current
' state codes and correction flag.
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.ViewModel
Partial Public Class IrsForm1099IntUc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Function to set filer value.
    ''' </summary>
    Private Sub FillPayerData()

        ' The recipient view model is created on demand so the ParentFilerVm assignments below
        ' never dereference Nothing.
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm()
        End If
        ' Only the first filer row is read. With an empty table nothing is assigned, and the text
        ' boxes keep whatever they showed before.
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            End If
            ' The tax ID is stored decrypted, and that same text is later passed to the StateId
            ' dialog from txtTaxpayerNo.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString

            txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' Both name parts are joined with one space, so an empty EntityName2 leaves a trailing
            ' space in the displayed name.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2

            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString
            Dim tmpCountry As String
            ' UCase makes "us" and "US" both count as domestic. Example: Austin, TX, US, 78701
            ' gives "Austin, TX 78701". A non-US code inserts ", <country name>, " before the
            ' postal code, giving "City, ST , <country name>, Postal".
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                tmpCountry = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) & ", "
            Else
                tmpCountry = ""
            End If
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & " " & tmpCountry & Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            ' Phone is created on demand so the Number assignment cannot hit Nothing.
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            ' The contact name is kept on the view model only; no text box shows it.
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString
            ' filerId goes through ToString before CInt, so an empty or non-numeric value makes
            ' CInt throw.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString)
        End If
    End Sub

    ''' <summary>
    ''' Function to empty the recipient screen details.
    ''' </summary>
    Private Sub ResetOnlyRecipientData()

        ' Only the recipient text boxes are blanked. Payer fields, amounts and the view model are
        ' left unchanged.
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtFederalNum.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty
        txtCompanyName.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Event to void the payer , void all recipients and companies
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        'Code For Delete All Data

        If chkIsVoid.Checked Then
            ' Only checking the box triggers the void flow, and CanDelete may delete the form
            ' itself. Setting the state back to Unchecked raises CheckedChanged again, but with
            ' Checked now False that second pass does nothing.
            If CanDelete() = False Then
                chkIsVoid.CheckState = CheckState.Unchecked
                Return
            End If
        End If
    End Sub
    Private Sub txtState2_Enter(sender As Object, e As EventArgs) Handles txtState2.Enter
        ' This only warns when the user enters the second state while the first state and its ID
        ' are both filled. Focus is not moved.
        If Not txtState1.Text.Trim = "" AndAlso Not txtStateIDNo1.Text.Trim = "" Then
            MsgBox(Vm.SecondStateDataMessage, MsgBoxStyle.Critical, "1099-INT")
        End If
    End Sub

    ''' <summary>
    ''' Every keystroke clears the direct filing box and repeats the lookup. On a match, the first
    ''' row's StateID overwrites txtStateIDNo1. With no match, the ID text stays as it was.
    ''' </summary>
    Private Sub txtState1_KeyUp(sender As Object, e As KeyEventArgs) Handles txtState1.KeyUp
        chkStateFiling1.CheckState = CheckState.Unchecked
        Dim SC As New StateCodeVm()
        If SC.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count > 0 Then
            txtStateIDNo1.Text = SC.GetStateByStateCode(txtState1.Text, _payerId).Rows(0)("StateID").ToString.Trim
        End If
        EnabledStateDirect()
    End Sub

    Private Sub txtState2_KeyUp(sender As Object, e As KeyEventArgs) Handles txtState2.KeyUp
        chkStateFiling2.CheckState = CheckState.Unchecked
        Dim SC As New StateCodeVm()
        If SC.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count > 0 Then
            txtStateIDNo2.Text = SC.GetStateByStateCode(txtState2.Text, _payerId).Rows(0)("StateID").ToString.Trim
        End If
        EnabledStateDirect()
    End Sub


    ''' <summary>
    ''' Method for correct a payer , correct all recipients and companies a payer
    ''' </summary>
    ''' <param name="sender">
    ''' </param>
    ''' <param name="e">
    ''' </param>
    ''' <remarks>
    ''' </remarks>
    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
        ' In a Click handler, Checked already holds the new value. Checking clears the tax data
        ' and then shows the modal CorrectMessage. Unchecking reloads the tax data only when
        ' Vm.TransId is set.
        If chkIsCorrected.Checked Then
            Dim correct As CorrectMessage
            ResetTaxDataForCorrection()
            correct = New CorrectMessage
            correct.ShowDialog(Me)
            correct.Dispose()
        Else
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                FillTaxData()
            End If
            chkIsCorrected.Checked = False
        End If
        ' This runs last so that a checked corrected box leaves both direct state filing boxes
        ' unchecked and disabled.
        EnabledStateDirect()
    End Sub


    ''' <summary>
    ''' A blank state clears its ID and exits before EnabledStateDirect, so chkStateFiling1 keeps
    ''' the enabled state it had before.
    ''' </summary>
    Private Sub txtState1_Leave(sender As Object, e As EventArgs) Handles txtState1.Leave
        If txtState1.Text.Trim = "" Then
            txtStateIDNo1.Text = String.Empty
            Exit Sub
        Else

            Dim SC As New StateCodeVm()
            ' When the payer has no ID for this state, the state and ID are cleared and the
            ' StateId dialog opens modally for this payer so the list can be created.
            If SC.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count = 0 Then
                MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information, "State ID List")
                txtState1.Text = ""
                txtStateIDNo1.Text = ""
                Dim payerStateId = New StateId(_payerId, txtTaxpayerNo.Text)
                payerStateId.ShowDialog(Me)
                payerStateId.Dispose()
            End If

            ' The lookup runs again after the possible dialog. A blank ID is filled from the list,
            ' but an ID the user typed is kept, and txtStateIdNo1_Leave warns about it instead.
            If SC.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count > 0 Then
                If txtStateIDNo1.Text.Trim = "" Then
                    txtStateIDNo1.Text = SC.GetStateByStateCode(txtState1.Text, _payerId).Rows(0)("StateID").ToString.Trim
                End If
            End If
        End If
        EnabledStateDirect()
    End Sub

    Private Sub txtStateIdNo1_Leave(sender As Object, e As EventArgs) Handles txtStateIDNo1.Leave
        Dim SC As New StateCodeVm()
        If SC.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count > 0 Then
            ' The warning appears only for a non-blank ID that differs from the first listed
            ' StateID. The typed value is not changed.
            If txtStateIDNo1.Text.Trim <> "" And txtStateIDNo1.Text.Trim <> SC.GetStateByStateCode(txtState1.Text, _payerId).Rows(0)("StateID").ToString.Trim Then
                MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")
            End If
        End If
    End Sub

    ''' <summary>
    ''' This mirrors txtState1_Leave for the second state pair.
    ''' </summary>
    Private Sub txtState2_Leave(sender As Object, e As EventArgs) Handles txtState2.Leave
        If txtState2.Text.Trim = "" Then
            txtStateIDNo2.Text = String.Empty

            Exit Sub
        End If
        Dim SC As New StateCodeVm()
        If SC.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count = 0 Then
            MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information, "State ID List")
            txtState2.Text = ""
            txtStateIDNo2.Text = ""
            Dim payerStateId = New StateId(_payerId, txtTaxpayerNo.Text)
            payerStateId.ShowDialog(Me)
            payerStateId.Dispose()
        End If

        If SC.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count > 0 Then
            ' An ID already typed is left as entered; only a blank ID gets the listed value.
            If txtStateIDNo2.Text.Trim <> "" Then

            Else
                If txtStateIDNo2.Text.Trim = "" Then
                    txtStateIDNo2.Text = SC.GetStateByStateCode(txtState2.Text, _payerId).Rows(0)("StateID").ToString.Trim

                End If
            End If
        End If
        EnabledStateDirect()
    End Sub
    Private Sub txtStateId2_Leave(sender As Object, e As EventArgs) Handles txtStateIDNo2.Leave
        ' Unlike the first pair, the ID check is skipped entirely while the second state is blank.
        If txtState2.Text <> String.Empty Then
            Dim SC As New StateCodeVm()
            If SC.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count > 0 Then
                If txtStateIDNo2.Text.Trim <> "" And txtStateIDNo2.Text.Trim <> SC.GetStateByStateCode(txtState2.Text, _payerId).Rows(0)("StateID").ToString.Trim Then
                    MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")
                End If
            End If
        End If
    End Sub
    Private Sub txtTaxExemptAndCUSIPNo_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtTaxExemptAndCUSIPNo.KeyPress
    End Sub

    ''' <summary>
    ''' Checks if the user wants to void the company. Prints Void Message if already printed.
    ''' </summary>
    Public Function CanDelete() As Boolean

        ' The result is True only on the paths that call Delete(). Each path also sets
        ' pForm.IsDeleted to match, so the control must be hosted in a DataList.
        Dim canDeleteNow As Boolean
        Dim pForm As DataList
        pForm = TryCast(Me.ParentForm, DataList)
        canDeleteNow = True
        ' A corrected form cannot be voided: the box is unchecked and no delete happens.
        If chkIsCorrected.Checked = True Then
            MsgBox(BaseIrsFormVm.VoidCorrectedForm, MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(pForm.SelectedIrsForm))
            chkIsVoid.CheckState = CheckState.Unchecked
            canDeleteNow = False
            pForm.IsDeleted = False
        End If
        If canDeleteNow = True Then
            ' The printed and e-filed checks return strings compared with "True". A printed form
            ' gets a three-choice prompt whose third button is the default.
            If Vm.IsPrinted1099Int(EnumUtil.GetEnumDescription(pForm.SelectedIrsForm)) = "True" Then
                StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidPrintedForm, EnumUtil.GetEnumDescription(pForm.SelectedIrsForm), MyMsg.FlagType.vbQuestion, MyMsg.DefaultButton.vbDefaultButton3, 0, 0, "Correct Form", "Delete Form", "Cancel", Nothing, 0)
                ' vbNo deletes the form, vbYes turns the void into a correction, and any other
                ' answer cancels.
                If StringUtil.RetVar = vbNo Then
                    canDeleteNow = True
                    Delete()
                    pForm.IsDeleted = True
                ElseIf StringUtil.RetVar = vbYes Then
                    chkIsVoid.CheckState = CheckState.Unchecked
                    canDeleteNow = False
                    pForm.IsDeleted = False
                    ' Setting Checked from code does not raise Click, so the correction reset and
                    ' dialog that chkIsCorrected_Click would run are done here directly.
                    chkIsCorrected.Checked = True
                    ResetTaxDataForCorrection()
                    Dim correct = New CorrectMessage
                    correct.ShowDialog(Me)
                    correct.Dispose()
                Else
                    chkIsVoid.CheckState = CheckState.Unchecked
                    canDeleteNow = False
                    pForm.IsDeleted = False
                End If
            Else
                ' A form that is not printed but has been e-filed cannot be voided at all.
                If Vm.IsEfiled1099Int(EnumUtil.GetEnumDescription(pForm.SelectedIrsForm)) = "True" Then
                    MsgBox(BaseIrsFormVm.VoidEfiledForm, MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(pForm.SelectedIrsForm))
                    chkIsVoid.CheckState = CheckState.Unchecked
                    canDeleteNow = False
                    pForm.IsDeleted = False
                Else
                    ' For an ordinary form, vbNo deletes it and any other answer, including the
                    ' default second button, cancels the void.
                    StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidRegularForm, EnumUtil.GetEnumDescription(pForm.SelectedIrsForm), MyMsg.FlagType.vbQuestion, MyMsg.DefaultButton.vbDefaultButton2, 0, 0, "Cancel", "Delete Form", Nothing, Nothing, 0)
                    If StringUtil.RetVar = vbNo Then
                        canDeleteNow = True
                        Delete()
                        pForm.IsDeleted = True
                    Else
                        chkIsVoid.CheckState = CheckState.Unchecked
                        canDeleteNow = False
                        pForm.IsDeleted = False
                    End If
                End If
            End If
        End If
        Return canDeleteNow
    End Function

    ''' <summary>
    ''' Whitespace is trimmed only when focus leaves the field, so all-blank input ends up empty.
    ''' </summary>
    Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
        If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then
            txtAccountNumber.Text = txtAccountNumber.Text.Trim
        End If
    End Sub

    Private Sub EnabledStateDirect()
        ' A corrected form never files directly with a state, so both boxes are cleared and
        ' disabled before the validator is consulted.
        If chkIsCorrected.CheckState = CheckState.Checked Then
            chkStateFiling1.CheckState = CheckState.Unchecked
            chkStateFiling2.CheckState = CheckState.Unchecked
            chkStateFiling1.Enabled = False
            chkStateFiling2.Enabled = False
            Exit Sub
        End If

        Dim Validator = New FilerAndRecipientValidator()
        ' Each slot is enabled on its own from its upper-cased state code, so lowercase input
        ' matches too. A blank code is also passed to the validator.
        If Validator.StateFilingDirectINT((UCase(txtState1.Text))) = True Then
            chkStateFiling1.Enabled = True
        Else
            chkStateFiling1.Enabled = False
        End If
        If Validator.StateFilingDirectINT((UCase(txtState2.Text))) = True Then
            chkStateFiling2.Enabled = True
        Else
            chkStateFiling2.Enabled = False
        End If

    End Sub

    Private Sub txtState1_TextChanged(sender As Object, e As EventArgs) Handles txtState1.TextChanged
    End Sub

End Class
