' Shows one filer's details and its recipients in a grid, and opens dialogs to edit the filer, add
' or edit recipients, or import recipients. Setting CurrentFilerVm rebinds and redraws, while
' setting CurrentMdiHostVm only redraws. CopyVmToView does nothing until both models are set,
' because it needs the host to look up the country name. The grid's rows always come from
' SetListOfRecipients, which filters the filer's Recipients by the search text. After a dialog
' closes, its handler reloads the filer data and refreshes the grid, the count label and the
' search box visibility.
Imports System.ComponentModel
Imports System.Drawing

Imports System.Windows.Forms
Imports LanraNix.TaxSoftware.Enums

Public Class FilerUc

    ''' <summary>
    ''' Host model that gives the software version, runs the country query and is passed to every
    ''' dialog this control opens.
    ''' </summary>
    Private _currMdiHostVm As ViewModel.MdiHostVm
    ''' <summary>
    ''' Filer whose details, recipients and Id drive every label, button state and grid row here.
    ''' </summary>
    Private _vm As ViewModel.FilerVm
    Public Property CurrentFilerVm As ViewModel.FilerVm
        Get
            Return _vm
        End Get
        Set(value As ViewModel.FilerVm)
            ' The field is stored first because both SetBindings and CopyVmToView read _vm rather
            ' than the value.
            _vm = value
            SetBindings()
            CopyVmToView()
        End Set
    End Property

    Public Property CurrentMdiHostVm As ViewModel.MdiHostVm
        Get
            Return _currMdiHostVm
        End Get
        Set(value As ViewModel.MdiHostVm)
            ' Redraws because CopyVmToView exits early until the host is present.
            _currMdiHostVm = value
            CopyVmToView()
        End Set
    End Property
    Private Sub SetBindings()
        If _vm IsNot Nothing Then
            'Set the update mode of each binding of dgvRecipients to OnPropertyChanged, so the
            'datasource is updated as soon as the value changes instead of only on validation.
            For Each aBinding As Binding In dgvRecipients.DataBindings
                If aBinding.DataSourceUpdateMode <> DataSourceUpdateMode.OnPropertyChanged Then aBinding.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
            Next
        End If
    End Sub
    Public Sub CopyVmToView()

        ' Returns early when either model is missing, since every label reads the filer and the
        ' country lookup needs the host.
        If _vm Is Nothing Or CurrentMdiHostVm Is Nothing Then
            Exit Sub
        End If

        ' Any failure, such as a failed country query, shows a critical message box, and the
        ' controls after the failing step are not updated.
        Try
            'show the number of recipients for the selected payer
            With _vm
                lblTaxId.Text = "Tax ID: " & .TaxId
                lblFilerName1.Text = .EntityName1
                lblFilerName2.Text = .EntityName2
                lblTotalRecipients.Text = .CountOfRecipients
                Dim addr12 As String = .AddressLines1And2
                ' Trailing spaces and commas are removed, so "12 Main St, , " becomes "12 Main
                ' St".
                addr12 = addr12.TrimEnd(" "c, ","c)
                Dim countryName As String = ""
                Dim countryCode As String = .CountryCode
                ' Single quotes in the code are doubled so the value stays one SQL string literal;
                ' for example, O'X becomes O''X.
                Dim q As String = "Select Name FROM lkupCountry WHERE Code = '" & Replace(countryCode, "'", "''") & "'"
                Dim tbl As DataTable = CurrentMdiHostVm.GetDetails(q)
                ' When no row matches, countryName stays empty and the address gets a blank
                ' country line.
                If tbl.Rows.Count > 0 Then
                    countryName = tbl.Rows(0)("Name").ToString
                End If
                Dim cpp As String = .CityProvincePostal & vbCrLf & countryName
                ' A city line containing ", , ," is treated as empty, and the country name is
                ' dropped with it; the label then keeps an empty line between the street and the
                ' phone.
                If cpp.Contains(", , ,") Then
                    cpp = String.Empty
                End If

                Dim phone As String = .Phone.Number
                lblPayerAddress.Text = addr12 & vbCrLf & cpp & vbCrLf & phone
                dgvRecipients.AutoGenerateColumns = False
                ' Refills the grid with the current search text so a redraw keeps the filter in
                ' place.
                SetListOfRecipients(txtSearch.Text)
                ' The search box appears when more than 8 rows are shown or a search text is
                ' applied. The count is taken after filtering.
                If dgvRecipients.RowCount > 8 OrElse txtSearch.Text <> String.Empty Then
                    lbSearch.Visible = True
                    txtSearch.Visible = True
                Else
                    lbSearch.Visible = False
                    txtSearch.Visible = False
                End If
                ' An Id of 0 hides the identity labels and disables editing, import and new
                ' recipients; any other Id shows and enables them.
                If _vm.Id = 0 Then
                    lblFilerName1.Visible = False
                    lblFilerName2.Visible = False
                    lblTaxId.Visible = False
                    lblPayerAddress.Visible = False
                    btnEditFilerDetails.Enabled = False
                    btnRecipientEdit.Enabled = False
                    cmdImport.Enabled = False
                    btnNewRecipient.Enabled = False

                Else
                    lblFilerName1.Visible = True
                    lblFilerName2.Visible = True
                    lblTaxId.Visible = True
                    lblPayerAddress.Visible = True
                    btnEditFilerDetails.Enabled = True
                    btnRecipientEdit.Enabled = True
                    cmdImport.Enabled = True
                    btnNewRecipient.Enabled = True


                End If


            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try


    End Sub

    Private Sub btnEditFilerDetails_Click(sender As Object, e As EventArgs) Handles btnEditFilerDetails.Click
        ' Opens the shared Filer dialog in filer mode on the current filer. For WinPlus, it
        ' relabels the dialog for a company, hides the state ID and the kind of payer and employer
        ' controls, and moves the contact fields up into their place.
        Dim newFiler As Filer = New Filer(_currMdiHostVm, _vm, Nothing, Filer.EntityTypeEnum.Filer)
        newFiler.btStateId.Enabled = True
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.WinPlus Then
            newFiler.Text = "Edit Company"
            newFiler.lbTaxId.Text = "Company TIN:"

            newFiler.optSSN.Enabled = False
            newFiler.lbPayerName.Text = "Company Name:"
            newFiler.lbStateId.Visible = False
            newFiler.btStateId.Visible = False
            newFiler.lbKind.Visible = False
            newFiler.cboKindOfEmployer.Visible = False
            newFiler.lbType.Visible = False
            newFiler.cboKindOfPayer.Visible = False
            newFiler.lbContactName.Location = New Point(4, 8)
            newFiler.txtContactName.Location = New Point(130, 8)
            newFiler.lbContactEmail.Location = New Point(5, 27)
            newFiler.txtContactEmail.Location = New Point(130, 27)
        End If
        ' Each combo box gets a list of enum descriptions, with "Key" as the value and "Value" as
        ' the text, and is filled before newFiler.GetData runs.
        newFiler.cboKindOfPayer.DataSource = LanraNix.Utilities.EnumUtil.GetListEnumDescriptions(Of LanraNix.TaxSoftware.Enums.KindOfPayerEnum)()
        newFiler.cboKindOfPayer.DisplayMember = "Value"
        newFiler.cboKindOfPayer.ValueMember = "Key"
        newFiler.cboKindOfEmployer.DataSource = LanraNix.Utilities.EnumUtil.GetListEnumDescriptions(Of LanraNix.TaxSoftware.Enums.KindOfEmployerEnum)()
        newFiler.cboKindOfEmployer.DisplayMember = "Value"
        newFiler.cboKindOfEmployer.ValueMember = "Key"
        newFiler.GetData()
        'Set the labels to Bold
        newFiler.lbPhone.Font = New Font(newFiler.lbPhone.Font, FontStyle.Bold)
        newFiler.lbContactName.Font = New Font(newFiler.lbContactName.Font, FontStyle.Bold)
        newFiler.lbRecipientEmail.Visible = False
        newFiler.txtEmail.Visible = False
        newFiler.Width = 475
        newFiler.StartPosition = FormStartPosition.CenterParent
        newFiler.ShowDialog(Me)
        newFiler.Dispose()

        ' A Reload of 1 after the dialog starts a refresh. The parent form rebinds and the filer
        ' is reloaded by Id. If GetData returns Nothing, the control falls back to a new filer
        ' with an empty recipient list.
        If _vm.Reload = 1 Then
            TryCast(ParentForm, ManagePayersAndRecipients).Rebind()
            CurrentFilerVm.GetData(CurrentFilerVm.Id)
            Dim CurrentFilerVm_archv As ViewModel.FilerVm = CurrentFilerVm.GetData(CurrentFilerVm.Id)
            If Not CurrentFilerVm_archv Is Nothing Then
                dgvRecipients.DataSource = CurrentFilerVm.Recipients
                lblTotalRecipients.Text = dgvRecipients.Rows.Count.ToString
            Else
                ' Assigning through the property runs its setter, so bindings are reapplied and
                ' the view redrawn before the line below.
                CurrentFilerVm = New ViewModel.FilerVm
                CurrentFilerVm.Recipients = New BindingList(Of ViewModel.RecipientVm)
            End If
            CopyVmToView()
        End If
    End Sub
    Private Sub cmdImport_Click(sender As Object, e As EventArgs) Handles cmdImport.Click
        ' The import dialog gets the host and the current filer, and it is modal, so reloading
        ' starts only after it closes.
        Dim frmImportFromExcel As New ExcelImport(_currMdiHostVm, _vm)
        frmImportFromExcel.ShowDialog()
        frmImportFromExcel.Dispose()
        ' The grid is detached and emptied before the reload, so no rows from the old list remain.
        ' The count label then takes the row count of the full reloaded list.
        dgvRecipients.DataSource = Nothing
        dgvRecipients.Rows.Clear()
        dgvRecipients.Refresh()
        CurrentFilerVm.GetPayerRecipientData(CurrentFilerVm.Id)
        dgvRecipients.DataSource = CurrentFilerVm.Recipients
        dgvRecipients.Refresh()
        lblTotalRecipients.Text = dgvRecipients.Rows.Count.ToString
    End Sub
    ''' <summary>
    ''' A double-click routes through the edit button, so the same single-selection check applies.
    ''' </summary>
    Private Sub ucRecipients_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvRecipients.CellDoubleClick
        'Simulate clicking the Recipient View/Edit button
        btnRecipientEdit.PerformClick()
    End Sub
    Private Sub txtSearch_TextChanged(ByVal sender As System.Object, e As System.EventArgs) Handles txtSearch.TextChanged
        ' Every change to the text refilters the grid, including clearing it in code.
        SetListOfRecipients(txtSearch.Text)
    End Sub
    Private Sub SetListOfRecipients(ByVal searchText As String)
        ' Matching is a case-insensitive substring test on TaxIdAndEntityName or
        ' AvailableCompanyName, and an empty text keeps every recipient. For example, "smi"
        ' matches "Smith LLC". The grid is bound to a new List, so it holds the same recipient
        ' objects, but adding or removing rows in the grid does not change _vm.Recipients.
        Dim filteredList = (From r In _vm.Recipients
            Where (searchText = String.Empty OrElse (r.TaxIdAndEntityName.ToLower.Contains(searchText.ToLower) Or r.AvailableCompanyName.ToLower.Contains(searchText.ToLower())))).ToList()
        dgvRecipients.DataSource = filteredList
    End Sub
    Private Sub btnDeleteFiler_Click(sender As Object, e As EventArgs) Handles btnDeleteFiler.Click
        'Dummy code to set up new msgbox for delete company
        Dim msg As String = String.Format("Are you sure you want to delete the Payer/Company '{0}' and all of its Recipient data?", _vm.LocationAndName)
        MsgBox(msg, MsgBoxStyle.Critical, "Delete Payer and Recipients")
    End Sub
    Private Sub btnNewRecipient_Click(sender As Object, e As EventArgs) Handles btnNewRecipient.Click
        ' Opens the Filer dialog in recipient mode with no recipient and CheckSave set to "save".
        ' The dialog is shown only when a host exists, and the view is redrawn once it closes.
        Dim x As New Filer(_currMdiHostVm, _vm, Nothing, Filer.EntityTypeEnum.Recipient)
        x.CheckSave = "save"
        If _currMdiHostVm IsNot Nothing Then
            If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.WinPlus Then
                x.Text = "New Employee"
                x.lbTaxId.Text = "Employee TIN:"
                x.optEIN.Visible = False
                x.lbPayerName.Text = "Company Name:"
                x.lbAlternateName.Visible = False
                x.txtRecipientNameAlternate.Visible = False
                x.optSSN.Location = New Point(265, 33)
            End If
            x.StartPosition = FormStartPosition.CenterParent
            x.ShowDialog() 'you have to WaitOnChildClosing.
            CopyVmToView()
        End If
        x.Dispose()

    End Sub

    Private Sub btnRecipientEdit_Click(sender As Object, e As EventArgs) Handles btnRecipientEdit.Click
        ' Acts only when exactly one row is selected and that row is bound to a RecipientVm.
        If dgvRecipients.Rows.Count > 0 AndAlso dgvRecipients.SelectedRows.Count = 1 Then
            Dim aRecipient As ViewModel.RecipientVm = TryCast(dgvRecipients.SelectedRows(0).DataBoundItem, ViewModel.RecipientVm)
            If aRecipient IsNot Nothing Then
                Dim x As New Filer(_currMdiHostVm, _vm, aRecipient, Filer.EntityTypeEnum.Recipient)
                If _currMdiHostVm IsNot Nothing Then
                    ' This relabeling depends on TaxSoftware containing "ACA Software", while the
                    ' other handlers check SoftwareVersion.
                    If _currMdiHostVm.TaxSoftware.Contains("ACA Software") Then
                        x.Text = "Edit Employee"
                        x.lbTaxId.Text = "Employee TIN:"
                        x.optEIN.Visible = False
                        x.lbPayerName.Text = "Company Name:"
                        x.lbAlternateName.Visible = False
                        x.txtRecipientNameAlternate.Visible = False
                        x.optSSN.Location = New Point(265, 33)
                    End If
                    x.lbRecipientName.Font = New Font(x.lbRecipientName.Font, FontStyle.Bold)
                    x.ShowDialog() 'you have to wait for child form to close.

                    ' After the dialog, the filer is reloaded and the grid shows the full list.
                    ' Clearing txtSearch refilters with empty text if a search was active.
                    ' Visibility then depends only on the row count, since the search text is now
                    ' empty.
                    CurrentFilerVm.GetData(CurrentFilerVm.Id)
                    dgvRecipients.DataSource = CurrentFilerVm.Recipients
                    dgvRecipients.Refresh()
                    lblTotalRecipients.Text = dgvRecipients.Rows.Count.ToString
                    txtSearch.Text = String.Empty
                    If dgvRecipients.RowCount > 8 Then
                        lbSearch.Visible = True
                        txtSearch.Visible = True
                    Else
                        lbSearch.Visible = False
                        txtSearch.Visible = False
                    End If
                End If
                x.Dispose()
            End If
        End If
    End Sub

    Private Sub dgvRecipients_DataSourceChanged(sender As Object, e As EventArgs) Handles dgvRecipients.DataSourceChanged
        ' Repaints the grid each time any handler swaps its data source.
        dgvRecipients.Refresh()
    End Sub

    Private Sub FilerUc_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Sets Arial 9 for the grid's cells and bold Arial 9 for its headers when the control
        ' loads.
        dgvRecipients.ColumnHeadersDefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Bold)
        dgvRecipients.DefaultCellStyle.Font = New Font("Arial", 9)

    End Sub

    Private Sub dgvRecipients_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvRecipients.CellContentClick

    End Sub
End Class
