' Lists payers in a grid bound to a MasterPayersVm and shows the chosen payer's recipients in the
' embedded ucFilerDetails control. The constructor switches the labels to company/employee wording
' when the host's tax software name contains "ACA Software". Load fetches data only when the filer
' list is empty or the shared rollover flag is set, then binds the grid and clears its selection
' so no payer starts out selected. A grid row click loads recipient data for the id in that row's
' first cell and passes it to the details control. Adding a payer opens a modal Filer dialog and
' then resets the details control to an empty FilerVm.
Imports LanraNix.Utilities

Friend Class ManagePayersAndRecipients

#Region "Private variables"
    ''' <summary>
    ''' Placeholder text for txtPayerName, which cboCompany_Click treats the same as empty text.
    ''' </summary>
    Const Selectpayer As String = "Select Payer"
    Private ReadOnly _currMdiHostVm As ViewModel.MdiHostVm
    Private ReadOnly _vm As ViewModel.MasterPayersVm
    ''' <summary>
    ''' Load sets this back to True each time, and the first grid selection change turns it False.
    ''' </summary>
    Private _bIsLoading As Boolean = True
#End Region

    ''' <summary>
    ''' Only the designer setup runs here, so _currMdiHostVm and _vm stay Nothing while the Load and
    ''' button handlers dereference them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(currentMdiHostVm As ViewModel.MdiHostVm)
        InitializeComponent()
        _currMdiHostVm = currentMdiHostVm
        _vm = New ViewModel.MasterPayersVm(currentMdiHostVm)
        ' This is a substring test on TaxSoftware, so any name containing "ACA Software" gets the
        ' company/employee labels.
        If _currMdiHostVm.TaxSoftware.Contains("ACA Software") Then
            lbPayerList.Text = "Company:"
            btnNewPayer.Text = "Add New Company"
            Text = "Manage Companies and Employees"
            ucFilerDetails.lbPayerDetails.Text = "Company Details:"
            ucFilerDetails.lbRecipientList.Text = "Employees:"
            ucFilerDetails.lbSearch.Text = "Search (Employees)"
            ucFilerDetails.cmdImport.Text = "Import Employees"
            ucFilerDetails.btnNewRecipient.Text = "Add Employees Manually"
            ucFilerDetails.btnRecipientEdit.Text = "View / Edit Employee"
        End If
    End Sub

    Public Sub GetData()
        _vm.GetData()
    End Sub
    Public Sub CopyVmToView()
        Dim requiresInvoke As Boolean = cboCompany.InvokeRequired
    End Sub

    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub btnNewPayer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnNewPayer.Click
        ' Opens the entity dialog with Nothing for both middle arguments and the Filer entity
        ' type.
        Dim ent As New Filer(_currMdiHostVm, Nothing, Nothing, Filer.EntityTypeEnum.Filer)
        ' This branch tests SoftwareVersion against AcaView, not the TaxSoftware substring that
        ' the constructor checks.
        If _currMdiHostVm.SoftwareVersion = Enums.ApplicationPermissionEnum.AcaView Then
            ent.Text = "New Company"
            ent.lbTaxId.Text = "Company TIN:"
            ent.optSSN.Enabled = False
            ent.lbPayerName.Text = "Company Name:"
            ent.lbStateId.Visible = False
            ent.btStateId.Visible = False
            ent.lbKind.Visible = False
            ent.cboKindOfEmployer.Visible = False
            ent.lbType.Visible = False
            ent.cboKindOfPayer.Visible = False
            ' The contact fields move to the top rows because the state id, employer kind and
            ' payer type rows are hidden.
            ent.lbContactName.Location = New System.Drawing.Point(4, 8)
            ent.txtContactName.Location = New System.Drawing.Point(130, 8)
            ent.lbContactEmail.Location = New System.Drawing.Point(5, 27)
            ent.txtContactEmail.Location = New System.Drawing.Point(130, 27)
            ent.Size = New System.Drawing.Size(500, 400)
        End If

        ent.StartPosition = Windows.Forms.FormStartPosition.CenterParent
        ent.lbPhone.Font = New Font(ent.lbPhone.Font, FontStyle.Bold)
        ' ShowDialog blocks until the dialog closes, and a form shown modally is not disposed on
        ' close, so Dispose releases it here.
        ent.ShowDialog()
        ent.Dispose()

        CopyVmToView()
        ' After the dialog closes, no payer stays selected, and the recipient buttons stay
        ' disabled until a payer row is clicked again.
        If dgvFiler.Rows.Count > 0 Then
            dgvFiler.Rows(0).Selected = False
        End If
        ucFilerDetails.CurrentFilerVm = New ViewModel.FilerVm()
        ucFilerDetails.CurrentMdiHostVm = _currMdiHostVm
        ucFilerDetails.txtSearch.Text = String.Empty
        ucFilerDetails.btnNewRecipient.Enabled = False
        ucFilerDetails.cmdImport.Enabled = False
        ucFilerDetails.btnRecipientEdit.Enabled = False
    End Sub

    Private Sub cmdTaxForm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTaxForm.Click
        Dim sFiler As String = "You must create at least one payer before you can create a tax form."

        ' With an empty grid, a critical message titled with the tax software name is shown and
        ' the menu is not opened.
        If dgvFiler.Rows.Count = 0 Then
            MsgBox(sFiler, MsgBoxStyle.Critical, _currMdiHostVm.TaxSoftware)
            Exit Sub
        End If
        ' Closes this form through the close handler before showing the popup menu on MdiHost.
        cmdClose_Click(eventSender, eventArgs)
        MdiHost.mnuPopup1.Visible = True
    End Sub

    Private Sub btnReloadData_Click(sender As Object, e As EventArgs) Handles btnReloadData.Click
        GetData()
    End Sub

    Private Sub cboCompany_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboCompany.SelectedValueChanged
        txtPayerName.Text = cboCompany.Text
    End Sub
    Private Sub MasterPayers_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Top = 0
        Me.Left = 0
        ' With auto-generation off, only the columns defined on the grid are displayed.
        dgvFiler.AutoGenerateColumns = False
        dgvFiler.ColumnHeadersDefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Bold)
        dgvFiler.DefaultCellStyle.Font = New Font("Arial", 9)
        ' Refetch when nothing is cached or after a rollover; clearing the shared flag lets later
        ' loads reuse the list.
        If _vm.Filers.Count = 0 OrElse ViewModel.BaseVm.BRollover Then
            Cursor = Cursors.WaitCursor
            GetData()
            ViewModel.BaseVm.BRollover = False
            Cursor = Cursors.Default
        End If
        Me.dgvFiler.DataSource = _vm.Filers
        Me.dgvFiler.ClearSelection()

        If _vm.Filers.Count > 0 Then
            dgvFiler.Rows(0).Selected = False
        End If
        txtPayerName.Text = Selectpayer
        _bIsLoading = True
        MyMsg.FlushMemory()
    End Sub
    ''' <summary>
    ''' Repeats Load's fetch, bind and clear steps without the cache check.
    ''' </summary>
    Public Sub Rebind()
        GetData()
        dgvFiler.DataSource = _vm.Filers
        dgvFiler.ClearSelection()
    End Sub
    Private Sub dgvFiler_SelectionChanged(sender As Object, e As EventArgs) Handles dgvFiler.SelectionChanged
        txtPayerName.Text = cboCompany.Text
        If _bIsLoading Then
            _bIsLoading = False
        End If
    End Sub
    Private Sub cboCompany_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCompany.SelectedIndexChanged
        txtPayerName.Text = cboCompany.Text
    End Sub
    Private Sub cboCompany_Click(sender As Object, e As EventArgs) Handles cboCompany.Click
        ' Rebinds only when a real company is chosen: the text is not blank, is not the
        ' placeholder, and an item is selected (index above -1).
        If (txtPayerName.Text <> "") AndAlso (txtPayerName.Text <> Selectpayer) AndAlso (cboCompany.SelectedIndex > -1) Then
            dgvFiler.Enabled = True
            Me.dgvFiler.DataSource = _vm.Filers
        End If
    End Sub
    Private Sub cboCompany_GotFocus(sender As Object, e As EventArgs) Handles cboCompany.GotFocus
        If (txtPayerName.Text = "") Then
            txtPayerName.Text = Selectpayer
        End If
    End Sub
    Private Sub ManagePayersAndRecipients_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Clearing CurrentCell as well as the selection stops the grid from showing its first cell
        ' as current once the form appears.
        dgvFiler.CurrentCell = Nothing
        dgvFiler.ClearSelection()
    End Sub
    Private Sub dgvFiler_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvFiler.CellClick
        Try
            If dgvFiler.Rows.Count > 0 Then
                Dim filerVm As New ViewModel.FilerVm()
                ' A RowIndex of -1 is the header row, so header clicks load nothing here.
                If e.RowIndex > -1 Then
                    ' Cell 0 holds the payer id; a Nothing or non-numeric value throws in ToString
                    ' or CInt, and the Catch shows the message.
                    Dim selectedId As String = dgvFiler.Rows(e.RowIndex).Cells(0).Value.ToString()
                    Me.Cursor = Cursors.WaitCursor
                    filerVm.GetPayerRecipientData(CInt(selectedId))
                    Me.Cursor = Cursors.Default
                    ucFilerDetails.CurrentFilerVm = filerVm
                    ucFilerDetails.CurrentMdiHostVm = _currMdiHostVm
                    ucFilerDetails.txtSearch.Text = String.Empty
                    MyMsg.FlushMemory()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.ApplicationModal, "Manage Payers/Recipients")
        End Try
    End Sub

    Private Sub dgvFiler_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvFiler.CellContentClick

    End Sub

    ''' <summary>
    ''' Toggles the host's sort column. For example, clicking column 2 twice sets TopColIndex to 2
    ''' and then back to -1. The host then reloads its filers, and an empty grid just resets the
    ''' index to -1.
    ''' </summary>
    Private Sub dgvFiler_ColumnHeaderMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvFiler.ColumnHeaderMouseClick
        If dgvFiler.RowCount = 0 Then
            _currMdiHostVm.TopColIndex = -1
            Exit Sub
        End If
        dgvFiler.Rows(0).Selected = False 'need to avoid some kind of row click event that screws up the filer data
        If e.ColumnIndex = _currMdiHostVm.TopColIndex Then
            _currMdiHostVm.TopColIndex = -1
        Else
            _currMdiHostVm.TopColIndex = e.ColumnIndex
        End If
        _currMdiHostVm.GetFilers()

    End Sub

    Private Sub ManagePayersAndRecipients_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
    End Sub

End Class
