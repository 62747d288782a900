' Hosts the editing screen for one 1099 form record and keeps its data in the view model Vm.
' SetNewViewModel starts a blank form for a recipient, and SetViewModel loads an existing record.
' Both then fill the controls from Vm. Save copies the controls back into Vm, validates them and
' stores them. Delete removes the record and disables the form on its host. BChange marks unsaved
' edits and is cleared after each load, each successful save and each delete.
Imports LanraNix.TaxSoftware.ViewModel

Partial Public Class IrsForm1099Auc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents txtAcquisitionDate As TextBox
    Public WithEvents Label7 As Label
    Public WithEvents Label13 As Label
    Public WithEvents txtAmtBalance As TextBox
    Public WithEvents Label14 As Label
    Public WithEvents Label16 As Label
    Public WithEvents Label17 As Label
    Public WithEvents Label20 As Label
    Public WithEvents txtAmtFairMarket As TextBox
    Public WithEvents Label24 As Label
    Public WithEvents Label25 As Label
    Public WithEvents Label27 As Label
    Public WithEvents txtDesc2 As TextBox
    Public WithEvents txtDesc3 As TextBox
    Public WithEvents Label37 As Label
    Public WithEvents Label15 As Label
    Public WithEvents txtYear As TextBox
    Public WithEvents Label40 As Label
    Public WithEvents Label47 As Label

    ''' <summary>
    ''' Unsaved-edit flag that Changes reports.
    ''' </summary>
    Public BChange As Boolean = False

    ''' <summary>
    ''' Built when the field is initialised, before the constructor body runs, so it receives
    ''' _currentRecipientVm as it is at that moment.
    ''' </summary>
    Public Vm As New IrsForm1099Avm(_currentRecipientVm)

    Public Property CurrentMdiHostVm As MdiHostVm
        Set
            _currMdiHostVm = Value
        End Set
        Get
            Return _currMdiHostVm
        End Get
    End Property


    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        BChange = False
    End Sub

    Public Sub Delete()
        ' The form must be hosted on a DataList, because TryCast yields Nothing for any other
        ' parent form.
        Dim dataList = TryCast(ParentForm, DataList)

        ' The record is deleted before the recipient list is refreshed, so the refreshed list
        ' reflects the deletion. The form is then cleared, and the form and Save button are
        ' disabled so the emptied form cannot be saved.
        Vm.Delete()
        dataList.CollectingRecipients()
        ResetTaxData()
        ResetPayerAndRecipientData()
        BChange = False
        dataList.IrsForm1099Auc1.Enabled = False
        dataList.btnSave.Enabled = False
        Enabled = False
        BChange = False
    End Sub

    Public Function Changes() As Boolean
        If BChange Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function Save() As Dictionary(Of String, String)
        ' Returns Nothing when neither a last name nor a company name is present, so the caller
        ' can tell this apart from an error dictionary.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            MsgBox("Please select a recipient first.", vbInformation, "1099-A")
            Return Nothing
        End If
        CopyViewToVm()
        ' The grey "MM/DD/YYYY" placeholder is turned into an empty date so the validator does not
        ' treat it as a value. This must come after CopyViewToVm, which copies the raw text.
        If (txtAcquisitionDate.Text = "MM/DD/YYYY") Then
            Vm.AcquisitionDate = ""
        End If
        Dim validator As New ViewModel.Validator1099A
        Dim errorList = validator.Valid(Vm)
        If errorList.Count > 0 Then
            Return errorList
        ElseIf errorList.Count = 0 Then
            errorList = Vm.UpdateTaxData()
            ' The flag is cleared only after validation passes, whatever UpdateTaxData returns.
            BChange = False
        End If
        Return errorList
    End Function

    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        ' Loads recipient details rather than tax data, so the tax fields start empty.
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        _payerId = filer
        FillData()
        txtAcquisitionDate.Text = "MM/DD/YYYY"
        txtAcquisitionDate.ForeColor = Color.Gray
        BChange = False
        Me.Enabled = True
    End Sub

    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ResetTaxData()
        FillData()
        ' Runs after ResetTaxData so the stored values overwrite the cleared fields.
        FillTaxData()
        _payerId = filer
        BChange = False
        Me.Enabled = True
    End Sub

    ' Copy view data to view model
    Private Sub CopyViewToVm()
        Vm.CurrFilerId = _payerId
        Vm.IsCorrected = chkIsCorrected.Checked
        Vm.IsVoid = chkIsVoid.CheckState
        ' The account number is uppercased and trimmed, and the amounts pass through
        ' TrimCommaSeparator before validation.
        Vm.AccountNumber = txtAccountNumber.Text.ToUpper.Trim
        Vm.AcquisitionDate = txtAcquisitionDate.Text
        Vm.AmtBalance = ValidationList.TrimCommaSeparator(txtAmtBalance.Text)
        Vm.AmtFairMarket = ValidationList.TrimCommaSeparator(txtAmtFairMarket.Text)
        Vm.IsLiabilities = chkIsLiabilities.Checked
        Vm.Desc1 = txtDesc1.Text.Trim
        Vm.Desc2 = txtDesc2.Text.Trim
        Vm.Desc3 = txtDesc3.Text.Trim
    End Sub
End Class
