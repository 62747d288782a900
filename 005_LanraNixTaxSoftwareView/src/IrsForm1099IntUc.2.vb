' A user control edits one 1099-INT record and works with a view model held in Vm. SetNewViewModel
' and SetViewModel load payer and recipient data, and SetViewModel also loads an existing
' transaction's amounts. Save copies every field into Vm, validates it, and writes it. Delete
' removes the record, refreshes the parent DataList, and disables the control. BChange is the
' shared unsaved-edits flag, and each of these paths ends by setting it to False.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities.View.WinForms

Partial Public Class IrsForm1099IntUc
    Inherits System.Windows.Forms.UserControl

#Region " CONTROLS "

    Public WithEvents Label56 As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents txtStateIDNo1 As System.Windows.Forms.TextBox
    Public WithEvents txtStateTaxWithheld1 As System.Windows.Forms.TextBox
    Public WithEvents txtState2 As System.Windows.Forms.TextBox
    Public WithEvents txtStateIDNo2 As System.Windows.Forms.TextBox
    Public WithEvents txtStateTaxWithheld2 As System.Windows.Forms.TextBox
    Public WithEvents Label80 As System.Windows.Forms.Label
    Public WithEvents txtYear As System.Windows.Forms.TextBox
    Public WithEvents Label82 As System.Windows.Forms.Label
    Public WithEvents pnlFilingDirect As System.Windows.Forms.Panel
    Public WithEvents Label15 As Label
    Public WithEvents Label23 As Label
    Public WithEvents Label30 As Label
    Public WithEvents txtEarlyWithdrawal As TextBox

#End Region

#Region " VARIABLES "

    ''' <summary>
    ''' Unsaved-edits flag read through Changes; it is cleared after load, save, delete, or a
    ''' cancelled save.
    ''' </summary>
    Public BChange As Boolean = False

#End Region

#Region " PROPERTIES "
    Public Property CurrentMdiHostVm() As MdiHostVm
        Set(ByVal value As MdiHostVm)
            _currMdiHostVm = value
        End Set
        Get
            Return _currMdiHostVm
        End Get
    End Property

#End Region

#Region " CONSTRUCTION/DESTRUCTION "

    Public Sub New()
        ' Vm is created before InitializeComponent, using whatever _currentRecipientVm holds at
        ' construction time.
        Vm = New IrsForm1099IntVm(_currentRecipientVm)
        InitializeComponent()
        ' Set BChange to false here because when the example gets loaded, the textbox
        ' TextChanged method gets in which is setting the BChange to true.
        BChange = False
    End Sub
#End Region

