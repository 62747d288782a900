' A form for browsing and deleting import errors: the user picks a payer, then a form type, and
' that pair's errors fill the grid. Choosing a payer reloads the form-type list, and choosing a
' form type reloads the grid. Print and Delete are enabled only while the grid has rows. The
' constructor that takes the host view model creates the view models the handlers call.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities.Common

Partial Friend Class PayeesErr
    Inherits System.Windows.Forms.Form
    Dim _currMdiHostVm As MdiHostVm
    Dim _Vm As ExcelErrorVm
    Dim _Viewer As ReportContainerVm


    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        AddHandler cmdPrint.Click, AddressOf cmdPrint_Click
    End Sub
    Public Sub New(ByVal currentMdiHostVm As MdiHostVm)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        _currMdiHostVm = currentMdiHostVm
        _Vm = New ExcelErrorVm(currentMdiHostVm)
        _Viewer = New ReportContainerVm
        AddHandler cmdPrint.Click, AddressOf cmdPrint_Click
    End Sub

    Private Sub cboCompany_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboPayer.SelectedIndexChanged
        TaxFormList()
    End Sub

    Private Sub cboList_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboList.SelectedIndexChanged
        ErrorList()
    End Sub

    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub cmdDelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDelete.Click
        If cboPayer.Text <> "" AndAlso cboList.Text <> "" Then
            Dim msg As String
            ' The window caption decides the confirmation wording, so the same form serves the
            ' E-File export template error list and the payee error list.
            If Me.Text.Contains("E-File Export Template Errors List") Then
                msg = "Are you sure to delete this E-File Export Template Errors List?"
            Else
                msg = "Are you sure to delete this recipient/payee's Error List?"
            End If
            Dim result As Object = MsgBox(msg, MsgBoxStyle.Critical + MsgBoxStyle.YesNo, "Import Data Error List")

            ' Choosing No changes nothing; only Yes deletes the errors for the selected payer and
            ' form type.
            If result = MsgBoxResult.Yes Then
                _Vm.DeleteErrors(cboPayer.SelectedValue, cboList.SelectedValue)
                ' After the delete, the payer list is rebound from the view model so its error
                ' counts are current.
                CompanyList()
                ' If the rebind leaves no payer selected, the dependent lists are reloaded here so
                ' they don't keep showing deleted rows.
                If cboPayer.SelectedIndex = -1 Then
                    TaxFormList()
                End If
                If cboList.SelectedIndex = -1 Then
                    ErrorList()
                End If
            ElseIf result = MsgBoxResult.No Then

            End If
        End If
    End Sub

    Private Sub frmPayeesErr_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        CompanyList()
        ' W2C editions label the payer as a company.
        If _currMdiHostVm.SoftwareVersion = Enums.ApplicationPermissionEnum.W2C Then lbPayer.Text = "Company:"
        If cboPayer.SelectedIndex = -1 Then
            cmdPrint.Enabled = False
            cmdDelete.Enabled = False
        End If
    End Sub
    Private Sub CompanyList()
        ' The members are set before DataSource so that SelectedValue returns the Id that the view
        ' model calls expect.
        cboPayer.ValueMember = "Id"
        cboPayer.DisplayMember = "FilerAndErrCount"
        cboPayer.DataSource = _Vm.GetFilerAndErrCount
    End Sub

    Private Sub TaxFormList()
        ' The file type is both the shown text and the value passed to GetErrorList.
        cboList.ValueMember = "FileType"
        cboList.DisplayMember = "FileType"
        cboList.DataSource = _Vm.GetFormTypes(cboPayer.SelectedValue)
    End Sub

    Private Sub ErrorList()
        dgvErrors.DataSource = _Vm.GetErrorList(cboPayer.SelectedValue, cboList.SelectedValue)
        ' The button states follow the bound row count, so an empty error list turns off printing
        ' and deletion.
        If dgvErrors.RowCount > 0 Then
            cmdPrint.Enabled = True
            cmdDelete.Enabled = True
        Else
            cmdPrint.Enabled = False
            cmdDelete.Enabled = False
        End If
    End Sub
End Class
