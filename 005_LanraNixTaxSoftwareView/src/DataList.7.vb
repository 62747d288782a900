' Manages the recipient lists of a tax-form data entry screen. On load it places itself at the
' top-left, copies view-model state into the controls and preselects a company when a filer id was
' supplied. Two grids are filled through the view model for the selected filer and IRS form: the
' top grid lists recipients not yet filled and the bottom grid lists filled ones. The grids are
' filled either in full or filtered by search text, then refreshed, deselected and counted.
' Helpers read values from the selected grid row, ask the active form control about unsaved edits,
' reset it, and show or hide the selector panel.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities

Partial Class DataList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs CopyVmToView before clearing the grid selections and styling the headers, so any rows
    ''' it loads start with no highlighted row.
    ''' </summary>
    Private Sub DataList_Load(eventSender As System.Object, eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Top = 0
        Me.Left = 0
        Me.BringToFront()
        CopyVmToView()

        dgvRecipFormsNotReadyForFiling.ClearSelection()
        dgvRecipFormsReadyForFiling.ClearSelection()

        gbxRecipients.ForeColor = Color.Blue
        dgvRecipFormsNotReadyForFiling.ColumnHeadersDefaultCellStyle.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)
        dgvRecipFormsReadyForFiling.ColumnHeadersDefaultCellStyle.Font = New Drawing.Font("Arial", 9, FontStyle.Bold)

        'If the list was opened from the main view via right-click, then select the Filer based on the
        'row that was cliked.
        If Me.CurrentFilerId <> 0 Then
            ' ndx starts at 0, so if no company in the combo has CurrentFilerId, the first company
            ' is selected anyway. For example, an id of 42 with no match still sets SelectedIndex
            ' to 0 and leaves txtCompList unchanged.
            Dim ndx = 0
            For Each filer As FilerVm In cboCompany.Items
                If filer.Id = CurrentFilerId Then
                    ' The loop stops at the first match, so if two items share an id the earlier
                    ' one is selected.
                    ndx = cboCompany.Items.IndexOf(filer)

                    txtCompList.Text = filer.FullPayerName
                    Exit For
                End If
            Next
            cboCompany.SelectedIndex = ndx
        End If
    End Sub
    ''' <summary>
    ''' Does nothing until a filer is selected. For the summary forms W-3, 1096, W-3C, 1094-B and
    ''' 1094-C the top grid is not repopulated here and keeps its previous rows, while the bottom
    ''' grid is always repopulated.
    ''' </summary>
    Sub CollectingRecipients()
        If Not SelectedFiler Is Nothing Then
            'PopulateNotFillRecipients will populate the top grid with recipients that have not been filled or generated for the
            'SelectedIrsForm.
            If SelectedIrsForm <> IrsFormType.IrsFormW3 AndAlso SelectedIrsForm <> IrsFormType.IrsForm1096 AndAlso SelectedIrsForm <> IrsFormType.IrsFormW3C AndAlso SelectedIrsForm <> IrsFormType.IrsForm1094B AndAlso SelectedIrsForm <> IrsFormType.IrsForm1094C Then
                ' TopColIndex is handed to the view model together with the grid it fills.
                _vm.PopulateNotFillRecipients(SelectedFiler.Id, dgvRecipFormsNotReadyForFiling, TopColIndex)
            End If

            'PopulateFilledRecipients will populate the bottom grid with recipients that have been filled or generated for the
            'SelectedIrsForm.
            If SelectedIrsForm = IrsFormType.IrsFormW2C Or SelectedIrsForm = IrsFormType.IrsFormW3C Then
                ' W-2C and W-3C share a separate query for filled recipients. Both
                ' filled-recipient paths also take the filing method from GetFillingMethod.
                _vm.PopulateW2CFilledRecipients(SelectedFiler.Id, dgvRecipFormsReadyForFiling, GetFillingMethod, ColName)
            Else
                _vm.PopulateFilledRecipients(SelectedFiler.Id, dgvRecipFormsReadyForFiling, GetFillingMethod, ColName)
            End If
            ' Refreshing and then clearing the selection leaves no row highlighted after the data
            ' changes. The counts are taken last so they match the rows just loaded.
            dgvRecipFormsNotReadyForFiling.Refresh()
            dgvRecipFormsReadyForFiling.Refresh()

            dgvRecipFormsNotReadyForFiling.ClearSelection()
            dgvRecipFormsReadyForFiling.ClearSelection()

            'The record count for each grid is saved in a label on the form.
            _vm.SetRecordCount(dgvRecipFormsNotReadyForFiling, pnlCount1, dgvRecipFormsReadyForFiling, pnlCount2)
        End If
    End Sub
    ''' <summary>
    ''' Search-filtered version of CollectingRecipients. It follows the same form rules but passes
    ''' hasText to the view model in place of the filing method.
    ''' </summary>
    Private Sub CollectingRecipientsVm(hasText As String)
        If Not SelectedFiler Is Nothing Then
            'If it's not a W-3, 1096, W-3C, 1094B or 1094C then populate the grid with recipients that need to have forms filled or generated.

            If SelectedIrsForm <> IrsFormType.IrsFormW3 And SelectedIrsForm <> IrsFormType.IrsForm1096 AndAlso
               SelectedIrsForm <> IrsFormType.IrsFormW3C AndAlso SelectedIrsForm <> IrsFormType.IrsForm1094B AndAlso
               SelectedIrsForm <> IrsFormType.IrsForm1094C Then

                _vm.PopulateNotFillRecipientsChange(SelectedFiler.Id, dgvRecipFormsNotReadyForFiling, hasText, TopColIndex)
            End If

            'For a W-2C or W-3C the filled recipients are collected differently.
            If SelectedIrsForm = IrsFormType.IrsFormW2C Or SelectedIrsForm = IrsFormType.IrsFormW3C Then
                _vm.PopulateFilledW2CRecipientsChange(SelectedFiler.Id, dgvRecipFormsReadyForFiling, hasText, ColName)
            Else
                _vm.PopulateFilledRecipientsChange(SelectedFiler.Id, dgvRecipFormsReadyForFiling, hasText, ColName)
            End If
            dgvRecipFormsNotReadyForFiling.Refresh()
            dgvRecipFormsReadyForFiling.Refresh()

            dgvRecipFormsNotReadyForFiling.ClearSelection()
            dgvRecipFormsReadyForFiling.ClearSelection()

            'The record counts for each applicable grid is saved in a label on the form.
            _vm.SetRecordCount(dgvRecipFormsNotReadyForFiling, pnlCount1, dgvRecipFormsReadyForFiling, pnlCount2)

        End If
    End Sub

    ''' <summary>
    ''' Each change to the search text requeries both grids with the new text. It then resets the
    ''' entry control for the current form through ResetButton.
    ''' </summary>
    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged

        CollectingRecipientsVm(txtSearch.Text)
        ResetButton()
    End Sub

    ''' <summary>
    ''' Returns the first selected row's column 0 value as an Integer, or -1 when no row is
    ''' selected. For example, a selected row whose first cell holds 17 returns 17.
    ''' </summary>
    Function DgvGetRecipientVm(sender As Object) As Integer
        Dim dgv = TryCast(sender, DataGridView)
        If dgv.SelectedRows.Count > 0 Then
            DgvGetRecipientVm = CInt(dgv.SelectedRows(0).Cells(0).Value)
        Else
            DgvGetRecipientVm = -1
        End If
    End Function
    ''' <summary>
    ''' Returns column 5 of the selected row as a string only when exactly one row is selected. It
    ''' returns Nothing when the sender is not a DataGridView, when no row is selected or when
    ''' several rows are selected.
    ''' </summary>
    Private Function dgvClientIdVM(sender As Object) As String
        Dim dgv = TryCast(sender, DataGridView)
        If dgv Is Nothing OrElse dgv.SelectedRows.Count <> 1 Then
            Return Nothing
        End If
        Return CStr(dgv.SelectedRows(0).Cells(5).Value)
    End Function

    ''' <summary>
    ''' Checks the Changes flag of the entry control for the current form. The result is -1 when
    ''' that control reports no changes or the form type is not listed. Otherwise it is the MsgBox
    ''' answer, MsgBoxResult.Yes or MsgBoxResult.No. The declared return type is omitted, so callers
    ''' receive an Object.
    ''' </summary>
    Function UnsavedPopup()
        Dim unsavedData As Boolean
        Dim bol As Integer = -1
        Select Case SelectedIrsForm
            Case IrsFormType.IrsFormW2
                unsavedData = UcIrsFormW2.Changes
            Case IrsFormType.IrsFormW2C
                unsavedData = IrsFormW2Cuc1.Changes
            Case IrsFormType.IrsForm1099A
                unsavedData = IrsForm1099Auc1.Changes
            Case IrsFormType.IrsForm1099B
                unsavedData = IrsForm1099Buc1.Changes
            Case IrsFormType.IrsForm1099C
                unsavedData = IrsForm1099Cuc1.Changes
            Case IrsFormType.IrsForm1099Div
                unsavedData = IrsForm1099DivUc1.Changes
            Case IrsFormType.IrsForm1099G
                unsavedData = IrsForm1099Guc1.Changes
            Case IrsFormType.IrsForm1099Int
                unsavedData = IrsForm1099IntUc1.Changes
            Case IrsFormType.IrsForm1099Misc
                unsavedData = IrsForm1099MiscUc1.Changes
            Case IrsFormType.IrsForm1099Nec
                unsavedData = IrsForm1099NecUc1.Changes
            Case IrsFormType.IrsForm1099Patr
                unsavedData = IrsForm1099PatrUc1.Changes
            Case IrsFormType.IrsForm1099R
                unsavedData = IrsForm1099Ruc1.Changes
            Case IrsFormType.IrsForm1099S
                unsavedData = IrsForm1099Suc1.Changes
            Case IrsFormType.IrsForm1098
                unsavedData = IrsForm1098Uc1.Changes
            Case IrsFormType.IrsForm1098E
                unsavedData = IrsForm1098Euc1.Changes
            Case IrsFormType.IrsForm1098T
                unsavedData = IrsForm1098Tuc1.changes
            Case IrsFormType.IrsFormW2G
                unsavedData = IrsFormW2GUc1.changes
            Case IrsFormType.IrsForm5498
                unsavedData = IrsForm5498Uc1.Changes
            Case IrsFormType.IrsForm1095B
                unsavedData = IrsForm1095Buc1.Changes
            Case IrsFormType.IrsForm1095C
                unsavedData = IrsForm1095Cuc1.Changes
            Case IrsFormType.IrsForm1094B
                unsavedData = IrsForm1094Bvb1.Changes
            Case IrsFormType.IrsForm1094C
                unsavedData = IrsForm1094Cuc1.Changes
            Case IrsFormType.IrsFormW3
                unsavedData = UcIrsFormW3.Changes
            Case IrsFormType.IrsForm1096
                unsavedData = IrsForm1096Uc1.Changes
        End Select
        If unsavedData Then
            ' The dialog title is the description of the selected form's enum value.
            bol = MsgBox(QueryBuilder.StrDataEditedUpdate, MsgBoxStyle.YesNo + MsgBoxStyle.Question, EnumUtil.GetEnumDescription(Me.SelectedIrsForm))
        End If
        Return bol
    End Function

    'A button to Show or Hide the filer and recipient grids.
    Private Sub btnResizeDisplaySections_Click(sender As System.Object, e As System.EventArgs) Handles btnResizeDisplaySections.Click
        ' Toggles the left panel, and the button text then names the next action. For example,
        ' collapsing the panel changes the text to "<-- Show Selectors".
        splitcontainerMain.Panel1Collapsed = Not splitcontainerMain.Panel1Collapsed
        btnResizeDisplaySections.Text = $"<-- {If(splitcontainerMain.Panel1Collapsed, "Show", "Hide")} Selectors"
    End Sub
    ''' <summary>
    ''' Calls ResetWithoutRecipient on the entry control that matches SelectedIrsForm.
    ''' </summary>
    Private Sub ResetButton()
        Select Case SelectedIrsForm
            Case IrsFormType.IrsForm1098
                IrsForm1098Uc1.ResetWithoutRecipient()
            Case IrsFormType.IrsForm1098E
                IrsForm1098Euc1.ResetWithoutRecipient()
            Case IrsFormType.IrsForm1098T
                IrsForm1098Tuc1.ResetWithoutRecipient()
            Case IrsFormType.IrsForm1099A
                IrsForm1099Auc1.ResetWithoutRecipient()
            Case IrsFormType.IrsForm1099B
                IrsForm1099Buc1.ResetWithoutRecipient()
            Case IrsFormType.IrsForm1099C
                IrsForm1099Cuc1.ResetWithoutRecipient()
            Case IrsFormType.IrsForm1099Div
                IrsForm1099DivUc1.ResetWithoutRecipient()
            Case IrsFormType.IrsForm1099G
                IrsForm1099Guc1.ResetWithoutRecipient()
            Case IrsFormType.IrsForm1099Int
                IrsForm1099IntUc1.ResetWithoutRecipient()
            Case IrsFormType.IrsForm1099Misc
                IrsForm1099MiscUc1.ResetWithoutRecipient()
            Case IrsFormType.IrsForm1099Nec
                IrsForm1099NecUc1.ResetWithoutRecipient()
            Case IrsFormType.IrsForm1099Patr
                IrsForm1099PatrUc1.ResetWithoutRecipient()
            Case IrsFormType.IrsForm1099R
                IrsForm1099Ruc1.ResetWithoutRecipient()
            Case IrsFormType.IrsForm1099S
                IrsForm1099Suc1.ResetWithoutRecipient()
            Case IrsFormType.IrsFormW2G
                IrsFormW2GUc1.ResetWithoutRecipient()
            Case IrsFormType.IrsForm5498
                IrsForm5498Uc1.ResetWithoutRecipient()
            Case IrsFormType.IrsFormW2
                UcIrsFormW2.ResetWithoutRecipient()
            Case IrsFormType.IrsFormW2C
                IrsFormW2Cuc1.ResetWithoutRecipient()
            Case IrsFormType.IrsFormW3
                UcIrsFormW3.ResetWithoutRecipient()
                ' W-3 shows the filing-method label and combo, while 1094-B and 1094-C hide them.
                ' The other forms leave their visibility as it was.
                lbFilingMethod.Visible = True
                cbGetCalvitro.Visible = True
            Case IrsFormType.IrsForm1095B
                IrsForm1095Buc1.ResetWithoutRecipient()
            Case IrsFormType.IrsForm1095C
                IrsForm1095Cuc1.ResetWithoutRecipient()
            Case IrsFormType.IrsForm1094C
                IrsForm1094Cuc1.ResetWithoutRecipient()
                lbFilingMethod.Visible = False
                cbGetCalvitro.Visible = False
            Case IrsFormType.IrsForm1094B
                IrsForm1094Bvb1.ResetWithoutRecipient()
                lbFilingMethod.Visible = False
                cbGetCalvitro.Visible = False
            Case IrsFormType.IrsForm1096
                ' For 1096 only the filing-method controls are shown; no entry control is reset.
                lbFilingMethod.Visible = True
                cbGetCalvitro.Visible = True
        End Select
    End Sub

End Class
