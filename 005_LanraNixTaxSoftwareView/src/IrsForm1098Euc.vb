' Edits one loan-interest tax record (payer, recipient and amount fields) inside a DataList parent
' form, moving data between the text boxes, a shared IrsForm1098Evm and the shared BaseIrsFormVm
' tables. The parent calls SetNewViewModel for a recipient with no record yet, or SetViewModel for
' an existing transaction. Each Retrieve call on the view model comes before the Fill methods,
' which then read row 0 of BaseIrsFormVm.dtFiler and dtTax into the view model and the controls.
' Edits set the BChange flag through handlers attached at load, and Save copies the controls back,
' validates, then updates. Clicking payer or recipient boxes opens Filer dialogs and reloads
' afterward, while checking the void box runs the delete or correct prompt.
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel

''' <summary>
''' User control for the form; it expects its ParentForm to be a DataList, whose grids, save button
''' and selection it reads and changes.
''' </summary>
Public Class IrsForm1098Euc
    Private _currMdiHostVm As MdiHostVm
    ''' <summary>
    ''' Never assigned in this class, so it is still Nothing when the field initializer below passes
    ''' it to the view model.
    ''' </summary>
    Private _currentRecipientVm As RecipientVm
    ''' <summary>
    ''' Dirty flag read through Changes; the text and check change handlers set it, and every load,
    ''' reset, delete and successful update path clears it after filling the controls.
    ''' </summary>
    Public BChange As Boolean = False
    ''' <summary>
    ''' Row index in the ready-for-filing grid, saved before a recipient dialog so the row can be
    ''' selected again after the grids are rebuilt.
    ''' </summary>
    Private _readyFillNum As Integer
    ''' <summary>
    ''' Row index in the not-ready-for-filing grid, kept for the same reselection as the ready-grid
    ''' index.
    ''' </summary>
    Private _fillNum As Integer
    ''' <summary>
    ''' Filer id from the last SetNewViewModel, SetViewModel or SetNewViewModelByBtn call; Save
    ''' copies it into Vm.CurrFilerId.
    ''' </summary>
    Private _payerId As Integer
    ''' <summary>
    ''' One view model for the control's whole life; every load replaces its data instead of
    ''' creating a new instance.
    ''' </summary>
    Public Vm As IrsForm1098Evm = New IrsForm1098Evm(_currentRecipientVm)

    ''' <summary>
    ''' Host view model handed to the Filer dialogs and to the FilerVm and RecipientVm built in the
    ''' click handlers.
    ''' </summary>
    Public Property CurrentMdiHostVm() As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(ByVal value As MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        BChange = False
    End Sub

    ''' <summary>
    ''' The record is removed through the view model first, then the parent grids are rebuilt, and
    ''' only then are the controls cleared and the editor and save button disabled, so the user
    ''' cannot edit a form that no longer exists.
    ''' </summary>
    Public Sub Delete()
        Dim parentList = TryCast(Me.ParentForm, DataList)
        Vm.Delete()
        parentList.CollectingRecipients()
        ResetTaxData()
        ResetPayerAndRecipientData()
        BChange = False

        parentList.IrsForm1098Euc1.Enabled = False
        parentList.btnSave.Enabled = False
        Me.Enabled = False
        BChange = False
    End Sub

    ''' <summary>
    ''' Reports the BChange dirty flag so the parent can ask before discarding edits.
    ''' </summary>
    Public Function Changes() As Boolean
        If BChange Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Returns Nothing when no recipient is shown (empty last name), the validator's errors when
    ''' any exist, or otherwise whatever UpdateTaxData returns; callers therefore must tell Nothing
    ''' apart from an empty dictionary.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        If String.IsNullOrEmpty(Me.txtRecipientNameLast.Text) Then
            MsgBox("Please select a recipient first.", MsgBoxStyle.Information, Title:="1098-E")
            Return Nothing
        End If
        ' Control values must reach the view model before validation, because the validator checks
        ' Vm and not the controls.
        CopyViewToVm()
        Dim validator = New Validator1098E()
        Dim errors As Dictionary(Of String, String) = validator.Valid(Vm)

        If errors.Count > 0 Then
            Return errors
        End If

        ' After the early return above, errors is always empty here; BChange is cleared once
        ' UpdateTaxData has been called, whatever it returns.
        If errors.Count = 0 Then
            errors = Vm.UpdateTaxData()
            BChange = False
        End If

        Return errors
    End Function

    ''' <summary>
    ''' Loads a recipient that has no tax record yet: payer and recipient data only, with blank tax
    ''' fields.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ' Clearing the account number before FillData lets FillData place the row's ControlId
        ' there as the default account number.
        ResetTaxData()
        _payerId = filer
        FillData()
        ' Filling the boxes raises TextChanged and sets BChange, so the flag is cleared only after
        ' the fill.
        BChange = False

        Enabled = True
    End Sub

    ''' <summary>
    ''' Loads an existing transaction: payer data and the tax row identified by trans, followed by
    ''' the recipient and amount fields.
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveTaxData(currentRecipient, filer, trans)

        ' Order matters: the reset empties the account box, FillData then puts ControlId there,
        ' and FillTaxData finally replaces it with the stored AccountNumber and fills the amounts.
        ResetTaxData()
        FillData()
        FillTaxData()

        _payerId = filer
        BChange = False

        Enabled = True
    End Sub

    ''' <summary>
    ''' Copies the editable tax fields into the view model just before validation and update.
    ''' </summary>
    Private Sub CopyViewToVm()
        Vm.CurrFilerId = _payerId
        ' CBool of a CheckState gives False only for Unchecked (0); Checked and Indeterminate both
        ' give True.
        Vm.IsVoid = CBool(Me.chkIsVoid.CheckState)
        Vm.IsCorrected = CBool(Me.chkIsCorrected.CheckState)
        ' The account number is stored upper-cased and trimmed, e.g. " ab12 " becomes "AB12".
        Vm.AccountNumber = Me.txtAccountNumber.Text.ToUpper().Trim()
        ' The amount is passed as the displayed text, commas included, and is checked by the
        ' validator.
        Vm.AmtLoanInterest = Me.txtAmtLoanInterest.Text
        Vm.IsFeeIncluded = CBool(chkIsFeeIncluded.CheckState)
    End Sub

    ''' <summary>
    ''' Copies row 0 of the shared filer table and row 0 of the shared tax table into the view model
    ''' and the payer and recipient boxes; each block is skipped when its table has no rows, leaving
    ''' those fields unchanged.
    ''' </summary>
    Private Sub FillData()

        ' Creates the recipient and filer objects on demand so the assignments below do not hit
        ' Nothing, for example while the initial recipient is still Nothing.
        If Vm.CurrRecipientVm Is Nothing Then Vm.CurrRecipientVm = New RecipientVm()

        If BaseIrsFormVm.dtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            ' Tax ids are kept encrypted in the table and are decrypted before they are shown.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.dtFiler.Rows(0)("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.dtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.dtFiler.Rows(0)("EntityName2").ToString()
            Me.txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' Names are joined with a single space, so an empty second name leaves a trailing
            ' space, e.g. "Acme " for "Acme" and "".
            Me.txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2

            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.dtFiler.Rows(0)("AddressStreetLine1").ToString()
            Me.txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.dtFiler.Rows(0)("AddressStreetLine2").ToString()
            Me.txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.dtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.dtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.dtFiler.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.dtFiler.Rows(0)("AddressPostalCode").ToString()

            ' Country code is compared without case; "us" or "US" gives "Austin, TX 78701", while
            ' any other code gives "City, State, Postal" followed by ", " and the name
            ' GetCountryName returns for the code.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) = "US" Then
                Me.txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " &
                                                     Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & " " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            Else
                Dim cntryName As String = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode)

                Me.txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " &
                                                     Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & ", " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode & cntryName
            End If

            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.dtFiler.Rows(0)("Phone").ToString()
            Me.txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number

            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.dtFiler.Rows(0)("CompContactName").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.dtFiler.Rows(0)("filerId").ToString())
        End If


        ' The recipient block reads the tax row, which holds both the recipient's details and the
        ' record's ids.
        If BaseIrsFormVm.dtTax.Rows.Count > 0 Then
            ' ParentCompany and EntityName2 both come from the row's EntityName2 column.
            Vm.CurrRecipientVm.ParentCompany = BaseIrsFormVm.dtTax.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.EntityName2 = BaseIrsFormVm.dtTax.Rows(0)("EntityName2").ToString()
            Vm.CurrRecipientVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.dtTax.Rows(0)("TaxId").ToString())
            Me.txtFederalNum.Text = Vm.CurrRecipientVm.TaxId

            Vm.CurrRecipientVm.PersonNameFirst = BaseIrsFormVm.dtTax.Rows(0)("PersNameFirst").ToString()
            Me.txtRecipientNameFirst.Text = Vm.CurrRecipientVm.PersonNameFirst.ToString()
            Vm.CurrRecipientVm.PersonNameMiddle = BaseIrsFormVm.dtTax.Rows(0)("PersNameMiddle").ToString()
            Me.txtRecipientNameMiddleInitial.Text = Vm.CurrRecipientVm.PersonNameMiddle.ToString()
            Vm.CurrRecipientVm.PersonNameLast = BaseIrsFormVm.dtTax.Rows(0)("PersNameLast").ToString()
            Me.txtRecipientNameLast.Text = Vm.CurrRecipientVm.PersonNameLast.ToString()
            Vm.CurrRecipientVm.PersonNameSuffix = BaseIrsFormVm.dtTax.Rows(0)("PersNameSuffix").ToString()
            Me.txtRecipientNameSuffix.Text = Vm.CurrRecipientVm.PersonNameSuffix.ToString()

            Vm.CurrRecipientVm.AddressLine1 = BaseIrsFormVm.dtTax.Rows(0)("AddressStreetLine1").ToString()
            Me.txtRecipientAddressLine1.Text = Vm.CurrRecipientVm.AddressLine1.ToString()
            Vm.CurrRecipientVm.AddressLine2 = BaseIrsFormVm.dtTax.Rows(0)("AddressStreetLine2").ToString()
            Me.txtRecipientAddressLine2.Text = Vm.CurrRecipientVm.AddressLine2.ToString()
            Vm.CurrRecipientVm.City = BaseIrsFormVm.dtTax.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.dtTax.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.StateOrProvince = BaseIrsFormVm.dtTax.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.PostalCode = BaseIrsFormVm.dtTax.Rows(0)("AddressPostalCode").ToString()
            Vm.CurrRecipientVm.CountryCode = BaseIrsFormVm.dtTax.Rows(0)("AddressCountryCode").ToString()

            ' The combined city line is built straight from the tax row with the same US and
            ' non-US layouts as the payer line.
            If UCase(BaseIrsFormVm.dtTax.Rows(0)("AddressCountryCode").ToString()) = "US" Then
                Me.txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.dtTax.Rows(0)("AddressCity").ToString() & ", " &
                                                          BaseIrsFormVm.dtTax.Rows(0)("AddressStateOrProvince").ToString() & " " &
                                                          BaseIrsFormVm.dtTax.Rows(0)("AddressPostalCode").ToString()
            Else
                Dim cntryName As String = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.CountryCode)
                Me.txtRecipientAddressCityStateZip.Text = BaseIrsFormVm.dtTax.Rows(0)("AddressCity").ToString() & ", " &
                                                      BaseIrsFormVm.dtTax.Rows(0)("AddressStateOrProvince").ToString() & ", " &
                                                      BaseIrsFormVm.dtTax.Rows(0)("AddressPostalCode").ToString() & cntryName
            End If

            ' Removes the gap left by an empty part, e.g. a non-US row with no state gives
            ' "Toronto, , M5V" and becomes "Toronto, M5V".
            Me.txtRecipientAddressCityStateZip.Text = Replace(Me.txtRecipientAddressCityStateZip.Text, " ,", "")

            ' RecipientId and the recipient's Id are both read from this row; the click handlers
            ' later reload with the Id.
            Vm.RecipientId = CInt(BaseIrsFormVm.dtTax.Rows(0)("RecipientId").ToString())
            Vm.CurrRecipientVm.Id = CInt(BaseIrsFormVm.dtTax.Rows(0)("Id").ToString())
            Vm.CurrRecipientVm.Phone.Number = BaseIrsFormVm.dtTax.Rows(0)("Phone").ToString()

            ' ControlId is only a default: it fills the account number when the box is empty and
            ' never overwrites a value already shown.
            If String.IsNullOrEmpty(Me.txtAccountNumber.Text) Then
                Me.txtAccountNumber.Text = BaseIrsFormVm.dtTax.Rows(0)("ControlId").ToString()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Formats a stored amount for display; blank or whitespace-only input gives "", and any other
    ''' input has its commas removed and is converted with CDec, which throws on non-numeric text.
    ''' </summary>
    Public Function GetNumEmpty(ByVal dbDataNum As String) As String
        If String.IsNullOrEmpty(dbDataNum.Trim()) Then
            Return ""
        End If
        dbDataNum = Replace(dbDataNum, ",", String.Empty)
        ' The pattern groups thousands and keeps two decimals, e.g. "1234567.891" becomes
        ' "1,234,567.89" and "0" becomes "0.00".
        Return CDec(dbDataNum).ToString("#,###,###,##0.00")
    End Function

    ''' <summary>
    ''' Disables the control first and then clears every field, leaving it ready for the next load.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        BChange = False
    End Sub

    ''' <summary>
    ''' Clears only the displayed payer and recipient boxes; the view model keeps its data.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()
        Me.txtFilerName.Text = String.Empty
        Me.txtFilerAddressLine1.Text = String.Empty
        Me.txtFilerAddressLine2.Text = String.Empty
        Me.txtFilerAddressCityStateZip.Text = String.Empty
        Me.txtFilerPhone.Text = String.Empty

        Me.txtTaxpayerNo.Text = String.Empty

        Me.txtRecipientNameFirst.Text = String.Empty
        Me.txtRecipientNameMiddleInitial.Text = String.Empty
        Me.txtRecipientNameLast.Text = String.Empty
        Me.txtRecipientNameSuffix.Text = String.Empty
        Me.txtFederalNum.Text = String.Empty
        Me.txtRecipientAddressLine1.Text = String.Empty
        Me.txtRecipientAddressLine2.Text = String.Empty
        Me.txtRecipientAddressCityStateZip.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Returns the tax fields to a new-record state; clearing TransId also makes Recipient_Click
    ''' and chkIsCorrected_Click treat the record as not yet saved.
    ''' </summary>
    Private Sub ResetTaxData()
        Me.chkIsCorrected.CheckState = CheckState.Unchecked
        ' The void box stays disabled until FillTaxData loads an existing record.
        Me.chkIsVoid.Enabled = False
        Me.chkIsVoid.CheckState = CheckState.Unchecked
        Me.txtAccountNumber.Text = String.Empty
        Me.txtAmtLoanInterest.Text = String.Empty
        Me.chkIsFeeIncluded.CheckState = CheckState.Unchecked
        Vm.TransId = String.Empty
    End Sub

    ''' <summary>
    ''' Unlike ResetTaxData, keeps the corrected flag, account number and TransId, and clears only
    ''' the void flag and the amount fields for a correction.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        Me.chkIsVoid.Enabled = False
        Me.chkIsVoid.CheckState = CheckState.Unchecked
        Me.txtAmtLoanInterest.Text = String.Empty
        Me.chkIsFeeIncluded.CheckState = CheckState.Unchecked
    End Sub

    ''' <summary>
    ''' Builds a path under the application folder from the view model's folder and instruction file
    ''' names and opens it through WebApiCall.OpenSite.
    ''' </summary>
    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        Dim filePath As String = My.Application.Info.DirectoryPath & "\" &
                                 Vm.StrFolder &
                                 "\" &
                                 Vm.F1098TInstruction
        WebApiCall.OpenSite(filePath)
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Attached at load to the account and amount boxes, so filling them in code also marks the
    ''' form as changed.
    ''' </summary>
    Private Sub TextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        BChange = True
    End Sub

    Private Sub CheckBox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        BChange = True
    End Sub

    ''' <summary>
    ''' Lets only digits, backspace and "." reach the amount box.
    ''' </summary>
    Private Sub AmtBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Checks whether the key pressed is a numeric value, backspace or decimal point
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> Microsoft.VisualBasic.ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then e.Handled = True
        ' Handled tells the system that this key is handled and not processed
    End Sub

    ''' <summary>
    ''' On leaving the amount box, commas are stripped and the text is reformatted by
    ''' ValidationList.FormatNumber, passing whether the corrected box is checked.
    ''' </summary>
    Private Sub AmtBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim txtBox As System.Windows.Forms.TextBox = DirectCast(sender, System.Windows.Forms.TextBox)
        Dim textValue As String = txtBox.Text
        ' The length limit is set here on each leave rather than at load.
        txtBox.MaxLength = 16
        textValue = Replace(textValue, ",", String.Empty)
        If chkIsCorrected.Checked = True Then
            txtBox.Text = ValidationList.FormatNumber(textValue, True)
        Else
            txtBox.Text = ValidationList.FormatNumber(textValue, False)
        End If
    End Sub

    ''' <summary>
    ''' Fills the tax fields from row 0 of the shared tax table and enables the void box, which is
    ''' only usable for an existing record; with no rows nothing changes.
    ''' </summary>
    Private Sub FillTaxData()
        If BaseIrsFormVm.dtTax.Rows.Count > 0 Then
            Me.chkIsVoid.Enabled = True
            Me.chkIsCorrected.CheckState = If(CBool(BaseIrsFormVm.dtTax.Rows(0)("IsCorrected")), CheckState.Checked, CheckState.Unchecked)
            Vm.RecipientId = CInt(BaseIrsFormVm.dtTax.Rows(0)("RecipientId").ToString())
            ' The record's ClientId becomes TransId, which other handlers use to tell saved
            ' records from new ones.
            Vm.TransId = BaseIrsFormVm.dtTax.Rows(0)("ClientId").ToString()
            Me.txtAccountNumber.Text = BaseIrsFormVm.dtTax.Rows(0)("AccountNumber").ToString()
            Me.chkIsFeeIncluded.CheckState = If(CBool(BaseIrsFormVm.dtTax.Rows(0)("IsFeeIncluded")), CheckState.Checked, CheckState.Unchecked)
            ' GetNumEmpty turns a blank stored amount into an empty box and a number into
            ' "#,##0.00" form.
            Me.txtAmtLoanInterest.Text = GetNumEmpty(BaseIrsFormVm.dtTax.Rows(0)("AmtLoanInterest").ToString())
        End If
    End Sub

    ''' <summary>
    ''' Called once from the Load handler, so changes made before load do not set BChange; void-box
    ''' changes are handled separately by chkIsVoid_CheckedChanged.
    ''' </summary>
    Private Sub SetEventHandlers()
        AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsFeeIncluded.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler txtAccountNumber.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtLoanInterest.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtLoanInterest.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtLoanInterest.Leave, AddressOf AmtBox_Leave
    End Sub

    ''' <summary>
    ''' Clicking any recipient box opens the Filer dialog: to add a recipient when none is shown, or
    ''' to view and edit the shown one, then reloads and reselects the grid rows.
    ''' </summary>
    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtFederalNum.Click, txtRecipientAddressCityStateZip.Click, txtRecipientNameFirst.Click,
        txtRecipientNameLast.Click, txtRecipientNameMiddleInitial.Click, txtRecipientNameSuffix.Click,
        txtRecipientAddressLine1.Click, txtRecipientAddressLine2.Click
        Dim container = TryCast(Me.ParentForm, DataList)

        ' The grid row is captured before the dialog opens, because CollectingRecipients rebuilds
        ' the grids and the selection is restored from these indexes afterward. With no current
        ' cell in either grid, row 0 is used.
        If String.IsNullOrEmpty(Vm.TransId) Then
            If container.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                _fillNum = 0
            Else
                _fillNum = container.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        Else
            If container.dgvRecipFormsReadyForFiling.CurrentCell Is Nothing Then _readyFillNum = 0 Else _readyFillNum = container.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If

        ' No last name and no city line means no recipient is loaded, so the dialog is opened to
        ' add one.
        If String.IsNullOrEmpty(Me.txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(Me.txtRecipientAddressCityStateZip.Text) Then

            ' Passing Nothing as the recipient opens the dialog for a new entry under the current
            ' filer.
            Dim addRecipient = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient)
            addRecipient.CheckSave = "save"
            addRecipient.txtRecipientNameAlternate.Enabled = False
            addRecipient.StartPosition = FormStartPosition.CenterParent
            ' Any result other than Cancel refreshes the grids and clears and disables this
            ' control.
            If Not addRecipient.ShowDialog() = DialogResult.Cancel Then
                TryCast(Me.ParentForm, DataList).CollectingRecipients()
                ResetPayerAndRecipientData()
                Enabled = False
            End If

            ' After the dialog closes, SaveData is called in "return" mode whatever the dialog
            ' result was; an empty error collection counts as success.
            addRecipient.CheckSave = "return"
            If addRecipient.SaveData().Count = 0 Then
                container.CollectingRecipients()
                If container.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    container.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
                    ' The first not-ready row is selected and its first cell value is used as the
                    ' recipient id to load.
                    Dim selectedId As Object = container.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    Vm.RecipientId = CInt(container.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value)
                    ' Setting CurrentCell in column 1 moves the grid's current row to row 0 as
                    ' well.
                    container.dgvRecipFormsNotReadyForFiling.CurrentCell = container.dgvRecipFormsNotReadyForFiling.Item(1, 0)
                    Vm.RetrieveRecipientData(selectedId, container.SelectedFiler.Id)
                    FillData()
                End If
            End If
            addRecipient.Dispose()

        Else
            ' Builds a RecipientVm for the shown recipient so the dialog opens with that
            ' recipient's data.
            Dim currRecipient As New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)
            Dim showRecipientName As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, currRecipient, Filer.EntityTypeEnum.F1099Recipient)

            showRecipientName.txtRecipientNameAlternate.Enabled = False
            showRecipientName.ShowDialog()
            showRecipientName.Dispose()
            ' After the dialog, payer and recipient are reloaded from the stored ids so any edits
            ' appear in the boxes.
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)

            FillData()
            container.CollectingRecipients()

            ' A saved record gets its ready-grid row reselected and reloaded from that row's id;
            ' an unsaved one only gets its not-ready row reselected, by the index captured before
            ' the grids were rebuilt.
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                container.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                container.dgvRecipFormsReadyForFiling.CurrentCell = container.dgvRecipFormsReadyForFiling.Item(1, _readyFillNum)
                Dim selectedId As Object = container.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Vm.RecipientId = CInt(container.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value)
                Vm.RetrieveRecipientData(selectedId, container.SelectedFiler.Id)
                FillData()
            Else
                container.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clicking any payer box opens the Filer dialog for the current filer, then reloads the payer
    ''' and, when a recipient is shown, the recipient as well.
    ''' </summary>
    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtFilerAddressLine1.Click, txtFilerAddressLine2.Click, txtFilerAddressCityStateZip.Click,
        txtFilerPhone.Click, txtFilerName.Click,
        txtTaxpayerNo.Click

        Dim formerFiler As FilerVm = New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim filerForm As Filer = New Filer(_currMdiHostVm, formerFiler, Nothing, Filer.EntityTypeEnum.FFiler)

        ' The combo boxes get enum descriptions as Key and Value pairs before GetData runs.
        filerForm.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
        filerForm.cboKindOfPayer.DisplayMember = "Value"
        filerForm.cboKindOfPayer.ValueMember = "Key"

        filerForm.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
        ' Fit the enumeration selection context
        filerForm.cboKindOfEmployer.DisplayMember = "Value"
        filerForm.cboKindOfEmployer.ValueMember = "Key"

        filerForm.GetData()

        filerForm.StartPosition = FormStartPosition.CenterParent
        filerForm.ShowDialog(Me)
        filerForm.Dispose()

        ' With no recipient shown, only the payer is reloaded and recipient and tax fields are
        ' cleared; otherwise both are reloaded and refilled.
        If String.IsNullOrEmpty(Me.txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(Me.txtRecipientAddressCityStateZip.Text) Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Else
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If
    End Sub

    ''' <summary>
    ''' Used after a payer edit when no recipient is shown: loads the payer alone and leaves
    ''' recipient and tax fields blank while enabling the control.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)

        Vm.RetrievePayerData(filer)

        FillPayerData() 'Fill Payer Data Into View
        ResetOnlyRecipientData()
        ResetTaxData()
        _payerId = filer
        BChange = False

        Enabled = True

    End Sub

    ' This method "FillPayerData" is invoked after clicking on the payer data(Dynamic Routine Process).
    ' It is divided from the original method "FillData" for dynamically showing the data().
    Private Sub FillPayerData()

        ' Same payer block as in FillData, except that the country code here is compared with
        ' case, so "us" takes the non-US layout.
        If Vm.CurrRecipientVm Is Nothing Then Vm.CurrRecipientVm = New RecipientVm()

        If BaseIrsFormVm.dtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.dtFiler.Rows(0)("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.dtFiler.Rows(0)("EntityName1").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.dtFiler.Rows(0)("EntityName2").ToString()
            Me.txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            Me.txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2

            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.dtFiler.Rows(0)("AddressStreetLine1").ToString()
            Me.txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.dtFiler.Rows(0)("AddressStreetLine2").ToString()
            Me.txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.dtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.dtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.dtFiler.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.dtFiler.Rows(0)("AddressPostalCode").ToString()

            If Vm.CurrRecipientVm.ParentFilerVm.CountryCode = "US" Then
                Me.txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " &
                                                     Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & " " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            Else
                Dim cntryName As String = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode)

                Me.txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " &
                                                     Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & ", " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode & cntryName
            End If

            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.dtFiler.Rows(0)("Phone").ToString()
            Me.txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number

            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.dtFiler.Rows(0)("CompContactName").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.dtFiler.Rows(0)("filerId").ToString())
        End If

    End Sub

    ' This method "ResetOnlyRecipientData" is invoked after clicking on the payer data(Dynamic Routine Process).
    ' It is divided from the original method "ResetPayerAndRecipientData()" for dynamically resetting the data.
    ' Sets the textbox's text of the recipient data to the empty string.
    Private Sub ResetOnlyRecipientData()
        Me.txtRecipientNameFirst.Text = String.Empty
        Me.txtRecipientNameMiddleInitial.Text = String.Empty
        Me.txtRecipientNameLast.Text = String.Empty
        Me.txtRecipientNameSuffix.Text = String.Empty
        Me.txtFederalNum.Text = String.Empty
        Me.txtRecipientAddressLine1.Text = String.Empty
        Me.txtRecipientAddressLine2.Text = String.Empty
        Me.txtRecipientAddressCityStateZip.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Checking the void box runs the delete or correct prompt; if no deletion happens, the box is
    ''' unchecked again.
    ''' </summary>
    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged

        If chkIsVoid.Checked Then

            If Not CanDelete() Then
                chkIsVoid.CheckState = CheckState.Unchecked
            End If

        End If

    End Sub

    ''' <summary>
    ''' Styles the control, shows the tax year and notice text, and attaches the change handlers
    ''' only after BChange has been cleared.
    ''' </summary>
    Private Sub IrsForm1098EUC_Load(sender As Object, e As EventArgs) Handles Me.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        BChange = False
        SetEventHandlers()
        Me.lblFormYear.Text = BaseVm.SoftwareTaxYear.ToString()
        lbNotice.Text = BaseIrsFormVm.NoticeActOne

    End Sub

    ''' <summary>
    ''' Click runs after the check state has toggled: a newly checked box clears amounts for a
    ''' correction, and an unchecked box reloads the stored values for a saved record.
    ''' </summary>
    Private Sub chkIsCorrected_Click(sender As System.Object, e As System.EventArgs) Handles chkIsCorrected.Click
        If chkIsCorrected.Checked Then
            ResetTaxDataForCorrection()
        Else
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                FillTaxData()
            End If
            chkIsCorrected.CheckState = CheckState.Unchecked
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the record has been deleted; every other path unchecks the void box
    ''' and sets the parent's IsDeleted to False.
    ''' </summary>
    Public Function CanDelete() As Boolean

        Dim bolDelete As Boolean
        Dim container = TryCast(Me.ParentForm, DataList)
        bolDelete = True

        ' A form already marked as corrected cannot be voided, so a message is shown and no prompt
        ' follows.
        If chkIsCorrected.Checked Then
            MsgBox(BaseIrsFormVm.VoidCorrectedForm, MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(container.SelectedIrsForm))
            chkIsVoid.CheckState = CheckState.Unchecked
            bolDelete = False
            container.IsDeleted = False
        End If

        If bolDelete Then

            ' The printed check is a string compared with "True"; printed forms get a three-way
            ' prompt, others a two-way one.
            If Vm.IsPrinted1098E(EnumUtil.GetEnumDescription(container.SelectedIrsForm)) = "True" Then
                'MD 18934 replaced msgbox with xmsgbox
                StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidPrintedForm, EnumUtil.GetEnumDescription(container.SelectedIrsForm),
                                                  MyMsg.FlagType.XMsgBoxYesNoCancel + MyMsg.FlagType.XMsgBoxIconQuestion,
                                                  MyMsg.DefaultButton.XMsgBoxDefaultButton2, 0, 0, "Correct Form",
                                                  "Delete Form", "Cancel", Nothing, 0)

                ' A No result deletes the record; Yes marks the form as corrected, clears its
                ' amount fields and shows the correction message; any other result cancels.
                If StringUtil.RetVar = MsgBoxResult.No Then
                    bolDelete = True
                    Delete()
                    container.IsDeleted = True
                ElseIf StringUtil.RetVar = MsgBoxResult.Yes Then
                    chkIsVoid.CheckState = CheckState.Unchecked
                    bolDelete = False
                    container.IsDeleted = False
                    chkIsCorrected.Checked = True
                    ' When the msgBox shows up, this subroutine is triggered to force
                    ' the related controls to display raw texts instead of amounts, depending on
                    ' the required description.
                    ResetTaxDataForCorrection()
                    Dim msg As CorrectMessage = New CorrectMessage()
                    msg.ShowDialog(Me)
                    msg.Dispose()
                Else
                    chkIsVoid.CheckState = CheckState.Unchecked
                    bolDelete = False
                    container.IsDeleted = False
                End If
            Else
                'MD 18934 replaced msgbox with xmsgbox
                StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidRegularForm, EnumUtil.GetEnumDescription(container.SelectedIrsForm),
                                                   MyMsg.FlagType.XMsgBoxYesNoCancel + MyMsg.FlagType.XMsgBoxIconQuestion,
                                                   MyMsg.DefaultButton.XMsgBoxDefaultButton1, 0, 0, "Cancel", "Delete Form",
                                                   Nothing, Nothing, 0)

                ' A No result deletes the record; any other result cancels.
                If StringUtil.RetVar = MsgBoxResult.No Then
                    bolDelete = True
                    Delete()
                    container.IsDeleted = True
                Else
                    chkIsVoid.CheckState = CheckState.Unchecked
                    bolDelete = False
                    container.IsDeleted = False
                End If

            End If

        End If
        Return bolDelete
    End Function

    ''' <summary>
    ''' Trims only non-empty text; CopyViewToVm trims and upper-cases again on save.
    ''' </summary>
    Private Sub txtAccountNumber_Leave(sender As System.Object, e As System.EventArgs) Handles txtAccountNumber.Leave
        If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then txtAccountNumber.Text = txtAccountNumber.Text.Trim()
    End Sub

    ''' <summary>
    ''' Has no body; this box sets BChange through TextBox_TextChanged, which is attached at load.
    ''' </summary>
    Private Sub txtAccountNumber_TextChanged(sender As Object, e As EventArgs) Handles txtAccountNumber.TextChanged

    End Sub

    ''' <summary>
    ''' Has no body, and the recipient boxes are not attached to TextBox_TextChanged, so filling
    ''' them does not set BChange.
    ''' </summary>
    Private Sub txtFederalNum_TextChanged(sender As Object, e As EventArgs) Handles txtFederalNum.TextChanged

    End Sub

    ''' <summary>
    ''' Has no body; as with the federal number box, changes here do not affect BChange.
    ''' </summary>
    Private Sub txtRecipientNameFirst_TextChanged(sender As Object, e As EventArgs) Handles txtRecipientNameFirst.TextChanged

    End Sub
End Class
