' Shows one W-2 form in this control and opens the payer and recipient editor dialogs when their
' fields are clicked. FillTaxData copies the first row of BaseIrsFormVm.DtTax into the tax
' controls and sets Vm.TransId from it. Vm.TransId then decides which grid of the parent DataList
' Recipient_Click works with: the not-ready grid when it is empty, the ready grid otherwise.
' Recipient_Click records the selected grid row before opening a dialog, so it can select that row
' again after CollectingRecipients rebuilds the parent grids. ResetWithoutRecipient and
' SetNewViewModelByBtn clear the fields and switch Me.Enabled off or on.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsFormw2Uc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Row index in the parent's ready-for-filing grid. Recipient_Click sets it before opening the
    ''' dialog and uses it again after the grids are reloaded.
    ''' </summary>
    Private _readyFillNum As Integer
    ''' <summary>
    ''' Row index in the parent's not-ready-for-filing grid. It is 0 when that grid has no current
    ''' cell.
    ''' </summary>
    Private _fillNum As Integer

#Region "FILL DATA"

    ''' <summary>
    ''' Reads only the first row of DtTax. With an empty table it returns at once, so every control,
    ''' including cbIsVoid, keeps its previous state. Amount columns pass through GetNumEmpty before
    ''' display. Text columns are shown as stored, except for the trimming and upper-casing noted
    ''' below.
    ''' </summary>
    Private Sub FillTaxData()
        If BaseIrsFormVm.DtTax.Rows.Count <= 0 Then
            Return
        Else
            cbIsVoid.Enabled = True
            ' A non-empty TransId makes Recipient_Click treat this form as ready for filing.
            Vm.TransId = BaseIrsFormVm.DtTax.Rows(0)("ClientId").ToString()
            ' The column text is turned into a Boolean by VB's implicit conversion, so stored
            ' "True" checks the box and "False" clears it.
            cbIsVoid.CheckState = If((BaseIrsFormVm.DtTax.Rows(0)("IsVoid").ToString), CheckState.Checked, CheckState.Unchecked)
            txtControlNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlNo").ToString()
            txtWages.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtWages").ToString())
            txtFedIncomeTWH.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtFedIncomeTWH").ToString())
            txtSSWages.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtSSWages").ToString())
            txtSSTWH.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtSSTWH").ToString())
            txtMedicareWagesTips.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtMedicareWagesTips").ToString())
            txtMedicareTWH.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtMedicareTWH").ToString())
            txtSSTips.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtSSTips").ToString())
            txtAllocatedTips.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtAllocatedTips").ToString())
            txtVerificationCode.Text = BaseIrsFormVm.DtTax.Rows(0)("VerificationCode").ToString()
            txtDependentCareBenefits.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtDependentCareBenefits").ToString())
            txtNonqualifiedPlans.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtNonqualifiedPlans").ToString())
            ' FindString returns the index of the first item whose display text starts with the
            ' stored code, ignoring case. It returns -1 when nothing matches, and that index
            ' leaves the combo with no selection. For example, a stored "D" selects the first
            ' description beginning with "D". The combos must already be bound by LoadCbbData for
            ' this to find anything.
            cbbCodeA.SelectedItem = Nothing
            cbbCodeA.SelectedIndex = cbbCodeA.FindString(BaseIrsFormVm.DtTax.Rows(0)("CodeA").ToString())
            txtAmtA.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtA").ToString())
            cbbCodeB.SelectedIndex = cbbCodeB.FindString(BaseIrsFormVm.DtTax.Rows(0)("CodeB").ToString())
            txtAmtB.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtB").ToString())
            cbbCodeC.SelectedIndex = cbbCodeC.FindString(BaseIrsFormVm.DtTax.Rows(0)("CodeC").ToString())
            txtAmtC.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtC").ToString())
            cbbCodeD.SelectedIndex = cbbCodeD.FindString(BaseIrsFormVm.DtTax.Rows(0)("CodeD").ToString())
            txtAmtD.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtD").ToString())
            ' The column value is converted to Boolean implicitly, as with IsVoid above.
            cbIsStatutoryEmployee.CheckState = If(BaseIrsFormVm.DtTax.Rows(0)("IsStatutoryEmployee"), CheckState.Checked, CheckState.Unchecked)
            cbIsRetirementPlan.CheckState = If(BaseIrsFormVm.DtTax.Rows(0)("IsRetirementPlan"), CheckState.Checked, CheckState.Unchecked)
            cbIsThirdPartySickPay.CheckState = If(BaseIrsFormVm.DtTax.Rows(0)("IsThirdPartySickPay"), CheckState.Checked, CheckState.Unchecked)
            ' Other-line labels and amounts are trimmed before display. The amounts are trimmed
            ' before they reach GetNumEmpty.
            txtOtherLine1.Text = BaseIrsFormVm.DtTax.Rows(0)("OtherLine1").ToString().Trim()
            txtOtherAmt1.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("OtherAmtLine1").ToString().Trim())
            txtOtherLine2.Text = BaseIrsFormVm.DtTax.Rows(0)("OtherLine2").ToString().Trim()
            txtOtherAmt2.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("OtherAmtLine2").ToString().Trim())
            txtOtherLine3.Text = BaseIrsFormVm.DtTax.Rows(0)("OtherLine3").ToString().Trim()
            txtOtherAmt3.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("OtherAmtLine3").ToString().Trim())
            ' State codes are shown in upper case whatever case they were stored in.
            txtStateCode1.Text = BaseIrsFormVm.DtTax.Rows(0)("StateCode1").ToString().ToUpper()
            txtStateCode2.Text = BaseIrsFormVm.DtTax.Rows(0)("StateCode2").ToString().ToUpper()
            txtStateId1.Text = BaseIrsFormVm.DtTax.Rows(0)("StateId1").ToString()
            txtStateId2.Text = BaseIrsFormVm.DtTax.Rows(0)("StateId2").ToString()
            chkStateFiling1.CheckState = If(BaseIrsFormVm.DtTax.Rows(0)("IsStateFiling1"), CheckState.Checked, CheckState.Unchecked)
            chkStateFiling2.CheckState = If(BaseIrsFormVm.DtTax.Rows(0)("IsStateFiling2"), CheckState.Checked, CheckState.Unchecked)
            txtStateWages1.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtStateWages1").ToString())
            txtStateWages2.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtStateWages2").ToString())
            txtStateIncomeTax1.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtStateIncome1").ToString())
            txtStateIncomeTax2.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtStateIncome2").ToString())
            txtLocalWages1.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtLocalWages1").ToString())
            txtLocalWages2.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtLocalWages2").ToString())
            txtLocalIncomeTax1.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtLocalIncome1").ToString())
            txtLocalIncomeTax2.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtLocalIncome2").ToString())
            txtLocalityName1.Text = BaseIrsFormVm.DtTax.Rows(0)("LocalityName1").ToString()
            txtLocalityName2.Text = BaseIrsFormVm.DtTax.Rows(0)("LocalityName2").ToString()
            ' Called only after every control holds the row's values.
            Me.EnabledStateDirectForW2()
        End If

    End Sub
    ''' <summary>
    ''' Disables the whole control first, then clears the payer, recipient and tax fields and sets
    ''' BChange to False.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        BChange = False
    End Sub
    ''' <summary>
    ''' Clears only the filer and recipient text boxes. Tax fields and Me.Enabled are left to the
    ''' caller.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()
        txtFilerEIN.Text = String.Empty
        txtFilerName.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerPhone.Text = String.Empty

        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientSSN.Text = String.Empty
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty

        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Binds each Box 12 code combo to the descriptions of W2Box12CodesEnum. Value is shown and Key
    ''' is returned as SelectedValue. This binding must happen before FillTaxData, whose FindString
    ''' calls search these items.
    ''' </summary>
    Private Sub LoadCbbData()
        cbbCodeA.DataSource = EnumUtil.GetListEnumDescriptions(Of W2Box12CodesEnum)()
        cbbCodeA.DisplayMember = "Value"
        cbbCodeA.ValueMember = "Key"

        cbbCodeB.DataSource = EnumUtil.GetListEnumDescriptions(Of W2Box12CodesEnum)()
        cbbCodeB.DisplayMember = "Value"
        cbbCodeB.ValueMember = "Key"

        cbbCodeC.DataSource = EnumUtil.GetListEnumDescriptions(Of W2Box12CodesEnum)()
        cbbCodeC.DisplayMember = "Value"
        cbbCodeC.ValueMember = "Key"

        cbbCodeD.DataSource = EnumUtil.GetListEnumDescriptions(Of W2Box12CodesEnum)()
        cbbCodeD.DisplayMember = "Value"
        cbbCodeD.ValueMember = "Key"
    End Sub
#End Region

#Region "EXTERNAL INPUT"
    ''' <summary>
    ''' Handles a click on any recipient text box. When both the last name and the city-state-zip
    ''' are empty, it opens a dialog to create a recipient. Otherwise it opens the current recipient
    ''' for editing. Example: last name "Smith" with an empty city line takes the edit branch.
    ''' </summary>
    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtRecipientNameMiddleInitial.Click, txtRecipientNameLast.Click, txtRecipientNameFirst.Click, txtRecipientNameSuffix.Click, txtRecipientAddressLine1.Click, txtRecipientAddressLine2.Click, txtRecipientAddressCityStateZip.Click
        ' The cast result is used without a check, so this control must be hosted in a DataList
        ' form.
        Dim parentNotReady As DataList = TryCast(Me.ParentForm, DataList)
        ' An empty TransId means no tax row was loaded, so the row to remember is in the not-ready
        ' grid.
        If String.IsNullOrEmpty(Vm.TransId) Then
            If parentNotReady.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                _fillNum = 0
            Else
                _fillNum = parentNotReady.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        Else
            ' With no current cell in the ready grid, row 0 is used, as above.
            If parentNotReady.dgvRecipFormsReadyForFiling.CurrentCell Is Nothing Then _readyFillNum = 0 Else _readyFillNum = parentNotReady.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If

        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            'create new recipient
            Dim newRecipient As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.Fw2Recipient) With {.CheckSave = "save", .FormLink = True}
            newRecipient.txtRecipientNameAlternate.Enabled = False
            newRecipient.StartPosition = FormStartPosition.CenterParent
            ' Any result other than Cancel reloads the parent's grids, clears the payer and
            ' recipient fields and disables this control.
            If newRecipient.ShowDialog() <> DialogResult.Cancel Then 'if cancel, parentFomr as Csbranch no action
                TryCast(Me.ParentForm, DataList).CollectingRecipients() 'set again Recipient
                'form recipient clear data and disable
                ResetPayerAndRecipientData()
                Me.Enabled = False
            End If

            'delete data first time when autofill
            newRecipient.CheckSave = "return"
            ' SaveData runs after the dialog closes, whether or not it was cancelled. Only an
            ' empty error dictionary continues to the reload below.
            Dim errorMsgReturn As Dictionary(Of String, String) = newRecipient.SaveData()
            If errorMsgReturn.Count = 0 Then
                parentNotReady.CollectingRecipients() 'set again Recipient
                ' After the reload, row 0 is selected rather than the remembered _fillNum. Cell 0
                ' holds the recipient id. CurrentCell is moved to column 1 of row 0 so the grid's
                ' current row matches the selection. The row-count check avoids indexing an empty
                ' grid.
                If parentNotReady.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    parentNotReady.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
                    Dim rows = parentNotReady.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    Me.Vm.RecipientId = CType(parentNotReady.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value, Integer) 'Roles no selected =0
                    parentNotReady.dgvRecipFormsNotReadyForFiling.CurrentCell = (parentNotReady.dgvRecipFormsNotReadyForFiling.Item(1, 0))
                    Me.Vm.RetrieveRecipientData(rows, parentNotReady.SelectedFiler.Id)
                    FillData()
                End If
            End If
            ' Disposed only after SaveData, which runs on this dialog instance.
            newRecipient.Dispose()
        Else
            'edit
            Dim rec As New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Me.Vm.RecipientId)
            Dim recip As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, rec, Filer.EntityTypeEnum.Fw2Recipient) With {.FormLink = True}
            recip.txtRecipientNameAlternate.Enabled = False
            ' The dialog result is ignored, so the data below is reloaded even after a cancel.
            recip.ShowDialog()
            recip.Dispose()
            ' Payer data is loaded before recipient data, and both before FillData, so the control
            ' shows what the dialog saved.
            Me.Vm.RetrievePayerData(Me.Vm.CurrRecipientVm.ParentFilerVm.Id)
            Me.Vm.RetrieveRecipientData(Me.Vm.CurrRecipientVm.Id, Me.Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
            'retrieve again recipient and select
            parentNotReady.CollectingRecipients()
            ' The remembered index must still exist after CollectingRecipients, or
            ' Rows(_readyFillNum) throws ArgumentOutOfRangeException. The recipient id in cell 0
            ' of that row is then loaded again and shown.
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                parentNotReady.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                parentNotReady.dgvRecipFormsReadyForFiling.CurrentCell = (parentNotReady.dgvRecipFormsReadyForFiling.Item(1, _readyFillNum))
                Dim rowsSelect = parentNotReady.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Me.Vm.RecipientId = CType(parentNotReady.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value, Integer) 'Roles no selected =0
                Me.Vm.RetrieveRecipientData(rowsSelect, parentNotReady.SelectedFiler.Id)
                FillData()
            Else
                ' In the not-ready case only the row selection is restored. CurrentCell and the
                ' view model are not reloaded.
                parentNotReady.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Opens the payer dialog for the current recipient's parent filer. Its two kind combos are
    ''' bound before GetData runs and before the dialog is shown.
    ''' </summary>
    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtFilerName.Click, txtFilerAddressLine1.Click, txtFilerAddressLine2.Click, txtFilerAddressCityStateZip.Click, txtFilerPhone.Click, txtFilerEIN.Click
        Dim selectFilerVm As New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim frmPayer As New Filer(_currMdiHostVm, selectFilerVm, Nothing, Filer.EntityTypeEnum.FFiler)
        frmPayer.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
        frmPayer.cboKindOfPayer.DisplayMember = "Value"
        frmPayer.cboKindOfPayer.ValueMember = "Key"
        frmPayer.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
        frmPayer.cboKindOfEmployer.DisplayMember = "Value"
        frmPayer.cboKindOfEmployer.ValueMember = "Key"
        frmPayer.GetData()
        frmPayer.StartPosition = FormStartPosition.CenterParent
        ' Passing Me as owner keeps the dialog over this control's form. The result is ignored.
        frmPayer.ShowDialog(Me)
        frmPayer.Dispose()
        ' Unlike Recipient_Click, which tests the last name, this test uses the first name
        ' together with the city-state-zip line.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then 'add - condition no recipient
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Else 'edit
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Me.Vm.RetrieveRecipientData(Me.Vm.CurrRecipientVm.Id, Me.Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If
    End Sub
    ''' <summary>
    ''' Starts a blank form for the given payer. It loads and shows the payer's data, clears the
    ''' recipient and tax fields, stores the id in _payerId, sets BChange to False and enables the
    ''' control. The ByRef argument is not changed here.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        Me.Vm.RetrievePayerData(filer)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()
        _payerId = filer
        BChange = False
        Me.Enabled = True

    End Sub
#End Region
End Class
