' Moves the first row of the view model's other-data table and of BaseIrsFormVm.DtTax into this
' control's text boxes and check boxes, tracks edits, and saves them back. FillTaxData reads both
' tables, formatting amounts through GetNumEmpty. SetEventHandlers wires three kinds of handlers:
' change handlers that set BChange, leave handlers that reformat amount and state boxes, and a
' handler that keeps the Yes and No boxes exclusive. Save first copies every control into Vm
' through CopyViewToVm, then runs ValidatorW3C and the kind of payer and kind of employer checks,
' and only then calls Vm.UpdateTaxData. ResetWithoutRecipient disables the control, clears it and
' resets BChange.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Partial Public Class IrsFormW3CUc
    Inherits UserControl

    ''' <summary>
    ''' Fills tax data to controls
    ''' </summary>
    Private Sub FillTaxData()
        ' Only row 0 is read. With no rows, the other-data controls keep whatever they showed
        ' before. Setting Text here raises TextChanged, so once SetEventHandlers has run, filling
        ' also sets BChange for the wired boxes.
        If Vm.DtOtherData.Rows.Count > 0 Then
            ' A DBNull IsSickPay leaves the check box as it was, because CBool cannot convert
            ' DBNull.
            If Vm.DtOtherData.Rows(0)("IsSickPay") IsNot DBNull.Value Then
                cbIsThirdPartySickPay.CheckState = If(CBool(Vm.DtOtherData.Rows(0)("IsSickPay")), CheckState.Checked, CheckState.Unchecked)
            End If

            ' DBNull.ToString gives an empty string, so a missing EinCorrect prefills the filer's
            ' tax id. When EinCorrect has a value, txtFilerEIN is not touched here at all.
            If Vm.DtOtherData.Rows(0)("EinCorrect").ToString() = String.Empty Then
                txtFilerEIN.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            End If

            txtEinReported.Text = Vm.DtOtherData.Rows(0)("EinReported").ToString()
            txtEstablishmentReported.Text = Vm.DtOtherData.Rows(0)("EstablishmentReported").ToString()
            txtEstablishmentCorrect.Text = Vm.DtOtherData.Rows(0)("EstablishmentCorrect").ToString()
            ' GetNumEmpty keeps an empty value empty and turns a number into grouped two-decimal
            ' text.
            txtThirdPartyTaxReported.Text = GetNumEmpty(Vm.DtOtherData.Rows(0)("ThirdPartyTaxReported").ToString())
            txtThirdPartyTaxCorrect.Text = GetNumEmpty(Vm.DtOtherData.Rows(0)("ThirdPartyTaxCorrect").ToString())
            txtExplanation1.Text = Vm.DtOtherData.Rows(0)("Explanation1").ToString()
            txtExplanation2.Text = Vm.DtOtherData.Rows(0)("Explanation2").ToString()

            ' Neither IsYes nor IsNo has a DBNull guard, so both columns must hold convertible
            ' values when a row exists.
            cbIsYes.CheckState = If(CBool(Vm.DtOtherData.Rows(0)("IsYes")), CheckState.Checked, CheckState.Unchecked)
            cbIsNo.CheckState = If(CBool(Vm.DtOtherData.Rows(0)("IsNo")), CheckState.Checked, CheckState.Unchecked)
            ' The return date can be edited only when Yes is checked. Checked already reflects the
            ' CheckState set just above.
            If cbIsYes.Checked Then
                dptReturnDate.ReadOnly = False
                If Not String.IsNullOrEmpty(Vm.DtOtherData.Rows(0)("ReturnDate").ToString()) Then
                    ' The stored value is parsed with CDate and shown as MM/dd/yyyy. Black text is
                    ' set only when a real date loads, which keeps it apart from the "MM/DD/YYYY"
                    ' text that Save treats as no date.
                    dptReturnDate.Text = CDate(Vm.DtOtherData.Rows(0)("ReturnDate").ToString()).ToString("MM/dd/yyyy")
                    dptReturnDate.ForeColor = Color.Black
                End If
            Else
                dptReturnDate.ReadOnly = True
            End If
        End If
        ' Amounts come from the shared BaseIrsFormVm.DtTax table, again from row 0 only. With no
        ' rows, the amount boxes keep their previous text.
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            txtTotalFormCount.Text = BaseIrsFormVm.DtTax.Rows(0)("TotalFormCount").ToString()
            txtWagesReported.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("WagesReported").ToString())
            txtFederalTaxReported.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("FederalTaxReported").ToString())
            txtSSwagesReported.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SSWagesReported").ToString())
            txtSStaxReported.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SStaxReported").ToString())
            txtMedicareWagesReported.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("MedicareWagesReported").ToString())
            txtMedicareTaxReported.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("MedicareTaxReported").ToString())
            txtSStipsReported.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SSTipsReported").ToString())
            txtAllocatedTipsReported.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AllocatedTipsReported").ToString())
            txtDependentCareReported.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("DependentCareReported").ToString())
            txtNonqualifiedPlansReported.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("NonqualifiedPlansReported").ToString())
            txtDeferredCompReported.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("DeferredCompReported").ToString())
            txtWagesCorrect.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("WagesCorrect").ToString())
            txtFederalTaxCorrect.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("FederalTaxCorrect").ToString())
            txtSSwagesCorrect.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SSWagesCorrect").ToString())
            txtSStaxCorrect.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SStaxCorrect").ToString())
            txtMedicareWagesCorrect.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("MedicareWagesCorrect").ToString())
            txtMedicareTaxCorrect.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("MedicareTaxCorrect").ToString())
            txtSStipsCorrect.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SSTipsCorrect").ToString())
            txtAllocatedTipsCorrect.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AllocatedTipsCorrect").ToString())
            txtDependentCareCorrect.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("DependentCareCorrect").ToString())
            txtNonqualifiedPlansCorrect.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("NonqualifiedPlansCorrect").ToString())
            txtDeferredCompCorrect.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("DeferredCompCorrect").ToString())

            ' The two deferred-compensation boxes are blanked only when both show exactly "0.00".
            ' For example, stored values 0 and 0 both format to "0.00" and are cleared, while 0
            ' and 12.5 show "0.00" and "12.50" and both stay.
            If (txtDeferredCompCorrect.Text = "0.00" AndAlso txtDeferredCompReported.Text = "0.00") Then
                txtDeferredCompCorrect.Text = String.Empty
                txtDeferredCompReported.Text = String.Empty
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns an empty string for null or empty input. Otherwise CDec parses the text with the
    ''' current culture and reformats it with grouping and two decimals, so "1234567.891" becomes
    ''' "1,234,567.89" and "0" becomes "0.00". Text that is not numeric makes CDec throw.
    ''' </summary>
    Public Function GetNumEmpty(dbDataNum As String) As String
        GetNumEmpty = ""
        If Not String.IsNullOrEmpty(dbDataNum) Then
            GetNumEmpty = CDec(dbDataNum).ToString("#,###,###,##0.00")
        End If
    End Function


    Private Sub lblInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        ' The path is built from the application directory, Vm.StrFolder and Vm.Fw2Instruction,
        ' joined with backslashes. The cursor is set back to default once the call returns.
        WebApiCall.OpenSite(My.Application.Info.DirectoryPath & "\" + Vm.StrFolder & "\" + Vm.Fw2Instruction)
        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' All text boxes on form event handler
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub TextBox_TextChanged(sender As Object, e As System.EventArgs)
        ' BChange is the unsaved-edits flag. It is cleared only by a successful Save or by
        ' ResetWithoutRecipient.
        BChange = True
    End Sub


    ''' <summary>
    ''' All check boxes event handler
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub CheckBox_CheckedChanged(sender As Object, e As System.EventArgs)
        ' Runs for each check box wired in SetEventHandlers, including Yes and No, which also have
        ' CheckYesNo_Checked.
        BChange = True
    End Sub

    ''' <summary>
    ''' Format amount data box when leave - Allowed zero
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub AmtBoxAllowedZero_Leave(sender As Object, e As EventArgs)
        ' DirectCast throws unless sender is a TextBox. SetEventHandlers attaches this only to the
        ' two third-party tax boxes.
        Dim txtAmount As TextBox = DirectCast(sender, TextBox)
        Dim amount As String = txtAmount.Text
        ' MaxLength limits only what the user types afterwards. It does not cut the formatted text
        ' assigned on the next line.
        txtAmount.MaxLength = 16
        ' The True argument is what lets a zero amount through, as the summary's "Allowed zero"
        ' says.
        txtAmount.Text = LanraNix.TaxSoftware.ViewModel.ValidationList.FormatNumber(amount, True)
    End Sub
    Private Sub ResetPayerAndRecipientData()
        ' Passing Nothing clears the payer and employer check-box groups through the shared reset
        ' helpers. Every Text assignment below raises TextChanged, which is why
        ' ResetWithoutRecipient clears BChange afterwards.
        ResetKindOfPayer(Nothing)
        ResetKindOfEmployers(Nothing)
        txtFilerEIN.Text = String.Empty
        txtFilerName.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtContactPerson.Text = String.Empty
        txtPhoneNum.Text = String.Empty
        txtFaxNum.Text = String.Empty
        txtEmail.Text = String.Empty

    End Sub

    ''' <summary>
    ''' Uncheck all no options (Yes/No)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub CheckYesNo_Checked(sender As Object, e As EventArgs)
        ' The match is on the designer names, so renaming either check box would silently stop the
        ' exclusivity.
        Dim chk As CheckBox = DirectCast(sender, CheckBox)
        ' Only a box becoming checked clears the other one, so both can be unchecked at once.
        ' Clearing the other box raises its CheckedChanged again, but it is then unchecked, so the
        ' handler stops there.
        If chk.Checked Then
            If chk.Name = "cbIsYes" Then
                cbIsNo.Checked = False
            End If

            If chk.Name = "cbIsNo" Then
                cbIsYes.Checked = False
            End If
        End If
    End Sub


    ''' <summary>
    ''' Right after leave State Code textbox
    ''' make it upper
    ''' </summary>
    Private Sub StateBox_Leave(sender As Object, e As System.EventArgs)
        Dim txtData As TextBox = DirectCast(sender, TextBox)
        Dim data As String = txtData.Text
        ' Attached only to txtStateReported, so a lowercase state code typed there is stored in
        ' upper case.
        txtData.Text = UCase(data)

    End Sub


    ''' <summary>
    ''' txtTaxId_Leave
    ''' Call after leave from TaxId textbox
    ''' When the EIN differs from the filer's EIN, the EIN Reported gets the filer's EIN.
    ''' </summary>
    Private Sub txtTaxId_Leave(sender As Object, e As EventArgs) Handles txtFilerEIN.Leave
        ' The tax id is reformatted before the length test, so the validity check sees the
        ' formatted text. Only an 11-character result is validated. Other lengths get no message,
        ' and even an invalid EIN only shows a message and does not keep focus.
        txtFilerEIN.Text = Utilities.StringUtil.GetFormattedTaxId(txtFilerEIN.Text, False)
        If txtFilerEIN.Text.Length = 11 AndAlso Not ValidationTaxId.IsValidTaxId(txtFilerEIN.Text, False, False) Then
            MsgBox("Please enter a valid EIN.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error")
        End If
        ' If the entered EIN differs from the filer's tax id, EIN Reported is overwritten with the
        ' filer's tax id. For example, with filer id A and entered id B, EIN Reported becomes A.
        ' When they match, EIN Reported is left as it is.
        If txtFilerEIN.Text <> Vm.CurrRecipientVm.ParentFilerVm.TaxId Then
            txtEinReported.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
        End If
    End Sub


    ''' <summary>
    ''' Set event handling like: when data is changed-Detect change, focus leave of amount data-format it, focus leave of state data-make it upper
    ''' </summary>
    Private Sub SetEventHandlers()
        ' AddHandler adds another subscription on each call, so this method must run only once per
        ' control instance or every handler would fire more than once.
        AddHandler cbIs941.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsMilitary.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIs943.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIs944.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsCT1.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsHshld.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsMedicare.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsNoneApply.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIs501c.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsStateLocalNon501c.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsStateLocal501c.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsFederal.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsThirdPartySickPay.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsYes.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsNo.CheckedChanged, AddressOf CheckBox_CheckedChanged

        AddHandler txtContactPerson.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtPhoneNum.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtFaxNum.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtEmail.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOfficeOnly.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtThirdPartyTaxReported.TextChanged, AddressOf TextBox_TextChanged

        ' Mouse-up handlers for the payer and employer groups are separate from the change
        ' handlers above, so a click runs both.
        AddHandler cbIs941.MouseUp, AddressOf cbKindOfPayers_MouseUp
        AddHandler cbIsMilitary.MouseUp, AddressOf cbKindOfPayers_MouseUp
        AddHandler cbIs943.MouseUp, AddressOf cbKindOfPayers_MouseUp
        AddHandler cbIs944.MouseUp, AddressOf cbKindOfPayers_MouseUp
        AddHandler cbIsCT1.MouseUp, AddressOf cbKindOfPayers_MouseUp
        AddHandler cbIsHshld.MouseUp, AddressOf cbKindOfPayers_MouseUp
        AddHandler cbIsMedicare.MouseUp, AddressOf cbKindOfPayers_MouseUp

        AddHandler cbIsNoneApply.MouseUp, AddressOf cbKindOfEmployers_MouseUp
        AddHandler cbIs501c.MouseUp, AddressOf cbKindOfEmployers_MouseUp
        AddHandler cbIsStateLocalNon501c.MouseUp, AddressOf cbKindOfEmployers_MouseUp
        AddHandler cbIsStateLocal501c.MouseUp, AddressOf cbKindOfEmployers_MouseUp
        AddHandler cbIsFederal.MouseUp, AddressOf cbKindOfEmployers_MouseUp

        ' Yes and No each have two handlers: the BChange flag above and this exclusivity rule.
        AddHandler cbIsYes.CheckedChanged, AddressOf CheckYesNo_Checked
        AddHandler cbIsNo.CheckedChanged, AddressOf CheckYesNo_Checked

        AddHandler txtFilerEIN.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtEinReported.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtEstablishmentReported.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtEstablishmentCorrect.TextChanged, AddressOf TextBox_TextChanged

        AddHandler txtStateReported.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIdReported.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtExplanation1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtExplanation2.TextChanged, AddressOf TextBox_TextChanged
        ' Text changes in the return date picker also mark the form as changed.
        AddHandler dptReturnDate.TextChanged, AddressOf TextBox_TextChanged

        ' Only these two amount boxes are reformatted when focus leaves them.
        AddHandler txtThirdPartyTaxReported.Leave, AddressOf AmtBoxAllowedZero_Leave
        AddHandler txtThirdPartyTaxCorrect.Leave, AddressOf AmtBoxAllowedZero_Leave

        AddHandler txtStateReported.Leave, AddressOf StateBox_Leave

    End Sub

    ''' <summary>
    ''' Reset form without recipient
    ''' For next recipient data like
    ''' 1. All asterisk
    ''' 2. State data
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        ' Disabling the control blocks input until other code enables it again.
        Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        ' Cleared last because the resets above raise TextChanged and CheckedChanged, which set
        ' BChange.
        BChange = False
    End Sub

    ''' <summary>
    ''' Save data
    ''' </summary>
    ''' <returns>Return error in collection</returns>
    Public Function Save() As Dictionary(Of String, String)
        ' The copy must come first so both the validator and the checks below see the current
        ' control values.
        CopyViewToVm()

        'validate data
        Dim validator = New ValidatorW3C()
        ' CopyViewToVm has just copied the date box text, so the "MM/DD/YYYY" text is replaced
        ' with an empty ReturnDate before validation.
        If dptReturnDate.Text = "MM/DD/YYYY" Then
            Vm.ReturnDate = ""
        End If
        ' When the validator reports errors they are returned at once, and nothing below runs.
        Dim errorCol = validator.Valid(Vm)

        If errorCol.Count > 0 Then
            Return errorCol
        End If

        'save data
        If errorCol.Count = 0 Then
            ' These checks run in order: kind of payer, year, kind of employer, then the CT-1
            ' rules. Each failure only shows a message box and still returns the empty collection,
            ' so BChange staying True is the only sign that nothing was saved.
            If cbIs941.Checked = False And cbIsMilitary.Checked = False And cbIs943.Checked = False And
               cbIs944.Checked = False And cbIsCT1.Checked = False And cbIsHshld.Checked = False And cbIsMedicare.Checked = False Then
                MsgBox("Box C - Kind of Payer is a required field.", vbOKOnly + vbCritical, "Warning")
            ElseIf String.IsNullOrEmpty(cbbYearCorrect.Text) Then
                ' The year correction combo must have some text. The OK/Cancel answer is not read.
                MsgBox("Box a must contain all 4 digits of the year of the form you are correcting.", vbOKCancel, "Warning")
            ElseIf cbIsNoneApply.Checked = False And cbIs501c.Checked = False And cbIsStateLocalNon501c.Checked = False And
               cbIsStateLocal501c.Checked = False And cbIsFederal.Checked = False Then
                MsgBox("Box C - Kind of Employer is a required field.", vbOKOnly + vbCritical, "Warning")
            ElseIf _SelectedKindOfPayer <> LanraNix.Utilities.EnumUtil.GetEnumDescription(KindOfPayerEnum.CT1) AndAlso cbIsCT1.Checked Then
                MsgBox("If a value other than 'CT-1' is selected in Previously Reported field 'Kind of Payer', you cannot select 'CT-1' in Correct Information field ‘Kind of Payer’." + vbNewLine + "Please contact your Employer Services Liaison Officer (ESLO) for assistance.", vbOKOnly + vbCritical, "Warning")
            ElseIf _SelectedKindOfPayer = LanraNix.Utilities.EnumUtil.GetEnumDescription(KindOfPayerEnum.CT1) AndAlso cbIsCT1.Checked = False Then
                MsgBox("If 'CT-1' is selected in Previously Reported field 'Kind of Payer', you cannot select a different code in Correct Information field ‘Kind of Payer’." + vbNewLine + "Please contact your Employer Services Liaison Officer (ESLO) for assistance.", vbOKOnly + vbCritical, "Warning")
            Else
                ' This is the only branch that saves and the only place in Save that clears
                ' BChange.
                Vm.UpdateTaxData()
                BChange = False
            End If
        End If
        ' At this point errorCol is always empty, whether or not the data was saved.
        Return errorCol
    End Function

    Private Sub CopyViewToVm()
        ' The test is against Unchecked, so an indeterminate box counts as checked here and for
        ' every check box below.
        Vm.IsSickPay = cbIsThirdPartySickPay.CheckState <> CheckState.Unchecked

        ' The first checked box in this order wins. For example, with 941 and CT-1 both checked,
        ' KindOfPayer becomes the 941 description. With none checked, sick pay empties
        ' KindOfPayer, and without sick pay, Vm keeps its earlier value.
        If cbIs941.CheckState <> CheckState.Unchecked Then
            Vm.KindOfPayer = LanraNix.Utilities.EnumUtil.GetEnumDescription(KindOfPayerEnum.Ccf941)
        ElseIf cbIsMilitary.CheckState <> CheckState.Unchecked Then
            Vm.KindOfPayer = LanraNix.Utilities.EnumUtil.GetEnumDescription(KindOfPayerEnum.Military)
        ElseIf cbIs943.CheckState <> CheckState.Unchecked Then
            Vm.KindOfPayer = LanraNix.Utilities.EnumUtil.GetEnumDescription(KindOfPayerEnum.Ccf943)
        ElseIf cbIs944.CheckState <> CheckState.Unchecked Then
            Vm.KindOfPayer = LanraNix.Utilities.EnumUtil.GetEnumDescription(KindOfPayerEnum.Ccf944)
        ElseIf cbIsCT1.CheckState <> CheckState.Unchecked Then
            Vm.KindOfPayer = LanraNix.Utilities.EnumUtil.GetEnumDescription(KindOfPayerEnum.CT1)
        ElseIf cbIsHshld.CheckState <> CheckState.Unchecked Then
            Vm.KindOfPayer = LanraNix.Utilities.EnumUtil.GetEnumDescription(KindOfPayerEnum.Household)
        ElseIf cbIsMedicare.CheckState <> CheckState.Unchecked Then
            Vm.KindOfPayer = LanraNix.Utilities.EnumUtil.GetEnumDescription(KindOfPayerEnum.Medicare)
        ElseIf Vm.IsSickPay Then
            Vm.KindOfPayer = String.Empty
        End If

        ' The employer kind follows the same first-wins order. With none checked,
        ' Vm.KindOfEmployer keeps its earlier value.
        If cbIsNoneApply.CheckState <> CheckState.Unchecked Then
            Vm.KindOfEmployer = LanraNix.Utilities.EnumUtil.GetEnumDescription(KindOfEmployerEnum.NoneApply)
        ElseIf cbIs501c.CheckState <> CheckState.Unchecked Then
            Vm.KindOfEmployer = LanraNix.Utilities.EnumUtil.GetEnumDescription(KindOfEmployerEnum.Ccf501c)
        ElseIf cbIsStateLocalNon501c.CheckState <> CheckState.Unchecked Then
            Vm.KindOfEmployer = LanraNix.Utilities.EnumUtil.GetEnumDescription(KindOfEmployerEnum.StateLocalNo501C)
        ElseIf cbIsStateLocal501c.CheckState <> CheckState.Unchecked Then
            Vm.KindOfEmployer = LanraNix.Utilities.EnumUtil.GetEnumDescription(KindOfEmployerEnum.StateLocal501C)
        ElseIf cbIsFederal.CheckState <> CheckState.Unchecked Then
            Vm.KindOfEmployer = LanraNix.Utilities.EnumUtil.GetEnumDescription(KindOfEmployerEnum.Federal)
        End If

        ' Only the establishment and contact fields are trimmed. Amounts are copied as displayed
        ' text, including the group separators that GetNumEmpty added.
        Vm.EstablishmentCorrect = txtEstablishmentCorrect.Text.Trim()
        Vm.ThirdPartyTaxReported = txtThirdPartyTaxReported.Text
        Vm.ThirdPartyTaxCorrect = txtThirdPartyTaxCorrect.Text

        Vm.ContactPerson = txtContactPerson.Text.Trim()
        Vm.PhoneNum = txtPhoneNum.Text.Trim()
        Vm.FaxNum = txtFaxNum.Text.Trim()
        Vm.Email = txtEmail.Text.Trim()
        Vm.OfficeOnly = txtOfficeOnly.Text

        Vm.WagesReported = txtWagesReported.Text
        Vm.FederalTaxReported = txtFederalTaxReported.Text
        Vm.SSwagesReported = txtSSwagesReported.Text
        Vm.SStaxReported = txtSStaxReported.Text
        Vm.MedicareWagesReported = txtMedicareWagesReported.Text
        Vm.MedicareTaxReported = txtMedicareTaxReported.Text
        Vm.SStipsReported = txtSStipsReported.Text
        Vm.AllocatedTipsReported = txtAllocatedTipsReported.Text
        Vm.DependentCareReported = txtDependentCareReported.Text
        Vm.NonqualifiedPlansReported = txtNonqualifiedPlansReported.Text

        Vm.StateCodeCorrect = cbbStateCorrect.Text
        Vm.StateIdCorrect = txtStateIdCorrect.Text
        Vm.AmtStateWagesReported = txtAmtStateWagesReported.Text
        Vm.AmtStateTaxReported = txtAmtStateTaxReported.Text
        Vm.AmtLocalWagesReported = txtAmtLocalWagesReported.Text
        Vm.AmtLocalTaxReported = txtAmtLocalTaxReported.Text

        Vm.WagesCorrect = txtWagesCorrect.Text
        Vm.FederalTaxCorrect = txtFederalTaxCorrect.Text
        Vm.SSwagesCorrect = txtSSwagesCorrect.Text
        Vm.SStaxCorrect = txtSStaxCorrect.Text
        Vm.MedicareWagesCorrect = txtMedicareWagesCorrect.Text
        Vm.MedicareTaxCorrect = txtMedicareTaxCorrect.Text
        Vm.SStipsCorrect = txtSStipsCorrect.Text
        Vm.AllocatedTipsCorrect = txtAllocatedTipsCorrect.Text
        Vm.DependentCareCorrect = txtDependentCareCorrect.Text
        Vm.NonqualifiedPlansCorrect = txtNonqualifiedPlansCorrect.Text

        Vm.StateIdCorrect = txtStateIdCorrect.Text
        Vm.AmtStateWagesCorrect = txtAmtStateWagesCorrect.Text
        Vm.AmtStateTaxCorrect = txtAmtStateTaxCorrect.Text
        Vm.AmtLocalWagesCorrect = txtAmtLocalWagesCorrect.Text
        Vm.AmtLocalTaxCorrect = txtAmtLocalTaxCorrect.Text

        ' The total form count is copied as raw text and not formatted as an amount.
        Vm.TotalFormCount = txtTotalFormCount.Text

        ' The filer EIN box holds the corrected EIN, while the reported EIN has its own box.
        Vm.EinCorrect = txtFilerEIN.Text
        Vm.EinReported = txtEinReported.Text
        Vm.EstablishmentReported = txtEstablishmentReported.Text

        Vm.StateCodeReported = txtStateReported.Text
        Vm.StateIdReported = txtStateIdReported.Text
        Vm.Explanation1 = txtExplanation1.Text
        Vm.Explanation2 = txtExplanation2.Text
        ' The raw date box text is copied here, including the "MM/DD/YYYY" text, which Save then
        ' clears.
        Vm.ReturnDate = dptReturnDate.Text
        ' Yes and No are stored as two separate flags, so both can be False when neither box is
        ' checked.
        Vm.IsYes = cbIsYes.CheckState <> CheckState.Unchecked
        Vm.IsNo = cbIsNo.CheckState <> CheckState.Unchecked
    End Sub

End Class
