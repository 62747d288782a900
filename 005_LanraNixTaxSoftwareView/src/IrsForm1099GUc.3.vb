' Loads, clears and checks the fields of a 1099-G entry control. FillData copies the first filer
' row and the first tax row into the current recipient view model and its text boxes. It decrypts
' the tax IDs, builds the city/state/postal lines, and for US recipients looks up the state ID.
' The reset routines clear either the whole form or, for a correction, only the amount, state and
' checkbox fields. Change handlers set BChange, which ResetWithoutRecipient clears again, and the
' amount-box handlers filter keystrokes and reformat amounts when focus leaves a box.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.Utilities.DataEncryption

Partial Public Class IrsForm1099GUc
    Inherits System.Windows.Forms.UserControl

    Private Sub FillData()

        ' The recipient view model is created on demand so that every later assignment has an
        ' object to write to.
        If (Vm.CurrRecipientVm Is Nothing) Then
            Vm.CurrRecipientVm = New RecipientVm
        End If

        ' Only row 0 of DtFiler is read. When the table is empty, the filer view model and text
        ' boxes keep whatever they held before.
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If (Vm.CurrRecipientVm.ParentFilerVm Is Nothing) Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            End If

            ' TaxId is decrypted before it is stored, so both the view model and txtFederalNum
            ' hold the plain value.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = Decrypt(BaseIrsFormVm.DtFiler.Rows(0).Item("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName2").ToString()
            txtFederalNum.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined with a single space, so an empty EntityName2 leaves a
            ' trailing space in the box.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressPostalCode").ToString()
            Dim usCountryStr As String
            ' UCase lets "us" match as well. Country "US", city "Austin", state "TX" and postal
            ' "78701" give "Austin, TX 78701". A non-US code puts the GetCountryName result
            ' between state and postal code, for example "Lyon, ARA, <name>, 69001".
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                usCountryStr = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) & ", "
            Else
                usCountryStr = " "
            End If
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & usCountryStr & Vm.CurrRecipientVm.ParentFilerVm.PostalCode

            ' Phone is created lazily so the Number assignment below has an object to write to.
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0).Item("Phone").ToString()
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0).Item("CompContactName").ToString()

            ' CInt over ToString throws if filerId is empty or not an integer.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0).Item("filerId").ToString())
        End If

        ' Only row 0 of DtTax is used. When the table is empty, every recipient field and the
        ' state lookup are skipped, and only the year below is set.
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' ParentCompany and the recipient's EntityName2 both come from the same EntityName2
            ' column.
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0).Item("EntityName2").ToString()
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.DtTax.Rows(0).Item("EntityName2").ToString()
            txtCompanyName.Text = Vm.CurrRecipientVm.ParentCompany
            Vm.CurrRecipientVm.TaxId = Decrypt(BaseIrsFormVm.DtTax.Rows(0).Item("TaxId").ToString())
            txtTaxpayerNo.Text = Vm.CurrRecipientVm.TaxId

            Vm.CurrRecipientVm.PersonNameFirst = BaseIrsFormVm.DtTax.Rows(0).Item("PersNameFirst").ToString()
            txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst.ToString()
            Vm.CurrRecipientVm.PersonNameMiddle = BaseIrsFormVm.DtTax.Rows(0).Item("PersNameMiddle").ToString()
            txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle.ToString()
            Vm.CurrRecipientVm.PersonNameLast = BaseIrsFormVm.DtTax.Rows(0).Item("PersNameLast").ToString()
            txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast.ToString()
            Vm.CurrRecipientVm.PersonNameSuffix = BaseIrsFormVm.DtTax.Rows(0).Item("PersNameSuffix").ToString()
            txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix.ToString()
            Vm.CurrRecipientVm.AddressLine1 = BaseIrsFormVm.DtTax.Rows(0).Item("AddressStreetLine1").ToString()
            txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.AddressLine1.ToString
            Vm.CurrRecipientVm.AddressLine2 = BaseIrsFormVm.DtTax.Rows(0).Item("AddressStreetLine2").ToString()
            txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.AddressLine2.ToString()
            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.DtTax.Rows(0).Item("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.City = BaseIrsFormVm.DtTax.Rows(0).Item("AddressCity").ToString()
            Vm.CurrRecipientVm.StateOrProvince = BaseIrsFormVm.DtTax.Rows(0).Item("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.PostalCode = BaseIrsFormVm.DtTax.Rows(0).Item("AddressPostalCode").ToString()

            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.DtTax.Rows(0).Item("AddressCountryCode").ToString()
            Dim usCountryStr As String
            Dim countryName As String

            ' Unlike the filer line, the recipient's country name goes after the postal code
            ' rather than before it.
            If UCase(BaseIrsFormVm.DtTax.Rows(0).Item("AddressCountryCode").ToString()) <> "US" Then
                countryName = BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.CountryCode)
                usCountryStr = ", " & countryName
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0).Item("AddressCity").ToString() & ", " & BaseIrsFormVm.DtTax.Rows(0).Item("AddressStateOrProvince").ToString() & ", " & BaseIrsFormVm.DtTax.Rows(0).Item("AddressPostalCode").ToString & usCountryStr
            Else
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0).Item("AddressCity").ToString() & ", " & BaseIrsFormVm.DtTax.Rows(0).Item("AddressStateOrProvince").ToString() & " " & BaseIrsFormVm.DtTax.Rows(0).Item("AddressPostalCode").ToString
            End If

            ' Removing every " ," pair collapses the gap an empty state leaves. For example "Lyon,
            ' , 69001, X" becomes "Lyon, 69001, X".
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")
            Vm.RecipientId = BaseIrsFormVm.DtTax.Rows(0).Item("RecipientId").ToString()
            Vm.CurrRecipientVm.Id = BaseIrsFormVm.DtTax.Rows(0).Item("Id").ToString()
            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0).Item("Phone").ToString()

            Dim stateVm As New StateCodeVm
            ' The state code is trimmed first, so padded database values still match in the
            ' lookup.
            Dim stateCode = BaseIrsFormVm.DtTax.Rows(0).Item("AddressStateOrProvince").ToString().Trim()
            ' This reads the filer row, so the lookup runs only when DtFiler has a row. CInt throws
            ' if filerId is not an integer.
            Dim dtState As DataTable = Nothing
            If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then dtState = stateVm.GetStateByStateCode(stateCode, CInt(BaseIrsFormVm.DtFiler.Rows(0).Item("filerId").ToString()))

            ' State and state ID are filled only for a US address whose lookup returned a row.
            ' Otherwise txtState1 and txtStateIDNo1 keep their current text.
            If (dtState IsNot Nothing AndAlso dtState.Rows.Count > 0 AndAlso BaseIrsFormVm.DtTax.Rows(0).Item("AddressCountryCode").ToString().ToUpper().Trim() = "US") Then
                txtState1.Text = BaseIrsFormVm.DtTax.Rows(0).Item("AddressStateOrProvince").ToString().ToUpper().Trim()
                txtStateIDNo1.Text = dtState.Rows(0).Item("StateID").ToString().Trim()
            End If

            ' The account number is taken from ControlId only when the box is empty, so text
            ' already in the box survives another call to FillData.
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then
                txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0).Item("ControlId").ToString()
            End If
        End If

        ' The year is set on every call, whether or not either table had a row.
        txtYear.Text = BaseVm.SoftwareTaxYear.ToString
    End Sub
    ''' <summary>
    ''' Blank or whitespace input returns "". Otherwise commas are stripped and the text is parsed
    ''' as Decimal and reformatted with grouping and exactly two decimals, so under comma-grouping
    ''' cultures "1234567.5" becomes "1,234,567.50" and ".5" becomes "0.50". Non-numeric text makes
    ''' CType throw.
    ''' </summary>
    Public Function GetNumEmpty(ByVal dbDataNum As String) As String

        If (String.IsNullOrEmpty(dbDataNum.Trim())) Then
            Return ""
        Else
            dbDataNum = Replace(dbDataNum, ",", String.Empty)
            Return CType(dbDataNum, Decimal).ToString("#,###,###,##0.00")
        End If
    End Function
    ''' <summary>
    ''' BChange is cleared only after the clears, because any change handlers attached to these
    ''' controls set it to True while the fields are emptied.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        BChange = False
        txtYear.Text = String.Empty
    End Sub

    ''' <summary>
    ''' txtYear is cleared here too, although FillData sets it again on its next call.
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
    ''' The full reset also clears the corrected flag, the account number and Vm.TransId, which
    ''' ResetTaxDataForCorrection leaves alone.
    ''' </summary>
    Private Sub ResetTaxData()
        chkIsCorrected.CheckState = CheckState.Unchecked
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtAccountNumber.Text = String.Empty
        txtAmtUnemployment.Text = String.Empty
        txtAmtStateRefunds.Text = String.Empty
        txtBox2TaxYear.Text = String.Empty
        txtAmtFederalTax.Text = String.Empty
        txtAmtRTAA.Text = String.Empty
        txtAmtGrants.Text = String.Empty
        txtAmtAgriculture.Text = String.Empty
        txtAmtMarketGain.Text = String.Empty
        txtAmtFederalTax.Text = String.Empty
        txtState1.Text = String.Empty
        txtState2.Text = String.Empty
        txtStateIDNo1.Text = String.Empty
        txtStateIDNo2.Text = String.Empty
        txtStateTaxWithheld1.Text = String.Empty
        txtStateTaxWithheld2.Text = String.Empty
        chkIsTradeIncome.CheckState = CheckState.Unchecked
        chkIsSecondTaxIdNotice.CheckState = CheckState.Unchecked

        Vm.TransId = String.Empty
    End Sub

    ''' <summary>
    ''' Payer, recipient, account number, the corrected checkbox and TransId are kept, so only the
    ''' amounts, state rows and the remaining checkboxes start blank. The void checkbox is disabled
    ''' here as in the full reset.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtAmtUnemployment.Text = String.Empty
        txtAmtStateRefunds.Text = String.Empty
        txtBox2TaxYear.Text = String.Empty
        txtAmtFederalTax.Text = String.Empty
        txtAmtRTAA.Text = String.Empty
        txtAmtGrants.Text = String.Empty
        txtAmtAgriculture.Text = String.Empty
        txtAmtMarketGain.Text = String.Empty
        txtAmtFederalTax.Text = String.Empty
        txtState1.Text = String.Empty
        txtState2.Text = String.Empty
        txtStateIDNo1.Text = String.Empty
        txtStateIDNo2.Text = String.Empty
        txtStateTaxWithheld1.Text = String.Empty
        txtStateTaxWithheld2.Text = String.Empty
        chkIsTradeIncome.CheckState = CheckState.Unchecked
        chkIsSecondTaxIdNotice.CheckState = CheckState.Unchecked
    End Sub

    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        ' The file path is built from the application directory, Vm.StrFolder and
        ' Vm.F1099GInstruction, joined with backslashes, and passed to WebApiCall.OpenSite. The
        ' cursor is then reset to the default.
        Call WebApiCall.OpenSite(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.F1099GInstruction)
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Any text edit in a box this handler is attached to marks the form as having unsaved changes.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub
    Private Sub AmtBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Only numeric characters, backspace and "." get through; commas, minus signs, letters and
        ' other keys are swallowed. Text pasted into the box does not pass through KeyPress.
        If (Not Char.IsNumber(e.KeyChar)) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "."c Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Any box this handler is attached to is limited to 16 characters from its first leave onward.
    ''' Commas are stripped before FormatNumber sees the text, so an already formatted amount can be
    ''' formatted again.
    ''' </summary>
    Private Sub AmtBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim tb As TextBox = CType(sender, TextBox)
        Dim number As String = tb.Text
        tb.MaxLength = 16
        number = Replace(number, ",", String.Empty)
        ' The second FormatNumber argument is True for every amount box on a corrected form. On an
        ' uncorrected form it is True only for txtAmtFederalTax, which the code identifies through
        ' the late-bound name of the sender.
        If (chkIsCorrected.Checked) Then
            tb.Text = ValidationList.FormatNumber(number, True)
        Else
            If sender.name = "txtAmtFederalTax" Then
                tb.Text = ValidationList.FormatNumber(number, True)
            Else
                tb.Text = ValidationList.FormatNumber(number, False)
            End If
        End If
    End Sub
End Class
