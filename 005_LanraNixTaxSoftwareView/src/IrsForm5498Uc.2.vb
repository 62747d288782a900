' A user control for editing one IRS Form 5498 record, backed by an IrsForm5498Vm. SetNewViewModel
' or SetViewModel loads payer, recipient and any stored tax data into the view model and fills the
' controls. Save pushes the controls back through CopyViewToVm, validates, then persists. BChange
' tracks unsaved edits between these calls. Either Set method must run before Save, because it
' stores the _payerId that CopyViewToVm sends to the view model.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities.View.WinForms
Partial Public Class IrsForm5498Uc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents Label64 As Label
    Public WithEvents Label65 As Label
    Public WithEvents txtAmtSEP As TextBox
    Public WithEvents Label74 As Label
    Public WithEvents Label73 As Label
    Public WithEvents Label72 As Label
    Public WithEvents Label71 As Label
    Public WithEvents Label70 As Label
    Public WithEvents insAsset As Label
    Public WithEvents insRepayments As Label
    Public WithEvents txtYearPostponed As TextBox
    Public WithEvents Label37 As Label
    Public WithEvents Label45 As Label
    Public WithEvents lblTaxCount As Label
    Public WithEvents txtCompanyName As TextBox
    Public WithEvents insPostponed As Label
    Public WithEvents txtRecipientAddressLine1 As TextBox
    Public WithEvents txtRecipientAddressLine2 As TextBox
    Public WithEvents Label56 As Label

