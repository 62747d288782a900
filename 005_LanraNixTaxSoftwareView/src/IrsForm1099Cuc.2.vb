' Edits one 1099-C record for a payer and recipient and keeps its fields in sync with an
' IrsForm1099CVm. SetNewViewModel or SetViewModel loads payer, recipient and tax data through the
' view model and fills the controls. Save copies the controls back with CopyViewToVm, validates,
' and then updates the tax data. Delete removes the record, refreshes the host form's recipient
' list, clears the fields and disables the control. BChange marks unsaved edits: it is reset after
' each load, save and delete, and Changes reports it.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities.View.WinForms

Partial Public Class IrsForm1099Cuc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents Label3 As Label
    Public WithEvents txtFilerAddressLine1 As TextBox
    Public WithEvents txtFilerPhone As TextBox
    Public WithEvents Label4 As Label
    Public WithEvents Label8 As Label
    Public WithEvents Label6 As Label
    Public WithEvents Label23 As Label
    Public WithEvents Label41 As Label
    Public WithEvents txtRecipientAddressCityStateZip As TextBox
    Public WithEvents txtDescription2 As TextBox
    Public WithEvents cbbEventCode As ComboBox
    Public WithEvents Label5 As Label
    Public WithEvents lblCalvitroMsg As Label
    Public WithEvents dtpEventDate As TextBox
    Public WithEvents Label37 As Label
    Public WithEvents txtYear As TextBox
    Public WithEvents Label7 As Label
    Public WithEvents Label47 As Label
    Public WithEvents Label15 As Label

    Public Property CurrentMdiHostVm As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(value As MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property

    ''' <summary>
    ''' Unsaved-edit flag read by Changes and cleared after every load, save or delete.
    ''' </summary>
    Public BChange As Boolean = False

    Public Vm As New IrsForm1099CVm(_currentRecipientVm)

    Public Sub New()
        InitializeComponent()
        BChange = False
        LoadCbbData()
    End Sub

    Public Sub Delete()
        ' The host form must be a DataList, because TryCast yields Nothing for any other parent.
        Dim mainForm = TryCast(ParentForm, DataList)
        Vm.Delete()
        ' Refreshes the host's recipient list after the record is deleted, so the list matches the
        ' stored data.
        mainForm.CollectingRecipients()
        ResetTaxData()
        ResetPayerAndRecipientData()
        BChange = False
        Me.Enabled = False
        mainForm.btnSave.Enabled = False
        Me.Enabled = False
        BChange = False
    End Sub

    Public Function Changes() As Boolean
        If BChange Then Return True
        Return False
    End Function

    Public Function Save() As Dictionary(Of String, String)
        ' Either a last name or a company name counts as a selected recipient. Without one, the
        ' caller gets Nothing rather than an error dictionary.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            MsgBox("Please select a recipient first.", MsgBoxStyle.Information, "1099-C")
            Return Nothing
        End If
        CopyViewToVm()
        Dim validator1099C As New Validator1099C
        ' The grey placeholder set by SetNewViewModel means no date was entered. CopyViewToVm has
        ' already copied it, so Vm.EventDate is blanked here before validation.
        If dtpEventDate.Text = "MM/DD/YYYY" Then
            Vm.EventDate = ""
            dtpEventDate.Text = ""
        End If
        Dim errorList As Dictionary(Of String, String) =
            validator1099C.Valid(Vm)
        ' When validation fails, its errors are returned and nothing is stored. Otherwise the
        ' result of UpdateTaxData is returned and the edit flag is cleared.
        If errorList.Count() > 0 Then Return errorList
        If errorList.Count() = 0 Then
            errorList = Vm.UpdateTaxData()
            BChange = False
        End If
        Return errorList
    End Function

    ''' <summary>
    ''' Prepares a blank 1099-C for a recipient. It loads payer and recipient data, clears the tax
    ''' fields and shows the date placeholder.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        FillData()
        ' Kept so that CopyViewToVm can set Vm.CurrFilerId when saving.
        _payerId = filer
        dtpEventDate.Text = "MM/DD/YYYY"
        dtpEventDate.ForeColor = Color.Gray
        BChange = False
        Me.Enabled = True   ' invoking from edit
    End Sub

    ''' <summary>
    ''' Loads an existing record identified by recipient, filer and trans, and also fills the tax
    ''' fields through FillTaxData.
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ResetTaxData()
        FillData()
        FillTaxData()
        _payerId = filer
        BChange = False
        Me.Enabled = True   ' invoking from edit
    End Sub

    Private Sub IrsFor1099CUC_Load(eventSender As System.Object, eventArgs As System.EventArgs) Handles MyBase.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        BChange = False
        SetEventHandlers()
        lbNotice.Text = BaseIrsFormVm.NoticeGeneral
    End Sub

    Private Sub CopyViewToVm()
        Vm.CurrFilerId = _payerId
        Vm.IsVoid = chkIsVoid.CheckState
        Vm.IsCorrected = chkIsCorrected.CheckState
        Vm.AccountNumber = txtAccountNumber.Text.ToUpper.Trim
        Vm.EventDate = dtpEventDate.Text

        Vm.AmtDebt = ValidationList.TrimCommaSeparator(txtAmtDebt.Text)
        Vm.AmtInterest = ValidationList.TrimCommaSeparator(txtAmtInterest.Text)
        Vm.Description1 = txtDescription1.Text
        Vm.Description2 = txtDescription2.Text
        Vm.IsLiable = chkIsLiable.Checked
        ' Index 0 counts as no event code. Otherwise only the first character of the trimmed
        ' selected value is stored, so " B xyz" becomes "B".
        If cbbEventCode.SelectedIndex < 1 Then
            Vm.EventCode = String.Empty
        Else
            Vm.EventCode = Mid(cbbEventCode.SelectedValue.ToString.Trim, 1, 1)
        End If
        Vm.AmtFairMarket = ValidationList.TrimCommaSeparator(txtAmtFairMarket.Text)
    End Sub

End Class
