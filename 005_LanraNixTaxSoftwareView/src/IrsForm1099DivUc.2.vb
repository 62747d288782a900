' A Windows Forms user control for editing one 1099-DIV record: it shows payer, recipient and
' dividend amounts and moves them between the controls and an IrsForm1099DivVm. SetNewViewModel or
' SetViewModel loads data into Vm and then fills the controls. Save copies the controls back into
' Vm, validates, and only then persists. Delete removes the record and disables this control and
' the parent's save button. BChange tracks unsaved edits and is cleared after each load, save or
' delete.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities.View.WinForms

Partial Public Class IrsForm1099DivUc
    Inherits UserControl

    Public WithEvents Label17 As Label
    Public WithEvents Label35 As Label
    Public WithEvents Label39 As Label
    Public WithEvents Label40 As Label
    Public WithEvents txtAmtSec1250Gain As TextBox
    Public WithEvents Label74 As Label
    Public WithEvents Label75 As Label
    Public WithEvents Label76 As Label
    Public WithEvents txtAmtCollectibles As TextBox
    Public WithEvents Label21 As Label
    Public WithEvents Label34 As Label
    Public WithEvents Label44 As Label
    Public WithEvents Label46 As Label
    Public WithEvents lblCalvitroMsg As Label
    Public WithEvents txtState2 As TextBox
    Public WithEvents txtState1 As TextBox
    Public WithEvents txtStateIDNo2 As TextBox
    Public WithEvents txtStateIDNo1 As TextBox
    Public WithEvents txtStateTaxWithheld2 As TextBox
    Public WithEvents txtStateTaxWithheld1 As TextBox
    Public WithEvents Label50 As Label
    Public WithEvents Label57 As Label
    Public WithEvents txtSection199A As TextBox
    Public WithEvents Label48 As Label
    Public WithEvents Label37 As Label
    Public WithEvents Label45 As Label
    Public WithEvents Label64 As Label
    Public WithEvents Label65 As Label
    Public WithEvents txt897Ordinary As TextBox
    Public WithEvents Label77 As Label
    Public WithEvents Label78 As Label
    Public WithEvents Label79 As Label
    Public WithEvents txt897Capital As TextBox
    Public WithEvents Label15 As Label
    Public WithEvents Label80 As Label
    Public WithEvents txtYear As TextBox
    Public WithEvents Label82 As Label

    Public Property CurrentMdiHostVm() As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(ByVal Value As MdiHostVm)
            _currMdiHostVm = Value
        End Set
    End Property
    ''' <summary>
    ''' Cleared by the constructor, Load, Delete, a successful Save and both loaders; Changes
    ''' reports it to callers.
    ''' </summary>
    Public BChange As Boolean = False
    ''' <summary>
    ''' Created during construction, before InitializeComponent runs, with whatever
    ''' _currentRecipientVm holds at that moment; the loader methods fill this same instance rather
    ''' than replacing it.
    ''' </summary>
    Public Vm As IrsForm1099DivVm = New IrsForm1099DivVm(_currentRecipientVm)
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        BChange = False
    End Sub

    ''' <summary>
    ''' Needs ParentForm to be a DataList, because TryCast yields Nothing otherwise and the parent
    ''' calls below would fail. The record is deleted before the parent rebuilds its recipient list,
    ''' so the list no longer shows it; then the fields are cleared and editing is switched off.
    ''' </summary>
    Public Sub Delete()
        Dim parent As DataList
        parent = TryCast(Me.ParentForm, DataList)
        vm.Delete()
        parent.CollectingRecipients()
        ResetTaxData()
        ResetPayerAndRecipientData()
        BChange = False
        parent.IrsForm1099DivUc1.Enabled = False
        parent.btnSave.Enabled = False
        Enabled = False
        BChange = False
    End Sub
    Public Function Changes() As Boolean
        If BChange Then Return True
        Return False
    End Function
    ''' <summary>
    ''' Returns Nothing when neither a last name nor a company name is filled in, so callers must
    ''' tell Nothing apart from an empty dictionary.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso
           String.IsNullOrEmpty(txtCompanyName.Text) Then
            MsgBox("Please select a recipient first.", MsgBoxStyle.Information, "1099-DIV")
            Return Nothing
        End If
        CopyViewToVm()
        ' Validation runs on the freshly copied Vm. Any messages are returned without saving, and
        ' BChange stays set.
        Dim msgs As Dictionary(Of String, String) = New Validator1099Div().Valid(Vm)
        If msgs.Count > 0 Then Return msgs
        If msgs.Count = 0 Then
            ' The result of UpdateTaxData becomes the return value, so messages from persisting
            ' reach the caller in the same way as validation messages.
            msgs = vm.UpdateTaxData()
            BChange = False
        End If
        Return msgs
    End Function
    ''' <summary>
    ''' For a recipient with no saved tax data, only payer and recipient details are loaded. The tax
    ''' boxes are cleared, and FillTaxData is not called. The ByRef arguments are only read here.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        vm.RetrievePayerData(filer)
        vm.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        FillData()
        ' Kept so that CopyViewToVm can stamp CurrFilerId on the next Save.
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub
    ''' <summary>
    ''' Loads an existing record identified by trans. FillData runs before FillTaxData, so header
    ''' fields and amounts are both restored after ResetTaxData has blanked the boxes.
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        vm.RetrievePayerData(filer)
        vm.RetrieveTaxData(currentRecipient, filer, trans)
        ResetTaxData()
        FillData()
        FillTaxData()
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub

#Region " Form Events "
    ''' <summary>
    ''' Colours are applied and BChange is cleared before SetEventHandlers attaches the handlers.
    ''' </summary>
    Private Sub IrsFor1099DIVUC_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        BChange = False
        SetEventHandlers()
        lbNotice.Text = BaseIrsFormVm.NoticeGeneral
    End Sub
