' Fills and clears a Windows Forms user control for a 1098 tax form from data tables shared
' through BaseIrsFormVm. FillData reads only the first row of DtFiler for the filer and the first
' row of DtTax for the recipient, stores the values in Vm.CurrRecipientVm and its ParentFilerVm,
' and mirrors them into the text boxes. FillTaxData reads the same DtTax row for check boxes,
' amounts and dates. The change handlers set the BChange flag, the amount handlers filter
' keystrokes and reformat on leave, and the reset routines blank the fields before the next record
' or a correction.
Imports System.Data.Common
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1098Uc
    Inherits UserControl

#Region "Data functions"

    ''' <summary>
    ''' Creates the recipient view model if none exists, so the assignments below always have a
    ''' target; when a table has no rows, that table's fields keep whatever they already held.
    ''' </summary>
    Private Sub FillData()
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm
        End If

        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            End If

            ' The filer tax id is held encrypted in the table and is decrypted before it is stored
            ' and displayed.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString
            txtFederalNum.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined with a single space, so an empty EntityName2 leaves a
            ' trailing space in the box.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2   'WFA68011

            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1

            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2

            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString  'WFA68011

            ' The country check ignores case. A non-US address joins every part with commas and
            ' appends the looked-up country name, giving "City, ST, Postal, Country". A US address
            ' puts only a space before the postal code, e.g. "Austin, TX 78701".
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then  'WFA68011
                Dim strCountry As String = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) 'WFA68011

                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & ", " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode & strCountry 'WFA68011 'WFA68142 
            Else
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & " " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode 'WFA68011
            End If

            ' Creates the phone object before its number is assigned, so a filer without one
            ' doesn't fail here.
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString  '//WFA68011
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number  '//WFA68011

            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString
            Vm.CurrRecipientVm.ParentFilerVm.Id = BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString()

        End If

        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then  'WFA68011
            ' ParentCompany and the recipient's EntityName2 both come from the same EntityName2
            ' column. ParentCompany is what the company box shows.
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString   'WFA68011
            txtCompanyName.Text = Vm.CurrRecipientVm.ParentCompany.ToString

            ' As with the filer, the recipient tax id is decrypted before display.
            Vm.CurrRecipientVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0)("TaxId").ToString)
            txtTaxpayerNo.Text = Vm.CurrRecipientVm.TaxId

            Vm.CurrRecipientVm.PersonNameFirst = BaseIrsFormVm.DtTax.Rows(0)("PersNameFirst").ToString    'WFA68011
            txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst.ToString    'WFA68011

            Vm.CurrRecipientVm.PersonNameMiddle = BaseIrsFormVm.DtTax.Rows(0)("PersNameMiddle").ToString    'WFA68011
            txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle.ToString    'WFA68011

            Vm.CurrRecipientVm.PersonNameLast = BaseIrsFormVm.DtTax.Rows(0)("PersNameLast").ToString    'WFA68011
            txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast.ToString  'WFA68011

            Vm.CurrRecipientVm.PersonNameSuffix = BaseIrsFormVm.DtTax.Rows(0)("PersNameSuffix").ToString    'WFA68011
            txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix.ToString  'WFA68011

            Vm.CurrRecipientVm.AddressLine1 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine1").ToString  'WFA68011
            txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.AddressLine1.ToString    'WFA68011

            Vm.CurrRecipientVm.AddressLine2 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine2").ToString  'WFA68011
            txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.AddressLine2.ToString    'WFA68011

            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString ' WFA68011
            Vm.CurrRecipientVm.City = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString  ' WFA68011
            Vm.CurrRecipientVm.StateOrProvince = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString    'WFA68011
            Vm.CurrRecipientVm.PostalCode = BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString  'WFA68011
            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString ' WFA68011

            ' This display line is built straight from the row, not from the view model, and only
            ' the city is trimmed.
            If UCase(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString) <> "US" Then
                Dim strCountry As String = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.CountryCode)
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString.Trim & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString & strCountry
            Else
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString.Trim & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString & " " & BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString
            End If

            ' Removes only the first " ," in the text. For a non-US address with an empty state,
            ' "Toronto, , M5V, Canada" becomes "Toronto, M5V, Canada".
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "", 1)

            ' The recipient id is taken from RecipientId, while the recipient view model's own Id
            ' comes from the separate Id column.
            Vm.RecipientId = BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString()    'WFA68011
            Vm.CurrRecipientVm.Id = BaseIrsFormVm.DtTax.Rows(0)("Id").ToString()  'WFA43026  'WFA68011
            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0)("Phone").ToString() 'WFA68011

            ' ControlId fills the account number only when the box is empty, so a value already
            ' loaded or typed is kept.
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then 'WFA33473
                txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlId").ToString() 'WFA33473
            End If
        End If

        ' Shows the last two digits of the tax year, e.g. 2023 gives "23". Substring(2, 2) needs
        ' the year text to have at least four characters.
        txtYear.Text = BaseVm.SoftwareTaxYear.ToString.Substring(2, 2)
    End Sub
