' Validates the print options on a tax-form printing window and sends the selected recipients to
' the printer through the form's print routines and its per-form view models. The handler first
' builds lstSSN, a list of keys taken from the rows selected in lstPayees or lstPrinted, and may
' add fixed "99999" entries for totals or void slots. It then checks the printing, copy,
' orientation and year-format choices and lets the user pick a printer, which becomes the system
' default for the run. Each checked form option triggers its own print call, and W-3, 1094-B/C and
' 1096 also read the keys through txtRecipId and txtTrans. Afterwards it clears lists and flags
' and restores the host's default printer, and the Finally block restores it again whenever the
' printer was changed.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every Exit Sub inside the Try still runs the Finally block, so a printer chosen in the
    ''' dialog below is reset to the host default even when validation stops the print.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrint.Click
        ' This value never changes here and is passed unchanged to the W-3C, W-3, 1094-B and
        ' 1094-C print calls.
        Dim _inpacaPrintedOption As String = "PrePrinted"
        ' Stays empty unless a 1094-C page option sets it, and only the 1094-C print reads it.
        Dim _copy As String = String.Empty
        Dim _printerChanged As Boolean = False

        Try
            ' Clears any temporary PDF from an earlier preview or print before the new run starts.
            _vm.RemoveTempPdf()

            Dim returnClick As DialogResult
            ' The Calvitro dialog is shown only when every host check passes and CheckCalvitroShow
            ' agrees. It is placed at a Left offset one pixel past this form's width.
            If _currMdiHostVm.IsCalvitroAvailable = True AndAlso _currMdiHostVm.IsCalvitroSeasonEnding() = False AndAlso
                _currMdiHostVm.CheckCalvitroPopUp() AndAlso CheckCalvitroShow() Then
                Dim calvitroEncourageView = New CalvitroEncourage With {.Left = Me.Width + 1}
                returnClick = calvitroEncourageView.ShowDialog()
            End If

            Dim _cntCopy As Integer
            Dim _act As Integer
            Dim lngAns As Integer
            Dim _strRecipId, _strSSN As String
            Dim stremp As String
            Dim _strStateName, _strStateId, _strStateAbbrev, _strStateCode As String
            Dim _isW3cNeedCorrection As Boolean
            Dim _strStateCodeCorrect As String
            Dim _strStateIdCorrect As String

            ' If the dialog was never shown, returnClick keeps its default of DialogResult.None
            ' and printing goes on. Printing stops only when the Calvitro dialog itself returned
            ' OK.
            If returnClick = DialogResult.OK Then Exit Sub

            ' Ten spaces separate the SSN from the recipient id in each lstSSN key. Later code
            ' reads these keys back with StringUtil.GetLeft(…, 9) and GetRight(…, 3) and trims
            ' both parts.
            Dim SSNo As String = New String(" "c, 10)
            Dim vmPrint As PrintTaxForms = New PrintTaxForms()

            ' When print instructions is checked, the run prints instructions only. It clears the
            ' selection in whichever list is relevant, unchecks the box so the next click prints
            ' forms, and resets the select-all caption before leaving.
            If chkPrintInstructions.CheckState = CheckState.Checked Then
                If lstPayees.Items.Count = 0 And lstPrinted.Items.Count > 0 Then
                    For _act = 0 To lstPrinted.Items.Count - 1
                        lstPrinted.SetSelected(_act, False)
                    Next _act
                ElseIf (lstPrinted.Items.Count = 0 And lstPayees.Items.Count > 0) Then
                    For _act = 0 To lstPayees.Items.Count - 1
                        lstPayees.SetSelected(_act, False)
                    Next _act
                ElseIf lstPayees.Items.Count > 0 And lstPrinted.Items.Count > 0 Then
                    If _bList1 = True Then
                        For _act = 0 To lstPayees.Items.Count - 1
                            lstPayees.SetSelected(_act, False)
                        Next _act
                    ElseIf _bList2 = True Then
                        For _act = 0 To lstPrinted.Items.Count - 1
                            lstPrinted.SetSelected(_act, False)
                        Next _act
                    End If
                End If
                TaxFormInstructions()
                chkPrintInstructions.CheckState = CheckState.Unchecked
                cmdSelectAll.Text = vmPrint.SelectAllRecipients

                Exit Sub
            End If

            ' While lblMessage is shown, the click does nothing at all.
            If lblMessage.Visible = True Then Exit Sub

            ' The year checks for W-2C and W-3C apply only when a company id is entered.
            If txtCompID.Text <> "" Then
                If optW3.Checked = True And cboState.Visible = True And Trim(cboState.Text) = "" Then
                End If
                If optW2C.Checked = True And Trim(cboYearW2C.Text) = "" Then
                    MsgBox("Please select the year to print W-2C tax.", vbInformation, "Print Tax Form")
                    Exit Sub
                End If
                If optW3C.Checked = True And Trim(cboYear.Text) = "" Then
                    MsgBox("Please select the year to print W3C tax.", vbInformation, "Print Tax Form")
                    Exit Sub
                End If
            End If

            ' lstSSN is rebuilt from scratch on each click, so keys from an earlier run never
            ' carry over.
            lstSSN.Items.Clear()
            txtLink.Text = StrFormLink
            ' Only one source list is read: lstPayees when _bList1 is set, otherwise lstPrinted
            ' when _bList2 is set. If neither flag is set, lstSSN stays empty.
            If _bList1 = True Then
                For Each selectedRow As DataRowView In Me.lstPayees.SelectedItems
                    _strSSN = selectedRow.Item(0).ToString
                    ' Only the last two characters of the second column are kept as the recipient
                    ' id, trimmed.
                    _strRecipId = Trim(StringUtil.GetRight(selectedRow.Item(1).ToString, 2))
                    stremp = _strSSN & SSNo & _strRecipId
                    lstSSN.Items.Add(stremp)
                Next selectedRow

                ' In 2-up layout, one totals key is added after the selected rows. This happens
                ' only for forms other than W-2C, W-3, W-3C, 1096 and the ACA 1094/1095 forms, and
                ' only when chkTotal is checked.
                If opt2Up.Checked = True And optW2C.Checked = False And optW3.Checked = False And optW3C.Checked = False _
                                        And opt1096.CheckState = CheckState.Unchecked And opt1095B.Checked = False _
                                        And opt1095C.Checked = False And opt1094B.Checked = False And opt1094C.Checked = False Then
                    If chkTotal.CheckState = CheckState.Checked Then
                        lstSSN.Items.Add("99999" & SSNo & vmPrint.ValueOfTransIdForTotals)
                    End If
                End If
                ' In 3-up layout (not W-2), the key count decides the extra keys. Counts of 1 or 4
                ' get a void key plus a totals key. Counts of 2, 3, 5 or 6 get a totals key only.
                ' For example, 1 becomes 3, 2 becomes 3, 4 becomes 6 and 5 becomes 6. A count of 0
                ' matches no branch, so nothing is added.
                If opt3Up.Checked = True AndAlso optW2.Checked = False Then
                    _intTotal = lstSSN.Items.Count 'Total/Void
                    If chkTotal.CheckState = CheckState.Checked Then
                        ' Worked example: _intTotal = 7 gives 7 Mod 3 = 1, so void and totals are
                        ' added and the list reaches 9. _intTotal = 8 gives remainder 2, so only
                        ' totals are added and the list also reaches 9.
                        If (_intTotal > 3 AndAlso _intTotal Mod 3 = 1) OrElse _intTotal = 1 Then
                            lstSSN.Items.Add("99999" & SSNo & vmPrint.ValueOfTransIdForVoid)
                            lstSSN.Items.Add("99999" & SSNo & vmPrint.ValueOfTransIdForTotals)
                        ElseIf _intTotal >= 3 AndAlso _intTotal Mod 3 = 0 Then
                            lstSSN.Items.Add("99999" & SSNo & vmPrint.ValueOfTransIdForTotals)
                        ElseIf _intTotal = 2 OrElse (_intTotal > 3 AndAlso _intTotal Mod 3 = 2) Then
                            lstSSN.Items.Add("99999" & SSNo & vmPrint.ValueOfTransIdForTotals)

                        End If
                    End If
                End If

            ElseIf _bList2 = True Then
                ' Same key building as the lstPayees branch, applied to rows already printed.
                For Each selectedRow As DataRowView In Me.lstPrinted.SelectedItems
                    _strSSN = selectedRow.Item(0).ToString
                    _strRecipId = Trim(StringUtil.GetRight(selectedRow.Item(1).ToString, 2))

                    stremp = _strSSN & SSNo & _strRecipId
                    lstSSN.Items.Add(stremp)
                Next selectedRow

                ' Same 2-up totals rule as above, applied to the printed list.
                If opt2Up.Checked = True And optW2C.Checked = False And optW3.Checked = False And optW3C.Checked = False _
                                        And opt1096.CheckState = CheckState.Unchecked And opt1095B.Checked = False _
                                        And opt1095C.Checked = False And opt1094B.Checked = False And opt1094C.Checked = False Then
                    If chkTotal.CheckState = CheckState.Checked Then
                        lstSSN.Items.Add("99999" & SSNo & vmPrint.ValueOfTransIdForTotals)
                    End If
                End If
                ' Same 3-up void/totals padding as above, applied to the printed list.
                If opt3Up.Checked = True AndAlso optW2.Checked = False Then
                    _intTotal = lstSSN.Items.Count 'Total/Void
                    If chkTotal.CheckState = CheckState.Checked Then
                        If (_intTotal > 3 AndAlso _intTotal Mod 3 = 1) OrElse _intTotal = 1 Then
                            lstSSN.Items.Add("99999" & SSNo & vmPrint.ValueOfTransIdForVoid)
                            lstSSN.Items.Add("99999" & SSNo & vmPrint.ValueOfTransIdForTotals)
                        ElseIf _intTotal >= 3 AndAlso _intTotal Mod 3 = 0 Then
                            lstSSN.Items.Add("99999" & SSNo & vmPrint.ValueOfTransIdForTotals)
                        ElseIf _intTotal = 2 OrElse (_intTotal > 3 AndAlso _intTotal Mod 3 = 2) Then
                            lstSSN.Items.Add("99999" & SSNo & vmPrint.ValueOfTransIdForTotals)
                        End If

                    End If
                End If
            End If

            ' A recipient selection is required for every form except the W-3, W-3C, 1094-B,
            ' 1094-C and 1096 summary forms.
            If optW3.Checked = False And optW3C.Checked = False And opt1094B.Checked = False And opt1094C.Checked = False And
                opt1096.CheckState = CheckState.Unchecked Then
                ' A list that holds one key while chkTotal is checked is rejected as empty. For
                ' example, in 2-up with nothing selected, the only key is the added totals line,
                ' so the count is 1 and the run stops. The message wording depends on whether the
                ' window title contains "ACA".
                If lstSSN.Items.Count = 0 Or (lstSSN.Items.Count = 1 AndAlso chkTotal.CheckState = CheckState.Checked) Then
                    If Me.Text.Contains("ACA") Then
                        MsgBox(vmPrint.HasToSelectAcaEmployeesToPrint, MsgBoxStyle.Information, "Print Tax Form")
                    Else
                        MsgBox(vmPrint.HasToSelectRecipientsToPrint, MsgBoxStyle.Information, "Print Tax Form")
                    End If
                    Exit Sub
                End If
            End If
            ' The twip offset is computed before the print routines that later read txtTwipUpDown1
            ' and txtTwipLeftRight.
            CalculateTwip()
            ' Either pre-printed or laser output must be chosen before anything else is checked.
            If optPreprinted.Checked = False And optLaser.Checked = False Then
                MsgBox(_vm.PrintingOption, MsgBoxStyle.Information, "Tax Form Printing")
                Exit Sub
            Else
                'Pre-check
                If opt1095B.Checked = True Or opt1095C.Checked = True Or opt1094B.Checked = True Or opt1094C.Checked = True Then
                    If optA.Checked Then
                        chkA.CheckState = CheckState.Checked : chkB.CheckState = CheckState.Unchecked : chkC.CheckState = CheckState.Unchecked
                    End If
                    If optB.Checked Then
                        chkA.CheckState = CheckState.Unchecked : chkB.CheckState = CheckState.Checked : chkC.CheckState = CheckState.Unchecked
                    End If
                    If optC.Checked Then
                        chkA.CheckState = CheckState.Unchecked : chkB.CheckState = CheckState.Unchecked : chkC.CheckState = CheckState.Checked
                    End If

                End If
            End If
            ' At least one copy checkbox (A, B, C, D, 1, 2 or B2) must be checked.
            If chkA.CheckState = CheckState.Unchecked And chkB.CheckState = CheckState.Unchecked And chkC.CheckState = CheckState.Unchecked And chkD.CheckState = CheckState.Unchecked And chk1.CheckState = CheckState.Unchecked And chk2.CheckState = CheckState.Unchecked And chkB2.CheckState = CheckState.Unchecked Then
                MsgBox("Please select Copy option to print.", MsgBoxStyle.Information, "Tax Form Printing")
                Exit Sub
            End If

            ' 1095-B/C copies B or C need a portrait or landscape choice. Copy A alone does not.
            If (opt1095B.Checked = True Or opt1095C.Checked = True) Then
                If chkB.CheckState = CheckState.Checked Or chkC.CheckState = CheckState.Checked Then
                    If optPortrait.Checked = False And optLandscape.Checked = False Then
                        MsgBox(_vm.ACAPrintOrientation, MsgBoxStyle.Information, "Tax Form Printing")
                        Exit Sub
                    End If
                End If
            End If
            ' For continuous forms, a 2- or 4-digit year format must be chosen.
            ' PrintTaxForms.IsSameCalendarYear then decides whether to go on, and a False result
            ' ends the run with no message here.
            If PrintTaxForms.ContinuousForm = True Then
                If opt2digit.Checked = False And opt4digit.Checked = False Then
                    MsgBox(_vm.CalendarYearFormatSelectToPrint, MsgBoxStyle.Information, "Tax Form Printing")
                    Exit Sub
                Else
                    If opt2digit.Checked = True Or opt4digit.Checked = True Then
                        If PrintTaxForms.IsSameCalendarYear() = False Then Exit Sub
                    End If

                End If
            End If

            ' Cancelling the printer dialog ends the run. A non-default printer is made the system
            ' default, presumably so the print routines, which take no printer argument, use it.
            ' _printerChanged lets Finally put the old default back.
            Dim prndlg As PrintDialog = New PrintDialog()
            If prndlg.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If prndlg.PrinterSettings.IsDefaultPrinter = False Then
                    SetDefaultPrinter(prndlg.PrinterSettings.PrinterName)
                    _printerChanged = True
                End If
            Else
                Exit Sub
            End If

            ' From here, every checked form option runs its own print call in turn. Later checks
            ' can still exit after earlier forms have printed.
            If optW2.Checked = True Then
                PrintForm2Up("Print", "")
            End If
            If optW2C.Checked = True Then
                PrintFormW2C("Print")
            End If

            ' W-3C: with a year chosen, the state codes and ids are looked up by matching each
            ' row's Id in PrintTaxW3C.DtTaxStates against the combo's SelectedValue. All four
            ' values stay empty when the state text is one character or less. The W-3C is printed
            ' whether or not a year is set.
            If optW3C.Checked = True Then
                If cboYear.Text <> "" Then
                    If cboState3C.Text.ToString <> "X" Then
                        MsgBox("You are viewing/printing " & cboState3C.Text.ToString & " state of W-3C.", MsgBoxStyle.ApplicationModal, "W-3C")
                    End If
                    _strStateCodeCorrect = ""
                    _strStateIdCorrect = ""
                    _strStateCode = ""
                    _strStateId = ""
                    If Len(cboState3C.Text) > 1 Then
                        ' When more than one row matches, the last match wins, since the loop does
                        ' not stop early.
                        For Each dr As DataRow In PrintTaxW3C.DtTaxStates.Rows
                            If dr("Id") = cboState3C.SelectedValue Then
                                _strStateCodeCorrect = dr("StateCodeCorrect").ToString
                                _strStateIdCorrect = dr("StateIdCorrect").ToString
                                _strStateCode = dr("StateCode").ToString
                                _strStateId = dr("StateId").ToString
                            End If
                        Next

                    End If
                    _vmw3C.PrepareW3CByFilerByState(txtCompID.Text, _strStateCodeCorrect, _strStateIdCorrect, _strStateCode, _strStateId, cboYear.Text)
                End If
                _vmw3C.PrintW3C("Print", "A", txtTwipUpDown1.Text, txtTwipLeftRight.Text, _inpacaPrintedOption)

                ' Copy A and pre-printed are re-selected after the W-3C, leaving the window in
                ' that state for the next run.
                chkA.CheckState = CheckState.Checked
                optPreprinted.Checked = True
            End If
            ' W-3: with no selection from the printed list, the W-3 is prepared from the filer and
            ' state as a whole.
            If optW3.Checked = True Then
                If _bList2 = False Or (_bList2 = True AndAlso lstSSN.Items.Count < 1) Then
                    _vmw3.PrepareW3ByFilerByState(txtCompID.Text, cboState.Text, txtStateId.Text)
                End If
                If _bList2 = True And lstSSN.Items.Count > 0 Then
                    ' With printed-list keys, a Yes answer marks all W-2s unfinished and then
                    ' marks only the listed keys finished. It prepares the W-3 from that subset
                    ' and then marks all W-2s finished again. A No answer clears the list and
                    ' prepares from all W-2s. Cancel clears the list and ends the run.
                    lngAns = MsgBox(PrintTaxForms.ListEmployeesToView(lstSSN.Items.Count, "print"), MsgBoxStyle.Question + MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore, "Print Tax Form")
                    If lngAns = vbYes Then
                        _vmw3.RevertW2ToUnFinished()
                        _act = 0
                        Do While (_act <> lstSSN.Items.Count)
                            ' txtRecipId and txtTrans serve only as holders for the split key
                            ' parts passed to the view model.
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(_act).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(_act).ToString, 3))
                            _vmw3.ConvertListOfFinishedW2(txtRecipId.Text, txtTrans.Text)
                            _act = _act + 1
                        Loop
                        _vmw3.PrepareW3ByFilerByState(txtCompID.Text, cboState.Text, txtStateId.Text)
                        _vmw3.ConvertAllW2ToFinished()
                    ElseIf lngAns = vbNo Then
                        lstSSN.Items.Clear()
                        _vmw3.PrepareW3ByFilerByState(txtCompID.Text, cboState.Text, txtStateId.Text)
                    ElseIf lngAns = vbCancel Then
                        lstSSN.Items.Clear()
                        Exit Sub
                    End If
                End If
                _vmw3.PrintW3("Print", "A", txtTwipUpDown1.Text, txtTwipLeftRight.Text, _inpacaPrintedOption)
                chkA.CheckState = CheckState.Checked
                optPreprinted.Checked = True
            End If
            If opt1095B.Checked = True Then
                PrintAca("Print")
            End If
            If opt1095C.Checked = True Then
                PrintAca("Print")
            End If
            If opt1094B.Checked = True Then
                ' 1094-B prints only pre-printed with copy A and needs at least one selected key.
                If optPreprinted.Checked = False Or chkA.CheckState = CheckState.Unchecked Then
                    MsgBox("Please select Printing and Copy options to print 1094-B.", MsgBoxStyle.Information, "Print Tax Form")
                    Exit Sub
                End If
                If lstSSN.Items.Count = 0 Then
                    MsgBox("Please select policy holder(s) to print their 1094-B.", MsgBoxStyle.Information, "Print Tax Form")
                    Exit Sub
                End If
                ' An uncorrected 1094-B asks for confirmation only when the keys came from
                ' lstPayees. A corrected one prints after an information message, using the key
                ' count.
                If chkCorrected.CheckState = CheckState.Unchecked Then
                    If _bList1 = True And lstSSN.Items.Count > 0 Then
                        lngAns = MsgBox(PrintTaxForms.List1095BToView(lstSSN.Items.Count, "print"), MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Print Tax Form")
                        If lngAns = vbYes Then
                            _vm1094B.Prepare1094B(txtCompID.Text, lstSSN.Items.Count)
                            _vm1094B.Print1094B("Print", "A", txtTwipUpDown1.Text, txtTwipLeftRight.Text, _inpacaPrintedOption)
                        ElseIf lngAns = vbNo Then
                            lstSSN.Items.Clear()
                            Exit Sub
                        End If
                    End If
                ElseIf chkCorrected.CheckState = CheckState.Checked And lstSSN.Items.Count > 0 Then
                    MsgBox("You are about to print 1094-B tax correction.", MsgBoxStyle.Information, "Print Tax Form")
                    _vm1094B.Prepare1094B(txtCompID.Text, lstSSN.Items.Count)
                    _vm1094B.Print1094B("Print", "A", txtTwipUpDown1.Text, txtTwipLeftRight.Text, _inpacaPrintedOption)
                ElseIf chkCorrected.CheckState = CheckState.Checked And lstSSN.Items.Count = 0 Then
                    MsgBox("Please select policy holder(s) to print their 1094-B correction.", MsgBoxStyle.Information, "Print Tax Form")
                    Exit Sub
                End If
                ' Each listed key is marked as printed for 1094-B once the print branch has run.
                For _cntCopy = 0 To lstSSN.Items.Count - 1
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(_cntCopy).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(_cntCopy).ToString, 3))
                    _vm1094B.SetPrinted1094B(txtRecipId.Text, txtTrans.Text)
                Next
            End If
            If opt1094C.Checked = True Then
                ' 1094-C has the same pre-printed and copy-A rule. An empty selection is allowed
                ' only for a corrected form.
                If optPreprinted.Checked = False Or chkA.CheckState = CheckState.Unchecked Then
                    MsgBox("Please select Printing and Copy options to print 1094-C.", MsgBoxStyle.Information, "Print Tax Form")
                    Exit Sub
                End If
                If lstSSN.Items.Count = 0 AndAlso chkCorrected.CheckState = CheckState.Unchecked Then
                    MsgBox("Please select employee(s) to print their 1094-C.", MsgBoxStyle.Information, "Print Tax Form")
                    Exit Sub
                End If
                Dim Continue1094C As Boolean
                ' Page 1 needs a confirmation dialog, and its MsgResult decides whether any 1094-C
                ' work happens. Pages 2 and 3 go on at once.
                If optPage1.Checked Then
                    Dim print1094Cmsg = New Print1094Cmsg(_currMdiHostVm, Nothing) With {.RecipId = txtCompID.Text}
                    print1094Cmsg.ShowDialog()
                    Continue1094C = print1094Cmsg.MsgResult
                Else
                    Continue1094C = True
                End If
                If Continue1094C Then
                    ' The chosen page name is passed to Print1094C as the copy argument.
                    If optPage1.Checked Then _copy = "Page 1"
                    If optPage2.Checked Then _copy = "Page 2"
                    If optPage3.Checked Then _copy = "Page 3"

                    ' An uncorrected 1094-C prints only after a Yes to the recipient-count prompt.
                    ' A No clears the list and ends the run. The corrected form prints after an
                    ' information message, even with no keys, and the third argument to
                    ' Prepare1094C tells the two apart.
                    If chkCorrected.CheckState = CheckState.Unchecked Then
                        If lstSSN.Items.Count > 0 Then
                            lngAns = MsgBox(PrintTaxForms.List1095CToView(lstSSN.Items.Count, "print"), MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Print Tax Form")
                            If lngAns = vbYes Then
                                _vm1094C.Prepare1094C(txtCompID.Text, lstSSN.Items.Count, False)
                                _vm1094C.Print1094C("Print", txtTwipUpDown1.Text, txtTwipLeftRight.Text, _inpacaPrintedOption, _copy)
                            ElseIf lngAns = vbNo Then
                                lstSSN.Items.Clear()
                                Exit Sub
                            End If
                        End If
                    ElseIf chkCorrected.CheckState = CheckState.Checked Then
                        MsgBox("You are about to print 1094-C tax correction.", MsgBoxStyle.Information, "Print Tax Form")
                        _vm1094C.Prepare1094C(txtCompID.Text, lstSSN.Items.Count, True)
                        _vm1094C.Print1094C("Print", txtTwipUpDown1.Text, txtTwipLeftRight.Text, _inpacaPrintedOption, _copy)
                    End If
                    ' Every listed key is then marked printed for 1094-C, so nothing is marked
                    ' when the list is empty.
                    For _cntCopy = 0 To lstSSN.Items.Count - 1
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(_cntCopy).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(_cntCopy).ToString, 3))
                        _vm1094C.SetPrinted1094C(txtRecipId.Text, txtTrans.Text)
                    Next
                End If
            End If
            ' Each remaining form goes to either the 2-up or the 3-up print routine. All of them
            ' are skipped when 1096 is checked, because the 1096 summary is then printed instead.
            If optW2G.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                PrintForm2Up("Print", "")
            End If
            If opt99A.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                PrintForm3Up("Print")
            End If
            If opt99B.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                PrintForm2Up("Print", "")
            End If
            If opt99C.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                PrintForm3Up("Print")
            End If
            If opt99DIV.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                PrintForm2Up("Print", "")
            End If
            If opt99G.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                PrintForm3Up("Print")
            End If
            If opt99INT.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                PrintForm2Up("Print", "")
            End If
            If opt99MISC.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                PrintForm2Up("Print", "")
            End If
            If opt99NEC.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                PrintForm3Up("Print")
            End If
            If opt99PATR.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                PrintForm3Up("Print")
            End If
            If opt99R.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                PrintForm2Up("Print", "")
            End If
            If opt99S.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                PrintForm3Up("Print")
            End If

            If opt98.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                PrintForm2Up("Print", "")
            End If
            If opt98E.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                PrintForm3Up("Print")
            End If
            If opt98T.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                PrintForm3Up("Print")
            End If
            If opt5498.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
                PrintForm2Up("Print", "")
            End If


            ' 1096: IsCorrection is 1 for a corrected summary and 0 otherwise, and it goes into
            ' every Prepare1096ByMethod call below.
            If opt1096.CheckState = CheckState.Checked Then
                Dim IsCorrection As Integer = 0
                If chkCorrected.CheckState = CheckState.Checked Then

                    IsCorrection = 1
                    MsgBox("You are about to print 1096 tax form correction.", MsgBoxStyle.Information, "Print Tax Form")
                ElseIf (chkCorrected.CheckState = CheckState.Checked And lstSSN.Items.Count = 0) Then
                    MsgBox("Please select payee(s) to print their 1096 correction.", MsgBoxStyle.Information, "Print Tax Form")
                End If

                ' With no printed-list keys, the 1096 is prepared from all forms in _taxFormTable
                ' using the filing method from GetFillingMethod.
                If _bList2 = False Or (_bList2 = True And lstSSN.Items.Count < 1) Then
                    lstSSN.Items.Clear()

                    _vm1096.Prepare1096ByMethod(txtCompID.Text, _taxFormTable, GetFillingMethod, IsCorrection)
                End If
                If _bList2 = True And lstSSN.Items.Count > 0 Then
                    ' With printed-list keys, a Yes answer reverts the forms to unfinished, marks
                    ' only the listed keys finished, prepares the 1096 and then marks all forms
                    ' finished. A No answer clears the list and prepares from all forms. Cancel
                    ' clears the list and ends the run.
                    lngAns = MsgBox(PrintTaxForms.ListRecipientsToView(lstSSN.Items.Count, "print"), MsgBoxStyle.Question + MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore, "Print Tax Form")
                    If lngAns = vbYes Then
                        _vm1096.RevertTaxFormToUnFinished(_taxFormTable)
                        _act = 0
                        Do While (_act <> lstSSN.Items.Count)
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(_act).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(_act).ToString, 3))
                            _vm1096.ConvertListOfFinishedTaxForm(_taxFormTable, txtRecipId.Text, txtTrans.Text)
                            _act = _act + 1
                        Loop
                        _vm1096.Prepare1096ByMethod(txtCompID.Text, _taxFormTable, GetFillingMethod, IsCorrection)
                        _vm1096.ConvertAllToFinished(_taxFormTable)
                    ElseIf lngAns = vbNo Then

                        lstSSN.Items.Clear()

                        _vm1096.Prepare1096ByMethod(txtCompID.Text, _taxFormTable, GetFillingMethod, IsCorrection)

                    ElseIf lngAns = vbCancel Then
                        lstSSN.Items.Clear()
                        Exit Sub
                    End If
                End If
                ' As with W-3 and W-3C, copy A and pre-printed are re-selected after the 1096
                ' prints.
                _vm1096.Print1096("Print", txtTwipUpDown1.Text, txtTwipLeftRight.Text)
                chkA.CheckState = CheckState.Checked
                optPreprinted.Checked = True
            End If
            ' After a completed run, the second-form option is hidden, the selection lists and
            ' 1094 buttons are reset and the scratch fields are cleared. PrintTaxForms.PrintIndex
            ' goes back to 0 so the next run starts fresh.
            chkSecondForm.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkSecondForm.Visible = False
            cmdSelectAll.Text = vmPrint.SelectAllRecipients
            ResetListboxes()
            ResetButton1094()
            ResetListboxes()

            txtRecipId.Text = ""
            txtTrans.Text = ""
            lstSSN.Items.Clear()
            lstTemp.Items.Clear()
            PrintTaxForms.PrintIndex = 0

            ' Restores the host's default printer on the normal path. Finally does it again only
            ' when this run changed the printer.
            SetDefaultPrinter(_currMdiHostVm.DefaultPrinter)

        Catch ex As Exception
            ' An exception whose message mentions "RPC server" gets a printer-check message. Every
            ' other exception shows its own text. In both cases Finally still restores the
            ' printer.
            If ex.Message.Contains("RPC server") Then
                MsgBox("There is error in the selected printer.  Please check your printer and try to print again.", MsgBoxStyle.Information, "Printer")
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Printing Issue")
                Exit Sub
            End If
        Finally
            If _printerChanged Then
                SetDefaultPrinter(_currMdiHostVm.DefaultPrinter)
            End If
        End Try
    End Sub
End Class
