' Event handlers for the 1099-MISC entry control. Clicking a recipient or payer field opens a
' Filer dialog. Afterwards the handler reloads data through Vm and FillData and, for recipients,
' refreshes the grids on the parent DataList and restores the selected row. The two state code/ID
' pairs are looked up per payer (_payerId) through StateCodeVm, and each change ends in
' EnabledStateDirect, which sets whether the state-filing boxes are enabled. Ticking the void box
' goes through CanDelete. Based on the corrected, printed and e-filed status, it refuses, deletes
' or switches to a correction, and reports the outcome in frm.IsDeleted.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1099MiscUc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Opens the recipient dialog. It creates a new recipient when no name is shown, or edits the
    ''' current one otherwise. Before doing so it records the grid row, because CollectingRecipients
    ''' rebuilds the grids and the selection must be put back afterwards. The parent form is
    ''' expected to be a DataList.
    ''' </summary>
    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtCompanyName.Click, txtRecipientNameMiddleInitial.Click, txtRecipientNameLast.Click, txtRecipientNameFirst.Click, txtRecipientNameSuffix.Click, txtRecipientTaxId.Click, txtRecipientAddressLine1.Click, txtRecipientAddressLine2.Click, txtRecipientAddressCityStateCountryPostalCode.Click

        Dim frm As DataList = TryCast(ParentForm, DataList)
        ' A non-empty TransId means the form belongs to the ready-for-filing grid, so that grid's
        ' row goes into _readyFillNum. Otherwise the not-ready grid's row goes into _fillNum. When
        ' there is no current cell, the row index falls back to 0.
        If Not String.IsNullOrEmpty(vm.TransId) Then
            If frm.dgvRecipFormsReadyForFiling.CurrentCell Is Nothing Then _readyFillNum = 0 Else _readyFillNum = frm.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        Else
            If frm.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                _fillNum = 0
            Else
                _fillNum = frm.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        End If
        ' With both last name and company blank there is no recipient yet, so the dialog opens in
        ' new-recipient mode: no RecipientVm is passed and CheckSave is "save".
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            Dim aFormRecip As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient) With {.CheckSave = "save", .StartPosition = FormStartPosition.CenterParent}
            ' Any result other than Cancel refreshes the lists, clears the payer and recipient
            ' fields and disables this control until a recipient is chosen again.
            If aFormRecip.ShowDialog() <> DialogResult.Cancel Then
                TryCast(ParentForm, DataList).CollectingRecipients()
                ResetPayerAndRecipientData()
                Enabled = False
            End If
            ' After the dialog closes, CheckSave is switched to "return" and SaveData is called
            ' again. If it yields any items, the handler stops here. Only an empty result goes on
            ' to reselect a row.
            aFormRecip.CheckSave = "return"
            Dim saveCount As Integer = aFormRecip.SaveData().Count
            aFormRecip.Dispose()
            If saveCount <> 0 Then
                Return
            End If
            ' Reloads the grids and, if the not-ready grid has rows, selects row 0. Cell 0 of that
            ' row holds the recipient id, which becomes Vm.RecipientId and is loaded for
            ' SelectedFiler. Column 1 is made current so the selection shows. An empty grid leaves
            ' the control as the dialog left it.
            frm.CollectingRecipients()
            If frm.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                frm.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
                Dim recipientId = (frm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value)
                Vm.RecipientId = CInt(frm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value)
                frm.dgvRecipFormsNotReadyForFiling.CurrentCell = frm.dgvRecipFormsNotReadyForFiling(1, 0)
                vm.RetrieveRecipientData(recipientId, frm.SelectedFiler.Id)
                FillData()
            End If
        Else
            ' Edit path: the dialog is built from Vm.RecipientId. Whatever the dialog result,
            ' payer and recipient data are reloaded from storage afterwards, so edits saved in the
            ' dialog appear here.
            Dim aFromRecip As RecipientVm = New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)
            Dim aForm As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, aFromRecip, Filer.EntityTypeEnum.F1099Recipient)
            aForm.ShowDialog()
            aForm.Dispose()
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
            frm.CollectingRecipients()
            ' Restores the row saved at the top of the handler. Indices are taken from before the
            ' refresh, so the rebuilt grid must still hold that many rows. The ready grid also
            ' reloads recipient data from the reselected row; the not-ready grid only reselects
            ' it.
            If Not String.IsNullOrEmpty(vm.TransId) Then
                frm.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                frm.dgvRecipFormsReadyForFiling.CurrentCell = frm.dgvRecipFormsReadyForFiling(1, _readyFillNum)
                Dim recipientId = (frm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value)
                Vm.RecipientId = CInt(frm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value)
                vm.RetrieveRecipientData(recipientId, frm.SelectedFiler.Id)
                FillData()
            Else
                frm.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Opens the payer dialog for this recipient's parent filer. The two combo boxes are bound to
    ''' enum description lists (Key as value, Value as display text) before GetData is called.
    ''' </summary>
    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtFilerAddressCityStateZip.Click, txtFilerAddressLine1.Click, txtFilerAddressLine2.Click, txtFilerPhone.Click, txtFilerFederalTaxId.Click, txtFilerEntityName2.Click, txtFilerEntityName1.Click
        Dim aPayer As FilerVm = New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim aFormPayer As New Filer(_currMdiHostVm, aPayer, Nothing, Filer.EntityTypeEnum.FFiler)
        aFormPayer.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
        aFormPayer.cboKindOfPayer.DisplayMember = "Value"
        aFormPayer.cboKindOfPayer.ValueMember = "Key"
        aFormPayer.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
        aFormPayer.cboKindOfEmployer.DisplayMember = "Value"
        aFormPayer.cboKindOfEmployer.ValueMember = "Key"
        aFormPayer.GetData()
        aFormPayer.StartPosition = FormStartPosition.CenterParent
        aFormPayer.ShowDialog(Me)
        aFormPayer.Dispose()
        ' This check uses the first-name box together with company. When both are blank, a fresh
        ' view model is built for the payer; otherwise payer and recipient are reloaded and
        ' redisplayed.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Else
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If
    End Sub

    ''' <summary>
    ''' Only ticking the box is checked. If CanDelete refuses, the box is unticked again; that
    ''' raises this event with Checked false, which does nothing. CanDelete may already have
    ''' unticked it itself.
    ''' </summary>
    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        If chkIsVoid.Checked Then
            If Not CanDelete() Then
                chkIsVoid.CheckState = CheckState.Unchecked
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' On every keystroke the second state-filing box is cleared. The first StateID row for this
    ''' code and payer is trimmed and copied into the ID box. With no match, the ID box keeps its
    ''' text.
    ''' </summary>
    Private Sub txtStateCode2_KeyUp(sender As Object, e As KeyEventArgs) Handles txtStateCode2.KeyUp
        chkStateFiling2.CheckState = CheckState.Unchecked
        Dim aVm As New StateCodeVm
        If aVm.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows.Count > 0 Then
            txtStateId2.Text = aVm.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows(0)("StateID").ToString.Trim()
        End If
        EnabledStateDirect()
    End Sub
    ''' <summary>
    ''' Same lookup as the second pair, for state code 1.
    ''' </summary>
    Private Sub txtStateCode1_KeyUp(sender As Object, e As KeyEventArgs) Handles txtStateCode1.KeyUp
        chkStateFiling1.CheckState = CheckState.Unchecked
        Dim aVm As New StateCodeVm
        If aVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows.Count > 0 Then
            txtStateId1.Text = aVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows(0)("StateID").ToString.Trim()
        End If
        EnabledStateDirect()
    End Sub

    ''' <summary>
    ''' Ticking Corrected clears the tax data for a correction and shows the correction notice.
    ''' Unticking restores the stored tax data, but only for a form that has a TransId.
    ''' EnabledStateDirect then disables state filing while Corrected is ticked.
    ''' </summary>
    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
        If chkIsCorrected.Checked Then
            ResetTaxDataForCorrection()
            Dim aViewCorrect As New CorrectMessage()
            aViewCorrect.ShowDialog(Me)
            aViewCorrect.Dispose()
        Else
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                FillTaxData()
            End If
            chkIsCorrected.Checked = False
        End If

        EnabledStateDirect()
    End Sub

    ''' <summary>
    ''' A blank code clears its ID. An unknown code clears both boxes and opens the StateId dialog
    ''' so the payer's list can be created. Afterwards, a match fills the ID only when the ID box is
    ''' blank, so a typed ID is kept.
    ''' </summary>
    Private Sub txtStateCode1_Leave(sender As Object, e As EventArgs) Handles txtStateCode1.Leave
        If txtStateCode1.Text.Trim = "" Then
            txtStateId1.Text = String.Empty
        Else
            Dim aVm As New StateCodeVm
            If aVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows.Count = 0 Then
                MsgBox("Please create State Id list for this payer in the State ID form.", vbInformation,
                       "State ID List")
                txtStateCode1.Text = ""
                txtStateId1.Text = ""
                Dim aForm As New StateId(_payerId, txtFilerFederalTaxId.Text)
                aForm.ShowDialog(Me)
                aForm.Dispose()
            End If
            If aVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows.Count > 0 Then
                If txtStateId1.Text.Trim = "" Then
                    txtStateId1.Text = aVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows(0)("StateID").ToString.Trim()
                End If
            End If
            EnabledStateDirect()
        End If
    End Sub

    ''' <summary>
    ''' Only warns; the typed ID is left as it is. Both values are trimmed, and only the typed one
    ''' is upper-cased. For example, a stored "AB12" against a typed " ab12 " gives "AB12" = "AB12",
    ''' so no warning is shown.
    ''' </summary>
    Private Sub txtStateId1_Leave(sender As Object, e As EventArgs) Handles txtStateId1.Leave
        Dim aVm As New StateCodeVm
        If aVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows.Count > 0 AndAlso
            (txtStateId1.Text.Trim <> "" And txtStateId1.Text.Trim.ToUpper <> aVm.GetStateByStateCode(txtStateCode1.Text, _payerId).Rows(0)(
                "StateID").ToString.Trim) Then
            MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")
        End If
    End Sub

    Private Sub txtStateCode2_Leave(sender As Object, e As EventArgs) Handles txtStateCode2.Leave
        If txtStateCode2.Text.Trim = "" Then
            txtStateId2.Text = String.Empty
        Else
            Dim aVm As New StateCodeVm
            If aVm.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows.Count = 0 Then
                MsgBox("Please create State Id list for this payer in the State ID form.", vbInformation,
                       "State ID List")
                txtStateCode2.Text = ""
                txtStateId2.Text = ""
                Dim aForm As New StateId(_payerId, txtFilerFederalTaxId.Text)
                aForm.ShowDialog(Me)
                aForm.Dispose()
            End If

            If aVm.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows.Count > 0 Then
                Select Case True
                    Case txtStateId2.Text.Trim = ""
                        txtStateId2.Text = aVm.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows(0)(
                    "StateID").ToString.Trim()
                End Select
            End If
            EnabledStateDirect()
        End If
    End Sub

    ''' <summary>
    ''' Same check as ID 1, but skipped while the second state code is empty.
    ''' </summary>
    Private Sub txtStateId2_Leave(sender As Object, e As EventArgs) Handles txtStateId2.Leave
        If txtStateCode2.Text <> String.Empty Then
            Dim aVm As New StateCodeVm
            If aVm.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows.Count > 0 AndAlso
                (txtStateId2.Text.Trim <> "" And txtStateId2.Text.Trim.ToUpper <> aVm.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows(0)(
                    "StateID").ToString.Trim) Then
                MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")
            End If
        End If
    End Sub

    Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
        If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then
            txtAccountNumber.Text = txtAccountNumber.Text.Trim()
        End If
    End Sub

    ''' <summary>
    ''' Only enables or disables the state-filing boxes and never ticks them. A corrected form
    ''' forces both boxes off. Otherwise each box follows StateFilingDirectMISC for its upper-cased
    ''' state code, so a blank code gives whatever the validator returns for "".
    ''' </summary>
    Private Sub EnabledStateDirect()
        If chkIsCorrected.CheckState = CheckState.Checked Then
            chkStateFiling1.CheckState = CheckState.Unchecked
            chkStateFiling2.CheckState = CheckState.Unchecked
            chkStateFiling1.Enabled = False
            chkStateFiling2.Enabled = False
        Else
            Dim aVm As New FilerAndRecipientValidator
            If aVm.StateFilingDirectMISC(UCase(txtStateCode1.Text)) Then
                chkStateFiling1.Enabled = True
            Else
                chkStateFiling1.Enabled = False
            End If
            If aVm.StateFilingDirectMISC(UCase(txtStateCode2.Text)) Then
                chkStateFiling2.Enabled = True
            Else
                chkStateFiling2.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Decides whether the form may be voided. In the delete branches it also calls Delete itself
    ''' and sets frm.IsDeleted to True. Every refusal sets IsDeleted to False and unticks the void
    ''' box. The checks run in order: corrected, then printed, then e-filed, then a plain form.
    ''' </summary>
    Public Function CanDelete() As Boolean
        Dim frm As DataList = TryCast(ParentForm, DataList)
        ' The function name serves as the result variable and starts True; each branch below
        ' overwrites it.
        CanDelete = True
        If chkIsCorrected.Checked Then
            MsgBox(BaseIrsFormVm.VoidCorrectedForm, MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(frm.SelectedIrsForm))
            chkIsVoid.CheckState = CheckState.Unchecked
            CanDelete = False
            frm.IsDeleted = False
        End If
        If CanDelete Then
            ' The printed and e-filed flags come back as strings and are compared with "True".
            If Vm.IsPrinted1099Misc(EnumUtil.GetEnumDescription(frm.SelectedIrsForm)) = "True" Then

                ' Three choices are offered with the second button as default. The code treats
                ' vbNo as "Delete Form" and vbYes as "Correct Form"; any other answer cancels.
                StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidPrintedForm, EnumUtil.GetEnumDescription(frm.SelectedIrsForm), 32,
                                       MyMsg.DefaultButton.Button2, 0, 0, "Correct Form", "Delete Form", "Cancel", Nothing, 0)
                Select Case True
                    Case StringUtil.RetVar = vbNo
                        CanDelete = True
                        Me.Delete()
                        frm.IsDeleted = True
                    ' Setting Checked in code does not raise chkIsCorrected's Click handler, so
                    ' the correction steps that handler performs are repeated here directly.
                    Case StringUtil.RetVar = vbYes
                        chkIsVoid.CheckState = CheckState.Unchecked
                        CanDelete = False
                        frm.IsDeleted = False
                        chkIsCorrected.Checked = True
                        ResetTaxDataForCorrection()
                        Dim aViewCorrect As New CorrectMessage()
                        aViewCorrect.ShowDialog(Me)
                        aViewCorrect.Dispose()
                    Case Else
                        chkIsVoid.CheckState = CheckState.Unchecked
                        CanDelete = False
                        frm.IsDeleted = False
                End Select
            Else
                ' An e-filed form that has not been printed cannot be voided; the user only gets
                ' the message.
                If Vm.IsEfiled1099Misc(EnumUtil.GetEnumDescription(frm.SelectedIrsForm)) = "True" Then
                    MsgBox(BaseIrsFormVm.VoidEfiledForm, MsgBoxStyle.Critical,
                           EnumUtil.GetEnumDescription(frm.SelectedIrsForm))
                    chkIsVoid.CheckState = CheckState.Unchecked
                    CanDelete = False
                    frm.IsDeleted = False
                Else
                    ' For a plain form, Cancel is the first button and the default. vbNo, the
                    ' Delete Form answer, is the only one that deletes.
                    StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidRegularForm, EnumUtil.GetEnumDescription(frm.SelectedIrsForm),
                                           32, MyMsg.DefaultButton.Button1, 0, 0, "Cancel", "Delete Form", Nothing, Nothing, 0)
                    Select Case True
                        Case StringUtil.RetVar = vbNo
                            CanDelete = True
                            Me.Delete()
                            frm.IsDeleted = True
                        Case Else
                            chkIsVoid.CheckState = CheckState.Unchecked
                            CanDelete = False
                            frm.IsDeleted = False
                    End Select
                End If
            End If
        End If
        Return CanDelete
    End Function

    Private Sub txtAccountNumber_TextChanged(sender As Object, e As EventArgs) Handles txtAccountNumber.TextChanged

    End Sub

    Private Sub txtStateCode1_TextChanged(sender As Object, e As EventArgs) Handles txtStateCode1.TextChanged

    End Sub

    Private Sub txtStateCode1_MouseMove(sender As Object, e As MouseEventArgs) Handles txtStateCode1.MouseMove

    End Sub

    Private Sub chkStateFiling1_CheckedChanged(sender As Object, e As EventArgs) Handles chkStateFiling1.CheckedChanged

    End Sub
End Class
