' Fills the payer block of the 1099-DIV entry control from the first filer row and manages the
' state-code, void and corrected-form inputs. Payer data moves from the filer table into the filer
' view model hung off the current recipient, and then into the text boxes. State code boxes look
' up the state ID on each key release and check it again on leave; the lookup is keyed by the
' payer ID. CanDelete is the single gate for voiding: the void check box calls it and it reports
' back to the parent DataList through IsDeleted.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1099DivUc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Only the first filer row is read, and only when the table has rows; otherwise the filer view
    ''' model and the payer boxes keep whatever they held before. The recipient and its parent filer
    ''' are created on demand, so later code can assume both exist.
    ''' </summary>
    Private Sub FillPayerData()
        'Filer Data
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm
        End If
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then

            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            End If
            ' The tax ID is stored encrypted in the filer table and is decrypted before it reaches
            ' the view model and the text box.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0).Item("TaxId").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName2").ToString
            txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' Both entity names are joined with one space, so an empty second name leaves a
            ' trailing space in the box.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 + " " + Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStreetLine1").ToString
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStreetLine2").ToString
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressCity").ToString
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressCountryCode").ToString
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressPostalCode").ToString
            ' UCase makes "us" and "US" both take the domestic format. A domestic address reads
            ' "Austin, TX 78701". Any other country puts commas between all parts and adds the
            ' country name from GetCountryName, for example "Toronto, ON, M5V 1A1, " followed by
            ' that name.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                Dim temp As String = ", " + BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode)
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City + ", " + Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince + ", " + Vm.CurrRecipientVm.ParentFilerVm.PostalCode + temp
            Else
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City + ", " + Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince + " " + Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            End If
            ' The phone view model is created only if missing, so an existing one is reused and
            ' only its number is replaced.
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0).Item("Phone").ToString
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            ' The contact person and the filer ID go into the view model only; no box shows them.
            ' The ID is read as text and converted with CInt.
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0).Item("CompContactName").ToString
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0).Item("filerId").ToString)
        End If
    End Sub

    ''' <summary>
    ''' Clears only the recipient name, TIN, address and company boxes. Payer boxes and amount boxes
    ''' keep their values.
    ''' </summary>
    Private Sub ResetOnlyRecipientData()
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
    ''' Only the act of checking the box matters. CanDelete shows the prompts and may delete the
    ''' form, and this handler unchecks the box when it returns False. Unchecking raises this event
    ''' again, but with Checked False it does nothing.
    ''' </summary>
    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        If chkIsVoid.Checked = True Then
            If Not CanDelete() Then
                chkIsVoid.CheckState = CheckState.Unchecked
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Entering the second state box shows the view model's warning once state 1 already has both a
    ''' code and an ID.
    ''' </summary>
    Private Sub txtState2_Enter(sender As Object, e As EventArgs) Handles txtState2.Enter
        If txtState1.Text.Trim <> "" AndAlso txtStateIDNo1.Text.Trim <> "" Then
            MsgBox(Vm.SecondStateDataMessage(), MsgBoxStyle.Critical, "1099-DIV")
        End If
    End Sub

    ''' <summary>
    ''' The typed code is looked up for this payer on every key release. When it matches, the stored
    ''' state ID overwrites whatever is in the ID box.
    ''' </summary>
    Private Sub txtState1_KeyUp(sender As Object, e As KeyEventArgs) Handles txtState1.KeyUp
        Dim objState As New StateCodeVm()
        If objState.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count > 0 Then
            txtStateIDNo1.Text = objState.GetStateByStateCode(txtState1.Text, _payerId).Rows(0).Item("StateID").ToString.Trim
        End If
    End Sub

    Private Sub txtState2_KeyUp(sender As Object, e As KeyEventArgs) Handles txtState2.KeyUp
        Dim objState As New StateCodeVm()
        If objState.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count > 0 Then
            txtStateIDNo2.Text = objState.GetStateByStateCode(txtState2.Text, _payerId).Rows(0).Item("StateID").ToString.Trim
        End If
    End Sub

    ''' <summary>
    ''' Checking the box clears the tax amounts for a corrected entry and shows the correction
    ''' notice. Unchecking reloads the saved tax data, but only when the form already has a
    ''' transaction ID, that is, when it was saved before.
    ''' </summary>
    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
        If chkIsCorrected.Checked Then
            ResetTaxDataForCorrection()
            Dim msg As New CorrectMessage
            msg.ShowDialog(Me)
            msg.Dispose()
        Else
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                FillTaxData()
            End If
            chkIsCorrected.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' An empty code also clears its ID. When the payer has no stored ID for a non-empty code, both
    ''' boxes are cleared and the StateId dialog opens so the user can create one.
    ''' </summary>
    Private Sub txtState1_Leave(sender As Object, e As EventArgs) Handles txtState1.Leave
        If txtState1.Text.Trim = "" Then
            txtStateIDNo1.Text = String.Empty
            Exit Sub
        Else
            Dim objState As New StateCodeVm()
            If objState.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count = 0 Then
                MsgBox("Please create State Id list for this payer in the State ID form.", vbInformation + vbOKOnly, "State ID List")
                txtState1.Text = ""
                txtStateIDNo1.Text = ""
                Dim si As New StateId(_payerId, txtTaxpayerNo.Text)
                si.ShowDialog(Me)
                si.Dispose()
            End If
            ' The ID is filled only when the code matches and the ID box is still empty, so an ID
            ' the user has already entered is kept.
            If objState.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count > 0 Then
                If txtStateIDNo1.Text.Trim = "" Then
                    txtStateIDNo1.Text = objState.GetStateByStateCode(txtState1.Text, _payerId).Rows(0).Item("StateID").ToString.Trim
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rules as the first state box, applied to the second code and ID pair.
    ''' </summary>
    Private Sub txtState2_Leave(sender As Object, e As EventArgs) Handles txtState2.Leave
        If txtState2.Text.Trim = "" Then
            txtStateIDNo2.Text = String.Empty
            Exit Sub
        Else
            Dim objState As New StateCodeVm()
            If objState.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count = 0 Then
                MsgBox("Please create State Id list for this payer in the State ID form.", vbInformation + vbOKOnly, "State ID List")
                txtState2.Text = ""
                txtStateIDNo2.Text = ""
                Dim si As New StateId(_payerId, txtTaxpayerNo.Text)
                si.ShowDialog(Me)
                si.Dispose()
            End If
            If objState.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count > 0 Then
                If txtStateIDNo2.Text.Trim = "" Then
                    txtStateIDNo2.Text = objState.GetStateByStateCode(txtState2.Text, _payerId).Rows(0).Item("StateID").ToString.Trim
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This only warns: when the typed ID differs from the one stored for this payer and state, the
    ''' message appears, but the typed value stays.
    ''' </summary>
    Private Sub txtStateId2_Leave(sender As Object, e As EventArgs) Handles txtStateIDNo2.Leave
        If Not txtState2.Text = String.Empty Then
            Dim objState As New StateCodeVm()
            Dim stateDt As DataTable = objState.GetStateByStateCode(txtState2.Text, _payerId)
            If stateDt.Rows.Count > 0 Then
                If txtStateIDNo2.Text.Trim <> "" And txtStateIDNo2.Text.Trim <> objState.GetStateByStateCode(txtState2.Text, _payerId).Rows(0).Item("StateID").ToString.Trim Then
                    MsgBox("Please use the same State ID for this state.", vbExclamation + vbOKOnly, "State ID")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Leading and trailing spaces are removed when focus leaves the account number box.
    ''' </summary>
    Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
        If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then
            txtAccountNumber.Text = txtAccountNumber.Text.Trim
        End If
    End Sub

    ''' <summary>
    ''' Returns True only on the paths that call Delete; every other path returns False, unchecks
    ''' the void box and sets dl.IsDeleted to False. The checks run in this order: corrected forms
    ''' cannot be voided; printed forms offer to correct or delete; e-filed forms are refused; all
    ''' other forms offer to cancel or delete.
    ''' </summary>
    Public Function CanDelete() As Boolean

        ' The form name shown in every message title comes from the parent DataList's selected IRS
        ' form.
        Dim dl As DataList = TryCast(Me.ParentForm, DataList)
        Dim canDel As Boolean = True

        If chkIsCorrected.Checked Then
            MsgBox(BaseIrsFormVm.VoidCorrectedForm, vbCritical, EnumUtil.GetEnumDescription(dl.SelectedIrsForm))
            chkIsVoid.CheckState = CheckState.Unchecked
            canDel = False
            dl.IsDeleted = False
        End If
        If canDel Then
            ' The view model answers with the text "True" rather than a Boolean, so the result is
            ' compared as a string.
            If Vm.IsPrinted1099Div(EnumUtil.GetEnumDescription(dl.SelectedIrsForm)) = "True" Then
                ' The three buttons are labelled Correct Form, Delete Form and Cancel, and the
                ' default is the third. The code takes Yes as correct, No as delete, and any other
                ' result as cancel.
                StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidPrintedForm, EnumUtil.GetEnumDescription(dl.SelectedIrsForm), MyMsg.FlagType.mbYesNoCancel, MyMsg.DefaultButton.mbDefaultButton3, 0, 0, "Correct Form", "Delete Form", "Cancel", Nothing, 0)
                If StringUtil.RetVar = MsgBoxResult.No Then
                    canDel = True
                    Delete()
                    dl.IsDeleted = True
                ElseIf StringUtil.RetVar = MsgBoxResult.Yes Then
                    chkIsVoid.CheckState = CheckState.Unchecked
                    canDel = False
                    dl.IsDeleted = False
                    chkIsCorrected.Checked = True
                    ResetTaxDataForCorrection()
                    Dim msg As New CorrectMessage
                    msg.ShowDialog(Me)
                    msg.Dispose()
                Else
                    chkIsVoid.CheckState = CheckState.Unchecked
                    canDel = False
                    dl.IsDeleted = False
                End If
            Else
                ' An e-filed form that was never printed cannot be voided here; the user only gets
                ' the message.
                If Vm.IsEfiled1099Div(EnumUtil.GetEnumDescription(dl.SelectedIrsForm)) = "True" Then
                    MsgBox(BaseIrsFormVm.VoidEfiledForm, vbCritical, EnumUtil.GetEnumDescription(dl.SelectedIrsForm))
                    chkIsVoid.CheckState = CheckState.Unchecked
                    canDel = False
                    dl.IsDeleted = False
                Else
                    ' For a regular form the buttons are Cancel and Delete Form, and No means
                    ' delete.
                    StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidRegularForm, EnumUtil.GetEnumDescription(dl.SelectedIrsForm), MyMsg.FlagType.mbYesNoCancel, MyMsg.DefaultButton.mbDefaultButton2, 0, 0, "Cancel", "Delete Form", Nothing, Nothing, 0)
                    If StringUtil.RetVar = MsgBoxResult.No Then
                        canDel = True
                        Delete()
                        dl.IsDeleted = True
                    Else
                        chkIsVoid.CheckState = CheckState.Unchecked
                        canDel = False
                        dl.IsDeleted = False
                    End If
                End If
            End If
        End If
        Return canDel
    End Function

    Private Sub txtState1_TextChanged(sender As Object, e As EventArgs) Handles txtState1.TextChanged

    End Sub

    Private Sub txtAccountNumber_TextChanged(sender As Object, e As EventArgs) Handles txtAccountNumber.TextChanged

    End Sub

    Private Sub txtRecipientNameFirst_TextChanged(sender As Object, e As EventArgs) Handles txtRecipientNameFirst.TextChanged

    End Sub
End Class
