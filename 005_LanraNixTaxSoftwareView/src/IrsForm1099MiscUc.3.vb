' Fills the 1099-MISC user control from the data tables held on BaseIrsFormVm, reading only row
' zero of each. FillData copies the filer row and the recipient row into the current RecipientVm
' (and its parent FilerVm) and into the matching text boxes, decrypting tax ids along the way.
' FillPayerData repeats only the filer half. SetNewViewModelByBtn asks the view model for a
' payer's data, runs FillPayerData, then clears the recipient and tax inputs. The Load handler
' applies colors, clears the change flag and wires the event handlers.
Imports LanraNix.TaxSoftware.Enums.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms

Partial Public Class IrsForm1099MiscUc
    Inherits System.Windows.Forms.UserControl


    ''' <summary>  Fill data from DB  </summary>
    Private Sub FillData()

        ' An existing CurrRecipientVm is reused and its fields overwritten, so values from a
        ' previous recipient survive only where a table has no rows to replace them.
        If Vm.CurrRecipientVm Is Nothing Then Vm.CurrRecipientVm = New RecipientVm()
        'Filer Information
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            'Filer Federal Tax Identification Number 
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            ' The TaxId column holds encrypted text; the decrypted value is what both the view
            ' model and the visible text box receive.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
            txtFilerFederalTaxId.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            'filer name - First line
            txtFilerEntityName1.Text = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            'filer name - Second line
            txtFilerEntityName2.Text = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            'Filer Address - First line(street name)
            txtFilerAddressLine1.Text = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            'Filer Address - Second line
            txtFilerAddressLine2.Text = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            'Filer Address - City,State,Zip (Two-letter state abbreviation)
            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()


            ' UCase makes the test case-insensitive but does not trim. A US address reads "City,
            ' ST 12345"; any other code uses commas throughout and appends ", " plus whatever
            ' GetCountryName returns for the code.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then

                Dim Country As String = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode)
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & ", " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode & Country

            Else
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & " " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode

            End If
                'Filer Phone
                If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()

                Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            txtFilerPhone.Text = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString()
            ' CInt on the text of filerId throws if the column is empty or not numeric, so the
            ' filer row must carry a valid id.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString())
        End If
        'Recipient information
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' ParentCompany and EntityName2 both take the recipient row's EntityName2 column, and
            ' the company text box shows that same value.
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            'Recipient Company Name
            txtCompanyName.Text = Vm.CurrRecipientVm.ParentCompany

            'Recipient Tax Payer Identification Number
            Vm.CurrRecipientVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0)("TaxId").ToString())
            txtRecipientTaxId.Text = Vm.CurrRecipientVm.TaxId
            ' Unlike its neighbours, this column is assigned as the raw cell object without
            ' ToString, so its conversion depends on the property's declared type.
            Vm.CurrRecipientVm.IsTaxIdSsn = BaseIrsFormVm.DtTax.Rows(0)("isTaxIdSSN")
            'Recipient name
            Vm.CurrRecipientVm.PersonNameFirst = BaseIrsFormVm.DtTax.Rows(0)("PersNameFirst").ToString()
            'Recipient First Name
            txtRecipientNameFirst.Text = BaseIrsFormVm.DtTax.Rows(0)("PersNameFirst").ToString()
            Vm.CurrRecipientVm.PersonNameMiddle = BaseIrsFormVm.DtTax.Rows(0)("PersNameMiddle").ToString()
            'Recipient Second Name
            txtRecipientNameMiddleInitial.Text = BaseIrsFormVm.DtTax.Rows(0)("PersNameMiddle").ToString()
            Vm.CurrRecipientVm.PersonNameLast = BaseIrsFormVm.DtTax.Rows(0)("PersNameLast").ToString()
            'Recipient Last  Name
            txtRecipientNameLast.Text = BaseIrsFormVm.DtTax.Rows(0)("PersNameLast").ToString()
            Vm.CurrRecipientVm.PersonNameSuffix = BaseIrsFormVm.DtTax.Rows(0)("PersNameSuffix").ToString()
            txtRecipientNameSuffix.Text = BaseIrsFormVm.DtTax.Rows(0)("PersNameSuffix").ToString()
            'Recipient Address - Street
            Vm.CurrRecipientVm.AddressLine1 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine1").ToString()
            txtRecipientAddressLine1.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine1").ToString()
            Vm.CurrRecipientVm.AddressLine2 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine2").ToString()
            'Recipient Address Street line-2
            txtRecipientAddressLine2.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine2").ToString()
            'Recipient Address-City/State/Zip/Country
            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.City = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.StateOrProvince = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.PostalCode = BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()
            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()

            Dim CountryName As String

            ' The recipient line is built from the row cells rather than the view model, and only
            ' the city is trimmed before joining.
            If UCase(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()) <> "US" Then

                CountryName = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.CountryCode)
                txtRecipientAddressCityStateCountryPostalCode.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString().Trim() & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString() & CountryName
            Else
                txtRecipientAddressCityStateCountryPostalCode.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString().Trim() & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() & " " & BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()
            End If
            ' This strips every " ," pair left by an empty or space-padded part. For example,
            ' non-US city "Paris", empty state and postal "75001" first gives "Paris, , 75001, "
            ' plus the country name; removing " ," leaves "Paris, 75001, " plus the name.
            txtRecipientAddressCityStateCountryPostalCode.Text = Replace(txtRecipientAddressCityStateCountryPostalCode.Text, " ,", "")
            'Record Id
            Vm.RecipientId = CInt(BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString())
            'Id
            lbId.Text = BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString()
            ' Two different columns feed two ids: RecipientId goes to Vm.RecipientId and the
            ' label, while Id goes to CurrRecipientVm.Id.
            Vm.CurrRecipientVm.Id = CInt(BaseIrsFormVm.DtTax.Rows(0)("Id").ToString())
            'Account Number (requested for optional use by filer)
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlId").ToString()
            ' The filer id is read from the first DtFiler row, so the lookup runs only when DtFiler
            ' holds a row. The lookup is keyed by the trimmed recipient state and that filer id.
            Dim dtState As DataTable = Nothing
            If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then dtState = New StateCodeVm().GetStateByStateCode(BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString().Trim(), CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString()))
            ' The state fields are filled only when txtStateCode1 is blank, the lookup returned a
            ' row, and the trimmed, upper-cased country is US, so a state the user already typed
            ' is kept. For example, a stored state "tx " becomes "TX", and the StateID comes from
            ' the first lookup row.
            If txtStateCode1.Text.Trim() = "" AndAlso dtState IsNot Nothing AndAlso dtState.Rows.Count > 0 AndAlso BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString().ToUpper.Trim = "US" Then
                txtStateCode1.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString().ToUpper().Trim
                txtStateId1.Text = dtState.Rows(0)("StateID").ToString().Trim
            End If

        End If
        ' This runs whether or not either table had rows, and the tax year always comes from
        ' BaseVm.SoftwareTaxYear rather than from the tax row.
        EnabledStateDirect()
        'Tax Year
        txtYear.Text = BaseVm.SoftwareTaxYear.ToString()
    End Sub

    ''' <summary>
    ''' The order matters: RetrievePayerData runs before FillPayerData reads BaseIrsFormVm.DtFiler,
    ''' and the recipient and tax inputs are reset only after the payer fields are shown. The
    ''' parameter is passed ByRef but is only read here.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()

        ' The chosen filer id is kept in _payerId, BChange is cleared so the fresh load starts
        ' unchanged, and the whole control is enabled.
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub
    ''' <summary>
    ''' FillPayerData is the filer half of FillData without the recipient fields or the tax year, so
    ''' a change to the filer mapping has to be made in both places.
    ''' </summary>
    Private Sub FillPayerData()

        If Vm.CurrRecipientVm Is Nothing Then Vm.CurrRecipientVm = New RecipientVm()
        'Filer Information
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            'Filer Federal Tax Identification Number 
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
            txtFilerFederalTaxId.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            'filer name - First line
            txtFilerEntityName1.Text = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            'filer name - Second line
            txtFilerEntityName2.Text = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            'Filer Address - First line(street name)
            txtFilerAddressLine1.Text = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            'Filer Address - Second line
            txtFilerAddressLine2.Text = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            'Filer Address - City,State,Zip (Two-letter state abbreviation)
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()

            ' This follows the same rule as FillData: a US address gets "City, ST 12345", and any
            ' other code gets comma-separated parts plus the GetCountryName result.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                Dim Country As String = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode)
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & ", " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode & Country
            Else
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & " " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            End If
            'Filer Phone
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            txtFilerPhone.Text = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString()
            ' As in FillData, a blank or non-numeric filerId makes CInt throw here, after the
            ' earlier fields have already been written.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString())
        End If

    End Sub

    ''' <summary>
    ''' The load handler applies the shared form and control colors before setting the filing-direct
    ''' panel color, so the panel value overrides the styling for that panel. BChange is cleared
    ''' before SetEventHandlers runs.
    ''' </summary>
    Private Sub frm1099MISC_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        pnlFilingDirect.BackColor = ColorTranslator.FromOle(&H80000005)
        BChange = False
        SetEventHandlers()
        ' The notice label shows BaseIrsFormVm.NoticeGeneral with an empty string appended, so the
        ' text is exactly the general notice.
        lbNotice.Text = BaseIrsFormVm.NoticeGeneral &
                        ""
    End Sub
End Class