#End Region

#Region "Reset"
    ''' <summary>
    ''' Disables the control and blanks every field when no recipient is selected. BChange is
    ''' cleared after both resets, so any flag the change handlers raise while the boxes are emptied
    ''' is discarded.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        BChange = False
        txtYear.Text = String.Empty 'WFA33982
    End Sub


    ''' <summary>
    ''' Clears only the on-screen filer and recipient boxes. The view-model values filled by
    ''' FillData are left untouched.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()
        txtFilerName.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerPhone.Text = String.Empty
        txtFederalNum.Text = String.Empty
        txtCompanyName.Text = String.Empty
        txtRecipientNameFirst.Text = String.Empty  'WFA36503
        txtRecipientNameMiddleInitial.Text = String.Empty  'WFA36503
        txtRecipientNameLast.Text = String.Empty  'WFA36503
        txtRecipientNameSuffix.Text = String.Empty  'WFA36503
        txtTaxpayerNo.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty
        txtYear.Text = String.Empty
    End Sub


    ''' <summary>
    ''' Full reset of the tax fields, including the corrected check box, the account number and
    ''' Vm.TransId. The void box stays disabled until FillTaxData finds a tax row.
    ''' </summary>
    Private Sub ResetTaxData()
        chkIsCorrected.CheckState = CheckState.Unchecked
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtAccountNumber.Text = String.Empty
        chkHasSameAddress.CheckState = CheckState.Unchecked
        txtMortage.Text = String.Empty
        txtOutStandingMor.Text = String.Empty
        dtpOrigination.Text = String.Empty
        txtRefundOverpaid.Text = String.Empty
        txtMortgageIns.Text = String.Empty
        txtPointPaid.Text = String.Empty
        txtPropetyDescription1.Text = String.Empty
        txtPropetyDescription2.Text = String.Empty
        txtPropetyDescription3.Text = String.Empty
        txtPropetyDescription4.Text = String.Empty
        txtMortgagedNum.Text = String.Empty
        txtOther1.Text = String.Empty
        txtOther2.Text = String.Empty
        dtpAcquisition.Text = String.Empty
        Vm.TransId = String.Empty
    End Sub


    ''' <summary>
    ''' Same as ResetTaxData except that it keeps the corrected check box, the account number and
    ''' Vm.TransId, so the record stays identified while its amounts and dates are re-entered.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        chkHasSameAddress.CheckState = CheckState.Unchecked
        txtMortage.Text = String.Empty
        txtOutStandingMor.Text = String.Empty
        dtpOrigination.Text = String.Empty
        txtRefundOverpaid.Text = String.Empty
        txtMortgageIns.Text = String.Empty
        txtPointPaid.Text = String.Empty
        txtPropetyDescription1.Text = String.Empty
        txtPropetyDescription2.Text = String.Empty
        txtPropetyDescription3.Text = String.Empty
        txtPropetyDescription4.Text = String.Empty
        txtMortgagedNum.Text = String.Empty
        txtOther1.Text = String.Empty
        txtOther2.Text = String.Empty
        dtpAcquisition.Text = String.Empty
    End Sub
#End Region

#Region "Fill data"
    ''' <summary>
    ''' Opens the instruction file found under the application directory, in the folder
    ''' Vm.StrFolder, using the file name Vm.F1098Instruction. Afterwards the cursor is set back to
    ''' the default.
    ''' </summary>
    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        WebApiCall.OpenSite(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.F1098Instruction)
        Cursor = Cursors.Default
    End Sub

#End Region

#Region "control changes"
    ''' <summary>
    ''' Marks the form as changed. Nothing here clears the flag except ResetWithoutRecipient.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        BChange = True

    End Sub

    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    ''' <summary>
    ''' On leaving an amount box, commas are removed before formatting, e.g. "1,234.5" is passed as
    ''' "1234.5". The second argument to FormatNumber is True only while the corrected box is
    ''' checked. MaxLength 16 limits only what is typed afterwards.
    ''' </summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        Dim txtBox As TextBox = CType(sender, TextBox)
        Dim sAmount As String = txtBox.Text
        txtBox.MaxLength = 16
        sAmount = Replace(sAmount, ",", String.Empty)

        If chkIsCorrected.Checked Then
            txtBox.Text = ValidationList.FormatNumber(sAmount, True)
        Else
            txtBox.Text = ValidationList.FormatNumber(sAmount, False)
        End If
    End Sub

    ''' <summary>
    ''' Rejects any keystroke that is not a digit, backspace or period. Text pasted into the box
    ''' does not pass through KeyPress, and more than one period can still be typed.
    ''' </summary>
    Private Sub AmtBox_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "."c Then e.Handled = True
    End Sub
