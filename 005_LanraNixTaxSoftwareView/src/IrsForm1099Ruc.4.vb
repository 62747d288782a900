' Loads one stored tax record into the form's controls and wires the input filters and change
' handlers for those controls. Clicking a payer or recipient field opens a Filer dialog;
' afterwards the view model is reloaded and the form refilled. The recipient path works with the
' grids of the hosting DataList. Before a dialog opens, it saves the current row index in _fillNum
' or _readyFillNum. After CollectingRecipients rebuilds the grids, it uses that index to select
' the same row again. Vm, BaseIrsFormVm.DtTax, _payerId and BChange are shared with the other
' parts of this partial class.
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Partial Public Class IrsForm1099Ruc
    Inherits UserControl

    ''' <summary>
    ''' Copies only row 0 of DtTax into the controls. Amount columns pass through GetNumEmpty, text
    ''' columns are trimmed and the two state codes are also upper-cased. If the table has no rows,
    ''' nothing is touched and every control keeps whatever it showed before. If SetEventHandlers
    ''' has already run, each Text or CheckState assignment below raises its TextChanged or
    ''' CheckedChanged handler.
    ''' </summary>
    Private Sub FillTaxData()
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' The void box can only be used once a stored tax row exists.
            chkIsVoid.Enabled = True

            ' CBool is applied to the raw cell, so every flag column read this way must hold a
            ' value convertible to Boolean; a DBNull cell raises InvalidCastException.
            chkIsCorrected.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsCorrected")), CheckState.Checked, CheckState.Unchecked)

            txtAmtGrossDistribution.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtGrossDistribution").ToString())
            txtAmtTaxable.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtTaxable").ToString())
            ' The id is read as text and converted with CInt, so the column must hold an integer
            ' string such as "42".
            Vm.RecipientId = CInt(BaseIrsFormVm.DtTax.Rows(0).Item("RecipientId").ToString())
            ' TransId comes from the ClientId column; Recipient_Click later chooses between the
            ' ready and not-ready grids by whether this is empty.
            Vm.TransId = BaseIrsFormVm.DtTax.Rows(0).Item("ClientId").ToString()
            chkIsVoid.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsVoid")), CheckState.Checked, CheckState.Unchecked)
            txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0).Item("AccountNumber").ToString.Trim
            txtAmtCapitalGain.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtCapitalGain").ToString())
            txtAmtFederalTax.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtFederalTax").ToString())
            txtAmtInsurance.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtInsurance").ToString())
            txtAmtSecurities.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtSecurities").ToString())
            txtDistributionCode.Text = BaseIrsFormVm.DtTax.Rows(0).Item("DistributionCode").ToString.Trim
            txtAmtOther.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtOther").ToString())
            txtPercentOther.Text = BaseIrsFormVm.DtTax.Rows(0).Item("PercentOther").ToString.Trim
            txtYourPercentage.Text = BaseIrsFormVm.DtTax.Rows(0).Item("YourPercentage").ToString.Trim
            txtAmtTotalContribution.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtTotalContribution").ToString())
            txtAmtToIRR.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtToIRR").ToString())
            txtFirstYearOfRoth.Text = BaseIrsFormVm.DtTax.Rows(0).Item("FirstYearOfRoth").ToString.Trim
            txtStateTaxWithheld1.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("StateTaxWithheld1").ToString())
            txtStateTaxWithheld2.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("StateTaxWithheld2").ToString())
            txtStateDistribution1.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("StateDistribution1").ToString.Trim)
            txtStateDistribution2.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("StateDistribution2").ToString.Trim)
            txtStateIdNo1.Text = BaseIrsFormVm.DtTax.Rows(0).Item("StateIDNo1").ToString.Trim
            txtStateIdNo2.Text = BaseIrsFormVm.DtTax.Rows(0).Item("StateIDNo2").ToString.Trim
            ' Stored state codes are shown upper-cased, matching what StateBox_Leave produces for
            ' typed input.
            txtState1.Text = BaseIrsFormVm.DtTax.Rows(0).Item("State1").ToString.Trim().ToUpper()
            txtState2.Text = BaseIrsFormVm.DtTax.Rows(0).Item("State2").ToString.Trim().ToUpper()
            txtLocalTaxWithheld1.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("LocalTaxWithheld1").ToString())
            txtLocalTaxWithheld2.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("LocalTaxWithheld2").ToString())
            chkStateFiling1.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsStateFiling1")), CheckState.Checked, CheckState.Unchecked)
            chkStateFiling2.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsStateFiling2")), CheckState.Checked, CheckState.Unchecked)
            txtLocal1.Text = BaseIrsFormVm.DtTax.Rows(0).Item("Local1").ToString.Trim
            txtLocal2.Text = BaseIrsFormVm.DtTax.Rows(0).Item("Local2").ToString.Trim
            txtLocalDistribution1.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("LocalDistribution1").ToString.Trim)
            txtLocalDistribution2.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("LocalDistribution2").ToString.Trim)
            chkIsVoid.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsVoid")), CheckState.Checked, CheckState.Unchecked)
            chkIsIRASEPSIMPLE.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsIRASEPSIMPLE")), CheckState.Checked, CheckState.Unchecked)
            chkIsTotalDistribution.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsTotalDistribution")), CheckState.Checked, CheckState.Unchecked)
            chkIsNotDetermined.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsNotDetermined")), CheckState.Checked, CheckState.Unchecked)
            chkIsCorrected.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsCorrected")), CheckState.Checked, CheckState.Unchecked)
            chkIsFATCA.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0).Item("IsFATCA")), CheckState.Checked, CheckState.Unchecked)
            ' The date is written only when the cell's text is non-empty; otherwise the picker
            ' keeps its earlier text. When set, CDate parses the stored text and it is shown as
            ' two-digit month, two-digit day and four-digit year, separated by slashes.
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("PaymentDate").ToString()) Then
                dtpPaymentDate.Text = CDate(BaseIrsFormVm.DtTax.Rows(0).Item("PaymentDate").ToString()).ToString("MM/dd/yyyy")
            End If
            ' The colour is set to black whether or not a date was loaded.
            dtpPaymentDate.ForeColor = Color.Black
            ' Runs last, after every checkbox and text box holds the loaded values.
            EnabledStateDirect()
        End If
    End Sub
    ''' <summary>
    ''' Attaches handlers in code instead of through Handles clauses. AddHandler does not skip
    ''' duplicates, so a second call would make every handler run twice per event.
    ''' </summary>
    Private Sub SetEventHandlers()
        ' All seven checkboxes share one CheckedChanged handler.
        AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsNotDetermined.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsTotalDistribution.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsIRASEPSIMPLE.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsFATCA.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkStateFiling1.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkStateFiling2.CheckedChanged, AddressOf CheckBox_CheckedChanged
        ' Only the controls listed here report text edits through TextBox_TextChanged.
        AddHandler dtpPaymentDate.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalDistribution2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalDistribution1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalTaxWithheld2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalTaxWithheld1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateDistribution1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateDistribution2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocal1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocal2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIdNo2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIdNo1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtPercentOther.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtYourPercentage.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtFirstYearOfRoth.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtTotalContribution.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtToIRR.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtOther.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtDistributionCode.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtSecurities.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtInsurance.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtFederalTax.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtCapitalGain.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtGrossDistribution.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtTaxable.TextChanged, AddressOf TextBox_TextChanged

        ' On leaving a box, state boxes are upper-cased and amount boxes go through AmtBox_Leave.
        ' The amount boxes are the same set that gets the amount key filter below.
        AddHandler txtState1.Leave, AddressOf StateBox_Leave
        AddHandler txtState2.Leave, AddressOf StateBox_Leave
        AddHandler txtAmtTaxable.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtGrossDistribution.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtCapitalGain.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtFederalTax.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtInsurance.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtSecurities.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtOther.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtToIRR.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtTotalContribution.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalDistribution2.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalDistribution1.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalTaxWithheld2.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalTaxWithheld1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld2.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateDistribution1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateDistribution2.Leave, AddressOf AmtBox_Leave

        ' Key filtering comes in three kinds: amount boxes use AmtBox_KeyPress, the two percentage
        ' boxes accept whole numbers only, and the date picker uses DateBox_KeyPress.
        AddHandler txtAmtTaxable.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtGrossDistribution.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtCapitalGain.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtFederalTax.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtInsurance.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtSecurities.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtOther.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtToIRR.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtTotalContribution.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtLocalDistribution2.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtLocalDistribution1.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtLocalTaxWithheld2.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtLocalTaxWithheld1.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateTaxWithheld2.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateTaxWithheld1.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateDistribution1.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateDistribution2.KeyPress, AddressOf AmtBox_KeyPress

        AddHandler txtPercentOther.KeyPress, AddressOf WholeNumber_KeyPress
        AddHandler txtYourPercentage.KeyPress, AddressOf WholeNumber_KeyPress
        AddHandler dtpPaymentDate.KeyPress, AddressOf DateBox_KeyPress
    End Sub
    ''' <summary>
    ''' Accepts only characters Char.IsNumber allows, plus Backspace, for the first-Roth-year box
    ''' and for key presses on the control itself. Char.IsNumber also accepts non-ASCII numeric
    ''' characters, not only 0 to 9.
    ''' </summary>
    Private Sub IrsForm1099RUC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFirstYearOfRoth.KeyPress, Me.KeyPress
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Restricts both state boxes to letters while typing; case is normalised later by
    ''' StateBox_Leave.
    ''' </summary>
    Private Sub IrsForm1099RUC_KeyPressletter(sender As Object, e As KeyPressEventArgs) Handles txtState2.KeyPress, txtState1.KeyPress
        ' Every key Char.IsLetter rejects is swallowed, except Backspace.
        If Not Char.IsLetter(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Upper-cases the whole text of whichever box lost focus, so text entered in any case ends up
    ''' as, for example, "NY".
    ''' </summary>
    Private Sub StateBox_Leave(sender As Object, e As EventArgs)

        ' DirectCast throws unless the sender is a TextBox, so this handler must only be attached
        ' to text boxes.
        Dim theBox = DirectCast(sender, TextBox)
        Dim txtVal As String = theBox.Text

        theBox.Text = UCase(txtVal)
    End Sub

    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtRecipientAddressLine1.Click, txtRecipientAddressCityStateZip.Click, txtCompanyName.Click, txtRecipientNameSuffix.Click, txtRecipientNameFirst.Click, txtRecipientNameLast.Click, txtRecipientNameMiddleInitial.Click, txtTaxpayerNo.Click, txtRecipientAddressLine2.Click
        ' TryCast gives Nothing when the host form is not a DataList; every later use of parent
        ' assumes this control sits inside one.
        Dim parent As DataList = TryCast(ParentForm, DataList)
        ' Records the current grid row before any dialog opens. An empty TransId selects the
        ' not-ready grid and a non-empty one the ready grid. For example, a current cell in row 3
        ' of the ready grid stores 3 in _readyFillNum. With no current cell, 0 is stored.
        If String.IsNullOrEmpty(Vm.TransId) Then
            If parent.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                _fillNum = 0
            Else
                _fillNum = parent.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        Else
            If parent.dgvRecipFormsReadyForFiling.CurrentCell Is Nothing Then _readyFillNum = 0 Else _readyFillNum = parent.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If
        ' An empty last name together with an empty city/state/zip means no recipient is loaded,
        ' so a new-recipient dialog is opened with no recipient view model.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            Dim recipientFormDlg As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient) With {
                .CheckSave = "save",
                .StartPosition = FormStartPosition.CenterParent
            }

            ' Any result other than Cancel rebuilds the parent's grids, clears the payer and
            ' recipient fields and disables this control.
            If (recipientFormDlg.ShowDialog() <> DialogResult.Cancel) Then
                TryCast(ParentForm, DataList).CollectingRecipients()
                ResetPayerAndRecipientData()
                Enabled = False
            End If
            ' Runs whatever the dialog result was: CheckSave is switched to "return" and SaveData
            ' is called. Only the count of the collection it returns is kept before the dialog is
            ' disposed.
            recipientFormDlg.CheckSave = "return"
            Dim saveCount As Integer = recipientFormDlg.SaveData().Count
            recipientFormDlg.Dispose()
            ' With a count of zero, the grids are rebuilt. If the not-ready grid has rows, row 0
            ' is selected and its first cell's id is loaded and shown, and the method returns.
            If saveCount = 0 Then
                parent.CollectingRecipients()
                If parent.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    parent.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
                    Dim row = parent.dgvRecipFormsNotReadyForFiling.SelectedRows(0)
                    Dim recipientId = row.Cells(0).Value
                    Vm.RecipientId = CInt(row.Cells(0).Value)
                    ' The current cell is placed in column 1 of row 0, not column 0.
                    parent.dgvRecipFormsNotReadyForFiling.CurrentCell = parent.dgvRecipFormsNotReadyForFiling(1, 0)
                    Vm.RetrieveRecipientData(recipientId, parent.SelectedFiler.Id)
                    FillData()
                    Exit Sub
                End If
            End If
        Else
            ' An existing recipient is edited in a dialog built from Vm.RecipientId. Payer and
            ' recipient data are reloaded after it closes, whatever its result.
            Dim recipVm = New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)
            Dim recipientDlg As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, recipVm, Filer.EntityTypeEnum.F1099Recipient)
            recipientDlg.ShowDialog()
            recipientDlg.Dispose()
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
            ' The grids are rebuilt before the saved index is reused, so that index must still be
            ' in range for the rebuilt grid.
            parent.CollectingRecipients()
            ' In the ready grid, the saved row is selected and made current at column 1, and its
            ' recipient is reloaded and shown before returning.
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                parent.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                parent.dgvRecipFormsReadyForFiling.CurrentCell = parent.dgvRecipFormsReadyForFiling(1, _readyFillNum)
                Dim row = parent.dgvRecipFormsReadyForFiling.SelectedRows(0)
                Dim recipientId = row.Cells(0).Value
                Vm.RecipientId = CInt(row.Cells(0).Value)
                Vm.RetrieveRecipientData(recipientId, parent.SelectedFiler.Id)
                FillData()
                Exit Sub
            End If
            ' In the not-ready grid, the saved row is only selected; the current cell and the
            ' loaded recipient data are left as they are.
            parent.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the payer dialog for the current payer id, then refreshes this form from the view
    ''' model once the dialog has closed.
    ''' </summary>
    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtFederalNum.Click, txtFilerName.Click, txtFilerAddressLine1.Click, txtFilerAddressLine2.Click, txtFilerAddressCityStateZip.Click, txtFilerPhone.Click
        Dim filerVmPayerPage As New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim payer As New Filer(_currMdiHostVm, filerVmPayerPage, Nothing, Filer.EntityTypeEnum.FFiler)
        ' Both combo boxes are bound to enum descriptions as Key/Value pairs, showing Value and
        ' storing Key, and both lists are bound before GetData runs.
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
        ' If neither a recipient first name nor a company name is shown, only the payer is
        ' reloaded and the recipient and tax fields are cleared. Otherwise payer and recipient are
        ' both reloaded and the form is refilled.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Else
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If
    End Sub
    ''' <summary>
    ''' Loads the given payer, then clears the recipient and tax fields in that order. It records
    ''' the payer id, resets BChange and enables the control. filerId is passed ByRef but never
    ''' assigned here, so the caller's variable is left unchanged.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filerId As Integer)
        Vm.RetrievePayerData(filerId)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()
        _payerId = filerId
        ' BChange is reset only after the fill and reset calls above have run.
        BChange = False
        Enabled = True
    End Sub
End Class
