' Provides the 1094-C user control, which keeps its text boxes in step with an IrsForm1094Cvm view
' model. SetViewModel loads a filer's payer and tax data into the Vm and then into the view. Save
' checks the view, copies it into the Vm, validates it and saves it. SetTaxForm fills the parent
' DataList's ready-for-filing grid through CurrentMdiHostVm, so that property must be set first.
' BChange is a shared dirty flag that Changes reports; loading, saving, deleting and resetting all
' clear it.
Imports System.Text.RegularExpressions
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1094Cuc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents Label54 As System.Windows.Forms.Label
    Public WithEvents lblInstruction As System.Windows.Forms.Label

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        BChange = False
    End Sub

    Public BChange As Boolean = False
    ''' <summary>
    ''' The argument is read once, when the control is created, so assigning _currentRecipientVm
    ''' later does not replace what this Vm received.
    ''' </summary>
    Public Vm As New IrsForm1094Cvm(_currentRecipientVm)

    Public Property CurrentMdiHostVm As MdiHostVm
        Get
            Return Me._currMdiHostVm
        End Get
        Set(value As MdiHostVm)
            Me._currMdiHostVm = value
        End Set
    End Property

    Public Function SetTaxForm(ByVal formType As String, ByVal filerId As String, Optional ByVal findAll As Integer = 2) As String
        SetTaxForm = String.Empty

        Try

            ' If the parent form is not a DataList, this gives Nothing and the next line throws;
            ' the catch then shows the message and the result stays empty.
            Dim parentFormHandle As DataList = TryCast(Me.ParentForm, DataList)
            'To Display filled Recipients under forms ready for filing checklist 
            Me.PopulateFilledRecipientsChange(CInt(filerId), parentFormHandle.dgvRecipFormsReadyForFiling)

            parentFormHandle.dgvRecipFormsReadyForFiling.Refresh()
            parentFormHandle.dgvRecipFormsReadyForFiling.ClearSelection()

            Dim dt As DataTable = Me.Vm.RetrieveTaxData(filerId)

            If dt.Rows.Count = 0 Then
                ' "1" means the filer has no transmittal rows yet. In every other case the result
                ' stays empty; an exception from any step above is shown.
                SetTaxForm = "1"
            End If

            ' Runs whether or not rows were found, so the tax fields are cleared either way.
            Me.ResetTaxData()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "1094-C")
        End Try

    End Function

    'To Display filled Recipients under forms ready for filing checklist
    Public Sub PopulateFilledRecipientsChange(filerId As Integer, dgv As DataGridView)
        Try
            ' Lists only recipients of this filer that have a finished, non-void 1095-C row.
            ' DISTINCT applies to every selected column, so one recipient with two ClientId values
            ' gives two rows.
            Dim qry As String = "Select distinct recip.RecipientEntityId As Id, bus.TaxId as RecipientTIN, " &
                          "bus.PersNameFirst as RecipientFirstName, bus.PersNameLast as RecipientLastName, " &
                          "bus.EntityName2 as RecipientCompanyName, recip.Id as RecipId, irs.ClientId as ClientId from BusinessEntity bus, Recipient recip, IrsFormData1095C irs " &
                  "where recip.RecipientEntityId = bus.Id And irs.RecipientId = recip.Id And irs.IsVoid = 0 And irs.IsFinished = 1 " &
                  "and recip.FilerId = " & CStr(filerId)
            Dim dtResult As DataTable = Me._currMdiHostVm.GetDetails(qry)
            For i As Integer = 0 To dtResult.Rows.Count - 1
                ' Each TIN is decrypted in place before binding. A null TIN makes CStr throw, so
                ' the grid keeps its previous data source.
                dtResult.Rows(i)("RecipientTIN") = DataEncryption.Decrypt(CStr(dtResult.Rows(i)("RecipientTIN")))
            Next
            dgv.DataSource = dtResult
            dgv.ClearSelection()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "1094-C")
        End Try


    End Sub

    Public Sub Delete()

        Me.Vm.Delete()
        Me.ResetTaxData()
        ' The control stays disabled until SetViewModel enables it again.
        Me.Enabled = False
        Me.BChange = False

    End Sub

    Public Sub ResetWithoutRecipient()

        Me.Enabled = False
        Me.ResetPayerAndRecipientData()
        Me.ResetTaxData()
        Me.BChange = False

    End Sub

    ''' <summary>
    ''' Clears only the F-prefixed filer boxes; PPhone keeps its text.
    ''' </summary>
    Public Sub ResetPayerAndRecipientData()
        Me.FName.Text = String.Empty
        Me.FEIN.Text = String.Empty
        Me.FState.Text = String.Empty
        Me.FStreet1.Text = String.Empty
        Me.FStreet2.Text = String.Empty
        Me.FPostal.Text = String.Empty
        Me.FCity.Text = String.Empty
        Me.FContactFirstName.Text = String.Empty
        Me.FPhone.Text = String.Empty

    End Sub

    Public Function Changes() As Boolean

        If BChange = True Then
            Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' Returns Nothing when the phone or employer check fails, the validator's errors when there
    ''' are any, and otherwise UpdateTaxData's result. The phone must look like "(555) 123-4567";
    ''' "555-123-4567" is rejected, and an empty phone skips the check.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)

        If Not String.IsNullOrEmpty(Me.PPhone.Text) Then
            Dim pattern As String = "^(\(\d{3}\)\s\d{3}-\d{4})$"
            Dim regex = New Regex(pattern)
            If Not regex.IsMatch(Me.PPhone.Text) Then
                MsgBox("Phone number is invalid.", MsgBoxStyle.ApplicationModal, "1094-C")
                Return Nothing
            End If
        End If

        If String.IsNullOrEmpty(Me.FName.Text) Then
            MsgBox("Please select a Employer first.", MsgBoxStyle.Exclamation, "1094-C")
            Return Nothing
        End If

        ' The view is copied first, so the validator and the update see the values now on screen.
        Me.CopyViewToVm()

        Dim validationResult As Dictionary(Of String, String) = New Validator1094C().Valid(Vm)

        If validationResult.Count > 0 Then
            Return validationResult
        End If

        If validationResult.Count = 0 Then
            validationResult = Vm.UpdateTaxData()
            Me.BChange = False
            Return validationResult
        End If

        Return validationResult
    End Function

    Public Sub SetViewModel(ByRef filer As Integer)
        Me.ResetTaxData()
        Me.Vm.RetrievePayerData(filer)
        Me.Vm.RetrieveTaxData(filer)
        ' FillData runs after both retrievals so the view shows the freshly loaded payer and tax
        ' data.
        Me.FillData(CStr(filer))
        BChange = False
        Me.Enabled = True
    End Sub

End Class
