' Loads one employer row and one employee row from the DataTables on BaseIrsFormVm into the
' current recipient view model and the W-2 text boxes, decrypting tax IDs along the way. When the
' employer lacks a payer or employer kind, it opens the filer editor modally and reloads the payer
' data afterwards. The rest of the control clears the box fields for a new entry, opens the
' instruction PDF and filters amount keystrokes. A set of change handlers shares the BChange flag,
' which the Load handler resets to False.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms

Partial Public Class IrsFormw2Uc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Fills only what is empty or missing: the recipient view model, the filer view model and the
    ''' phone object are created on demand, and the control number and first state code are written
    ''' only when their boxes are blank. Only row 0 of each table is read.
    ''' </summary>
    Private Sub FillData()
        ' Fill data.
        If Vm.CurrRecipientVm Is Nothing Then
            ' Everything below writes through CurrRecipientVm, so it must exist even when neither
            ' table has rows.
            Vm.CurrRecipientVm = New RecipientVm()
        End If
        ' With no filer rows, ParentFilerVm can stay Nothing, which also skips the kind-of-payer
        ' check at the end.
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            End If
            ' Tax IDs are stored encrypted and are decrypted before being shown.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()
            Me.txtFilerEIN.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined with one space, so an empty EntityName2 leaves a
            ' trailing space.
            Me.txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            Me.txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            Me.txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()

            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()

            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()

            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()

            ' UCase makes the test case-insensitive. Outside the US the country name is appended
            ' after another comma; for the US it reads e.g. "Austin", "TX", "78701" → "Austin, TX
            ' 78701".
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                Dim countryName As String = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode)
                Me.txtFilerAddressCityStateZip.Text =
                Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & ", " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode & countryName

            Else
                Me.txtFilerAddressCityStateZip.Text =
                Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & " " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            End If

            ' Phone must exist before Number is set.
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            Me.txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString()
            'Added to rectify the missing kind of payer details
            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfPayer").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfEmployer").ToString()
            ' This Id is later passed to the filer editor and to RetrievePayerData.
            Vm.CurrRecipientVm.ParentFilerVm.Id = BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString()
        End If

        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' ParentCompany and EntityName2 are both taken from the same EntityName2 column.
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.IsTaxIdSsn = BaseIrsFormVm.DtTax.Rows(0)("IsTaxIdSsn").ToString()
            ' The recipient tax ID is decrypted just like the filer's, then shown in the SSN box.
            Vm.CurrRecipientVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0)("TaxId").ToString())

            Me.txtRecipientSSN.Text = Vm.CurrRecipientVm.TaxId
            Vm.CurrRecipientVm.PersonNameFirst = BaseIrsFormVm.DtTax.Rows(0)("PersNameFirst").ToString()
            Me.txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst.ToString()
            Vm.CurrRecipientVm.PersonNameMiddle = BaseIrsFormVm.DtTax.Rows(0)("PersNameMiddle").ToString()
            Me.txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle.ToString()
            Vm.CurrRecipientVm.PersonNameLast = BaseIrsFormVm.DtTax.Rows(0)("PersNameLast").ToString()
            Me.txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast.ToString()

            Vm.CurrRecipientVm.PersonNameSuffix = BaseIrsFormVm.DtTax.Rows(0)("PersNameSuffix").ToString()
            Me.txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix.ToString()
            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0)("Phone").ToString()
            Vm.CurrRecipientVm.AddressLine1 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine1").ToString()
            Me.txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.AddressLine1.ToString()
            Vm.CurrRecipientVm.AddressLine2 = BaseIrsFormVm.DtTax.Rows(0)("AddressStreetLine2").ToString()
            Me.txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.AddressLine2.ToString()
            Vm.CurrRecipientVm.City = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.StateOrProvince = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.PostalCode = BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()
            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()
            ' The recipient line is built straight from the row, with the city trimmed, using the
            ' same US/non-US layout as the filer line.
            If UCase(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()) <> "US" Then
                Dim countryName As String = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.CountryCode)
                Me.txtRecipientAddressCityStateZip.Text =
                BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString().Trim() & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString() & countryName

            Else
                Me.txtRecipientAddressCityStateZip.Text =
                BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString().Trim() & ", " & BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() & " " & BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()
            End If

            ' Drops the empty slot a blank state leaves in the non-US layout, e.g. "Lyon, , 69001,
            ' France" → "Lyon, 69001, France".
            Me.txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")

            ' RecipientId is kept on the form view model, and the row's own Id on the recipient
            ' view model.
            Vm.RecipientId = BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString()
            Vm.CurrRecipientVm.Id = BaseIrsFormVm.DtTax.Rows(0)("Id").ToString()

            Dim stateCodeVM As StateCodeVm = New StateCodeVm()
            ' This reads filerId from DtFiler.Rows(0), so the lookup runs only when there is at
            ' least one filer row even though it sits under the DtTax check.
            Dim dt As DataTable = Nothing
            If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
                dt = stateCodeVM.GetStateByStateCode(BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString().Trim(), BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString())
            End If

            ' The state box is prefilled only for US addresses whose state code the lookup found,
            ' and never over a value already in the box; StateID comes from the lookup's first
            ' row.
            If Me.txtStateCode1.Text = "" AndAlso dt IsNot Nothing AndAlso dt.Rows.Count > 0 AndAlso BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString().ToUpper().Trim() = "US" Then
                Me.txtStateCode1.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString().ToUpper().Trim()
                Me.txtStateId1.Text = dt.Rows(0)("StateID").ToString().Trim()
            End If
            ' Runs after any prefill of the first state code.
            Call EnabledStateDirectForW2()

            ' A control number already entered is kept; only a blank box takes ControlId from the
            ' row.
            If String.IsNullOrEmpty(Me.txtControlNumber.Text) Then
                Me.txtControlNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlId").ToString()
            End If
        End If

        ' Form W-2 needs both classifications. If there is an employer and either is blank, the employer editor opens
        ' modally. Afterwards the payer data is reloaded so any values saved there reach this
        ' form, however the dialog was closed.
        If Vm.CurrRecipientVm.ParentFilerVm IsNot Nothing AndAlso (String.IsNullOrWhiteSpace(Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer) OrElse String.IsNullOrWhiteSpace(Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer)) Then
            MsgBox("'Kind of Payer' and 'Kind of Employer' are required to file Form W-2.", MsgBoxStyle.Critical, "W-2")
            ' The editor gets a fresh FilerVm built from the stored filer Id, not the view model
            ' filled above.
            Dim filerVm As FilerVm = New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
            Dim editFilerForm As Filer = New Filer(_currMdiHostVm, filerVm, Nothing, Filer.EntityTypeEnum.FFiler)
            ' Both combo boxes list enum descriptions, showing Value and binding Key as the
            ' selected value.
            editFilerForm.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
            editFilerForm.cboKindOfPayer.DisplayMember = "Value"
            editFilerForm.cboKindOfPayer.ValueMember = "Key"
            editFilerForm.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
            editFilerForm.cboKindOfEmployer.DisplayMember = "Value"
            editFilerForm.cboKindOfEmployer.ValueMember = "Key"
            editFilerForm.GetData()
            editFilerForm.StartPosition = FormStartPosition.CenterParent
            editFilerForm.ShowDialog(Me)
            ' A form shown with ShowDialog is not disposed on close, so it is disposed here.
            editFilerForm.Dispose()
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillPayerData()
        End If

    End Sub

    ''' <summary>
    ''' Applies the shared colour scheme first and then overrides the filing-direct panel's
    ''' background. BChange starts as False, and the change handlers in this class set it to True.
    ''' </summary>
    Private Sub IrsFormw2cUC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        Me.pnlFilingDirect.BackColor = Color.Beige
        Me.BChange = False
        SetEventHandlers()
        ' The year label shows the software tax year and not a year read from the data.
        lblFormYear.Text = BaseVm.SoftwareTaxYear.ToString()
    End Sub

    ''' <summary>
    ''' Clears every box on the form and sets Vm.TransId to empty. The employer and employee blocks
    ''' are left alone. The void checkbox and both state-filing checkboxes are also disabled.
    ''' </summary>
    Private Sub ResetTaxData()
        cbIsVoid.Enabled = False
        cbIsVoid.CheckState = CheckState.Unchecked
        txtControlNumber.Text = String.Empty
        txtWages.Text = String.Empty
        txtFedIncomeTWH.Text = String.Empty
        txtSSWages.Text = String.Empty
        txtSSTWH.Text = String.Empty
        txtMedicareWagesTips.Text = String.Empty
        txtMedicareTWH.Text = String.Empty
        txtSSTips.Text = String.Empty
        txtAllocatedTips.Text = String.Empty
        txtVerificationCode.Text = String.Empty
        txtDependentCareBenefits.Text = String.Empty
        txtNonqualifiedPlans.Text = String.Empty
        ' Setting SelectedIndex to 0 needs each code combo box to hold at least one item, or it
        ' throws.
        cbbCodeA.SelectedIndex = 0
        txtAmtA.Text = String.Empty
        cbbCodeB.SelectedIndex = 0
        txtAmtB.Text = String.Empty
        cbbCodeC.SelectedIndex = 0
        txtAmtC.Text = String.Empty
        cbbCodeD.SelectedIndex = 0
        txtAmtD.Text = String.Empty
        cbIsStatutoryEmployee.CheckState = CheckState.Unchecked
        cbIsRetirementPlan.CheckState = CheckState.Unchecked
        cbIsThirdPartySickPay.CheckState = CheckState.Unchecked
        txtOtherLine1.Text = String.Empty
        txtOtherAmt1.Text = String.Empty
        txtOtherLine2.Text = String.Empty
        txtOtherAmt2.Text = String.Empty
        txtOtherLine3.Text = String.Empty
        txtOtherAmt3.Text = String.Empty
        txtStateCode1.Text = String.Empty
        txtStateCode2.Text = String.Empty
        txtStateId1.Text = String.Empty
        txtStateId2.Text = String.Empty
        chkStateFiling1.CheckState = CheckState.Unchecked
        chkStateFiling2.CheckState = CheckState.Unchecked
        chkStateFiling1.Enabled = False
        chkStateFiling2.Enabled = False
        txtStateWages1.Text = String.Empty
        txtStateWages2.Text = String.Empty
        txtStateIncomeTax1.Text = String.Empty
        txtStateIncomeTax2.Text = String.Empty
        txtLocalWages1.Text = String.Empty
        txtLocalWages2.Text = String.Empty
        txtLocalIncomeTax1.Text = String.Empty
        txtLocalIncomeTax2.Text = String.Empty
        txtLocalityName1.Text = String.Empty
        txtLocalityName2.Text = String.Empty
        Vm.TransId = String.Empty
    End Sub

    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        ' The path is built from the application folder plus the folder and file name held on the
        ' view model.
        Dim pdfName As String = My.Application.Info.DirectoryPath & "\" & Vm.StrFolder & "\" & Vm.Fw2Instruction

        WebApiCall.OpenSite(pdfName)
        ' Resets the cursor once OpenSite returns.
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' These three handlers have no Handles clause, so they run only once attached with AddHandler.
    ''' Each marks the form as having unsaved changes.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        Me.BChange = True
    End Sub

    Private Sub ComboBox_SelectedValueChanged(sender As Object, e As EventArgs)
        Me.BChange = True
    End Sub

    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        Me.BChange = True
    End Sub

    ''' <summary>
    ''' Blocks every typed character except numerals, Backspace and ".", so minus signs and commas
    ''' cannot be typed. Char.IsNumber also accepts Unicode numerals other than 0–9. Only keystrokes
    ''' are checked, not pasted text.
    ''' </summary>
    Private Sub AmtBox_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "."c Then
            e.Handled = True
        End If
    End Sub
End Class
