' Drives the 1099-DIV entry control: it loads the first tax row into the on-screen boxes, wires
' change and leave handlers, filters keystrokes, and opens payer or recipient Filer dialogs from
' the parent DataList form. FillTaxData copies row 0 of BaseIrsFormVm.DtTax into the controls and
' sets Vm.RecipientId and Vm.TransId. Recipient_Click uses an empty Vm.TransId to choose between
' the not-ready and ready recipient grids. It remembers the selected row in _fillNum or
' _readyFillNum, then reloads and refills after the dialog closes. Payer_Click edits the payer
' and, when no recipient is shown, calls SetNewViewModelByBtn to load only the payer and clear the
' rest.
Imports Ud = LanraNix.Utilities.View.WinForms
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.WinForms


Partial Public Class IrsForm1099DivUc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Only row 0 of DtTax is read. When the table has no rows, every tax box and check box keeps
    ''' its current value, chkIsVoid is not enabled, and only the year is set.
    ''' </summary>
    Private Sub FillTaxData()
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            chkIsVoid.Enabled = True
            ' The recipient id and the ClientId column are stored on the view model;
            ' Recipient_Click later treats an empty TransId as a record that is not yet ready for
            ' filing.
            Vm.RecipientId = BaseIrsFormVm.DtTax.Rows(0).Item("RecipientId").ToString
            ' Flag columns go through CBool and map to Checked or Unchecked only, so no flag is
            ' ever shown as Indeterminate.
            chkIsCorrected.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsCorrected")), CheckState.Checked, CheckState.Unchecked)
            Vm.TransId = BaseIrsFormVm.DtTax.Rows(0).Item("ClientId").ToString
            chkIsVoid.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsVoid")), CheckState.Checked, CheckState.Unchecked)
            txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0).Item("AccountNumber").ToString.Trim

            ' Amount columns are passed to GetNumEmpty as strings before display, while text
            ' columns such as AccountNumber and the state ID numbers are only trimmed.
            txtAmtTotalDividends.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtTotalDividends").ToString)
            txtAmtQualifiedDividends.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtQualifiedDividends").ToString)
            txtAmtTotalCapital.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtTotalCapital").ToString)
            txtAmtSec1250Gain.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtSec1250Gain").ToString)
            txtAmtSec1202Gain.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtSec1202Gain").ToString)

            txtAmtCollectibles.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtCollectibles").ToString)
            txt897Ordinary.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtSec897Ordinary").ToString)
            txt897Capital.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtSec897Capital").ToString)
            txtAmtForeignTax.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtForeignTax").ToString)
            txtAmtNonDividend.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtNonDividend").ToString)
            txtAmtFederalTax.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtFederalTax").ToString)
            txtSection199A.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtSection199A").ToString)
            txtAmtExpenses.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtExpenses").ToString)
            txtAmtForeignTax.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtForeignTax").ToString)
            txtCountryPossession.Text = BaseIrsFormVm.DtTax.Rows(0).Item("CountryPossession").ToString.Trim
            txtAmtCashLiquidation.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtCashLiquidation").ToString)
            txtAmtNonCashLiquidation.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtNonCashLiquidation").ToString)
            txtAmtExemptInterest.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtExemptInterest").ToString)
            txtAmtBondInterest.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtBondInterest").ToString)

            ' State codes are upper-cased on load, which matches the upper-casing that
            ' StateBox_Leave applies when the user leaves these boxes.
            txtState1.Text = UCase(BaseIrsFormVm.DtTax.Rows(0).Item("State1").ToString.ToUpper)
            txtState2.Text = UCase(BaseIrsFormVm.DtTax.Rows(0).Item("State2").ToString.ToUpper)
            txtStateIDNo1.Text = BaseIrsFormVm.DtTax.Rows(0).Item("StateIDNo1").ToString.Trim
            txtStateIDNo2.Text = BaseIrsFormVm.DtTax.Rows(0).Item("StateIDNo2").ToString.Trim

            txtStateTaxWithheld1.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("StateTaxWithheld1").ToString)
            txtStateTaxWithheld2.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("StateTaxWithheld2").ToString)

            chkIsFatcaFilingRequirement.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsFATCA")), CheckState.Checked, CheckState.Unchecked)
            chkIsSecondTaxIdNotice.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsSecondTaxIdNoted")), CheckState.Checked, CheckState.Unchecked)
        End If

        ' The year comes from BaseVm.SoftwareTaxYear, not from the data row, so it is set even
        ' when DtTax is empty.
        txtYear.Text = BaseVm.SoftwareTaxYear.ToString
    End Sub

    '=== UC-specific ========================================
    Private Sub SetEventHandlers()
        ' chkIsVoid is not attached here, so only these three check boxes raise
        ' CheckBox_CheckedChanged.
        AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsFatcaFilingRequirement.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsSecondTaxIdNotice.CheckedChanged, AddressOf CheckBox_CheckedChanged

        AddHandler txtAccountNumber.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtCountryPossession.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtState1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtState2.TextChanged, AddressOf TextBox_TextChanged

        AddHandler txtStateIDNo1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIDNo2.TextChanged, AddressOf TextBox_TextChanged

        AddHandler txtAmtTotalDividends.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtQualifiedDividends.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtTotalCapital.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtSec1250Gain.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtSec1202Gain.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtCollectibles.TextChanged, AddressOf TextBox_TextChanged

        AddHandler txt897Ordinary.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txt897Capital.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtForeignTax.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtNonDividend.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtFederalTax.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtSection199A.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtExpenses.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtForeignTax.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtCountryPossession.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtCashLiquidation.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtNonCashLiquidation.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtExemptInterest.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtBondInterest.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld2.TextChanged, AddressOf TextBox_TextChanged

        ' Only the two state boxes are upper-cased on Leave; country and ID boxes keep the case
        ' the user typed.
        AddHandler txtState1.Leave, AddressOf StateBox_Leave
        AddHandler txtState2.Leave, AddressOf StateBox_Leave

        ' Every amount box, including both state withholding boxes, runs AmtBox_Leave when focus
        ' leaves it.
        AddHandler txtAmtTotalDividends.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtQualifiedDividends.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtTotalCapital.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtSec1250Gain.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtSec1202Gain.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtCollectibles.Leave, AddressOf AmtBox_Leave

        AddHandler txt897Ordinary.Leave, AddressOf AmtBox_Leave
        AddHandler txt897Capital.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtForeignTax.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtNonDividend.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtFederalTax.Leave, AddressOf AmtBox_Leave
        AddHandler txtSection199A.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtExpenses.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtForeignTax.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtCashLiquidation.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtNonCashLiquidation.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtExemptInterest.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtBondInterest.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld2.Leave, AddressOf AmtBox_Leave
    End Sub

    Private Sub StateBox_Leave(sender As Object, e As System.EventArgs)
        ' The direct cast relies on this handler being attached only to TextBox controls, as
        ' SetEventHandlers does.
        Dim t As TextBox = CType(sender, TextBox)
        t.Text = UCase(t.Text)
    End Sub

    Private Sub IrsForm1099DivUC_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt897Capital.KeyPress, txt897Ordinary.KeyPress, txtAmtBondInterest.KeyPress, txtAmtCashLiquidation.KeyPress, txtAmtCollectibles.KeyPress, txtAmtExemptInterest.KeyPress, txtAmtExpenses.KeyPress, txtAmtFederalTax.KeyPress, txtAmtForeignTax.KeyPress, txtAmtNonCashLiquidation.KeyPress, txtAmtQualifiedDividends.KeyPress, txtAmtSec1202Gain.KeyPress, txtAmtSec1250Gain.KeyPress, txtAmtTotalCapital.KeyPress, txtAmtTotalDividends.KeyPress, MyBase.KeyPress

        ' Accepts Char.IsNumber characters, backspace and the period (Chr(46)), and discards any
        ' other key by setting Handled. For example "1250.75" can be typed, but "-" and "," are
        ' dropped.
        If Not Char.IsNumber(e.KeyChar) AndAlso Not e.KeyChar = vbBack AndAlso Not e.KeyChar = Chr(46) Then
            e.Handled = True
        End If
    End Sub

    Private Sub IrsForm1099DivUC_KeyPressletter(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtCountryPossession.KeyPress, MyBase.KeyPress
        ' Accepts letters, backspace, space (Chr(32)) and apostrophe (Chr(39)), so a name such as
        ' "NEW ZEALAND" is accepted while digits and hyphens are dropped.
        If Not Char.IsLetter(e.KeyChar) AndAlso Not e.KeyChar = vbBack AndAlso Not e.KeyChar = Chr(32) AndAlso Not e.KeyChar = Chr(39) Then
            e.Handled = True
        End If
    End Sub
    Private Sub Recipient_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
         Handles txtRecipientAddressCityStateZip.Click, txtRecipientAddressLine1.Click, txtRecipientAddressLine2.Click, txtRecipientNameFirst.Click, _
         txtRecipientNameLast.Click, txtRecipientNameMiddleInitial.Click, txtRecipientNameSuffix.Click, txtCompanyName.Click, txtFederalNum.Click

        ' The control must be hosted on a DataList form, because both grids and
        ' CollectingRecipients are reached through this reference.
        Dim frmDataList = TryCast(ParentForm, DataList)

        ' An empty TransId means the record belongs to the not-ready grid, so its row index goes
        ' to _fillNum; otherwise the ready grid's index goes to _readyFillNum. These indices are
        ' used after the dialog to reselect the same row.
        If String.IsNullOrEmpty(Vm.TransId) Then

            If frmDataList.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                ' With no current cell, row 0 is assumed.
                _fillNum = 0
            Else
                _fillNum = frmDataList.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        Else
            ' With no current cell in the ready grid, row 0 is used too.
            If frmDataList.dgvRecipFormsReadyForFiling.CurrentCell Is Nothing Then _readyFillNum = 0 Else _readyFillNum = frmDataList.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If
        ' Declared without a type, so it holds the raw grid cell value passed to
        ' RetrieveRecipientData, while Vm.RecipientId receives the CInt of the same cell.
        Dim currRecipientId
        ' A blank last name together with a blank city/state/zip is treated as no recipient
        ' loaded, so a Filer dialog opens to create a new recipient in "save" mode.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then

            Dim vf1099 As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient) With {.CheckSave = "save", .StartPosition = FormStartPosition.CenterScreen}

            ' Any result other than Cancel refreshes the recipient grids, clears payer and
            ' recipient fields, and disables the control.
            If vf1099.ShowDialog <> DialogResult.Cancel Then
                TryCast(ParentForm, DataList).CollectingRecipients()
                ResetPayerAndRecipientData()
                Enabled = False
            End If

            ' The dialog is switched to "return" mode and SaveData is called before disposal. An
            ' empty result list leads to reselecting the first not-ready row and loading that
            ' recipient.
            vf1099.CheckSave = "return"
            Dim rets = vf1099.SaveData()
            vf1099.Dispose()

            If rets.Count = 0 Then
                frmDataList.CollectingRecipients()
                If frmDataList.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    frmDataList.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
                    currRecipientId = frmDataList.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    Vm.RecipientId = CInt(frmDataList.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value)
                    ' Column 1 of row 0 becomes the current cell, so a later click reads row 0
                    ' through CurrentCell.RowIndex.
                    frmDataList.dgvRecipFormsNotReadyForFiling.CurrentCell = frmDataList.dgvRecipFormsNotReadyForFiling(1, 0)
                    Vm.RetrieveRecipientData(currRecipientId, frmDataList.SelectedFiler.Id)
                    FillData()
                End If
            End If
        Else
            ' An existing recipient is edited through a RecipientVm built from Vm.RecipientId.
            ' After the dialog, payer and recipient data are fetched again and the fields are
            ' refilled so any edits show.
            Dim currRecipientVm As New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)
            Dim vf1099 As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, currRecipientVm, Filer.EntityTypeEnum.F1099Recipient)
            vf1099.ShowDialog()
            vf1099.Dispose()
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
            ' CollectingRecipients rebuilds the grids, and then the row index saved before the
            ' dialog is selected again.
            frmDataList.CollectingRecipients()
            ' In the ready grid the selected row's first cell supplies the recipient id, and that
            ' recipient is reloaded. In the not-ready grid the row is only selected again.
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                frmDataList.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                frmDataList.dgvRecipFormsReadyForFiling.CurrentCell = frmDataList.dgvRecipFormsReadyForFiling(1, _readyFillNum)
                currRecipientId = frmDataList.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Vm.RecipientId = CInt(frmDataList.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value)
                Vm.RetrieveRecipientData(currRecipientId, frmDataList.SelectedFiler.Id)
                FillData()
            Else
                frmDataList.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
            End If
        End If

    End Sub
    Private Sub Payer_Click(sender As Object, e As System.EventArgs) Handles txtFilerAddressLine1.Click, txtFilerAddressLine2.Click, txtFilerAddressCityStateZip.Click, _
      txtFilerPhone.Click, txtTaxpayerNo.Click, txtFilerName.Click
        ' A fresh FilerVm is built from the parent filer id, so the dialog edits the payer that
        ' owns the current recipient.
        Dim currFilerVm As New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim vf1099 As New Filer(_currMdiHostVm, currFilerVm, Nothing, Filer.EntityTypeEnum.FFiler)

        ' Each combo shows the Value text of the enum description list and returns its Key, and
        ' both lists are bound before GetData is called.
        vf1099.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
        vf1099.cboKindOfPayer.DisplayMember = "Value"
        vf1099.cboKindOfPayer.ValueMember = "Key"

        vf1099.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
        vf1099.cboKindOfEmployer.DisplayMember = "Value"
        vf1099.cboKindOfEmployer.ValueMember = "Key"

        vf1099.GetData()
        vf1099.StartPosition = FormStartPosition.CenterScreen
        ' Shown modally with this control as owner, and disposed once it closes.
        vf1099.ShowDialog(Me)
        vf1099.Dispose()

        ' If both first name and company name are blank, no recipient is shown, so only payer data
        ' is reloaded and recipient and tax fields are cleared. Otherwise both records are fetched
        ' again and every field is refilled.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Else
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If
    End Sub
    ''' <summary>
    ''' Loads and shows the payer with the given id, then clears recipient and tax fields and
    ''' records the id in _payerId. The argument is declared ByRef but never assigned. BChange is
    ''' set to False after the resets, so it is False when the method returns, and the control is
    ''' re-enabled after being disabled on the new-recipient path.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub
End Class
