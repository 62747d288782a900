' Handles the two recipient grids (forms not ready and ready for filing) and the Save button,
' keeping the chosen recipient in the shared fields _selectedRecipientId and _selectedtransId. A
' row click first calls UnsavedPopup. On Yes it moves the current cell back to the previous
' recipient's row and stops. Otherwise it clears the other grid, records the new selection, sets
' the buttons and loads the form control. Save asks the control on tabIrsForm to save, then
' reselects the saved row in the ready grid.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Partial Friend Class DataList
    Inherits System.Windows.Forms.Form

    Private Sub dgvRecipFormsNotReadyForFiling_CellClick(sender As Object, e As DataGridViewCellEventArgs) _
         Handles dgvRecipFormsNotReadyForFiling.CellClick

        ' Windows selects the clicked row before CellClick; Mono after it, so it is selected here for DgvGetRecipientVm.
        If e.RowIndex >= 0 Then dgvRecipFormsNotReadyForFiling.Rows(e.RowIndex).Selected = True

        ' Nothing is loaded unless a filer with a nonzero Id is selected.
        If Not SelectedFiler Is Nothing AndAlso
           Not SelectedFiler.Id = 0 Then

            ' On Yes the click is undone: the previous recipient's row (column 0) becomes current
            ' again, and Exit Sub keeps it from being loaded.
            If UnsavedPopup() = MsgBoxResult.Yes Then
                For Each row As DataGridViewRow In dgvRecipFormsNotReadyForFiling.Rows
                    If row.Cells(0).Value = _selectedRecipientId Then
                        dgvRecipFormsNotReadyForFiling.CurrentCell = row.Cells(1)
                        Exit For
                    End If
                Next
                Exit Sub
            End If

            ' Clearing the other grid leaves only one grid showing a selection.
            dgvRecipFormsReadyForFiling.ClearSelection()
            _selectedRecipientId = DgvGetRecipientVm(sender)

            If Not SelectedFiler Is Nothing Then
                CurrentFilerId = SelectedFiler.Id
            End If

            ' Not-ready forms show Delete but disabled, and Cancel is hidden.
            cmdCompPrint.Enabled = True
            btnSave.Enabled = True
            cmdDelete.Enabled = False
            cmdDelete.Visible = True
            CmdCancel.Enabled = False
            CmdCancel.Visible = False

            ' Each form type has its own control. W3C uses SetViewModel, not SetNewViewModel, and
            ' a type not listed loads nothing.
            Select Case SelectedIrsForm
                Case IrsFormType.IrsForm1095B
                    IrsForm1095Buc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                Case IrsFormType.IrsForm1095C
                    IrsForm1095Cuc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                Case IrsFormType.IrsForm1098
                    IrsForm1098Uc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                Case IrsFormType.IrsForm1098E
                    IrsForm1098Euc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                Case IrsFormType.IrsForm1098T
                    IrsForm1098Tuc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                Case IrsFormType.IrsForm1099A
                    IrsForm1099Auc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                Case IrsFormType.IrsForm1099B
                    IrsForm1099Buc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                Case IrsFormType.IrsForm1099C
                    IrsForm1099Cuc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                Case IrsFormType.IrsForm1099Div
                    IrsForm1099DivUc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                Case IrsFormType.IrsForm1099G
                    IrsForm1099Guc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                Case IrsFormType.IrsForm1099Int
                    IrsForm1099IntUc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                Case IrsFormType.IrsForm1099Misc
                    IrsForm1099MiscUc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                Case IrsFormType.IrsForm1099Nec
                    IrsForm1099NecUc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                Case IrsFormType.IrsForm1099Patr
                    IrsForm1099PatrUc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                Case IrsFormType.IrsForm1099R
                    IrsForm1099Ruc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                Case IrsFormType.IrsForm1099S
                    IrsForm1099Suc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                Case IrsFormType.IrsForm5498
                    IrsForm5498Uc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                Case IrsFormType.IrsFormW2
                    UcIrsFormW2.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                Case IrsFormType.IrsFormW2C
                    IrsFormW2Cuc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                Case IrsFormType.IrsFormW2G
                    IrsFormW2GUc1.SetNewViewModel(_selectedRecipientId, CurrentFilerId)
                Case IrsFormType.IrsFormW3C
                    IrsFormW3Cuc1.SetViewModel(_selectedRecipientId, CurrentFilerId)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' For these form types, Save skips the reselection step and clicks in the ready grid are
    ''' ignored.
    ''' </summary>
    Private ReadOnly _transmittals As IrsFormType() = {IrsFormType.W3, IrsFormType.W3C, IrsFormType.F1096, IrsFormType.F1094B, IrsFormType.F1094C}

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' The first control on the tab page is treated as the form control. Calls on it are late
        ' bound, so it must expose Save and Vm.TransId.
        Dim uc As Object = tabIrsForm.Controls(0)
        Dim errors As Dictionary(Of String, String) = uc.Save()
        ' Nothing ends the save silently. An empty dictionary means success, and any entries are
        ' shown as messages.
        If errors Is Nothing Then Return
        If errors.Count > 0 Then
            Call New MessagePresenter(errors).ShowDialog()
            Return
        End If
        If _transmittals.Contains(SelectedIrsForm) Then Return
        ' The row search below sees the grid as CollectingRecipients leaves it.
        CollectingRecipients()
        ' Val then CInt turns a TransId such as "42" into 42, or 0 when it has no leading number.
        _selectedtransId = CInt(Val(uc.Vm.TransId))
        For Each row As DataGridViewRow In dgvRecipFormsReadyForFiling.Rows
            ' Column 5 is compared as text with the saved transaction id. With no Exit For the
            ' last matching row wins, and column 0 of that row becomes the selected recipient.
            If CStr(row.Cells(5).Value) = CStr(_selectedtransId) Then dgvRecipFormsReadyForFiling.CurrentCell = row.Cells(1) : _selectedRecipientId = CInt(row.Cells(0).Value)
        Next
        ' Saved forms are in the ready grid, so Delete is enabled.
        cmdDelete.Enabled = True : cmdDelete.Visible = True : CmdCancel.Visible = False
    End Sub

    Private Sub dgvRecipFormsReadyForFiling_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvRecipFormsReadyForFiling.CellClick
        If e.RowIndex >= 0 Then dgvRecipFormsReadyForFiling.Rows(e.RowIndex).Selected = True ' as above: the clicked row, for dgvClientIdVM
        ' The click is ignored without a filer, when the row gives no transaction id from
        ' dgvClientIdVM, or for transmittal types.
        If SelectedFiler Is Nothing OrElse SelectedFiler.Id = 0 OrElse dgvClientIdVM(sender) Is Nothing OrElse _transmittals.Contains(SelectedIrsForm) Then Return
        If UnsavedPopup() = MsgBoxResult.Yes Then
            For Each row As DataGridViewRow In dgvRecipFormsReadyForFiling.Rows
                ' A ready row is identified by recipient id and transaction id together.
                If row.Cells(0).Value = _selectedRecipientId AndAlso row.Cells(5).Value = _selectedtransId Then dgvRecipFormsReadyForFiling.CurrentCell = row.Cells(1)
            Next
            Return
        End If
        dgvRecipFormsNotReadyForFiling.ClearSelection()
        _selectedRecipientId = DgvGetRecipientVm(sender)
        ' The transaction id is stored as an integer but passed to SetViewModel as a string.
        _selectedtransId = CInt(dgvClientIdVM(sender))
        CurrentFilerId = SelectedFiler.Id
        cmdCompPrint.Enabled = True : btnSave.Enabled = True : cmdDelete.Enabled = True : cmdDelete.Visible = True : CmdCancel.Visible = False
        ' Every ready-grid form control is loaded the same way, through a late-bound SetViewModel
        ' taking recipient, filer and transaction id.
        CObj(tabIrsForm.Controls(0)).SetViewModel(_selectedRecipientId, CurrentFilerId, CStr(_selectedtransId))
    End Sub

    ''' <summary>
    ''' Refresh only redraws the grids each time the window is activated. It does not reload their
    ''' data.
    ''' </summary>
    Private Sub DataList_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        dgvRecipFormsNotReadyForFiling.Refresh()
        dgvRecipFormsReadyForFiling.Refresh()
    End Sub

End Class
