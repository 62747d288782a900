' Moves data between a filer or recipient view model and the form's controls, validates and saves
' it, and reacts to country, tax-id type and button events. CopyVmToView fills controls from _vm,
' picking fields by _entityType and resolving the country code through a SQLite lookup.
' CopyViewToVm does the reverse, trimming input and collapsing repeated spaces. SaveData calls
' CopyViewToVm, runs the validators and, when no errors remain, calls _vm.Update and passes the
' new id to SaveTempStateCode. The save buttons read SaveData's result: Nothing means a dialog was
' already shown, an empty dictionary means success, and entries are shown to the user.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms
Imports System.Data.SQLite
Partial Friend Class Filer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows either the state/province combo or the free-text box, depending on whether
    ''' SetListOfStateOrProvince filled the combo, so callers fill the list first. With an empty
    ''' list the value goes into tbProvince; otherwise the combo item is selected by value.
    ''' </summary>
    Private Sub SetStateOrProvince(Optional selectedStateOrProvince As String = "")

        If cboStateOrProvince.Items.Count = 0 Then
            tbProvince.Text = selectedStateOrProvince
            cboStateOrProvince.Visible = False
            tbProvince.Visible = True
        Else
            cboStateOrProvince.SelectedValue = selectedStateOrProvince
            cboStateOrProvince.Visible = True
            tbProvince.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Fills the controls from _vm for the entity type the form edits; any other entity type leaves
    ''' the controls as they are.
    ''' </summary>
    Private Sub CopyVmToView()

        If _entityType = EntityTypeEnum.Filer Then
            ' fvm is Nothing when _vm is not a FilerVm, and then the filer-only contact fields
            ' below are skipped while the shared fields still come from _vm.
            Dim fvm = TryCast(_vm, FilerVm)
            txtTaxId.Text = _vm.TaxIdFormatted
            optEIN.Checked = Not _vm.IsTaxIdSsn
            optSSN.Checked = _vm.IsTaxIdSsn
            txtOfficeLocationCode.Text = _vm.OfficeLocationCode
            ' An empty office location code is shown as 0001 in the box, without changing _vm.
            If txtOfficeLocationCode.Text = "" Then
                txtOfficeLocationCode.Text = "0001"
            End If

            txtAddressLine1.Text = _vm.AddressLine1
            txtAddressLine2.Text = _vm.AddressLine2

            ' The country lookup runs only once the combo has a data source. An empty code
            ' defaults to US, and that default is written back into _vm.
            If cboCountry.DataSource IsNot Nothing Then
                If _vm.CountryCode = String.Empty Then _vm.CountryCode = "US"

                ' ACA work, chosen by software version or by form type, resolves the code against
                ' a separate country query; all other work uses the general one.
                If (_currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA) Or (GetFormType = "ACACompany") Or (GetFormType = "ACARecipient") Then
                    ' The parameter is placed in slot 1 of a two-slot array, and the query
                    ' receives it as @CountryCode.
                    Dim sqlParam1() As SQLiteParameter = New SQLiteParameter(1) {}

                    sqlParam1(1) = New SQLiteParameter("@CountryCode", _vm.CountryCode)

                    Dim result1 = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, QueryBuilder.GetAcaCountryName, sqlParam1)

                    ' When the query returns a row, its Code column selects the combo item;
                    ' otherwise the selection is cleared and the raw code is put in the combo
                    ' text, so an unmatched code such as XX stays visible.
                    If result1.Tables(0) IsNot Nothing AndAlso result1.Tables(0).Rows.Count > 0 Then
                        cboCountry.SelectedValue = result1.Tables(0).Rows(0)("Code").ToString()
                    Else
                        cboCountry.SelectedValue = String.Empty
                        cboCountry.Text = _vm.CountryCode
                    End If
                Else
                    Dim sqlParam1() As SQLiteParameter = New SQLiteParameter(1) {}

                    sqlParam1(1) = New SQLiteParameter("@CountryCode", _vm.CountryCode)

                    Dim result1 = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, QueryBuilder.GetCountryName, sqlParam1)

                    If result1.Tables(0) IsNot Nothing AndAlso result1.Tables(0).Rows.Count > 0 Then
                        cboCountry.SelectedValue = result1.Tables(0).Rows(0)("Code").ToString()
                    Else
                        cboCountry.SelectedValue = String.Empty
                        cboCountry.Text = _vm.CountryCode
                    End If

                End If

            End If

            txtCity.Text = _vm.City
            txtPostalCode.Text = _vm.PostalCode
            txtPhone.Text = _vm.Phone.Number

            txtFilerName1.Text = _vm.EntityName1
            txtFilerName2.Text = _vm.EntityName2

            ' An SSN-based tax id disables both the kind-of-payer and kind-of-employer combos; an
            ' EIN enables them.
            If _vm.IsTaxIdSsn Then
                cboKindOfPayer.Enabled = False
                cboKindOfEmployer.Enabled = False
            Else
                cboKindOfPayer.Enabled = True
                cboKindOfEmployer.Enabled = True
            End If

            ' The list is rebuilt for the current country before SetStateOrProvince chooses
            ' between combo and text box.
            SetListOfStateOrProvince()
            SetStateOrProvince(_vm.StateOrProvince)

            If fvm IsNot Nothing Then
                txtContactName.Text = fvm.ContactPerson
                txtContactEmail.Text = fvm.ContactEmail
                txtContactNumber.Text = fvm.Fax
                cboKindOfPayer.Text = fvm.KindOfPayer
                cboKindOfEmployer.Text = fvm.KindOfEmployer
                ' For a filer, the recipient-only email and account fields are hidden.
                lbRecipientEmail.Visible = False
                txtEmail.Visible = False
                lbAccount.Visible = False
                txtAccount.Visible = False
            End If

            ' A stored value longer than two characters is also placed in the combo text.
            If Len(_vm.StateOrProvince) > 2 Then
                cboStateOrProvince.Text = _vm.StateOrProvince
            End If

        ElseIf _entityType = EntityTypeEnum.Recipient Then
            ' rvm is dereferenced directly below, so this branch expects _vm to be a RecipientVm.
            Dim rvm = TryCast(_vm, RecipientVm)

            txtTaxId.Text = rvm.TaxIdFormatted
            ' With no formatted tax id the SSN option is checked by default; otherwise the two
            ' options follow IsTaxIdSsn.
            If rvm.TaxIdFormatted <> Nothing Then
                optEIN.Checked = Not rvm.IsTaxIdSsn
                optSSN.Checked = rvm.IsTaxIdSsn
            Else
                optSSN.Checked = True
            End If
            txtOfficeLocationCode.Text = rvm.OfficeLocationCode
            If txtOfficeLocationCode.Text = "" Then
                txtOfficeLocationCode.Text = "0001"
            End If

            txtAddressLine1.Text = rvm.AddressLine1
            txtAddressLine2.Text = rvm.AddressLine2

            If cboCountry.DataSource IsNot Nothing Then
                ' Recipients always use the general country query, with the same US default and
                ' the same fallback to raw text as the filer branch.
                If _vm.CountryCode = String.Empty Then _vm.CountryCode = "US"

                Dim sqlParam1() As SQLiteParameter = New SQLiteParameter(1) {}

                sqlParam1(1) = New SQLiteParameter("@CountryCode", _vm.CountryCode)

                Dim result1 = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, QueryBuilder.GetCountryName, sqlParam1)

                If result1.Tables(0) IsNot Nothing AndAlso result1.Tables(0).Rows.Count > 0 Then
                    cboCountry.SelectedValue = result1.Tables(0).Rows(0)("Code").ToString()
                Else
                    cboCountry.SelectedValue = String.Empty
                    cboCountry.Text = _vm.CountryCode

                End If
            End If

            txtCity.Text = rvm.City
            txtPostalCode.Text = rvm.PostalCode
            txtPhone.Text = rvm.Phone.Number

            If rvm IsNot Nothing Then
                ' The first name is shown trimmed and the middle name upper-cased; the other name
                ' parts are shown as stored.
                txtRecipientNameFirst.Text = rvm.PersonNameFirst.Trim
                txtRecipientNameMiddle.Text = rvm.PersonNameMiddle.ToUpper
                txtRecipientNameLast.Text = rvm.PersonNameLast
                txtRecipientNameSuffix.Text = rvm.PersonNameSuffix
                SetListOfStateOrProvince()
                SetStateOrProvince(rvm.StateOrProvince)
                txtRecipientNameAlternate.Text = rvm.EntityName2
                txtEmail.Text = rvm.Email
                txtAccount.Text = rvm.ControlId
                _businessId = rvm.BusinessEntityId
            End If

            If Len(rvm.StateOrProvince) > 2 Then
                cboStateOrProvince.Text = rvm.StateOrProvince
            End If
        End If

    End Sub
    ''' <summary>
    ''' Copies control values back into _vm. SaveData calls it before validating, so the validators
    ''' see the user's edits. Most text is trimmed, and StringUtil.RemoveDupSpaces collapses runs of
    ''' spaces.
    ''' </summary>
    Private Sub CopyViewToVm()
        _vm.CheckSave = CheckSave
        _vm.TaxId = txtTaxId.Text
        _vm.IsTaxIdSsn = optSSN.Checked
        _vm.IsFormLink = FormLink


        ' On a form whose title contains New, a blank office location code becomes 0001 before it
        ' is stored, matching the default that CopyVmToView shows.
        If Text.Contains("New") = True AndAlso txtOfficeLocationCode.Text = String.Empty Then
            txtOfficeLocationCode.Text = "0001"
        End If

        _vm.OfficeLocationCode = txtOfficeLocationCode.Text.Trim
        _vm.AddressLine1 = StringUtil.RemoveDupSpaces(txtAddressLine1.Text.Trim)
        _vm.AddressLine2 = StringUtil.RemoveDupSpaces(txtAddressLine2.Text.Trim)
        ' The country comes from the combo's selected value, which is the Code column chosen in
        ' CopyVmToView or by the user.
        _vm.CountryCode = cboCountry.SelectedValue

        ' With a filled list the combo's selected value is used, or an empty string when nothing
        ' is selected; with an empty list the free-text province box is read, mirroring
        ' SetStateOrProvince.
        If cboStateOrProvince.Items.Count > 0 Then
            _vm.StateOrProvince = If(cboStateOrProvince.SelectedValue Is Nothing, String.Empty, cboStateOrProvince.SelectedValue)
        Else
            _vm.StateOrProvince = tbProvince.Text.Trim
        End If

        _vm.City = StringUtil.RemoveDupSpaces(txtCity.Text.Trim)
        _vm.PostalCode = txtPostalCode.Text.Trim
        _vm.Phone.Number = txtPhone.Text.Trim
        ' ContactPerson is set here for both entity types without space collapsing; the filer
        ' branch below sets it again in collapsed form.
        _vm.ContactPerson = txtContactName.Text.Trim

        If (_entityType = EntityTypeEnum.Filer) Then
            Dim fvm = TryCast(_vm, FilerVm)
            _vm.EntityName1 = StringUtil.RemoveDupSpaces(txtFilerName1.Text.Trim)
            _vm.EntityName2 = StringUtil.RemoveDupSpaces(txtFilerName2.Text.Trim)

            If fvm IsNot Nothing Then
                fvm.CountryCode = cboCountry.SelectedValue
                fvm.ContactPerson = StringUtil.RemoveDupSpaces(txtContactName.Text.Trim)
                fvm.ContactEmail = txtContactEmail.Text.Trim
                fvm.Fax = txtContactNumber.Text.Trim
                fvm.KindOfPayer = cboKindOfPayer.Text
                fvm.KindOfEmployer = cboKindOfEmployer.Text
                fvm.OfficeLocationCode = txtOfficeLocationCode.Text.Trim
            End If
        ElseIf (_entityType = EntityTypeEnum.Recipient) Then
            Dim rvm = TryCast(_vm, RecipientVm)
            If rvm IsNot Nothing Then
                rvm.PersonNameFirst = StringUtil.RemoveDupSpaces(txtRecipientNameFirst.Text.Trim)
                rvm.PersonNameMiddle = txtRecipientNameMiddle.Text.Trim.ToUpper
                rvm.PersonNameLast = StringUtil.RemoveDupSpaces(txtRecipientNameLast.Text.Trim)
                rvm.PersonNameSuffix = txtRecipientNameSuffix.Text.Trim
                ' Description joins the encrypted tax id and the first, last and alternate names
                ' with single spaces, then trims the ends; for example, an empty alternate name
                ' leaves a trailing space that Trim removes.
                rvm.Description = (DataEncryption.Encrypt(txtTaxId.Text) + " " + txtRecipientNameFirst.Text + " " + txtRecipientNameLast.Text + " " + txtRecipientNameAlternate.Text).Trim
                rvm.EntityName2 = StringUtil.RemoveDupSpaces(txtRecipientNameAlternate.Text.Trim)
                rvm.Email = txtEmail.Text.Trim
                rvm.ControlId = txtAccount.Text.Trim

            End If

        End If

    End Sub

    ''' <summary>
    ''' The postal code limit is 10 characters when the combo text is United States in any letter
    ''' case, and 15 otherwise. The state list is then rebuilt for the new country, and the
    ''' drop-down width is recomputed by MdiHostVm.DropDownWidth.
    ''' </summary>
    Private Sub cboCountry_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboCountry.SelectedValueChanged
        If cboCountry.Text.ToUpper = "UNITED STATES" Then
            txtPostalCode.MaxLength = 10
        Else
            txtPostalCode.MaxLength = 15
        End If

        SetListOfStateOrProvince()

        Dim hostVm = New MdiHostVm
        Me.cboStateOrProvince.DropDownWidth = hostVm.DropDownWidth(cboStateOrProvince)
    End Sub

    ''' <summary>
    ''' Cancel clears the temporary state codes through a fresh FilerVm and sets Reload to 0 before
    ''' closing; the FormClosing handler also calls DeleteTempStateCode.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Dim Gvm = New ViewModel.FilerVm
        Gvm.DeleteTempStateCode()
        _vm.Reload = 0
        Close()
    End Sub

    ''' <summary>
    ''' Returns Nothing when a dialog has already been shown, a dictionary of errors when validation
    ''' fails, or the result of _vm.Update otherwise; callers treat an empty dictionary as success.
    ''' </summary>
    Public Function SaveData() As Dictionary(Of String, String)
        Dim FormError = New Dictionary(Of String, String)

        ' The SSN check runs only for an 11-character tax id, the length of a hyphenated
        ' nine-digit value such as NNN-NN-NNNN.
        If txtTaxId.Text.Length = 11 Then
            If Not ViewModel.ValidationTaxId.IsValidTaxId(txtTaxId.Text, optSSN.Checked, False) Then
                FormError.Add("Validation Tax Id invalid|rfin", "Please enter a valid SSN.   SSN could not be:  First 3-digit: 666.  000-XX-XXXX, XXX-00-XXXX, XXX-XX-0000.  123-45-6789, 219-09-9999, 078-05-1120.   111-11-1111, 222-22-2222, 333-33-3333, etc.")
            End If
        End If

        ' After the view is copied into _vm, a filer is checked with PayerValid and then
        ' EmailValid, and each call's result is assigned to FormError.
        CopyViewToVm()
        If (_entityType = EntityTypeEnum.Filer) Then
            Dim validationchecks = New ViewModel.FilerAndRecipientValidator
            FormError = validationchecks.PayerValid(_vm, "Filer")
            FormError = validationchecks.EmailValid(_vm.ContactEmail)
        End If
        If (_entityType = EntityTypeEnum.Recipient) Then
            ' For a recipient, the query reads a W298tcount value for this recipient id, which is
            ' passed in slot 1 of the array.
            Dim sqlParam() As SQLiteParameter = New SQLiteParameter(3) {}

            sqlParam(1) = New SQLiteParameter("@RecipientId", DirectCast(_vm, RecipientVm).Id)

            Dim resultChk = DbUtils.ExecuteSqLiteDataset(ViewModel.Base.DataConnString, QueryBuilder.GetW298TFormByRecipient, sqlParam)

            ' When that count is above zero, notes about the tax id type and the alternate name
            ' are collected. Any note is shown in a dialog, and SaveData returns Nothing without
            ' saving. With no notes, only the email is checked, and its errors stop the save the
            ' same way.
            If resultChk.Tables(0).Rows.Count > 0 And Integer.Parse(resultChk.Tables(0).Rows(0)("W298tcount").ToString()) > 0 Then
                If (GetFormType = "w2" Or GetFormType = "w2c" Or GetFormType = "ACA" Or GetFormType = "ACARecipient") = True Then
                    ' For W-2, W-2c, ACA and ACARecipient form types, a tax id that starts with 9,
                    ' 000 or 666, or ends in 00-0000, adds a note.
                    If _vm.TaxId.StartsWith("9") = True Or _vm.TaxId.StartsWith("000") Or _vm.TaxId.StartsWith("666") Or _vm.TaxId.EndsWith("00-0000") Then
                        FormError.Add("Validation tax id is ssn|rstate", "NOTE: Changing from using an SSN starts with 9/666/000 may impact forms that may have already been created for this user. Some forms cannot be filed using a recipient with an invalid SSN.")
                    End If

                End If

                If Not _vm.IsTaxIdSsn Then
                    FormError.Add("Validation tax is ssn|rstate", "NOTE: Changing from using an SSN to an EIN may impact forms that may have already been created for this user. Some forms cannot be filed using a recipient with an EIN.")
                End If
                If String.IsNullOrEmpty(_vm.EntityName2) = False Then
                    FormError.Add("Validation Tax Id invalid|rfin", "NOTE: Changing from adding Alternate Name may impact forms that may have already been created for this user. Some forms cannot be filed using a recipient with an Alternate Name.")
                End If

                If FormError.Count > 0 Then
                    Dim mp As New MessagePresenter(FormError)
                    mp.ShowDialog()
                    Return Nothing
                Else
                    Dim validationchecks = New ViewModel.FilerAndRecipientValidator
                    FormError = validationchecks.EmailValid(_vm.Email)
                    If FormError.Count > 0 Then
                        Dim mp As New MessagePresenter(FormError)
                        mp.ShowDialog()
                        Return Nothing
                    End If
                End If
            End If

            ' Under ACA tax software the form type is forced to ACA before the recipient rule set
            ' is chosen; ACARecipient also maps to ACA, and every other type passes Nothing.
            If _currMdiHostVm.TaxSoftware.Contains("ACA") = True Then GetFormType = "ACA"

            Dim validationchecksr = New ViewModel.FilerAndRecipientValidator
            If (GetFormType = "w2" Or GetFormType = "w2c" Or GetFormType = "ACA") = True Then
                FormError = validationchecksr.RecipientValid(_vm, GetFormType)
            ElseIf GetFormType = "ACARecipient" Then
                FormError = validationchecksr.RecipientValid(_vm, "ACA")
            Else
                FormError = validationchecksr.RecipientValid(_vm, Nothing)
            End If


        End If

        If FormError.Count > 0 Then
            Return FormError
        End If

        ' This line is reached only with an empty error dictionary. After Update, _vm.Id is kept
        ' in _tempID and passed to SaveTempStateCode.
        Dim resultDic = _vm.Update()

        _tempID = _vm.Id
        Dim vm1 = New ViewModel.FilerVm
        vm1.SaveTempStateCode(_tempID)

        Return resultDic


    End Function


    ''' <summary>
    ''' Reload is set to 1 and the filer's payer/recipient data refreshed before the result is
    ''' checked. A Nothing result leaves the form open with Reload at 1. Errors set Reload to 0,
    ''' refresh the data again and show the errors. An empty result closes the form.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim resultDic As New Dictionary(Of String, String)

        resultDic = SaveData()

        _vm.Reload = 1
        If _currFilerVm IsNot Nothing Then _currFilerVm.GetPayerRecipientData(_currFilerVm.Id)
        If resultDic IsNot Nothing Then
            If resultDic.Count > 0 Then
                _vm.Reload = 0
                If _currFilerVm IsNot Nothing Then _currFilerVm.GetPayerRecipientData(_currFilerVm.Id)
                Dim mp As New MessagePresenter(resultDic)
                StartPosition = FormStartPosition.CenterParent
                mp.ShowDialog()
            Else
                Close()
                _vm.Reload = 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' On success the form switches to a new view model with id 0 of the same entity type, is
    ''' refilled from it, and has Delete disabled. On errors the data is refreshed, for filers only,
    ''' before the messages are shown.
    ''' </summary>
    Private Sub btnSaveAndSetNew_Click(sender As Object, e As EventArgs) Handles btnSaveAndSetNew.Click
        Dim resultDic As New Dictionary(Of String, String)

        resultDic = SaveData()

        If resultDic IsNot Nothing Then
            If resultDic.Count = 0 Then
                If _entityType = EntityTypeEnum.Filer Then
                    _vm = New FilerVm(_currMdiHostVm, 0)
                Else
                    _vm = New RecipientVm(_currMdiHostVm, _currFilerVm, 0)
                End If

                CopyVmToView()
                btnDelete.Enabled = False
            Else
                If _entityType = EntityTypeEnum.Filer Then
                    If _currFilerVm IsNot Nothing Then _currFilerVm.GetPayerRecipientData(_currFilerVm.Id)
                End If
                Dim mp As New MessagePresenter(resultDic)
                StartPosition = FormStartPosition.CenterParent
                mp.ShowDialog()
            End If
        End If
    End Sub

    Private Sub cboCountry_TextChanged(eventSender As Object, eventArgs As EventArgs) Handles cboCountry.TextChanged
    End Sub

    ''' <summary>
    ''' Sizes the form by its title: recipient or employee titles get the short contact split,
    ''' Payer/Company gets the tall one, and other Company titles get only a height. The
    ''' Payer/Company test must come before the plain Company test, because that title also contains
    ''' Company.
    ''' </summary>
    Private Sub frmCompany_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load

        If Text.Contains("Recipient") = True OrElse Text.Contains("Employee") = True Then
            Me.splitFilerVsRecipientContactInfo.Height = 65
            Height = 385
        ElseIf Text.Contains("Payer/Company") Then
            Me.splitFilerVsRecipientContactInfo.Height = 135
            Height = 475
        ElseIf Text.Contains("Company") = True Then
            Height = 390
        End If

        AddHandlers()
        Dim hostVm As New MdiHostVm
        Me.cboCountry.DropDownWidth = hostVm.DropDownWidth(cboCountry)
        Me.cboStateOrProvince.DropDownWidth = hostVm.DropDownWidth(cboStateOrProvince)

        BringToFront()
        ActiveControl = Nothing
    End Sub

    ''' <summary>
    ''' Temporary state codes are deleted on every close. For a user close, a dirty _vm sets the
    ''' local Cancel flag, while a clean one clears it and sets Reload to 0.
    ''' </summary>
    Private Sub frmCompany_FormClosing(eventSender As Object, eventArgs As FormClosingEventArgs) Handles Me.FormClosing

        Dim Cancel As Boolean = eventArgs.Cancel
        Dim CloseReason As System.Windows.Forms.CloseReason = eventArgs.CloseReason
        Dim Gvm = New ViewModel.FilerVm
        Gvm.DeleteTempStateCode()

        If CloseReason = CloseReason.UserClosing Then

            If _vm.IsDirty = True Then
                Cancel = True
            Else
                Cancel = False
                _vm.Reload = 0
            End If
        Else
            If CloseReason <> CloseReason.UserClosing Then Cancel = False
        End If

    End Sub

#Region " --- Form Event Handlers ---- "
    ''' <summary>
    ''' While SSN is selected, any kind-of-employer choice is cleared and the combo disabled, the
    ''' same rule CopyVmToView applies when loading.
    ''' </summary>
    Private Sub cboKindOfEmployer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboKindOfEmployer.SelectedIndexChanged

        If optSSN.Checked Then
            cboKindOfEmployer.Text = ""
            cboKindOfEmployer.Enabled = False
        Else
            cboKindOfEmployer.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Applies the same SSN rule to the kind-of-payer combo.
    ''' </summary>
    Private Sub cboKindOfPayer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboKindOfPayer.SelectedIndexChanged
        If optSSN.Checked Then
            cboKindOfPayer.Text = ""
            cboKindOfPayer.Enabled = False
        Else
            cboKindOfPayer.Enabled = True
        End If
    End Sub

#End Region
End Class
