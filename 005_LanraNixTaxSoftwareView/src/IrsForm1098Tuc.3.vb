' Loads and clears the data shown on a user control for one form, and handles its input events.
' FillData copies the first row of BaseIrsFormVm.DtFiler into the filer view model and the first
' row of DtTax into the current recipient view model, then writes those values into the text
' boxes. The reset methods blank the same boxes and check boxes. The text and check-box handlers
' raise the BChange flag. The amount-box handlers filter keystrokes and reformat the amount when
' focus leaves the box.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1098Tuc
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Populate control with data for selected form
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FillData()
        ' Creates a recipient view model when none is set, so the property assignments below never
        ' run against Nothing.
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm
        End If
        ' Only row 0 of DtFiler is read. With no rows, the filer fields and boxes keep their
        ' previous values.
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                ' Creates the parent filer view model when missing, so the assignments below have
                ' a target.
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            End If
            ' The column is read as text and converted with CBool. Text that is neither a Boolean
            ' nor a number makes CBool throw.
            Vm.CurrRecipientVm.ParentFilerVm.IsTaxIdSsn = CBool(BaseIrsFormVm.DtFiler.Rows(0)("IsTaxIdSSN").ToString())
            ' BusinessEntityId and Id both take the "Id" column here. Id is assigned again from
            ' "filerId" at the end of this block, so that column decides the final value.
            Vm.CurrRecipientVm.ParentFilerVm.BusinessEntityId = CInt(BaseIrsFormVm.DtFiler.Rows(0)("Id").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("Id").ToString)
            ' The filer tax ID is passed through DataEncryption.Decrypt before it is stored and
            ' later shown in txtFederalNum.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString
            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                ' Creates the phone view model when missing, so Number can be set on the next
                ' line.
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString
            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfPayer").ToString
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfEmployer").ToString

            txtFederalNum.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString
            ' The two entity names are joined with one space. An empty EntityName2 leaves a
            ' trailing space.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 + " " + Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1.ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2.ToString()
            ' UCase makes the test case-insensitive, so "us" and "Us" also count as domestic. Any
            ' other code, including an empty one, takes the foreign layout: commas between city,
            ' state and postal code, then the country name from GetCountryName.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                Dim inCountry = ", " + BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode)
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City + ", " + Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince + ", " + Vm.CurrRecipientVm.ParentFilerVm.PostalCode + inCountry
            Else
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City + ", " + Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince + " " + Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            End If
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number.ToString
            'DV-5922
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString
            ' The check box caption becomes "1" or "0" depending on the filer's IsTaxIdSsn value.
            ' Its checked state is not changed here.
            chkIsSsnRecipient.Text = CStr(If(Vm.CurrRecipientVm.ParentFilerVm.IsTaxIdSsn, 1, 0))
            ' Replaces the Id set earlier from the "Id" column with the "filerId" column.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString())
        End If
        ' Recipient Info
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            'PayeeAccountID : not set
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            ' ParentCompany and EntityName2 are both filled from the same EntityName2 column.
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.IsTaxIdSsn = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsTaxIdSsn").ToString()), True, False)
            ' The recipient tax ID is decrypted like the filer's and later shown in txtTaxpayerNo.
            Vm.CurrRecipientVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0)("TaxId").ToString)
            Vm.CurrRecipientVm.Id = CInt(BaseIrsFormVm.DtTax.Rows(0)("Id").ToString())
            Vm.CurrRecipientVm.PersonNameFirst = BaseIrsFormVm.DtTax.Rows(0)("PersNameFirst").ToString()
            Vm.CurrRecipientVm.PersonNameMiddle = BaseIrsFormVm.DtTax.Rows(0)("PersNameMiddle").ToString()
            Vm.CurrRecipientVm.PersonNameLast = BaseIrsFormVm.DtTax.Rows(0)("PersNameLast").ToString()
            Vm.CurrRecipientVm.PersonNameSuffix = BaseIrsFormVm.DtTax.Rows(0)("PersNameSuffix").ToString()
            Vm.CurrRecipientVm.AddressLine1 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine1").ToString()
            Vm.CurrRecipientVm.AddressLine2 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine2").ToString()
            Vm.CurrRecipientVm.City = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.StateOrProvince = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.PostalCode = BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()
            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()
            ' Unlike the filer, no PhoneNumberVm is created here, so this assumes the recipient's
            ' Phone is already set.
            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0)("Phone").ToString()

            txtTaxpayerNo.Text = Vm.CurrRecipientVm.TaxId.ToString()
            txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst.ToString()
            txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle.ToString()
            txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast.ToString()
            txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix.ToString()
            txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.AddressLine1.ToString()
            txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.AddressLine2.ToString()
            'DV-6202
            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()

            ' RecipientId is stored on Vm itself, separate from CurrRecipientVm.Id, which is read
            ' from the "Id" column.
            Vm.RecipientId = CInt(BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString)
            Vm.CurrRecipientVm.Id = CInt(BaseIrsFormVm.DtTax.Rows(0)("Id").ToString)
            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString

            ' The recipient line is built straight from the row, with the city trimmed. It uses
            ' the same US and foreign layouts as the filer line above.
            If UCase(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString) <> "US" Then
                Dim inCountry As String = ", " + BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.CountryCode)
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString.Trim() + ", " + BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() + ", " + BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString() + inCountry
            Else
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString.Trim() + ", " + BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() + " " + BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()
            End If
            ' Removes a space followed by a comma, which collapses an empty part. For example, an
            ' empty foreign postal code gives "Lyon, ARA, , France", which becomes "Lyon, ARA,
            ' France".
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")

            'DV-5662 Account number not showing on the Grid
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then
                ' Fills the account number only when the box is empty, so text already in it is
                ' kept.
                txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlId").ToString()
            End If
        End If


    End Sub 'FillData

    ''' <summary>
    ''' Disables the control before clearing it. Clearing text boxes can raise TextChanged, and
    ''' where TextBox_TextChanged is attached it sets BChange. Resetting BChange last leaves the
    ''' control marked as unchanged.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        BChange = False
    End Sub

    ''' <summary>
    ''' Blanks the filer and recipient display boxes. txtFederalNum holds the filer tax ID and
    ''' txtTaxpayerNo the recipient's, as filled by FillData.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()
        'Payer Info
        txtFilerName.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerPhone.Text = String.Empty
        txtTaxpayerNo.Text = String.Empty
        chkIsSsnRecipient.CheckState = CheckState.Unchecked
        'Recipient Info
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
    ''' Clears every tax-form field, including the corrected flag, the account number and
    ''' Vm.TransId, and disables the void check box.
    ''' </summary>
    Private Sub ResetTaxData()
        chkIsCorrected.CheckState = CheckState.Unchecked
        chkIsVoid.Enabled = False
        txtAccountNumber.Text = String.Empty
        chkHalfTime.CheckState = CheckState.Unchecked
        chkIsSsnRecipient.CheckState = CheckState.Unchecked
        chkBegininJanuary.CheckState = CheckState.Unchecked
        chkGraduate.CheckState = CheckState.Unchecked
        chkIsVoid.CheckState = CheckState.Unchecked
        txtQualifiledReceived.Text = String.Empty
        txtAdjustmentsYear.Text = String.Empty
        txtScholarships.Text = String.Empty
        txtInsrefund.Text = String.Empty
        txtAdjustCsholarships.Text = String.Empty
        Vm.TransId = String.Empty
    End Sub
    ''' <summary>
    ''' Does the same clearing as ResetTaxData but keeps chkIsCorrected, txtAccountNumber and
    ''' Vm.TransId, so a correction keeps its identity while the amounts and flags are re-entered.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        chkHalfTime.CheckState = CheckState.Unchecked
        chkIsSsnRecipient.CheckState = CheckState.Unchecked
        chkBegininJanuary.CheckState = CheckState.Unchecked
        chkGraduate.CheckState = CheckState.Unchecked
        txtQualifiledReceived.Text = String.Empty
        txtAdjustmentsYear.Text = String.Empty
        txtScholarships.Text = String.Empty
        txtInsrefund.Text = String.Empty
        txtAdjustCsholarships.Text = String.Empty
    End Sub

#Region "Load Irs Instructions Link"

    Private Sub lbInstruction_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lblInstruction.Click
        'For Load Irs Instructions Link
        WebApiCall.OpenSite(My.Application.Info.DirectoryPath + "\" + Vm.StrFolder + "\" + Vm.F1098TInstruction)
        ' Sets the cursor back to the default after the call returns.
        Cursor = Cursors.Default
    End Sub

#End Region
    Private Sub TextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Marks the form as modified. ResetWithoutRecipient clears this flag.
        BChange = True
    End Sub


    Private Sub CheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        BChange = True
    End Sub

    ''' <summary>
    ''' Runs when an amount box loses focus. It caps the box at 16 characters, removes commas, and
    ''' lets ValidationList.FormatNumber rebuild the text. For example, "1,234.5" is passed on as
    ''' "1234.5".
    ''' </summary>
    Private Sub AmtBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim txt As TextBox = CType(sender, TextBox)
        Dim strTextValue As String = txt.Text
        txt.MaxLength = 16
        strTextValue = Replace(strTextValue, ",", String.Empty)
        ' The True argument is passed to FormatNumber on every leave, so each amount box is
        ' reformatted the same way.
        txt.Text = ValidationList.FormatNumber(strTextValue, True)
    End Sub
    Private Sub AmtBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Rejects every key except numeric characters, backspace and the period. A minus sign or a
        ' comma typed by hand is discarded, while the commas FormatNumber adds are stripped again
        ' on the next leave.
        If Not (Char.IsNumber(e.KeyChar) OrElse e.KeyChar = ChrW(Keys.Back) OrElse e.KeyChar = ChrW(46)) Then e.Handled = True
    End Sub

End Class
