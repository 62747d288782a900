' Hosts the 1099-MISC editing form and keeps one IrsForm1099MiscVm alongside a BChange flag that
' marks unsaved edits. SetNewViewModel and SetViewModel load payer data plus either recipient or
' existing tax data into Vm, then clear and refill the controls, record the payer id, clear
' BChange and enable the control. Save needs a recipient, copies the controls into Vm, validates,
' and writes only when validation returns no errors. Delete removes the record through Vm,
' refreshes the parent DataList's recipients and then disables editing.
Imports System.ComponentModel
Imports LanraNix.TaxSoftware.ViewModel

Partial Public Class IrsForm1099MiscUc
	Inherits System.Windows.Forms.UserControl

	Public WithEvents txtFilerEntityName2 As TextBox
	Public WithEvents txtFilerEntityName1 As TextBox
	Public WithEvents Label58 As Label
	Public WithEvents pnlFilingDirect As Panel
	Public WithEvents Label19 As Label
	Public WithEvents txtRents As TextBox
	Public WithEvents txtCropInsuranceProceeds As TextBox
	Public WithEvents txtPmtGrossProceedsToAttorney As TextBox
	Public WithEvents txtSection409ADeferrals As TextBox
	Public WithEvents txtSection409AIncome As TextBox
	Public WithEvents txtFishPurchased As TextBox
	Public WithEvents Label8 As Label
	Public WithEvents Label43 As Label
	Public WithEvents txtAccountNumber As TextBox
	Public WithEvents Label44 As Label
	Public WithEvents Label22 As Label
	Public WithEvents txtYear As TextBox
	Public WithEvents Label47 As Label

	Public Property CurrentMdiHostVm() As MdiHostVm
		Get
			Return _currMdiHostVm
		End Get
		Set(value As MdiHostVm)
			_currMdiHostVm = value
		End Set
	End Property

	''' <summary>
	''' Cleared after every load, save and delete; Changes reads it.
	''' </summary>
	Public BChange As Boolean = False
	''' <summary>
	''' Built once per control; later loads refill this same instance instead of replacing it.
	''' </summary>
	Public Vm As New IrsForm1099MiscVm(_currentRecipientVm)
	Public Sub New()

		' This call is required by the designer.
		InitializeComponent()

		' Add any initialization after the InitializeComponent() call.
		BChange = False

	End Sub

	''' <summary>
	''' A sender that is not a TextBox fails the conversion; the text is upper-cased when focus
	''' leaves.
	''' </summary>
	Private Sub StateBox_Leave(sender As Object, e As EventArgs)
		Dim s As TextBox = sender
		s.Text = UCase(s.Text)
	End Sub

	Public Sub Delete()
		' The control must be hosted in a DataList, because mdi is used below without a null
		' check.
		Dim mdi = TryCast(ParentForm, DataList)
		Vm.Delete()
		' Runs after Vm.Delete so the refreshed recipient list no longer includes the removed
		' record.
		mdi.CollectingRecipients()

		ResetTaxData()
		ResetPayerAndRecipientData()

		BChange = False
		mdi.IrsForm1099MiscUc1.Enabled = False
		mdi.btnSave.Enabled = False
		Me.Enabled = False
		BChange = False
	End Sub

	''' <summary>
	''' Returns BChange as it stands.
	''' </summary>
	Public Function Changes() As Boolean
		If BChange Then
			Return True
		End If
		Return False
	End Function
	''' <summary>
	''' Returns Nothing when no recipient is chosen, the validator's errors when there are any, or
	''' otherwise the dictionary from Vm.UpdateTaxData.
	''' </summary>
	Public Function Save() As Dictionary(Of String, String)
		' A recipient counts as chosen if it has either a last name or a company name.
		If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
			MsgBox("Please select a recipient first.", MsgBoxStyle.Information, "1099-MISC")
			BChange = False
			Return Nothing
		End If

		' Copies the controls first so the validator checks what is on screen.
		CopyViewToVm()
		Dim err As Dictionary(Of String, String) = New Validator1099Misc().Valid(Vm)

		' Return errors for display if any exist
		If err.Count > 0 Then
			Return err
		End If

		' No errors so update the database and return its result
		If err.Count = 0 Then
			err = Vm.UpdateTaxData()
			' Cleared whatever UpdateTaxData's dictionary holds.
			BChange = False
		End If
		Return err
	End Function


	''' <summary>
	''' Loads a recipient with no tax record, so tax fields stay cleared and are not refilled; the
	''' ByRef arguments are only read.
	''' </summary>
	Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
		Vm.RetrievePayerData(filer)
		Vm.RetrieveRecipientData(currentRecipient, filer)

		ResetTaxData()
		FillData()

		' Kept so CopyViewToVm can set Vm.CurrFilerId on save.
		_payerId = filer

		BChange = False
		Me.Enabled = True
	End Sub

	''' <summary>
	''' Loads the existing tax record named by trans and fills its amounts after the payer and
	''' recipient fields.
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

	Private Sub CopyViewToVm()
		Vm.CurrFilerId = _payerId

		' Indeterminate counts as checked; only Unchecked gives False.
		Vm.HasPayerMadeDirectSalesGt5000 = chkHasPayerMadeDirectSalesGt5000.CheckState <> CheckState.Unchecked
		Vm.IsCorrected = chkIsCorrected.CheckState <> CheckState.Unchecked
		Vm.IsFatcaFilingRequirement = chkIsFatcaFilingRequirement.CheckState <> CheckState.Unchecked
		Vm.IsSecondTaxIdNotice = chkIsSecondTaxIdNotice.CheckState <> CheckState.Unchecked
		Vm.IsStateFiling1 = chkStateFiling1.CheckState <> CheckState.Unchecked
		Vm.IsStateFiling2 = chkStateFiling2.CheckState <> CheckState.Unchecked

		Vm.TransId = lblClientId.Text
		' When the label is empty, RecipientId keeps its earlier value; non-numeric text makes
		' CInt throw.
		If Not String.IsNullOrEmpty(lbId.Text) Then
			Vm.RecipientId = CInt(lbId.Text)
		End If

		' For example, " ab12 " is stored as "AB12".
		Vm.AccountNumber = txtAccountNumber.Text.ToUpper.Trim
		' These three amounts are copied with any commas removed, like the amounts below.
		Vm.Rents = ValidationList.TrimCommaSeparator(txtRents.Text)
		Vm.Royalties = ValidationList.TrimCommaSeparator(txtRoyalties.Text)
		Vm.OtherIncome = ValidationList.TrimCommaSeparator(txtOtherIncome.Text)

		Vm.CropInsuranceProceeds = ValidationList.TrimCommaSeparator(txtCropInsuranceProceeds.Text)
		Vm.FederalTaxWithheld = ValidationList.TrimCommaSeparator(txtFederalTaxWithheld.Text)
		Vm.FishingBoatProceeds = ValidationList.TrimCommaSeparator(txtFishingBoatProceeds.Text)
		Vm.PmtExcessGoldenParachute = ValidationList.TrimCommaSeparator(txtPmtExcessGoldenParachute.Text)
		Vm.PmtGrossProceedsToAttorney = ValidationList.TrimCommaSeparator(txtPmtGrossProceedsToAttorney.Text)
		Vm.FishPurchased = ValidationList.TrimCommaSeparator(txtFishPurchased.Text)
		Vm.PmtMedicalAndHealthCare = ValidationList.TrimCommaSeparator(txtPmtMedicalAndHealthCare.Text)
		Vm.PmtSubstituteInLieuOfDivOrInt = ValidationList.TrimCommaSeparator(txtPmtSubstituteInLieuOfDivOrInt.Text)
		Vm.Section409ADeferrals = ValidationList.TrimCommaSeparator(txtSection409ADeferrals.Text)
		Vm.Section409AIncome = ValidationList.TrimCommaSeparator(txtSection409AIncome.Text)

		' State codes are copied as typed, while state IDs below are upper-cased.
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
