' Handles the delete, close, print, company-click and cancel actions of the form that lists
' recipient tax forms in a ready-for-filing grid and a not-ready grid. UnsavedPopup gates both
' delete and close: a Yes answer keeps the user on the current record instead of proceeding.
' FormClosing disposes the form when the close goes through, and the print handler relies on that
' by checking IsDisposed after calling Me.Close() before it opens a TaxPrint window in the MDI
' host. SelectedIrsForm drives the routing both when deleting, to the matching per-form user
' control, and when printing, to the matching availability flag on CurrentMdiHostVm.
Imports System.ComponentModel

Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel

Imports LanraNix.Utilities

Partial Class DataList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Deletes the record selected in the ready-for-filing grid through the user control for the
    ''' current form type, unless unsaved changes send the user back to the record they were
    ''' editing.
    ''' </summary>
    Private Sub cmdDelete_Click(sender As Object, e As EventArgs) Handles cmdDelete.Click
        ' On Yes, the loop looks for the row whose column 0 equals _selectedRecipientId and whose
        ' column 5 equals _selectedtransId, puts the user back on it and returns without deleting.
        ' If no row matches, the loop ends and nothing else runs, because the ElseIf branch is
        ' skipped.
        If (UnsavedPopup() = MsgBoxResult.Yes) Then
            For Each row As DataGridViewRow In dgvRecipFormsReadyForFiling.Rows

                If (row.Cells(0).Value = _selectedRecipientId AndAlso row.Cells(5).Value = _selectedtransId) Then

                    ' Making a cell of the matching row current selects that row; clearing the
                    ' other grid's selection leaves one highlighted record across the two grids.
                    dgvRecipFormsReadyForFiling.CurrentCell = row.Cells(1)
                    dgvRecipFormsNotReadyForFiling.ClearSelection()

                    Return
                End If
            Next
        ElseIf dgvRecipFormsReadyForFiling.SelectedRows.Count >= 1 Then
            ' Only a selection in the ready-for-filing grid reaches this point, and
            ' SelectedIrsForm decides which control's CanDelete runs. Form types with no case
            ' here, such as W-3, 1096, 1094-B and 1094-C, call nothing.
            Select Case SelectedIrsForm
                Case IrsFormType.FormW2
                    UcIrsFormW2.CanDelete
                Case IrsFormType.FormW2c
                    IrsFormW2Cuc1.CanDelete
                Case IrsFormType.Form1098
                    IrsForm1098Uc1.CanDelete
                Case IrsFormType.Form1098E
                    IrsForm1098Euc1.CanDelete
                Case IrsFormType.Form1098T
                    IrsForm1098Tuc1.CanDelete
                Case IrsFormType.Form1099A
                    IrsForm1099Auc1.CanDelete
                Case IrsFormType.Form1099B
                    IrsForm1099Buc1.CanDelete
                Case IrsFormType.Form1099C
                    IrsForm1099Cuc1.CanDelete
                Case IrsFormType.Form1099DIV
                    IrsForm1099DivUc1.CanDelete
                Case IrsFormType.Form1099G
                    IrsForm1099Guc1.CanDelete
                Case IrsFormType.Form1099INT
                    IrsForm1099IntUc1.CanDelete
                Case IrsFormType.Form1099MISC
                    IrsForm1099MiscUc1.CanDelete
                Case IrsFormType.Form1099NEC
                    IrsForm1099NecUc1.CanDelete
                Case IrsFormType.Form1099PATR
                    IrsForm1099PatrUc1.CanDelete
                Case IrsFormType.Form1099R
                    IrsForm1099Ruc1.CanDelete
                Case IrsFormType.Form1099S
                    IrsForm1099Suc1.CanDelete
                Case IrsFormType.Form5498
                    IrsForm5498Uc1.CanDelete
                Case IrsFormType.FormW2G
                    IrsFormW2GUc1.CanDelete
                Case IrsFormType.Form1095B
                    IrsForm1095Buc1.CanDelete
                Case IrsFormType.Form1095C
                    IrsForm1095Cuc1.CanDelete
            End Select
            ' IsDeleted is read after CanDelete has run. When it is True, the recipient lists are
            ' rebuilt, both count panels are recomputed, and Cancel, Delete, Save and New are all
            ' disabled; CmdCancel_Click is what turns Delete back on.
            If (IsDeleted = True) Then
                CollectingRecipients()
                _vm.SetRecordCount(dgvRecipFormsNotReadyForFiling, pnlCount1, dgvRecipFormsReadyForFiling, pnlCount2)
                CmdCancel.Enabled = False
                cmdDelete.Enabled = False
                btnSave.Enabled = False
                cmdNew.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' A Yes from UnsavedPopup cancels the close so the user can return to unsaved work; any other
    ''' answer disposes the form and lets the close proceed.
    ''' </summary>
    Private Sub DataList_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If (UnsavedPopup() = MsgBoxResult.Yes) Then
            e.Cancel() = True
        Else
            ' Disposing here is what makes Me.IsDisposed True in cmdCompPrint_Click right after
            ' its Me.Close() call. A cancelled close leaves the form alive, and the print handler
            ' then does nothing more.
            Me.Dispose()
            e.Cancel() = False
        End If
    End Sub
    Private Sub DataList_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
    End Sub
    ''' <summary>
    ''' Opens the print window for the selected form type, but only after this form has closed
    ''' successfully, which can trigger the unsaved-changes prompt first.
    ''' </summary>
    Private Sub cmdCompPrint_Click(sender As Object, e As EventArgs) Handles cmdCompPrint.Click

        ' When printing is unavailable, the view model's PrintAvailable text is shown and nothing
        ' is closed or opened.
        If CurrentMdiHostVm.IsPrintingAvailable = False Then
            MsgBox(CurrentMdiHostVm.PrintAvailable, MsgBoxStyle.Information, "Tax Forms Printing")
            Exit Sub
        End If

        ' An update that has already downloaded is offered first; OK runs the updater. Whatever
        ' the answer, the handler goes on to close this form.
        If (MdiHost.CheckUpdater() = MdiHost.UpdaterStatus.Downloaded) Then
            Dim msresult As MsgBoxResult
            msresult = MsgBox(MdiHost.GetProductName() & " has new update ready to install. " & _
                                     "Click ""OK"" to close the application and install the update." & vbNewLine & vbNewLine & _
                                     "Note: The application needs to be updated to print/view the forms.", vbOKCancel, "New version found")

            If (msresult = MsgBoxResult.Ok) Then
                Call MdiHost.RunUpdater(MdiHost.GetUpdater())
            End If
        End If

        ' Close raises FormClosing, so UnsavedPopup can stop the close here; the IsDisposed check
        ' below tells the two outcomes apart.
        Me.Close()

        If Me.IsDisposed Then
            ' After the other forms are closed, an internet reminder appears only when connection
            ' checking is on and no connection is found.
            MdiHost.CloseForms()
            If CurrentMdiHostVm.CheckInternetConnection AndAlso CurrentMdiHostVm.IsInternetConnected = False Then
                MsgBox("You must have Internet Access to ensure that you have the latest updates." & vbNewLine & vbNewLine & _
                       "If you have further questions, please contact customer support.", MsgBoxStyle.Information, "Reminder")
            End If
            ' This local _vm hides the form's _vm field inside this block. When CheckTutorial is
            ' True, the tutorial opens as an MDI child with both its main tab and its ACA guide
            ' tab set to index 4.
            Dim _vm = New TutorialOnScreenVm
            If _vm.CheckTutorial Then
                Dim ts = New TutorialOnScreen
                ts.MdiParent = MdiHost
                ts.Show()
                ts.tabTutorial.SelectedIndex = 4
                ts.TabACAguide.SelectedIndex = 4
            End If
            ' This default TaxPrint, with Nothing as the filer and form name, is the one shown
            ' when the form type has no case below or when its availability flag is False, after
            ' PrintAvailable has been called.
            Dim TaxPrint = New TaxPrint(CurrentMdiHostVm, Nothing, Nothing)

            ' Each case checks the availability flag for its form type and then either builds a
            ' TaxPrint for SelectedFiler with the form's enum description or reports that the form
            ' is unavailable.
            Select Case SelectedIrsForm()
                Case IrsFormType.Form1098
                    If CurrentMdiHostVm.Avail1098 = True Then
                        TaxPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, EnumUtil.GetEnumDescription(IrsFormType.Form1098))
                    Else
                        PrintTaxForms.PrintAvailable(EnumUtil.GetEnumDescription(IrsFormType.Form1098))
                    End If

                Case IrsFormType.Form1098E
                    If CurrentMdiHostVm.Avail1098E = True Then
                        TaxPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, EnumUtil.GetEnumDescription(IrsFormType.Form1098E))
                    Else
                        PrintTaxForms.PrintAvailable(EnumUtil.GetEnumDescription(IrsFormType.Form1098E))
                    End If

                Case IrsFormType.Form1098T
                    If CurrentMdiHostVm.Avail1098T = True Then
                        TaxPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, EnumUtil.GetEnumDescription(IrsFormType.Form1098T))
                    Else
                        PrintTaxForms.PrintAvailable(EnumUtil.GetEnumDescription(IrsFormType.Form1098T))
                    End If

                Case IrsFormType.Form1099A
                    If CurrentMdiHostVm.Avail1099A = True Then
                        TaxPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, EnumUtil.GetEnumDescription(IrsFormType.Form1099A))
                    Else
                        PrintTaxForms.PrintAvailable(EnumUtil.GetEnumDescription(IrsFormType.Form1099A))
                    End If

                Case IrsFormType.Form1099B
                    If CurrentMdiHostVm.Avail1099B = True Then
                        TaxPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, EnumUtil.GetEnumDescription(IrsFormType.Form1099B))
                    Else
                        PrintTaxForms.PrintAvailable(EnumUtil.GetEnumDescription(IrsFormType.Form1099B))
                    End If

                Case IrsFormType.Form1099C
                    If CurrentMdiHostVm.Avail1099C = True Then
                        TaxPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, EnumUtil.GetEnumDescription(IrsFormType.Form1099C))
                    Else
                        PrintTaxForms.PrintAvailable(EnumUtil.GetEnumDescription(IrsFormType.Form1099C))
                    End If

                Case IrsFormType.Form1099DIV
                    If CurrentMdiHostVm.Avail1099Div = True Then
                        TaxPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, EnumUtil.GetEnumDescription(IrsFormType.Form1099DIV))
                    Else
                        PrintTaxForms.PrintAvailable(EnumUtil.GetEnumDescription(IrsFormType.Form1099DIV))
                    End If

                Case IrsFormType.Form1099G
                    If CurrentMdiHostVm.Avail1099G = True Then
                        TaxPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, EnumUtil.GetEnumDescription(IrsFormType.Form1099G))
                    Else
                        PrintTaxForms.PrintAvailable(EnumUtil.GetEnumDescription(IrsFormType.Form1099G))
                    End If

                Case IrsFormType.Form1099INT
                    If CurrentMdiHostVm.Avail1099Int = True Then
                        TaxPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, EnumUtil.GetEnumDescription(IrsFormType.Form1099INT))
                    Else
                        PrintTaxForms.PrintAvailable(EnumUtil.GetEnumDescription(IrsFormType.Form1099INT))
                    End If

                Case IrsFormType.Form1099MISC
                    If CurrentMdiHostVm.Avail1099Misc = True Then
                        TaxPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, EnumUtil.GetEnumDescription(IrsFormType.Form1099MISC))
                    Else
                        PrintTaxForms.PrintAvailable(EnumUtil.GetEnumDescription(IrsFormType.Form1099MISC))
                    End If

                Case IrsFormType.Form1099NEC
                    If CurrentMdiHostVm.Avail1099Nec = True Then
                        TaxPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, EnumUtil.GetEnumDescription(IrsFormType.Form1099NEC))
                    Else
                        PrintTaxForms.PrintAvailable(EnumUtil.GetEnumDescription(IrsFormType.Form1099NEC))
                    End If

                Case IrsFormType.Form1099PATR
                    If CurrentMdiHostVm.Avail1099Patr = True Then
                        TaxPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, EnumUtil.GetEnumDescription(IrsFormType.Form1099PATR))
                    Else
                        PrintTaxForms.PrintAvailable(EnumUtil.GetEnumDescription(IrsFormType.Form1099PATR))
                    End If

                Case IrsFormType.Form1099R
                    If CurrentMdiHostVm.Avail1099R = True Then
                        TaxPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, EnumUtil.GetEnumDescription(IrsFormType.Form1099R))
                    Else
                        PrintTaxForms.PrintAvailable(EnumUtil.GetEnumDescription(IrsFormType.Form1099R))
                    End If

                Case IrsFormType.Form1099S
                    If CurrentMdiHostVm.Avail1099S = True Then
                        TaxPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, EnumUtil.GetEnumDescription(IrsFormType.Form1099S))
                    Else
                        PrintTaxForms.PrintAvailable(EnumUtil.GetEnumDescription(IrsFormType.Form1099S))
                    End If

                Case IrsFormType.FormW2G
                    If CurrentMdiHostVm.AvailW2g = True Then
                        TaxPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, EnumUtil.GetEnumDescription(IrsFormType.FormW2G))
                    Else
                        PrintTaxForms.PrintAvailable(EnumUtil.GetEnumDescription(IrsFormType.FormW2G))
                    End If

                Case IrsFormType.Form5498
                    If CurrentMdiHostVm.Avail5498 = True Then
                        ' Form 5498 passes the literal name "5498" instead of an enum description.
                        TaxPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "5498")
                    Else
                        PrintTaxForms.PrintAvailable("5498")
                    End If

                Case IrsFormType.FormW2
                    If CurrentMdiHostVm.AvailW2 = True Then
                        TaxPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, EnumUtil.GetEnumDescription(IrsFormType.FormW2))
                    Else
                        PrintTaxForms.PrintAvailable(EnumUtil.GetEnumDescription(IrsFormType.FormW2))
                    End If

                Case IrsFormType.FormW2c
                    If CurrentMdiHostVm.AvailW2c = True Then
                        TaxPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, EnumUtil.GetEnumDescription(IrsFormType.FormW2c))
                    Else
                        PrintTaxForms.PrintAvailable(EnumUtil.GetEnumDescription(IrsFormType.FormW2c))
                    End If

                ' W-3 shares the AvailW2 flag with W-2. Only when it is available are the
                ' filing-method label and cbGetCalvitro shown; other cases leave their visibility
                ' unchanged.
                Case IrsFormType.FormW3
                    If CurrentMdiHostVm.AvailW2 = True Then
                        TaxPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, EnumUtil.GetEnumDescription(IrsFormType.FormW3))
                        Me.lbFilingMethod.Visible = True
                        Me.cbGetCalvitro.Visible = True
                    Else
                        PrintTaxForms.PrintAvailable(EnumUtil.GetEnumDescription(IrsFormType.FormW3))
                    End If

                ' The combined W-2c/W-3c entry shares the AvailW2c flag with W-2c.
                Case IrsFormType.FormW2cw3c
                    If CurrentMdiHostVm.AvailW2c = True Then
                        TaxPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, EnumUtil.GetEnumDescription(IrsFormType.FormW2cw3c))
                    Else
                        PrintTaxForms.PrintAvailable(EnumUtil.GetEnumDescription(IrsFormType.FormW2cw3c))
                    End If

                Case IrsFormType.Form1096
                    ' Form 1096 has no availability check, and its name comes from IrsForm1096Uc1
                    ' instead of the enum. It always shows the filing-method controls.
                    Dim formName As String = IrsForm1096Uc1.GetFormName()

                    TaxPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, formName)
                    Me.lbFilingMethod.Visible = True
                    Me.cbGetCalvitro.Visible = True

                Case IrsFormType.Form1094B
                    ' 1094-B is checked against Avail9594B and uses a literal name. The
                    ' filing-method controls are hidden whether or not it is available.
                    If CurrentMdiHostVm.Avail9594B = True Then
                        TaxPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1094-B")
                    Else
                        PrintTaxForms.PrintAvailable("1094-B")
                    End If
                    Me.lbFilingMethod.Visible = False
                    Me.cbGetCalvitro.Visible = False

                Case IrsFormType.Form1094C
                    If CurrentMdiHostVm.Avail9594C = True Then
                        TaxPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1094-C")
                    Else
                        PrintTaxForms.PrintAvailable("1094-C")
                    End If
                    Me.lbFilingMethod.Visible = False
                    Me.cbGetCalvitro.Visible = False

                Case IrsFormType.Form1095B
                    ' 1095-B is checked against the same Avail9594B flag as 1094-B.
                    If CurrentMdiHostVm.Avail9594B = True Then
                        TaxPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1095-B")
                    Else
                        PrintTaxForms.PrintAvailable("1095-B")
                    End If

                Case IrsFormType.Form1095C
                    ' 1095-C is checked against the same Avail9594C flag as 1094-C.
                    If CurrentMdiHostVm.Avail9594C = True Then
                        TaxPrint = New TaxPrint(CurrentMdiHostVm, SelectedFiler, "1095-C")
                    Else
                        PrintTaxForms.PrintAvailable("1095-C")
                    End If
            End Select

            ' Whichever TaxPrint instance the Select Case left in place is shown as a child of
            ' MdiHost.
            TaxPrint.MdiParent = MdiHost
            TaxPrint.Show()
        End If
    End Sub

    ''' <summary>
    ''' Clicking the company combo hides txtCompList and clears its text.
    ''' </summary>
    Private Sub cboCompany_Click(sender As Object, e As EventArgs) Handles cboCompany.Click
        txtCompList.Visible = False
        txtCompList.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Resets the 1099-MISC control to a new view model for the selected filer and swaps the
    ''' buttons back, so Delete is shown and enabled and Cancel is hidden and disabled.
    ''' </summary>
    Private Sub CmdCancel_Click(sender As Object, e As EventArgs) Handles CmdCancel.Click
        ' This always targets the 1099-MISC control, whatever SelectedIrsForm is. SelectedFiler
        ' must not be Nothing, or reading its Id throws.
        IrsForm1099MiscUc1.SetNewViewModelByBtn(SelectedFiler.Id)
        cmdDelete.Enabled = True
        cmdDelete.Visible = True
        CmdCancel.Enabled = False
        CmdCancel.Visible = False
    End Sub
End Class
