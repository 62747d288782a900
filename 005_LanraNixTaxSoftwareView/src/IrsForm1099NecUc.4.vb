Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities

Partial Public Class IrsForm1099NecUc
    Inherits UserControl

#Region "Private methods"
    ''' <summary>
    ''' The reset tax data
    ''' </summary>
    Private Sub ResetTaxData()
        chkIsCorrected.CheckState = CheckState.Unchecked
        ' Void stays disabled until FillTaxData loads a saved row, so only a stored form can be
        ' voided and deleted.
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtAccountNumber.Text = String.Empty
        chkIsSecondTaxIdNotice.CheckState = CheckState.Unchecked
        chkHasPayerMadeDirectSalesGt5000.CheckState = CheckState.Unchecked
        txtFederalTaxWithheld.Text = String.Empty
        txtNonEmployeeCompensation.Text = String.Empty
        txtStateTaxWithheld1.Text = String.Empty
        txtStateTaxWithheld2.Text = String.Empty
        txtStateCode1.Text = String.Empty
        txtStateCode2.Text = String.Empty
        txtStateId1.Text = String.Empty
        txtStateId2.Text = String.Empty
        txtStateIncome1.Text = String.Empty
        txtStateIncome2.Text = String.Empty
        chkStateFiling1.CheckState = CheckState.Unchecked
        chkStateFiling2.CheckState = CheckState.Unchecked
        ' Enabled = state code.
        chkStateFiling1.Enabled = False
        chkStateFiling2.Enabled = False
        lblClientId.Text = String.Empty   ' May need to remove this!
        ' An empty TransId means no saved tax row is loaded. Recipient_Click and
        ' chkIsCorrected_Click branch on it.
        Vm.TransId = String.Empty
    End Sub

    ''' <summary>
    ''' Unlike ResetTaxData, this keeps chkIsCorrected, the account number, the client ID label and
    ''' Vm.TransId, so a correction stays tied to the loaded record. Only the amounts, flags and
    ''' state data are cleared.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        chkIsSecondTaxIdNotice.CheckState = CheckState.Unchecked
        chkHasPayerMadeDirectSalesGt5000.CheckState = CheckState.Unchecked
        txtFederalTaxWithheld.Text = String.Empty
        txtNonEmployeeCompensation.Text = String.Empty
        txtStateTaxWithheld1.Text = String.Empty
        txtStateTaxWithheld2.Text = String.Empty
        txtStateCode1.Text = String.Empty
        txtStateCode2.Text = String.Empty
        txtStateId1.Text = String.Empty
        txtStateId2.Text = String.Empty
        txtStateIncome1.Text = String.Empty
        txtStateIncome2.Text = String.Empty
        chkStateFiling1.CheckState = CheckState.Unchecked
        chkStateFiling2.CheckState = CheckState.Unchecked
        ' Enabled = state code.
        chkStateFiling1.Enabled = False
        chkStateFiling2.Enabled = False
    End Sub


#Region " Rerun data : Handle Control events "
    Private Sub lblInstruction_Click(eventSender As System.Object, eventArgs As System.EventArgs) Handles lblInstruction.Click
        WebApiCall.OpenSite(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.F1099MiscInstruction)
        ' OpenSite is given the path app folder\StrFolder\F1099MiscInstruction.
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The text box text changed event
    ''' </summary>
    Private Overloads Sub TextBox_TextChanged(sender As System.Object, e As System.EventArgs)
        BChange = True
    End Sub

    ''' <summary>
    ''' The check box checked changed event
    ''' </summary>
    Private Sub CheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs)
        BChange = True
    End Sub

    ''' <summary>
    ''' The amt box key press event
    ''' </summary>
    Private Sub AmtBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Accepts only characters Char.IsNumber allows, backspace and '.'. Minus signs and commas
        ' are rejected while typing, and more than one '.' can still be typed.
        If (Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "."c) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The amt box leave
    ''' </summary>
    Private Sub AmtBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim stext As String
        Dim txtAmtBox As TextBox = CType(sender, TextBox)
        stext = txtAmtBox.Text
        ' MaxLength limits only later typing, to 16 characters. It does not cut the text assigned
        ' below.
        txtAmtBox.MaxLength = 16
        ' Commas are stripped first so an already formatted value such as "1,234.50" is passed as
        ' "1234.50".
        stext = Replace(stext, ",", String.Empty)
        ' The second argument is True for every amount box on a corrected form. Otherwise it is
        ' True only for the two state withholding boxes.
        If chkIsCorrected.Checked Then
            txtAmtBox.Text = ValidationList.FormatNumber(stext, True)
        Else
            ' sender is Object, so .name is late bound and compiles only with Option Strict Off.
            ' The match is on the designer name, so renaming either state withholding box moves it
            ' into the False branch.
            If sender.name = "txtStateTaxWithheld1" Then
                txtAmtBox.Text = ValidationList.FormatNumber(stext, True)
            ElseIf sender.name = "txtStateTaxWithheld2" Then
                txtAmtBox.Text = ValidationList.FormatNumber(stext, True)
            Else
                txtAmtBox.Text = ValidationList.FormatNumber(stext, False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The set event handlers
    ''' </summary>
    Private Sub SetEventHandlers()

        ' Add any new CheckBox input controls to this list.
        AddHandler chkIsSecondTaxIdNotice.CheckedChanged, AddressOf CheckBox_CheckedChanged
        ' chkIsVoid is not in this list, and state codes, state IDs and the account number get no
        ' TextChanged handler, so changing them does not set BChange.
        AddHandler chkHasPayerMadeDirectSalesGt5000.CheckedChanged, AddressOf CheckBox_CheckedChanged
        ' Toggling Corrected counts as an edit, including when FillTaxData sets it from the
        ' database.
        AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkStateFiling1.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkStateFiling2.CheckedChanged, AddressOf CheckBox_CheckedChanged
        ' Add any new TextBox input controls to this list.
        AddHandler txtFederalTaxWithheld.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtNonEmployeeCompensation.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIncome1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIncome2.TextChanged, AddressOf TextBox_TextChanged
        ' Add any new Text box masked edit list for numeric values
        AddHandler txtFederalTaxWithheld.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtNonEmployeeCompensation.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateTaxWithheld1.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateTaxWithheld2.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateIncome1.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateIncome2.KeyPress, AddressOf AmtBox_KeyPress

        ' txtStateCode1 also has txtStateCode1_Leave through its Handles clause, so both handlers
        ' run when focus leaves the box. The same holds for txtStateCode2.
        AddHandler txtStateCode1.Leave, AddressOf StateBox_Leave

        AddHandler txtStateCode2.Leave, AddressOf StateBox_Leave

        AddHandler txtFederalTaxWithheld.Leave, AddressOf AmtBox_Leave
        AddHandler txtNonEmployeeCompensation.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld2.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateIncome1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateIncome2.Leave, AddressOf AmtBox_Leave
    End Sub
    ''' <summary>
    ''' The restore data
    ''' </summary>
    Private Sub FillTaxData()
        ' Only the first row is read. With no rows, the tax fields keep their current values and
        ' Void keeps its current enabled state. txtYear is still set below.
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            chkIsVoid.Enabled = True
            ' CBool cannot convert DBNull, so the flag columns read here must not be null.
            chkIsCorrected.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsCorrected")), CheckState.Checked, CheckState.Unchecked)
            txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("AccountNumber").ToString.Trim
            chkIsSecondTaxIdNotice.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsSecondTaxIdNoted")), CheckState.Checked, CheckState.Unchecked)
            chkHasPayerMadeDirectSalesGt5000.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsSoldResaleProducts5000Plus")), CheckState.Checked, CheckState.Unchecked)

            ' Box 2 - 8 57658.59
            txtNonEmployeeCompensation.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtNonECompensation").ToString()) ' txtBox2
            ' Box 4
            txtFederalTaxWithheld.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtFederalIncomeTaxWithheld").ToString()) ' txtBox4
            ' Box 5 - 6
            txtStateTaxWithheld1.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtTaxWithheldState01").ToString())
            ' Box 5 - 15
            txtStateTaxWithheld2.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtTaxWithheldState02").ToString())
            ' Box 6 - 15
            txtStateCode1.Text = BaseIrsFormVm.DtTax.Rows(0)("StateCode01").ToString.ToUpper
            ' Box 6 - 15
            txtStateCode2.Text = BaseIrsFormVm.DtTax.Rows(0)("StateCode02").ToString.ToUpper
            ' Box 6 - 15
            txtStateId1.Text = BaseIrsFormVm.DtTax.Rows(0)("PayerStateCode01").ToString.Trim
            ' Box 6 - 15
            txtStateId2.Text = BaseIrsFormVm.DtTax.Rows(0)("PayerStateCode02").ToString.Trim
            ' Box 5 - 16
            txtStateIncome1.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtIncomeState01").ToString())
            ' Box 5 - 16
            txtStateIncome2.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtIncomeState02").ToString())
            chkStateFiling1.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsStateFiling1")), CheckState.Checked, CheckState.Unchecked)
            chkStateFiling2.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsStateFiling2")), CheckState.Checked, CheckState.Unchecked)
            lblClientId.Text = BaseIrsFormVm.DtTax.Rows(0)("ClientId").ToString
            Vm.RecipientId = BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString
            ' TransId is taken from the same ClientId column as the label. A non-empty value marks
            ' this form as a rerun of saved data.
            Vm.TransId = BaseIrsFormVm.DtTax.Rows(0)("ClientId").ToString
            ' Runs after both state codes are filled, so the filing boxes are enabled from the
            ' loaded codes.
            EnabledStateDirect()
        End If
        txtYear.Text = BaseVm.SoftwareTaxYear.ToString
    End Sub

    Private Sub ResetPayerAndRecipientData()
        txtFilerFederalTaxId.Text = String.Empty
        txtFilerEntityName1.Text = String.Empty
        txtFilerEntityName2.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerPhone.Text = String.Empty
        txtCompanyName.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientTaxId.Text = String.Empty
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateCountryPostalCode.Text = String.Empty
        lbId.Text = String.Empty
        txtYear.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Payer fields and tax data are kept. Only the recipient side is cleared.
    ''' </summary>
    Private Sub ResetOnlyRecipientData()
        txtRecipientTaxId.Text = String.Empty
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtCompanyName.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateCountryPostalCode.Text = String.Empty
        lbId.Text = String.Empty
        txtCompanyName.Text = String.Empty
    End Sub

