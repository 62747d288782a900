' A Windows Forms user control that edits one W-2 record by moving values between its controls and
' an IrsFormW2Vm view model. A host loads a record through SetNewViewModel (payer and recipient
' only) or SetViewModel (payer plus stored tax data). Both reset and refill the controls, keep the
' filer id and clear the change flag. Save copies the controls into the view model and runs
' W2Validator, and it persists only when validation returns no entries. Delete works through the
' view model and then uses the parent form, cast to DataList, to refresh recipients and disable
' editing.
Imports LanraNix.TaxSoftware.ViewModel

Partial Public Class IrsFormw2Uc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents txtStateId2 As TextBox
    Public WithEvents txtStateCode2 As TextBox
    Public WithEvents txtStateWages2 As TextBox
    Public WithEvents txtStateWages1 As TextBox
    Public WithEvents txtStateIncomeTax2 As TextBox
    Public WithEvents txtStateIncomeTax1 As TextBox
    Public WithEvents txtLocalWages2 As TextBox
    Public WithEvents txtLocalWages1 As TextBox
    Public WithEvents txtLocalIncomeTax2 As TextBox
    Public WithEvents txtLocalIncomeTax1 As TextBox
    Public WithEvents txtLocalityName2 As TextBox
    Public WithEvents txtLocalityName1 As TextBox
    Public WithEvents txtOtherAmt1 As TextBox
    Public WithEvents txtOtherAmt2 As TextBox
    Public WithEvents txtOtherAmt3 As TextBox
    Public WithEvents Label95 As Label
    Public WithEvents Label96 As Label
    Public WithEvents Label13 As Label
    Public WithEvents Label69 As Label
    Public WithEvents Label11 As Label
    Public WithEvents Label12 As Label
    Public WithEvents Label14 As Label
    Public WithEvents Label41 As Label
    Public WithEvents Label19 As Label
    Public WithEvents Label31 As Label
    Public WithEvents Label24 As Label
    Friend WithEvents Panel15 As Panel
    Public WithEvents txtRecipientSSN As TextBox
    Friend WithEvents Panel23 As Panel
    Public WithEvents Label100 As Label
    Friend WithEvents chkStateFiling2 As CheckBox
    Friend WithEvents chkStateFiling1 As CheckBox
    Friend WithEvents Panel33 As Panel
    Public WithEvents Label99 As Label
    Public WithEvents Label102 As Label
    Public WithEvents pnlFilingDirect As Panel
    Public WithEvents Label16 As Label

    Private _currMdiHostVm As MdiHostVm
    Private _currentRecipientVm As RecipientVm
    ''' <summary>
    ''' Unsaved-edit flag, read through Changes; every load, a delete and an error-free save reset
    ''' it to False.
    ''' </summary>
    Public BChange As Boolean = False

    ''' <summary>
    ''' Filer id from the most recent load; CopyViewToVm writes it into Vm.CurrFilerId so a save
    ''' targets that payer.
    ''' </summary>
    Private _payerId As Integer

    ''' <summary>
    ''' Field initializers run before the constructor body, so this view model is built with
    ''' _currentRecipientVm as it stands then; record data arrives later through the Retrieve calls.
    ''' </summary>
    Public Vm As New IrsFormW2Vm(_currentRecipientVm)

    Public Property CurrentMdiHostVm As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(MdiHostVm As MdiHostVm)
            _currMdiHostVm = MdiHostVm
        End Set
    End Property

    ''' <summary>
    ''' InitializeComponent must run first because LoadCbbData fills combo boxes that it creates.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        BChange = False
        ' Add any initialization after the InitializeComponent() call.
        LoadCbbData()
    End Sub

    ''' <summary>
    ''' The record is deleted before the recipient list is rebuilt, so the refreshed list no longer
    ''' shows it; the editor and the parent's Save button are then disabled until another load
    ''' re-enables them.
    ''' </summary>
    Public Sub Delete()
        Dim currParentForm As DataList = TryCast(ParentForm, DataList)
        Vm.Delete()
        currParentForm.CollectingRecipients()
        ResetTaxData()
        ResetPayerAndRecipientData()
        currParentForm.UcIrsFormW2.Enabled = False
        currParentForm.btnSave.Enabled = False
        Me.Enabled = False
        BChange = False
    End Sub
    Public Function Changes() As Boolean
        If (BChange = True) Then
            Return True
        End If

        Return False
    End Function


    ''' <summary>
    ''' Returns Nothing when no employee is loaded, the validator's errors when validation fails, or
    ''' otherwise whatever UpdateTaxData returns, which may be Nothing or empty on success.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        ' Both fields must be empty to block the save; a last name alone or an address alone lets
        ' it continue.
        If (String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text)) Then
            MsgBox("Please select an employee first.", MsgBoxStyle.Information, "W-2")
            Return Nothing
        End If

        ' Must precede validation, because W2Validator reads the view model, not the controls.
        CopyViewToVm()
        Dim rtnDic = (New W2Validator()).Valid(Vm)
        If (rtnDic.Count > 0) Then
            Return rtnDic
        End If

        If (rtnDic.Count = 0) Then
            ' BChange is cleared only when UpdateTaxData reports no errors.
            rtnDic = Vm.UpdateTaxData()
            If (rtnDic Is Nothing OrElse rtnDic.Count = 0) Then
                BChange = False
            End If
        End If

        Return rtnDic
    End Function

    ''' <summary>
    ''' No tax data is retrieved here, so the tax fields stay cleared by ResetTaxData while FillData
    ''' shows payer and recipient details.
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
    ''' The trans value is passed through to RetrieveTaxData; the old values are cleared before
    ''' FillTaxData writes the retrieved ones.
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        Vm.RetrievePayerData(filer)
        vm.RetrieveTaxData(currentRecipient, filer, trans)
        ResetTaxData()
        FillData()
        FillTaxData()
        _payerId = filer
        BChange = False
        Me.Enabled = True
    End Sub

    Private Sub CopyViewToVm()
        vm.CurrFilerId = _payerId

        vm.ControlNo = txtControlNumber.Text

        ' Only thousands separators are stripped, so "1,234.56" becomes "1234.56"; any other text
        ' is left for W2Validator to judge.
        vm.Wages = txtWages.Text.Replace(",", String.Empty)
        vm.FedTax = txtFedIncomeTWH.Text.Replace(",", String.Empty)
        vm.SsWages = txtSSWages.Text.Replace(",", String.Empty)
        vm.SsTax = txtSSTWH.Text.Replace(",", String.Empty)
        vm.MedicareWagesTips = txtMedicareWagesTips.Text.Replace(",", String.Empty)
        vm.MedicareTax = txtMedicareTWH.Text.Replace(",", String.Empty)
        vm.SsTips = txtSSTips.Text.Replace(",", String.Empty)
        vm.AllocatedTips = txtAllocatedTips.Text.Replace(",", String.Empty)
        vm.VerificationCode = txtVerificationCode.Text.Trim()
        vm.DependentCareBenefits = txtDependentCareBenefits.Text.Replace(",", String.Empty)
        vm.NonqualifiedPlans = txtNonqualifiedPlans.Text.Replace(",", String.Empty)

        ' An index below 1 covers both no selection (-1) and the first entry (0), and both store
        ' an empty code; at index 3 the item's SelectedValue is stored instead.
        If (cbbCodeA.SelectedIndex < 1) Then

            vm.CodeA = String.Empty
        Else
            vm.CodeA = cbbCodeA.SelectedValue.ToString()
        End If
        If (cbbCodeB.SelectedIndex < 1) Then
            vm.CodeB = String.Empty
        Else
            vm.CodeB = cbbCodeB.SelectedValue.ToString()
        End If
        If (cbbCodeC.SelectedIndex < 1) Then
            vm.CodeC = String.Empty
        Else
            vm.CodeC = cbbCodeC.SelectedValue.ToString()
        End If
        If (cbbCodeD.SelectedIndex < 1) Then
            vm.CodeD = String.Empty
        Else
            vm.CodeD = cbbCodeD.SelectedValue.ToString()
        End If

        vm.AmtA = txtAmtA.Text.Replace(",", String.Empty)
        vm.AmtB = txtAmtB.Text.Replace(",", String.Empty)
        vm.AmtC = txtAmtC.Text.Replace(",", String.Empty)
        vm.AmtD = txtAmtD.Text.Replace(",", String.Empty)

        ' The full CheckState is stored, so Indeterminate stays distinct from Checked and
        ' Unchecked.
        vm.IsStatutoryEmployee = cbIsStatutoryEmployee.CheckState
        vm.IsRetirementPlan = cbIsRetirementPlan.CheckState
        vm.IsThirdPartySickPay = cbIsThirdPartySickPay.CheckState

        vm.OtherLine1 = txtOtherLine1.Text
        ' These amounts are copied as typed, with commas kept.
        vm.OtherAmtLine1 = txtOtherAmt1.Text
        vm.OtherLine2 = txtOtherLine2.Text
        vm.OtherAmtLine2 = txtOtherAmt2.Text
        vm.OtherLine3 = txtOtherLine3.Text
        vm.OtherAmtLine3 = txtOtherAmt3.Text
        ' State codes and ids are upper-cased, so "ca" is stored as "CA".
        vm.StateCode1 = txtStateCode1.Text.ToUpper()
        vm.StateCode2 = txtStateCode2.Text.ToUpper()
        vm.StateId1 = txtStateId1.Text.ToUpper()
        vm.StateId2 = txtStateId2.Text.ToUpper()
        vm.IsStateFiling1 = chkStateFiling1.CheckState
        vm.IsStateFiling2 = chkStateFiling2.CheckState
        vm.StateWages1 = txtStateWages1.Text.Replace(",", String.Empty)
        vm.StateWages2 = txtStateWages2.Text.Replace(",", String.Empty)
        vm.StateIncome1 = txtStateIncomeTax1.Text.Replace(",", String.Empty)
        vm.StateIncome2 = txtStateIncomeTax2.Text.Replace(",", String.Empty)
        vm.LocalWages1 = txtLocalWages1.Text.Replace(",", String.Empty)
        vm.LocalWages2 = txtLocalWages2.Text.Replace(",", String.Empty)
        vm.LocalIncome1 = txtLocalIncomeTax1.Text.Replace(",", String.Empty)
        vm.LocalIncome2 = txtLocalIncomeTax2.Text.Replace(",", String.Empty)
        ' Commas are also removed from locality names, so "Town, County" is stored as "Town
        ' County".
        vm.LocalityName1 = txtLocalityName1.Text.Replace(",", String.Empty)
        vm.LocalityName2 = txtLocalityName2.Text.Replace(",", String.Empty)
        vm.IsVoid = cbIsVoid.CheckState



    End Sub

End Class
