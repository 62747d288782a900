' Fills and clears a Windows Forms user control for a 1099-PATR record by copying data from the
' first rows of the shared tables BaseIrsFormVm.DtFiler and BaseIrsFormVm.DtTax into both the view
' model (Vm.CurrRecipientVm and its ParentFilerVm) and the on-screen text boxes. FillData loads
' payer and recipient identity and address, and FillTaxData loads the amount boxes and check
' boxes. The reset methods clear those same controls, and BChange records whether the user has
' edited anything since the last load or reset. The amount boxes share handlers that restrict
' typed keys and reformat the value when focus leaves.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities

Partial Public Class IrsForm1099PatrUc
    Inherits System.Windows.Forms.UserControl

#Region "Methods"

    Private Sub FillData()

        ' Creates the recipient view model on first use so that every later assignment in this
        ' method has an object to write into.
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm
        End If
        ' Only row 0 of the filer table is read, and the whole payer block is skipped when the
        ' table is empty.
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            End If

            ' The tax ID is kept encrypted in the table and is decrypted here before it goes to
            ' the view model and the text box.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()

            txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two entity names are joined with a single space, so an empty EntityName2 leaves
            ' a trailing space in the displayed name.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2

            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1

            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2

            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()

            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()

            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()

            Dim strCountry As String = ""
            ' UCase makes the check case-insensitive, so "us" also counts as domestic.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                strCountry = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) & ", "
            Else
                strCountry = " "
            End If
            ' A non-US address reads "City, ST, CountryName, Postal" because strCountry carries
            ' commas on both sides; a US address reads "City, ST 12345".
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & strCountry & Vm.CurrRecipientVm.ParentFilerVm.PostalCode

            ' The phone object is created on demand before its Number is set.
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number

            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.Id = BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString()
        End If
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' ParentCompany and EntityName2 are both taken from the tax row's EntityName2 column.
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            txtCompanyName.Text = Vm.CurrRecipientVm.ParentCompany

            Vm.CurrRecipientVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0)("TaxId").ToString())
            txtFederalNum.Text = Vm.CurrRecipientVm.TaxId

            Vm.CurrRecipientVm.PersonNameFirst = BaseIrsFormVm.DtTax.Rows(0)("PersNameFirst").ToString()
            txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst.ToString()

            Vm.CurrRecipientVm.PersonNameMiddle = BaseIrsFormVm.DtTax.Rows(0)("PersNameMiddle").ToString()
            txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle.ToString()

            Vm.CurrRecipientVm.PersonNameLast = BaseIrsFormVm.DtTax.Rows(0)("PersNameLast").ToString()
            txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast.ToString()

            Vm.CurrRecipientVm.PersonNameSuffix = BaseIrsFormVm.DtTax.Rows(0)("PersNameSuffix").ToString()
            txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix.ToString()

            Vm.CurrRecipientVm.AddressLine1 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine1").ToString()
            txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.AddressLine1.ToString()

            Vm.CurrRecipientVm.AddressLine2 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine2").ToString()
            txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.AddressLine2.ToString()

            Vm.CurrRecipientVm.City = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.StateOrProvince = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.PostalCode = BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()

            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()
            ' Non-US recipient addresses put the country name last, after the postal code, which
            ' differs from the payer layout above.
            If UCase(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()) <> "US" Then
                Dim strCountry As String = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.CountryCode)
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString() & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString() & strCountry
            Else
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString() & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() & " " & BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()
            End If

            ' Removes every " ," left by an empty field. For example, a blank state in "Town, ,
            ' 123, Country" becomes "Town, 123, Country".
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")

            Vm.RecipientId = BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString()
            Vm.CurrRecipientVm.Id = BaseIrsFormVm.DtTax.Rows(0)("Id").ToString()
            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0)("Phone").ToString()

            ' The account number is taken from ControlId only when the box is empty, so a value
            ' already in the box (for example one set by FillTaxData) is kept.
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlId").ToString()
        End If

        ' Shows the last two digits of the tax year, so 2023 becomes "23"; Substring needs the
        ' year text to have at least four characters.
        txtYear.Text = BaseVm.SoftwareTaxYear.ToString().Substring(2, 2)
    End Sub

    ''' <summary>
    ''' Formats a stored amount for display. Blank or whitespace input returns an empty string, and
    ''' otherwise commas are removed before CDec parses the value. For example, "1234.5" becomes
    ''' "1,234.50" and "0" becomes "0.00", and text that is not numeric makes CDec throw.
    ''' </summary>
    Public Function GetNumEmpty(dbDataNum As String) As String
        If String.IsNullOrEmpty(dbDataNum.Trim) Then
            Return ""
        Else
            dbDataNum = Replace(dbDataNum, ",", String.Empty)
            Return CDec(dbDataNum).ToString("#,###,###,##0.00")
        End If
    End Function
    ''' <summary>
    ''' Puts the control into its no-recipient state by disabling it and clearing every field.
    ''' BChange is cleared after the field resets, so text changes raised while clearing do not
    ''' count as user edits.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        BChange = False
        txtYear.Text = String.Empty
    End Sub
    ''' <summary>
    ''' Clears only the displayed payer and recipient boxes, while the view model objects keep their
    ''' values.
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
    ''' Also unchecks Corrected, clears the account number and empties Vm.TransId, and it disables
    ''' Void until FillTaxData finds a tax row.
    ''' </summary>
    Private Sub ResetTaxData()
        chkIsCorrected.CheckState = CheckState.Unchecked
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        chkIsCoop.CheckState = CheckState.Unchecked
        txtAmtPatronage.Text = String.Empty
        txtAmtNonPatronage.Text = String.Empty
        txtAmtPerUnit.Text = String.Empty
        txtAmtFederalTax.Text = String.Empty
        txtAmtNonqualified.Text = String.Empty
        txtAmtRedemption.Text = String.Empty
        txtAmtDomestic.Text = String.Empty
        txtQualifiedPayments.Text = String.Empty
        txtAmtInvestment.Text = String.Empty
        txtAmtWorkCredit.Text = String.Empty
        txtAmtAdjustment.Text = String.Empty
        txtAmtOtherCredits.Text = String.Empty
        txtOtherCredits.Text = String.Empty
        txtAccountNumber.Text = String.Empty
        chkIsSecondTaxIdNotice.CheckState = CheckState.Unchecked
        Vm.TransId = String.Empty
    End Sub
    ''' <summary>
    ''' Works like ResetTaxData but keeps the Corrected check, the account number and Vm.TransId, so
    ''' a correction can reuse them while the amounts are re-entered.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        chkIsCoop.CheckState = CheckState.Unchecked
        txtAmtPatronage.Text = String.Empty
        txtAmtNonPatronage.Text = String.Empty
        txtAmtPerUnit.Text = String.Empty
        txtAmtFederalTax.Text = String.Empty
        txtAmtNonqualified.Text = String.Empty
        txtAmtRedemption.Text = String.Empty
        txtAmtDomestic.Text = String.Empty
        txtQualifiedPayments.Text = String.Empty
        txtAmtInvestment.Text = String.Empty
        txtAmtWorkCredit.Text = String.Empty
        txtAmtAdjustment.Text = String.Empty
        txtAmtOtherCredits.Text = String.Empty
        txtOtherCredits.Text = String.Empty
        chkIsSecondTaxIdNotice.CheckState = CheckState.Unchecked
    End Sub
    ''' <summary>
    ''' Builds the instruction file path from the application folder, Vm.StrFolder and the file
    ''' name, and opens it through WebApiCall.OpenSite, then restores the default cursor.
    ''' </summary>
    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        WebApiCall.OpenSite(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.F1099PatrInstruction)
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Shared handler for editable text boxes that marks the form as changed; it is attached
    ''' outside this method because it has no Handles clause.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub
    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub
    ''' <summary>
    ''' Blocks every key except numeric characters, backspace (code 8) and the period, so commas
    ''' cannot be typed and are added only by formatting.
    ''' </summary>
    Private Sub AmtBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Char.IsNumber(e.KeyChar) AndAlso Asc(e.KeyChar) <> 8 AndAlso e.KeyChar <> "."c Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs when focus leaves an amount box. It strips the grouping commas and sends the text to
    ''' ValidationList.FormatNumber, passing whether the Corrected box is checked.
    ''' </summary>
    Private Sub AmtBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim txt As TextBox = DirectCast(sender, TextBox)
        Dim amtString As String = txt.Text
        ' Sets the box's maximum length to 16 characters each time focus leaves it.
        txt.MaxLength = 16
        amtString = Replace(amtString, ",", String.Empty)

        If chkIsCorrected.Checked = True Then
            txt.Text = ValidationList.FormatNumber(amtString, True)
        Else
            txt.Text = ValidationList.FormatNumber(amtString, False)
        End If
    End Sub

    ''' <summary>
    ''' Loads amounts and flags from tax row 0, and Void becomes selectable only when such a row
    ''' exists. Each amount goes through GetNumEmpty, so empty columns show as blank boxes instead
    ''' of 0.00.
    ''' </summary>
    Private Sub FillTaxData()
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            chkIsVoid.Enabled = True

            ' The column value is used directly as the If condition, so it must convert to
            ' Boolean.
            chkIsCorrected.CheckState = If(BaseIrsFormVm.DtTax.Rows(0)("IsCorrected"), CheckState.Checked, CheckState.Unchecked)

            Vm.RecipientId = BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString()
            ' TransId is loaded from the ClientId column, and ResetTaxData clears it again.
            Vm.TransId = BaseIrsFormVm.DtTax.Rows(0)("ClientId").ToString()
            txtAmtPatronage.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtPatronage").ToString())
            txtAmtNonPatronage.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtNonPatronage").ToString())
            txtAmtPerUnit.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtPerUnit").ToString())
            txtAmtFederalTax.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtFederalTax").ToString())
            txtAmtNonqualified.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtNonqualified").ToString())
            txtAmtRedemption.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtRedemption").ToString())
            txtAmtDomestic.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtDomestic").ToString())
            txtQualifiedPayments.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtQualifiedPayment").ToString())
            txtAmtInvestment.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtInvestment").ToString())
            txtAmtWorkCredit.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtWorkCredit").ToString())
            txtAmtAdjustment.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtAdjustment").ToString())
            txtAmtOtherCredits.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtOtherCredits").ToString())
            ' Other-credits text is trimmed and then passed to StringUtil.GetLeft with a length of
            ' 15.
            txtOtherCredits.Text = StringUtil.GetLeft(BaseIrsFormVm.DtTax.Rows(0)("OtherCredits").ToString().Trim(), 15)
            chkIsCoop.CheckState = If(BaseIrsFormVm.DtTax.Rows(0)("IsCoop"), CheckState.Checked, CheckState.Unchecked)
            chkIsVoid.CheckState = If(BaseIrsFormVm.DtTax.Rows(0)("IsVoid"), CheckState.Checked, CheckState.Unchecked)
            txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("AccountNumber").ToString()
            chkIsSecondTaxIdNotice.CheckState = If(BaseIrsFormVm.DtTax.Rows(0)("IsSecondTaxIdNoticed"), CheckState.Checked, CheckState.Unchecked)
        End If
        ' The year is set even when there is no tax row, using the same two-digit form as
        ' FillData.
        txtYear.Text = BaseVm.SoftwareTaxYear.ToString().Substring(2, 2)
    End Sub

#End Region

End Class
