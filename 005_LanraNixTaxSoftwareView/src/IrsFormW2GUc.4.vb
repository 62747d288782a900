' Binds payer data and handles field events on the W-2G entry control. FillPayerData copies the
' first filer row into the current recipient's parent filer view model, and from there into the
' payer text boxes. The state name and state ID boxes are checked against the payer's stored state
' ID list on key-up and when the user leaves each box. The void and corrected check boxes drive
' CanDelete, ResetTaxDataForCorrection and FillTaxData, and CanDelete reports its outcome to the
' parent DataList through IsDeleted.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsFormW2GUc
    Inherits UserControl

    ''' <summary>
    ''' Only row 0 of DtFiler is read. Missing child view models (recipient, filer, phone) are
    ''' created first, so the assignments below never hit a null parent. If the table is empty, only
    ''' the recipient view model is ensured and the boxes are left unchanged.
    ''' </summary>
    Private Sub FillPayerData()
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm()
        End If
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            End If
            ' CBool and CInt convert the column text, such as "True" or "42". Text that cannot be
            ' converted throws an invalid cast exception.
            Vm.CurrRecipientVm.ParentFilerVm.IsTaxIdSsn = CBool(BaseIrsFormVm.DtFiler.Rows(0).Item("IsTaxIdSSN").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.BusinessEntityId = CInt(BaseIrsFormVm.DtFiler.Rows(0).Item("Id").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0).Item("Id").ToString())
            ' The tax ID is stored encrypted and is decrypted here, so both the model and
            ' txtFederalNum hold the readable value.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0).Item("TaxId").ToString())

            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName2").ToString()

            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStreetLine1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStreetLine2").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressPostalCode").ToString()

            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0).Item("Phone").ToString()

            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0).Item("CompKindOfPayer").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0).Item("CompKindOfEmployer").ToString()


            txtFederalNum.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            txtFilerName1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1
            txtFilerName2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1.ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2.ToString()

            Dim CountryName2 As String
            ' UCase makes the test case-insensitive, so "us" also counts as domestic. For a US
            ' filer the line reads "Austin, TX 78701". For any other country, the name from
            ' GetCountryName is inserted between commas, giving "City, Province, CountryName,
            ' Postal".
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                CountryName2 = ", " + BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) + ", "
            Else
                CountryName2 = " "
            End If
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City + ", " + Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince + CountryName2 + Vm.CurrRecipientVm.ParentFilerVm.PostalCode

            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number.ToString()
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0).Item("CompContactName").ToString()
            ' Id is assigned again here, from the filerId column, so this value replaces the one
            ' taken from Id earlier.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0).Item("filerId").ToString())

        End If
    End Sub

    ''' <summary>
    ''' Clears only the recipient name, tax ID and address boxes. Payer fields and view model data
    ''' are left as they are.
    ''' </summary>
    Private Sub ResetOnlyRecipientData()
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtWindowTaxId.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty
    End Sub


    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        If chkIsVoid.Checked Then

            ' If CanDelete returns False, the box is unchecked again. That raises CheckedChanged
            ' once more, but with Checked False, so CanDelete is not called a second time.
            If Not CanDelete() Then
                Me.chkIsVoid.CheckState = CheckState.Unchecked
                Exit Sub
            End If

        End If
    End Sub

    ''' <summary>
    ''' Strips thousands separators before reformatting, so "1,234.5" reaches FormatNumber as
    ''' "1234.5". MaxLength is capped at 16 each time the box loses focus.
    ''' </summary>
    Private Sub AmtBox2_Leave(sender As Object, e As EventArgs)
        Dim _tb As TextBox = DirectCast(sender, TextBox)

        Dim strMoney As String = _tb.Text
        _tb.MaxLength = 16
        strMoney = Replace(strMoney, ",", String.Empty)
        _tb.Text = ValidationList.FormatNumber(strMoney)
    End Sub

    Private Sub txtStateName_KeyUp(sender As Object, e As KeyEventArgs) Handles txtStateName.KeyUp
        Dim mystate As StateCodeVm = New StateCodeVm()
        ' Runs a lookup on every key release. It fills the ID only on a match and leaves an
        ' existing ID in place when there is no match.
        If mystate.GetStateByStateCode(txtStateName.Text, _payerId).Rows.Count > 0 Then

            txtStateId.Text = mystate.GetStateByStateCode(txtStateName.Text, _payerId).Rows(0).Item("StateID").ToString.Trim

        End If
    End Sub

    Private Sub txtStateName_TextChanged(sender As Object, e As EventArgs) Handles txtStateName.TextChanged

    End Sub

    Private Sub txtStateName_Leave(sender As Object, e As EventArgs) Handles txtStateName.Leave
        ' A blank state name clears the ID so that no stale ID stays paired with an empty state.
        If txtStateName.Text.Trim = "" Then


            txtStateId.Text = String.Empty

            Exit Sub
        End If
        Dim mystate As StateCodeVm = New StateCodeVm()
        ' If the payer has no state ID for this state, both boxes are cleared and the StateId form
        ' opens modally so the user can create the list. Only after that dialog closes does the
        ' lookup below run again.
        If mystate.GetStateByStateCode(txtStateName.Text, _payerId).Rows.Count = 0 Then
            MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information, "State ID List")
            txtStateName.Text = ""
            txtStateId.Text = ""
            Dim pform As StateId = New StateId(_payerId, txtFederalNum.Text)

            pform.ShowDialog(Me)
            pform.Dispose()
        End If
        ' The ID is filled only when the box is empty, so an ID the user typed is not overwritten
        ' here. A mismatch is reported later by txtStateId_Leave.
        If mystate.GetStateByStateCode(txtStateName.Text, _payerId).Rows.Count > 0 AndAlso txtStateId.Text.Trim = "" Then

            txtStateId.Text = mystate.GetStateByStateCode(txtStateName.Text, _payerId).Rows(0).Item("StateID").ToString.Trim
        End If

    End Sub

    Private Sub txtStateId_Leave(sender As Object, e As EventArgs) Handles txtStateId.Leave
        Dim mystate As StateCodeVm = New StateCodeVm()

        ' Only warns when the typed ID differs from the stored one for this state. The typed value
        ' is kept.
        If (mystate.GetStateByStateCode(txtStateName.Text, _payerId).Rows.Count > 0 _
            AndAlso txtStateId.Text.Trim <> "" _
            AndAlso txtStateId.Text.Trim <> mystate.GetStateByStateCode(txtStateName.Text, _payerId).Rows(0).Item("StateID").ToString.Trim) Then

            MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")
        End If
    End Sub


    ''' <summary>
    ''' Checking the box prepares the tax data for a correction. Unchecking it reloads the saved tax
    ''' data, but only when a transaction ID exists, and then forces the box to the unchecked state.
    ''' </summary>
    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
        If chkIsCorrected.Checked Then
            ResetTaxDataForCorrection()
            Exit Sub
        End If
        If Not String.IsNullOrEmpty(Vm.TransId) Then
            FillTaxData()
        End If
        chkIsCorrected.CheckState = CheckState.Unchecked
    End Sub

    Private Sub dptDateWon_KeyPress(sender As Object, e As KeyPressEventArgs) Handles dptDateWon.KeyPress
        ' Accepts only digits and Backspace, so slashes cannot be typed into the date box.
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    Private Sub dptDateWon_Enter(sender As Object, e As EventArgs) Handles dptDateWon.Enter
        ' Removes the "MM/DD/YYYY" placeholder on entry. Either way the text turns black,
        ' replacing any placeholder color.
        If dptDateWon.Text = "MM/DD/YYYY" Then
            dptDateWon.Text = ""
            dptDateWon.ForeColor = Color.Black
        Else
            dptDateWon.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the form is actually deleted. Every path that returns False also
    ''' unchecks chkIsVoid and sets the parent's IsDeleted to False.
    ''' </summary>
    Public Function CanDelete() As Boolean
        ' If form is filed, ask user to delete or void it
        Dim ret As Boolean
        Dim frm As DataList = TryCast(Me.ParentForm, DataList)
        ret = True
        ' A form already marked as corrected cannot be voided, so the user is shown an error and
        ' no dialog is offered.
        If chkIsCorrected.Checked Then
            MsgBox(BaseIrsFormVm.VoidCorrectedForm, MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(frm.SelectedIrsForm))
            chkIsVoid.CheckState = CheckState.Unchecked
            ret = False
            frm.IsDeleted = False
        End If

        If ret Then

            ' IsPrintedW2G returns text, so the result is compared with the string "True". Printed
            ' forms get three choices and unprinted forms get two. In both branches a No result is
            ' the one that deletes the form.
            If Vm.IsPrintedW2G(EnumUtil.GetEnumDescription(frm.SelectedIrsForm)) = "True" Then
                StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidPrintedForm, EnumUtil.GetEnumDescription(frm.SelectedIrsForm), MyMsg.FlagType.vbQuestion, MyMsg.DefaultButton.vbDefaultButton3, 0, 0, "Correct Form", "Delete Form", "Cancel")
                If StringUtil.RetVar = MsgBoxResult.No Then
                    ret = True
                    Delete()
                    frm.IsDeleted = True
                ElseIf StringUtil.RetVar = MsgBoxResult.Yes Then
                    chkIsVoid.CheckState = CheckState.Unchecked
                    ret = False
                    frm.IsDeleted = False
                    ' Choosing to correct rather than delete switches the form into correction
                    ' mode and shows the CorrectMessage dialog.
                    Me.chkIsCorrected.Checked = True
                    ResetTaxDataForCorrection()
                    Dim pform = New CorrectMessage()
                    pform.ShowDialog(Me)
                Else
                    chkIsVoid.CheckState = CheckState.Unchecked
                    ret = False
                    frm.IsDeleted = False
                End If
            Else
                StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidRegularForm, EnumUtil.GetEnumDescription(frm.SelectedIrsForm), MyMsg.FlagType.vbQuestion, MyMsg.DefaultButton.vbDefaultButton2, 0, 0, "Cancel", "Delete Form")
                If StringUtil.RetVar = MsgBoxResult.No Then
                    ret = True
                    Delete()
                    frm.IsDeleted = True
                Else
                    chkIsVoid.CheckState = CheckState.Unchecked
                    ret = False
                    frm.IsDeleted = False
                End If
            End If

        End If
        Return ret
    End Function

    Private Sub txtRecipientNameLast_TextChanged(sender As Object, e As EventArgs) Handles txtRecipientNameLast.TextChanged

    End Sub
End Class