#End Region

    Public Sub ResetWithoutRecipient()
        ' Disabling the control disables all its child inputs until something enables it again.
        Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        ' Clear the flag only after both resets, because clearing the text boxes and check boxes
        ' raises TextChanged and CheckedChanged, which set BChange again.
        BChange = False
        txtYear.Text = String.Empty
    End Sub

#End Region

    ''' <summary>
    ''' The recipient click
    ''' </summary>
    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtRecipientNameMiddleInitial.Click, txtRecipientNameLast.Click, txtRecipientNameFirst.Click, txtRecipientNameSuffix.Click, txtRecipientTaxId.Click, txtRecipientAddressLine1.Click, txtRecipientAddressLine2.Click, txtRecipientAddressCityStateCountryPostalCode.Click, txtCompanyName.Click
        ' TryCast gives Nothing when the parent form is not a DataList, and frm is used without a
        ' check, so this control must be hosted in a DataList.
        Dim frm As DataList = TryCast(Me.ParentForm, DataList)

        ' With saved data loaded, the ready grid's row is kept; with no current cell, row 0.
        If Not String.IsNullOrEmpty(Vm.TransId) Then
            ' If you have reran tax data, add data to the next empty or Not Ready for Filing row. 
            If frm.dgvRecipFormsReadyForFiling.CurrentCell Is Nothing Then _readyFillNum = 0 Else _readyFillNum = frm.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        Else
            ' Get the row number to select after the data is collected.
            If frm.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                _fillNum = 0
            Else
                _fillNum = frm.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        End If

        ' If info not already given, add Recipient name and contact info
        ' check for only company name.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then

            Dim f As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient) With {
                .CheckSave = "save",
                .StartPosition = FormStartPosition.CenterParent
            }

            If f.ShowDialog() <> DialogResult.Cancel Then
                ' If set to using AddRecipient id, fill data so the next form load has data in the controls.
                frm.CollectingRecipients()
                ' Reset input filelds and disable current form
                ResetPayerAndRecipientData()
                Enabled = False

            End If

            ' SaveData is called whether or not the dialog was cancelled. Only an empty result
            ' leads to reloading the grids and the form.
            f.CheckSave = "return"
            ' If data is collected then get new recipientId and show it.
            Dim saveCount As Integer = f.SaveData().Count
            f.Dispose()
            If saveCount = 0 Then
                frm.CollectingRecipients()

                If frm.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    ' Set the focus on the first row of the not ready datagrid.
                    frm.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
                    ' Cell 0 of the selected row holds the recipient ID used for the lookup.
                    Dim recipId = frm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    Vm.RecipientId = frm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    ' Set tab start at to recipientId
                    frm.dgvRecipFormsNotReadyForFiling.CurrentCell = frm.dgvRecipFormsNotReadyForFiling.Item(1, 0)
                    Vm.RetrieveRecipientData(recipId, frm.SelectedFiler.Id)
                    FillData()
                End If
            End If

        Else
            ' The dialog result is ignored. Payer and recipient data are reloaded whether the edit
            ' was saved or cancelled.
            Dim recipientToEdit = New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)
            Dim fIrs1099EditForm As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, recipientToEdit, Filer.EntityTypeEnum.F1099Recipient)
            ' Show edit Recipient form  with assigned values
            fIrs1099EditForm.ShowDialog()
            fIrs1099EditForm.Dispose()
            ' Reset the payer global values.
            ' Get the Payer data from the database or RS if a rerun
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            ' Then get the recipient data for the next form.
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            ' Fill Entire client data from the Client edit form.
            FillData()

            ' CollectingRecipients refills the grids, so the row captured at the start is selected
            ' again by index. That index must still exist after the refill.
            frm.CollectingRecipients()
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                frm.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                ' Set tab start at to 
                frm.dgvRecipFormsReadyForFiling.CurrentCell = frm.dgvRecipFormsReadyForFiling.Item(1, _readyFillNum)
                Dim recipId = frm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Vm.RecipientId = frm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Vm.RetrieveRecipientData(recipId, frm.SelectedFiler.Id)
                FillData()
            Else
                'Reset focus to current row.
                frm.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
            End If

        End If

    End Sub

    ''' <summary>
    ''' The payer click
    ''' </summary>
    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtFilerAddressLine1.Click, txtFilerAddressLine2.Click, txtFilerAddressCityStateZip.Click, txtFilerPhone.Click, txtFilerFederalTaxId.Click, txtFilerEntityName2.Click, txtFilerEntityName1.Click

        Dim swFilerData = New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)

        Dim fPayerEditForm As New Filer(_currMdiHostVm, swFilerData, Nothing, Filer.EntityTypeEnum.FFiler)

        ' The lists are bound before GetData, so any value it selects has an item to match.
        fPayerEditForm.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
        fPayerEditForm.cboKindOfPayer.DisplayMember = "Value"
        fPayerEditForm.cboKindOfPayer.ValueMember = "Key"
        fPayerEditForm.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
        fPayerEditForm.cboKindOfEmployer.DisplayMember = "Value"
        fPayerEditForm.cboKindOfEmployer.ValueMember = "Key"

        fPayerEditForm.GetData()
        ' Center on the parent form
        fPayerEditForm.StartPosition = FormStartPosition.CenterParent
        ' Show edit payer form with assigned values
        fPayerEditForm.ShowDialog(Me)
        fPayerEditForm.Dispose()

        ' If info not already given, add Recipient name and contact info
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Else
            ' Reset the payer global values.
            ' Get the Payer data from the database or RS if a rerun
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            ' Fill Entire client data from the Client edit form.
            FillData()
        End If
    End Sub

    ''' <summary>
    ''' The sw tax void_ checked changed
    ''' </summary>
    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        ' Delete the data for the selected RecipientId
        If chkIsVoid.Checked Then
            ' Check to Void
            If Not CanDelete() Then
                ' Unchecking raises CheckedChanged again, but Checked is then False, so this does
                ' not recurse.
                chkIsVoid.CheckState = CheckState.Unchecked
            End If
        End If
    End Sub

    ''' <summary>
    ''' The SW tax state cod_ key event
    ''' </summary>
    Private Sub txtStateCode2_KeyUp(sender As Object, e As KeyEventArgs) Handles txtStateCode2.KeyUp
        ' Reset the state filing check box.
        chkStateFiling2.CheckState = CheckState.Unchecked
        ' The lookup runs on every key release, arrows and Tab included, and the filing box is
        ' unchecked each time. With no match, the previous state ID is left as is.
        Dim stateCodeVm = New StateCodeVm()
        If stateCodeVm.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows.Count > 0 Then
            txtStateId2.Text = stateCodeVm.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows(0)("StateID").ToString.Trim
        End If
        ' Disable/Enable StateCodeCheckBoxs in the Order txtStateCode1 to txtStateCode2
        EnabledStateDirect()
    End Sub

    ''' <summary>
    ''' The SW tax state cod_ key event
    ''' </summary>
    Private Sub txtStateCode1_KeyUp(sender As Object, e As KeyEventArgs) Handles txtStateCode1.KeyUp
        ' Reset the state filing check box.
        chkStateFiling1.CheckState = CheckState.Unchecked
        Dim stateCodeVm = New StateCodeVm()
        If stateCodeVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows.Count > 0 Then
            txtStateId1.Text = stateCodeVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows(0)("StateID").ToString.Trim
        End If
        ' Disable/Enable StateCodeCheckBoxs in the Order txtStateCode1 to txtStateCode2
        EnabledStateDirect()
    End Sub

    ''' <summary>
    ''' The sw tax_ is corrected_ handle destroyed
    ''' </summary>
    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
        ' Correction rerun. If new year with the same data clear most input controls.
        If chkIsCorrected.Checked Then
            ' Click is raised after AutoCheck has toggled the box, so Checked already holds the
            ' new state here. Setting CheckState in code raises CheckedChanged but not Click, so
            ' loading a saved corrected row never runs this reset.
            ResetTaxDataForCorrection()
            Dim f As New CorrectMessage()
            f.ShowDialog(Me)
            f.Dispose()
        Else ' not modifying a corrected form (is/was newly visible).
            ' If there is data in the database (rerun) and form is being canceled ...
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                ' set the form's data to what's in the database.
                FillTaxData()
            End If
            ' FillTaxData may have set this box from a saved row whose IsCorrected is true; this
            ' forces it back off after the user unchecks it.
            chkIsCorrected.Checked = False
        End If
        EnabledStateDirect()
    End Sub

    ''' <summary>
    ''' The SW tax state code1_ leave
    ''' </summary>
    Private Sub txtStateCode1_Leave(sender As Object, e As EventArgs) Handles txtStateCode1.Leave
        If txtStateCode1.Text.Trim = "" Then  '' no state in the state box
            txtStateId1.Text = String.Empty
        Else
            Dim stateCodeVm = New StateCodeVm()
            ' An unknown code clears both boxes and opens the payer's State ID editor. Nothing
            ' here blocks leaving the box.
            If stateCodeVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows.Count = 0 Then
                MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information, "State ID List")
                txtStateCode1.Text = ""
                txtStateId1.Text = ""
                Dim frmStateId = New StateId(_payerId, txtFilerFederalTaxId.Text)

                frmStateId.ShowDialog(Me)
                frmStateId.Dispose()
            End If

            If stateCodeVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows.Count > 0 Then
                ' An ID the user already typed is kept. The list value fills it only when it is
                ' blank.
                If txtStateId1.Text.Trim = "" Then
                    txtStateId1.Text = stateCodeVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows(0)("StateID").ToString.Trim
                End If
            End If

            EnabledStateDirect()
        End If
    End Sub
    ''' <summary>
    ''' The SW tax state id1_ leave
    ''' </summary>
    Private Sub txtStateId1_Leave(sender As Object, e As EventArgs) Handles txtStateId1.Leave
        Dim stateCodeVm = New StateCodeVm()

        If stateCodeVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows.Count > 0 Then
            ' This only warns and keeps the typed ID. A blank ID skips the check. The typed side
            ' is uppercased, but the stored ID is only trimmed.
            If txtStateId1.Text.Trim <> "" And txtStateId1.Text.Trim.ToUpper <> stateCodeVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows(0)("StateID").ToString.Trim Then
                MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")
            End If
        End If
    End Sub
    ''' <summary>
    ''' The SW tax state code2_ leave
    ''' </summary>
    Private Sub txtStateCode2_Leave(sender As Object, e As EventArgs) Handles txtStateCode2.Leave
        ' A blank code clears its ID but does not call EnabledStateDirect. The KeyUp handler has
        ' already done that.
        If txtStateCode2.Text.Trim = "" Then  '' no state in the state box
            txtStateId2.Text = String.Empty
        Else
            Dim stateCodeVm = New StateCodeVm()
            If stateCodeVm.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows.Count = 0 Then
                MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information, "State ID List")
                txtStateCode2.Text = ""
                txtStateId2.Text = ""
                Dim frmStateId = New StateId(_payerId, txtFilerFederalTaxId.Text)
                frmStateId.ShowDialog(Me)
                frmStateId.Dispose()
            End If

            If stateCodeVm.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows.Count > 0 Then
                If txtStateId2.Text.Trim = "" Then
                    txtStateId2.Text = stateCodeVm.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows(0)("StateID").ToString.Trim
                End If
            End If

            EnabledStateDirect()
        End If
    End Sub

End Class
