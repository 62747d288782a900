' Fills a form's payer, recipient and tax boxes from the first rows of tables held by
' BaseIrsFormVm, and wires the boxes' change, key and leave handlers. Clicking payer or recipient
' boxes opens a modal Filer dialog, then reloads data through Vm and reselects rows in the two
' recipient grids of the parent DataList form. The control's state is spread across Vm, _fillNum,
' _readyFillNum, _payerId and BChange. An empty Vm.TransId selects the not-ready grid and a
' non-empty one selects the ready grid. Recipient_Click saves the grid row index before the dialog
' so it can select that index again after CollectingRecipients rebuilds the grid.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View


Partial Public Class IrsForm1099GUc
    Inherits UserControl

    ''' <summary>
    ''' Copies row 0 of DtTax into the tax controls. Amount columns go through GetNumEmpty and text
    ''' columns are copied as they are. With no rows, the tax controls keep their current contents
    ''' and chkIsVoid is not enabled here.
    ''' </summary>
    Private Sub FillTaxData()

        ' Only the first row is read, even if the table holds more.
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            chkIsVoid.Enabled = True
            Vm.RecipientId = BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString()
            chkIsCorrected.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsCorrected")), CheckState.Checked, CheckState.Unchecked)
            ' TransId comes from the ClientId column, and Recipient_Click uses it to choose
            ' between the ready and not-ready grids.
            Vm.TransId = BaseIrsFormVm.DtTax.Rows(0)("ClientId").ToString()
            ' The handler is detached so that loading a stored IsVoid of true doesn't run the
            ' CanDelete check in chkIsVoid_CheckedChanged. It is reattached straight after.
            RemoveHandler chkIsVoid.CheckedChanged, AddressOf chkIsVoid_CheckedChanged
            chkIsVoid.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsVoid")), CheckState.Checked, CheckState.Unchecked)
            AddHandler chkIsVoid.CheckedChanged, AddressOf chkIsVoid_CheckedChanged
            txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("AccountNumber").ToString()
            txtAmtUnemployment.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtUnemployment").ToString()) 'Box 1
            txtAmtStateRefunds.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtStateRefunds").ToString())
            txtBox2TaxYear.Text = BaseIrsFormVm.DtTax.Rows(0)("Box2TaxYear").ToString()
            txtAmtFederalTax.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtFederalTax").ToString())
            txtAmtRTAA.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtRTAA").ToString())
            txtAmtGrants.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtGrants").ToString())
            txtAmtAgriculture.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtAgriculture").ToString())
            txtAmtMarketGain.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtMarketGain").ToString())
            ' State codes are upper-cased on load, the same way StateBox_Leave upper-cases them
            ' when the box is left.
            txtState1.Text = UCase(BaseIrsFormVm.DtTax.Rows(0)("State1").ToString())
            txtState2.Text = UCase(BaseIrsFormVm.DtTax.Rows(0)("State2").ToString())
            txtStateIDNo1.Text = BaseIrsFormVm.DtTax.Rows(0)("StateIDNo1").ToString()
            txtStateIDNo2.Text = BaseIrsFormVm.DtTax.Rows(0)("StateIDNo2").ToString()
            txtStateTaxWithheld1.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("StateTaxWithheld1").ToString())
            txtStateTaxWithheld2.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("StateTaxWithheld2").ToString())
            chkIsTradeIncome.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsTradeIncome")), CheckState.Checked, CheckState.Unchecked)
            ' The IsSecondTaxIdNoted column feeds chkIsSecondTaxIdNotice; the column and control
            ' names differ.
            chkIsSecondTaxIdNotice.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsSecondTaxIdNoted")), CheckState.Checked, CheckState.Unchecked)
        End If

        ' Set on every call, whether or not DtTax has rows.
        txtYear.Text = BaseVm.SoftwareTaxYear.ToString()

    End Sub

    ''' <summary>
    ''' Routes many boxes to shared handlers so that one handler serves each kind of event. Each
    ''' call adds another subscription, so calling this twice makes every handler run twice per
    ''' event.
    ''' </summary>
    Private Sub SetEventHandlers()
        AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsTradeIncome.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsSecondTaxIdNotice.CheckedChanged, AddressOf CheckBox_CheckedChanged

        AddHandler txtAccountNumber.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtUnemployment.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtState1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtState2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIDNo1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIDNo2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtStateRefunds.TextChanged, AddressOf TextBox_TextChanged
        ' txtBox2TaxYear gets TextChanged here, but no AmtBox handlers. Its key filtering comes
        ' from the Handles clause on IrsForm1099gUC_KeyPress instead.
        AddHandler txtBox2TaxYear.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtFederalTax.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtRTAA.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtGrants.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtAgriculture.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtMarketGain.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtFederalTax.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld2.TextChanged, AddressOf TextBox_TextChanged

        ' Only the two state boxes get the upper-casing Leave handler.
        AddHandler txtState1.Leave, AddressOf StateBox_Leave
        AddHandler txtState2.Leave, AddressOf StateBox_Leave

        ' The amount boxes, including both state withholding boxes, share one KeyPress handler and
        ' one Leave handler.
        AddHandler txtAmtUnemployment.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtStateRefunds.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtFederalTax.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtRTAA.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtGrants.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtAgriculture.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtMarketGain.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateTaxWithheld1.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateTaxWithheld2.KeyPress, AddressOf AmtBox_KeyPress

        AddHandler txtAmtUnemployment.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtStateRefunds.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtFederalTax.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtRTAA.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtGrants.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtAgriculture.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtMarketGain.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld2.Leave, AddressOf AmtBox_Leave

    End Sub

    ''' <summary>
    ''' DirectCast requires the sender to be a TextBox; only txtState1 and txtState2 are wired here.
    ''' </summary>
    Private Sub StateBox_Leave(sender As Object, e As EventArgs)
        Dim mt As TextBox = DirectCast(sender, TextBox)
        mt.Text = UCase(mt.Text)
    End Sub

    ''' <summary>
    ''' Handles the tax-year box and the control's own KeyPress. For example, '7' and Backspace
    ''' pass, while 'a' and '.' are swallowed. Char.IsNumber also accepts non-ASCII numeric
    ''' characters.
    ''' </summary>
    Private Sub IrsForm1099gUC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtBox2TaxYear.KeyPress, Me.KeyPress
        'allow only numbers (digits) and backspace
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Bound to the same Me.KeyPress event as the digit filter. Any character that is not a letter,
    ''' Backspace included, is marked handled.
    ''' </summary>
    Private Sub IrsForm1099gUC_KeyPressletter(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        'allow only letters
        If Not Char.IsLetter(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the recipient dialog. It takes the add-new path when both the last name and the
    ''' city/state/zip boxes are empty, and the edit path otherwise. Afterwards it reloads the data
    ''' and restores the grid selection.
    ''' </summary>
    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtRecipientNameFirst.Click, txtRecipientNameMiddleInitial.Click, txtRecipientNameLast.Click, txtRecipientNameSuffix.Click, txtRecipientAddressLine1.Click, txtRecipientAddressLine2.Click, txtCompanyName.Click
        ' TryCast gives Nothing when the parent form is not a DataList, but the following lines
        ' use dataListForm without checking for that.
        Dim dataListForm = TryCast(ParentForm, DataList)

        ' Records which grid row was current before the dialog, falling back to row 0 when no cell
        ' is current.
        If String.IsNullOrEmpty(Vm.TransId) Then
            If dataListForm.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                _fillNum = 0
            Else
                _fillNum = dataListForm.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        Else
            If dataListForm.dgvRecipFormsReadyForFiling.CurrentCell Is Nothing Then _readyFillNum = 0 Else _readyFillNum = dataListForm.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If

        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            ' CheckSave is set to "save" before the dialog is shown.
            Dim frm1 = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient) With {
                .CheckSave = "save",
                .StartPosition = FormStartPosition.CenterParent
            }
            ' Any result other than Cancel refreshes the recipient grids, clears the payer and
            ' recipient boxes, and disables the control.
            If frm1.ShowDialog() <> DialogResult.Cancel Then
                CType(ParentForm, DataList).CollectingRecipients()
                ResetPayerAndRecipientData()
                Enabled = False
            End If

            ' Checked after the dialog has closed. When SaveData is empty, the first not-ready row
            ' is selected and its recipient is loaded.
            frm1.CheckSave = "return"
            If frm1.SaveData.Count = 0 Then
                dataListForm.CollectingRecipients()
                If dataListForm.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    dataListForm.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
                    ' Cell 0 of the selected row holds the recipient id. CInt on the following
                    ' lines needs it to be numeric.
                    Dim val As Object = dataListForm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    Vm.RecipientId = dataListForm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    ' Makes row 0 current as well as selected, so later reads of
                    ' CurrentCell.RowIndex give 0.
                    dataListForm.dgvRecipFormsNotReadyForFiling.CurrentCell = dataListForm.dgvRecipFormsNotReadyForFiling(1, 0)

                    Vm.RetrieveRecipientData(CInt(val), dataListForm.SelectedFiler.Id)
                    FillData()
                End If
            End If
            ' The dialog was shown with ShowDialog, so it must be disposed explicitly.
            frm1.Dispose()

        Else
            ' Edit path: opens the dialog for the current RecipientId. The dialog result is
            ' ignored, so payer and recipient data are always reloaded afterwards.
            Dim objRecipient As New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)
            Dim frmFilerAndRecipient2 = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, objRecipient, Filer.EntityTypeEnum.F1099Recipient)

            frmFilerAndRecipient2.ShowDialog()
            frmFilerAndRecipient2.Dispose()

            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
            ' CollectingRecipients rebuilds the grids, which is why the row saved at the start is
            ' selected again below.
            dataListForm.CollectingRecipients()


            If Not String.IsNullOrEmpty(Vm.TransId) Then
                ' Reselects the saved ready-grid row, then reloads the recipient from that row's
                ' id. For example, if row 3 was current, row 3's cell 0 is used.
                dataListForm.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                dataListForm.dgvRecipFormsReadyForFiling.CurrentCell = dataListForm.dgvRecipFormsReadyForFiling(1, _readyFillNum)
                Dim val As Object = dataListForm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Vm.RecipientId = dataListForm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value

                Vm.RetrieveRecipientData(CInt(val), dataListForm.SelectedFiler.Id)
                FillData()
            Else
                ' In the not-ready grid the saved row is only selected; no data is reloaded from
                ' it.
                dataListForm.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True


            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the payer dialog for the current parent filer. It then starts a fresh recipient entry
    ''' when no recipient is shown, or reloads the payer and recipient otherwise.
    ''' </summary>
    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtFilerName.Click, txtFilerAddressLine1.Click, txtFilerAddressLine2.Click, txtFilerAddressCityStateZip.Click, txtFilerPhone.Click, txtFederalNum.Click
        Dim objFiler As New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim frmFilerAndRecipient = New Filer(_currMdiHostVm, objFiler, Nothing, Filer.EntityTypeEnum.FFiler)

        'Fill combos
        frmFilerAndRecipient.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
        ' Each list item exposes Key and Value, so the combo shows the enum description and
        ' SelectedValue yields the key. The combos are bound before GetData is called.
        frmFilerAndRecipient.cboKindOfPayer.DisplayMember = "Value"
        frmFilerAndRecipient.cboKindOfPayer.ValueMember = "Key"

        frmFilerAndRecipient.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
        frmFilerAndRecipient.cboKindOfEmployer.DisplayMember = "Value"
        frmFilerAndRecipient.cboKindOfEmployer.ValueMember = "Key"

        frmFilerAndRecipient.GetData()

        frmFilerAndRecipient.StartPosition = FormStartPosition.CenterParent
        frmFilerAndRecipient.ShowDialog(Me)
        frmFilerAndRecipient.Dispose()

        ' An empty first name together with an empty company name means no recipient is loaded.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Else
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()

        End If
    End Sub

    ''' <summary>
    ''' Loads the payer into the boxes and clears the recipient and tax boxes. It stores the payer
    ''' id for the state lookup in txtStateCode1_KeyUp, resets BChange and re-enables the control.
    ''' The ByRef argument is never assigned.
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

    ''' <summary>
    ''' Creates CurrRecipientVm, ParentFilerVm and Phone when they are missing, then copies row 0 of
    ''' DtFiler into both the filer view model and the payer boxes. With no rows, only the recipient
    ''' object may be created.
    ''' </summary>
    Private Sub FillPayerData()
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm()
        End If
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            End If
            ' The stored TaxId is decrypted before it is kept and displayed.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()
            txtFederalNum.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined with a space, which leaves a trailing space when
            ' EntityName2 is empty.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()

            Dim mtCountryName As String
            ' The country check ignores case. For example, Austin, TX, "us", 78701 gives "Austin,
            ' TX 78701". A non-US code puts the country name from GetCountryName, set off by
            ' commas, between the province and the postal code.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                mtCountryName = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) & ", "
            Else
                mtCountryName = " "
            End If
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & mtCountryName & Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString()
            ' The filer id is parsed from text, so the column must hold a whole number.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString())
        End If
    End Sub

    ''' <summary>
    ''' Clears only the recipient boxes; the payer and tax boxes are left untouched.
    ''' </summary>
    Private Sub ResetOnlyRecipientData()
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtTaxpayerNo.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty
        txtCompanyName.Text = String.Empty
    End Sub

    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        ' Only checking is validated. If CanDelete refuses, the box is unchecked again, and that
        ' re-raised event does nothing because Checked is then false.
        If chkIsVoid.Checked Then
            If Not CanDelete() Then
                chkIsVoid.CheckState = CheckState.Unchecked
            End If
        End If
    End Sub


    ''' <summary>
    ''' Runs on every key release in the first state box. When the typed code matches a state row
    ''' for _payerId, StateID is copied into txtStateIDNo1. The lookup runs twice when it matches,
    ''' and the second state box has no such lookup.
    ''' </summary>
    Private Sub txtStateCode1_KeyUp(sender As Object, e As KeyEventArgs) Handles txtState1.KeyUp
        Dim objStateCode As New StateCodeVm()
        If objStateCode.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count > 0 Then
            txtStateIDNo1.Text = objStateCode.GetStateByStateCode(txtState1.Text, _payerId).Rows(0)!StateID.ToString().Trim()
        End If
    End Sub

End Class
