' Loads one stored tax row into the form's checkboxes and text boxes, wires the change, leave and
' key-press handlers for those controls, and opens payer or recipient editor dialogs when their
' display fields are clicked. After each dialog closes, the view model re-reads payer and
' recipient data and the form is refilled. Recipient_Click stores the current grid row of the
' parent DataList before the grids are rebuilt by CollectingRecipients, then reselects that row
' afterwards. Vm.TransId decides which of the two grids (ready or not ready for filing) is
' tracked, through _fillNum or _readyFillNum.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1099IntUc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Reads only the first row of BaseIrsFormVm.DtTax. If the table is empty, every tax control
    ''' keeps its current content and only the year box is set.
    ''' </summary>
    Private Sub FillTaxData()
        If (BaseIrsFormVm.DtTax.Rows.Count > 0) Then

            ' The void checkbox becomes usable only once a stored row has been loaded.
            chkIsVoid.Enabled = True
            chkIsCorrected.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsCorrected")), True, False)
            ' RecipientId and TransId come from the stored row. TransId is filled from the
            ' ClientId column, and a non-empty TransId later sends Recipient_Click down the
            ' ready-for-filing grid path.
            Vm.RecipientId = CInt(BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString())
            Vm.TransId = BaseIrsFormVm.DtTax.Rows(0)("ClientId").ToString()
            chkIsVoid.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsVoid")), True, False)
            txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("AccountNumber").ToString()
            txtPayerRTN.Text = (BaseIrsFormVm.DtTax.Rows(0)("PayerRTN")).ToString()
            ' Amount columns go through BaseIrsFormVm.GetNumEmpty before display. Free-text
            ' columns such as ForeignOrUSpossession and TaxExemptAndCUSIPNo are only trimmed.
            txtInterestIncome.Text = BaseIrsFormVm.GetNumEmpty((BaseIrsFormVm.DtTax.Rows(0)("InterestIncome")).ToString)
            txtEarlyWithdrawal.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("EarlyWithdrawal").ToString)
            txtUSSavingsAndTreas.Text = BaseIrsFormVm.GetNumEmpty((BaseIrsFormVm.DtTax.Rows(0)("USSavingsAndTreas")).ToString)
            txtFederalIncome.Text = BaseIrsFormVm.GetNumEmpty((BaseIrsFormVm.DtTax.Rows(0)("FederalIncome")).ToString)
            txtInvestment.Text = BaseIrsFormVm.GetNumEmpty((BaseIrsFormVm.DtTax.Rows(0)("Investment")).ToString)
            txtForeignTax.Text = BaseIrsFormVm.GetNumEmpty((BaseIrsFormVm.DtTax.Rows(0)("ForeignTax")).ToString)
            txtForeignOrUSpossession.Text = BaseIrsFormVm.DtTax.Rows(0)("ForeignOrUSpossession").ToString().Trim()
            txtTaxExempt.Text = BaseIrsFormVm.GetNumEmpty((BaseIrsFormVm.DtTax.Rows(0)("TaxExempt")).ToString)
            txtSpecifiedPrivate.Text = BaseIrsFormVm.GetNumEmpty((BaseIrsFormVm.DtTax.Rows(0)("SpecifiedPrivate")).ToString)
            txtMarketDiscount.Text = BaseIrsFormVm.GetNumEmpty((BaseIrsFormVm.DtTax.Rows(0)("MarketDiscount")).ToString)
            txtBondPremium.Text = BaseIrsFormVm.GetNumEmpty((BaseIrsFormVm.DtTax.Rows(0)("BondPremium")).ToString)
            txtBondPremiumOnTreasury.Text = BaseIrsFormVm.GetNumEmpty((BaseIrsFormVm.DtTax.Rows(0)("BondPremiumOnTreasury")).ToString)
            txtBondPremiumOnTaxExempt.Text = BaseIrsFormVm.GetNumEmpty((BaseIrsFormVm.DtTax.Rows(0)("BondPremiumOnTaxExempt")).ToString)
            txtTaxExemptAndCUSIPNo.Text = BaseIrsFormVm.DtTax.Rows(0)("TaxExemptAndCUSIPNo").ToString().Trim()
            ' State codes are shown in upper case, matching what StateBox_Leave produces when the
            ' user leaves these boxes.
            txtState1.Text = UCase(BaseIrsFormVm.DtTax.Rows(0)("State1").ToString().ToUpper())
            txtState2.Text = UCase(BaseIrsFormVm.DtTax.Rows(0)("State2").ToString().ToUpper())
            txtStateIDNo1.Text = BaseIrsFormVm.DtTax.Rows(0)("StateIDNo1").ToString().Trim()
            txtStateIDNo2.Text = BaseIrsFormVm.DtTax.Rows(0)("StateIDNo2").ToString().Trim()
            chkStateFiling1.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsStateFiling1")), True, False)
            chkStateFiling2.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsStateFiling2")), True, False)
            txtStateTaxWithheld1.Text = BaseIrsFormVm.GetNumEmpty((BaseIrsFormVm.DtTax.Rows(0)("StateTaxWithheld1")).ToString)
            txtStateTaxWithheld2.Text = BaseIrsFormVm.GetNumEmpty((BaseIrsFormVm.DtTax.Rows(0)("StateTaxWithheld2")).ToString)
            chkIsFatcaFilingRequirement.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsFATCA")), True, False)
            chkIsSecondTaxIdNotice.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsSecondTaxIdNoted")), True, False)

            ' Runs only when a row was loaded, after both state-filing checkboxes and state fields
            ' hold their stored values.
            EnabledStateDirect()
        End If
        ' Set whether or not a row exists, so a blank form still shows the software's tax year.
        txtYear.Text = BaseVm.SoftwareTaxYear.ToString()
    End Sub
    ''' <summary>
    ''' Each amount box gets three handlers: TextChanged, AmtBox_Leave and AmtBox_KeyPress. The
    ''' text-only boxes get TextChanged plus their own leave handler. AddHandler adds a new
    ''' subscription on every call, so running this twice would make each handler fire twice per
    ''' event.
    ''' </summary>
    Private Sub SetEventHandlers()
        AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsFatcaFilingRequirement.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsSecondTaxIdNotice.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkStateFiling1.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkStateFiling2.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler txtAccountNumber.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtPayerRTN.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtTaxExemptAndCUSIPNo.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtState1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtState2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIDNo1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIDNo2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtInterestIncome.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtEarlyWithdrawal.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtUSSavingsAndTreas.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtFederalIncome.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtInvestment.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtForeignTax.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtForeignOrUSpossession.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtTaxExempt.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtSpecifiedPrivate.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtMarketDiscount.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtBondPremium.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtBondPremiumOnTreasury.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtBondPremiumOnTaxExempt.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld2.TextChanged, AddressOf TextBox_TextChanged
        ' Both state boxes share one leave handler, which upper-cases whatever was typed.
        AddHandler txtState1.Leave, AddressOf StateBox_Leave
        AddHandler txtState2.Leave, AddressOf StateBox_Leave
        AddHandler txtInterestIncome.Leave, AddressOf AmtBox_Leave
        AddHandler txtEarlyWithdrawal.Leave, AddressOf AmtBox_Leave
        AddHandler txtUSSavingsAndTreas.Leave, AddressOf AmtBox_Leave
        AddHandler txtFederalIncome.Leave, AddressOf AmtBox_Leave
        AddHandler txtInvestment.Leave, AddressOf AmtBox_Leave
        AddHandler txtForeignTax.Leave, AddressOf AmtBox_Leave
        AddHandler txtTaxExempt.Leave, AddressOf AmtBox_Leave
        AddHandler txtSpecifiedPrivate.Leave, AddressOf AmtBox_Leave
        AddHandler txtMarketDiscount.Leave, AddressOf AmtBox_Leave
        AddHandler txtBondPremium.Leave, AddressOf AmtBox_Leave
        AddHandler txtBondPremiumOnTreasury.Leave, AddressOf AmtBox_Leave
        AddHandler txtBondPremiumOnTaxExempt.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld2.Leave, AddressOf AmtBox_Leave
        ' The CUSIP box is the only box with AlphaNumeric_Leave, and it has no key filter.
        AddHandler txtTaxExemptAndCUSIPNo.Leave, AddressOf AlphaNumeric_Leave
        ' Key filtering covers exactly the same amount boxes that received AmtBox_Leave above.
        AddHandler txtInterestIncome.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtEarlyWithdrawal.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtUSSavingsAndTreas.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtFederalIncome.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtInvestment.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtForeignTax.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtTaxExempt.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtSpecifiedPrivate.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtMarketDiscount.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtBondPremium.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtBondPremiumOnTreasury.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtBondPremiumOnTaxExempt.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateTaxWithheld1.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateTaxWithheld2.KeyPress, AddressOf AmtBox_KeyPress
    End Sub
    ''' <summary>
    ''' Uses the sender, so one handler serves both state boxes. For example, "ny" becomes "NY" when
    ''' focus leaves the box.
    ''' </summary>
    Private Sub StateBox_Leave(sender As Object, e As EventArgs)
        Dim tb = CType(sender, TextBox)
        tb.Text = UCase(tb.Text)
    End Sub
    ''' <summary>
    ''' Handles key presses for the foreign-country box and for the control itself. Only letters,
    ''' backspace, space and apostrophe pass through. Setting Handled drops any other key, so typing
    ''' "3" or "-" leaves the text unchanged.
    ''' </summary>
    Private Sub IrsForm1099intUC_KeyPressletter(sender As Object, e As KeyPressEventArgs) Handles txtForeignOrUSpossession.KeyPress, Me.KeyPress
        If Not Char.IsLetter(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> " "c AndAlso e.KeyChar <> "'"c Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Clicking any recipient display field opens the recipient editor. First it records the grid
    ''' row to reselect once the grids are rebuilt. Empty last name and city/state/zip boxes mean no
    ''' recipient is shown, which opens a new-recipient dialog. Otherwise the loaded recipient is
    ''' edited.
    ''' </summary>
    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtRecipientAddressLine1.Click, txtRecipientAddressLine2.Click, txtRecipientAddressCityStateZip.Click, txtFederalNum.Click, txtRecipientNameSuffix.Click, txtRecipientNameFirst.Click, txtRecipientNameLast.Click, txtRecipientNameMiddleInitial.Click, txtCompanyName.Click
        Dim dt As DataList = TryCast(ParentForm, DataList)
        If String.IsNullOrEmpty(Vm.TransId) Then
            ' With no current cell, row 0 is remembered.
            If dt.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                _fillNum = 0
            Else
                _fillNum = dt.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        Else

            If dt.dgvRecipFormsReadyForFiling.CurrentCell Is Nothing Then
                _readyFillNum = 0
            Else
                _readyFillNum = dt.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
            End If
        End If

        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            ' Passing Nothing as the recipient view model opens the dialog for a new recipient,
            ' and CheckSave "save" is set before it is shown.
            Dim recip As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient) With {.CheckSave = "save", .StartPosition = FormStartPosition.CenterParent}
            ' Unless the dialog was cancelled, the grids are rebuilt, payer and recipient fields
            ' are cleared, and this control is disabled.
            If recip.ShowDialog() <> DialogResult.Cancel Then
                TryCast(ParentForm, DataList).CollectingRecipients()
                ResetPayerAndRecipientData()
                Enabled = False
            End If

            ' The dialog object is still used after ShowDialog. CheckSave is switched to "return",
            ' and SaveData's result count is taken before Dispose.
            recip.CheckSave = "return"

            Dim saveCount As Integer = recip.SaveData().Count
            recip.Dispose()
            ' A zero count leads to rebuilding the grids and, if any rows exist, loading the first
            ' not-ready recipient into the form.
            If saveCount = 0 Then
                dt.CollectingRecipients()

                If dt.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    dt.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True

                    ' Column 0 of the grid holds the recipient id. It is read once as the raw cell
                    ' value for RetrieveRecipientData and once converted to Integer for
                    ' Vm.RecipientId.
                    Dim cellValue = dt.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    Vm.RecipientId = CInt(dt.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value)
                    ' The current cell is placed in column 1 of row 0, so the grid's current cell
                    ' matches the selected row.
                    dt.dgvRecipFormsNotReadyForFiling.CurrentCell = dt.dgvRecipFormsNotReadyForFiling(1, 0)
                    Vm.RetrieveRecipientData(cellValue, dt.SelectedFiler.Id)
                    FillData()
                    Exit Sub
                End If
            End If
        Else

            ' Edits the shown recipient. A RecipientVm is built from Vm.RecipientId under the
            ' current parent filer and passed to the editor.
            Dim receiver As New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)
            Dim recip As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, receiver, Filer.EntityTypeEnum.F1099Recipient)

            recip.ShowDialog()
            recip.Dispose()
            ' Payer and recipient data are re-read after the dialog closes, so edits made in it
            ' appear when FillData runs.
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
            ' CollectingRecipients rebuilds the grids, so the row saved at the top of this handler
            ' is selected again below.
            dt.CollectingRecipients()
            If Not String.IsNullOrEmpty(Vm.TransId) Then

                ' _readyFillNum was set at the start of this handler, because TransId was
                ' non-empty then as well.
                dt.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                dt.dgvRecipFormsReadyForFiling.CurrentCell = dt.dgvRecipFormsReadyForFiling(1, _readyFillNum)

                ' The reselected row's column 0 supplies the recipient id, and the form is
                ' reloaded from that row.
                Dim cellValue = dt.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Vm.RecipientId = CInt(dt.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value)
                Vm.RetrieveRecipientData(cellValue, dt.SelectedFiler.Id)
                FillData()
            Else
                ' On the not-ready path the row is only reselected. Recipient data is not re-read
                ' here.
                dt.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True

            End If
        End If

    End Sub

    ''' <summary>
    ''' Clicking any payer display field opens the payer editor for the current parent filer.
    ''' Afterwards the form either resets to a fresh entry or reloads the current payer and
    ''' recipient.
    ''' </summary>
    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtTaxpayerNo.Click, txtFilerName.Click, txtFilerAddressLine1.Click, txtFilerAddressLine2.Click, txtFilerAddressCityStateZip.Click, txtFilerPhone.Click

        Dim payer As New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim filerForm As New Filer(_currMdiHostVm, payer, Nothing, Filer.EntityTypeEnum.FFiler)
        ' Both kind combos are bound to enum description lists, showing "Value" and storing "Key",
        ' and this binding happens before GetData is called.
        filerForm.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
        filerForm.cboKindOfPayer.DisplayMember = "Value"
        filerForm.cboKindOfPayer.ValueMember = "Key"
        filerForm.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
        filerForm.cboKindOfEmployer.DisplayMember = "Value"
        filerForm.cboKindOfEmployer.ValueMember = "Key"

        filerForm.GetData()
        filerForm.StartPosition = FormStartPosition.CenterParent
        filerForm.ShowDialog(Me)
        filerForm.Dispose()

        ' Neither a recipient first name nor a company name means no recipient is loaded. In that
        ' case the form is reset around the payer instead of reloading a recipient.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Else
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If
    End Sub


    ''' <summary>
    ''' Prepares the form for a new entry under the given payer. Payer data is retrieved before
    ''' FillPayerData uses it, then the recipient and tax sections are cleared. The payer id is
    ''' stored, BChange is cleared and the control is re-enabled. The ByRef argument is read but not
    ''' changed.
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
