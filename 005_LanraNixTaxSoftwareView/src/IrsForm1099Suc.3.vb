' Copies filer and recipient data from row 0 of the base view model's DtFiler and DtTax tables
' into the view model and the 1099-S text boxes, clears those fields again, and handles the form's
' input events. FillData loads identity and address data. FillTaxData loads the transaction fields
' and check boxes. The reset methods clear controls, and ResetWithoutRecipient also disables the
' control and clears BChange. The change handlers set BChange, the key press handlers drop
' unwanted characters, and AmtBox_Leave reformats amounts when focus leaves the box.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Partial Public Class IrsForm1099Suc
    Inherits System.Windows.Forms.UserControl

#Region "ViewModel and Model Code"

#Region "FillData Code"
    ''' <summary>
    ''' Fill the data into form fields.
    ''' </summary>
    Private Sub FillData()

        ' A RecipientVm is created when none is current, so the property writes below never run
        ' against Nothing.
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm
        End If
        ' Only row 0 of DtFiler is read. With no rows, the filer text boxes and view model keep
        ' whatever values they already had.
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            End If

            ' TaxId is stored encrypted in the table. It is decrypted once here, and the text box
            ' shows the decrypted value copied from the view model.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0).Item("TaxId").ToString())

            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName2").ToString()
            txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm?.TaxId
            ' The name is EntityName1, a space, then EntityName2, so an empty EntityName2 leaves a
            ' trailing space, e.g. "Acme" and "" give "Acme ".
            txtFilerName.Text = String.Concat(Vm.CurrRecipientVm.ParentFilerVm?.EntityName1, " ", Vm.CurrRecipientVm.ParentFilerVm?.EntityName2)
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm?.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm?.AddressLine2


            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressCity").ToString()

            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressPostalCode").ToString()

            ' UCase makes the test case-insensitive, so "us" also counts as domestic. US addresses
            ' read "City, ST 12345". Other countries get a comma before the postal code and the
            ' country name appended, e.g. "Toronto, ON, M5V, " followed by GetCountryName("CA").
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                Dim countryName As String = ", " & BaseIrsFormVm.GetCountryName(Vm?.CurrRecipientVm.ParentFilerVm.CountryCode)
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & ", " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode & countryName
            Else
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & " " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            End If

            ' The phone object is created on demand here before Number is assigned.
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()

            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0).Item("Phone").ToString()
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm?.Phone?.Number

            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0).Item("CompContactName").ToString()
            ' Id, ContactPerson and OfficeLocationCode are kept only in the view model and are not
            ' shown in any control.
            Vm.CurrRecipientVm.ParentFilerVm.Id = BaseIrsFormVm.DtFiler.Rows(0).Item("filerId").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.OfficeLocationCode = BaseIrsFormVm.DtFiler.Rows(0).Item("CompOfficeCode").ToString()

        End If
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            'Fill Payer data
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0).Item("EntityName2").ToString()
            ' The tax row's EntityName2 becomes both ParentCompany and the recipient's
            ' EntityName2, and txtCompanyName shows it.
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.DtTax.Rows(0).Item("EntityName2").ToString()
            txtCompanyName.Text = Vm.CurrRecipientVm?.ParentCompany
            Vm.CurrRecipientVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0).Item("TaxId").ToString())
            txtFederalNum.Text = Vm.CurrRecipientVm?.TaxId
            Vm.CurrRecipientVm.PersonNameFirst = BaseIrsFormVm.DtTax.Rows(0).Item("PersNameFirst").ToString()
            ' The ?. guards only CurrRecipientVm. The trailing ToString works because each name
            ' was just assigned from a cell's ToString.
            txtRecipientNameFirst.Text = Vm.CurrRecipientVm?.PersonNameFirst.ToString()

            Vm.CurrRecipientVm.PersonNameMiddle = BaseIrsFormVm.DtTax.Rows(0).Item("PersNameMiddle").ToString()
            txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm?.PersonNameMiddle.ToString()
            Vm.CurrRecipientVm.PersonNameLast = BaseIrsFormVm.DtTax.Rows(0).Item("PersNameLast").ToString()
            txtRecipientNameLast.Text = Vm.CurrRecipientVm?.PersonNameLast.ToString()
            Vm.CurrRecipientVm.PersonNameSuffix = BaseIrsFormVm.DtTax.Rows(0).Item("PersNameSuffix").ToString()
            txtRecipientNameSuffix.Text = Vm.CurrRecipientVm?.PersonNameSuffix.ToString()
            Vm.CurrRecipientVm.AddressLine1 = BaseIrsFormVm.DtTax.Rows(0).Item("AddressStreetLine1").ToString()
            txtRecipientAddressLine1.Text = Vm.CurrRecipientVm?.AddressLine1.ToString()
            Vm.CurrRecipientVm.AddressLine2 = BaseIrsFormVm.DtTax.Rows(0).Item("AddressStreetLine2").ToString()

            txtRecipientAddressLine2.Text = Vm.CurrRecipientVm?.AddressLine2.ToString()


            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.DtTax.Rows(0).Item("AddressCountryCode").ToString()

            Vm.CurrRecipientVm.City = BaseIrsFormVm.DtTax.Rows(0).Item("AddressCity").ToString()
            Vm.CurrRecipientVm.StateOrProvince = BaseIrsFormVm.DtTax.Rows(0).Item("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.PostalCode = BaseIrsFormVm.DtTax.Rows(0).Item("AddressPostalCode").ToString()
            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.DtTax.Rows(0).Item("AddressCountryCode").ToString()

            ' This branch reads city, state and postal code straight from the row rather than from
            ' the view model, and it trims the city. The country test matches the filer block.
            If UCase(BaseIrsFormVm.DtTax.Rows(0).Item("AddressCountryCode").ToString()) <> "US" Then
                Dim countryName As String = ", " & BaseIrsFormVm.GetCountryName(Vm?.CurrRecipientVm.CountryCode)
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0).Item("AddressCity").ToString().Trim() & ", " & BaseIrsFormVm.DtTax.Rows(0).Item("AddressStateOrProvince").ToString() & ", " & BaseIrsFormVm.DtTax.Rows(0).Item("AddressPostalCode").ToString() & countryName
            Else
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0).Item("AddressCity").ToString().Trim() & ", " & BaseIrsFormVm.DtTax.Rows(0).Item("AddressStateOrProvince").ToString() & " " & BaseIrsFormVm.DtTax.Rows(0).Item("AddressPostalCode").ToString()
            End If

            ' Removing " ," closes the gap an empty state leaves. For example, "Paris, , 75001"
            ' becomes "Paris, 75001".
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")

            Vm.RecipientId = BaseIrsFormVm.DtTax.Rows(0).Item("RecipientId").ToString()
            Vm.CurrRecipientVm.Id = BaseIrsFormVm.DtTax.Rows(0).Item("Id").ToString()

            ' CurrRecipientVm.Phone must already exist here, because this block does not create a
            ' PhoneNumberVm as the filer block does.
            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0).Item("Phone").ToString()

            ' Needed so it cannot be overwritten by ControlId
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then
                ' FillTaxData later assigns txtAccountNumber from the AccountNumber column without
                ' this empty check.
                txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0).Item("ControlId").ToString()
            End If

        End If

        ' The box shows the last two digits of the tax year, e.g. 2023 gives "23".
        txtYear.Text = BaseVm.SoftwareTaxYear.ToString().Substring(2, 2)
    End Sub

#End Region

#Region "ResetData Code"
    ''' <summary>
    ''' BChange is cleared only after all the clearing is done, so the emptied form counts as
    ''' unchanged. The whole control stays disabled until something enables it again.
    ''' </summary>
    Sub ResetWithoutRecipient()
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        BChange = False
        txtYear.Text = String.Empty
    End Sub

    ''' <summary>
    ''' This clears the displayed filer and recipient text only. The view model's filer and
    ''' recipient objects keep their values.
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
    ''' This clears every transaction field and empties TransId, which FillTaxData fills from
    ''' ClientId. The void box stays disabled until a tax row is loaded.
    ''' </summary>
    Private Sub ResetTaxData()

        chkIsCorrected.CheckState = CheckState.Unchecked
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked

        txtAccountNumber.Text = String.Empty
        dtpClosingDate.Text = String.Empty
        dtpClosingDate.Text = String.Empty
        txtAmtGrossProceeds.Text = String.Empty
        txtDescription1.Text = String.Empty
        txtDescription2.Text = String.Empty
        txtDescription3.Text = String.Empty
        txtAmtRealEstateTax.Text = String.Empty
        chkIsServices.CheckState = CheckState.Unchecked
        chkIsForeigner.CheckState = CheckState.Unchecked

        Vm.TransId = String.Empty

    End Sub

    ''' <summary>
    ''' This matches ResetTaxData but keeps chkIsCorrected, txtAccountNumber and Vm.TransId, so the
    ''' record's identity and correction flag survive while the amounts and descriptions are
    ''' cleared.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked

        dtpClosingDate.Text = String.Empty
        dtpClosingDate.Text = String.Empty
        txtAmtGrossProceeds.Text = String.Empty
        txtDescription1.Text = String.Empty
        txtDescription2.Text = String.Empty
        txtDescription3.Text = String.Empty
        txtAmtRealEstateTax.Text = String.Empty
        chkIsServices.CheckState = CheckState.Unchecked
        chkIsForeigner.CheckState = CheckState.Unchecked

    End Sub
#End Region


#End Region

#Region "Event Code"

    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        'Open the instruction for filling in the 1099S form
        WebApiCall.OpenSite(My.Application.Info.DirectoryPath + "\" + Vm.StrFolder + "\" + Vm.F1099SInstruction)
        ' The cursor is set back to the default once the open call returns.
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' BChange acts as the dirty flag that ResetWithoutRecipient clears.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    ''' <summary>
    ''' The entry is rebuilt on leave, and MaxLength is set to 16 again each time.
    ''' </summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)

        Dim tmpBox As TextBox = CType(sender, TextBox)
        Dim amt As String = tmpBox.Text
        tmpBox.MaxLength = 16

        ' Thousands separators are stripped before formatting, so "1,234.5" reaches FormatNumber
        ' as "1234.5". Its second argument follows chkIsCorrected.
        amt = Replace(amt, ",", String.Empty)
        If chkIsCorrected.Checked Then
            tmpBox.Text = ValidationList.FormatNumber(amt, True)
        Else
            tmpBox.Text = ValidationList.FormatNumber(amt, False)
        End If

        ' Gross proceeds are then formatted again with True whatever the corrected box says,
        ' overwriting the result above.
        If tmpBox.Name = "txtAmtGrossProceeds" Then
            tmpBox.Text = ValidationList.FormatNumber(amt, True)
        End If

    End Sub

    Private Sub AmtBox_KeyPress(sender As Object, e As KeyPressEventArgs)

        ' Only digits, backspace and the period get through. Setting Handled drops minus signs,
        ' commas and letters. Char.IsNumber also accepts other Unicode numeric characters.
        If (Not Char.IsNumber(e.KeyChar)) AndAlso
             (e.KeyChar <> Chr(Keys.Back)) _
             AndAlso e.KeyChar <> "." Then

            e.Handled = True

        End If

    End Sub

    ''' <summary>
    ''' Only digits and backspace are allowed, so separators such as "/" cannot be typed.
    ''' </summary>
    Private Sub DateBox_KeyPress(sender As Object, e As KeyPressEventArgs)
        If (Not Char.IsNumber(e.KeyChar)) AndAlso
           (e.KeyChar <> Chr(Keys.Back)) Then
            e.Handled = True
        End If

    End Sub
    ''' <summary>
    ''' This loads the transaction fields from row 0 of DtTax and enables the void box only when
    ''' that row exists. Without a row, only the year is set.
    ''' </summary>
    Private Sub FillTaxData()
        If (BaseIrsFormVm.DtTax.Rows.Count > 0) Then
            chkIsVoid.Enabled = True
            ' The IsCorrected cell is used directly as the If condition, so it must hold a value
            ' that converts to Boolean. The same applies to IsVoid, IsServices and IsForeigner.
            chkIsCorrected.CheckState = If(BaseIrsFormVm.DtTax.Rows(0)("IsCorrected"), CheckState.Checked, CheckState.Unchecked)
            Vm.RecipientId = BaseIrsFormVm.DtTax.Rows(0).Item("RecipientId").ToString()
            Vm.TransId = BaseIrsFormVm.DtTax.Rows(0).Item("ClientId").ToString()
            chkIsVoid.CheckState = If(BaseIrsFormVm.DtTax.Rows(0)("IsVoid"), CheckState.Checked, CheckState.Unchecked)
            txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0).Item("AccountNumber").ToString()
            ' The closing date is set only when the cell has text. CDate parses it with the
            ' current culture, the result is rewritten as MM/dd/yyyy, and the text is switched to
            ' black.
            If (Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("ClosingDate").ToString())) Then
                dtpClosingDate.Text = CDate(BaseIrsFormVm.DtTax.Rows(0).Item("ClosingDate").ToString()).ToString("MM/dd/yyyy")
                dtpClosingDate.ForeColor = Color.Black
            End If
            txtAmtGrossProceeds.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtGrossProceeds").ToString())

            ' Description cells are trimmed so padded column values do not show trailing blanks.
            txtDescription1.Text = BaseIrsFormVm.DtTax.Rows(0).Item("Description1").ToString().Trim
            txtDescription2.Text = BaseIrsFormVm.DtTax.Rows(0).Item("Description2").ToString().Trim
            txtDescription3.Text = BaseIrsFormVm.DtTax.Rows(0).Item("Description3").ToString().Trim
            txtAmtRealEstateTax.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtRealEstateTax").ToString())
            chkIsServices.CheckState = If(BaseIrsFormVm.DtTax.Rows(0)("IsServices"), CheckState.Checked, CheckState.Unchecked)
            chkIsForeigner.CheckState = If(BaseIrsFormVm.DtTax.Rows(0)("IsForeigner"), CheckState.Checked, CheckState.Unchecked)
        End If
        ' This sets the same two-digit year as FillData, so the year shows even when no tax row
        ' exists.
        txtYear.Text = BaseVm.SoftwareTaxYear.ToString().Substring(2, 2)
    End Sub


#End Region
End Class
