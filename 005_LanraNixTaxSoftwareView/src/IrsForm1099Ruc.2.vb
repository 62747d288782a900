' A partial UserControl edits one 1099-R record through its view model Vm. SetNewViewModel or
' SetViewModel loads payer, recipient and any existing tax data into the controls. Save copies the
' controls back into Vm, validates them and writes them, while Delete removes the record and
' disables the editor. BChange marks unsaved edits and is cleared after every load, save and
' delete. _payerId is set only by the two load methods, so one of them must run before Save passes
' it on as Vm.CurrFilerId.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities.View.WinForms
Imports LanraNix.TaxSoftware.Enums

Partial Public Class IrsForm1099Ruc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents Label53 As Label
    Public WithEvents Label54 As Label
    Public WithEvents Label55 As Label
    Public WithEvents Label57 As Label
    Public WithEvents Label58 As Label
    Public WithEvents Label59 As Label
    Public WithEvents Label60 As Label
    Public WithEvents Label61 As Label
    Public WithEvents Label62 As Label
    Public WithEvents lblCalvitroMsg As Label
    Public WithEvents txtStateTaxWithheld2 As TextBox
    Public WithEvents txtStateTaxWithheld1 As TextBox
    Public WithEvents txtState2 As TextBox
    Public WithEvents txtState1 As TextBox
    Public WithEvents txtStateIdNo2 As TextBox
    Public WithEvents txtStateIdNo1 As TextBox
    Public WithEvents txtStateDistribution2 As TextBox
    Public WithEvents txtStateDistribution1 As TextBox
    Public WithEvents txtLocalTaxWithheld2 As TextBox
    Public WithEvents txtLocalTaxWithheld1 As TextBox
    Public WithEvents txtLocal2 As TextBox
    Public WithEvents txtLocal1 As TextBox
    Public WithEvents txtLocalDistribution2 As TextBox
    Public WithEvents txtLocalDistribution1 As TextBox
    Public WithEvents Label63 As Label
    Public WithEvents Label65 As Label
    Public WithEvents Label37 As Label
    Public WithEvents Label64 As Label
    Public WithEvents Label66 As Label
    Public WithEvents dtpPaymentDate As TextBox
    Public WithEvents Label15 As Label
    Public WithEvents pnlFilingDirect As Panel
    Public WithEvents Label45 As Label

    ''' <summary>
    ''' Unsaved-edit flag reported by Changes; the constructor, Load, both load methods, a
    ''' successful Save and Delete all reset it to False.
    ''' </summary>
    Public BChange As Boolean = False
    Public Vm As New IrsForm1099Rvm(_currentRecipientVm)

    Public Property CurrentMdiHostVm() As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(value As MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property

    Public Sub New()
        InitializeComponent()
        BChange = False

    End Sub
#Region "Load 1099R"

    Private Sub IrsFor1099RUC_Load(eventSender As Object, eventArgs As EventArgs) _
                Handles MyBase.Load
        'Apply Color combination
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        ' Set after the general styling calls so the beige is the last colour applied to this
        ' panel.
        pnlFilingDirect.BackColor = Color.Beige

        'Reset BChange
        BChange = False

        SetEventHandlers()



        lblFormYear.Text = BaseVm.SoftwareTaxYear.ToString()

        lbNotice.Text = BaseIrsFormVm.NoticeActOne
    End Sub

#End Region

    ''' <summary>
    ''' Deletes through Vm, refreshes the recipient list of the parent DataList form and clears
    ''' every field. It then disables this control and the form's Save button until SetNewViewModel
    ''' or SetViewModel sets Enabled back to True.
    ''' </summary>
    Public Sub Delete()
        Dim datalist As DataList = TryCast(ParentForm, DataList)

        Vm.Delete()

        datalist.CollectingRecipients()

        'Reset/Clear Previous Recipient Data
        ResetTaxData()

        ResetPayerAndRecipientData()

        datalist.IrsForm1099Ruc1.Enabled = False
        datalist.btnSave.Enabled = False


        Enabled = False
        BChange = False

    End Sub

    Public Function Changes() As Boolean
        ' Simply reports BChange.
        Return If(BChange, True, False)
    End Function

    ''' <summary>
    ''' Returns Nothing when no recipient is loaded, the validator's dictionary when it holds any
    ''' entries, or otherwise whatever Vm.UpdateTaxData returns.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        ' A recipient counts as loaded when either the last name or the company name is filled.
        If (String.IsNullOrEmpty(txtRecipientNameLast.Text) = True _
        AndAlso String.IsNullOrEmpty(txtCompanyName.Text) = True) Then
            MsgBox("Please select a recipient first.",
               MsgBoxStyle.Information,
               "1099-R")
            Return Nothing
        End If

        Dim result As Dictionary(Of String, String)

        ' Copies the controls first so the validator checks the values now on screen.
        CopyViewToVm()

        Dim validator As New Validator1099R()

        ' SetNewViewModel puts this placeholder in the field, and CopyViewToVm has just copied it
        ' into Vm. Blanking both keeps the placeholder from being validated or saved as a date.
        If (dtpPaymentDate.Text = "MM/DD/YYYY") Then
            Vm.PaymentDate = ""
            dtpPaymentDate.Text = ""
        End If
        result = validator.Valid(Vm)

        If (result.Count > 0) Then
            Return result
        End If

        ' BChange is cleared only on this path, after validation found no errors.
        If (result.Count = 0) Then
            result = Vm.UpdateTaxData()
            BChange = False
        End If

        Return result
    End Function

    ''' <summary>
    ''' Prepares a recipient that has no tax record yet: loads payer and recipient, clears the tax
    ''' fields and shows a grey date placeholder.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        FillData()
        ' Stored for CopyViewToVm, which sends it as Vm.CurrFilerId when saving.
        _payerId = filer
        dtpPaymentDate.Text = "MM/DD/YYYY"
        dtpPaymentDate.ForeColor = Color.Gray
        BChange = False
        Enabled = True
    End Sub


    ''' <summary>
    ''' Loads an existing record, identified by trans, for the recipient and filer.
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ' Fields are cleared before filling, so values from the previously shown record cannot
        ' remain in boxes the new record leaves empty.
        ResetTaxData()
        FillData()
        FillTaxData()
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub

    ''' <summary>
    ''' Amount boxes pass through ValidationList.TrimCommaSeparator, while codes, state IDs and
    ''' states are upper-cased.
    ''' </summary>
    Private Sub CopyViewToVm()
        Vm.CurrFilerId = _payerId
        ' Only Unchecked maps to False, so an Indeterminate checkbox is stored as True.
        Vm.IsCorrected = If(chkIsCorrected.CheckState = CheckState.Unchecked, False, True)
        Vm.IsStateFiling1 = If(chkStateFiling1.CheckState = CheckState.Unchecked, False, True)
        Vm.IsStateFiling2 = If(chkStateFiling2.CheckState = CheckState.Unchecked, False, True)
        Vm.AmtGrossDistribution = ValidationList.TrimCommaSeparator(txtAmtGrossDistribution.Text)
        Vm.AmtTaxable = ValidationList.TrimCommaSeparator(txtAmtTaxable.Text)
        Vm.AmtCapitalGain = ValidationList.TrimCommaSeparator(txtAmtCapitalGain.Text)
        Vm.AmtFederalTax = ValidationList.TrimCommaSeparator(txtAmtFederalTax.Text)
        Vm.AmtInsurance = ValidationList.TrimCommaSeparator(txtAmtInsurance.Text)
        Vm.AmtSecurities = ValidationList.TrimCommaSeparator(txtAmtSecurities.Text)
        Vm.DistributionCode = UCase(txtDistributionCode.Text)
        Vm.AmtOther = ValidationList.TrimCommaSeparator(txtAmtOther.Text)
        Vm.PercentOther = txtPercentOther.Text
        Vm.YourPercentage = txtYourPercentage.Text
        Vm.AmtToIrr = ValidationList.TrimCommaSeparator(txtAmtToIRR.Text)
        Vm.AmtTotalContribution = ValidationList.TrimCommaSeparator(txtAmtTotalContribution.Text)
        Vm.FirstYearOfRoth = txtFirstYearOfRoth.Text
        Vm.StateTaxWithheld1 = ValidationList.TrimCommaSeparator(txtStateTaxWithheld1.Text)
        Vm.StateTaxWithheld2 = ValidationList.TrimCommaSeparator(txtStateTaxWithheld2.Text)
        Vm.StateIdNo1 = txtStateIdNo1.Text.ToUpper()
        Vm.StateIdNo2 = txtStateIdNo2.Text.ToUpper()
        Vm.StateDistribution1 = ValidationList.TrimCommaSeparator(txtStateDistribution1.Text)
        Vm.StateDistribution2 = ValidationList.TrimCommaSeparator(txtStateDistribution2.Text)
        Vm.LocalTaxWithheld1 = ValidationList.TrimCommaSeparator(txtLocalTaxWithheld1.Text)
        Vm.LocalTaxWithheld2 = ValidationList.TrimCommaSeparator(txtLocalTaxWithheld2.Text)
        Vm.LocalDistribution1 = ValidationList.TrimCommaSeparator(txtLocalDistribution1.Text)
        Vm.LocalDistribution2 = ValidationList.TrimCommaSeparator(txtLocalDistribution2.Text)
        Vm.Local1 = txtLocal1.Text
        Vm.Local2 = txtLocal2.Text
        Vm.State1 = txtState1.Text.ToUpper()
        Vm.State2 = txtState2.Text.ToUpper()
        ' Also trimmed, so " ab12 " becomes "AB12". State IDs and state codes are upper-cased but
        ' not trimmed.
        Vm.AccountNumber = txtAccountNumber.Text.ToUpper().Trim()
        ' Stored as text, so a checked box gives "True". IsIraSepSimple and IsVoid receive the
        ' Boolean directly.
        Vm.IsNotDetermined = CStr(chkIsNotDetermined.Checked)
        Vm.IsTotalDistribution = CStr(chkIsTotalDistribution.Checked)
        Vm.IsIraSepSimple = chkIsIRASEPSIMPLE.Checked
        Vm.IsFatca = CStr(chkIsFATCA.Checked)

        Vm.IsVoid = chkIsVoid.Checked
        ' May still hold the "MM/DD/YYYY" placeholder here; Save replaces it afterwards.
        Vm.PaymentDate = dtpPaymentDate.Text
    End Sub


End Class
