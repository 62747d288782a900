' Loads one payer and one recipient into this form control and back into the view model, edits the
' tax fields, and tracks whether the user changed anything. FillData copies the first row of
' BaseIrsFormVm.DtFiler and DtTax into Vm.CurrRecipientVm and the text boxes, decrypting both tax
' ids. FillTaxData fills the amount, date, description and flag fields from the same DtTax row.
' The reset routines clear those boxes. BChange is the shared dirty flag: the Load handler clears
' it and wires the edit handlers that set it. Filling or clearing wired boxes therefore sets it
' again, so callers clear it afterwards, as ResetWithoutRecipient does.
Imports LanraNix.Utilities.View.WinForms
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1099Auc
    Inherits System.Windows.Forms.UserControl

    Private Sub FillData()

        ' Creates the recipient model if none exists, so the assignments below that go through
        ' CurrRecipientVm cannot hit Nothing.
        If (IsNothing(Vm.CurrRecipientVm)) Then
            Vm.CurrRecipientVm = New RecipientVm()
        End If
        ' Only row 0 of DtFiler is read; with no rows, the payer boxes keep whatever text they
        ' already had.
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If (IsNothing(Vm.CurrRecipientVm.ParentFilerVm)) Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            End If
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()

            txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined with a space, so an empty EntityName2 leaves a
            ' trailing space.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 + " " + Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            'Address Tab
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
            Dim country As String
            ' The comparison ignores case through UCase. Non-US addresses get the country name
            ' appended and a comma before the postal code, for example "City, State, Postal,
            ' CountryName". US addresses use "City, ST 12345".
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                country = ", " + BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode)
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City + ", " + Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince + ", " + Vm.CurrRecipientVm.ParentFilerVm.PostalCode + country
            Else
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City + ", " + Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince + " " + Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            End If
            If (IsNothing(Vm.CurrRecipientVm.ParentFilerVm.Phone)) Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.Id = BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString()
        End If
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' ParentCompany and EntityName2 are both taken from the same EntityName2 column.
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.DtTax.Rows(0)("EntityName2").ToString()
            txtCompanyName.Text = Vm.CurrRecipientVm.ParentCompany
            Vm.CurrRecipientVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtTax.Rows(0)("TaxId").ToString)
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
            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.City = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.StateOrProvince = BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.PostalCode = BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString()
            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()
            ' Same layout rule as the payer address, but the text is read straight from the DtTax
            ' row rather than from the model fields just set.
            If (UCase(BaseIrsFormVm.DtTax.Rows(0)("AddressCountryCode").ToString()) <> "US") Then
                Dim country As String
                country = ", " + BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.CountryCode)
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString() + ", " + BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() + ", " + BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString() + country
            Else
                txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.DtTax.Rows(0)("AddressCity").ToString() + ", " + BaseIrsFormVm.DtTax.Rows(0)("AddressStateOrProvince").ToString() + " " + BaseIrsFormVm.DtTax.Rows(0)("AddressPostalCode").ToString
            End If
            ' Removes " ," left by an empty part. For example, a non-US row with city Paris, empty
            ' state and postal 75001 first gives "Paris, , 75001, France", which becomes "Paris,
            ' 75001, France".
            txtRecipientAddressCityStateZip.Text = Replace(txtRecipientAddressCityStateZip.Text, " ,", "")

            ' Both ids are stored as strings from DtTax row 0; FillTaxData sets RecipientId from
            ' the same column again.
            Vm.RecipientId = BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString()
            Vm.CurrRecipientVm.Id = BaseIrsFormVm.DtTax.Rows(0)("Id").ToString()

            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.DtTax.Rows(0)("Phone").ToString()
            'START Account Number Tab
            If String.IsNullOrEmpty(txtAccountNumber.Text) Then
                txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("ControlId").ToString()
            End If
            'END Account Number Tab
        End If
        ' Takes the characters at index 2 and 3, the last two digits of a four-digit year. A value
        ' shorter than four characters throws ArgumentOutOfRangeException.
        txtYear.Text = BaseVm.SoftwareTaxYear.ToString().Substring(2, 2)
    End Sub

    ''' <summary>
    ''' Turns a stored amount into display text: null or empty gives "". Otherwise commas are
    ''' stripped, the value is converted with CDec and formatted with grouping and two decimals, so
    ''' "1,234.5" becomes "1,234.50" and ".5" becomes "0.50". Text CDec cannot convert throws
    ''' InvalidCastException.
    ''' </summary>
    Public Function GetNumEmpty(ByVal dbDataNum As String) As String
        If (String.IsNullOrEmpty(dbDataNum)) Then
            Return ""
        Else
            dbDataNum = Replace(dbDataNum, ",", String.Empty)
            Return (CDec(dbDataNum).ToString("#,###,###,##0.00"))
        End If
    End Function

    ''' <summary>
    ''' Disables the whole control and clears every field. BChange is reset only after clearing,
    ''' because clearing the wired boxes raises TextChanged and sets it to True.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        BChange = False
        txtYear.Text = String.Empty
    End Sub

    Private Sub ResetPayerAndRecipientData()
        txtFilerName.Text = String.Empty
        txtFilerAddressLine1.Text = String.Empty
        txtFilerAddressLine2.Text = String.Empty
        txtFilerAddressCityStateZip.Text = String.Empty
        txtFilerPhone.Text = String.Empty

        txtFederalNum.Text = String.Empty
        txtCompanyName.Text = String.Empty
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtTaxpayerNo.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty
        txtYear.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Clears the tax-data inputs and Vm.TransId. chkIsVoid is also disabled; FillTaxData enables
    ''' it again when a DtTax row exists.
    ''' </summary>
    Private Sub ResetTaxData()
        chkIsCorrected.CheckState = CheckState.Unchecked
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked

        txtAccountNumber.Text = String.Empty
        txtAcquisitionDate.Text = String.Empty
        txtAmtBalance.Text = String.Empty
        txtAmtFairMarket.Text = String.Empty
        chkIsLiabilities.CheckState = CheckState.Unchecked
        txtDesc1.Text = String.Empty
        txtDesc2.Text = String.Empty
        txtDesc3.Text = String.Empty

        Vm.TransId = String.Empty
    End Sub

    ''' <summary>
    ''' Unlike ResetTaxData, this keeps the account number, the corrected flag and Vm.TransId, so a
    ''' correction stays tied to the same record while its amounts, date and descriptions are
    ''' cleared.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked

        txtAcquisitionDate.Text = String.Empty
        chkIsLiabilities.CheckState = CheckState.Unchecked
        txtAmtBalance.Text = String.Empty
        txtAmtFairMarket.Text = String.Empty

        txtDesc1.Text = String.Empty
        txtDesc2.Text = String.Empty
        txtDesc3.Text = String.Empty
    End Sub

    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        ' Builds the path from the application folder, Vm.StrFolder and Vm.F1099AInstruction, then
        ' restores the default cursor.
        WebApiCall.OpenSite(My.Application.Info.DirectoryPath + "\" + Vm.StrFolder + "\" + Vm.F1099AInstruction)
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Shared by the tax-data text boxes wired in SetEventHandlers; any text change, typed or set
    ''' in code, marks the form dirty.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    Private Sub AmtBox_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Lets through only Char.IsNumber characters, backspace and ".". More than one period is
        ' still accepted, and pasted text does not pass through KeyPress.
        If Not (Char.IsNumber(e.KeyChar)) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Shared by both amount boxes through sender. On leaving, MaxLength becomes 16 and commas are
    ''' stripped before the text is passed to ValidationList.FormatNumber. The second argument is
    ''' the current state of chkIsCorrected.
    ''' </summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        Dim textbox As TextBox = CType(sender, TextBox)
        Dim sAmt As String = textbox.Text
        textbox.MaxLength = 16
        sAmt = Replace(sAmt, ",", String.Empty)
        If chkIsCorrected.Checked Then
            textbox.Text = ValidationList.FormatNumber(sAmt, True)
        Else
            textbox.Text = ValidationList.FormatNumber(sAmt, False)
        End If
    End Sub

    ''' <summary>
    ''' Fills the editable tax fields from DtTax row 0. CBool on IsCorrected, IsVoid and
    ''' IsLiabilities expects non-null values. Vm.TransId is taken from the ClientId column.
    ''' </summary>
    Private Sub FillTaxData()
        If (BaseIrsFormVm.DtTax.Rows.Count > 0) Then
            chkIsVoid.Enabled = True
            chkIsCorrected.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsCorrected")), CheckState.Checked, CheckState.Unchecked)
            Vm.RecipientId = BaseIrsFormVm.DtTax.Rows(0)("RecipientId").ToString()
            Vm.TransId = BaseIrsFormVm.DtTax.Rows(0)("ClientId").ToString()
            chkIsVoid.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsVoid")), CheckState.Checked, CheckState.Unchecked)
            txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("AccountNumber").ToString()
            ' The date box is only overwritten when the column is non-empty. CDate parses with the
            ' current culture before the date is rewritten as MM/dd/yyyy.
            If (Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0)("AcquisitionDate").ToString)) Then txtAcquisitionDate.Text = CDate(BaseIrsFormVm.DtTax.Rows(0)("AcquisitionDate").ToString).ToString("MM/dd/yyyy")
            ' Amounts go through GetNumEmpty, so a null or empty column shows as an empty box
            ' rather than 0.00.
            txtAmtBalance.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtBalance").ToString())
            txtAmtFairMarket.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtFairMarket").ToString())
            chkIsLiabilities.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsLiabilities")), CheckState.Checked, CheckState.Unchecked)
            txtDesc1.Text = BaseIrsFormVm.DtTax.Rows(0)("Desc1").ToString.Trim
            txtDesc2.Text = BaseIrsFormVm.DtTax.Rows(0)("Desc2").ToString.Trim
            txtDesc3.Text = BaseIrsFormVm.DtTax.Rows(0)("Desc3").ToString.Trim
            txtAcquisitionDate.ForeColor = Color.Black
        End If
        ' Set even when DtTax has no rows, with the same four-character requirement as in
        ' FillData.
        txtYear.Text = BaseVm.SoftwareTaxYear.ToString().Substring(2, 2)
    End Sub
    ''' <summary>
    ''' BChange is cleared before SetEventHandlers runs, so text set before Load never marks the
    ''' form dirty.
    ''' </summary>
    Private Sub IrsFor1098UC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        BChange = False
        SetEventHandlers()
        lbNotice.Text = BaseIrsFormVm.NoticeGeneral
    End Sub
    ''' <summary>
    ''' Only the tax-data inputs are wired. The payer and recipient boxes and chkIsVoid never set
    ''' BChange, and only the two amount boxes get key filtering and leave-time formatting.
    ''' </summary>
    Private Sub SetEventHandlers()
        AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsLiabilities.CheckedChanged, AddressOf CheckBox_CheckedChanged

        AddHandler txtAccountNumber.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtBalance.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtFairMarket.TextChanged, AddressOf TextBox_TextChanged

        AddHandler txtDesc1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtDesc2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtDesc3.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAcquisitionDate.TextChanged, AddressOf TextBox_TextChanged

        AddHandler txtAmtBalance.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtFairMarket.KeyPress, AddressOf AmtBox_KeyPress

        AddHandler txtAmtBalance.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtFairMarket.Leave, AddressOf AmtBox_Leave

    End Sub
End Class
