' Moves data between a tax-form entry control and its view model `Vm`. `CopyViewToVm` reads every
' box, combo and checkbox into `Vm` and turns parenthesised amounts into negatives. `FillData`
' copies the first row of `DtFiler` (payer) and of `DtTax` (recipient) into `Vm` and the display
' boxes, decrypting tax IDs and building city/state/postal lines. The state key-up handlers and
' `FillData` share `StateCodeVm` lookups keyed by `_payerId` or the filer id.
' `ResetWithoutRecipient` disables the control and blanks it.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.BaseIrsFormVm

Partial Public Class IrsForm1099Buc
    Inherits UserControl

    Private Sub CopyViewToVm()

        ' Ties the view model to the current payer before any form values are copied.
        Vm.CurrFilerId = _payerId

        Vm.IsCorrected = chkIsCorrected.CheckState
        Vm.IsVoid = chkIsVoid.CheckState
        Vm.AccountNumber = txtAccountNumber.Text.ToUpper().Trim()
        ' SelectedIndex below 1 covers both no selection (-1) and the first list entry (0); both
        ' store an empty code rather than the first entry's value.
        If cbb8949.SelectedIndex < 1 Then
            Vm.Form8949Code = String.Empty
        Else
            Vm.Form8949Code = cbb8949.SelectedValue.ToString()
        End If
        ' Description, CUSIP and the two dates are stored exactly as typed, with no trimming or
        ' case change, unlike the account number and state fields.
        Vm.PropertyDescription = txtPropertyDescription.Text
        Vm.Form8949CodeDescription = txtFORM8949CodeDescription.Text.Trim()
        Vm.Cusip = txtCUSIP.Text
        Vm.DateAcquired = txtDateAcquired.Text
        Vm.DateSold = txtDateSold.Text
        ' Only proceeds and the four contract/aggregate amounts get the parenthesis conversion
        ' below; cost, market discount, wash sales, federal tax, bartering and state withholding
        ' keep any parentheses in their strings.
        Vm.AmtProceeds = ValidationList.TrimCommaSeparator(txtAmtProceeds.Text)
        ' Accounting-style negatives become signed values, e.g. "(1250.00)" loses ")" to give
        ' "(1250.00", then "(" becomes "-" to give "-1250.00".
        Vm.AmtProceeds = Replace(Vm.AmtProceeds, ")", "")
        Vm.AmtProceeds = Replace(Vm.AmtProceeds, "(", "-")
        Vm.AmtCost = ValidationList.TrimCommaSeparator(txtAmtCost.Text)
        Vm.AmtMarketDiscount = ValidationList.TrimCommaSeparator(txtAmtMarketDiscount.Text)
        Vm.AmtWashSales = ValidationList.TrimCommaSeparator(txtAmtWashSales.Text)
        Vm.AmtFederalTax = ValidationList.TrimCommaSeparator(txtAmtFederalTax.Text)
        Vm.AmtCurrentClosedContract = ValidationList.TrimCommaSeparator(txtAmtCurrentClosedContract.Text)
        ' Contract amounts can be losses, so they go through the same parenthesis-to-minus
        ' conversion as proceeds.
        Vm.AmtCurrentClosedContract = Replace(Vm.AmtCurrentClosedContract, ")", "")
        Vm.AmtCurrentClosedContract = Replace(Vm.AmtCurrentClosedContract, "(", "-")
        Vm.AmtPriorOpenContract = ValidationList.TrimCommaSeparator(txtAmtPriorOpenContract.Text)
        Vm.AmtPriorOpenContract = Replace(Vm.AmtPriorOpenContract, ")", "")
        Vm.AmtPriorOpenContract = Replace(Vm.AmtPriorOpenContract, "(", "-")
        Vm.AmtCurrentOpenContract = ValidationList.TrimCommaSeparator(txtAmtCurrentOpenContract.Text)
        Vm.AmtCurrentOpenContract = Replace(Vm.AmtCurrentOpenContract, ")", "")
        Vm.AmtCurrentOpenContract = Replace(Vm.AmtCurrentOpenContract, "(", "-")
        Vm.AmtAggregateProfit = ValidationList.TrimCommaSeparator(txtAmtAggregateProfit.Text)
        Vm.AmtAggregateProfit = Replace(Vm.AmtAggregateProfit, ")", "")
        Vm.AmtAggregateProfit = Replace(Vm.AmtAggregateProfit, "(", "-")

        Vm.AmtBartering = ValidationList.TrimCommaSeparator(txtAmtBartering.Text)
        ' State codes and state ID numbers are upper-cased and trimmed so "tx " is stored as "TX".
        Vm.State1 = txtState1.Text.ToUpper().Trim()
        Vm.State2 = txtState2.Text.ToUpper().Trim()
        Vm.StateIdNo1 = txtStateIdNo1.Text.ToUpper().Trim()
        Vm.StateIdNo2 = txtStateIdNo2.Text.ToUpper().Trim()
        Vm.StateTaxWithheld1 = ValidationList.TrimCommaSeparator(txtStateTaxWithheld1.Text)
        Vm.StateTaxWithheld2 = ValidationList.TrimCommaSeparator(txtStateTaxWithheld2.Text)
        Vm.IsSecondTaxIdNoted = chkIsSecondTaxIdNoted.CheckState
        Vm.IsIrsReported = chkIsIrsReported.CheckState
        Vm.IsLongTerm = chkIsLongTerm.CheckState
        Vm.IsOrdinary = chkIsOrdinary.CheckState
        Vm.IsShortTerm = chkIsShortTerm.CheckState
        Vm.IsNoncovered = chkIsNoncovered.CheckState
        Vm.IsLossNotAllowed = chkIsLossNotAllowed.CheckState
        Vm.IsGrossProceeds = chkIsGrossProceeds.CheckState
        Vm.IsNetProceeds = chkIsNetProceeds.CheckState
        Vm.IsCollectibles = chkIsCollectibles.CheckState
        Vm.IsQof = chkIsQOF.CheckState
        Vm.IsFatca = chkIsFATCA.CheckState


    End Sub

    ''' <summary>
    ''' Loads payer and recipient details from the first rows of DtFiler and DtTax into Vm and the
    ''' read-only boxes; DtFiler and DtTax must already hold their rows, and each table is skipped
    ''' when empty.
    ''' </summary>
    Private Sub FillData()
        ' Creates the recipient view model on first use so every later assignment has an object to
        ' write to.
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm()
        End If

        ' When DtFiler has no rows the filer fields in Vm and on screen keep whatever they held.
        If DtFiler.Rows.Count > 0 Then

            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            End If
            ' The tax ID is held encrypted in the table; Vm and txtFederalNum receive the
            ' decrypted text.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = LanraNix.Utilities.DataEncryption.Decrypt(DtFiler.Rows(0)("TaxId").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = DtFiler.Rows(0)("EntityName2").ToString()
            txtFederalNum.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The names are joined with a space, so an empty EntityName2 leaves a trailing space.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 + " " + Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = DtFiler.Rows(0)("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = DtFiler.Rows(0)("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.City = DtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = DtFiler.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = DtFiler.Rows(0)("AddressPostalCode").ToString()
            ' The comparison is case-insensitive, and an empty country code also counts as non-US.
            ' For "CA" with city "Toronto", province "ON", postal "M5V 2T6" the line reads
            ' "Toronto, ON, M5V 2T6, " plus the name from GetCountryName; a US address gives
            ' "Austin, TX 78701".
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                Dim sCntry As String = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode)
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City + ", " + Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince + ", " + Vm.CurrRecipientVm.ParentFilerVm.PostalCode + sCntry
            Else
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City + ", " + Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince + " " + Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            End If

            ' Creates the phone object if it is missing, so the number can be written.
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = DtFiler.Rows(0)("Phone").ToString
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = DtFiler.Rows(0)("CompContactName").ToString
            Vm.CurrRecipientVm.ParentFilerVm.Id = DtFiler.Rows(0)("filerId").ToString()
        End If

        If DtTax.Rows.Count > 0 Then
            ' ParentCompany and EntityName2 are both taken from the EntityName2 column, and that
            ' value is what txtCompanyName shows.
            Vm.CurrRecipientVm.ParentCompany = DtTax.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.EntityName2 = DtTax.Rows(0)("EntityName2").ToString()

            txtCompanyName.Text = Vm.CurrRecipientVm.ParentCompany
            Vm.CurrRecipientVm.TaxId = LanraNix.Utilities.DataEncryption.Decrypt(DtTax.Rows(0)("TaxId").ToString)
            txtTaxpayerNo.Text = Vm.CurrRecipientVm.TaxId

            Vm.CurrRecipientVm.PersonNameFirst = DtTax.Rows(0)("PersNameFirst").ToString()
            txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst.ToString()

            Vm.CurrRecipientVm.PersonNameMiddle = DtTax.Rows(0)("PersNameMiddle").ToString()
            txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle.ToString()
            Vm.CurrRecipientVm.PersonNameLast = DtTax.Rows(0)("PersNameLast").ToString()
            txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast.ToString()
            Vm.CurrRecipientVm.PersonNameSuffix = DtTax.Rows(0)("PersNameSuffix").ToString()
            txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix.ToString()
            Vm.CurrRecipientVm.AddressLine1 = DtTax.Rows(0)("AddressStreetLine1").ToString()
            txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.AddressLine1.ToString()

            Vm.CurrRecipientVm.AddressLine2 = DtTax.Rows(0)("AddressStreetLine2").ToString()
            txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.AddressLine2.ToString()

            Vm.CurrRecipientVm.City = DtTax.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.StateOrProvince = DtTax.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.CountryCode = DtTax.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.PostalCode = DtTax.Rows(0)("AddressPostalCode").ToString()
            Vm.CurrRecipientVm.CountryCode = DtTax.Rows(0)("AddressCountryCode").ToString()

            ' The recipient line is built from the raw row, not from Vm. Only the city is trimmed,
            ' so trailing spaces in state or postal values reach the text.
            If UCase(DtTax.Rows(0)("AddressCountryCode").ToString()) <> "US" Then
                Dim sCntry As String = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.CountryCode)
                txtRecipientAddressCityStateZip.Text = DtTax.Rows(0)("AddressCity").ToString().Trim & ", " & DtTax.Rows(0)("AddressStateOrProvince").ToString() & ", " & DtTax.Rows(0)("AddressPostalCode").ToString() + sCntry
            Else
                txtRecipientAddressCityStateZip.Text = DtTax.Rows(0)("AddressCity").ToString().Trim & ", " & DtTax.Rows(0)("AddressStateOrProvince").ToString() & " " & DtTax.Rows(0)("AddressPostalCode").ToString()
            End If
            ' Removes every space-comma pair, comma included. For example, "Austin, TX , 78701"
            ' (state "TX ") becomes "Austin, TX 78701".
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")

            Vm.RecipientId = DtTax.Rows(0)("RecipientId").ToString()
            Vm.CurrRecipientVm.Id = DtTax.Rows(0)("Id").ToString()

            Vm.CurrRecipientVm.Phone.Number = DtTax.Rows(0)("Phone").ToString
            ' Looks up the recipient's state. The filer id from DtFiler is used when that table
            ' has rows; otherwise _payerId is used.
            Dim dtState As DataTable = (New StateCodeVm).GetStateByStateCode(DtTax.Rows(0)("AddressStateOrProvince").ToString().Trim, If(DtFiler.Rows.Count > 0, DtFiler.Rows(0)("filerId").ToString, _payerId.ToString))
            ' Auto-fills state slot 1 only when it is blank, the lookup found the state and the
            ' address is in the US, so a state the user typed is never overwritten.
            If (txtState1.Text.Trim = "" AndAlso dtState.Rows.Count > 0) AndAlso DtTax.Rows(0)("AddressCountryCode").ToString().ToUpper().Trim = "US" Then
                txtState1.Text = DtTax.Rows(0)("AddressStateOrProvince").ToString().ToUpper().Trim
                txtStateIdNo1.Text = dtState.Rows(0)("StateID").ToString().Trim
            End If
            ' The account number box is always overwritten with ControlId, even if the user had
            ' typed a value.
            txtAccountNumber.Text = DtTax.Rows(0)("ControlId").ToString
        End If
    End Sub



    ''' <summary>
    ''' Runs the lookup on every key release, so the ID appears once the typed text matches a state
    ''' code. With no match the ID box keeps its previous value.
    ''' </summary>
    Private Sub txtState1_KeyUp(sender As Object, e As KeyEventArgs) Handles txtState1.KeyUp
        Dim oStateCodeVm As StateCodeVm = New StateCodeVm()
        If oStateCodeVm.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count > 0 Then
            Me.txtStateIdNo1.Text = oStateCodeVm.GetStateByStateCode(txtState1.Text, _payerId).Rows(0)("StateID").ToString().Trim
        End If
    End Sub

    ''' <summary>
    ''' Same lookup as slot 1, filling the second state ID box.
    ''' </summary>
    Private Sub txtState2_KeyUp(sender As Object, e As KeyEventArgs) Handles txtState2.KeyUp
        Dim oStateCodeVm As StateCodeVm = New StateCodeVm()
        If oStateCodeVm.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count > 0 Then
            Me.txtStateIdNo2.Text = oStateCodeVm.GetStateByStateCode(txtState2.Text, _payerId).Rows(0)("StateID").ToString().Trim
        End If
    End Sub

#Region "Public Methods"
    ''' <summary>
    ''' Clear the screen and disable
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ResetWithoutRecipient()
        ' Disables the control first, then clears it. BChange is set last so it ends False
        ' whatever the clearing steps did to it.
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        BChange = False
    End Sub

#End Region
#Region "Private Methods"

    ''' <summary>
    ''' Blanks only the payer and recipient display boxes. Vm and the amount, state and checkbox
    ''' controls are left as they are.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()
        txtFilerName.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerPhone.Text = String.Empty
        txtFederalNum.Text = String.Empty
        txtCompanyName.Text = String.Empty
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtTaxpayerNo.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty
    End Sub

#End Region

End Class
