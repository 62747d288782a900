' Runs the click and key handlers of a 1099 entry control and the code that reloads its payer and
' recipient fields. Clicks on payer or recipient fields open a Filer dialog. Afterwards the
' handler reloads data through Vm and repaints the fields with FillData or FillPayerData, then
' reselects a row in the parent DataList grids. The acquisition-date box shows a gray "MM/DD/YYYY"
' placeholder and gets slashes inserted as digits are typed, using the key code that KeyDown
' stores for KeyUp. CanDelete decides, with the user, whether a voided form is deleted, turned
' into a correction or left alone, and reports the outcome through dtl.IsDeleted.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1099Auc
    Inherits System.Windows.Forms.UserControl

    Private Sub Recipient_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtRecipientNameFirst.Click, txtRecipientNameMiddleInitial.Click,
        txtRecipientNameLast.Click, txtRecipientNameSuffix.Click, txtCompanyName.Click,
        txtFederalNum.Click, txtRecipientAddressLine1.Click, txtRecipientAddressLine2.Click,
        txtRecipientAddressCityStateZip.Click
        ' Saves the grid row that is current before any dialog opens, so the same row can be
        ' selected again after CollectingRecipients. An empty Vm.TransId uses the not-ready grid;
        ' otherwise the ready grid is used.
        Dim dtl = TryCast(ParentForm, DataList)
        If String.IsNullOrEmpty(Vm.TransId) Then
            If dtl.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                ' With no current cell, row 0 is assumed.
                _fillNum = 0
            Else
                _fillNum = dtl.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        Else
            ' With no current cell in the ready grid, row 0 is used too.
            If dtl.dgvRecipFormsReadyForFiling.CurrentCell Is Nothing Then _readyFillNum = 0 Else _readyFillNum = dtl.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If

        Dim recId As Object
        ' An empty last name together with an empty city/state/zip line is treated as no recipient
        ' on the form, so a Filer dialog is opened without a recipient model.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso
                    String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            Dim fInst As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient) With {.CheckSave = "save", .StartPosition = FormStartPosition.CenterParent}

            ' Any result except Cancel reloads the recipient list, clears the form and disables
            ' this control; SetNewViewModelByBtn is where Enabled is set back to True.
            If fInst.ShowDialog() <> DialogResult.Cancel Then
                TryCast(ParentForm, DataList).CollectingRecipients()
                ResetPayerAndRecipientData()
                Me.Enabled = False
            End If

            ' Once the dialog has closed, CheckSave is switched to "return" and the count from
            ' SaveData chooses the next step: zero reloads the list and loads the first not-ready
            ' row into the form.
            fInst.CheckSave = "return"
            Dim saveCount As Integer = fInst.SaveData().Count
            fInst.Dispose()
            If saveCount = 0 Then

                dtl.CollectingRecipients()

                ' With an empty not-ready grid nothing is selected or loaded, and the handler
                ' simply ends.
                If dtl.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    dtl.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
                    recId = dtl.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    Vm.RecipientId = dtl.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value

                    ' If not get the recipients records.
                    dtl.dgvRecipFormsNotReadyForFiling.CurrentCell = dtl.dgvRecipFormsNotReadyForFiling(1, 0)
                    ' The recipient id comes from column 0 of the selected row, and the filer id
                    ' comes from the parent's SelectedFiler. The data must be retrieved before
                    ' FillData so that FillData shows the new record.
                    Vm.RetrieveRecipientData(recId, dtl.SelectedFiler.Id)
                    FillData()

                    Exit Sub
                End If
            End If
        Else
            ' The form already holds a recipient, so a RecipientVm built from Vm.RecipientId is
            ' passed in to edit it. The dialog result is ignored, and payer and recipient are
            ' always reloaded afterwards.
            Dim rvm As New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)
            Dim fInst As Filer = (New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, rvm, Filer.EntityTypeEnum.F1099Recipient))
            fInst.ShowDialog()
            fInst.Dispose()

            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()

            ' After the list is reloaded, the row index saved at the start is selected again. For
            ' example, if the user was on ready row 3, row 3 is reselected and the recipient whose
            ' id is in its column 0 is loaded.
            dtl.CollectingRecipients()

            If Not String.IsNullOrEmpty(Vm.TransId) Then
                dtl.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                dtl.dgvRecipFormsReadyForFiling.CurrentCell = dtl.dgvRecipFormsReadyForFiling(1, _readyFillNum)
                recId = dtl.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Vm.RecipientId = dtl.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value

                ' If not get the recipients records.
                Vm.RetrieveRecipientData(recId, dtl.SelectedFiler.Id)
                FillData()

                Exit Sub
            End If
            ' For a form not yet ready, only the selection is restored; the recipient was already
            ' reloaded above.
            dtl.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
        End If


    End Sub

    Private Sub Payer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFilerName.Click, txtFilerAddressLine1.Click,
        txtFilerAddressLine2.Click, txtFilerAddressCityStateZip.Click, txtFilerPhone.Click, txtTaxpayerNo.Click
        ' Opens the payer dialog for the current recipient's parent filer. Both combo boxes are
        ' bound to Key/Value lists of enum descriptions before GetData runs.
        Dim fvm = New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim payer As New Filer(_currMdiHostVm, fvm, Nothing, Filer.EntityTypeEnum.FFiler)
        payer.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
        payer.cboKindOfPayer.DisplayMember = "Value"
        payer.cboKindOfPayer.ValueMember = "Key"
        payer.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
        payer.cboKindOfEmployer.DisplayMember = "Value"
        payer.cboKindOfEmployer.ValueMember = "Key"
        payer.GetData()
        payer.StartPosition = FormStartPosition.CenterParent
        payer.ShowDialog(Me)
        payer.Dispose()

        ' With both first name and company name empty, no recipient is shown, so only payer data
        ' is refreshed and the recipient and tax fields are cleared.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Exit Sub
        End If
        Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
        FillData()

    End Sub
    ''' <summary>
    ''' Loads the payer for the given filer id and shows it. It then clears the recipient and tax
    ''' fields, remembers the id in _payerId, puts back the gray date placeholder and clears
    ''' BChange. Finally it re-enables the control that Recipient_Click may have disabled.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        Vm.RetrievePayerData(filer)

        FillPayerData()

        ResetOnlyRecipientData()
        ResetTaxData()
        _payerId = filer

        txtAcquisitionDate.Text = "MM/DD/YYYY"
        txtAcquisitionDate.ForeColor = Color.Gray
        BChange = False
        Me.Enabled = True
    End Sub
    ''' <summary>
    ''' Copies row 0 of Vm.DtFiler into the parent filer model and the payer textboxes. Missing
    ''' nested models are created first; an empty table leaves both unchanged.
    ''' </summary>
    Private Sub FillPayerData()
        If Vm.CurrRecipientVm Is Nothing Then Vm.CurrRecipientVm = New RecipientVm()
        If Vm.DtFiler.Rows.Count > 0 Then

            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm = New FilerVm

            ' The stored TaxId is run through DataEncryption.Decrypt before it is shown.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(Vm.DtFiler.Rows(0).Item("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = Vm.DtFiler.Rows(0).Item("EntityName1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = Vm.DtFiler.Rows(0).Item("EntityName2").ToString

            txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 + " " + Vm.CurrRecipientVm.ParentFilerVm.EntityName2

            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = Vm.DtFiler.Rows(0).Item("AddressStreetLine1").ToString
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = Vm.DtFiler.Rows(0).Item("AddressStreetLine2").ToString
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.City = Vm.DtFiler.Rows(0).Item("AddressCity").ToString
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = Vm.DtFiler.Rows(0).Item("AddressCountryCode").ToString
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = Vm.DtFiler.Rows(0).Item("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = Vm.DtFiler.Rows(0).Item("AddressPostalCode").ToString
            Dim TempCountry As String
            ' The country check ignores case. A US address reads "City, ST 12345", for example
            ' "Austin, TX 78701". Any other country puts a comma before the postal code and adds
            ' ", " plus the name from Vm.GetCountryName.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) = "US" Then
                TempCountry = ""
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & " " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            Else
                TempCountry = ", " & Vm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode)
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & ", " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode & TempCountry
            End If

            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = Vm.DtFiler.Rows(0).Item("Phone").ToString
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = Vm.DtFiler.Rows(0).Item("CompContactName").ToString
            ' CInt throws if the filerId column does not hold a number.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(Vm.DtFiler.Rows(0).Item("filerId").ToString)

        End If


    End Sub


    ''' <summary>
    ''' Clears only the recipient textboxes; the tax fields are cleared separately by ResetTaxData.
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
    ''' Auto insert the "/" character for Origination Date being type in by the user
    ''' </summary>
    Private Sub dtpOrigination_KeyUp(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtAcquisitionDate.KeyUp
        ' A _changeCode of 8 is Keys.Back, so no slash is added after a Backspace and the user can
        ' delete one. Digits are counted without slashes: typing "03" becomes "03/", and "03/15"
        ' becomes "03/15/". The caret is then moved to the end.
        If _changeCode <> 8 And Not String.IsNullOrEmpty(sender.text) Then
            txtAcquisitionDate.ForeColor = Color.Black
            If Replace(sender.text, "/", "").Length = 2 Or Replace(sender.text, "/", "").Length = 4 Then
                If sender.text.Substring(sender.text.Length - 1) = "/" = False Then
                    sender.Text += "/"
                    sender.SelectionStart = Len(sender.Text)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Get the character type by user
    ''' </summary>
    Private Sub dtpOrigination_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles txtAcquisitionDate.KeyDown
        ' Stores the key code so that the KeyUp handler, which gets no key data, can tell a
        ' Backspace apart.
        _changeCode = CInt(e.KeyCode)
    End Sub

    ''' <summary>
    ''' Clicking removes the placeholder text, and the text is shown in black either way.
    ''' </summary>
    Private Sub dtpOrigination_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAcquisitionDate.Click
        If txtAcquisitionDate.Text = "MM/DD/YYYY" Then
            txtAcquisitionDate.Text = ""
            txtAcquisitionDate.ForeColor = Color.Black
        Else
            txtAcquisitionDate.ForeColor = Color.Black
        End If
    End Sub


    ''' <summary>
    ''' Checking the void box asks CanDelete. If it refuses, the box is unchecked again, which
    ''' CanDelete's own branches also do.
    ''' </summary>
    Private Sub chkIsVoid_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles chkIsVoid.CheckedChanged
        If chkIsVoid.Checked Then
            If CanDelete() = False Then
                chkIsVoid.CheckState = CheckState.Unchecked
            End If
        End If
    End Sub

    Private Sub txtAccountNumber_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAccountNumber.Leave
        If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then txtAccountNumber.Text = txtAccountNumber.Text.Trim
    End Sub

    ''' <summary>
    ''' Checking the box clears the tax fields for a correction. Unchecking it restores the stored
    ''' tax data, but only when a TransId exists.
    ''' </summary>
    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
        If chkIsCorrected.Checked Then
            ResetTaxDataForCorrection()
        Else
            If Not String.IsNullOrEmpty(Vm.TransId) Then FillTaxData()
            chkIsCorrected.CheckState = CheckState.Unchecked
        End If
    End Sub

    Private Sub txtAcquisitionDate_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAcquisitionDate.KeyPress
        ' Only digits and Backspace are accepted, so every slash comes from the KeyUp handler.
        If Not (Char.IsNumber(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back)) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Entering by keyboard clears the placeholder the same way a click does.
    ''' </summary>
    Private Sub txtAcquisitionDate_Enter(sender As Object, e As EventArgs) Handles txtAcquisitionDate.Enter
        If txtAcquisitionDate.Text = "MM/DD/YYYY" Then
            txtAcquisitionDate.Text = ""
            txtAcquisitionDate.ForeColor = Color.Black
        Else
            txtAcquisitionDate.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' A corrected form is refused at once. Otherwise the prompt depends on whether
    ''' Vm.IsPrinted1099A returns the string "True". In both prompts a result of No deletes the
    ''' form. For a printed form, Yes turns it into a correction and shows CorrectMessage. Every
    ''' other result unchecks void and returns False, and dtl.IsDeleted is set to match the outcome.
    ''' </summary>
    Public Function CanDelete() As Boolean
        Dim dtl = TryCast(Me.ParentForm, DataList)

        CanDelete = True
        If chkIsCorrected.Checked Then
            MsgBox(IrsForm1099Avm.VoidCorrectedForm, MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(dtl.SelectedIrsForm))
            chkIsVoid.CheckState = CheckState.Unchecked
            CanDelete = False
            dtl.IsDeleted = False
        End If

        If CanDelete = True Then
            If Vm.IsPrinted1099A(EnumUtil.GetEnumDescription(dtl.SelectedIrsForm)) = "True" Then
                StringUtil.RetVar =
                            MyMsg.XMsgBox(IrsForm1099Avm.VoidPrintedForm, EnumUtil.GetEnumDescription(dtl.SelectedIrsForm),
                                         MyMsg.FlagType.vbQuestion, MyMsg.DefaultButton.vbButton3,
                                         0, 0, "Correct Form", "Delete Form", "Cancel", Nothing, 0)
                Select Case StringUtil.RetVar
                    Case MsgBoxResult.No
                        CanDelete = True

                        Delete()
                        dtl.IsDeleted = True
                    Case MsgBoxResult.Yes
                        chkIsVoid.CheckState = CheckState.Unchecked
                        CanDelete = False
                        dtl.IsDeleted = False
                        chkIsCorrected.Checked = True
                        ResetTaxDataForCorrection()
                        Dim cm = New CorrectMessage
                        cm.ShowDialog(Me)
                        cm.Dispose()
                    Case Else
                        chkIsVoid.CheckState = CheckState.Unchecked
                        CanDelete = False
                        dtl.IsDeleted = False
                End Select
            Else
                StringUtil.RetVar =
                            MyMsg.XMsgBox(IrsForm1099Avm.VoidRegularForm, EnumUtil.GetEnumDescription(dtl.SelectedIrsForm),
                                         MyMsg.FlagType.vbQuestion, MyMsg.DefaultButton.vbButton2,
                                         0, 0, "Cancel", "Delete Form", Nothing, Nothing, 0)
                Select Case StringUtil.RetVar
                    Case MsgBoxResult.No
                        CanDelete = True

                        Delete()
                        dtl.IsDeleted = True
                    Case Else
                        chkIsVoid.CheckState = CheckState.Unchecked
                        CanDelete = False
                        dtl.IsDeleted = False
                End Select
            End If
        End If
        Return CanDelete
    End Function

    Private Sub txtAccountNumber_TextChanged(sender As Object, e As EventArgs) Handles txtAccountNumber.TextChanged
    End Sub

    Private Sub txtRecipientNameFirst_TextChanged(sender As Object, e As EventArgs) Handles txtRecipientNameFirst.TextChanged
    End Sub

End Class
