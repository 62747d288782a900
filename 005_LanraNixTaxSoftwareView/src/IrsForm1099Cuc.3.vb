' Moves filer and recipient data between the view model's data tables, the recipient view models
' and the text boxes and check boxes of this form control, and clears them again. FillData copies
' the first filer row and first taxpayer row into Vm.CurrRecipientVm and the display fields, while
' FillTaxData loads the amounts, codes, dates and flags of that same taxpayer row. The Reset
' methods clear those fields, and BChange acts as a shared dirty flag that the change handlers set
' whenever an edited field changes. SetEventHandlers wires those handlers at runtime, and
' LoadCbbData must fill the event-code list before any reset selects its first item.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1099Cuc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Only row 0 of DtFiler and DtTax is read, and a missing table row leaves that group of fields
    ''' and view-model values as they were. CurrRecipientVm is created first so that every later
    ''' assignment has an object to write to.
    ''' </summary>
    Private Sub FillData()
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New ViewModel.RecipientVm()
        End If
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            End If
            ' The stored tax id is encrypted, so it is decrypted before it goes into the view
            ' model and the text box.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()
            txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two entity names are joined with one space, so an empty second name leaves a
            ' trailing space in the box.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString
            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString
            ' UCase makes the check case-insensitive. A US address shows "City, ST 12345", and any
            ' other address shows "City, Prov, Postal, CountryName", with the name looked up from
            ' the code.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                Dim cntry As String = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode)
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & ", " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode & cntry
            Else
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & " " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            End If
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString()
            ' CInt on the text of filerId throws if the column is empty or not numeric.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString())
        End If

        'Filling Taxpayer data in corresponding controls.
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' ParentCompany and EntityName2 are both taken from the EntityName2 column, and the
            ' company box shows that value.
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

            ' The recipient line is built from the row values directly rather than the view model,
            ' and only the city is trimmed.
            If UCase(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()) <> "US" Then
                Dim cntry As String = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.CountryCode)
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString().Trim + ", " + BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString + ", " + BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString + cntry
            Else
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString().Trim + ", " + BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString + " " + BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString
            End If
            ' Removing every " ," closes the gap an empty state or postal code leaves. For
            ' example, "Paris, , 75001, France" becomes "Paris, 75001, France", and "Toronto, ON,
            ' , Canada" becomes "Toronto, ON, Canada".
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")
            ' RecipientId is stored on Vm and the row Id on the recipient view model, and both
            ' throw on non-numeric text.
            Vm.RecipientId = CInt(BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString())
            Vm.CurrRecipientVm.Id = CInt(BaseIrsFormVm.DtTax.Rows(0)("Id").ToString())
            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0)("Phone").ToString()

            ' The ControlId is used only when the account box is empty, so a value already there,
            ' such as the AccountNumber that FillTaxData sets, is kept.
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then
                txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlId").ToString()
            End If

        End If
        ' Substring(2, 2) keeps the characters at index 2 and 3, which are the last two digits of
        ' a four-digit year, and it throws if the year text is shorter than four characters.
        txtYear.Text = BaseVm.SoftwareTaxYear.ToString().Substring(2, 2)
    End Sub
    ''' <summary>
    ''' Disables the whole control and blanks every field, for use when no recipient is selected.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        ' Clearing the boxes fires the TextChanged and CheckedChanged handlers, which set BChange,
        ' so the flag is cleared only after the resets have run.
        BChange = False
        txtYear.Text = String.Empty
    End Sub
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
    ''' Clears every transaction field, including the corrected flag, the account number and
    ''' TransId, and disables the void box until FillTaxData enables it again.
    ''' </summary>
    Private Sub ResetTaxData()
        chkIsCorrected.CheckState = CheckState.Unchecked
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtAccountNumber.Text = String.Empty
        dtpEventDate.Text = String.Empty
        txtAmtDebt.Text = String.Empty
        txtAmtInterest.Text = String.Empty
        txtDescription1.Text = String.Empty
        txtDescription2.Text = String.Empty
        chkIsLiable.CheckState = CheckState.Unchecked
        ' Setting index 0 throws on an empty list, so LoadCbbData must run before any reset.
        cbbEventCode.SelectedIndex = 0
        txtAmtFairMarket.Text = String.Empty
        Vm.TransId = String.Empty
    End Sub
    ''' <summary>
    ''' Does the same as ResetTaxData but leaves chkIsCorrected, the account number and Vm.TransId
    ''' untouched, so a correction keeps those identifying values while the amounts are re-entered.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        dtpEventDate.Text = String.Empty
        txtAmtDebt.Text = String.Empty
        txtAmtInterest.Text = String.Empty
        txtDescription1.Text = String.Empty
        txtDescription2.Text = String.Empty
        chkIsLiable.CheckState = CheckState.Unchecked
        cbbEventCode.SelectedIndex = 0
        txtAmtFairMarket.Text = String.Empty
    End Sub
    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        ' The instruction file path is built under the application folder from Vm.StrFolder and
        ' Vm.F1099CInstruction.
        WebApiCall.OpenSite(My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.F1099CInstruction)
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' These three handlers only set the dirty flag, and SetEventHandlers attaches them to the
    ''' editable fields.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub
    Private Sub ComboBox_SelectedValueChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub
    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    ''' <summary>
    ''' Key press event handler for Amount textbox.
    ''' User can enter values that start with "." e.g. ".5"
    ''' </summary>
    Private Sub AmtBox_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Only digits, backspace and the period pass through, and any other typed character is
        ' dropped by setting Handled. The number of periods is not checked here.
        If (Not Char.IsNumber(e.KeyChar)) AndAlso (Not e.KeyChar = ControlChars.Back) AndAlso (Not e.KeyChar = "."c) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Leave event handler of Amount textbox.
    ''' </summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        ' Commas are removed before the value is reformatted, so a value such as "1,234.5" reaches
        ' FormatNumber as "1234.5". The second argument follows the corrected check box.
        Dim txt = DirectCast(sender, TextBox)
        Dim sText As String = txt.Text
        txt.MaxLength = 16
        sText = Replace(sText, ",", String.Empty)
        If (chkIsCorrected.Checked) Then
            txt.Text = ValidationList.FormatNumber(sText, True)
        Else
            txt.Text = ValidationList.FormatNumber(sText, False)
        End If
    End Sub
    ''' <summary>
    ''' Loads the transaction fields from the first DtTax row, and it leaves them as they are when
    ''' the table is empty.
    ''' </summary>
    Private Sub FillTaxData()

        'Filling Taxpayer data in corresponding controls.
        If (BaseIrsFormVm.DtTax.Rows.Count > 0) Then
            ' The void box is enabled only once a saved row exists, which undoes the disabling
            ' done by both reset methods.
            chkIsVoid.Enabled = True
            ' The IsCorrected, IsVoid and IsLiable columns are converted to Boolean by If and
            ' mapped to a check state.
            chkIsCorrected.CheckState = If(BaseIrsFormVm.DtTax.Rows(0)("IsCorrected"), CheckState.Checked, CheckState.Unchecked)
            Vm.RecipientId = CInt(BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString())
            Vm.TransId = BaseIrsFormVm.DtTax.Rows(0)("ClientId").ToString()
            chkIsVoid.CheckState = If(BaseIrsFormVm.DtTax.Rows(0)("IsVoid"), CheckState.Checked, CheckState.Unchecked)
            txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("AccountNumber").ToString()
            ' The selection is cleared first, so a code that FindString does not match gives index
            ' -1 and nothing selected, rather than keeping the previous item.
            cbbEventCode.SelectedItem = Nothing
            ' The date is set only when the column has text, and it is re-shown in MM/dd/yyyy
            ' form.
            If String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("EventDate").ToString()) = False Then
                dtpEventDate.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("EventDate").ToString()).ToString("MM/dd/yyyy")
            End If
            cbbEventCode.SelectedIndex = cbbEventCode.FindString(BaseIrsFormVm.DtTax.Rows(0)("EventCode").ToString().Trim())
            txtAmtDebt.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtDebt").ToString())
            txtAmtInterest.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtInterest").ToString())
            txtDescription1.Text = BaseIrsFormVm.DtTax.Rows(0)("Description1").ToString().Trim
            txtDescription2.Text = BaseIrsFormVm.DtTax.Rows(0)("Description2").ToString().Trim
            txtAmtFairMarket.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtFairMarket").ToString())
            chkIsLiable.CheckState = If(BaseIrsFormVm.DtTax.Rows(0)("IsLiable"), CheckState.Checked, CheckState.Unchecked)
            dtpEventDate.ForeColor = Color.Black
        End If
        txtYear.Text = BaseVm.SoftwareTaxYear.ToString().Substring(2, 2)
    End Sub

    Private Sub LoadCbbData()
        ' The list holds enum key and description pairs, so the box shows the description
        ' ("Value") while "Key" serves as the selected value.
        cbbEventCode.DataSource = EnumUtil.GetListEnumDescriptions(Of C1099Box6CodesEnum)()
        cbbEventCode.DisplayMember = "Value"
        cbbEventCode.ValueMember = "Key"
    End Sub
    ''' <summary>
    ''' The handlers are added at runtime, so each call adds another subscription. It should
    ''' therefore run once for each control instance.
    ''' </summary>
    Private Sub SetEventHandlers()
        AddHandler chkIsCorrected.CheckedChanged, New System.EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler chkIsCorrected.CheckedChanged, New System.EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler chkIsLiable.CheckedChanged, New System.EventHandler(AddressOf CheckBox_CheckedChanged)

        AddHandler txtAccountNumber.TextChanged, New System.EventHandler(AddressOf TextBox_TextChanged)
        AddHandler dtpEventDate.TextChanged, New System.EventHandler(AddressOf TextBox_TextChanged)
        AddHandler txtAmtDebt.TextChanged, New System.EventHandler(AddressOf TextBox_TextChanged)
        AddHandler txtDescription1.TextChanged, New System.EventHandler(AddressOf TextBox_TextChanged)
        AddHandler txtDescription2.TextChanged, New System.EventHandler(AddressOf TextBox_TextChanged)
        AddHandler txtAmtFairMarket.TextChanged, New System.EventHandler(AddressOf TextBox_TextChanged)
        AddHandler txtAmtInterest.TextChanged, New System.EventHandler(AddressOf TextBox_TextChanged)

        AddHandler cbbEventCode.SelectedValueChanged, New System.EventHandler(AddressOf ComboBox_SelectedValueChanged)

        ' The key filter and the leave formatter are attached to the debt, interest and
        ' fair-market amount boxes only.
        AddHandler txtAmtDebt.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtInterest.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtFairMarket.KeyPress, AddressOf AmtBox_KeyPress

        AddHandler txtAmtDebt.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtFairMarket.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtInterest.Leave, AddressOf AmtBox_Leave
    End Sub

End Class