#Region "METHODS"
    ''' <summary>
    ''' Vm.Delete runs before CollectingRecipients, so the parent's recipient list is rebuilt
    ''' without the deleted record. The fields are then cleared, and both this control and the
    ''' parent's Save button are disabled until a new record is loaded.
    ''' </summary>
    Public Sub Delete()
        Dim reportCenter As DataList = TryCast(ParentForm, DataList)
        Vm.Delete()
        reportCenter.CollectingRecipients()
        ResetTaxData()
        ResetPayerAndRecipientData()
        BChange = False
        reportCenter.IrsForm1099IntUc1.Enabled = False
        reportCenter.btnSave.Enabled = False
        Me.Enabled = False
        BChange = False
    End Sub

    Public Function Changes() As Boolean
        If BChange Then Return True Else Return False
    End Function

    ''' <summary>
    ''' Returns Nothing when neither a recipient last name nor a company name is present. Otherwise
    ''' it returns the validator's errors if there are any, or the result of UpdateTaxData. Callers
    ''' must tell Nothing apart from a dictionary.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        'Check for Recipient 
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            MsgBox("Please select a recipient first.", MsgBoxStyle.Information, "1099-INT")
            BChange = False
            Return Nothing
        End If

        ' The validator reads Vm, not the text boxes, so the screen values must be copied first.
        CopyViewToVm()

        Dim errors = New Validator1099Int().Valid(Vm)
        If errors.Count > 0 Then
            'errors found
            Return errors
        End If

        'no errors, update data
        If errors.Count = 0 Then
            ' BChange is cleared only here. When validation fails it stays True, so the edits are
            ' still reported as pending.
            errors = Vm.UpdateTaxData()
            BChange = False
        End If

        Return errors

    End Function

    ''' <summary>
    ''' Loads only payer and recipient data and clears the tax fields, giving a blank form for a new
    ''' entry. The filer is kept in _payerId for CopyViewToVm.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)

        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        FillData()
        _payerId = filer
        BChange = False
        Me.Enabled = True

    End Sub

    ''' <summary>
    ''' FillTaxData runs after ResetTaxData, so the stored amounts of transaction trans replace the
    ''' cleared fields.
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ResetTaxData()
        FillData()
        FillTaxData()
        _payerId = filer
        BChange = False
        Me.Enabled = True
    End Sub

    Private Sub IrsFor1099INTUC_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        pnlFilingDirect.BackColor = Color.Beige
        BChange = False
        SetEventHandlers()
        lbNotice.Text = BaseIrsFormVm.NoticeGeneral
    End Sub

    ''' <summary>
    ''' Amount fields pass through TrimCommaSeparator, so "1,250.00" becomes "1250.00" before
    ''' validation. Codes and IDs are trimmed and uppercased, while PayerRtn is copied as typed.
    ''' CBool on CheckState maps Unchecked (0) to False and both Checked (1) and Indeterminate (2)
    ''' to True.
    ''' </summary>
    Private Sub CopyViewToVm()

        Vm.CurrFilerId = _payerId
        Vm.IsVoid = CBool(chkIsVoid.CheckState)
        Vm.IsCorrected = CBool(chkIsCorrected.CheckState)
        Vm.IsStateFiling1 = CBool(chkStateFiling1.CheckState)
        Vm.IsStateFiling2 = CBool(chkStateFiling2.CheckState)
        Vm.AccountNumber = txtAccountNumber.Text.ToUpper().Trim()
        Vm.PayerRtn = txtPayerRTN.Text
        Vm.InterestIncome = ValidationList.TrimCommaSeparator(txtInterestIncome.Text)
        Vm.EarlyWithdrawal = ValidationList.TrimCommaSeparator(txtEarlyWithdrawal.Text)
        Vm.UsSavingsAndTreas = ValidationList.TrimCommaSeparator(txtUSSavingsAndTreas.Text)
        Vm.FederalIncome = ValidationList.TrimCommaSeparator(txtFederalIncome.Text)
        Vm.Investment = ValidationList.TrimCommaSeparator(txtInvestment.Text)
        Vm.ForeignTax = ValidationList.TrimCommaSeparator(txtForeignTax.Text)
        Vm.ForeignOrUSpossession = txtForeignOrUSpossession.Text.Trim()
        Vm.TaxExempt = ValidationList.TrimCommaSeparator(txtTaxExempt.Text)
        Vm.SpecifiedPrivate = ValidationList.TrimCommaSeparator(txtSpecifiedPrivate.Text)
        Vm.MarketDiscount = ValidationList.TrimCommaSeparator(txtMarketDiscount.Text)
        Vm.BondPremium = ValidationList.TrimCommaSeparator(txtBondPremium.Text)
        Vm.BondPremiumOnTreasury = ValidationList.TrimCommaSeparator(txtBondPremiumOnTreasury.Text)
        Vm.BondPremiumOnTaxExempt = ValidationList.TrimCommaSeparator(txtBondPremiumOnTaxExempt.Text)
        Vm.TaxExemptAndCusipNo = txtTaxExemptAndCUSIPNo.Text.Trim().ToUpper()
        Vm.State1 = txtState1.Text.ToUpper().Trim()
        Vm.State2 = txtState2.Text.ToUpper().Trim()
        Vm.StateIdNo1 = txtStateIDNo1.Text.ToUpper().Trim()
        Vm.StateIdNo2 = txtStateIDNo2.Text.ToUpper().Trim()
        Vm.StateTaxWithheld1 = ValidationList.TrimCommaSeparator(txtStateTaxWithheld1.Text)
        Vm.StateTaxWithheld2 = ValidationList.TrimCommaSeparator(txtStateTaxWithheld2.Text)
        ' These two flags are stored as the strings "True" or "False", not as Booleans.
        Vm.IsFatcaFilingRequirement = CStr(chkIsFatcaFilingRequirement.Checked)
        Vm.IsSecondTaxIdNotice = CStr(chkIsSecondTaxIdNotice.Checked)

    End Sub

#End Region

End Class
