' A WinForms user control for one 1099-G record. It moves data both ways between its text boxes
' and check boxes and an IrsForm1099GVm. SetNewViewModel or SetViewModel loads payer and recipient
' data and re-enables the control. Save copies the controls into Vm, validates, then updates.
' Delete removes the record and disables the control and its host's save button. BChange is the
' shared unsaved-edit flag that Changes reports.
Imports System.Windows.Forms
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities.View.WinForms

Partial Public Class IrsForm1099GUc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents Label4 As Label

    Public WithEvents Label8 As Label

    Public WithEvents Label36 As Label

    Public WithEvents Label6 As Label

    Public WithEvents Label16 As Label

    Public WithEvents txtBox2TaxYear As TextBox

    Public WithEvents Label24 As Label

    Public WithEvents txtAmtFederalTax As TextBox

    Public WithEvents chkIsTradeIncome As CheckBox

    Public WithEvents Label7 As Label

    Public WithEvents Label21 As Label

    Public WithEvents txtAmtMarketGain As TextBox

    Public WithEvents Label5 As Label

    Public WithEvents Label11 As Label

    Public WithEvents Label23 As Label

    Public WithEvents Label73 As Label

    Public WithEvents Label72 As Label

    Public WithEvents Label70 As Label

    Public WithEvents Label71 As Label

    Public WithEvents Label66 As Label

    Public WithEvents Label69 As Label

    Public WithEvents Label67 As Label

    Public WithEvents Label68 As Label

    Public WithEvents txtCompanyName As TextBox

    Public WithEvents txtState2 As TextBox

    Public WithEvents txtState1 As TextBox

    Public WithEvents txtStateIDNo2 As TextBox

    Public WithEvents txtStateIDNo1 As TextBox

    Public WithEvents txtStateTaxWithheld2 As TextBox

    Public WithEvents txtStateTaxWithheld1 As TextBox

    Public WithEvents Label12 As Label

    Public WithEvents Label37 As Label

    Public WithEvents Label42 As Label

    Public WithEvents Label29 As Label

    Public WithEvents txtRecipientAddressCityStateZip As TextBox

    Public WithEvents txtTaxpayerNo As TextBox

    Public WithEvents Label39 As Label

    Public WithEvents Label15 As Label

    Public WithEvents txtYear As TextBox

    Public WithEvents Label47 As Label

    ''' <summary>
    ''' Reset to False after load, delete, a successful save or a save with no recipient. A save
    ''' that fails validation leaves it unchanged, so pending edits stay flagged.
    ''' </summary>
    Public BChange As Boolean = False
    Public Vm As IrsForm1099GVm = New IrsForm1099GVm(_currentRecipientVm)

    Public Property CurrentMdiHostVm As MdiHostVm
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
    Public Sub Delete()
        ' Delete expects the control to be hosted on a DataList form, since mform is used without
        ' a Nothing check.
        Dim mform = TryCast(Me.ParentForm, DataList)
        Vm.Delete()
        mform.CollectingRecipients()
        ResetTaxData()
        ResetPayerAndRecipientData()
        BChange = False
        ' The control stays disabled until SetNewViewModel or SetViewModel sets Enabled back to
        ' True.
        mform.IrsForm1099Guc1.Enabled = False
        mform.btnSave.Enabled = False
        Me.Enabled = False
        BChange = False

    End Sub

    Public Function Changes() As Boolean
        If Me.BChange Then
            Return True
        End If
        Return False

    End Function

    ''' <summary>
    ''' There are three outcomes the caller must tell apart: Nothing when no recipient is shown, a
    ''' non-empty dictionary of validation errors, or whatever UpdateTaxData returns.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        ' A recipient counts as selected if either the last name or the company name is filled.
        ' For example, a company-only recipient passes this check.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso
           String.IsNullOrEmpty(txtCompanyName.Text) Then
            MsgBox("Please select a recipient first.", vbInformation + vbOKOnly, "1099-G")
            BChange = False
            Return Nothing
        End If

        ' Must run before validation, because the validator reads Vm rather than the controls.
        CopyViewToVm()

        Dim validation = New Validator1099G().Valid(Vm)
        If validation.Count > 0 Then
            Return validation
        End If

        If validation.Count = 0 Then
            validation = Vm.UpdateTaxData()
            BChange = False
        End If

        Return validation
    End Function

    ''' <summary>
    ''' Loads payer and recipient data but no tax record, so the tax fields are only cleared, never
    ''' filled.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        FillData()
        ' Kept so that CopyViewToVm can hand the same filer back as Vm.CurrFilerId on the next
        ' save.
        _payerId = filer
        BChange = False
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Loads an existing tax record identified by trans. Unlike SetNewViewModel, it also fills the
    ''' tax fields.
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)

        Vm.RetrievePayerData(filer)
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ' The fields are cleared before filling, so values from a previously shown record cannot
        ' linger.
        ResetTaxData()
        FillData()
        FillTaxData()

        _payerId = filer
        BChange = False
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Colors are applied before SetEventHandlers wires up the controls.
    ''' </summary>
    Private Sub IrsFor1099GUC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LanraNix.Utilities.View.WinForms.Style.ChangeFormColors(Me)
        LanraNix.Utilities.View.WinForms.Style.ChangeControlColors(Me)
        BChange = False

        SetEventHandlers()
        Me.lbNotice.Text = BaseIrsFormVm.NoticeGeneral
    End Sub

    Private Sub CopyViewToVm()
        Vm.CurrFilerId = _payerId
        ' Any state other than Unchecked counts as True, so Indeterminate is treated as checked.
        Vm.IsVoid = (chkIsVoid.CheckState <> CheckState.Unchecked)
        Vm.IsCorrected = (chkIsCorrected.CheckState <> CheckState.Unchecked)
        ' Text codes are upper-cased and trimmed; for example, " ny " becomes "NY".
        Vm.AccountNumber = txtAccountNumber.Text.ToUpper.Trim
        Vm.AmtUnemployment = ValidationList.TrimCommaSeparator(txtAmtUnemployment.Text)
        Vm.AmtStateRefunds = ValidationList.TrimCommaSeparator(txtAmtStateRefunds.Text)
        ' Unlike the other fields, this one is copied as typed, with no trimming or comma
        ' handling.
        Vm.Box2TaxYear = txtBox2TaxYear.Text
        Vm.AmtFederalTax = ValidationList.TrimCommaSeparator(txtAmtFederalTax.Text)
        Vm.AmtRtaa = ValidationList.TrimCommaSeparator(txtAmtRTAA.Text)
        Vm.AmtGrants = ValidationList.TrimCommaSeparator(txtAmtGrants.Text)
        Vm.AmtAgriculture = ValidationList.TrimCommaSeparator(txtAmtAgriculture.Text)
        Vm.AmtMarketGain = ValidationList.TrimCommaSeparator(txtAmtMarketGain.Text)
        Vm.State1 = txtState1.Text.ToUpper.Trim
        Vm.State2 = txtState2.Text.ToUpper.Trim
        Vm.StateIdNo1 = txtStateIDNo1.Text.ToUpper.Trim
        Vm.StateIdNo2 = txtStateIDNo2.Text.ToUpper.Trim
        Vm.StateTaxWithheld1 = ValidationList.TrimCommaSeparator(txtStateTaxWithheld1.Text)
        Vm.StateTaxWithheld2 = ValidationList.TrimCommaSeparator(txtStateTaxWithheld2.Text)
        Vm.IsTradeIncome = (chkIsTradeIncome.CheckState <> CheckState.Unchecked)
        ' CStr on a CheckState yields its numeric value, so Checked is stored as "1" and Unchecked
        ' as "0".
        Vm.IsSecondTaxIdNotice = CStr(chkIsSecondTaxIdNotice.CheckState)

    End Sub

End Class
