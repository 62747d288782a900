' A WinForms control for entering a 1099-B record. It loads payer, recipient and tax data into an
' IrsForm1099BVm, fills the controls from it, and on save copies the controls back, validates and
' writes. BChange marks unsaved edits. SetNewViewModel or SetViewModel prepares the control and
' enables it before Save or Delete is used. Delete expects the hosting form to be a DataList.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities.View.WinForms

Partial Public Class IrsForm1099Buc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents txtCUSIP As TextBox
    Public WithEvents Label75 As Label
    Public WithEvents Label76 As Label
    Public WithEvents Label74 As Label
    Public WithEvents Label77 As Label
    Public WithEvents Label78 As Label
    Public WithEvents Label79 As Label
    Public WithEvents Label81 As Label
    Public WithEvents Label80 As Label
    Public WithEvents txtFORM8949CodeDescription As TextBox
    Public WithEvents cbb8949 As ComboBox
    Public WithEvents lblCalvitroMsg As Label
    Public WithEvents txtDateSold As TextBox
    Public WithEvents txtStateIdNo2 As TextBox
    Public WithEvents txtStateIdNo1 As TextBox
    Public WithEvents txtState2 As TextBox
    Public WithEvents txtState1 As TextBox
    Public WithEvents txtStateTaxWithheld2 As TextBox
    Public WithEvents txtStateTaxWithheld1 As TextBox
    Public WithEvents txtDateAcquired As TextBox
    Public WithEvents Label12 As Label
    Public WithEvents Label14 As Label
    Public WithEvents Label71 As Label
    Public WithEvents Label66 As Label
    Public WithEvents Label40 As Label
    Public WithEvents Label82 As Label
    Public WithEvents Label83 As Label
    Public WithEvents Label37 As Label
    Public WithEvents Label72 As Label

    Public Property CurrentMdiHostVm As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get

        Set(ByVal Value As MdiHostVm)
            _currMdiHostVm = Value
        End Set
    End Property

    Public BChange As Boolean = False

    ''' <summary>
    ''' Created during construction, before the body of New calls InitializeComponent, so every
    ''' control instance has its own view model.
    ''' </summary>
    Public Vm As New IrsForm1099BVm(_currentRecipientVm)

    Public Sub New()
        InitializeComponent()
        BChange = False
        LoadCbbData()
    End Sub

    ''' <summary>
    ''' Deletes the current record, then has the parent DataList refresh its recipients and disable
    ''' this control and its save button until another record is loaded.
    ''' </summary>
    Public Sub Delete()
        Dim x = TryCast(ParentForm, DataList)

        Vm.Delete()
        x.CollectingRecipients()
        ResetTaxData()
        ResetPayerAndRecipientData()
        BChange = False
        x.IrsForm1099Buc1.Enabled = False
        x.btnSave.Enabled = False
        Me.Enabled = False
        BChange = False
    End Sub

    ''' <summary>
    ''' Reports BChange, which the setup, save and delete paths reset to False.
    ''' </summary>
    Function Changes() As Boolean
        If BChange Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Upper-cases a state box when focus leaves it, so "ny" becomes "NY".
    ''' </summary>
    Private Sub StateBox_Leave(sender As Object, e As EventArgs)
        Dim tBox As TextBox = CType(sender, TextBox)
        tBox.Text = UCase(tBox.Text)
    End Sub

    ''' <summary>
    ''' Returns Nothing when no recipient is loaded. It returns the validator's errors if there are
    ''' any, and otherwise the result of UpdateTaxData.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            MsgBox("Please select a recipient first.", MsgBoxStyle.Information, "1099-B")
            Return Nothing
        End If

        CopyViewToVm()

        Dim val1099B As Validator1099B = New Validator1099B()

        ' Runs after CopyViewToVm, so the gray placeholder set by SetNewViewModel is blanked in
        ' the view model before validation rather than checked as a date.
        If txtDateAcquired.Text = "MM/DD/YYYY" Then
            Vm.DateAcquired = ""
            txtDateAcquired.Text = ""
        End If

        If txtDateSold.Text = "MM/DD/YYYY" Then
            Vm.DateSold = ""
            txtDateSold.Text = ""
        End If

        Dim dic As Dictionary(Of String, String)
        dic = val1099B.Valid(Vm)

        If dic.Count > 0 Then
            Return dic
        End If

        ' BChange is cleared only when validation passed and the data was written. Failed saves
        ' keep the edits flagged.
        If dic.Count = 0 Then
            dic = Vm.UpdateTaxData()
            BChange = False
        End If

        Return dic
    End Function

    ''' <summary>
    ''' Starts a new entry by loading recipient data without tax data. It then shows "MM/DD/YYYY" in
    ''' gray in both date boxes as a hint.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        FillData()
        txtDateSold.Text = "MM/DD/YYYY"
        txtDateSold.ForeColor = Color.Gray
        txtDateAcquired.Text = "MM/DD/YYYY"
        txtDateAcquired.ForeColor = Color.Gray
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub

    ''' <summary>
    ''' Loads an existing record selected by trans and also fills the tax fields, so no date
    ''' placeholders are shown.
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ResetTaxData()
        FillData()
        FillTaxData()
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub

    ''' <summary>
    ''' Applies the colour scheme, wires the handlers and shows the software tax year and notice
    ''' text.
    ''' </summary>
    Private Sub IrsFor1099BUC_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)

        BChange = False
        SetEventHandlers()
        lblFormYear.Text = BaseVm.SoftwareTaxYear.ToString()
        lbNotice.Text = BaseIrsFormVm.NoticeActOne
    End Sub
End Class
