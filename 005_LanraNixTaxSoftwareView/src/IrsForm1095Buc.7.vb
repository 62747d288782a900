' Loads the filer and recipient details for the 1095 screen and clears its input controls.
' SetNewViewModel drives the sequence: Vm fetches the payer and recipient rows, ResetTaxData
' clears the tax section, FillData copies the first row of BaseIrsFormVm.DtFiler and DtTax into
' view-model objects and text boxes, and then the control is enabled. ResetPayerAndRecipientData
' clears only the filer and recipient text boxes, and ResetTaxDataForCorrection clears the tax
' section while keeping the transaction id and the corrected flag.
Imports LanraNix.TaxSoftware.ViewModel

Partial Public Class IrsForm1095Buc
    Inherits System.Windows.Forms.UserControl


#Region "Variables"

#End Region

#Region "Controls"

#End Region

#Region "Methods"

    ''' <summary>
    ''' Fetch data from Vm to fill user controls
    ''' </summary>
    Private Sub FillData()

        ' Creates the recipient object first, because every later assignment in this method
        ' reaches through Vm.CurrRecipientVm.
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm()
        End If

        ' Only row 0 of DtFiler is read. If the table is empty, this block is skipped and the
        ' filer text boxes keep whatever text they already held.
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then

            'Fill payer information
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                ' Creates the filer object lazily so the property assignments below have a target.
                ' An existing object is reused and its values are overwritten.
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            End If
            'Payerdetl
            Vm.CurrRecipientVm.ParentFilerVm.IsTaxIdSsn = BaseIrsFormVm.DtFiler.Rows(0)("IsTaxIdSSN").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.BusinessEntityId = BaseIrsFormVm.DtFiler.Rows(0)("Id").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.Id = BaseIrsFormVm.DtFiler.Rows(0)("Id").ToString()
            ' The TaxId column holds encrypted text. It is decrypted here, and the plain value is
            ' shown in txtFederalNum.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = Utilities.DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                ' Phone must exist before Phone.Number is assigned on the next line, or that
                ' assignment would raise a NullReferenceException.
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString()
            txtFederalNum.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
            ' The name is written only when at least one part is non-empty, and the parts are
            ' joined with a space. For example, "North" and "" gives "North " with a trailing
            ' space. If both are empty, txtFilerName keeps its previous text.
            If (Not String.IsNullOrEmpty(Vm.CurrRecipientVm.ParentFilerVm.EntityName1)) Or Not String.IsNullOrEmpty(Vm.CurrRecipientVm.ParentFilerVm.EntityName2) Then
                txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            End If
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1.ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2.ToString()

            If String.IsNullOrEmpty(Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince) Then
                ' In either branch, the city box gets City and txtFilerAddressZip gets the name
                ' returned by GetStateName. txtFilerAddressState gets the country name, a comma
                ' and the postal code, for example "<country>, 12345".
                txtFilerCity.Text = Vm.CurrRecipientVm.ParentFilerVm.City
                txtFilerAddressZip.Text = BaseIrsFormVm.GetStateName(Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince)
                txtFilerAddressState.Text = BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) _
                    & ", " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            Else
                txtFilerCity.Text = Vm.CurrRecipientVm.ParentFilerVm.City
                txtFilerAddressZip.Text = BaseIrsFormVm.GetStateName(Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince)
                txtFilerAddressState.Text = BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) _
                                   & ", " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            End If
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number.ToString()


            ' Replaces the Id set earlier from the "Id" column with the "filerId" column.
            ' BusinessEntityId still holds the "Id" value.
            Vm.CurrRecipientVm.ParentFilerVm.Id = BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString()
            'Payerdetl

        End If


        ' Recipient details come from row 0 of DtTax only. With no rows, the recipient view model
        ' and text boxes are left as they were.
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            'recipientdetl
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.IsTaxIdSsn = If(BaseIrsFormVm.DtTax.Rows(0)("IsTaxIdSsn").ToString(), True, False)
            ' Like the filer TaxId, the recipient TaxId is stored encrypted and is decrypted
            ' before it reaches txtTaxpayerNo.
            Vm.CurrRecipientVm.TaxId = Utilities.DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0)("TaxId").ToString())
            Vm.CurrRecipientVm.Id = BaseIrsFormVm.DtTax.Rows(0)("Id").ToString()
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
            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0)("Phone").ToString()


            ' Supplier Data
            txtTaxpayerNo.Text = Vm.CurrRecipientVm.TaxId.ToString()
            txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst.ToString()
            txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle.ToString()
            txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast.ToString()
            txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix.ToString()

            txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.AddressLine1.ToString()
            txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.AddressLine2.ToString()
            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()

            ' Vm.RecipientId and CurrRecipientVm.Id come from two different columns, "RecipientId"
            ' and "Id", so they can differ.
            Vm.RecipientId = BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString()
            Vm.CurrRecipientVm.Id = BaseIrsFormVm.DtTax.Rows(0)("Id").ToString()

            If String.IsNullOrEmpty(Vm.CurrRecipientVm.StateOrProvince) Then
                ' The recipient address boxes use the same layout as the filer boxes: the state
                ' name goes to the Zip box, and the country name, a comma and the postal code go
                ' to the State box.
                txtRecipientAddressCity.Text = Vm.CurrRecipientVm.City.ToString()
                txtRecipientAddressZip.Text = BaseIrsFormVm.GetStateName(Vm.CurrRecipientVm.StateOrProvince.ToString())
                txtRecipientAddressState.Text = BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.CountryCode.ToString()) & ", " _
                                        & Vm.CurrRecipientVm.PostalCode.ToString()
            Else
                txtRecipientAddressCity.Text = Vm.CurrRecipientVm.City.ToString()
                txtRecipientAddressZip.Text = BaseIrsFormVm.GetStateName(Vm.CurrRecipientVm.StateOrProvince.ToString())
                txtRecipientAddressState.Text = BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.CountryCode.ToString()) & ", " _
                                & Vm.CurrRecipientVm.PostalCode.ToString()
            End If
            'recipientdetl
        End If
        ' Runs after both blocks, so any country codes read above are already in the view models
        ' when the country list is rebuilt.
        CountryList()

    End Sub
    ''' <summary>
    ''' Clears only the payer and recipient text boxes. The view-model objects keep their values.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()

        'Starting balance payer
        txtFilerName.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerCity.Text = String.Empty
        txtFilerAddressZip.Text = String.Empty
        txtFilerAddressState.Text = String.Empty
        txtFilerPhone.Text = String.Empty
        txtFederalNum.Text = String.Empty

        'Starting bal recipient
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtTaxpayerNo.Text = String.Empty
        ' txtRecipientDob is cleared here, although FillData never fills it.
        txtRecipientDob.Text = String.Empty

        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCity.Text = String.Empty
        txtRecipientAddressZip.Text = String.Empty
        txtRecipientAddressState.Text = String.Empty
    End Sub

    ''' <summary>
    ''' To set a new view model for the screen
    ''' </summary>
    ''' <param name="currentRecipient">recipient id to fetch data</param>
    ''' <param name="filer">filer id to fetch data</param>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)

        ' Payer data is fetched before recipient data, and both are fetched before FillData reads
        ' the DtFiler and DtTax tables. The ByRef arguments are only read here, never assigned.
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ' The tax section is cleared before FillData runs, so controls left over from the previous
        ' recipient do not survive into the new one.
        ResetTaxData()
        ' Records the filer id passed in, separately from the filer Id that FillData writes into
        ' the view model.
        _payerId = filer
        FillData()
        ResetL17L34Date()
        ' BChange is cleared after all the filling and resetting above. Whatever those steps set
        ' it to, it is false when the control is enabled on the next line.
        BChange = False
        Enabled = True
    End Sub

    ''' <summary>
    ''' Reset tax data for payer and recipient data
    ''' </summary>
    Private Sub ResetTaxData()
        ' The void checkbox is disabled and unchecked, so a freshly loaded record starts as not
        ' void.
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtEmployerCity.Text = String.Empty
        txtEmployerEin.Text = String.Empty
        txtEmployerName.Text = String.Empty
        txtEmployerPostal.Text = String.Empty
        txtEmployerState.Text = String.Empty
        txtEmployerStreet.Text = String.Empty
        ' Selects the first code. This requires cbbCodeA to have at least one item, because
        ' SelectedIndex 0 on an empty combo box throws ArgumentOutOfRangeException.
        cbbCodeA.SelectedIndex = 0
        ' The data source is detached before CountryList runs, so the country combo box is rebuilt
        ' rather than kept bound to the old list.
        cboCountry.DataSource = Nothing
        CountryList()
        ResetCoveredData()
        ' Clearing TransId is the main difference from ResetTaxDataForCorrection, which keeps it.
        Vm.TransId = String.Empty
        GiveEmpty()
        TabControl1.SelectedTab = TabPage1
        ' The corrected flag is reset here but not in the correction variant.
        chkIsCorrected.CheckState = CheckState.Unchecked
        Dim ObjMdiHostVm As MdiHostVm = New MdiHostVm
        ' A new MdiHostVm instance is created on each call, only to compute the drop-down width
        ' from cbbCodeA.
        cbbCodeA.DropDownWidth = ObjMdiHostVm.DropDownWidth(cbbCodeA)
    End Sub
    ''' <summary>
    ''' Reset tax data for payer and recipient data
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        ' Does the same steps as ResetTaxData, except that it leaves Vm.TransId and chkIsCorrected
        ' untouched. A correction keeps its transaction id and corrected state while the tax
        ' fields are cleared.
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtEmployerCity.Text = String.Empty
        txtEmployerEin.Text = String.Empty
        txtEmployerName.Text = String.Empty
        txtEmployerPostal.Text = String.Empty
        txtEmployerState.Text = String.Empty
        txtEmployerStreet.Text = String.Empty
        cbbCodeA.SelectedIndex = 0
        cboCountry.DataSource = Nothing
        CountryList()
        ResetCoveredData()
        GiveEmpty()
        TabControl1.SelectedTab = TabPage1
        ' The drop-down width is recalculated after the combo box has been reset to its first
        ' item, just as in ResetTaxData.
        Dim ObjMdiHostVm As MdiHostVm = New MdiHostVm
        cbbCodeA.DropDownWidth = ObjMdiHostVm.DropDownWidth(cbbCodeA)
    End Sub
#End Region

End Class
