' Code-behind for a W-2G user control that moves data between the on-screen form and its view
' model, Vm. SetNewViewModel loads a filer and recipient, clears the tax fields, then FillData
' fills the screen from row 0 of BaseIrsFormVm.DtFiler and DtTax. Save copies the screen back into
' Vm through CopyViewToVm, runs ValidatorW2G, and calls Vm.UpdateTaxData only when validation
' finds nothing. ResetWithoutRecipient blanks and disables the control. The BChange flag is
' cleared after every load, reset or successful save, and _payerId carries the filer from
' SetNewViewModel into later saves.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsFormW2GUc
    Inherits UserControl


    ''' <summary>
    ''' Returns Nothing when no recipient is shown, the validator's non-empty error dictionary when
    ''' checks fail, and otherwise whatever UpdateTaxData returns. Callers must tell Nothing apart
    ''' from an empty dictionary.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        Dim validationResults As Dictionary(Of String, String)

        ' A recipient counts as missing only when both the last name and the city/state/zip line
        ' are empty, so either one being filled lets the save go on.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            MsgBox("Please select a recipient first.", vbInformation, "W-2G")
            Return Nothing
        End If

        ' This copy must run before the date check below, because it sets Vm.DateWon from the raw
        ' text, which can still be the placeholder.
        CopyViewToVm()
        Dim val As New ValidatorW2G
        ' The placeholder that SetNewViewModel puts in the date box is turned into an empty date,
        ' so the validator never treats it as a real date.
        If dptDateWon.Text = "MM/DD/YYYY" Then
            Vm.DateWon = ""
        End If
        validationResults = val.Valid(Vm)
        If validationResults.Count > 0 Then
            Return validationResults
        Else
            ' BChange is cleared only on this path, so a failed validation leaves the control
            ' marked as changed.
            If validationResults.Count = 0 Then
                validationResults = Vm.UpdateTaxData()
                BChange = False
            End If
            Return validationResults
        End If
    End Function



    ''' <summary>
    ''' Only reads the two ByRef arguments and never assigns them. The filer is retrieved before the
    ''' recipient, and the tax fields are cleared before FillData so that FillData's empty-state
    ''' check below always sees a blank box.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        FillData()

        ' ResetTaxData has just emptied the date, so the gray placeholder set here is what the
        ' user sees until they pick a date.
        dptDateWon.Text = "MM/DD/YYYY"
        dptDateWon.ForeColor = Color.Gray


        ' Kept so that CopyViewToVm can set Vm.CurrFilerId on a later Save.
        _payerId = filer
        BChange = False
        Me.Enabled = True
    End Sub


    ''' <summary>
    ''' Money boxes go through TrimCommaSeparator, and the other text boxes are trimmed. The state
    ''' name and state ID are also upper-cased.
    ''' </summary>
    Private Sub CopyViewToVm()
        Vm.CurrFilerId = _payerId
        Vm.IsVoid = chkIsVoid.Checked
        Vm.IsCorrected = chkIsCorrected.Checked
        Vm.AmtReportWinnings = txtAmtReportWinnings.Text.TrimCommaSeparator
        Vm.DateWon = dptDateWon.Text
        ' Wager type is stored as the combo's position, not its text, so reordering the combo
        ' items changes the saved value.
        Vm.WagerType = cboWagerType.SelectedIndex
        Vm.AmtFederalTax = txtAmtFederalTax.Text.TrimCommaSeparator
        Vm.TransactionName = txtTransactionName.Text.Trim
        Vm.RaceName = txtRaceName.Text.Trim
        Vm.AmtWagerWinnings = txtAmtWagerWinnings.Text.TrimCommaSeparator
        Vm.CashierNumber = txtCashierNumber.Text.Trim
        Vm.WindowTaxId = txtWindowTaxId.Text.Trim
        Vm.WindowNumber = txtWindowNumber.Text.Trim
        Vm.FirstId = txtFirstId.Text.Trim
        Vm.SecondId = txtSecondId.Text.Trim
        Vm.StateName = txtStateName.Text.Trim.ToUpper
        Vm.StateId = txtStateId.Text.Trim.ToUpper
        Vm.StateWinnings = txtStateWinnings.Text.TrimCommaSeparator
        Vm.StateTaxWithheld = txtStateTaxWithheld.Text.TrimCommaSeparator
        Vm.LocalWinnings = txtLocalWinnings.Text.TrimCommaSeparator
        Vm.LocalTaxWithheld = txtLocalTaxWithheld.Text.TrimCommaSeparator
        Vm.LocalName = txtLocalName.Text.Trim
    End Sub

    Private Sub FillData()
        ' Creates an empty recipient when none exists, so the property assignments below always
        ' have a target.
        If (Vm.CurrRecipientVm Is Nothing) Then
            Vm.CurrRecipientVm = New RecipientVm
        End If
        ' Only row 0 of each table is used, and either block is skipped when its table is empty,
        ' which leaves those screen fields as they were.
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            ' A blank or non-boolean IsTaxIdSSN value makes CBool throw here.
            Vm.CurrRecipientVm.ParentFilerVm.IsTaxIdSsn = CBool(BaseIrsFormVm.DtFiler.Rows(0)("IsTaxIdSSN").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.BusinessEntityId = CInt(BaseIrsFormVm.DtFiler.Rows(0)("Id").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("Id").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString
            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString
            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfPayer").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfEmployer").ToString()

            txtFederalNum.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString
            txtFilerName1.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1
            txtFilerName2.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1.ToString
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2.ToString
            Dim countryname As String
            ' A non-US filer gets "City, State, <country name>, PostalCode", while a US filer gets
            ' "City, State PostalCode".
            If (UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US") Then
                countryname = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) & ", "
            Else
                countryname = " "
            End If
            txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & countryname & Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number.ToString
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString()
            ' Overwrites the Id taken from the "Id" column above, so the filerId column is the
            ' value that stays.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString())
        End If
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.IsTaxIdSsn = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsTaxIdSsn").ToString()), True, False)
            Vm.CurrRecipientVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0)("TaxId").ToString())
            ' The window tax ID box shows the recipient's decrypted tax ID from the tax row.
            txtWindowTaxId.Text = DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0)("TaxId").ToString())
            Vm.CurrRecipientVm.Id = CInt(BaseIrsFormVm.DtTax.Rows(0)("Id").ToString())
            Vm.CurrRecipientVm.PersonNameFirst = BaseIrsFormVm.DtTax.Rows(0)("PersNameFirst").ToString()
            Vm.CurrRecipientVm.PersonNameMiddle = BaseIrsFormVm.DtTax.Rows(0)("PersNameMiddle").ToString
            Vm.CurrRecipientVm.PersonNameLast = BaseIrsFormVm.DtTax.Rows(0)("PersNameLast").ToString()
            Vm.CurrRecipientVm.PersonNameSuffix = BaseIrsFormVm.DtTax.Rows(0)("PersNameSuffix").ToString()
            Vm.CurrRecipientVm.AddressLine1 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine1").ToString
            Vm.CurrRecipientVm.AddressLine2 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine2").ToString
            Vm.CurrRecipientVm.City = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.StateOrProvince = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.PostalCode = BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString
            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString
            ' This assumes CurrRecipientVm.Phone already exists. Unlike the filer's phone above,
            ' it is not created here when it is Nothing.
            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0)("Phone").ToString()

            txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst.ToString
            txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle.ToString
            txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast.ToString
            txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix.ToString
            txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.AddressLine1.ToString
            txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.AddressLine2.ToString
            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString
            ' RecipientId on Vm comes from the tax row's RecipientId column, separate from
            ' CurrRecipientVm.Id.
            Me.Vm.RecipientId = CInt(BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString())
            Vm.CurrRecipientVm.Id = CInt(BaseIrsFormVm.DtTax.Rows(0)("Id").ToString())
            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString
            Dim countryname As String
            If (UCase(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()) <> "US") Then
                countryname = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.CountryCode)
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString() & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString() & countryname
            Else
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString() & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() & " " & BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()
            End If
            ' Removes space-comma pairs left by empty parts. For a non-US recipient with no postal
            ' code, "City, ST, , Name" becomes "City, ST, Name". Only the recipient line is
            ' cleaned this way.
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")
            Dim dt As DataTable = Nothing
            ' The state lookup needs the filer's ID, so it runs only when a filer row exists, and
            ' dt stays Nothing otherwise.
            If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then dt = (New StateCodeVm).GetStateByStateCode(BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString().Trim, CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString()))
            ' State fields are filled automatically only for US recipients whose state code the
            ' lookup finds, and only when the state box is still empty.
            If txtStateName.Text = "" AndAlso dt IsNot Nothing AndAlso dt.Rows.Count > 0 AndAlso BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString().ToUpper.Trim() = "US" Then
                txtStateName.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString.ToUpper.Trim()
                txtStateId.Text = dt.Rows(0)("StateID").ToString.Trim()
            End If
        End If
        ' Shows the last two digits of the four-digit software tax year.
        txtYear.Text = BaseVm.SoftwareTaxYear.ToString().Substring(2, 2)
    End Sub


    ''' <summary>
    ''' Formats a stored number for display. For example, "1234.5" has its commas stripped, then
    ''' becomes "1,234.50", and "0" becomes "0.00". Null or empty input returns "", and text that is
    ''' not numeric makes CDec throw.
    ''' </summary>
    Public Function GetNumEmpty(dbDataNum As String) As String
        If String.IsNullOrEmpty(dbDataNum) Then
            Return ""
        Else
            dbDataNum = Replace(dbDataNum, ",", String.Empty)
            Return CDec(dbDataNum).ToString("#,###,###,##0.00")
        End If
    End Function

    ''' <summary>
    ''' Puts the control in its no-recipient state. It is disabled first, so it cannot be edited
    ''' until SetNewViewModel enables it again.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        BChange = False
        txtYear.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Clears only the payer and recipient display boxes, not the view model, so Vm keeps the last
    ''' loaded recipient until the next load.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()
        txtFilerName1.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerName2.Text = String.Empty
        txtFilerPhone.Text = String.Empty
        txtWindowTaxId.Text = String.Empty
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
    ''' Clears every tax entry box, sets the wager type back to its first item, and disables the
    ''' void box, which stays disabled until other code turns it on.
    ''' </summary>
    Private Sub ResetTaxData()
        chkIsCorrected.CheckState = CheckState.Unchecked
        chkIsVoid.Enabled = False
        txtAmtReportWinnings.Text = String.Empty
        dptDateWon.Text = String.Empty
        chkIsVoid.CheckState = CheckState.Unchecked
        cboWagerType.SelectedIndex = 0
        txtTypeWager.Text = String.Empty
        txtAmtFederalTax.Text = String.Empty
        txtTransactionName.Text = String.Empty
        txtRaceName.Text = String.Empty
        txtAmtWagerWinnings.Text = String.Empty
        txtCashierNumber.Text = String.Empty
        txtWindowNumber.Text = String.Empty
        txtFirstId.Text = String.Empty
        txtSecondId.Text = String.Empty
        txtStateName.Text = String.Empty
        txtStateId.Text = String.Empty
        txtStateWinnings.Text = String.Empty
        txtStateTaxWithheld.Text = String.Empty
        txtLocalWinnings.Text = String.Empty
        txtLocalTaxWithheld.Text = String.Empty
        txtLocalName.Text = String.Empty

        ' Clearing TransId means the next save is not tied to the transaction that was loaded
        ' before.
        Vm.TransId = String.Empty
    End Sub

End Class
