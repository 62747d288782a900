' Fills the payer fields of a tax form from a filer table and keeps the two state code and state
' ID boxes consistent with the payer's saved state ID list. Each state handler looks up rows
' through StateCodeVm by state code and _payerId, fills or checks the ID, and then calls
' EnabledStateDirect so the direct state filing checkboxes follow the corrected flag and the
' entered states. Voiding goes through CanDelete, which prompts the user, may call Delete, and
' reports the outcome through IsDeleted on the parent DataList form. The payment date box uses the
' key code saved in _changeCode by KeyDown to decide in TextChanged whether to insert slashes.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.BaseIrsFormVm
Imports LanraNix.Utilities

Partial Public Class IrsForm1099Ruc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Ensures a current recipient exists, then copies the first row of DtFiler into the parent
    ''' filer view model and mirrors it into the payer text boxes. With no rows, only the recipient
    ''' is created and the text boxes keep whatever they held. TaxId is stored after
    ''' DataEncryption.Decrypt, so both the view model and txtFederalNum hold the decrypted value.
    ''' </summary>
    Private Sub FillPayerData()
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm
        End If

        If DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            End If
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(DtFiler.Rows(0)("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = DtFiler.Rows(0)("EntityName2").ToString()
            txtFederalNum.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are always joined by a space, so an empty second part leaves a
            ' trailing space, e.g. "Acme" and "" give "Acme ".
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 + " " + Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = DtFiler.Rows(0)("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = DtFiler.Rows(0)("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = DtFiler.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.City = DtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = DtFiler.Rows(0)("AddressPostalCode").ToString()

            ' UCase makes the check case-insensitive, so "us" counts as US. A US address reads
            ' "Austin, TX 78701". A non-US one separates every part with commas and appends the
            ' name from GetCountryName, e.g. "Toronto, ON, M5V, " followed by that name.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                Dim country As String = ", " + GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode)
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City + ", " + Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince + ", " + Vm.CurrRecipientVm.ParentFilerVm.PostalCode + country
            Else
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City + ", " + Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince + " " + Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            End If

            ' An existing PhoneNumberVm is reused and only its Number is overwritten.
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = DtFiler.Rows(0)("Phone").ToString()
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = DtFiler.Rows(0)("CompContactName").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.Id = DtFiler.Rows(0)("filerId").ToString()
        End If
    End Sub
    ''' <summary>
    ''' Clears only the recipient name, taxpayer number, address and company boxes; payer fields and
    ''' the view model are left as they are.
    ''' </summary>
    Private Sub ResetOnlyRecipientData()
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtTaxpayerNo.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty

        txtCompanyName.Text = String.Empty
    End Sub

    ''' <summary>
    ''' This handler and the next make chkIsNotDetermined and chkIsTotalDistribution mutually
    ''' exclusive: checking one unchecks the other, while unchecking one leaves the other unchanged.
    ''' </summary>
    Private Sub IrsForm1099rUC_Deterclick(sender As Object, e As EventArgs) Handles chkIsNotDetermined.Click
        If chkIsNotDetermined.CheckState = CheckState.Checked Then
            chkIsNotDetermined.CheckState = CheckState.Checked
            chkIsTotalDistribution.CheckState = CheckState.Unchecked
        End If
    End Sub
    Private Sub IrsForm1099rUC_Distclick(sender As Object, e As EventArgs) Handles chkIsTotalDistribution.Click
        If chkIsTotalDistribution.CheckState = CheckState.Checked Then
            chkIsTotalDistribution.CheckState = CheckState.Checked
            chkIsNotDetermined.CheckState = CheckState.Unchecked
        End If
    End Sub

    ''' <summary>
    ''' When the box is checked, CanDelete runs the void or delete prompts; on False the box is
    ''' unchecked. That raises CheckedChanged again with Checked False, so the handler returns
    ''' without prompting twice.
    ''' </summary>
    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        If chkIsVoid.Checked Then
            If Not CanDelete() Then
                chkIsVoid.CheckState = CheckState.Unchecked
                Return
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each key release clears this slot's state filing checkbox. When the typed code matches a row
    ''' in the payer's state list, it overwrites the ID box with that row's trimmed StateID; a code
    ''' without a match leaves the ID as it was.
    ''' </summary>
    Private Sub txtState1_KeyUp(sender As Object, e As KeyEventArgs) Handles txtState1.KeyUp
        chkStateFiling1.CheckState = CheckState.Unchecked
        Dim stateCodes As New StateCodeVm
        If (stateCodes.GetStateByStateCode(txtState1.Text, _payerId)).Rows.Count > 0 Then
            txtStateIdNo1.Text = stateCodes.GetStateByStateCode(txtState1.Text, _payerId).Rows(0)("StateID").ToString().Trim()
        End If
        EnabledStateDirect()
    End Sub

    ''' <summary>
    ''' Same as the first slot, applied to txtState2, txtStateIdNo2 and chkStateFiling2.
    ''' </summary>
    Private Sub txtState2_KeyUp(sender As Object, e As KeyEventArgs) Handles txtState2.KeyUp
        chkStateFiling2.CheckState = CheckState.Unchecked
        Dim stateCodes As New StateCodeVm
        If (stateCodes.GetStateByStateCode(txtState2.Text, _payerId)).Rows.Count > 0 Then
            txtStateIdNo2.Text = stateCodes.GetStateByStateCode(txtState2.Text, _payerId).Rows(0)("StateID").ToString().Trim()
        End If
        EnabledStateDirect()
    End Sub

    ''' <summary>
    ''' Checking Corrected resets tax data and shows CorrectMessage modally, disposing it once it
    ''' closes. Unchecking reloads tax data only when Vm.TransId is set, so an unsaved transaction
    ''' keeps the reset values. EnabledStateDirect runs in both cases.
    ''' </summary>
    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
        If chkIsCorrected.Checked Then
            ResetTaxDataForCorrection()
            With New CorrectMessage
                .ShowDialog(Me)
                .Dispose()
            End With
        Else
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                FillTaxData()
            End If
            chkIsCorrected.CheckState = CheckState.Unchecked
        End If
        EnabledStateDirect()
    End Sub

    ''' <summary>
    ''' An empty state clears its ID. A code with no row for this payer clears both boxes and opens
    ''' the StateId dialog with the payer id and federal number so a list can be created. The lookup
    ''' then runs again and fills the ID only if a row exists and the ID box is blank, so an ID the
    ''' user typed is kept.
    ''' </summary>
    Private Sub txtState1_Leave(sender As Object, e As EventArgs) Handles txtState1.Leave
        If (txtState1.Text.Trim() = "") Then
            txtStateIdNo1.Text = String.Empty
            Return
        End If
        Dim stateCodes As New StateCodeVm
        If (stateCodes.GetStateByStateCode(txtState1.Text, _payerId)).Rows.Count = 0 Then
            MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information, "State ID List")
            txtState1.Text = ""
            txtStateIdNo1.Text = ""
            With New StateId(_payerId, txtFederalNum.Text)
                .ShowDialog(Me)
                .Dispose()
            End With
        End If
        If (stateCodes.GetStateByStateCode(txtState1.Text, _payerId)).Rows.Count > 0 AndAlso (txtStateIdNo1.Text.Trim()) = "" Then
            txtStateIdNo1.Text = stateCodes.GetStateByStateCode(txtState1.Text, _payerId).Rows(0)("StateID").ToString().Trim()
        End If

        EnabledStateDirect()
    End Sub

    ''' <summary>
    ''' Only warns, leaving the text in place, when a non-empty ID differs from the stored StateID
    ''' for the first slot's state. The comparison uses trimmed text and is case-sensitive.
    ''' </summary>
    Private Sub txtStateIdNo1_Leave(sender As Object, e As EventArgs) Handles txtStateIdNo1.Leave
        Dim stateCodes As New StateCodeVm
        If (stateCodes.GetStateByStateCode(txtState1.Text, _payerId)).Rows.Count > 0 AndAlso ((txtStateIdNo1.Text.Trim()) <> "" And (txtStateIdNo1.Text.Trim()) <> stateCodes.GetStateByStateCode(txtState1.Text, _payerId).Rows(0)("StateID").ToString().Trim()) Then
            MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")
        End If
    End Sub

    ''' <summary>
    ''' Mirrors txtState1_Leave for the second slot.
    ''' </summary>
    Private Sub txtState2_Leave(sender As Object, e As EventArgs) Handles txtState2.Leave
        If (txtState2.Text.Trim() = "") Then
            txtStateIdNo2.Text = String.Empty
            Return
        End If
        Dim stateCodes As New StateCodeVm
        If (stateCodes.GetStateByStateCode(txtState2.Text, _payerId)).Rows.Count = 0 Then
            MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information, "State ID List")
            txtState2.Text = ""
            txtStateIdNo2.Text = ""
            With New StateId(_payerId, txtFederalNum.Text)
                .ShowDialog(Me)
                .Dispose()
            End With
        End If
        If (stateCodes.GetStateByStateCode(txtState2.Text, _payerId)).Rows.Count > 0 AndAlso (txtStateIdNo2.Text.Trim()) = "" Then
            txtStateIdNo2.Text = stateCodes.GetStateByStateCode(txtState2.Text, _payerId).Rows(0)("StateID").ToString().Trim()
        End If

        EnabledStateDirect()
    End Sub
    ''' <summary>
    ''' Same check as the first slot's ID, but skipped entirely while txtState2 is empty.
    ''' </summary>
    Private Sub txtStateId2_Leave(sender As Object, e As EventArgs) Handles txtStateIdNo2.Leave
        If (txtState2.Text <> String.Empty) Then
            Dim stateCodes As New StateCodeVm
            If (stateCodes.GetStateByStateCode(txtState2.Text, _payerId)).Rows.Count > 0 AndAlso ((txtStateIdNo2.Text.Trim()) <> "" And (txtStateIdNo2.Text.Trim()) <> stateCodes.GetStateByStateCode(txtState2.Text, _payerId).Rows(0)("StateID").ToString().Trim()) Then
                MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")
            End If
        End If
    End Sub

    Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
        If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then
            txtAccountNumber.Text = txtAccountNumber.Text.Trim
        End If
    End Sub

    ''' <summary>
    ''' Auto-inserts slashes while a date is typed. It is skipped when the last key code was 8 or
    ''' the text is empty; otherwise a slash is added when the text without slashes has 2 or 4
    ''' characters and does not already end in "/". Typing 0,3 gives "03/" and then 1,5 gives
    ''' "03/15/", with the caret moved to the end.
    ''' </summary>
    Private Sub dtpPaymentDate_TextChanged(sender As Object, e As EventArgs) Handles dtpPaymentDate.TextChanged
        If Not (_changeCode = 8 Or String.IsNullOrEmpty(sender.text)) Then
            dtpPaymentDate.ForeColor = Color.Black
            If (Replace(sender.text, "/", "").Length = 2 Or Replace(sender.text, "/", "").Length = 4) AndAlso (sender.text.Substring(sender.text.Length - 1) = "/") = False Then
                sender.Text += "/"
                sender.SelectionStart = Len(sender.text)
            End If
        End If
    End Sub

    ''' <summary>
    ''' KeyDown fires before TextChanged, so this key code is the one the slash logic above checks.
    ''' </summary>
    Private Sub dtpPaymentDate_KeyDown(sender As Object, e As KeyEventArgs) Handles dtpPaymentDate.KeyDown
        _changeCode = e.KeyCode
    End Sub

    ''' <summary>
    ''' Clears the "MM/DD/YYYY" placeholder only when it is the exact text; the colour turns black
    ''' in either case.
    ''' </summary>
    Private Sub dtpPaymentDate_Click(sender As Object, e As EventArgs) Handles dtpPaymentDate.Click
        If dtpPaymentDate.Text = "MM/DD/YYYY" Then
            dtpPaymentDate.Text = ""
            dtpPaymentDate.ForeColor = Color.Black
        Else
            dtpPaymentDate.ForeColor = Color.Black
        End If
    End Sub
    ''' <summary>
    ''' While Corrected is checked, both state filing boxes are unchecked and disabled. Otherwise
    ''' each is enabled only when StateFilingDirectR returns True for its upper-cased state code.
    ''' That branch does not uncheck a box it disables.
    ''' </summary>
    Private Sub EnabledStateDirect()
        If chkIsCorrected.CheckState = CheckState.Checked Then
            chkStateFiling1.CheckState = CheckState.Unchecked
            chkStateFiling2.CheckState = CheckState.Unchecked
            chkStateFiling1.Enabled = False
            chkStateFiling2.Enabled = False
        Else
            Dim validate As New FilerAndRecipientValidator
            If validate.StateFilingDirectR(UCase(txtState1.Text)) = True Then
                chkStateFiling1.Enabled = True
            Else
                chkStateFiling1.Enabled = False
            End If
            If validate.StateFilingDirectR(UCase(txtState2.Text)) = True Then
                chkStateFiling2.Enabled = True
            Else
                chkStateFiling2.Enabled = False
            End If

        End If
    End Sub
    ''' <summary>
    ''' Returns whether the void may proceed. On the way it may delete the record, switch the form
    ''' to corrected, uncheck chkIsVoid, and set IsDeleted on the parent form, which is assumed to
    ''' be a DataList. The checks run in a fixed order: corrected forms are refused first, then
    ''' printed, then e-filed, and anything else gets a plain confirmation.
    ''' </summary>
    Public Function CanDelete() As Boolean
        Dim frmList As DataList = Me.ParentForm
        CanDelete = True
        '
        '   Make sure NOT corrected
        '
        If chkIsCorrected.Checked Then
            MsgBox(VoidCorrectedForm, MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(frmList.SelectedIrsForm))
            chkIsVoid.CheckState = CheckState.Unchecked
            CanDelete = False
            frmList.IsDeleted = False
        End If

        If CanDelete Then
            '
            ' Check IF Printed Form.
            '
            If Vm.IsPrinted1099R(EnumUtil.GetEnumDescription(frmList.SelectedIrsForm)) = "True" Then
                ' Printed forms get a three-button prompt. The result in StringUtil.RetVar is
                ' matched against MsgBoxResult values, where No deletes, Yes corrects, and
                ' anything else cancels.
                StringUtil.RetVar = MyMsg.XMsgBox(VoidPrintedForm, EnumUtil.GetEnumDescription(frmList.SelectedIrsForm), MyMsg.FlagType.Question, MyMsg.DefaultButton.DefaultButton3 _
                                               , 0, 0, "Correct Form", "Delete Form", "Cancel", Nothing, 0)
                Select Case StringUtil.RetVar

                    Case MsgBoxResult.No       ' DELETE

                        CanDelete = True
                        Delete()
                        frmList.IsDeleted = True
                    ' Setting Checked in code does not raise chkIsCorrected's Click event, so the
                    ' correction reset and message are repeated here explicitly.
                    Case MsgBoxResult.Yes     ' CORRECT
                        chkIsVoid.CheckState = CheckState.Unchecked
                        CanDelete = False
                        frmList.IsDeleted = False
                        chkIsCorrected.Checked = True
                        ResetTaxDataForCorrection()
                        With New CorrectMessage
                            .ShowDialog(Me)
                            .Dispose()
                        End With
                    Case Else 'cancel
                        chkIsVoid.CheckState = CheckState.Unchecked
                        CanDelete = False
                        frmList.IsDeleted = False
                End Select
            ElseIf Vm.IsEfiled1099R(EnumUtil.GetEnumDescription(frmList.SelectedIrsForm)) = "True" Then
                MsgBox(VoidEfiledForm, MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(frmList.SelectedIrsForm))
                chkIsVoid.CheckState = CheckState.Unchecked
                CanDelete = False
                frmList.IsDeleted = False
            Else
                ' A two-button confirmation; only a No result deletes, and every other result
                ' cancels and unchecks the void box.
                StringUtil.RetVar = MyMsg.XMsgBox(VoidRegularForm, EnumUtil.GetEnumDescription(frmList.SelectedIrsForm), MyMsg.FlagType.Question, MyMsg.DefaultButton.DefaultButton2 _
                            , 0, 0, "Cancel", "Delete Form", Nothing, Nothing, 0)
                Select Case StringUtil.RetVar

                    Case MsgBoxResult.No       ' DELETE
                        CanDelete = True
                        Delete()
                        frmList.IsDeleted = True


                    Case Else
                        '   CANCEL
                        chkIsVoid.CheckState = CheckState.Unchecked
                        CanDelete = False
                        frmList.IsDeleted = False
                End Select
            End If
        End If
    End Function

    Private Sub txtState1_TextChanged(sender As Object, e As EventArgs) Handles txtState1.TextChanged

    End Sub

End Class
