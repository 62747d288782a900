' Clears, loads and formats the tax-amount part of a 1099-MISC entry control, and tracks unsaved
' edits in the shared BChange flag. SetEventHandlers wires the amount and checkbox controls so
' that any edit sets BChange, typed keys are filtered, and amounts are reformatted when focus
' leaves a box. FillTaxData copies the first row of ViewModel.BaseIrsFormVm.DtTax into the
' controls and into Vm.RecipientId and Vm.TransId. The reset routines clear different sets of
' fields. Clearing text can raise the change handlers, so a caller that wants a clean state must
' reset BChange after clearing, as ResetWithoutRecipient does.
Imports LanraNix.TaxSoftware.ViewModel.ValidationList

Partial Public Class IrsForm1099MiscUc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Returns every tax field to blank or unchecked, and drops the record identity by blanking
    ''' lblClientId and Vm.TransId. FillTaxData refills Vm.TransId from the ClientId column.
    ''' </summary>
    Private Sub ResetTaxData()

        chkIsCorrected.CheckState = CheckState.Unchecked
        ' Void stays disabled until FillTaxData loads a row, and only that path re-enables it.
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked

        txtAccountNumber.Text = String.Empty
        chkIsFatcaFilingRequirement.CheckState = CheckState.Unchecked
        chkIsSecondTaxIdNotice.CheckState = CheckState.Unchecked

        txtRents.Text = String.Empty
        txtRoyalties.Text = String.Empty
        txtOtherIncome.Text = String.Empty
        txtFederalTaxWithheld.Text = String.Empty
        txtFishingBoatProceeds.Text = String.Empty
        txtPmtMedicalAndHealthCare.Text = String.Empty
        txtPmtSubstituteInLieuOfDivOrInt.Text = String.Empty
        chkHasPayerMadeDirectSalesGt5000.CheckState = CheckState.Unchecked
        txtCropInsuranceProceeds.Text = String.Empty
        txtPmtGrossProceedsToAttorney.Text = String.Empty
        txtFishPurchased.Text = String.Empty
        txtSection409ADeferrals.Text = String.Empty
        txtPmtExcessGoldenParachute.Text = String.Empty
        txtSection409AIncome.Text = String.Empty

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

        ' The state-filing boxes stay disabled after a reset. After loading a row, FillTaxData
        ' calls EnabledStateDirect.
        chkStateFiling1.Enabled = False
        chkStateFiling2.Enabled = False

        lblClientId.Text = String.Empty
        Vm.TransId = String.Empty

    End Sub

    ''' <summary>
    ''' Does the same as ResetTaxData except that chkIsCorrected, txtAccountNumber, lblClientId and
    ''' Vm.TransId keep their values. The amounts are cleared while the record identity and account
    ''' number stay in place.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        ' Leave the client ID alone!
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        chkIsFatcaFilingRequirement.CheckState = CheckState.Unchecked
        chkIsSecondTaxIdNotice.CheckState = CheckState.Unchecked
        txtRents.Text = String.Empty
        txtRoyalties.Text = String.Empty
        txtOtherIncome.Text = String.Empty
        txtFederalTaxWithheld.Text = String.Empty
        txtFishingBoatProceeds.Text = String.Empty
        txtPmtMedicalAndHealthCare.Text = String.Empty
        txtPmtSubstituteInLieuOfDivOrInt.Text = String.Empty
        chkHasPayerMadeDirectSalesGt5000.CheckState = CheckState.Unchecked
        txtCropInsuranceProceeds.Text = String.Empty
        txtPmtGrossProceedsToAttorney.Text = String.Empty
        txtFishPurchased.Text = String.Empty
        txtSection409ADeferrals.Text = String.Empty
        txtPmtExcessGoldenParachute.Text = String.Empty
        txtSection409AIncome.Text = String.Empty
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
        chkStateFiling1.Enabled = False
        chkStateFiling2.Enabled = False
    End Sub

    Private Sub lblInstruction_Click(eventSender As Object, eventArgs As EventArgs) Handles lblInstruction.Click
        ' Chr(92) is a backslash, so the path becomes the application folder, then Vm.StrFolder,
        ' then the instruction file name. The cursor is then set back to the default.
        ViewModel.WebApiCall.OpenSite(My.Application.Info.DirectoryPath & Chr(92) & Vm.StrFolder & Chr(92) & Vm.F1099MiscInstruction)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        ' One shared handler for every amount text box wired in SetEventHandlers. Any text change,
        ' including one made by code, marks the form as having unsaved edits.
        BChange = True
    End Sub

    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    Private Sub AmtBox_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' only allows numbers and a decimal point
        If (Not Char.IsNumber(e.KeyChar)) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs when focus leaves an amount box. It removes thousands separators and rewrites the text
    ''' with FormatNumber. The second FormatNumber argument is a digit count, so True converts to
    ''' -1, meaning the regional default number of decimals, and False converts to 0. For example,
    ''' "1234.56" becomes "1,235" in a plain box. It keeps its decimals, such as "1,234.56", when
    ''' the form is corrected or the box is a state amount.
    ''' </summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        Dim tx As TextBox = CType(sender, TextBox)
        Dim amt As String = tx.Text

        ' MaxLength only limits later typing and does not truncate the formatted text assigned
        ' below.
        tx.MaxLength = 16
        ' Commas are removed first, so a value formatted earlier, such as "1,234", is parsed back
        ' as 1234.
        amt = Replace(amt, ",", String.Empty)
        ' On a corrected form every amount box keeps its decimals, whichever box raised the event.
        If chkIsCorrected.Checked Then
            tx.Text = FormatNumber(amt, True)
        ElseIf sender.name = "txtStateTaxWithheld1" Then
            tx.Text = FormatNumber(amt, True)
        ElseIf sender.name = "txtStateTaxWithheld2" Then
            tx.Text = FormatNumber(amt, True)
        ElseIf sender.name = "txtStateIncome1" Then
            tx.Text = FormatNumber(amt, True)
        ElseIf sender.name = "txtStateIncome2" Then
            tx.Text = FormatNumber(amt, True)
        Else
            ' All other amounts are rounded to whole units with no decimal part.
            tx.Text = FormatNumber(amt, False)
        End If
    End Sub

    ''' <summary>
    ''' Each call attaches another copy of every handler, so this should run once per control
    ''' instance. Otherwise each edit or focus change would run the handlers several times.
    ''' </summary>
    Private Sub SetEventHandlers()

        ' Every checkbox attached here marks the form as changed. chkIsVoid and
        ' chkHasPayerMadeDirectSalesGt5000 appear only where this method wires them.
        AddHandler chkHasPayerMadeDirectSalesGt5000.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsFatcaFilingRequirement.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsSecondTaxIdNotice.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkStateFiling1.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkStateFiling2.CheckedChanged, AddressOf CheckBox_CheckedChanged

        AddHandler txtRents.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtRoyalties.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOtherIncome.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtFederalTaxWithheld.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtFishingBoatProceeds.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtPmtMedicalAndHealthCare.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtPmtSubstituteInLieuOfDivOrInt.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtCropInsuranceProceeds.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtPmtExcessGoldenParachute.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtPmtGrossProceedsToAttorney.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtFishPurchased.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtSection409ADeferrals.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtSection409AIncome.TextChanged, AddressOf TextBox_TextChanged

        ' The state tax and state income boxes join the change tracking. txtStateId1, txtStateId2,
        ' txtStateCode1, txtStateCode2 and txtAccountNumber get no TextChanged handler here.
        AddHandler txtStateTaxWithheld1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIncome1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIncome2.TextChanged, AddressOf TextBox_TextChanged

        ' State code boxes get their own leave handler instead of amount formatting and key
        ' filtering.
        AddHandler txtStateCode1.Leave, AddressOf StateBox_Leave
        AddHandler txtStateCode2.Leave, AddressOf StateBox_Leave

        ' The same seventeen amount boxes are wired for both reformatting on leave and key
        ' filtering below.
        AddHandler txtRents.Leave, AddressOf AmtBox_Leave
        AddHandler txtRoyalties.Leave, AddressOf AmtBox_Leave
        AddHandler txtOtherIncome.Leave, AddressOf AmtBox_Leave
        AddHandler txtFederalTaxWithheld.Leave, AddressOf AmtBox_Leave
        AddHandler txtFishingBoatProceeds.Leave, AddressOf AmtBox_Leave
        AddHandler txtPmtMedicalAndHealthCare.Leave, AddressOf AmtBox_Leave
        AddHandler txtPmtSubstituteInLieuOfDivOrInt.Leave, AddressOf AmtBox_Leave
        AddHandler txtCropInsuranceProceeds.Leave, AddressOf AmtBox_Leave
        AddHandler txtPmtExcessGoldenParachute.Leave, AddressOf AmtBox_Leave
        AddHandler txtPmtGrossProceedsToAttorney.Leave, AddressOf AmtBox_Leave
        AddHandler txtFishPurchased.Leave, AddressOf AmtBox_Leave
        AddHandler txtSection409ADeferrals.Leave, AddressOf AmtBox_Leave
        AddHandler txtSection409AIncome.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld2.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateIncome1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateIncome2.Leave, AddressOf AmtBox_Leave

        AddHandler txtRents.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtRoyalties.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtOtherIncome.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtFederalTaxWithheld.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtFishingBoatProceeds.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtPmtMedicalAndHealthCare.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtPmtSubstituteInLieuOfDivOrInt.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtCropInsuranceProceeds.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtPmtExcessGoldenParachute.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtPmtGrossProceedsToAttorney.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtFishPurchased.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtSection409ADeferrals.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtSection409AIncome.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateTaxWithheld1.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateTaxWithheld2.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateIncome1.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateIncome2.KeyPress, AddressOf AmtBox_KeyPress

    End Sub

    ''' <summary>
    ''' Loads only row 0 of the shared DtTax table. If the table is empty, every control keeps its
    ''' current value and only the year is set. Boolean columns are converted with CType, and amount
    ''' columns pass through GetNumEmpty before display.
    ''' </summary>
    Private Sub FillTaxData()

        If ViewModel.BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' A loaded record is the only case that re-enables Void.
            chkIsVoid.Enabled = True
            ' The corrected flag is set before the amounts. AmtBox_Leave reads it to decide how
            ' many decimals the later edits keep.
            chkIsCorrected.CheckState = If(CType(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("IsCorrected"), Boolean), CheckState.Checked, CheckState.Unchecked)
            txtAccountNumber.Text = ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AccountNumber").ToString.Trim
            chkIsFatcaFilingRequirement.CheckState = If(CType(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("IsFATCA"), Boolean), CheckState.Checked, CheckState.Unchecked)
            chkIsSecondTaxIdNotice.CheckState = If(CType(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("IsSecondTaxIdNoted"), Boolean), CheckState.Checked, CheckState.Unchecked)

            txtRents.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtRent").ToString)
            txtRoyalties.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtRoyalties").ToString)
            txtOtherIncome.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtOtherIncome").ToString)
            txtFederalTaxWithheld.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtFederalIncomeTaxWithheld").ToString)
            txtFishingBoatProceeds.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtFishingBoatProceeds").ToString)
            txtPmtMedicalAndHealthCare.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtMedicalPayments").ToString)
            txtFishPurchased.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtFishPurchased").ToString)
            txtPmtSubstituteInLieuOfDivOrInt.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtSubstitutePayInLieuDivOrInt").ToString)
            chkHasPayerMadeDirectSalesGt5000.CheckState = If(CType(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("IsSoldResaleProducts5000Plus"), Boolean), CheckState.Checked, CheckState.Unchecked)
            txtCropInsuranceProceeds.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtCropInsuranceProceeds").ToString)
            txtPmtExcessGoldenParachute.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtExcessGoldParachutePmt").ToString)
            txtPmtGrossProceedsToAttorney.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtGrossProceedsPaidAttorney").ToString)
            txtSection409ADeferrals.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtSection409ADeferrals").ToString)
            txtSection409AIncome.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtSection409AIncome").ToString)

            txtStateTaxWithheld1.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtTaxWithheldState01").ToString)
            txtStateTaxWithheld2.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtTaxWithheldState02").ToString)
            ' State codes are shown in upper case. Payer state IDs and the account number are only
            ' trimmed.
            txtStateCode1.Text = ViewModel.BaseIrsFormVm.DtTax.Rows(0)("StateCode01").ToString.ToUpper
            txtStateCode2.Text = ViewModel.BaseIrsFormVm.DtTax.Rows(0)("StateCode02").ToString.ToUpper
            txtStateId1.Text = ViewModel.BaseIrsFormVm.DtTax.Rows(0)("PayerStateCode01").ToString.Trim
            txtStateId2.Text = ViewModel.BaseIrsFormVm.DtTax.Rows(0)("PayerStateCode02").ToString.Trim
            txtStateIncome1.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtIncomeState01").ToString)
            txtStateIncome2.Text = ViewModel.BaseIrsFormVm.GetNumEmpty(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("AmtIncomeState02").ToString)
            chkStateFiling1.CheckState = If(CType(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("IsStateFiling1"), Boolean), CheckState.Checked, CheckState.Unchecked)
            chkStateFiling2.CheckState = If(CType(ViewModel.BaseIrsFormVm.DtTax.Rows(0)("IsStateFiling2"), Boolean), CheckState.Checked, CheckState.Unchecked)


            ' The ClientId column feeds both lblClientId and Vm.TransId. ResetTaxData blanks both,
            ' and ResetTaxDataForCorrection keeps both.
            lblClientId.Text = ViewModel.BaseIrsFormVm.DtTax.Rows(0)("ClientId").ToString
            Vm.RecipientId = ViewModel.BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString
            Vm.TransId = ViewModel.BaseIrsFormVm.DtTax.Rows(0)("ClientId").ToString

            ' Called only when a row was loaded, after the state-filing checkboxes have their
            ' saved values.
            EnabledStateDirect()
        End If
        ' The year comes from the software tax year, whether or not a record was found.
        txtYear.Text = ViewModel.BaseVm.SoftwareTaxYear.ToString
    End Sub
    ''' <summary>
    ''' Clears the filer block, the recipient block, lbId and the year. Tax amounts are untouched,
    ''' and ResetTaxData handles them separately.
    ''' </summary>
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
    ''' Clears only the recipient name, tax ID, address, company name and lbId. The filer fields and
    ''' the year are untouched, so another recipient can be entered under the same payer.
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
    ''' <summary>
    ''' Disables the whole control and clears payer, recipient and tax data. The caller must set
    ''' Enabled again before the user can type.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        ' Cleared after the resets, because blanking the text boxes and checkboxes can raise the
        ' change handlers, and they would set the flag back to True.
        BChange = False
        txtYear.Text = String.Empty
    End Sub
End Class
