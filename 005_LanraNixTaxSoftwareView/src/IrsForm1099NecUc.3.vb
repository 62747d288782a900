' Loads filer and recipient data from the first rows of BaseIrsFormVm.DtFiler and
' BaseIrsFormVm.DtTax, copying each column into both the view model's current recipient (and its
' parent filer) and the matching text boxes. FillData loads both tables together. FillPayerData
' repeats only the filer part and is called by SetNewViewModelByBtn, which then resets the
' recipient and tax inputs. Tax IDs are decrypted with DataEncryption as they are read. The load
' handler applies colors, clears the change flag and attaches event handlers.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms

Partial Public Class IrsForm1099NecUc
    Inherits UserControl

    ''' <summary>
    ''' Only row 0 of each table is read. When a table has no rows, its block is skipped and the
    ''' matching controls keep whatever they held. The current recipient is created first so every
    ''' later assignment has a target.
    ''' </summary>
    Private Sub FillData()
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm()
        End If

        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            End If

            ' The stored TaxId is decrypted once, and the plain value is used for both the model
            ' and the text box.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString)

            txtFilerFederalTaxId.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString
            txtFilerEntityName1.Text = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString
            txtFilerEntityName2.Text = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString


            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString
            txtFilerAddressLine1.Text = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString


            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString
            txtFilerAddressLine2.Text = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString

            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString

            ' The country code is compared case-insensitively, so "us" also takes the US branch. A
            ' US filer such as City "Austin", State "TX", Postal "78701" gives "Austin, TX 78701".
            ' Any other code adds a comma before the postal code, then ", " and the name returned
            ' by GetCountryName.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                Dim CountryName = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode)
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & ", " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode & CountryName
            Else
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & " " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            End If

            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString
            txtFilerPhone.Text = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString

            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString
            ' CInt on the string form throws if filerId is empty or not numeric.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString)
        End If

        ' Recipient fields come from DtTax row 0. Its EntityName2 fills both ParentCompany and
        ' EntityName2.
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString
            txtCompanyName.Text = Vm.CurrRecipientVm.ParentCompany

            Vm.CurrRecipientVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0)("TaxId").ToString)
            txtRecipientTaxId.Text = Vm.CurrRecipientVm.TaxId

            ' The raw cell value is assigned without ToString and is converted implicitly to the
            ' property's type.
            Vm.CurrRecipientVm.IsTaxIdSsn = BaseIrsFormVm.DtTax.Rows(0)("isTaxIdSSN")

            Vm.CurrRecipientVm.PersonNameFirst = BaseIrsFormVm.DtTax.Rows(0)("PersNameFirst").ToString
            txtRecipientNameFirst.Text = BaseIrsFormVm.DtTax.Rows(0)("PersNameFirst").ToString

            Vm.CurrRecipientVm.PersonNameMiddle = BaseIrsFormVm.DtTax.Rows(0)("PersNameMiddle").ToString
            txtRecipientNameMiddleInitial.Text = BaseIrsFormVm.DtTax.Rows(0)("PersNameMiddle").ToString

            Vm.CurrRecipientVm.PersonNameLast = BaseIrsFormVm.DtTax.Rows(0)("PersNameLast").ToString
            txtRecipientNameLast.Text = BaseIrsFormVm.DtTax.Rows(0)("PersNameLast").ToString

            Vm.CurrRecipientVm.PersonNameSuffix = BaseIrsFormVm.DtTax.Rows(0)("PersNameSuffix").ToString
            txtRecipientNameSuffix.Text = BaseIrsFormVm.DtTax.Rows(0)("PersNameSuffix").ToString


            Vm.CurrRecipientVm.AddressLine1 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine1").ToString
            txtRecipientAddressLine1.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine1").ToString

            Vm.CurrRecipientVm.AddressLine2 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine2").ToString
            txtRecipientAddressLine2.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine2").ToString

            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString

            Vm.CurrRecipientVm.City = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString
            Vm.CurrRecipientVm.StateOrProvince = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.PostalCode = BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString
            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString

            ' The US test reads the country code straight from the table row, not from the model.
            ' It still sees the same value assigned just above.
            If UCase(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString) <> "US" Then
                Dim CountryName = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.CountryCode)
                txtRecipientAddressCityStateCountryPostalCode.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString.Trim & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString & CountryName
            Else
                txtRecipientAddressCityStateCountryPostalCode.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString.Trim & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString & " " & BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString
            End If

            ' Removing every " ," tidies an empty state in the non-US form. For example, "Paris"
            ' with no state and postal "75001" first builds "Paris, , 75001…", which becomes
            ' "Paris, 75001…".
            txtRecipientAddressCityStateCountryPostalCode.Text = Replace(txtRecipientAddressCityStateCountryPostalCode.Text, " ,", "")

            ' Two different identifiers are read here. RecipientId goes to Vm.RecipientId and
            ' lbId, while the row's Id goes to the current recipient's Id.
            Vm.RecipientId = CInt(BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString)
            lbId.Text = BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString
            Vm.CurrRecipientVm.Id = CInt(BaseIrsFormVm.DtTax.Rows(0)("Id").ToString)

            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0)("Phone").ToString

            ' The account number is copied from ControlId only when the box is blank, so a value
            ' already present survives a refill.
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then
                txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlId").ToString
            End If

            'Assign the state code and state code values.
            '-----------------------------------------------------------

            Dim geo = New StateCodeVm()

            ' This also reads filer row 0 for the filer id, so the lookup runs only when DtFiler
            ' holds a row.
            Dim dtGeo = If(BaseIrsFormVm.DtFiler.Rows.Count > 0, geo.GetStateByStateCode(BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString.Trim(), CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString)), Nothing)

            ' State code and state ID are filled only when all of these hold: the state box is
            ' blank, the lookup returned a row, and the recipient's country is US (trimmed and
            ' upper-cased). A recipient outside the US therefore never gets a state code filled
            ' from this lookup.
            If txtStateCode1.Text.Trim() = "" AndAlso dtGeo IsNot Nothing AndAlso dtGeo.Rows.Count > 0 AndAlso BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString.ToUpper.Trim() = "US" Then
                txtStateCode1.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString.ToUpper.Trim()
                txtStateId1.Text = dtGeo.Rows(0)("StateID").ToString.Trim()
            End If

        End If
        ' These two steps run even when both tables are empty, so the direct-filing state and the
        ' tax year are always refreshed.
        EnabledStateDirect()
        txtYear.Text = BaseVm.SoftwareTaxYear.ToString()

    End Sub

    ''' <summary>
    ''' The payer is loaded through the view model before FillPayerData copies the filer row into
    ''' the controls. The recipient and tax inputs are then reset, so the form shows the new payer
    ''' with no recipient. The filer argument is passed ByRef but is only read.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)

        Vm.RetrievePayerData(filer)

        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()


        ' The payer id is kept for later use. BChange is cleared so this load does not count as a
        ' user edit. The control is enabled only after all fields are set.
        _payerId = filer
        BChange = False

        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Repeats the filer half of FillData, setting the country code before city, state and postal
    ''' code. It does not touch recipient, tax, state-code or year fields.
    ''' </summary>
    Private Sub FillPayerData()
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm()
        End If

        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            End If

            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString)

            txtFilerFederalTaxId.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString
            txtFilerEntityName1.Text = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString
            txtFilerEntityName2.Text = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString


            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString
            txtFilerAddressLine1.Text = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString


            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString
            txtFilerAddressLine2.Text = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString

            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString
            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString

            ' Uses the same address format as FillData. A non-US country adds the postal code
            ' after a comma and then the country name.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                Dim CountryName = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode)
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & ", " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode & CountryName
            Else
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & " " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            End If

            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString
            txtFilerPhone.Text = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString

            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString
            ' As in FillData, a filerId that is not numeric makes CInt throw here.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString)
        End If


    End Sub

    ''' <summary>
    ''' The general style colors are applied first. pnlFilingDirect is then set to beige afterwards
    ''' so the style pass does not replace it.
    ''' </summary>
    Private Sub frm1099NEC_Load(eventSender As System.Object, eventArgs As System.EventArgs) Handles MyBase.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)

        pnlFilingDirect.BackColor = Color.Beige
        ' The change flag is cleared before SetEventHandlers attaches the handlers, and the notice
        ' text is set after them.
        BChange = False

        SetEventHandlers()
        Me.lbNotice.Text = BaseIrsFormVm.NoticeGeneral

    End Sub


End Class
