' Fills the payer fields of the W-2 entry control from the first row of the shared filer table and
' keeps two state code boxes in step with the payer's stored State ID list. The key-up and leave
' handlers look up the typed code with StateCodeVm for the current payer and copy the stored State
' ID. They then call EnabledStateDirectForW2 so the direct state filing checkboxes follow the
' validator. Checking the void box routes to CanDelete. CanDelete asks the user what to do based
' on whether the form was printed or e-filed, then either calls Delete or unchecks the box again.
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.ViewModel

Partial Public Class IrsFormw2Uc
    Inherits System.Windows.Forms.UserControl

#Region "Methods"

    ''' <summary>
    ''' Creates CurrRecipientVm and its ParentFilerVm when missing, copies row 0 of DtFiler into the
    ''' filer view model, and mirrors the values into the payer text boxes; with an empty filer
    ''' table only CurrRecipientVm is ensured and the boxes are left as they were.
    ''' </summary>
    Private Sub FillPayerData()
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New ViewModel.RecipientVm()
        End If
        If ViewModel.BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New ViewModel.FilerVm()
            End If
            ' TaxId is stored encrypted in the filer table, so it is decrypted before it reaches
            ' the view model and the EIN box.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = LanraNix.Utilities.DataEncryption.Decrypt(ViewModel.BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = ViewModel.BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = ViewModel.BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()
            txtFilerEIN.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined with one space, so an empty EntityName2 leaves a
            ' trailing space in the displayed name.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 + " " + Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = ViewModel.BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = ViewModel.BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.City = ViewModel.BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = ViewModel.BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = ViewModel.BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = ViewModel.BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()
            ' The country test is case-insensitive through UCase. A non-US filer gets commas
            ' throughout plus the looked-up country name, e.g. "Toronto, ON, M5V 2T6, <country
            ' name>". A US filer gets "Austin, TX 78701".
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                Dim countryName As String
                countryName = ", " + ViewModel.BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode)
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City + ", " + Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince + ", " + Vm.CurrRecipientVm.ParentFilerVm.PostalCode & countryName
            Else
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City + ", " + Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince + " " + Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            End If
            ' Phone is created on demand so the Number assignment below always has an object to
            ' write to.
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.Phone = New ViewModel.PhoneNumberVm()
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = ViewModel.BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = ViewModel.BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = ViewModel.BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfPayer").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = ViewModel.BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfEmployer").ToString()
            ' filerId is read as text and converted with CType, so the column must hold
            ' whole-number text for this line to succeed.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CType(ViewModel.BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString(), Integer)
        End If
    End Sub

    ''' <summary>
    ''' Clears only the recipient SSN, name and address boxes; payer fields and amount boxes are
    ''' untouched.
    ''' </summary>
    Private Sub ResetOnlyRecipientData()
        Me.txtRecipientSSN.Text = String.Empty
        Me.txtRecipientNameFirst.Text = String.Empty
        Me.txtRecipientNameMiddleInitial.Text = String.Empty
        Me.txtRecipientNameLast.Text = String.Empty
        Me.txtRecipientNameSuffix.Text = String.Empty
        Me.txtRecipientAddressCityStateZip.Text = String.Empty
        Me.txtRecipientAddressLine1.Text = String.Empty
        Me.txtRecipientAddressLine2.Text = String.Empty
    End Sub

#End Region

    Private Sub cbIsVoid_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbIsVoid.CheckedChanged
        ' The current filer id is set before CanDelete runs, so the Vm calls made there have this
        ' payer's id available.
        Me.Vm.CurrFilerId = _payerId
        If cbIsVoid.Checked Then
            ' Only checking the box starts the void flow. When CanDelete refuses, the box is
            ' unchecked here and may already have been unchecked inside CanDelete. That re-enters
            ' this handler with Checked false, which does nothing.
            If CanDelete() = False Then
                cbIsVoid.CheckState = CheckState.Unchecked
            End If

        End If
    End Sub

    Private Sub txtStateCode1_KeyUp(sender As Object, e As KeyEventArgs) Handles txtStateCode1.KeyUp
        ' Any keystroke in the state code clears the direct filing choice, so a changed state has
        ' to be confirmed again.
        Me.chkStateFiling1.CheckState = CheckState.Unchecked
        Dim objState As New ViewModel.StateCodeVm
        ' The lookup is scoped to the payer. On a match, the first row's StateID, trimmed,
        ' replaces the ID box. With no match, whatever ID was already there stays.
        If objState.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows.Count > 0 Then
            txtStateId1.Text = objState.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows(0)("StateID").ToString().Trim()

        End If
        EnabledStateDirectForW2()
    End Sub

    ''' <summary>
    ''' Same as the first state pair, applied to the second code and ID boxes.
    ''' </summary>
    Private Sub txtStateCode2_KeyUp(sender As Object, e As KeyEventArgs) Handles txtStateCode2.KeyUp
        Me.chkStateFiling2.CheckState = CheckState.Unchecked
        Dim objState As New ViewModel.StateCodeVm
        If objState.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows.Count > 0 Then
            txtStateId2.Text = objState.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows(0)("StateID").ToString().Trim()

        End If
        EnabledStateDirectForW2()
    End Sub

    Private Sub txtStateCode1_Leave(sender As Object, e As EventArgs) Handles txtStateCode1.Leave
        ' A blank code clears the ID and returns before EnabledStateDirectForW2, so the checkbox
        ' enabled state is left as it was.
        If txtStateCode1.Text.Trim() = "" Then
            txtStateId1.Text = String.Empty
            Exit Sub
        End If
        Dim objState As New ViewModel.StateCodeVm
        ' With no stored state for this payer, the user is told, both boxes are cleared, and the
        ' StateId dialog opens modally with the payer id and the EIN shown on screen. It is
        ' disposed once closed.
        If objState.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows.Count = 0 Then
            MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information,
                   "State ID List")
            txtStateCode1.Text = ""
            txtStateId1.Text = ""
            Dim StateId = New StateId(_payerId, txtFilerEIN.Text)
            StateId.ShowDialog(Me)
            StateId.Dispose()
        End If

        ' This runs whether or not the dialog was shown. It fills the ID only when the box is
        ' blank, so an ID the user typed is kept.
        If objState.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows.Count > 0 Then
            If txtStateId1.Text.Trim = "" Then
                txtStateId1.Text = objState.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows(0)("StateID").
                    ToString().Trim()

            End If

        End If
        EnabledStateDirectForW2()
    End Sub

    Private Sub txtStateId1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStateId1.Leave
        Dim objState As New ViewModel.StateCodeVm
        If objState.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows.Count > 0 Then
            ' The typed ID is trimmed and upper-cased, while the stored one is only trimmed. For
            ' example, stored "AB123" matches a typed " ab123 ". A mismatch only warns and leaves
            ' the box unchanged.
            If txtStateId1.Text.Trim <> "" And txtStateId1.Text.Trim.ToUpper <> objState.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows(0)("StateID").ToString().Trim() Then
                MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")


            End If

        End If
    End Sub

    Private Sub txtStateCode2_Leave(sender As Object, e As EventArgs) Handles txtStateCode2.Leave
        If txtStateCode2.Text.Trim() = "" Then
            txtStateId2.Text = String.Empty
            Exit Sub
        End If
        Dim objState As New ViewModel.StateCodeVm
        If objState.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows.Count = 0 Then
            MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information,
                   "State ID List")
            txtStateCode2.Text = ""
            txtStateId2.Text = ""
            Dim StateId = New StateId(_payerId, txtFilerEIN.Text)
            StateId.ShowDialog(Me)
            StateId.Dispose()
        End If

        If objState.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows.Count > 0 Then
            If txtStateId2.Text.Trim = "" Then
                txtStateId2.Text = objState.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows(0)("StateID").
                    ToString().Trim()

            End If


        End If
        EnabledStateDirectForW2()
    End Sub

    Private Sub txtStateId2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStateId2.Leave
        ' Unlike the first ID box, this handler returns immediately when the second state code is
        ' empty.
        If txtStateCode2.Text = String.Empty Then
            Exit Sub
        End If

        Dim objState As New ViewModel.StateCodeVm
        If objState.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows.Count > 0 Then

            If txtStateId2.Text.Trim <> "" And txtStateId2.Text.Trim.ToUpper <> objState.
            GetStateByStateCode(txtStateCode2.Text, _payerId).Rows(0)("StateID").ToString().Trim() Then
                MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each direct filing checkbox is enabled only when the validator accepts the upper-cased state
    ''' code. Enabling does not check the box, and disabling does not clear it.
    ''' </summary>
    Private Sub EnabledStateDirectForW2()
        Dim validator As New ViewModel.FilerAndRecipientValidator
        If validator.StateFilingDirectForW2(UCase(txtStateCode1.Text)) Then
            chkStateFiling1.Enabled = True

        Else
            chkStateFiling1.Enabled = False
        End If
        If validator.StateFilingDirectForW2(UCase(txtStateCode2.Text)) Then
            chkStateFiling2.Enabled = True

        Else
            chkStateFiling2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Expects the parent form to be a DataList. Returns True only on paths that called Delete, and
    ''' sets the parent's IsDeleted flag to match. For a printed form whose host title contains
    ''' neither "LaserLink" nor "TaxRight", nothing is asked, the box and flag are not touched, and
    ''' the default False is returned.
    ''' </summary>
    Public Function CanDelete() As Boolean
        Dim frmw2 As DataList = TryCast(Me.ParentForm, DataList)
        ' IsPrintedW2 and IsEfiledW2 return text, compared with the literal "True". The form is
        ' identified by the description of the parent's selected IRS form.
        If Vm.IsPrintedW2(EnumUtil.GetEnumDescription(frmw2.SelectedIrsForm)) = "True" Then
            If MdiHost.Text.Contains("LaserLink") Then
                ' The branches below treat vbNo as the delete choice and vbYes as the correction
                ' choice. Any other answer cancels.
                STRINGUTIL.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidPrintedW2, EnumUtil.GetEnumDescription(frmw2.SelectedIrsForm), MyMsg.FlagType.vbYesNoXCancel + MyMsg.FlagType.vbExclamation, MyMsg.DefaultButton.vbSecond, 0, 0, "Correct Form", "Delete Form", "Cancel", Nothing, 0)
                If STRINGUTIL.RetVar = vbNo Then
                    Delete()
                    CanDelete = True
                    frmw2.IsDeleted = True
                ElseIf STRINGUTIL.RetVar = vbYes Then

                    cbIsVoid.CheckState = CheckState.Unchecked
                    CanDelete = False
                    frmw2.IsDeleted = False
                    ' Choosing correction unchecks the void box and then opens the W-2c entry
                    ' through the host's menu item.
                    MdiHost.mnuW2c.PerformClick()
                Else
                    cbIsVoid.CheckState = CheckState.Unchecked
                    CanDelete = False
                    frmw2.IsDeleted = False
                    Return CanDelete
                End If
            ElseIf MdiHost.Text.Contains("TaxRight") Then
                STRINGUTIL.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidPrintedW2, EnumUtil.GetEnumDescription(frmw2.SelectedIrsForm), MyMsg.FlagType.vbYesNoXCancel + MyMsg.FlagType.vbExclamation, MyMsg.DefaultButton.vbFirst, 0, 0, "Cancel", "Delete Form", Nothing, Nothing, 0)
                ' MsgBoxResult.No has the same value as vbNo, so this test matches the other
                ' delete branches.
                If STRINGUTIL.RetVar = MsgBoxResult.No Then
                    Delete()
                    CanDelete = True
                    frmw2.IsDeleted = True
                Else
                    cbIsVoid.CheckState = CheckState.Unchecked
                    CanDelete = False
                    frmw2.IsDeleted = False
                    Return CanDelete
                End If
            End If
        Else
            ' Forms already e-filed cannot be voided here. The user gets a critical message and
            ' the box is unchecked.
            If Vm.IsEfiledW2(EnumUtil.GetEnumDescription(frmw2.SelectedIrsForm)) = "True" Then
                MsgBox(BaseIrsFormVm.VoidEfiledForm, MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(frmw2.SelectedIrsForm))
                cbIsVoid.CheckState = CheckState.Unchecked
                frmw2.IsDeleted = False
                Return False
            Else
                ' Forms neither printed nor e-filed are offered delete or cancel only.
                STRINGUTIL.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidRegularForm, EnumUtil.GetEnumDescription(frmw2.SelectedIrsForm), MyMsg.FlagType.vbYesNoXCancel + MyMsg.FlagType.vbExclamation, MyMsg.DefaultButton.vbFirst, 0, 0, "Cancel", "Delete Form", Nothing, Nothing, 0)
                If STRINGUTIL.RetVar = vbNo Then
                    Delete()
                    CanDelete = True
                    frmw2.IsDeleted = True
                Else
                    cbIsVoid.CheckState = CheckState.Unchecked
                    CanDelete = False
                    frmw2.IsDeleted = False
                    Return CanDelete
                End If
            End If
        End If
    End Function

    Private Sub txtSSWages_TextChanged(sender As Object, e As EventArgs) Handles txtSSWages.TextChanged
    End Sub

    Private Sub txtStateCode1_TextChanged(sender As Object, e As EventArgs) Handles txtStateCode1.TextChanged
    End Sub

    Private Sub txtRecipientNameLast_TextChanged(sender As Object, e As EventArgs) Handles txtRecipientNameLast.TextChanged
    End Sub

End Class
