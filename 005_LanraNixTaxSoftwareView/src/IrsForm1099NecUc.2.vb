' The control edits one 1099-NEC record through the shared Vm. SetNewViewModel or SetViewModel
' loads payer and recipient data into Vm, and SetViewModel also loads an existing transaction's
' tax data; both then fill the form, remember the payer id and enable the control. Save checks
' that a recipient is shown, copies the form into Vm with CopyViewToVm, validates Vm, and only
' then has Vm update the tax data. Delete removes the record through Vm and resets both this
' control and the parent DataList form. BChange is the flag that Changes reports; every load and
' delete clears it.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel

Partial Public Class IrsForm1099NecUc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents Label1 As Label
    Public WithEvents lbNotice As Label
    Public WithEvents Label45 As Label
    Public WithEvents Label46 As Label
    Public WithEvents Label24_12 As Label
    Public WithEvents Label12 As Label
    Public WithEvents Label14 As Label
    Public WithEvents Label39 As Label
    Public WithEvents Label38 As Label
    Public WithEvents Label24_9 As Label
    Public WithEvents Label24_11 As Label
    Public WithEvents Label48 As Label
    Public WithEvents Label52 As Label
    Public WithEvents Label17 As Label
    Public WithEvents Label33 As Label
    Public WithEvents Label24_8 As Label
    Public WithEvents Label35 As Label
    Public WithEvents Label49 As Label
    Public WithEvents Label24_14 As Label
    Public WithEvents Label24_13 As Label
    Public WithEvents Label50 As Label
    Public WithEvents Label53 As Label
    Public WithEvents txtFilerEntityName2 As TextBox
    Public WithEvents txtFilerEntityName1 As TextBox
    Public WithEvents txtFederalTaxWithheld As TextBox
    Public WithEvents txtAccountNumber As TextBox
    Public WithEvents Label43 As Label
    Public WithEvents Label44 As Label
    Public WithEvents txtNonEmployeeCompensation As TextBox
    Public WithEvents pnlFilingDirect As Panel
    Public WithEvents Label19 As Label
    Public WithEvents Label32 As Label
    Public WithEvents Label30 As Label
    Public WithEvents txtYear As TextBox
    Public WithEvents Label47 As Label
    Public WithEvents Label22 As Label

    Public Property CurrentMdiHostVm As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set
            _currMdiHostVm = Value
        End Set
    End Property



    ''' <summary>
    ''' Cleared after each load, after a delete, after a successful save, and when Save is refused
    ''' because no recipient is shown. It stays True when validation fails, so the edit is still
    ''' reported as pending.
    ''' </summary>
    Public BChange As Boolean = False
    ''' <summary>
    ''' Built once by the field initializer, before the constructor body runs, and reused for every
    ''' record this control loads afterwards.
    ''' </summary>
    Public Vm As IrsForm1099NecVm = New IrsForm1099NecVm(_currentRecipientVm)

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        BChange = False

    End Sub

    ''' <summary>
    ''' Upper-cases the whole text when focus leaves the box. DirectCast throws InvalidCastException
    ''' if the sender is not a TextBox.
    ''' </summary>
    Private Sub StateBox_Leave(sender As Object, e As EventArgs)
        Dim txt1 As TextBox = DirectCast(sender, TextBox)
        txt1.Text = UCase(txt1.Text)
    End Sub


    Public Sub Delete()
        ' The control must sit on a DataList form. Otherwise TryCast yields Nothing, and the
        ' parent calls below throw.
        Dim frmParent As DataList = TryCast(Me.ParentForm, DataList)
        Vm.Delete()
        frmParent.CollectingRecipients()

        ResetTaxData()
        ResetPayerAndRecipientData()
        frmParent.IrsForm1099NecUc1.Enabled = False

        frmParent.btnSave.Enabled = False
        Me.Enabled = False
        BChange = False
    End Sub

    Public Function Changes() As Boolean
        If BChange Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Returns Nothing when no recipient is shown. Returns the validator's error map when
    ''' validation fails, and otherwise the map returned by Vm.UpdateTaxData.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)

        ' A recipient counts as shown if either the last name or the company name has text.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            MsgBox("Please select a recipient first.", vbOKOnly + vbInformation, "1099-NEC")
            BChange = False
            Return Nothing
        End If

        CopyViewToVm()

        Dim validator1099InstanceNec As Validator1099Nec = New Validator1099Nec
        Dim errors As Dictionary(Of String, String)
        errors = validator1099InstanceNec.Valid(Vm)

        If errors.Count > 0 Then
            Return errors
        End If

        If (errors.Count = 0) Then
            errors = Vm.UpdateTaxData()
            BChange = False
        End If

        Return errors
    End Function








    '************************************************************************************************/
    '                                   SET VM METHODS
    '************************************************************************************************/

    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        ' Used for a new record, so only the tax fields are cleared and FillTaxData is not called.
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)

        ResetTaxData()
        FillData()
        ' Kept so that CopyViewToVm can set CurrFilerId when the form is saved.
        _payerId = filer
        BChange = False
        Me.Enabled = True

    End Sub

    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        Vm.RetrievePayerData(filer)
        ' trans identifies the existing transaction whose tax data is then loaded into the form by
        ' FillTaxData.
        Vm.RetrieveTaxData(currentRecipient, filer, trans)

        ResetTaxData()
        FillData()
        FillTaxData()
        _payerId = filer
        BChange = False
        Me.Enabled = True
    End Sub

    Private Sub CopyViewToVm()
        '// Copy 1099-NEC tax data to view model
        Vm.CurrFilerId = _payerId
        ' CBool on a CheckState maps Unchecked (0) to False, and both Checked (1) and
        ' Indeterminate (2) to True.
        Vm.IsCorrected = CBool(chkIsCorrected.CheckState)
        Vm.HasPayerMadeDirectSalesGt5000 = CBool(chkHasPayerMadeDirectSalesGt5000.CheckState)
        Vm.IsSecondTaxIdNotice = CBool(chkIsSecondTaxIdNotice.CheckState)
        Vm.IsStateFiling1 = CBool(chkStateFiling1.CheckState)
        Vm.IsStateFiling2 = CBool(chkStateFiling2.CheckState)
        Vm.TransId = lblClientId.Text
        ' When lbId is empty, RecipientId keeps its earlier value. CInt throws if the text is not
        ' numeric.
        If Not String.IsNullOrEmpty(lbId.Text) Then
            Vm.RecipientId = CInt(lbId.Text)
        End If
        ' The account number is upper-cased and trimmed. The state IDs are upper-cased but not
        ' trimmed, and the state codes are copied as typed.
        Vm.AccountNumber = txtAccountNumber.Text.ToUpper.Trim
        Vm.FederalTaxWithheld = ValidationList.TrimCommaSeparator(txtFederalTaxWithheld.Text)
        Vm.NonEmployeeCompensation = ValidationList.TrimCommaSeparator(txtNonEmployeeCompensation.Text)
        Vm.StateCode1 = txtStateCode1.Text
        Vm.StateCode2 = txtStateCode2.Text
        Vm.StateId1 = txtStateId1.Text.ToUpper
        Vm.StateId2 = txtStateId2.Text.ToUpper
        Vm.StateIncome1 = ValidationList.TrimCommaSeparator(txtStateIncome1.Text)
        Vm.StateIncome2 = ValidationList.TrimCommaSeparator(txtStateIncome2.Text)
        Vm.StateTaxWithheld1 = ValidationList.TrimCommaSeparator(txtStateTaxWithheld1.Text)
        Vm.StateTaxWithheld2 = ValidationList.TrimCommaSeparator(txtStateTaxWithheld2.Text)


    End Sub

End Class
