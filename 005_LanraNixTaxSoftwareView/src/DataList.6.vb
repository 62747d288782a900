' Handles the New button on the filing data list form. It checks that a payer is chosen, works out
' which recipient the new form should be tied to, and resets the user control for the selected IRS
' form type. Recipient ids come from the two grids, not ready and ready for filing. The shared
' StringUtil.RetVar carries the user's dialog answer from the prompts into the per-form dispatch.
' An unsaved-changes prompt runs first and can stop the action by restoring the earlier selected
' row; after a run that is not cancelled, the lists, search and save controls are re-enabled and
' deletion is hidden.
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms
Imports LanraNix.Utilities.View.WinForms.StateControl
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.Common.UCFilingTables


Partial Friend Class DataList
    Inherits Form

#Region "Control Events"

    ''' <summary>
    ''' The method leaves in one of three ways: an early return, a Cancel answer that leaves every
    ''' control as it was, or a re-enable of the grids and buttons at the end.
    ''' </summary>
    Private Sub cmdNew_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdNew.Click
        If _listOfSpecialIrsForms.Contains(SelectedIrsForm) Then
            ' Dont do anything
        End If

        ' Index 0 is treated the same as no selection, so the first combo entry never counts as a
        ' payer. The message box title is the description of the selected form type.
        If cboCompany.SelectedIndex <= 0 Then
            MsgBox("Please select a payer/company.", MsgBoxStyle.Exclamation, EnumUtil.GetEnumDescription(SelectedIrsForm))
            Return
        End If

        ' DgvGetRecipientVm yields -1 when a grid has no usable recipient, which the check further
        ' down relies on. The target recipient starts as the not-ready grid's id and is only
        ' replaced when the not-ready grid is empty but the ready grid has one.
        Dim newSelectedFilerId As Integer = SelectedFiler.Id,
            currentRecipientId As Integer = DgvGetRecipientVm(dgvRecipFormsNotReadyForFiling),
            currentRecipientIdInReadyForFiling As Integer = DgvGetRecipientVm(dgvRecipFormsReadyForFiling),
            newRecipientFileId As Integer = currentRecipientId

        ' RetVar is shared state, so it is reset here to keep an answer from an earlier dialog
        ' from driving the dispatch below. The value 0 matches none of Yes, No or Cancel.
        StringUtil.RetVar = 0
        ' A Yes here abandons the new-form action. Before returning, it moves the focus back to
        ' the record that was being edited.
        If UnsavedPopup() = MsgBoxResult.Yes Then

            'This code corresponds to the Selected Form either recently added or already edited data is displayed
            For Each row As DataGridViewRow In dgvRecipFormsReadyForFiling.Rows
                ' Column 0 holds the recipient id and column 5 the transaction id, so both must
                ' match to find the exact form row rather than just any row for that recipient.
                If row.Cells(0).Value = _selectedRecipientId _
                                    AndAlso row.Cells(5).Value = _selectedtransId Then
                    ' Setting the current cell selects that row in the ready grid. Clearing the
                    ' other grid afterwards leaves exactly one visible selection.
                    dgvRecipFormsReadyForFiling.CurrentCell = row.Cells(1) 'NAME
                    dgvRecipFormsNotReadyForFiling.ClearSelection()
                    Exit For
                End If
            Next

            ' Leaves the controls untouched, so the user stays on the form with unsaved edits.
            Return
        End If

        ' This applies only when the user has a filed-ready recipient highlighted and nothing in
        ' the not-ready grid. For example, if the not-ready grid gives -1 and the ready grid gives
        ' 42, the new form may be prefilled for recipient 42.
        If currentRecipientId = -1 AndAlso currentRecipientIdInReadyForFiling <> -1 Then
            ' New Form with a Recipient Selected
            If Not _listOfSpecialIrsForms.Contains(SelectedIrsForm) Then
                ' Asks whether to base the new form on the highlighted recipient, with the second
                ' button (No) as the default. The answer is stored in RetVar for the dispatch.
                StringUtil.RetVar = MyMsg.XMsgBox(String.Format(QueryBuilder.StrDataEditedNew, EnumUtil.GetEnumDescription(SelectedIrsForm)),
                                                EnumUtil.GetEnumDescription(SelectedIrsForm), MyMsg.FlagType.YesNoCancel, MyMsg.DefaultButton.Second, 0, 0, "Yes", "No", "Cancel", Nothing, 0)
            End If
            ' The target switches to the ready-grid recipient whether or not a prompt was shown.
            ' For a form in the special list, RetVar therefore stays 0 while the target differs
            ' from the not-ready id.
            newRecipientFileId = currentRecipientIdInReadyForFiling

        End If

        ' Only an explicit Cancel from the prompt stops the reset. A RetVar of 0, meaning no
        ' prompt was shown, proceeds the same as No or Yes.
        If StringUtil.RetVar <> MsgBoxResult.Cancel Then
            dgvRecipFormsNotReadyForFiling.ClearSelection()
            dgvRecipFormsReadyForFiling.ClearSelection()

            ' Each form type has its own user control, but every case follows one rule. Yes calls
            ' SetNewViewModel with the recipient and filer, giving a form tied to that recipient.
            ' No, or a target equal to the not-ready id, calls SetNewViewModelByBtn with the filer
            ' only. Trace: no prompt and an unchanged target of -1 gives SetNewViewModelByBtn. A
            ' special form with ready recipient 42 gives RetVar 0 and a target of 42 against -1,
            ' so neither call runs, while the controls below are still re-enabled.
            Select Case SelectedIrsForm
                Case IrsFormType.F1099Div
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        IrsForm1099DivUc1.SetNewViewModel(newRecipientFileId, newSelectedFilerId)
                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse newRecipientFileId = currentRecipientId Then
                        IrsForm1099DivUc1.SetNewViewModelByBtn(newSelectedFilerId)
                    End If
                Case IrsFormType.F1099G
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        IrsForm1099Guc1.SetNewViewModel(newRecipientFileId, newSelectedFilerId)
                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse newRecipientFileId = currentRecipientId Then
                        IrsForm1099Guc1.SetNewViewModelByBtn(newSelectedFilerId)
                    End If
                Case IrsFormType.F1099Int
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        IrsForm1099IntUc1.SetNewViewModel(newRecipientFileId, newSelectedFilerId)
                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse newRecipientFileId = currentRecipientId Then
                        IrsForm1099IntUc1.SetNewViewModelByBtn(newSelectedFilerId)
                    End If
                Case IrsFormType.F1099Misc
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        IrsForm1099MiscUc1.SetNewViewModel(newRecipientFileId, newSelectedFilerId)
                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse newRecipientFileId = currentRecipientId Then
                        IrsForm1099MiscUc1.SetNewViewModelByBtn(newSelectedFilerId)
                    End If
                Case IrsFormType.F1099Nec
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        IrsForm1099NecUc1.SetNewViewModel(newRecipientFileId, newSelectedFilerId)
                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse newRecipientFileId = currentRecipientId Then
                        IrsForm1099NecUc1.SetNewViewModelByBtn(newSelectedFilerId)
                    End If
                Case IrsFormType.F1098
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        IrsForm1098Uc1.SetNewViewModel(newRecipientFileId, newSelectedFilerId)
                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse newRecipientFileId = currentRecipientId Then
                        IrsForm1098Uc1.SetNewViewModelByBtn(newSelectedFilerId)
                    End If
                Case IrsFormType.F1098E
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        IrsForm1098Euc1.SetNewViewModel(newRecipientFileId, newSelectedFilerId)
                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse newRecipientFileId = currentRecipientId Then
                        IrsForm1098Euc1.SetNewViewModelByBtn(newSelectedFilerId)
                    End If
                Case IrsFormType.F1098T
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        IrsForm1098Tuc1.SetNewViewModel(newRecipientFileId, newSelectedFilerId)
                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse newRecipientFileId = currentRecipientId Then
                        IrsForm1098Tuc1.SetNewViewModelByBtn(newSelectedFilerId)
                    End If
                Case IrsFormType.F1099A
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        IrsForm1099Auc1.SetNewViewModel(newRecipientFileId, newSelectedFilerId)
                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse newRecipientFileId = currentRecipientId Then
                        IrsForm1099Auc1.SetNewViewModelByBtn(newSelectedFilerId)
                    End If
                Case IrsFormType.F1099B
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        IrsForm1099Buc1.SetNewViewModel(newRecipientFileId, newSelectedFilerId)
                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse newRecipientFileId = currentRecipientId Then
                        IrsForm1099Buc1.SetNewViewModelByBtn(newSelectedFilerId)
                    End If
                Case IrsFormType.F1099C
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        IrsForm1099Cuc1.SetNewViewModel(newRecipientFileId, newSelectedFilerId)
                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse newRecipientFileId = currentRecipientId Then
                        IrsForm1099Cuc1.SetNewViewModelByBtn(newSelectedFilerId)
                    End If
                Case IrsFormType.F1099Patr
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        IrsForm1099PatrUc1.SetNewViewModel(newRecipientFileId, newSelectedFilerId)
                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse newRecipientFileId = currentRecipientId Then
                        IrsForm1099PatrUc1.SetNewViewModelByBtn(newSelectedFilerId)
                    End If
                Case IrsFormType.F1099R
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        IrsForm1099Ruc1.SetNewViewModel(newRecipientFileId, newSelectedFilerId)
                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse newRecipientFileId = currentRecipientId Then
                        IrsForm1099Ruc1.SetNewViewModelByBtn(newSelectedFilerId)
                    End If
                Case IrsFormType.F1099S
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        IrsForm1099Suc1.SetNewViewModel(newRecipientFileId, newSelectedFilerId)
                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse newRecipientFileId = currentRecipientId Then
                        IrsForm1099Suc1.SetNewViewModelByBtn(newSelectedFilerId)
                    End If
                Case IrsFormType.F5498
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        IrsForm5498Uc1.SetNewViewModel(newRecipientFileId, newSelectedFilerId)
                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse newRecipientFileId = currentRecipientId Then
                        IrsForm5498Uc1.SetNewViewModelByBtn(newSelectedFilerId)
                    End If
                Case IrsFormType.FW2G
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        IrsFormW2GUc1.SetNewViewModel(newRecipientFileId, newSelectedFilerId)
                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse newRecipientFileId = currentRecipientId Then
                        IrsFormW2GUc1.SetNewViewModelByBtn(newSelectedFilerId)
                    End If
                Case IrsFormType.F1095C
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        IrsForm1095Cuc1.SetNewViewModel(newRecipientFileId, newSelectedFilerId)
                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse newRecipientFileId = currentRecipientId Then
                        IrsForm1095Cuc1.SetNewViewModelByBtn(newSelectedFilerId)
                    End If
                ' The W-2 control does not follow the IrsForm...Uc1 naming of the other cases, so
                ' a change made to all form controls must include it separately.
                Case IrsFormType.FW2
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        UcIrsFormW2.SetNewViewModel(newRecipientFileId, newSelectedFilerId)
                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse newRecipientFileId = currentRecipientId Then
                        UcIrsFormW2.SetNewViewModelByBtn(newSelectedFilerId)
                    End If
                Case IrsFormType.FW2C
                    If StringUtil.RetVar = MsgBoxResult.Yes Then
                        IrsFormW2Cuc1.SetNewViewModel(newRecipientFileId, newSelectedFilerId)
                    ElseIf StringUtil.RetVar = MsgBoxResult.No OrElse newRecipientFileId = currentRecipientId Then
                        IrsFormW2Cuc1.SetNewViewModelByBtn(newSelectedFilerId)
                    End If
            End Select

            ' These calls return the screen to its list-and-edit state after a new record is
            ' started, whichever form branch ran.
            dgvRecipFormsNotReadyForFiling.Enabled = True
            dgvRecipFormsReadyForFiling.Enabled = True
            cboCompany.Enabled = True
            pnlRecipientSearch.Enabled = True
            cmdSearch.Enabled = True
            ' Delete is disabled and hidden because the new record has not been saved yet. Cancel
            ' and Save stay available so the new record can be discarded or stored.
            cmdDelete.Enabled = False
            cmdDelete.Visible = False
            CmdCancel.Enabled = True
            CmdCancel.Visible = True
            btnSave.Enabled = True
            cmdNew.Enabled = True
        End If
    End Sub

#End Region
End Class
