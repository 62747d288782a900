' Copies filer and recipient details from the first rows of two shared data tables into the view
' model and the on-screen boxes, clears those boxes again, and reformats amounts typed by the
' user. FillData reads BaseIrsFormVm.DtFiler and BaseIrsFormVm.DtTax, decrypting each tax ID, and
' builds one-line city, state and postal text that adds a country name for non-US addresses. The
' reset methods empty the fields, and ResetWithoutRecipient also disables the control. The text
' and check handlers set BChange whenever a field changes, and ResetWithoutRecipient clears that
' flag last.
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.ViewModel


Partial Public Class IrsForm5498Uc
    Inherits System.Windows.Forms.UserControl

#Region "Method"

    ''' <summary>
    ''' Only row 0 of each table is read. When a table has no rows, its whole section is skipped and
    ''' those boxes keep their current text. CurrRecipientVm is created first so that every later
    ''' assignment has an object to write to.
    ''' </summary>
    Private Sub FillData()
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm()
        End If
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            End If

            ' The stored TaxId is encrypted, so it is decrypted before it goes into both the view
            ' model and txtTaxpayerNo.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()
            txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined with a single space, so an empty EntityName2 leaves a
            ' trailing space.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 + " " + Vm.CurrRecipientVm.ParentFilerVm.EntityName2

            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1

            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2

            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()

            Dim strCountryCode As String
            ' UCase makes the test case-insensitive, so "us" also counts as domestic. Traced
            ' examples: US gives "Austin, TX 78701"; code "CA" gives "Toronto, ON, <country name>,
            ' M5V", with the country placed between state and postal code.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                strCountryCode = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) & ", "
            Else
                strCountryCode = " "
            End If

            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City + ", " + Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince + strCountryCode + Vm.CurrRecipientVm.ParentFilerVm.PostalCode

            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()

            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number

            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString()
            ' CInt throws if the filerId column is empty or not numeric.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString())
        End If

        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' ParentCompany and EntityName2 both take the EntityName2 column of the tax row.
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
            ' The country test reads the raw column again, not the view model. For a non-US
            ' recipient the country name goes after the postal code, which is the reverse of the
            ' filer line's order.
            If UCase(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()) <> "US" Then
                Dim StrCountry As String = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.CountryCode)
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString() + ", " + BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() + ", " + BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString() & StrCountry
            Else
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString() + ", " + BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() + " " + BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()

            End If

            ' Removing " ," closes the gap an empty state leaves in the non-US form. For example,
            ' "Paris, , 75001, <country name>" becomes "Paris, 75001, <country name>".
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")
            ' Two different IDs are read: RecipientId goes to the form's view model and Id goes to
            ' the recipient. CInt throws on an empty or non-numeric value.
            Vm.RecipientId = CInt(BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString())
            Vm.CurrRecipientVm.Id = CInt(BaseIrsFormVm.DtTax.Rows(0)("Id").ToString())

            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0)("Phone").ToString()

            ' ControlId fills the account box only when the box is empty, so any value already
            ' entered is kept.
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then
                txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlId").ToString()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns "" for blank or all-whitespace input. Otherwise it strips commas and formats the
    ''' value with grouping and two decimals. For example, "1234567.5" gives "1,234,567.50" and "0"
    ''' gives "0.00". Non-numeric text makes CDec throw.
    ''' </summary>
    Public Function GetNumEmpty(dbDataNum As String) As String
        If String.IsNullOrEmpty(dbDataNum.Trim) Then
            GetNumEmpty = ""
        Else
            dbDataNum = Replace(dbDataNum, ",", String.Empty)
            GetNumEmpty = CDec(dbDataNum).ToString("#,###,###,##0.00")
        End If
    End Function
    ''' <summary>
    ''' Clearing boxes can raise the change handlers, which set BChange. Resetting BChange after
    ''' both clears stops the emptied form from counting as edited.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        BChange = False
    End Sub
    ''' <summary>
    ''' Clears only the displayed text. The view model's filer and recipient objects are left
    ''' untouched.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()

        txtFilerName.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerPhone.Text = String.Empty

        txtTaxpayerNo.Text = String.Empty
        txtCompanyName.Text = String.Empty
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtFederalNum.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty

    End Sub
    ''' <summary>
    ''' Clears the corrected flag, disables and unchecks void, empties every amount, code and check
    ''' box, and blanks Vm.TransId.
    ''' </summary>
    Private Sub ResetTaxData()

        chkIsCorrected.CheckState = CheckState.Unchecked
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked

        txtAccountNumber.Text = String.Empty
        txtAmtIraContributions.Text = String.Empty
        txtAmtRollover.Text = String.Empty
        txtAmtRothIraConversion.Text = String.Empty
        txtAmtRecharacterized.Text = String.Empty
        txtAmtFairMarket.Text = String.Empty
        txtAmtLifeInsurance.Text = String.Empty
        chkIsIRA.Checked = False
        chkIsSEP.Checked = False
        chkIsSIMPLE.Checked = False
        chkIsRothIRA.Checked = False
        txtAmtSEP.Text = String.Empty
        txtAmtSIMPLE.Text = String.Empty
        txtAmtRothIRA.Text = String.Empty
        chkIsRMD.Checked = False
        dptDateRMD.Text = String.Empty
        txtAmtRMD.Text = String.Empty
        txtAmtPostponed.Text = String.Empty
        txtYearPostponed.Text = String.Empty
        txtCodePostponed.Text = String.Empty
        txtAmtRepayments.Text = String.Empty
        txtCodeRepayments.Text = String.Empty
        txtAmtAssetFairMarket.Text = String.Empty
        txtCodeAsset.Text = String.Empty

        Vm.TransId = String.Empty

    End Sub
    ''' <summary>
    ''' Matches ResetTaxData except that chkIsCorrected, txtAccountNumber and Vm.TransId keep their
    ''' values.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()

        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked


        txtAmtIraContributions.Text = String.Empty
        txtAmtRollover.Text = String.Empty
        txtAmtRothIraConversion.Text = String.Empty
        txtAmtRecharacterized.Text = String.Empty
        txtAmtFairMarket.Text = String.Empty
        txtAmtLifeInsurance.Text = String.Empty
        chkIsIRA.Checked = False
        chkIsSEP.Checked = False
        chkIsSIMPLE.Checked = False
        chkIsRothIRA.Checked = False
        txtAmtSEP.Text = String.Empty
        txtAmtSIMPLE.Text = String.Empty
        txtAmtRothIRA.Text = String.Empty
        chkIsRMD.Checked = False
        dptDateRMD.Text = String.Empty
        txtAmtRMD.Text = String.Empty
        txtAmtPostponed.Text = String.Empty
        txtYearPostponed.Text = String.Empty
        txtCodePostponed.Text = String.Empty
        txtAmtRepayments.Text = String.Empty
        txtCodeRepayments.Text = String.Empty
        txtAmtAssetFairMarket.Text = String.Empty
        txtCodeAsset.Text = String.Empty

    End Sub

#End Region

#Region "Event"



    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        ' The path is built from the application directory, then Vm.StrFolder, then
        ' Vm.F1099RInstruction, joined with backslashes.
        WebApiCall.OpenSite(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.F1099RInstruction)
        ' The cursor is set back to the default after the open call returns.
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Any text edit marks the form as changed.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub
    ''' <summary>
    ''' Any check-box change marks the form as changed.
    ''' </summary>
    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True

    End Sub


    ''' <summary>
    ''' Runs when focus leaves an amount box. The sender must be a TextBox, or CType throws.
    ''' </summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        Dim objValidator As TextBox = CType(sender, TextBox)

        Dim strValue As String = objValidator.Text
        ' Sets the box's MaxLength from IrsForm1099RVm.AmountMaxLength each time the box loses
        ' focus.
        objValidator.MaxLength = IrsForm1099RVm.AmountMaxLength
        ' Commas are stripped first so that an already formatted value such as "1,200.00" can be
        ' parsed again.
        strValue = Replace(strValue, ",", String.Empty)
        ' The second FormatNumber argument is True only while chkIsCorrected is checked, so the
        ' same text can format differently depending on that box.
        If (chkIsCorrected.Checked) Then
            objValidator.Text = ValidationList.FormatNumber(strValue, True)
        Else
            objValidator.Text = ValidationList.FormatNumber(strValue, False)
        End If

    End Sub

#End Region

End Class
