' Partial user control for a 1099-S form that loads payer, recipient and tax data into the view
' model, copies edited control values back, validates them and saves or deletes the record.
' BChange marks unsaved edits and is reported by Changes; it is cleared on construction, on load,
' after loading data, after Delete and after a Save that passes validation. SetNewViewModel puts a
' gray "MM/DD/YYYY" placeholder in the closing-date box, and Save turns that placeholder into an
' empty closing date before validating.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities.View.WinForms

Partial Public Class IrsForm1099Suc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents txtRecipientAddressLine2 As TextBox
    Public WithEvents Label56 As System.Windows.Forms.Label
    Public WithEvents txtFederalNum As System.Windows.Forms.TextBox
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents txtDescription3 As System.Windows.Forms.TextBox
    Public WithEvents Label59 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents lblCalvitroMsg As System.Windows.Forms.Label
    Public WithEvents dtpClosingDate As TextBox
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents txtYear As System.Windows.Forms.TextBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label47 As System.Windows.Forms.Label

    Public BChange As Boolean = False

    ''' Public ViewModel
    Public Vm As IrsForm1099Svm = New IrsForm1099Svm(_currentRecipientVm)

    ''' Data for MDI screen.
    Property CurrentMdiHostVm() As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(ByVal value As MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property


    Public Sub New()
        InitializeComponent()
        BChange = False
    End Sub

    Public Sub Delete()
        ' Precondition: the parent form must be a DataList, because TryCast returns Nothing
        ' otherwise and the pList calls below would fail.
        Dim pList As DataList = TryCast(ParentForm, DataList)
        Vm.Delete()
        pList.CollectingRecipients()
        ResetTaxData()
        ResetPayerAndRecipientData()
        ' Disables the control and the Save button so nothing can be edited until SetNewViewModel
        ' or SetViewModel loads another record.
        pList.IrsForm1099Suc1.Enabled = False
        pList.btnSave.Enabled = False
        Enabled = False
        BChange = False
    End Sub

    Public Function Changes() As Boolean
        Dim result As Boolean
        If BChange Then
            result = True
        Else
            result = False
        End If
        Return result
    End Function

    Public Function Save() As Dictionary(Of String, String)
        ' A last name or a company name must be present. Returning Nothing differs from an empty
        ' dictionary, so callers must check for Nothing before counting errors.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            MsgBox("Please select a recipient first.", MsgBoxStyle.Information, "1099-S")
            Return Nothing
        End If
        CopyViewToVm()
        Dim validation As New Validator1099S()
        ' CopyViewToVm has already copied the placeholder text, so it is cleared here before
        ' validation.
        If dtpClosingDate.Text = "MM/DD/YYYY" Then
            Vm.ClosingDate = ""
        End If
        ' With any validation errors, they are returned and nothing is saved. Otherwise the caller
        ' gets the result of UpdateTaxData.
        Dim errors As Dictionary(Of String, String) = validation.Valid(Vm)
        If errors.Count > 0 Then
            Return errors
        Else
            If errors.Count = 0 Then
                errors = Vm.UpdateTaxData()
                BChange = False
            End If
            Return errors
        End If
    End Function

    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        FillData()
        ' Kept so that CopyViewToVm can write the filer id into the view model on Save.
        _payerId = filer
        dtpClosingDate.Text = "MM/DD/YYYY"
        dtpClosingDate.ForeColor = Color.Gray
        BChange = False
        Enabled = True
    End Sub

    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        Vm.RetrievePayerData(filer)
        ' Loads an existing tax record identified by recipient, filer and trans, so FillTaxData
        ' can then show its amounts.
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ResetTaxData()
        FillData()
        FillTaxData()
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub

    Private Sub IrsFor1099SUC_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        BChange = False
        SetEventHandlers()
        lbNotice.Text = BaseIrsFormVm.NoticeGeneral
    End Sub

    Private Sub CopyViewToVm()
        Vm.CurrFilerId = _payerId
        ' CBool of a CheckState is True for both Checked and Indeterminate, since only Unchecked
        ' is zero.
        Vm.IsVoid = CBool(chkIsVoid.CheckState)
        Vm.ClosingDate = dtpClosingDate.Text
        Vm.IsCorrected = CBool(chkIsCorrected.CheckState)
        Vm.AccountNumber = txtAccountNumber.Text.ToUpper().Trim()
        ' Removes thousands separators, so "1,250.00" is stored as "1250.00".
        Vm.AmtGrossProceeds = ValidationList.TrimCommaSeparator(txtAmtGrossProceeds.Text)
        Vm.Description1 = txtDescription1.Text.Trim()
        Vm.Description2 = txtDescription2.Text.Trim()
        Vm.Description3 = txtDescription3.Text.Trim()
        Vm.AmtRealEstateTax = ValidationList.TrimCommaSeparator(txtAmtRealEstateTax.Text)
        ' CStr of a Boolean stores the text "True" or "False", not a number.
        Vm.IsServices = CStr(chkIsServices.Checked)
        Vm.IsForeigner = CStr(chkIsForeigner.Checked)
    End Sub

End Class
