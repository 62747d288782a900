' Backs a Windows Forms entry screen for 1099-PATR records that moves data between its controls
' and an IrsForm1099PatrVm. SetNewViewModel or SetViewModel loads payer, recipient and tax data
' into the model and fills the controls. Save copies the controls back into the model, validates
' it and writes it. Delete removes the record and asks the parent DataList to refresh and lock the
' editor. BChange is the shared unsaved-edits flag: it is cleared after each load, save or delete,
' and Changes reports it to the host.
#Region " Imports "

Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities.View.WinForms

#End Region

Partial Public Class IrsForm1099PatrUc
	Inherits System.Windows.Forms.UserControl

	''' <summary>
	''' Declared WithEvents so that event handlers can attach to these controls.
	''' </summary>
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label20 As System.Windows.Forms.Label
	Public WithEvents txtAmtRedemption As System.Windows.Forms.TextBox
	Public WithEvents Label25 As System.Windows.Forms.Label
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents Label28 As System.Windows.Forms.Label
	Public WithEvents Label31 As System.Windows.Forms.Label
	Public WithEvents Label34 As System.Windows.Forms.Label
	Public WithEvents txtAmtDomestic As System.Windows.Forms.TextBox
	Public WithEvents Label24_8 As System.Windows.Forms.Label
	Public WithEvents Label35 As System.Windows.Forms.Label
	Public WithEvents Label39 As System.Windows.Forms.Label
	Public WithEvents txtAmtFederalTax As System.Windows.Forms.TextBox
	Public WithEvents Label21 As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Label24 As System.Windows.Forms.Label
	Public WithEvents Label29 As System.Windows.Forms.Label
	Public WithEvents Label40 As System.Windows.Forms.Label
	Public WithEvents Label45 As System.Windows.Forms.Label
	Public WithEvents Label44 As System.Windows.Forms.Label
	Public WithEvents txtAmtOtherCredits As System.Windows.Forms.TextBox
	Public WithEvents Label42 As System.Windows.Forms.Label
	Public WithEvents txtOtherCredits As System.Windows.Forms.TextBox
	Public WithEvents Label37 As System.Windows.Forms.Label
	Public WithEvents Label47 As System.Windows.Forms.Label
	Public WithEvents Label48 As System.Windows.Forms.Label
	Public WithEvents Label24_5 As System.Windows.Forms.Label
	Public WithEvents txtQualifiedPayments As System.Windows.Forms.TextBox
	Public WithEvents Label46 As System.Windows.Forms.Label
	Public WithEvents Label49 As System.Windows.Forms.Label
	Public WithEvents txtAmtNonqualified As System.Windows.Forms.TextBox
	Public WithEvents Label50 As System.Windows.Forms.Label
	Public WithEvents Label51 As System.Windows.Forms.Label
	Public WithEvents txtAmtAdjustment As System.Windows.Forms.TextBox
	Public WithEvents txtAmtInvestment As System.Windows.Forms.TextBox
	Public WithEvents txtAmtWorkCredit As System.Windows.Forms.TextBox
	Public WithEvents Label52 As System.Windows.Forms.Label
	Public WithEvents Label53 As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents txtYear As System.Windows.Forms.TextBox
	Public WithEvents Label54 As System.Windows.Forms.Label
	Public WithEvents Label55 As System.Windows.Forms.Label

#Region " Variables "

	Public Property CurrentMdiHostVm() As MdiHostVm
		Get
			Return _currMdiHostVm
		End Get
		Set(value As MdiHostVm)
			_currMdiHostVm = value
		End Set
	End Property

	''' <summary>
	''' The dirty flag that Changes reports. Every load, save and delete path here sets it back to
	''' False.
	''' </summary>
	Public BChange As Boolean = False
	''' <summary>
	''' The instance initializer runs before the constructor body, so Vm is built from whatever
	''' _currentRecipientVm holds at construction.
	''' </summary>
	Public Vm As New IrsForm1099PatrVm(_currentRecipientVm)

#End Region

	Public Sub New()
		MyBase.New()
		InitializeComponent()
		BChange = False
	End Sub

	''' <summary>
	''' The order matters: the record is removed through the model before the DataList reloads its
	''' recipients, so the list no longer shows it. After that the fields are cleared and the
	''' control and Save button are disabled until another record is loaded.
	''' </summary>
	Public Sub Delete()
		Dim dataListForm As DataList = TryCast(ParentForm, DataList)
		Vm.Delete()
		dataListForm.CollectingRecipients()
		ResetTaxData()
		ResetPayerAndRecipientData()
		BChange = False
		dataListForm.IrsForm1099PatrUc1.Enabled = False
		dataListForm.btnSave.Enabled = False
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
	''' Returns Nothing when no recipient is selected, meaning there was nothing to save. Returns
	''' the validator's field errors when validation fails, and in that case nothing is written.
	''' Otherwise it returns the result of Vm.UpdateTaxData.
	''' </summary>
	Public Function Save() As Dictionary(Of String, String)

		' A recipient counts as selected when either a last name or a company name is present.
		If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso
				String.IsNullOrEmpty(txtCompanyName.Text) Then
			MsgBox("Please select a recipient first.",
										MsgBoxStyle.Information, "1099-PATR")
			Return Nothing
		End If

		' The model must be refreshed from the controls first, because the validator reads only
		' Vm.
		CopyViewToVm()

		Dim validator As New Validator1099Patr
		Dim errors As Dictionary(Of String, String) = validator.Valid(Vm)

		If errors.Count > 0 Then
			Return errors
		End If

		If errors.Count = 0 Then
			' The flag is cleared even when UpdateTaxData returns entries, so the caller must
			' check the returned dictionary.
			errors = Vm.UpdateTaxData()
			BChange = False
		End If
		Return errors

	End Function

	''' <summary>
	''' Used for a recipient with no stored tax data. Tax fields are reset, and only payer and
	''' recipient details are filled in.
	''' </summary>
	Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
		Vm.RetrievePayerData(filer)
		Vm.RetrieveRecipientData(currentRecipient, filer)
		ResetTaxData()
		FillData()
		' Kept for CopyViewToVm, which copies it into Vm.CurrFilerId when saving.
		_payerId = filer
		' Cleared after filling, so that a freshly loaded record counts as unchanged.
		BChange = False
		Me.Enabled = True
	End Sub

	''' <summary>
	''' Used for an existing record: trans selects the stored tax data, and FillTaxData puts it into
	''' the amount fields after the general fill.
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
	Private Sub IrsFor1099PATRUC_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		ChangeFormColors(Me)
		ChangeControlColors(Me)
		BChange = False
		SetEventHandlers()
		lbNotice.Text = BaseIrsFormVm.NoticeGeneral
	End Sub
	''' <summary>
	''' Amount boxes go through ValidationList.TrimCommaSeparator before validation. The account
	''' number is upper-cased and trimmed, and the other-credits text is only trimmed.
	''' </summary>
	Private Sub CopyViewToVm()
		Vm.CurrFilerId = _payerId
		' The three flags take the CheckState value, while IsSecondTaxIdNotice takes the Boolean
		' Checked.
		Vm.IsVoid = chkIsVoid.CheckState
		Vm.IsCorrected = chkIsCorrected.CheckState
		Vm.IsCoop = chkIsCoop.CheckState
		Vm.AccountNumber = txtAccountNumber.Text.ToUpper().Trim()
		Vm.IsSecondTaxIdNotice = chkIsSecondTaxIdNotice.Checked

		Vm.AmtPatronage = ValidationList.TrimCommaSeparator(txtAmtPatronage.Text)
		Vm.AmtNonPatronage = ValidationList.TrimCommaSeparator(txtAmtNonPatronage.Text)
		Vm.AmtPerUnit = ValidationList.TrimCommaSeparator(txtAmtPerUnit.Text)
		Vm.AmtFederalTax = ValidationList.TrimCommaSeparator(txtAmtFederalTax.Text)
		Vm.AmtNonqualified = ValidationList.TrimCommaSeparator(txtAmtNonqualified.Text)
		Vm.AmtRedemption = ValidationList.TrimCommaSeparator(txtAmtRedemption.Text)
		Vm.AmtDomestic = ValidationList.TrimCommaSeparator(txtAmtDomestic.Text)
		Vm.AmtQualified = ValidationList.TrimCommaSeparator(txtQualifiedPayments.Text)
		Vm.AmtInvestment = ValidationList.TrimCommaSeparator(txtAmtInvestment.Text)
		Vm.AmtWorkCredit = ValidationList.TrimCommaSeparator(txtAmtWorkCredit.Text)
		Vm.AmtAdjustment = ValidationList.TrimCommaSeparator(txtAmtAdjustment.Text)
		Vm.AmtOtherCredits = ValidationList.TrimCommaSeparator(txtAmtOtherCredits.Text)
		Vm.OtherCredits = txtOtherCredits.Text.Trim()

	End Sub
End Class
