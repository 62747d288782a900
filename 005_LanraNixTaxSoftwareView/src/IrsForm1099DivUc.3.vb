' Loads, clears and reformats the fields of a dividend-form entry control. FillData copies only
' row 0 of the shared filer table and row 0 of the shared tax table into the current recipient
' view model, then shows those values in the text boxes. Along the way it decrypts tax IDs and
' builds the city/state/zip lines, and fills the state ID and account number only when those boxes
' are empty. The reset methods blank the boxes, and ResetWithoutRecipient also disables the
' control and clears the BChange edit flag. The change handlers set BChange, and AmtBox_Leave
' reformats an amount box when focus leaves it.
Imports System.Windows.Forms

Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities


Partial Public Class IrsForm1099DivUc
    Inherits System.Windows.Forms.UserControl

    Private Sub FillData()
        ' A recipient view model is created when none exists, so the property assignments below
        ' never hit Nothing.
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm()
        End If

        ' The filer block reads only row 0 of DtFiler; when the table is empty, the filer fields
        ' and boxes keep whatever they held before.
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            End If

            ': v22v 426
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()
            txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two entity names are joined with one space, so an empty EntityName2 leaves a
            ' trailing space, e.g. "Acme" & " " & "" gives "Acme ".
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            '^: ^22^ 426

            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()
            ': v21a 375
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                ' Any code other than "US" in either case takes this branch, including an empty
                ' code, and the country name from GetCountryName is appended after the postal
                ' code.
                Dim strCountryName As String = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode)
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & ", " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode & strCountryName
            Else
                ' US layout puts a comma after the city and a space before the postal code, e.g.
                ' "Austin, TX 78701".
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & " " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            End If
            '^: ^21a^ 375

            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            ' Phone was created on the line above when missing, so Number can be set here.
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString()
            ' CInt on the text of filerId throws InvalidCastException when the value is empty or
            ' not numeric.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString())

        End If

        ' Everything in this block comes from the first tax row only. The state lookup below also
        ' reads DtFiler row 0, so it runs only when a filer row exists.
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' ParentCompany and EntityName2 both come from the tax row's EntityName2 column, and
            ' the company box shows that value.
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            txtCompanyName.Text = Vm.CurrRecipientVm.ParentCompany

            ': v22a 435
            Vm.CurrRecipientVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0)("TaxId").ToString())
            ' The tax ID was decrypted from the tax row just above before being shown here.
            txtFederalNum.Text = Vm.CurrRecipientVm.TaxId
            '^: ^22a^ 435


            ': v22v 426
            Vm.CurrRecipientVm.PersonNameFirst = BaseIrsFormVm.DtTax.Rows(0)("PersNameFirst").ToString()
            txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst.ToString()
            Vm.CurrRecipientVm.PersonNameMiddle = BaseIrsFormVm.DtTax.Rows(0)("PersNameMiddle").ToString()
            txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle.ToString()
            Vm.CurrRecipientVm.PersonNameLast = BaseIrsFormVm.DtTax.Rows(0)("PersNameLast").ToString()
            txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast.ToString()
            Vm.CurrRecipientVm.PersonNameSuffix = BaseIrsFormVm.DtTax.Rows(0)("PersNameSuffix").ToString()
            txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix.ToString()
            '^: ^22v^ 426

            Vm.CurrRecipientVm.AddressLine1 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine1").ToString()
            txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.AddressLine1.ToString()
            Vm.CurrRecipientVm.AddressLine2 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine2").ToString()
            txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.AddressLine2.ToString()
            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.City = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.StateOrProvince = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.PostalCode = BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()
            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()
            ': v21a 375
            Dim strCountryName As String

            ' The country test reads the raw row value, so as with the filer, an empty or non-"US"
            ' code gets the country-name suffix.
            If UCase(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()) <> "US" Then
                ': v22a 435
                strCountryName = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.CountryCode)
                '^: ^22a^ 435
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString().Trim() & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString() & strCountryName
            Else
                ' Only the city is trimmed here; state and postal code are used exactly as stored.
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString().Trim() & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() & " " & BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()
            End If
            ' Removing " ," cleans up blank parts: a foreign address with city "Toronto", state
            ' "ON", an empty postal code and country name N first becomes "Toronto, ON, , N" and
            ' then "Toronto, ON, N".
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")
            '^: ^21a^ 375

            ': v21a 390
            Vm.RecipientId = CInt(BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString())
            '^: ^21a^ 390

            ': v22v 406
            Vm.CurrRecipientVm.Id = CInt(BaseIrsFormVm.DtTax.Rows(0)("Id").ToString())
            '^: ^22v^ 406
            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0)("Phone").ToString()

            '' PP-3376 Begin changes
            Dim dtState = If(BaseIrsFormVm.DtFiler.Rows.Count > 0, New StateCodeVm().GetStateByStateCode(BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString().Trim(), CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString())), Nothing)

            ' dtState is Nothing when there is no filer row. The state and its ID are filled only
            ' when the first state box is blank, the lookup returned rows and the recipient
            ' country is US, so a state already in the box is kept.
            If txtState1.Text.Trim() = "" AndAlso dtState IsNot Nothing AndAlso dtState.Rows.Count > 0 AndAlso
                BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString().ToUpper().Trim() = "US" Then

                ' The state code is upper-cased and trimmed, and the state ID comes from the first
                ' row the lookup returned.
                txtState1.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString().ToUpper().Trim()
                txtStateIDNo1.Text = dtState.Rows(0)("StateID").ToString().Trim()
            End If
            '' PP-3376 end changes

            'Show correct account number
            ': v23e 09/02/2023
            'PP-1548 Account number starts with 0 become empty in edit form
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then
                ' The account number is taken from ControlId only when the box is empty, so a
                ' value already in the box is not replaced.
                txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlId").ToString()
            End If
            '^: ^23e^ 09/02/2023
        End If

        ' The year box is set on every call, even when both tables are empty.
        txtYear.Text = BaseVm.SoftwareTaxYear.ToString()

    End Sub

    ''' <summary>
    ''' The control is disabled first, then every box is cleared.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        ' Clearing text can raise TextChanged, and if TextBox_TextChanged is attached it sets
        ' BChange, so the flag is reset only after both reset calls.
        BChange = False
        ': v23c
        txtYear.Text = String.Empty
        '^: ^23c^
    End Sub
    ''' <summary>
    ''' Only the payer and recipient display boxes are cleared; the view model keeps its values.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()
        txtFilerName.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerPhone.Text = String.Empty
        ': v22v 429
        txtCompanyName.Text = String.Empty
        ': v22a 435
        txtTaxpayerNo.Text = String.Empty
        '^: ^22a^ 435
        '^: ^22v^ 429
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
    ''' Unlike ResetTaxDataForCorrection, this also unchecks the corrected box, clears the account
    ''' number and empties Vm.TransId.
    ''' </summary>
    Private Sub ResetTaxData()
        chkIsCorrected.CheckState = CheckState.Unchecked
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtAccountNumber.Text = String.Empty
        txtAmtTotalDividends.Text = String.Empty
        txtAmtQualifiedDividends.Text = String.Empty
        txtAmtTotalCapital.Text = String.Empty
        txtAmtSec1250Gain.Text = String.Empty
        txtAmtSec1202Gain.Text = String.Empty
        txtAmtCollectibles.Text = String.Empty
        txt897Ordinary.Text = String.Empty
        txt897Capital.Text = String.Empty
        txtAmtForeignTax.Text = String.Empty
        txtAmtNonDividend.Text = String.Empty
        txtAmtFederalTax.Text = String.Empty
        txtSection199A.Text = String.Empty
        txtAmtExpenses.Text = String.Empty
        txtAmtForeignTax.Text = String.Empty
        txtCountryPossession.Text = String.Empty
        txtAmtCashLiquidation.Text = String.Empty
        txtAmtNonCashLiquidation.Text = String.Empty
        txtAmtExemptInterest.Text = String.Empty
        txtAmtBondInterest.Text = String.Empty
        txtState1.Text = String.Empty
        txtState2.Text = String.Empty
        txtStateIDNo1.Text = String.Empty
        txtStateIDNo2.Text = String.Empty
        txtStateTaxWithheld1.Text = String.Empty
        txtStateTaxWithheld2.Text = String.Empty
        chkIsFatcaFilingRequirement.CheckState = CheckState.Unchecked
        chkIsSecondTaxIdNotice.CheckState = CheckState.Unchecked
        Vm.TransId = String.Empty
    End Sub

    ''' <summary>
    ''' Keeps the corrected check box, the account number and Vm.TransId, so a correction can be
    ''' entered against the same record with fresh amounts.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtAmtTotalDividends.Text = String.Empty
        txtAmtQualifiedDividends.Text = String.Empty
        txtAmtTotalCapital.Text = String.Empty
        txtAmtSec1250Gain.Text = String.Empty
        txtAmtSec1202Gain.Text = String.Empty
        txtAmtCollectibles.Text = String.Empty
        txt897Ordinary.Text = String.Empty
        txt897Capital.Text = String.Empty
        txtAmtForeignTax.Text = String.Empty
        txtAmtNonDividend.Text = String.Empty
        txtAmtFederalTax.Text = String.Empty
        txtSection199A.Text = String.Empty
        txtAmtExpenses.Text = String.Empty
        txtAmtForeignTax.Text = String.Empty
        txtCountryPossession.Text = String.Empty
        txtAmtCashLiquidation.Text = String.Empty
        txtAmtNonCashLiquidation.Text = String.Empty
        txtAmtExemptInterest.Text = String.Empty
        txtAmtBondInterest.Text = String.Empty
        txtState1.Text = String.Empty
        txtState2.Text = String.Empty
        txtStateIDNo1.Text = String.Empty
        txtStateIDNo2.Text = String.Empty
        txtStateTaxWithheld1.Text = String.Empty
        txtStateTaxWithheld2.Text = String.Empty
        chkIsFatcaFilingRequirement.CheckState = CheckState.Unchecked
        chkIsSecondTaxIdNotice.CheckState = CheckState.Unchecked
    End Sub

    ''' <summary>
    ''' The instruction file path is the application folder, Vm.StrFolder and Vm.F1099DivInstruction
    ''' joined with backslashes, and the cursor is set back to the default afterwards.
    ''' </summary>
    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        ': v23a 04/11/2023
        'PP-1252 Open site through URL
        WebApiCall.OpenSite(My.Application.Info.DirectoryPath + "\" + Vm.StrFolder + "\" + Vm.F1099DivInstruction)
        '^: ^23a^ 04/11/2023
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Any text edit marks the form as changed through BChange.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub
    ''' <summary>
    ''' Any check-box change marks the form as changed, the same way as text edits.
    ''' </summary>
    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        Dim txt As TextBox
        ' The implicit conversion throws InvalidCastException if the handler is attached to
        ' anything other than a TextBox.
        txt = sender
        Dim nval As String
        nval = txt.Text
        'PP-843 Handle amount starts with zero
        ': v21b 
        txt.MaxLength = 16
        ' Commas are stripped before formatting, so "1,234.50" reaches FormatNumber as "1234.50".
        nval = Replace(nval, ",", String.Empty)
        ' The second FormatNumber argument follows the corrected check box, so the same input can
        ' be formatted differently on a corrected form.
        If chkIsCorrected.Checked = True Then
            txt.Text = ValidationList.FormatNumber(nval, True)
        Else
            txt.Text = ValidationList.FormatNumber(nval, False)
        End If
        '^: ^21b^
    End Sub
End Class
