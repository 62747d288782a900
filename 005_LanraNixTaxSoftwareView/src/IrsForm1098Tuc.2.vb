' Holds the editing surface for a 1098-T record, moving data between its controls and an
' IrsForm1098Tvm view model. SetNewViewModel loads payer and recipient data for given ids, clears
' the tax fields, then fills the controls and enables editing. Save copies control values into the
' view model, validates them, and writes tax data only when validation reports nothing. Delete
' removes the record and then clears and disables this control and the host form's save button.
' BChange marks unsaved edits and is cleared after each load, successful save or delete.
Imports LanraNix.TaxSoftware.ViewModel

Partial Public Class IrsForm1098Tuc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents txtFilerAddressLine2 As TextBox
    Public WithEvents txtFilerAddressCityStateZip As TextBox
    Public WithEvents txtFilerPhone As TextBox
    Public WithEvents txtRecipientAddressCityStateZip As TextBox
    Public WithEvents txtRecipientAddressLine1 As TextBox
    Public WithEvents Label41 As Label
    Public WithEvents txtRecipientAddressLine2 As TextBox
    Public WithEvents Label3 As Label
    Public WithEvents lblCalvitroMsg As Label
    Public WithEvents Label6 As Label
    Public WithEvents txtRecipientNameMiddleInitial As TextBox
    Public WithEvents txtRecipientNameLast As TextBox
    Public WithEvents txtRecipientNameFirst As TextBox
    Public WithEvents txtRecipientNameSuffix As TextBox
    Public WithEvents Label40 As Label
    Public WithEvents Label37 As Label
    Public WithEvents Label42 As Label
    Public WithEvents Label19 As Label
    Public WithEvents Label12 As Label
    Public WithEvents Label13 As Label
    Public WithEvents chkHalfTime As CheckBox

    Property CurrentMdiHostVm() As MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(ByVal value As MdiHostVm)
            _currMdiHostVm = value
        End Set
    End Property

    ''' <summary>
    ''' Unsaved-edit flag read by Changes.
    ''' </summary>
    Public BChange As Boolean = False

    Public Vm As New IrsForm1098Tvm(_currentRecipientVm)

    Public Sub New()

        InitializeComponent()

        BChange = False

    End Sub

#Region "Save"

    Public Sub Delete()
        Dim DataList1 As DataList
        DataList1 = TryCast(Me.ParentForm, DataList)

        ' Deletes first, then refreshes the host's recipient list so the removed record no longer
        ' shows.
        Call Vm.Delete()
        Call DataList1.CollectingRecipients()
        Call ResetTaxData()
        Call ResetPayerAndRecipientData()
        Me.BChange = False
        DataList1.IrsForm1098Tuc1.Enabled = False
        DataList1.btnSave.Enabled = False
        Me.Enabled = False
        Me.BChange = False
    End Sub

    Public Function Changes() As Boolean
        If BChange Then
            Changes = True
        Else
            Changes = False
        End If
    End Function

    Public Function Save() As Dictionary(Of String, String)
        'First check if there es for autofill txtreceip data
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtFilerName.Text) Then
            MsgBox("Please select a recipient first.", vbInformation, "1098-T")
            Return Nothing
        End If

        CopyViewToVm()

        Dim dictionary = New Validator1098T().Valid(Vm)
        If dictionary.Count > 0 Then
            Return dictionary
        End If

        ' Reached only with an empty validator result, so the caller gets either the validation
        ' entries or the UpdateTaxData result.
        If dictionary.Count = 0 Then
            dictionary = Vm.UpdateTaxData()
            BChange = False
        End If

        Return dictionary
    End Function
#End Region

    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        ' Payer data is loaded before recipient data, and both before FillData, so the controls
        ' show the newly selected pair.
        Call Vm.RetrievePayerData(filer)
        Call Vm.RetrieveRecipientData(currentRecipient, filer)
        Call ResetTaxData()
        ' Kept so CopyViewToVm can send it as CurrFilerId on the next save.
        _payerId = filer
        Call FillData()
        BChange = False
        Me.Enabled = True
    End Sub

#Region "Copy from View from/to Form"

    Private Sub CopyViewToVm()
        Vm.CurrFilerId = _payerId
        Vm.IsCorrected = chkIsCorrected.Checked

        ' Account numbers are stored upper-cased with surrounding spaces removed, so " ab12 "
        ' becomes "AB12".
        Vm.AccountNumber = txtAccountNumber.Text.ToUpper.Trim

        Vm.AmtQualifiledReceived = txtQualifiledReceived.Text
        Vm.AmtAdjustmentsYear = txtAdjustmentsYear.Text
        Vm.AmtScholarships = txtScholarships.Text
        Vm.AmtInsrefund = txtInsrefund.Text
        Vm.AmtAdjustCsholarships = txtAdjustCsholarships.Text

        ' Checkbox states are stored as the strings "True" or "False".
        Vm.IsVoid = CStr(chkIsVoid.Checked)
        Vm.IsGraduate = CStr(chkGraduate.Checked)
        Vm.IsBegininJanuary = CStr(chkBegininJanuary.Checked)
        Vm.IsHalfTime = CStr(chkHalfTime.Checked)
        Vm.IsSolicitedTin = CStr(chkIsSsnRecipient.Checked)
    End Sub

#End Region

End Class
