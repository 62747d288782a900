' Code-behind for a user control that shows a 1099-R style form, split across partial class files.
' FillData copies the first row of the shared filer table (BaseIrsFormVm.DtFiler) and the first
' row of the tax table (BaseIrsFormVm.DtTax) into the current recipient view model and its parent
' filer. It also writes those values into the text boxes. The reset methods clear the boxes again,
' either fully or keeping correction context. The remaining handlers filter keystrokes, format
' amounts on leave and raise the BChange flag that ResetWithoutRecipient clears.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1099Ruc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Only row 0 of each table is read, so any further rows are ignored. Each view model field is
    ''' set before its text box, so the box always shows the value just stored.
    ''' </summary>
    Private Sub FillData()
        ' Creates the recipient view model on first use so the With blocks below can write into it
        ' without a null check.
        If Me.Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm()
        End If

        '-----------------------------Filler Information-------------------------------------
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            ' The parent filer is created lazily in the same way, and only when a filer row
            ' exists. With an empty filer table it stays Nothing.
            If Me.Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Me.Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            End If
            With Me.Vm.CurrRecipientVm.ParentFilerVm
                ' Tax IDs are stored encrypted in the table and are decrypted here before display,
                ' both for the filer and for the payer further down.
                .TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
                .EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
                .EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()
                Me.txtFederalNum.Text = .TaxId
                ' Joins both name parts with a single space. When EntityName2 is empty, the box
                ' ends in a trailing space.
                Me.txtFilerName.Text = .EntityName1 + " " + .EntityName2

                .AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
                Me.txtFilerAddressLine1.Text = .AddressLine1
                .AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
                Me.txtFilerAddressLine2.Text = .AddressLine2
                .CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
                .City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()

                .StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
                .PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()
                ' The comparison is case-insensitive. Non-US addresses get commas throughout plus
                ' the looked-up country name, for example "Toronto, ON, M5V, " followed by the
                ' name. US addresses use "Austin, TX 78701".
                If UCase(.CountryCode) <> "US" Then
                    Dim tempCountry As String
                    tempCountry = ", " + BaseIrsFormVm.GetCountryName(.CountryCode)
                    Me.txtFilerAddressCityStateZip.Text = .City + ", " + .StateOrProvince + ", " + .PostalCode + tempCountry
                Else
                    Me.txtFilerAddressCityStateZip.Text = .City + ", " + .StateOrProvince + " " + .PostalCode
                End If
                ' Phone is created only when missing, so an existing PhoneNumberVm is reused and
                ' only its Number is overwritten.
                If .Phone Is Nothing Then
                    .Phone = New PhoneNumberVm()
                End If
                .Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
                Me.txtFilerPhone.Text = .Phone.Number
                .ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString()

                ' CInt on the string throws when filerId is empty or not numeric, so a filer row
                ' must carry a numeric id.
                .Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString())

            End With
        End If

        '-------------Tax Data---------------------------------------------------------
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' Payer and recipient fields both come from the same single DtTax row and go onto the
            ' recipient view model.
            With Me.Vm.CurrRecipientVm

                '------------------------------Payer Information--------------------------------------------------
                .ParentCompany = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
                ' ParentCompany and EntityName2 both take the EntityName2 column, and the payer
                ' name box shows that value.
                .EntityName2 = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
                Me.txtCompanyName.Text = .ParentCompany
                .TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0)("TaxId").ToString())
                Me.txtTaxpayerNo.Text = .TaxId

                '------------------Recipient Information---------------------------------------------------------
                .PersonNameFirst = BaseIrsFormVm.DtTax.Rows(0)("PersNameFirst").ToString()
                Me.txtRecipientNameFirst.Text = .PersonNameFirst.ToString
                .PersonNameMiddle = BaseIrsFormVm.DtTax.Rows(0)("PersNameMiddle").ToString()
                Me.txtRecipientNameMiddleInitial.Text = .PersonNameMiddle.ToString

                .PersonNameLast = BaseIrsFormVm.DtTax.Rows(0)("PersNameLast").ToString()
                Me.txtRecipientNameLast.Text = .PersonNameLast.ToString
                .PersonNameSuffix = BaseIrsFormVm.DtTax.Rows(0)("PersNameSuffix").ToString()
                Me.txtRecipientNameSuffix.Text = .PersonNameSuffix.ToString


                .AddressLine1 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine1").ToString()
                Me.txtRecipientAddressLine1.Text = .AddressLine1.ToString
                .AddressLine2 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine2").ToString()
                Me.txtRecipientAddressLine2.Text = .AddressLine2.ToString
                .City = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString()
                .CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()
                .StateOrProvince = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString()
                .PostalCode = BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()

                .CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()

                Dim tempCountry As String
                ' Tests the raw column rather than .CountryCode. Both hold the same value because
                ' .CountryCode was just assigned from that column.
                If UCase(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString) <> "US" Then
                    tempCountry = ", " + BaseIrsFormVm.GetCountryName(.CountryCode)
                    ' Only the city is trimmed here. State and postal code are inserted as stored.
                    Me.txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString().Trim() + ", " + BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() + ", " + BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString() + tempCountry
                Else
                    Me.txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString().Trim() + ", " + BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() + " " + BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()
                End If

                ' Removes every " ," left by an empty middle part. A non-US row with an empty
                ' state gives "Toronto, , M5V, X", which becomes "Toronto, M5V, X". A US row with
                ' an empty state gives "Austin,  78701", which contains no " ," and is left
                ' unchanged. The filer line gets no such cleanup.
                Me.txtRecipientAddressCityStateZip.Text = Replace(Me.txtRecipientAddressCityStateZip.Text, " ,", "")
                ' The recipient key goes onto the form view model, while the tax row's own Id goes
                ' onto the recipient view model.
                Me.Vm.RecipientId = CInt(BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString)
                .Id = CInt(BaseIrsFormVm.DtTax.Rows(0)("Id").ToString)
                .Phone.Number = BaseIrsFormVm.DtTax.Rows(0)("Phone").ToString()


                '-------------------------state id-------------------------------------------
                Dim objstate As New StateCodeVm()
                ' This reads DtFiler.Rows(0), so the lookup runs only when a filer row exists.
                Dim dt As DataTable = Nothing
                ' Looks up the state record by the trimmed state code, scoped to the filer id. If
                ' no filer row exists, dt stays Nothing and the next test skips the fill.
                If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then dt = objstate.GetStateByStateCode(BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString().Trim(), CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString()))
                ' The state ID is filled only when the box is still empty, the lookup returned a
                ' row and the recipient country is US. An ID already typed or loaded is never
                ' overwritten.
                If txtStateIdNo1.Text = "" AndAlso dt IsNot Nothing AndAlso dt.Rows.Count > 0 AndAlso BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString().ToUpper().Trim() = "US" Then
                    txtStateIdNo1.Text = dt.Rows(0)("StateID").ToString().Trim()
                    ' The state code is stored uppercased and trimmed, so "tx " is shown as "TX".
                    txtState1.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString().ToUpper().Trim()
                End If

                ' Runs after the first state box may have been filled, so it sees the final state
                ' values.
                EnabledStateDirect()

                ' ControlId is used only as a default. A non-empty account number is left as it
                ' is.
                If String.IsNullOrEmpty(txtAccountNumber.Text) Then
                    txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlId").ToString()
                End If

            End With
        End If

    End Sub

    ''' <summary>
    ''' Resets the data in the main form, payer and recipient tin and address data, and tax data
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        ' The control is disabled as part of the reset. The payer/recipient and tax areas are then
        ' cleared in turn.
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        ' Runs last because clearing boxes can raise the change handlers that set BChange to True.
        ' Resetting it afterwards leaves the control marked unchanged.
        Me.BChange = False
    End Sub

    ''' <summary>
    ''' Resets the data in the payer and recipient tin and address data
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()
        ' Clears display text only. The view models filled by FillData keep their values.
        Me.txtFilerName.Text = String.Empty
        Me.txtFilerAddressLine1.Text = String.Empty
        Me.txtFilerAddressLine2.Text = String.Empty
        Me.txtFilerAddressCityStateZip.Text = String.Empty
        Me.txtFilerPhone.Text = String.Empty
        Me.txtFederalNum.Text = String.Empty
        Me.txtCompanyName.Text = String.Empty
        Me.txtRecipientNameFirst.Text = String.Empty
        Me.txtRecipientNameMiddleInitial.Text = String.Empty
        Me.txtRecipientNameLast.Text = String.Empty
        Me.txtRecipientNameSuffix.Text = String.Empty

        Me.txtTaxpayerNo.Text = String.Empty
        Me.txtRecipientAddressLine1.Text = String.Empty
        Me.txtRecipientAddressLine2.Text = String.Empty
        Me.txtRecipientAddressCityStateZip.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Resets all the data in the tax data area
    ''' </summary>
    Private Sub ResetTaxData()

        ' Unlike ResetTaxDataForCorrection, this full reset also clears the corrected check box,
        ' the account number and Vm.TransId.
        Me.chkIsCorrected.CheckState = CheckState.Unchecked
        ' Void and the two state-filing check boxes are disabled as well as unchecked, so they
        ' start out unusable after a reset.
        Me.chkIsVoid.Enabled = False
        Me.txtAccountNumber.Text = String.Empty
        Me.txtPercentOther.Text = String.Empty
        Me.txtState2.Text = String.Empty
        Me.txtState1.Text = String.Empty
        Me.txtLocal2.Text = String.Empty
        Me.txtLocal1.Text = String.Empty
        Me.txtLocalDistribution2.Text = String.Empty
        Me.txtLocalDistribution1.Text = String.Empty
        Me.txtLocalTaxWithheld2.Text = String.Empty
        Me.txtLocalTaxWithheld1.Text = String.Empty
        Me.txtStateDistribution2.Text = String.Empty
        Me.txtStateDistribution1.Text = String.Empty
        Me.txtStateIdNo2.Text = String.Empty
        Me.txtStateIdNo1.Text = String.Empty
        Me.txtStateTaxWithheld2.Text = String.Empty
        Me.txtStateTaxWithheld1.Text = String.Empty
        Me.txtFirstYearOfRoth.Text = String.Empty
        Me.txtAmtTotalContribution.Text = String.Empty
        Me.txtAmtToIRR.Text = String.Empty
        Me.txtYourPercentage.Text = String.Empty
        Me.txtAmtOther.Text = String.Empty
        Me.txtDistributionCode.Text = String.Empty
        Me.txtAmtSecurities.Text = String.Empty
        Me.txtAmtInsurance.Text = String.Empty
        Me.txtAmtFederalTax.Text = String.Empty
        Me.txtAmtCapitalGain.Text = String.Empty
        Me.txtAmtGrossDistribution.Text = String.Empty
        Me.txtAmtTaxable.Text = String.Empty
        Me.chkIsCorrected.CheckState = CheckState.Unchecked
        Me.chkIsNotDetermined.CheckState = CheckState.Unchecked
        Me.chkIsTotalDistribution.CheckState = CheckState.Unchecked
        Me.chkIsIRASEPSIMPLE.CheckState = CheckState.Unchecked
        Me.chkIsFATCA.CheckState = CheckState.Unchecked
        Me.chkIsVoid.CheckState = CheckState.Unchecked
        Me.chkStateFiling1.CheckState = CheckState.Unchecked
        Me.chkStateFiling2.CheckState = CheckState.Unchecked
        Me.chkStateFiling1.Enabled = False
        Me.chkStateFiling2.Enabled = False


        ' Setting Text to empty on the date picker is how the payment date is cleared in both
        ' reset methods.
        Me.dtpPaymentDate.Text = String.Empty
        Me.Vm.TransId = String.Empty
    End Sub

    ''' <summary>
    ''' Resets the data in the tax data area
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        ' Same clearing as ResetTaxData, except that the corrected check box, txtAccountNumber and
        ' Vm.TransId are kept, so the form stays tied to the record being corrected.
        Me.chkIsVoid.Enabled = False
        Me.txtPercentOther.Text = String.Empty
        Me.txtState2.Text = String.Empty
        Me.txtState1.Text = String.Empty
        Me.txtLocal2.Text = String.Empty
        Me.txtLocal1.Text = String.Empty
        Me.txtLocalDistribution2.Text = String.Empty
        Me.txtLocalDistribution1.Text = String.Empty
        Me.txtLocalTaxWithheld2.Text = String.Empty
        Me.txtLocalTaxWithheld1.Text = String.Empty
        Me.txtStateDistribution2.Text = String.Empty
        Me.txtStateDistribution1.Text = String.Empty
        Me.txtStateIdNo2.Text = String.Empty
        Me.txtStateIdNo1.Text = String.Empty
        Me.txtStateTaxWithheld2.Text = String.Empty
        Me.txtStateTaxWithheld1.Text = String.Empty
        Me.txtFirstYearOfRoth.Text = String.Empty
        Me.txtAmtTotalContribution.Text = String.Empty
        Me.txtAmtToIRR.Text = String.Empty
        Me.txtYourPercentage.Text = String.Empty
        Me.txtAmtOther.Text = String.Empty
        Me.txtDistributionCode.Text = String.Empty
        Me.txtAmtSecurities.Text = String.Empty
        Me.txtAmtInsurance.Text = String.Empty
        Me.txtAmtFederalTax.Text = String.Empty
        Me.txtAmtCapitalGain.Text = String.Empty
        Me.txtAmtGrossDistribution.Text = String.Empty
        Me.txtAmtTaxable.Text = String.Empty

        Me.chkIsNotDetermined.CheckState = CheckState.Unchecked
        Me.chkIsTotalDistribution.CheckState = CheckState.Unchecked
        Me.chkIsIRASEPSIMPLE.CheckState = CheckState.Unchecked
        Me.chkIsFATCA.CheckState = CheckState.Unchecked
        Me.chkIsVoid.CheckState = CheckState.Unchecked
        Me.dtpPaymentDate.Text = String.Empty
        Me.chkStateFiling1.CheckState = CheckState.Unchecked
        Me.chkStateFiling2.CheckState = CheckState.Unchecked
        Me.chkStateFiling1.Enabled = False
        Me.chkStateFiling2.Enabled = False
    End Sub

    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        ' Builds the path of the instruction document as application folder, then Vm.StrFolder,
        ' then Vm.F1099RInstruction, joined with backslashes, and passes it to
        ' WebApiCall.OpenSite.
        WebApiCall.OpenSite(My.Application.Info.DirectoryPath + "\" + Me.Vm.StrFolder + "\" + Me.Vm.F1099RInstruction)
        ' Puts the cursor back to the default arrow once the open call returns.
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only for controls whose TextChanged events are attached to
    ''' it. Any such edit marks the form as changed.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        Me.BChange = True
    End Sub
    ''' <summary>
    ''' Counterpart of TextBox_TextChanged for check boxes, setting the same BChange flag.
    ''' </summary>
    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        Me.BChange = True
    End Sub

    ''' <summary>
    ''' Commas are stripped before formatting, so "1,234.5" reaches FormatNumber as "1234.5". The
    ''' Boolean argument is True for every box when the form is a correction. Otherwise it is True
    ''' only for the taxable amount and the two state tax withheld boxes, and False for all others.
    ''' MaxLength is set to 16 each time the box is left.
    ''' </summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)

        Dim txt As TextBox = TryCast(sender, TextBox)
        Dim strTemp As String = txt.Text
        txt.MaxLength = 16
        strTemp = Replace(strTemp, ",", String.Empty)
        If Me.chkIsCorrected.Checked = True Then
            txt.Text = ValidationList.FormatNumber(strTemp, True)
        ElseIf (sender.name = "txtAmtTaxable" Or sender.name = "txtStateTaxWithheld1" Or sender.name = "txtStateTaxWithheld2") Then
            txt.Text = ValidationList.FormatNumber(strTemp, True)
        Else
            txt.Text = ValidationList.FormatNumber(strTemp, False)
        End If
    End Sub

    Private Sub AmtBox_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Allows only numeric characters, Backspace and the period. Every other key press is
        ' swallowed by setting Handled.
        If (Not Char.IsNumber(e.KeyChar)) AndAlso (e.KeyChar <> ControlChars.Back) AndAlso (e.KeyChar <> "."c) Then
            e.Handled = True
        End If
    End Sub

    Private Sub DateBox_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Same filter as AmtBox_KeyPress without the period, so only digits and Backspace get
        ' through.
        If (Not Char.IsNumber(e.KeyChar)) AndAlso (e.KeyChar <> ControlChars.Back) Then
            e.Handled = True
        End If
    End Sub

    Private Sub WholeNumber_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Identical rule to DateBox_KeyPress. It is kept as a separate handler for whole-number
        ' boxes.
        If (Not Char.IsNumber(e.KeyChar)) AndAlso (e.KeyChar <> ControlChars.Back) Then
            e.Handled = True
        End If
    End Sub

End Class