#End Region

#Region "Private methods"
    ''' <summary>
    ''' Loads the tax values from DtTax row 0. The void check box is enabled only when such a row
    ''' exists.
    ''' </summary>
    Private Sub FillTaxData()
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            chkIsVoid.Enabled = True
            ' The IsCorrected, IsVoid and IsSameAddress cells are converted to Boolean, so they
            ' must hold values that convert, not DBNull.
            chkIsCorrected.CheckState = If(BaseIrsFormVm.DtTax.Rows(0)("IsCorrected"), CheckState.Checked, CheckState.Unchecked)
            ' RecipientId is converted to Integer, so a blank or non-numeric value raises an
            ' exception here.
            Vm.RecipientId = CType(BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString(), Integer)
            ' TransId is taken from the ClientId column, and ResetTaxData clears it again.
            Vm.TransId = BaseIrsFormVm.DtTax.Rows(0)("ClientId").ToString()
            chkIsVoid.CheckState = If(BaseIrsFormVm.DtTax.Rows(0)("IsVoid"), CheckState.Checked, CheckState.Unchecked)
            chkHasSameAddress.CheckState = If(BaseIrsFormVm.DtTax.Rows(0)("IsSameAddress"), CheckState.Checked, CheckState.Unchecked)
            ' Each amount goes through GetNumEmpty before display, and the same applies to the
            ' other amount boxes below.
            txtMortage.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtMortgageInterest").ToString())
            txtOutStandingMor.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtOutstanding").ToString())
            ' A date is set only when the cell is not empty, so an empty cell leaves the picker's
            ' previous text. A stored value is parsed with CDate and shown as MM/dd/yyyy, e.g.
            ' 2021-03-05 becomes "03/05/2021".
            If (Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("OriginationDate").ToString())) Then
                dtpOrigination.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("OriginationDate").ToString()).ToString("MM/dd/yyyy")
            End If


            txtRefundOverpaid.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtOverPaid").ToString())
            txtMortgageIns.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtInsurance").ToString())
            txtPointPaid.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtPointPaid").ToString())
            txtPropetyDescription1.Text = BaseIrsFormVm.DtTax.Rows(0)("PropertyDesc1").ToString().Trim() 'WFA68083
            txtPropetyDescription2.Text = BaseIrsFormVm.DtTax.Rows(0)("PropertyDesc2").ToString().Trim() 'WFA68083
            txtPropetyDescription3.Text = BaseIrsFormVm.DtTax.Rows(0)("PropertyDesc3").ToString().Trim() 'WFA68083
            txtPropetyDescription4.Text = BaseIrsFormVm.DtTax.Rows(0)("PropertyDesc4").ToString().Trim() 'WFA68083
            txtMortgagedNum.Text = BaseIrsFormVm.DtTax.Rows(0)("NumberOfMortgage").ToString()
            txtOther1.Text = BaseIrsFormVm.DtTax.Rows(0)("Other1").ToString().Trim() 'WFA68083
            txtOther2.Text = BaseIrsFormVm.DtTax.Rows(0)("Other2").ToString().Trim() 'WFA68083
            If (Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("AcquisitionDate").ToString())) Then
                dtpAcquisition.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("AcquisitionDate").ToString()).ToString("MM/dd/yyyy")
            End If
            ' Unlike FillData, this assignment overwrites the account number whether or not the
            ' box already has text.
            txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("AccountNumber").ToString()
            ' Both date pickers are set to black text once a tax row has been loaded.
            dtpOrigination.ForeColor = System.Drawing.Color.Black
            dtpAcquisition.ForeColor = System.Drawing.Color.Black
        End If
        ' The two-digit year is set even when DtTax has no rows.
        txtYear.Text = BaseVm.SoftwareTaxYear.ToString.Substring(2, 2)
    End Sub
#End Region

End Class
