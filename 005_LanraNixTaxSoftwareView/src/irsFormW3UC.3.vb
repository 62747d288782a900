' Fills a W-3 user control from the first rows of the filer and tax tables held on BaseIrsFormVm
' and keeps a dirty flag, BChange, in step with user edits. FillData copies the filer row into
' Vm.CurrRecipientVm.ParentFilerVm and then mirrors it into text boxes and the kind-of-payer and
' kind-of-employer check boxes. FillTaxData fills the W-3 totals, or clears them when there is no
' tax row. The change handlers set BChange to True, while Load and FillTaxData set it back to
' False after populating, so that programmatic filling is not counted as an edit. The key-press
' and leave handlers restrict and reformat what can be typed into ID and amount boxes.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms

Partial Public Class IrsFormw3Uc
    Inherits UserControl

    ''' <summary>
    ''' Reads only row 0 of DtFiler and does nothing when the table has no rows. RecipientVm,
    ''' ParentFilerVm and the Phone object are created only if missing, so existing objects are
    ''' updated in place and keep any fields not set here.
    ''' </summary>
    Private Sub FillData(filerId As String)
        If Vm.CurrRecipientVm Is Nothing Then Vm.CurrRecipientVm = New RecipientVm()

        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            Vm.CurrRecipientVm.ParentFilerVm.Id = filerId
            ' The stored TaxId is decrypted before it goes into the view model, so both the model
            ' and txtFilerEIN hold the readable value.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString
            txtFilerEIN.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' Joined with a single space, so an empty EntityName2 leaves a trailing space, for
            ' example "Acme Corp ".
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " &
                                 Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            txtFaxNum.Text = BaseIrsFormVm.DtFiler.Rows(0)("Fax").ToString
            txtEmail.Text = BaseIrsFormVm.DtFiler.Rows(0)("Email").ToString
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString
            Dim appendStr As String
            ' UCase makes the check case-insensitive, so "us" also counts as domestic. For
            ' example, "Austin", "TX" and "78701" with code "US" give "Austin, TX 78701". A non-US
            ' row gives "City, ST , <country name>, postal", with the country name coming from
            ' GetCountryName.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                appendStr = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) & ", "
            Else
                appendStr = ""
            End If
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " &
                                              Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & " " &
                                             appendStr & Vm.CurrRecipientVm.ParentFilerVm.PostalCode

            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString
            txtContactPerson.Text = Vm.CurrRecipientVm.ParentFilerVm.ContactPerson
            Vm.CurrRecipientVm.ParentFilerVm.ContactEmail = BaseIrsFormVm.DtFiler.Rows(0)("CompContactEmail").ToString
            ' Overwrites the value written to txtEmail from the Email column above, so the box
            ' ends up showing CompContactEmail.
            txtEmail.Text = Vm.CurrRecipientVm.ParentFilerVm.ContactEmail
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            ' The same phone number goes into both the filer phone box and txtPhoneNum.
            txtPhoneNum.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfPayer").ToString
            ' Compares the stored string with each enum's description and checks the first box
            ' that matches. An unmatched value checks nothing. Boxes are only ever set to Checked
            ' here and are never cleared, so a box checked earlier stays checked.
            If Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum.Form941) Then
                cbIs941.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum.Military) Then
                cbIsMilitary.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum.Form943) Then
                cbIs943.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum.Form944) Then
                cbIs944.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum.CT1) Then
                cbIsCT1.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum.Hsehld) Then
                cbIsHshld.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum.Medicare) Then
                cbIsMedicare.CheckState = CheckState.Checked
            End If
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfEmployer").ToString
            ' Uses the same matching rule as the payer boxes, applied to the employer-kind
            ' description.
            If Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = EnumUtil.GetEnumDescription(KindOfEmployerEnum.NaN) Then
                cbIsNoneApply.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = EnumUtil.GetEnumDescription(KindOfEmployerEnum.F501c) Then
                cbIs501c.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = EnumUtil.GetEnumDescription(KindOfEmployerEnum.StateAndLocalNon501c) Then
                cbIsStateLocalNon501c.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = EnumUtil.GetEnumDescription(KindOfEmployerEnum.StateAndLocal501c) Then
                cbIsStateLocal501c.CheckState = CheckState.Checked
            ElseIf Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = EnumUtil.GetEnumDescription(KindOfEmployerEnum.Federal) Then
                cbIsFederal.CheckState = CheckState.Checked
            End If
            ' Records the raw payer string even when none of the descriptions matched.
            _selectedKindOfPayer = Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer
        End If
    End Sub
    ''' <summary>
    ''' Sets up styling and handlers first, then fills the year label and check-box lists. BChange
    ''' is cleared last so that anything set during setup does not leave the form marked as edited.
    ''' </summary>
    Private Sub IrsFormw3UC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        SetEventHandlers()
        lblFormYear.Text = BaseVm.SoftwareTaxYear.ToString
        LoadCheckBoxes()
        BChange = False
    End Sub

    ''' <summary>
    ''' Appends the payer and employer check boxes to their lists in a fixed order on each call.
    ''' Load calls it once.
    ''' </summary>
    Private Sub LoadCheckBoxes()
        _kindOfPayers.Add(cbIs941)
        _kindOfPayers.Add(cbIsMilitary)
        _kindOfPayers.Add(cbIs943)
        _kindOfPayers.Add(cbIs944)
        _kindOfPayers.Add(cbIsCT1)
        _kindOfPayers.Add(cbIsHshld)
        _kindOfPayers.Add(cbIsMedicare)

        _kindOfEmployers.Add(cbIsNoneApply)
        _kindOfEmployers.Add(cbIs501c)
        _kindOfEmployers.Add(cbIsStateLocal501c)
        _kindOfEmployers.Add(cbIsStateLocalNon501c)
        _kindOfEmployers.Add(cbIsFederal)
    End Sub

    ''' <summary>
    ''' Clears DataSource before setting DisplayMember and ValueMember so the binding is rebuilt.
    ''' The table is bound only when it has more than one row, so with zero or one rows the combo
    ''' stays unbound. Exceptions are caught without any message.
    ''' </summary>
    Private Sub LoadStates()
        Try
            cbbState.DataSource = Nothing
            If Vm.DtTaxStates.Rows.Count > 1 Then
                cbbState.DisplayMember = "StateCode"
                cbbState.ValueMember = "Id"
                cbbState.DataSource = Vm.DtTaxStates
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Uses row 0 of DtTax only. When FilerId is empty, the boxes keep whatever they showed before,
    ''' but BChange is still cleared. With no rows, every tax box is emptied. Any exception is shown
    ''' in a message box titled "W-3".
    ''' </summary>
    Private Sub FillTaxData()
        Try

            If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
                If BaseIrsFormVm.DtTax.Rows(0)("FilerId").ToString <> String.Empty Then
                    Vm.Id = BaseIrsFormVm.DtTax.Rows(0)("FilerId").ToString
                    ' ControlNo, W2Num, Establishment, ThirdPartySickPay and OtherEIN are copied
                    ' as raw strings, without passing through GetNumEmpty.
                    txtControlNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlNo").ToString
                    ' A null IsSickPay leaves the box unchecked.
                    _cbIsThirdPartySickPay.CheckState = If(Not IsDBNull(BaseIrsFormVm.DtTax.Rows(0)("IsSickPay")) AndAlso CBool(BaseIrsFormVm.DtTax.Rows(0)("IsSickPay")), CheckState.Checked, CheckState.Unchecked)
                    txtTotalNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("W2Num").ToString

                    txtEstablishmentNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("Establishment").ToString
                    ' Amounts first pass through GetNumEmpty and are then blanked below when Val
                    ' reads them as zero.
                    txtWages.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SumWages").ToString)
                    txtFedIncomeTWH.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SumFedIncomeTWH").ToString)
                    txtSSWages.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SumSSWages").ToString)
                    txtSSTWH.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SumSSTWH").ToString)
                    txtMedicareWagesTips.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SumMedicareWagesTips").ToString)
                    txtMedicareTWH.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SumMedicareTWH").ToString)
                    txtSSTips.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SumSSTips").ToString)
                    txtAllocatedTips.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SumAllocatedTips").ToString)
                    txtDependentCareBenefits.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SumDependentCareBenefits").ToString)
                    txtNonqualifiedPlans.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SumNonqualifiedPlans").ToString)
                    txtThirdPartySickPay.Text = BaseIrsFormVm.DtTax.Rows(0)("ThirdPartySickPay").ToString
                    txtIncomeBySickPay.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtThirdPartyIncomeTax").ToString)
                    txtOtherEIN.Text = BaseIrsFormVm.DtTax.Rows(0)("OtherEIN").ToString
                    txtDeferredCompensation.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("SumDeferred").ToString)

                    ' Val parses only the leading numeric part. "0.00" gives 0 and the box is
                    ' blanked, "12.50" is kept, and "1,200.00" gives 1 because parsing stops at
                    ' the comma, so that text is kept as well. txtIncomeBySickPay is not in this
                    ' list, so a zero there stays visible.
                    If Val(txtWages.Text) = 0 Then txtWages.Text = String.Empty
                    If Val(txtFedIncomeTWH.Text) = 0 Then txtFedIncomeTWH.Text = String.Empty
                    If Val(txtSSWages.Text) = 0 Then txtSSWages.Text = String.Empty
                    If Val(txtSSTWH.Text) = 0 Then txtSSTWH.Text = String.Empty
                    If Val(txtMedicareWagesTips.Text) = 0 Then txtMedicareWagesTips.Text = String.Empty
                    If Val(txtMedicareTWH.Text) = 0 Then txtMedicareTWH.Text = String.Empty

                    If Val(txtSSTips.Text) = 0 Then txtSSTips.Text = String.Empty
                    If Val(txtAllocatedTips.Text) = 0 Then txtAllocatedTips.Text = String.Empty
                    If Val(txtDependentCareBenefits.Text) = 0 Then txtDependentCareBenefits.Text = String.Empty
                    If Val(txtNonqualifiedPlans.Text) = 0 Then txtNonqualifiedPlans.Text = String.Empty
                    If Val(txtDeferredCompensation.Text) = 0 Then txtDeferredCompensation.Text = String.Empty
                End If
                ' Cleared after the assignments above so that loading saved data does not count as
                ' a user change.
                BChange = False
            Else
                ' With no tax row every box is emptied. This branch leaves BChange as the clearing
                ' leaves it.
                txtControlNumber.Text = String.Empty
                _cbIsThirdPartySickPay.CheckState = CheckState.Unchecked
                txtTotalNumber.Text = String.Empty
                txtEstablishmentNumber.Text = String.Empty
                txtWages.Text = String.Empty
                txtFedIncomeTWH.Text = String.Empty
                txtSSWages.Text = String.Empty
                txtSSTWH.Text = String.Empty
                txtMedicareWagesTips.Text = String.Empty
                txtMedicareTWH.Text = String.Empty

                txtSSTips.Text = String.Empty
                txtAllocatedTips.Text = String.Empty
                txtDependentCareBenefits.Text = String.Empty
                txtNonqualifiedPlans.Text = String.Empty
                txtThirdPartySickPay.Text = String.Empty
                txtIncomeBySickPay.Text = String.Empty
                txtOtherEIN.Text = String.Empty
                txtDeferredCompensation.Text = String.Empty

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "W-3")
        End Try
    End Sub

    Private Sub lblInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        ' Builds the instruction file path from the application folder, Vm.StrFolder and
        ' Vm.Fw2Instruction, then restores the default cursor.
        WebApiCall.OpenSite($"{My.Application.Info.DirectoryPath}\{Vm.StrFolder}\{Vm.Fw2Instruction}")
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' A shared handler: any text change marks the form as having unsaved edits.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub
    ''' <summary>
    ''' A check-box toggle marks the form as edited in the same way.
    ''' </summary>
    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub
    ''' <summary>
    ''' Lets through digits and Backspace and swallows every other key. Char.IsNumber also accepts
    ''' non-ASCII numeric characters. KeyPress filtering does not see pasted text.
    ''' </summary>
    Private Sub Numeric_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Like Numeric_KeyPress but also allows '-', so "12-3456789" can be typed.
    ''' </summary>
    Private Sub TaxId_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso
              e.KeyChar <> "-"c Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Allows digits, Backspace and '.'. Nothing here limits the number of periods, so the text is
    ''' reformatted again on leave.
    ''' </summary>
    Private Sub AmtBox_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso
              e.KeyChar <> "."c Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Runs when focus leaves an amount box and replaces its text with the result of
    ''' ValidationList.FormatNumber, called with False.
    ''' </summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        Dim amtBox As TextBox = CType(sender, TextBox)
        Dim numText As String = amtBox.Text
        ' Setting MaxLength limits later typing only and does not shorten text that is already in
        ' the box.
        amtBox.MaxLength = 16
        amtBox.Text = ValidationList.FormatNumber(numText, False)
    End Sub

    ''' <summary>
    ''' Clears only the filer identity, address and phone boxes. Email, fax, contact person,
    ''' txtPhoneNum, the check boxes and the view model are left unchanged.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()
        txtFilerEIN.Text = String.Empty
        txtFilerName.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerPhone.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
    End Sub

End Class
