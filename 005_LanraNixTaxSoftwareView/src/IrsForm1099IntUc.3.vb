' Fills and clears a 1099-INT entry control from the first rows of the shared filer and recipient
' tables, and formats user input as it is typed and when a box loses focus. FillData copies each
' DtFiler and DtTax value first into Vm.CurrRecipientVm and then into the matching text box. Tax
' IDs are decrypted on the way in. The reset methods blank the boxes. ResetWithoutRecipient also
' disables the control and clears the BChange dirty flag, which the change handlers set back to
' True. The Leave handlers strip commas and reformat amounts, and the KeyPress handler limits
' which keys reach an amount box.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1099IntUc
    Inherits UserControl

    Private Sub FillData()
        ' The recipient view model is created on demand so every later assignment has a target,
        ' even when DtTax turns out to be empty.
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm
        End If
        ' Filer data comes only from row 0; with no rows the filer boxes keep whatever they showed
        ' before.
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            End If
            ' TaxId is stored encrypted in the table, so both the view model and txtTaxpayerNo
            ' receive the decrypted value.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = CStr(BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = CStr(BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString)
            txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined with one space, so an empty EntityName2 leaves a
            ' trailing space.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = CStr(BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString)
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = CStr(BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString)
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.City = CStr(BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = CStr(BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = CStr(BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = CStr(BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString)
            Dim sCountry As String

            ' A non-US filer gets the country name between state and postal code, e.g. "Toronto,
            ' ON, <country name>, M5V". A US filer gets a single space: "Austin, TX 78701".
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                sCountry = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) & ", "
            Else
                sCountry = " "
            End If


            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & sCountry &
                                                Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            ' Phone is created on demand before its Number is set.
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = CStr(BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString)
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = CStr(BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString)
            ' CInt throws if the filerId column is empty or not numeric.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString)
        End If

        ' Recipient data likewise comes only from row 0 of DtTax.
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' ParentCompany and EntityName2 are both filled from the same EntityName2 column, and
            ' txtCompanyName shows that value.
            Vm.CurrRecipientVm.ParentCompany = CStr(BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString)
            Vm.CurrRecipientVm.EntityName2 = CStr(BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString)
            txtCompanyName.Text = CStr(Vm.CurrRecipientVm.ParentCompany)
            Vm.CurrRecipientVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0)("TaxId").ToString)
            txtFederalNum.Text = Vm.CurrRecipientVm.TaxId
            Vm.CurrRecipientVm.PersonNameFirst = CStr(BaseIrsFormVm.DtTax.Rows(0)("PersNameFirst").ToString)
            txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst.ToString
            Vm.CurrRecipientVm.PersonNameMiddle = CStr(BaseIrsFormVm.DtTax.Rows(0)("PersNameMiddle").ToString)
            txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle.ToString
            Vm.CurrRecipientVm.PersonNameLast = CStr(BaseIrsFormVm.DtTax.Rows(0)("PersNameLast").ToString)
            txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast.ToString
            Vm.CurrRecipientVm.PersonNameSuffix = CStr(BaseIrsFormVm.DtTax.Rows(0)("PersNameSuffix").ToString)
            txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix.ToString
            Vm.CurrRecipientVm.AddressLine1 = CStr(BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine1").ToString)
            txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.AddressLine1.ToString
            Vm.CurrRecipientVm.AddressLine2 = CStr(BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine2").ToString)
            txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.AddressLine2.ToString
            Vm.CurrRecipientVm.City = CStr(BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString)
            Vm.CurrRecipientVm.CountryCode = CStr(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString)
            Vm.CurrRecipientVm.StateOrProvince = CStr(BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString)
            Vm.CurrRecipientVm.PostalCode = CStr(BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString)
            Vm.CurrRecipientVm.CountryCode = CStr(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString)
            ' For a non-US recipient the country name goes after the postal code. The filer line
            ' puts it before the postal code.
            If UCase(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString) <> "US" Then
                Dim sCountry = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.CountryCode)

                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString.Trim & ", " &
                BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString & ", " &
                BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString & sCountry
            Else
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString.Trim & ", " &
                BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString & " " &
                BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString
            End If
            ' Removing " ," collapses empty parts. For city "Paris", empty state and postal
            ' "75001", the text "Paris, , 75001, France" becomes "Paris, 75001, France". For an
            ' empty postal code, "Paris, IDF, , France" becomes "Paris, IDF, France".
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")
            ' Vm.RecipientId and CurrRecipientVm.Id come from different columns, RecipientId and
            ' Id. CInt throws on empty or non-numeric text.
            Vm.RecipientId = CInt(BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString)
            Vm.CurrRecipientVm.Id = CInt(BaseIrsFormVm.DtTax.Rows(0)("Id").ToString)
            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0)("Phone").ToString
            ' The state lookup runs only when a filer row exists, because it is keyed by the
            ' recipient's trimmed state code and the filer's filerId. Otherwise currTable is
            ' Nothing.
            Dim currTable = If(BaseIrsFormVm.DtFiler.Rows.Count > 0, (New StateCodeVm).GetStateByStateCode(BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString.Trim, CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString)), Nothing)
            ' State box 1 is prefilled only when it is still blank, the lookup returned a row, and
            ' the recipient country is US, so a state the user typed is never overwritten.
            If txtState1.Text.Trim = "" AndAlso currTable IsNot Nothing AndAlso currTable.Rows.Count > 0 AndAlso BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString.ToUpper.Trim = "US" Then
                txtState1.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString.ToUpper.Trim
                txtStateIDNo1.Text = currTable.Rows(0)("StateID").ToString.Trim
            End If
            EnabledStateDirect()
            ' The account number defaults to the ControlId column only while the box is empty,
            ' which keeps an entered account number across refills.
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then
                txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlId").ToString
            End If

        End If
        ' The year is set even when both tables are empty.
        txtYear.Text = BaseVm.SoftwareTaxYear.ToString()

    End Sub
    ''' <summary>
    ''' Disables the control and blanks every box, leaving it with no recipient loaded.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        ' BChange is cleared after the boxes are emptied, because clearing text can raise
        ' TextBox_TextChanged and set it back to True.
        BChange = False
        txtYear.Text = String.Empty
    End Sub
    ''' <summary>
    ''' Clears the payer and recipient display boxes only. The view model objects keep their values.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()
        txtFilerName.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerPhone.Text = String.Empty
        txtCompanyName.Text = String.Empty
        txtTaxpayerNo.Text = String.Empty
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtFederalNum.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty
        txtYear.Text = String.Empty
    End Sub
    ''' <summary>
    ''' Clears every tax-amount, state and checkbox field, disables the state filing and void boxes,
    ''' and empties Vm.TransId.
    ''' </summary>
    Private Sub ResetTaxData()
        chkIsCorrected.CheckState = CheckState.Unchecked
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtAccountNumber.Text = String.Empty
        txtPayerRTN.Text = String.Empty
        txtInterestIncome.Text = String.Empty
        txtEarlyWithdrawal.Text = String.Empty
        txtUSSavingsAndTreas.Text = String.Empty
        txtFederalIncome.Text = String.Empty
        txtInvestment.Text = String.Empty
        txtForeignTax.Text = String.Empty
        txtForeignOrUSpossession.Text = String.Empty
        txtTaxExempt.Text = String.Empty
        txtSpecifiedPrivate.Text = String.Empty
        txtMarketDiscount.Text = String.Empty
        txtBondPremium.Text = String.Empty
        txtBondPremiumOnTreasury.Text = String.Empty
        txtBondPremiumOnTaxExempt.Text = String.Empty
        txtTaxExemptAndCUSIPNo.Text = String.Empty
        txtState1.Text = String.Empty
        txtState2.Text = String.Empty
        txtStateIDNo1.Text = String.Empty
        txtStateIDNo2.Text = String.Empty
        txtStateTaxWithheld1.Text = String.Empty
        txtStateTaxWithheld2.Text = String.Empty
        chkIsFatcaFilingRequirement.CheckState = CheckState.Unchecked
        chkIsSecondTaxIdNotice.CheckState = CheckState.Unchecked
        chkStateFiling1.CheckState = CheckState.Unchecked
        chkStateFiling2.CheckState = CheckState.Unchecked
        chkStateFiling1.Enabled = False
        chkStateFiling2.Enabled = False
        Vm.TransId = String.Empty
    End Sub

    ''' <summary>
    ''' Reset all Tax Data to blank except few unchangeable fields
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()

        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        chkIsFatcaFilingRequirement.CheckState = CheckState.Unchecked
        chkIsSecondTaxIdNotice.CheckState = CheckState.Unchecked

        txtPayerRTN.Text = String.Empty
        txtInterestIncome.Text = String.Empty
        txtEarlyWithdrawal.Text = String.Empty
        txtUSSavingsAndTreas.Text = String.Empty
        txtFederalIncome.Text = String.Empty
        txtInvestment.Text = String.Empty
        txtForeignTax.Text = String.Empty
        txtForeignOrUSpossession.Text = String.Empty
        txtTaxExempt.Text = String.Empty
        txtSpecifiedPrivate.Text = String.Empty
        txtMarketDiscount.Text = String.Empty
        txtBondPremium.Text = String.Empty
        txtBondPremiumOnTreasury.Text = String.Empty
        txtBondPremiumOnTaxExempt.Text = String.Empty
        txtTaxExemptAndCUSIPNo.Text = String.Empty
        txtState1.Text = String.Empty
        txtState2.Text = String.Empty
        txtStateIDNo1.Text = String.Empty
        txtStateIDNo2.Text = String.Empty
        txtStateTaxWithheld1.Text = String.Empty
        txtStateTaxWithheld2.Text = String.Empty
        chkStateFiling1.CheckState = CheckState.Unchecked
        chkStateFiling2.CheckState = CheckState.Unchecked

        chkStateFiling1.Enabled = False
        chkStateFiling2.Enabled = False

    End Sub

    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        ' The instruction file path is built from the application directory, Vm.StrFolder and
        ' Vm.F1099IntInstruction, and passed to WebApiCall.OpenSite.
        WebApiCall.OpenSite(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.F1099IntInstruction)
        ' The cursor is set back to the default after the open call returns.
        Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' These handlers have no Handles clause, so they mark the form dirty only for controls they
    ''' are attached to elsewhere.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    ''' <summary>
    ''' Strips thousands separators and reformats an amount when its box loses focus.
    ''' </summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        Dim currTxt As TextBox

        currTxt = CType(sender, TextBox)

        Dim amtText = currTxt.Text
        ' MaxLength is reapplied on every leave, so a box only needs this handler attached to get
        ' the 16-character limit.
        currTxt.MaxLength = 16
        amtText = Replace(amtText, ",", String.Empty)

        ' A corrected form formats every amount with True, the same flag AmtBoxWithZero_Leave
        ' always passes. Otherwise only the two state-tax-withheld boxes get True.
        If chkIsCorrected.Checked Then
            currTxt.Text = ValidationList.FormatNumber(amtText, True)
        Else
            ' sender is typed Object, so .name is resolved late-bound at run time and is matched
            ' against the control name exactly.
            If sender.name = "txtStateTaxWithheld1" Then
                currTxt.Text = ValidationList.FormatNumber(amtText, True)
            ElseIf sender.name = "txtStateTaxWithheld2" Then
                currTxt.Text = ValidationList.FormatNumber(amtText, True)
            Else
                currTxt.Text = ValidationList.FormatNumber(amtText, False)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same comma stripping and 16-character limit as AmtBox_Leave, but the flag passed to
    ''' FormatNumber is always True.
    ''' </summary>
    Private Sub AmtBoxWithZero_Leave(sender As Object, e As EventArgs)
        Dim currTxt As TextBox

        currTxt = CType(sender, TextBox)

        Dim amtText = currTxt.Text
        currTxt.MaxLength = 16
        amtText = Replace(amtText, ",", String.Empty)

        currTxt.Text = ValidationList.FormatNumber(amtText, True)

    End Sub
    ''' <summary>
    ''' Reduces the text to alphanumeric characters via StringUtil.AlphaNumericOnly. Empty text is
    ''' left as is.
    ''' </summary>
    Private Sub AlphaNumeric_Leave(sender As Object, e As EventArgs)
        Dim currTxt As TextBox
        Dim amtText As String

        currTxt = CType(sender, TextBox)
        amtText = currTxt.Text

        If Not String.IsNullOrEmpty(currTxt.Text) Then
            currTxt.Text = StringUtil.AlphaNumericOnly(amtText)
        End If
    End Sub
    ''' <summary>
    ''' Handles the typed character: unless it passes the test below, the key is marked handled and
    ''' never reaches the box.
    ''' </summary>
    Private Sub AmtBox_KeyPress(sender As Object, e As KeyPressEventArgs)

        ' Accepts digits, Backspace and '.'. Char.IsNumber also accepts other Unicode numeric
        ' characters, and a typed comma is rejected, so commas reach the Leave handlers only
        ' through other input.
        If Not Char.IsNumber(e.KeyChar) AndAlso Not e.KeyChar = Chr(Keys.Back) AndAlso Not e.KeyChar = "."c Then
            e.Handled = True

        End If
    End Sub
End Class
