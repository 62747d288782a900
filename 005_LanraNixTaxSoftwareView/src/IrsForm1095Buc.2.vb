' Partial user control for a 1095-B form whose view model handles deleting and storing the tax
' data. The constructor stamps the tax year and fills the code combo box. Save copies the controls
' into Vm, checks the required fields, runs Validator1095B and writes to storage only when no
' errors come back. Delete removes the record through Vm, asks the parent DataList to rebuild its
' recipient list, clears the inputs and disables editing. BChange is the unsaved-changes flag that
' Changes reports, and both Delete and a successful Save clear it.
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel

#If _IRSTESTEXTERNAL <> "IRSTESTEXTERNAL" Then
#End If

Partial Public Class IrsForm1095Buc
    Inherits UserControl

    Public WithEvents Label15 As Label
    Public WithEvents txtReaserved As TextBox
    Public WithEvents Label16 As Label
    Public WithEvents cbbCodeA As ComboBox
    Public WithEvents Label13 As Label
    Public WithEvents Label14 As Label
    Public WithEvents Label11 As Label
    Public WithEvents txtRecipientAddressState As TextBox
    Public WithEvents Label12 As Label
    Public WithEvents Label10 As Label
    Public WithEvents txtRecipientAddressZip As TextBox
    Public WithEvents Label9 As Label
    Public WithEvents Label3 As Label
    Public WithEvents txtRecipientAddressCity As TextBox
    Public WithEvents Label42 As Label
    Public WithEvents Label7 As Label
    Public WithEvents txtRecipientAddressLine2 As TextBox
    Public WithEvents Label41 As Label
    Public WithEvents txtRecipientAddressLine1 As TextBox
    Public WithEvents txtRecipientDob As TextBox
    Public WithEvents Label5 As Label
    Public WithEvents Label6 As Label
    Public WithEvents txtTaxpayerNo As TextBox
    Public WithEvents Label37 As Label
    Public WithEvents Label48 As Label
    Public WithEvents Label49 As Label
    Public WithEvents Label50 As Label
    Public WithEvents Label54 As Label
    Public WithEvents txtRecipientNameMiddleInitial As TextBox
    Public WithEvents txtRecipientNameLast As TextBox
    Public WithEvents txtRecipientNameFirst As TextBox
    Public WithEvents txtRecipientNameSuffix As TextBox
    Public WithEvents txtFilerAddressLine2 As TextBox
    Public WithEvents Label51 As Label
    Public WithEvents Label93 As Label
    Public WithEvents cboCountry As ComboBox
    Public WithEvents txtL17_Name As TextBox
    Public WithEvents Label102 As Label
    Public WithEvents Label103 As Label
    Public WithEvents Label101 As Label
    Friend WithEvents pnDivider2 As Panel
    Friend WithEvents pnDivider1 As Panel
    Public WithEvents lblFormYear As Label

#Region "Variable Data types"
    ''' <summary>
    ''' Unsaved-changes flag. The constructor, Delete and a successful Save reset it to False.
    ''' </summary>
    Public BChange As Boolean = False
    Public Vm As IrsForm1095BVm = New IrsForm1095BVm(_currentRecipientVm)
#End Region 'Variable Data types

#Region "Properties"
    Private _currMdiHostVm As MdiHostVm

    Public Property CurrentMdiHostVm As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(value As MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property

#End Region 'Properties

    Private _currentRecipientVm As RecipientVm

#Region "Methods"
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        BChange = False
        ' This runs after InitializeComponent so that lblFormYear and cbbCodeA already exist when
        ' they are set.
        lblFormYear.Text = BaseVm.SoftwareTaxYear
        LoadCbbData()
    End Sub

    Private Sub LoadCbbData()
        ' Each enum member becomes one list item. The item's Value is the text shown, and its Key
        ' is what SelectedValue returns.
        cbbCodeA.DataSource = LanraNix.Utilities.EnumUtil.GetListEnumDescriptions(Of Form95Box8Code)()
        cbbCodeA.DisplayMember = "Value"
        cbbCodeA.ValueMember = "Key"
    End Sub

    Public Sub Delete()
        ' The parent form is needed after the delete to refresh the recipient list and turn off
        ' the editing controls.
        Dim myMainForm As DataList = TryCast(Me.ParentForm, DataList)

        ' The record is deleted before CollectingRecipients runs, so the rebuilt list no longer
        ' holds it.
        Vm.Delete()
        myMainForm.CollectingRecipients()
        ResetTaxData()
        ResetPayerAndRecipientData()

        BChange = False

        myMainForm.IrsForm1095Buc1.Enabled = False
        myMainForm.btnSave.Enabled = False
        Me.Enabled = False

        BChange = False
    End Sub

    ''' <summary>
    ''' Reports BChange, so the caller can tell whether there are unsaved edits.
    ''' </summary>
    Public Function Changes() As Boolean
        If BChange = True Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Returns Nothing when a required field check fails, after showing a message box. Otherwise it
    ''' returns the validator's errors, or, when there are none, the dictionary from
    ''' Vm.UpdateTaxData.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        'Pass user input to view model
        CopyViewToVm()

        ' The name checks read the text boxes directly, so a first name that is blank or empty
        ' stops the save before validation runs.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) Then
            MsgBox("First name in Line 1 is required.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "1095-B")
            Return Nothing
        ElseIf String.IsNullOrEmpty(txtRecipientNameLast.Text) Then
            MsgBox("Last name in Line 1 is required.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "1095-B")
            Return Nothing
        End If

        ' The date placeholder is cleared so the validator sees an empty date rather than the
        ' literal "MM/DD/YYYY".
        If Vm.RecipientDob = "MM/DD/YYYY" Then Vm.RecipientDob = ""

        ' VB's = operator treats Nothing as equal to String.Empty, so an unset telephone fails
        ' this check too.
        If Vm.FilerTelephone = String.Empty Then
            MsgBox("Line 18 (Contact telephone number) is required.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "1095-B")
            Return Nothing
        End If


        Dim validator As New Validator1095B
        Dim errorMsgs As Dictionary(Of String, String)
        errorMsgs = validator.Valid(Me.Vm)

        ' If there are any validation errors, the method returns before UpdateTaxData runs, so
        ' nothing is stored and BChange stays set.
        If errorMsgs.Count > 0 Then
            Return errorMsgs
        End If

        If errorMsgs.Count = 0 Then
            'After validated, store the view model into database
            errorMsgs = Vm.UpdateTaxData()
            BChange = False
        End If

        Return errorMsgs
    End Function

#End Region 'Methods

End Class

#If _IRSTESTEXTERNAL <> "IRSTESTEXTERNAL" Then
#End If