#End Region

#Region "Private Helper Functions"
    ''' <summary>
    ''' Amount boxes pass through ValidationList.TrimCommaSeparator. Code-like fields such as
    ''' account number, states and state IDs are upper-cased and trimmed, so " ca " in txtState1
    ''' becomes "CA". Country or possession is only trimmed, and check boxes map to flags.
    ''' </summary>
    Private Sub CopyViewToVm()
        vm.CurrFilerId = _payerId
        vm.IsVoid = chkIsVoid.CheckState
        vm.IsCorrected = chkIsCorrected.CheckState
        vm.AccountNumber = txtAccountNumber.Text.ToUpper.Trim
        vm.TotalDividends = ValidationList.TrimCommaSeparator(txtAmtTotalDividends.Text)
        vm.QualifiedDividends = ValidationList.TrimCommaSeparator(txtAmtQualifiedDividends.Text)
        vm.TotalCapital = ValidationList.TrimCommaSeparator(txtAmtTotalCapital.Text)
        vm.Sec1250Gain = ValidationList.TrimCommaSeparator(txtAmtSec1250Gain.Text)
        vm.Sec1202Gain = ValidationList.TrimCommaSeparator(txtAmtSec1202Gain.Text)
        vm.Collectibles = ValidationList.TrimCommaSeparator(txtAmtCollectibles.Text)
        vm.Ordinary897 = ValidationList.TrimCommaSeparator(txt897Ordinary.Text)
        vm.Capital897 = ValidationList.TrimCommaSeparator(txt897Capital.Text)
        vm.ForeignTax = ValidationList.TrimCommaSeparator(txtAmtForeignTax.Text)
        vm.NonDividend = ValidationList.TrimCommaSeparator(txtAmtNonDividend.Text)
        vm.FederalTax = ValidationList.TrimCommaSeparator(txtAmtFederalTax.Text)
        vm.Section199A = ValidationList.TrimCommaSeparator(txtSection199A.Text)
        vm.Expenses = ValidationList.TrimCommaSeparator(txtAmtExpenses.Text)
        vm.ForeignTax = ValidationList.TrimCommaSeparator(txtAmtForeignTax.Text)
        vm.CountryPossession = txtCountryPossession.Text.Trim()
        vm.CashLiquidation = ValidationList.TrimCommaSeparator(txtAmtCashLiquidation.Text)
        vm.NonCashLiquidation = ValidationList.TrimCommaSeparator(txtAmtNonCashLiquidation.Text)
        vm.ExemptInterest = ValidationList.TrimCommaSeparator(txtAmtExemptInterest.Text)
        vm.BondInterest = ValidationList.TrimCommaSeparator(txtAmtBondInterest.Text)
        vm.State1 = txtState1.Text.ToUpper.Trim
        vm.State2 = txtState2.Text.ToUpper.Trim
        vm.StateIdNo1 = txtStateIDNo1.Text.ToUpper.Trim
        vm.StateIdNo2 = txtStateIDNo2.Text.ToUpper.Trim
        vm.StateTaxWithheld1 = ValidationList.TrimCommaSeparator(txtStateTaxWithheld1.Text)
        vm.StateTaxWithheld2 = ValidationList.TrimCommaSeparator(txtStateTaxWithheld2.Text)
        vm.IsFatcaFilingRequirement = chkIsFatcaFilingRequirement.Checked
        vm.IsSecondTaxIdNotice = chkIsSecondTaxIdNotice.Checked
    End Sub

#End Region


End Class
