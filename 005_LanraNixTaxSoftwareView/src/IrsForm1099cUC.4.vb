' Drives the 1099-C entry control: it limits typing to digits, masks the event date with slashes,
' and opens payer or recipient edit dialogs when their text boxes are clicked. It also decides
' whether a form may be voided. After any dialog closes, the control reloads the shared Vm from
' storage and repaints its fields. Row indices saved at the start of Recipient_Click are reused
' after the parent DataList grids are rebuilt. _changeCode is written in KeyDown and read in
' TextChanged, which relies on KeyDown firing before the text changes.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Partial Public Class IrsForm1099Cuc
    Inherits UserControl

    ''' <summary>
    ''' Handles the control and dtpEventDate; any key other than a digit or Backspace is swallowed,
    ''' so the date slashes can only come from dtpEventDate_TextChanged.
    ''' </summary>
    Private Sub IrsForm1099cUC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress, dtpEventDate.KeyPress
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Saves the grid row that is current now, using the not-ready grid when there is no TransId
    ''' and the ready grid otherwise (0 when no cell is current), so the same row can be reselected
    ''' after the grids are rebuilt below.
    ''' </summary>
    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtRecipientNameLast.Click, txtRecipientAddressLine2.Click, txtRecipientAddressLine1.Click, txtRecipientAddressCityStateZip.Click, txtRecipientNameSuffix.Click, txtRecipientNameMiddleInitial.Click, txtRecipientNameFirst.Click, txtFederalNum.Click, txtCompanyName.Click
        Dim dataform As DataList
        dataform = DirectCast(Me.ParentForm, DataList)
        If String.IsNullOrEmpty(Vm.TransId) Then
            If dataform.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                _fillNum = 0
            Else
                _fillNum = dataform.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        Else
            If dataform.dgvRecipFormsReadyForFiling.CurrentCell Is Nothing Then _readyFillNum = 0 Else _readyFillNum = dataform.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If

        ' With no last name and no city/state/zip, there is no recipient yet, so the Filer dialog
        ' opens with Nothing as the recipient to add a new one.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            Dim filerFm As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient)
            filerFm.CheckSave = "save"
            filerFm.StartPosition = FormStartPosition.CenterParent
            ' When the dialog was not cancelled, the grid is rebuilt, the fields are cleared and
            ' the control is disabled until SetNewViewModelByBtn enables it again.
            If filerFm.ShowDialog <> DialogResult.Cancel Then
                CType(Me.ParentForm, DataList).CollectingRecipients()
                ResetPayerAndRecipientData()
                Me.Enabled = False
            End If
            filerFm.CheckSave = "return"
            ' With no saved data, the first not-ready row is selected and made current, and that
            ' recipient is loaded from the id in column 0.
            If filerFm.SaveData.Count = 0 Then
                dataform.CollectingRecipients()
                If dataform.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    dataform.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
                    Dim recipId = dataform.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    Vm.RecipientId = dataform.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    dataform.dgvRecipFormsNotReadyForFiling.CurrentCell = dataform.dgvRecipFormsNotReadyForFiling(1, 0)
                    Vm.RetrieveRecipientData(recipId, dataform.SelectedFiler.Id)
                    FillData()
                End If
            End If
            filerFm.Dispose()
            Exit Sub
        End If

        ' For an existing recipient, the edit dialog opens on Vm.RecipientId; payer and recipient
        ' data are reloaded whatever the dialog result, so the fields show anything it saved.
        Dim recip As New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)

        Dim dlg As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, recip, Filer.EntityTypeEnum.F1099Recipient)
        dlg.ShowDialog()
        dlg.Dispose()
        Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
        FillData()
        dataform.CollectingRecipients()
        ' After CollectingRecipients rebuilds the grids, the saved index must still be a valid
        ' row, or the row lookup will throw.
        If Not String.IsNullOrEmpty(Vm.TransId) Then
            dataform.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
            dataform.dgvRecipFormsReadyForFiling.CurrentCell = dataform.dgvRecipFormsReadyForFiling(1, _readyFillNum)
            Dim recipId = dataform.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
            Vm.RecipientId = dataform.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
            Vm.RetrieveRecipientData(recipId, dataform.SelectedFiler.Id)
            FillData()
            Exit Sub
        End If
        dataform.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
    End Sub

    ''' <summary>
    ''' Opens the Filer dialog on the current parent filer. Both combo boxes are bound to enum
    ''' descriptions, with Key as the value and the description as the display text, before GetData
    ''' runs.
    ''' </summary>
    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtTaxpayerNo.Click, txtFilerName.Click, txtFilerPhone.Click, txtFilerAddressLine1.Click, txtFilerAddressLine2.Click, txtFilerAddressCityStateZip.Click

        Dim payerFiler As New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim dlg As New Filer(_currMdiHostVm, payerFiler, Nothing, Filer.EntityTypeEnum.FFiler)
        dlg.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
        dlg.cboKindOfPayer.DisplayMember = "Value"
        dlg.cboKindOfPayer.ValueMember = "Key"
        dlg.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
        dlg.cboKindOfEmployer.DisplayMember = "Value"
        dlg.cboKindOfEmployer.ValueMember = "Key"
        dlg.GetData()
        dlg.StartPosition = FormStartPosition.CenterParent
        dlg.ShowDialog(Me)
        dlg.Dispose()
        ' With neither a recipient first name nor a company name, only the payer is shown again
        ' and the recipient and tax fields are cleared; otherwise payer and recipient are both
        ' reloaded.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Else
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If

    End Sub
    ''' <summary>
    ''' Loads the payer for the given filer id and clears recipient and tax fields to start a blank
    ''' form. It also restores the date placeholder, clears BChange and re-enables the control. The
    ''' ByRef argument is only read.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()
        _payerId = filer
        ' This exact placeholder text is what dtpOrigination_Click looks for in order to clear the
        ' box on the first click.
        dtpEventDate.Text = "MM/DD/YYYY"
        dtpEventDate.ForeColor = Color.Gray
        BChange = False
        Me.Enabled = True

    End Sub

    ''' <summary>
    ''' Copies the first row of the shared BaseIrsFormVm.DtFiler into ParentFilerVm and the payer
    ''' text boxes, creating any missing view models first; when the table has no rows, nothing
    ''' changes.
    ''' </summary>
    Private Sub FillPayerData()

        If Vm.CurrRecipientVm Is Nothing Then Vm.CurrRecipientVm = New RecipientVm

        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0).Item("TaxId").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName2").ToString
            txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 + " " + Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStreetLine1").ToString
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStreetLine2").ToString
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressCountryCode").ToString
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressCity").ToString
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressPostalCode").ToString
            ' The country-code check ignores case. A US address reads "Austin, TX 78701". Any
            ' other code adds a comma before the postal code and appends the country name, e.g.
            ' "Paris, IDF, 75001, " plus GetCountryName("FR").
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                Dim sCountry As String = ", " + BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode)
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City + ", " + Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince + ", " + Vm.CurrRecipientVm.ParentFilerVm.PostalCode + sCountry
            Else
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City + ", " + Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince + " " + Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            End If
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0).Item("Phone").ToString
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0).Item("CompContactName").ToString
            Vm.CurrRecipientVm.ParentFilerVm.Id = BaseIrsFormVm.DtFiler.Rows(0).Item("filerId").ToString
        End If
    End Sub

    ''' <summary>
    ''' Clears only the recipient boxes; payer and tax fields keep their values.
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
    ''' Auto-inserts slashes: when the last key was not Backspace, a "/" is appended once the text,
    ''' with slashes removed, holds 2 or 4 characters. Typing 1,2 gives "12/", and typing 3,4 then
    ''' gives "12/34/". The added slash raises TextChanged again, but the text now ends in "/", so
    ''' no second slash is added. Skipping Backspace lets the user delete a slash without it coming
    ''' back.
    ''' </summary>
    Private Sub dtpEventDate_TextChanged(sender As Object, e As EventArgs) Handles dtpEventDate.TextChanged
        If _changeCode <> Keys.Back And Not String.IsNullOrEmpty(sender.text) Then
            dtpEventDate.ForeColor = Color.Black
            If Replace(sender.text, "/", "").Length = 2 Or Replace(sender.text, "/", "").Length = 4 Then
                If sender.text.Substring(sender.text.Length - 1) = "/" = False Then
                    sender.Text = sender.Text + "/"
                    sender.SelectionStart = Len(sender.Text)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the key before the text changes, so dtpEventDate_TextChanged knows whether the change
    ''' came from Backspace.
    ''' </summary>
    Private Sub dtpOrigination_KeyDown(sender As Object, e As KeyEventArgs) Handles dtpEventDate.KeyDown
        _changeCode = e.KeyCode
    End Sub

    Private Sub dtpOrigination_Click(sender As Object, e As EventArgs) Handles dtpEventDate.Click
        If dtpEventDate.Text = "MM/DD/YYYY" Then
            Me.dtpEventDate.Text = ""
            dtpEventDate.ForeColor = Color.Black
        Else
            dtpEventDate.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Checking Void runs the whole CanDelete flow; unchecking again raises this event with Checked
    ''' False, so it does not loop.
    ''' </summary>
    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        If chkIsVoid.Checked Then
            If CanDelete() = False Then
                chkIsVoid.CheckState = CheckState.Unchecked
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checking Corrected clears the tax fields for a correction and shows CorrectMessage;
    ''' unchecking reloads the stored tax data only when the form already has a TransId.
    ''' </summary>
    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
        If chkIsCorrected.Checked Then
            ResetTaxDataForCorrection()
            Dim c As New CorrectMessage
            c.ShowDialog(Me)
            c.Dispose()
        Else
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                FillTaxData()
            End If
            chkIsCorrected.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Trims surrounding spaces once focus leaves the account number box.
    ''' </summary>
    Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
        If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then
            txtAccountNumber.Text = txtAccountNumber.Text.Trim()
        End If
    End Sub

    ''' <summary>
    ''' Runs the void flow and returns True only after Delete() has run, with dataForm.IsDeleted
    ''' always set to the same result. A corrected form is refused at once. A printed form offers
    ''' Correct, Delete or Cancel, an e-filed form is refused, and any other form offers Cancel or
    ''' Delete. Each refusal unchecks chkIsVoid.
    ''' </summary>
    Public Function CanDelete() As Boolean
        Dim dataForm As DataList
        dataForm = DirectCast(Me.ParentForm, DataList)
        CanDelete = True
        If chkIsCorrected.Checked Then
            MsgBox(BaseIrsFormVm.VoidCorrectedForm, vbCritical, EnumUtil.GetEnumDescription(dataForm.SelectedIrsForm))
            chkIsVoid.CheckState = CheckState.Unchecked
            CanDelete = False
            dataForm.IsDeleted = False
        End If
        If CanDelete Then
            ' IsPrinted1099C returns text, so the check is against the string "True".
            If Vm.IsPrinted1099C(EnumUtil.GetEnumDescription(dataForm.SelectedIrsForm)) = "True" Then
                StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidPrintedForm, EnumUtil.GetEnumDescription(dataForm.SelectedIrsForm), MyMsg.FlagType.MsgICONEXCLAMATION, MyMsg.DefaultButton.MsgbdefaultButton2, 0, 0, "Correct Form", "Delete Form", "Cancel", Nothing, 0)
                ' The code handles MsgBoxResult.No as the Delete Form choice and Yes as Correct
                ' Form; any other result cancels.
                If StringUtil.RetVar = MsgBoxResult.No Then
                    CanDelete = True
                    Delete()
                    dataForm.IsDeleted = True
                ElseIf StringUtil.RetVar = MsgBoxResult.Yes Then
                    chkIsVoid.CheckState = CheckState.Unchecked
                    CanDelete = False
                    dataForm.IsDeleted = False
                    ' Setting Checked in code does not raise chkIsCorrected's Click event, so the
                    ' correction reset and message are run here directly.
                    chkIsCorrected.Checked = True
                    ResetTaxDataForCorrection()
                    Dim c As New CorrectMessage
                    c.ShowDialog(Me)
                    c.Dispose()
                Else
                    chkIsVoid.CheckState = CheckState.Unchecked
                    CanDelete = False
                    dataForm.IsDeleted = False
                End If
            Else
                ' A form that is not printed but is already e-filed cannot be voided here; the
                ' message is shown and the void is undone.
                If Vm.IsEfiled1099C(EnumUtil.GetEnumDescription(dataForm.SelectedIrsForm)) = "True" Then
                    MsgBox(BaseIrsFormVm.VoidEfiledForm, vbCritical, EnumUtil.GetEnumDescription(dataForm.SelectedIrsForm))
                    chkIsVoid.CheckState = CheckState.Unchecked
                    CanDelete = False
                    dataForm.IsDeleted = False
                Else
                    ' Default button 1 is Cancel; as above, No is handled as Delete Form.
                    StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidRegularForm, EnumUtil.GetEnumDescription(dataForm.SelectedIrsForm), MyMsg.FlagType.MsgICONEXCLAMATION, MyMsg.DefaultButton.MsgbdefaultButton1, 0, 0, "Cancel", "Delete Form", Nothing, Nothing, 0)
                    If StringUtil.RetVar = MsgBoxResult.No Then
                        CanDelete = True
                        Delete()
                        dataForm.IsDeleted = True
                    Else
                        chkIsVoid.CheckState = CheckState.Unchecked
                        CanDelete = False
                        dataForm.IsDeleted = False
                    End If
                End If
            End If
        End If
        Return CanDelete
    End Function
    Private Sub txtAccountNumber_TextChanged(sender As Object, e As EventArgs) Handles txtAccountNumber.TextChanged

    End Sub

    Private Sub txtRecipientNameLast_TextChanged(sender As Object, e As EventArgs) Handles txtRecipientNameLast.TextChanged

    End Sub
    Private Sub txtRecipientNameLast_ChangeUICues(sender As Object, e As UICuesEventArgs) Handles txtRecipientNameLast.ChangeUICues

    End Sub
End Class