#Region "VM reference"

    ''' <summary>
    ''' A plain get/set over _currMdiHostVm with no side effects.
    ''' </summary>
    Public Property CurrentMdiHostVm() As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(ByVal value As MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' A dirty flag that Changes reports. Loading, a successful save and Delete all reset it to
    ''' False.
    ''' </summary>
    Public BChange As Boolean = False

    ''' <summary>
    ''' Built by a field initializer, so it receives whatever _currentRecipientVm holds before the
    ''' constructor body and InitializeComponent run.
    ''' </summary>
    Public Vm As IrsForm5498Vm = New IrsForm5498Vm(_currentRecipientVm)
    
    Public Sub New()

        InitializeComponent()

        BChange = False

    End Sub
    ''' <summary>
    ''' The parent form must be a DataList. Otherwise TryCast yields Nothing and the calls on
    ''' reportList throw.
    ''' </summary>
    Public Sub Delete()

        Dim reportList As DataList
        reportList = TryCast(Me.ParentForm, DataList)
        Vm.Delete()
        ' Runs after Vm.Delete so the parent's recipient list reflects the removal before the
        ' fields are cleared.
        reportList.CollectingRecipients()

        ResetTaxData()

        ResetPayerAndRecipientData()

        BChange = False

        ' Disables the control and the parent's save button. Only SetNewViewModel or SetViewModel
        ' re-enables the control.
        reportList.IrsForm5498Uc1.Enabled = False
        reportList.btnSave.Enabled = False
        Me.Enabled = False

        BChange = False
    End Sub
    Public Function Changes() As Boolean
        If (Me.BChange) Then
            Return True
        Else
            Return False
        End If
    End Function


    ''' <summary>
    ''' Returns Nothing when no recipient is loaded, after showing a message. It returns the
    ''' validator's errors if there are any, and otherwise the dictionary from UpdateTaxData.
    ''' BChange is cleared only on that last path.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        Dim errors As Dictionary(Of String, String)
        If String.IsNullOrEmpty(Me.txtRecipientNameLast.Text) Then
            MsgBox("Please select a recipient first.", Microsoft.VisualBasic.MsgBoxStyle.Information, "5498")
        Else
            Me.CopyViewToVm()

            Dim validator As New Validator5498()
            ' The date box holds the "MM/DD/YYYY" placeholder when no date was entered.
            ' CopyViewToVm has already copied it verbatim, so it is blanked here so the validator
            ' sees an empty date.
            If dptDateRMD.Text = "MM/DD/YYYY" Then
                Me.Vm.DateRmd = ""
            End If
            errors = validator.Valid(Vm)

            If errors.Count > 0 Then
                Return errors
            Else
                If errors.Count = 0 Then
                    errors = Vm.UpdateTaxData()
                    BChange = False
                End If
                Return errors
            End If
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Prepares a blank record for a recipient: tax fields are reset, and only payer and recipient
    ''' details are filled. The date box gets the gray placeholder that Save later recognises.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)

        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        FillData()
        _payerId = filer
        Me.dptDateRMD.Text = "MM/DD/YYYY"
        Me.dptDateRMD.ForeColor = Color.Gray

        BChange = False

        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Loads an existing record identified by recipient, filer and trans, and fills the tax fields
    ''' as well. The date box is left with the stored value.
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

    ''' <summary>
    ''' Sets the tax-year label from BaseVm.SoftwareTaxYear and the notice text from
    ''' BaseIrsFormVm.NoticeActOne.
    ''' </summary>
    Private Sub IrsFor5498UC_Load(eventSender As System.Object, eventArgs As System.EventArgs) Handles MyBase.Load

        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        BChange = False

        SetEventHandlers()

        lblFormYear.text = BaseVm.SoftwareTaxYear.ToString()
        lbNotice.Text = BaseIrsFormVm.NoticeActOne

    End Sub

    ''' <summary>
    ''' Amount boxes pass through ValidationList.TrimCommaSeparator. The account number is trimmed
    ''' and upper-cased, while codes and the year are only trimmed.
    ''' </summary>
    Private Sub CopyViewToVm()

        ' This holds the value left by the last SetNewViewModel or SetViewModel call.
        Vm.CurrFilerId = _payerId
        ' Both Checked and Indeterminate count as set; only Unchecked gives False.
        Vm.IsVoid = Me.chkIsVoid.CheckState <> CheckState.Unchecked
        Vm.IsCorrected = Me.chkIsCorrected.CheckState <> CheckState.Unchecked
        Vm.AccountNumber = Me.txtAccountNumber.Text.ToUpper.Trim
        Vm.AmtIraContributions = ValidationList.TrimCommaSeparator(Me.txtAmtIraContributions.Text)
        Vm.AmtRollover = ValidationList.TrimCommaSeparator(Me.txtAmtRollover.Text)
        Vm.AmtRothIraConversion = ValidationList.TrimCommaSeparator(Me.txtAmtRothIraConversion.Text)
        Vm.AmtRecharacterized = ValidationList.TrimCommaSeparator(Me.txtAmtRecharacterized.Text)
        Vm.AmtFairMarket = ValidationList.TrimCommaSeparator(Me.txtAmtFairMarket.Text)
        Vm.AmtLifeInsurance = ValidationList.TrimCommaSeparator(Me.txtAmtLifeInsurance.Text)
        Vm.IsIra = chkIsIRA.Checked
        Vm.IsSep = chkIsSEP.Checked
        Vm.IsSimple = chkIsSimple.Checked
        Vm.IsRothIra = chkIsRothIRA.Checked

        Vm.AmtSep = ValidationList.TrimCommaSeparator(Me.txtAmtSEP.Text)
        Vm.AmtSimple = ValidationList.TrimCommaSeparator(Me.txtAmtSimple.Text)
        Vm.AmtRothIra = ValidationList.TrimCommaSeparator(Me.txtAmtRothIRA.Text)
        Vm.IsRmd = chkIsRMD.Checked

        ' Copied unchanged, placeholder included; Save blanks the placeholder afterwards.
        Vm.DateRmd = dptDateRMD.Text
        Vm.AmtRmd = ValidationList.TrimCommaSeparator(Me.txtAmtRMD.Text)
        Vm.AmtPostponed = ValidationList.TrimCommaSeparator(Me.txtAmtPostponed.Text)
        Vm.YearPostponed = Me.txtYearPostponed.Text.Trim
        Vm.CodePostponed = Me.txtCodePostponed.Text.Trim
        Vm.AmtRepayments = ValidationList.TrimCommaSeparator(txtAmtRepayments.Text)
        Vm.CodeRepayments = txtCodeRepayments.Text.Trim
        Vm.AmtAssetFairMarket = ValidationList.TrimCommaSeparator(txtAmtAssetFairMarket.Text)
        Vm.CodeAsset = txtCodeAsset.Text.Trim

    End Sub

End Class
