' Handles two buttons on the tax-form print screen. The select-all button toggles between
' selecting and clearing recipients in lstPayees or lstPrinted. It picks the list through the
' shared _bList1 and _bList2 flags, and it limits the selection to the first N items when
' txtThreshold holds a number. It also keeps lblCount showing a running count and switches the
' button caption between the view model's two labels. The test-print button opens one RollOverMsg
' window, set up to show only its test-print picture, beside this form.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel

Partial Class TaxPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Behaviour depends on the button's current caption. When it equals _vm.SelectAllRecipients,
    ''' items are selected and the caption becomes _vm.DeselectAllRecipients. When it equals the
    ''' deselect caption, both lists are cleared and the caption is restored. Any other caption
    ''' skips both branches, but the totals box and the Federal wording still run.
    ''' </summary>
    Private Sub cmdSelectAll_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdSelectAll.Click
        'These variables are used to track the number of recipients selected
        'A counter to track the selected index running val
        Dim intCount As Integer
        'The number of Recipients selected
        Dim iCount As Integer
        'Determine which employees have records of the recipient sorted by the threshold indicated by the user
        Dim iThreshold As Integer
        
        ' With nothing in either list, leave before the threshold is parsed or any list or label
        ' is touched.
        If lstPayees.Items.Count = 0 And lstPrinted.Items.Count = 0 Then
            Exit Sub
        End If
        ' A threshold of zero means no limit. Blank text or "0" leaves it at zero; any other text
        ' must be numeric, since CInt throws on text it cannot convert.
        iThreshold = 0
        If txtThreshold.Text <> "0" AndAlso Trim(txtThreshold.Text) <> "" Then
            iThreshold = CInt(txtThreshold.Text)
        End If
        
        ' Both helper lists are emptied on every click that gets past the empty check, whether
        ' selecting or clearing.
        lstSSN.Items.Clear()
        lstTemp.Items.Clear()
        
        'Select all or deselect all recipients
        Select Case cmdSelectAll.Text
            Case _vm.SelectAllRecipients
                ' Counts items selected on this click, shown in lblCount.
                iCount = 0
                ' First clear the list the flags mark as active, so a smaller threshold than last
                ' time does not leave earlier selections in place. Whichever flag is found set,
                ' the other is reset to False.
                If _bList1 = True Then
                    For intCount = 0 To lstPayees.Items.Count - 1
                        lstPayees.SetSelected(intCount, False)
                    Next
                    _bList1 = True
                    _bList2 = False
                Else
                    If _bList2 = True Then
                        For intCount = 0 To lstPrinted.Items.Count - 1
                            lstPrinted.SetSelected(intCount, False)
                        Next
                        _bList2 = True
                        _bList1 = False
                    End If
                End If
                
                
                ' With no payees, only the printed list can be selected, and _bList2 is set
                ' afterward to mark it active.
                If lstPayees.Items.Count = 0 Then
                    If txtThreshold.Text = "0" Or Trim(txtThreshold.Text) = "" Then
                        ' The label is rewritten and repainted on each pass, so the count advances
                        ' visibly while a long list is being selected.
                        For intCount = 0 To lstPrinted.Items.Count - 1
                            lstPrinted.SetSelected(intCount, True)
                            lblAnalysis.Visible = False
                            lblCount.Visible = True
                            iCount += 1
                            lblCount.Text = iCount & _vm.SelectAllPrintedRecipients
                            lblCount.Refresh()
                        Next
                        cmdSelectAll.Text = _vm.DeselectAllRecipients
                        lblCount.Text = iCount & _vm.SelectAllPrintedRecipients
                        lblCount.Refresh()
                    Else
                        ' Reached only when the text is neither blank nor "0", so iThreshold holds
                        ' the parsed number.
                        If txtThreshold.Text <> "0" Or Trim(txtThreshold.Text) <> "" Then
                            ' Clamp the threshold to the list size. Example: asking for 7 from 5
                            ' items gives 7 > 4, so iThreshold becomes 5 and indexes 0 through 4
                            ' are selected. Asking for 3 selects indexes 0 through 2.
                            If iThreshold > lstPrinted.Items.Count - 1 Then
                                iThreshold = lstPrinted.Items.Count
                            End If
                            
                            For intCount = 0 To iThreshold - 1
                                lstPrinted.SetSelected(intCount, True)
                                lblAnalysis.Visible = False
                                lblCount.Visible = True
                                iCount += 1
                                lblCount.Text = iCount & _vm.SelectAllPrintedRecipients
                                lblCount.Refresh()
                            Next
                            cmdSelectAll.Text = _vm.DeselectAllRecipients
                            lblCount.Text = iCount & _vm.SelectAllPrintedRecipients
                            lblCount.Refresh()
                        End If
                    End If
                    _bList2 = True
                Else
                    ' With the printed list empty but payees present, the same two cases apply to
                    ' lstPayees, then _bList1 marks it active.
                    If lstPrinted.Items.Count = 0 Then
                        If txtThreshold.Text = "0" Or Trim(txtThreshold.Text) = "" Then
                            For intCount = 0 To lstPayees.Items.Count - 1
                                lstPayees.SetSelected(intCount, True)
                                lblAnalysis.Visible = False
                                lblCount.Visible = True
                                iCount += 1
                                lblCount.Text = iCount & _vm.SelectAllPayeesToPrint
                                lblCount.Refresh()
                            Next
                            cmdSelectAll.Text = _vm.DeselectAllRecipients
                            lblCount.Text = iCount & _vm.SelectAllPayeesToPrint
                            lblCount.Refresh()
                        Else
                            If txtThreshold.Text <> "0" Or Trim(txtThreshold.Text) <> "" Then
                                If iThreshold > lstPayees.Items.Count - 1 Then
                                    iThreshold = lstPayees.Items.Count
                                End If
                                
                                For intCount = 0 To iThreshold - 1
                                    lstPayees.SetSelected(intCount, True)
                                    lblAnalysis.Visible = False
                                    lblCount.Visible = True
                                    iCount += 1
                                    lblCount.Text = iCount & _vm.SelectAllPayeesToPrint
                                    lblCount.Refresh()
                                Next
                                cmdSelectAll.Text = _vm.DeselectAllRecipients
                                lblCount.Text = iCount & _vm.SelectAllPayeesToPrint
                                lblCount.Refresh()
                            End If
                        End If
                        _bList1 = True
                    Else
                        ' Both lists have items. _bList1 picks the payee list; otherwise _bList2
                        ' picks the printed list. If neither flag is set, nothing is selected and
                        ' the caption stays unchanged.
                        If lstPayees.Items.Count > 0 And lstPrinted.Items.Count > 0 Then
                            If _bList1 = True Then
                                If txtThreshold.Text = "0" Or Trim(txtThreshold.Text) = "" Then
                                    For intCount = 0 To lstPayees.Items.Count - 1
                                        lstPayees.SetSelected(intCount, True)
                                        lblAnalysis.Visible = False
                                        lblCount.Visible = True
                                        iCount += 1
                                        lblCount.Text = iCount & _vm.SelectAllPayeesToPrint
                                        lblCount.Refresh()
                                    Next
                                    cmdSelectAll.Text = _vm.DeselectAllRecipients
                                    lblCount.Text = iCount & _vm.SelectAllPayeesToPrint
                                    lblCount.Refresh()
                                Else
                                    If txtThreshold.Text <> "0" Or Trim(txtThreshold.Text) <> "" Then
                                        If iThreshold > lstPayees.Items.Count - 1 Then
                                            iThreshold = lstPayees.Items.Count
                                        End If
                                        
                                        For intCount = 0 To iThreshold - 1
                                            lstPayees.SetSelected(intCount, True)
                                            lblAnalysis.Visible = False
                                            lblCount.Visible = True
                                            iCount += 1
                                            lblCount.Text = iCount & _vm.SelectAllPayeesToPrint
                                            lblCount.Refresh()
                                        Next
                                        cmdSelectAll.Text = _vm.DeselectAllRecipients
                                        lblCount.Text = iCount & _vm.SelectAllPayeesToPrint
                                        lblCount.Refresh()
                                    End If
                                End If
                            Else
                                If _bList2 = True Then
                                    ' Unlike the other branches, the no-limit test here compares
                                    ' against _vm.DefaultThresholdValue rather than the literal
                                    ' "0".
                                    If txtThreshold.Text = _vm.DefaultThresholdValue Or Trim(txtThreshold.Text) = "" Then
                                        For intCount = 0 To lstPrinted.Items.Count - 1
                                            lstPrinted.SetSelected(intCount, True)
                                            lblAnalysis.Visible = False
                                            lblCount.Visible = True
                                            iCount += 1
                                            lblCount.Text = iCount & _vm.SelectAllPrintedRecipients
                                            lblCount.Refresh()
                                        Next
                                        cmdSelectAll.Text = _vm.DeselectAllRecipients
                                        lblCount.Text = iCount & _vm.SelectAllPrintedRecipients
                                        lblCount.Refresh()
                                    Else
                                        If txtThreshold.Text <> _vm.DefaultThresholdValue Or Trim(txtThreshold.Text) <> "" Then
                                            If iThreshold > lstPrinted.Items.Count - 1 Then
                                                iThreshold = lstPrinted.Items.Count
                                            End If
                                            
                                            For intCount = 0 To iThreshold - 1
                                                lstPrinted.SetSelected(intCount, True)
                                                lblAnalysis.Visible = False
                                                lblCount.Visible = True
                                                iCount += 1
                                                lblCount.Text = iCount & _vm.SelectAllPrintedRecipients
                                                lblCount.Refresh()
                                            Next
                                            cmdSelectAll.Text = _vm.DeselectAllRecipients
                                            lblCount.Text = iCount & _vm.SelectAllPrintedRecipients
                                            lblCount.Refresh()
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
                
                ' Runs whenever _bList2 is set at this point, whichever list was actually selected
                ' on this click.
                If _bList2 = True Then
                    ResetButton1094()
                End If
                
            Case _vm.DeselectAllRecipients
                ' Clears selections in both lists whichever flag is set, and leaves _bList1 and
                ' _bList2 untouched, so the next select-all targets the same list.
                lstPayees.SelectedItems.Clear()
                lstPrinted.SelectedItems.Clear()
                cmdPreview.Enabled = True
                btCallView.Enabled = True
                ' cmdPrint is switched on only when lstPrinted has entries; otherwise its state is
                ' left as it was. Preview and call-view are re-enabled every time.
                If lstPrinted.Items.Count > 0 Then
                    cmdPrint.Enabled = True
                End If
                lblAnalysis.Visible = True
                lblCount.Visible = False
                chkSecondForm.Visible = False
                cmdSelectAll.Text = _vm.SelectAllRecipients
                
        End Select
        
        
        'Display the total boxes
        DisplayPrintTotalBox()
        
        ' Done last, after every caption has been written, so the Federal edition's count text
        ' reads "employee". Replace is case-sensitive, so only lowercase "payee" is swapped.
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Federal Then
            lblCount.Text = lblCount.Text.Replace("payee", "employee")
        End If
    End Sub
    
    Private Sub cmdTestPrint_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdTestPrint.Click
        ' Only one RollOverMsg may be open at a time; a click while any instance is already shown
        ' does nothing.
        If Application.OpenForms.OfType(Of RollOverMsg).Any Then
            Return
        End If 
        
        ' The PrintTaxForms instance is used only for its TestPrintTitle text.
        Dim objRollOverVM As PrintTaxForms
        objRollOverVM = New PrintTaxForms
        Dim objfrmRollOverMsg = New RollOverMsg With {
            .Text = objRollOverVM.TestPrintTitle
        }
        ' RollOverMsg carries other message content too. Here that content and the OK button are
        ' hidden and the test-print picture is moved to the left edge, leaving Close as the only
        ' action.
        objfrmRollOverMsg.picCalvitroMsg.Visible = False
        objfrmRollOverMsg.pnlCalvitroACAmsg.Visible = False
        objfrmRollOverMsg.picTestPrint.Visible = True
        objfrmRollOverMsg.picTestPrint.Left = 2
        objfrmRollOverMsg.cmdClose.Text = "Close"
        objfrmRollOverMsg.cmdOK.Visible = False
        objfrmRollOverMsg.Size = New Size(460, 260)
        ' As an MDI child of MdiHost, its Left is measured within the host's client area.
        objfrmRollOverMsg.MdiParent = MdiHost
        objfrmRollOverMsg.Show()
        ' Set after Show so the form's start position does not replace it. Width is this form's
        ' width, so the message opens one pixel past that distance from the client area's left
        ' edge.
        objfrmRollOverMsg.Left = Width + 1
    End Sub
End Class
