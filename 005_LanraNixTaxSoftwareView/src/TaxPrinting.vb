' Drives the option controls of a tax form printing dialog. Each form-type handler resets the
' other form families, sets which layouts, copies and paper types are offered, stores the chosen
' form code in StrFormLink, and then calls the payer and totals refresh directly. The two
' recipient list handlers recount the selection into _intCount and use _bList1 and _bList2 to mark
' which list that count belongs to. The layout handlers set PrintTaxForms.AdditionPrinting, and
' the extended printing frame is shown or hidden to match it. Handlers call one another and change
' each other's controls, so the order of steps inside each handler matters.
#Region "Imports"

Imports LanraNix.Common
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports DevExpress.XtraReports.UI

#End Region

Partial Friend Class TaxPrint
   Inherits Form

#Region "Methods"

   ''' <summary>
   ''' Limits layout choices for 1099-family forms. The 2-up layout is offered only when the MISC
   ''' radio is checked, and in that case 3-up is disabled. The 4-up layouts and both year frames
   ''' are turned off in every case. When MISC is not checked, opt3Up keeps whatever enabled state
   ''' it already had.
   ''' </summary>
   Private Sub Frm1099Format()

      If opt99MISC.Checked Then
         opt2Up.Enabled = True
         opt3Up.Enabled = False
      Else
         opt2Up.Enabled = False
      End If

      opt4Horiz.Enabled = False
      opt4Vert.Enabled = False
      fraYear.Visible = False
      fraYearW2C.Visible = False

   End Sub

   ''' <summary>
   ''' Re-enables the 2-up layout and both 4-up layouts. The 3-up layout keeps its current state.
   ''' </summary>
   Private Sub FrmW2Format()
      opt2Up.Enabled = True
      opt4Horiz.Enabled = True
      opt4Vert.Enabled = True
   End Sub

   ''' <summary>
   ''' Checks the radio whose code matches StrFormLink. A code with no test here, such as W2 or a
   ''' 1094/1095 code, leaves every radio unchanged. Checking a radio that was unchecked raises its
   ''' CheckedChanged event.
   ''' </summary>
   Private Sub SelectLink()

      If StrFormLink = "W2G" Then optW2G.Checked = True
      If StrFormLink = "1099A" Then opt99A.Checked = True
      If StrFormLink = "1099B" Then opt99B.Checked = True
      If StrFormLink = "1099C" Then opt99C.Checked = True
      If StrFormLink = "1099DIV" Then opt99DIV.Checked = True
      If StrFormLink = "1099G" Then opt99G.Checked = True
      If StrFormLink = "1099INT" Then opt99INT.Checked = True
      If StrFormLink = "1099MISC" Then opt99MISC.Checked = True
      If StrFormLink = "1099NEC" Then opt99NEC.Checked = True
      If StrFormLink = "1099PATR" Then opt99PATR.Checked = True
      If StrFormLink = "1099R" Then opt99R.Checked = True
      If StrFormLink = "1099S" Then opt99S.Checked = True
      If StrFormLink = "1098" Then opt98.Checked = True
      If StrFormLink = "1098E" Then opt98E.Checked = True
      If StrFormLink = "1098T" Then opt98T.Checked = True

      If StrFormLink = "5498" Then opt5498.Checked = True

   End Sub

#End Region

#Region "Events"

   ''' <summary>
   ''' Recounts every selected unprinted recipient from scratch on each change. It then marks the
   ''' unprinted list as active and updates the count label and the select-all button text.
   ''' </summary>
   Private Sub lstPayees_SelectedIndexChanged(eventSender As Object, eventArgs As EventArgs) Handles lstPayees.SelectedIndexChanged
      Dim intIterator As Integer
      Dim strCount As String
      ' The flags are set before the count, so the unprinted list is marked active even when
      ' nothing is selected.
      _bList1 = True
      _bList2 = False
      _intCount = 0
      For intIterator = 0 To lstPayees.Items.Count - 1
         If CBool(lstPayees.GetSelected(CInt(intIterator))) = True Then
            lblAnalysis.Visible = False
            lblCount.Visible = True
            _intCount = _intCount + 1
         End If
      Next intIterator
      ' The count is placed before a view-model text: with 3 items selected, the label reads "3"
      ' followed by SelectPayeesToPrint.
      strCount = CStr(_intCount) & _vm.SelectPayeesToPrint
      lblCount.Text = strCount
      If _intCount > 0 Then
         _bList1 = True
         _bList2 = False
      End If
      ' With a partial selection, for example 2 of 5, neither branch runs, so the select-all
      ' button keeps its previous caption.
      If _intCount = 0 Then
         lblAnalysis.Visible = True
         lblCount.Visible = False
         cmdSelectAll.Text = _vm.SelectAllRecipients
      ElseIf _intCount = lstPayees.Items.Count Then
         lblAnalysis.Visible = False
         lblCount.Visible = True
         cmdSelectAll.Text = _vm.DeselectAllRecipients
      End If
      DisplayPrintTotalBox()
      ' The download button is disabled for the summary forms (1094-B, 1094-C, W-3 and a checked
      ' 1096). If 1096 is in the indeterminate state, neither branch matches and the button keeps
      ' its current state.
      If _
         opt1094B.Checked OrElse opt1094C.Checked OrElse optW3.Checked OrElse opt1096.CheckState = CheckState.Checked Then
         cmdDown.Enabled = False
      ElseIf _
         opt1094B.Checked = False AndAlso opt1094C.Checked = False AndAlso optW3.Checked = False AndAlso _
         opt1096.CheckState = CheckState.Unchecked Then
         cmdDown.Enabled = True
      End If
      DisplayExtendPrinting()
      ResetButton1094()
      ' For the 2290 edition the label wording is changed by replacing the lowercase word "payee".
      ' The replace is case-sensitive, so "Payee" with a capital letter is left alone.
      If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Tax2290 Then
         Dim strText As String
         strText = lblCount.Text
         strText = strText.Replace("payee", "employee")
         lblCount.Text = strText
      End If
   End Sub

   ''' <summary>
   ''' Handles a change of selection in the already-printed list. It counts the selected printed
   ''' recipients and marks the printed list as active.
   ''' </summary>
   Private Sub lstPrinted_SelectedIndexChanged(eventSender As Object, eventArgs As EventArgs) Handles lstPrinted.SelectedIndexChanged
      Dim intIterator As Integer
      Dim strCount As String
      _bList1 = False
      _bList2 = True
      _intCount = 0
      ' Clears the unprinted list first, so only one list contributes to the count. Clearing a
      ' selected item can re-enter lstPayees_SelectedIndexChanged, which sets the flags back to
      ' the unprinted list; the check on _intCount below sets them again when printed items are
      ' selected.
      For intIterator = 0 To lstPayees.Items.Count - 1
         lstPayees.SetSelected(CInt(intIterator), False)
      Next intIterator
      For intIterator = 0 To lstPrinted.Items.Count - 1
         If CBool(lstPrinted.GetSelected(CInt(intIterator))) = True Then
            lblAnalysis.Visible = False
            lblCount.Visible = True
            _intCount = _intCount + 1
         End If
      Next intIterator
      ' The printed count uses its own view-model suffix, SelectAllPrintedRecipients, instead of
      ' the unprinted one.
      strCount = CStr(_intCount) & _vm.SelectAllPrintedRecipients
      lblCount.Text = strCount
      If _intCount > 0 Then
         _bList1 = False
         _bList2 = True
      End If
      If _intCount = 0 Then
         lblAnalysis.Visible = True
         lblCount.Visible = False
         cmdSelectAll.Text = _vm.SelectAllRecipients
      ElseIf _intCount = lstPrinted.Items.Count Then
         lblAnalysis.Visible = False
         lblCount.Visible = True
         cmdSelectAll.Text = _vm.DeselectAllRecipients
      End If
      DisplayPrintTotalBox()
      ResetButton1094()
      DisplayExtendPrinting()
      If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Tax2290 Then
         Dim strText As String
         strText = lblCount.Text
         strText = strText.Replace("payee", "employee")
         lblCount.Text = strText
      End If
   End Sub

   ''' <summary>
   ''' eventSender is typed Object, so reading .Checked is a late-bound call resolved at run time.
   ''' The setup runs only when the control becomes checked.
   ''' </summary>
   Private Sub opt1094B_CheckedChanged(eventSender As Object, eventArgs As EventArgs) _
      Handles opt1094B.CheckedChanged
      If eventSender.Checked Then ' THIS CONTROL CAN BE CHECKED AND UNCHECKED. 
         cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.F1094)
         'RESET FOR 1094 - SEQUENCING OF EVENTS IN RETRIEVING DATA IS IMPORTANT/
         Off1099()
         OffW2()
         LineUpDown1095()
         ColumnLeftRight1095()
         opt1096.CheckState = CheckState.Unchecked
         opt2Up.Checked = False
         opt2Up.Enabled = False
         opt3Up.Enabled = False
         opt4Horiz.Enabled = False
         opt4Vert.Enabled = False
         CopySelectionForAca(True)
         BonusMisc(False)
         EnabledCopies(False)
         TruncateSsn(False)
         fraPrinting.Enabled = True
         optPreprinted.Enabled = True
         ' 1094-B allows only preprinted paper, so laser is both disabled and cleared.
         optPreprinted.Checked = True
         optLaser.Enabled = False
         optLaser.Checked = False
         chkA.Enabled = True
         optA.Enabled = True
         optA.Checked = True
         chkA.CheckState = CheckState.Checked
         ' Setting Checked to the value it already has raises no further CheckedChanged event, so
         ' this line does not re-enter the handler.
         opt1094B.Checked = True
         DiplayRecipientList(True)
         lbSort.Visible = True
         cboSort.Visible = False
         ' StrFormLink is assigned before cboPayer_SelectedValueChanged is called directly, so the
         ' payer refresh runs with the 1094B code already in place.
         StrFormLink = "1094B"
         chkCalvitro.CheckState = CheckState.Unchecked
         cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
         DisplayPrintTotalBox()
         EnableAlignment(True)
         fraFormat.Enabled = False
         fra96Info.Visible = False
         fraYear.Visible = False
         fraYearW2C.Visible = False
         ' The copy frame is made taller (165) for the ACA forms. The 5498 handler and the 1094-C
         ' uncheck branch set it back to 145.
         fraCopy.Height = 165
         FormatAca(False)
         ' Calls the copy A handler directly, passing this form's sender and arguments, rather
         ' than relying on optA to raise it.
         optA_CheckedChanged(eventSender, eventArgs)
         fraOrientation.Visible = True
         chkContinuation.Visible = False
         fraPage1094C.Visible = False
         chkSecondForm.Visible = False
      End If
   End Sub

   ''' <summary>
   ''' Uses the same reset sequence as 1094-B, with four differences. The copy A checkbox is cleared
   ''' instead of checked. The copy frame is also widened to 200. Copies B and C are disabled. The
   ''' 1094-C page frame is shown.
   ''' </summary>
   Private Sub opt1094C_CheckedChanged(eventSender As Object, eventArgs As EventArgs) _
      Handles opt1094C.CheckedChanged
      If eventSender.Checked Then ' THIS CONTROL CAN BE CHECKED AND UNCHECKED. 
         cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.F1094C)
         'RESET FOR 1094 - SEQUENCING OF EVENTS IN RETRIEVING DATA IS IMPORTANT/
         Off1099()
         OffW2()
         LineUpDown1095()
         ColumnLeftRight1095()
         opt1096.CheckState = CheckState.Unchecked
         opt2Up.Checked = False
         opt2Up.Enabled = False
         opt3Up.Enabled = False
         opt4Horiz.Enabled = False
         opt4Vert.Enabled = False
         CopySelectionForAca(True)
         BonusMisc(False)
         EnabledCopies(False)
         TruncateSsn(False)
         fraPrinting.Enabled = True
         optPreprinted.Enabled = True
         optPreprinted.Checked = True
         optLaser.Enabled = False
         optLaser.Checked = False
         chkA.CheckState = CheckState.Unchecked
         opt1094C.Checked = True
         DiplayRecipientList(True)
         lbSort.Visible = True
         cboSort.Visible = False
         StrFormLink = "1094C"
         chkCalvitro.CheckState = CheckState.Unchecked
         cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
         chkSecondForm.Visible = False
         DisplayPrintTotalBox()
         EnableAlignment(True)
         fraFormat.Enabled = False
         fra96Info.Visible = False
         fraYear.Visible = False
         fraYearW2C.Visible = False
         fraCopy.Width = 200
         fraCopy.Height = 165
         BasicCopies()
         optA.Checked = True
         optB.Enabled = False
         optC.Enabled = False
         optA_CheckedChanged(eventSender, eventArgs)
         chkContinuation.Visible = False
         fraPage1094C.Visible = True
      Else
         ' When 1094-C is unchecked, the copy frame shrinks back to 145; the 1094-B handler has no
         ' such branch.
         fraCopy.Height = 145
      End If
   End Sub

   ''' <summary>
   ''' Sets up 1095-B. Unlike the 1094 handlers, it resets the form flags first and turns SSN
   ''' truncation on. It offers laser as well as preprinted paper, with neither chosen. It disables
   ''' the 1096 option entirely and disables copy D.
   ''' </summary>
   Private Sub opt1095B_CheckedChanged(eventSender As Object, eventArgs As EventArgs) _
      Handles opt1095B.CheckedChanged
      If eventSender.Checked Then
         ResetTaxBoolean()
         cboState.Visible = False
         fraYearW2C.Visible = False
         BonusMisc(False)
         TruncateSsn(True)
         Off1099()
         OffW2()
         LineUpDown1095()
         ColumnLeftRight1095()
         EnabledCopies(True)
         opt2Up.Checked = False
         opt2Up.Enabled = False
         opt3Up.Enabled = False
         opt4Horiz.Enabled = False
         opt4Vert.Enabled = False
         opt1096.CheckState = CheckState.Unchecked
         opt1096.Enabled = False
         opt1095B.Checked = True
         optPreprinted.Enabled = True
         optPreprinted.Checked = False
         optLaser.Enabled = True
         optLaser.Checked = False
         StrFormLink = "1095B"
         chkCalvitro.CheckState = CheckState.Unchecked
         UnchkCopies()
         chkD.Enabled = False
         optD.Enabled = False
         chkA.CheckState = CheckState.Unchecked
         CopySelectionForAca(True)
         cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
         chkSecondForm.Visible = False
         fraFormat.Enabled = False
         fraYear.Visible = False
         fra96Info.Visible = False
         fraCopy.Enabled = True
         fraCopy.Height = 165
         DisplayPrintTotalBox()
         EnableAlignment(True)
         FormatAca(True)
         BasicCopies()
         optA.Checked = True
         optA_CheckedChanged(eventSender, eventArgs)
         fraPage1094C.Visible = False
         ' The continuation checkbox caption names Part IV here and Part III for 1095-C. This
         ' handler does not change the checkbox's visibility.
         chkContinuation.Text = "Continuation Form (Part IV)"
      End If
   End Sub

   ''' <summary>
   ''' Differs from the 1095-B setup in its form code, its radio and its continuation caption. It
   ''' also calls CopySelectionForAca(True) both before and after UnchkCopies clears the copies.
   ''' </summary>
   Private Sub opt1095C_CheckedChanged(eventSender As Object, eventArgs As EventArgs) _
      Handles opt1095C.CheckedChanged
      If eventSender.Checked Then
         ResetTaxBoolean()
         cboState.Visible = False
         fraYearW2C.Visible = False
         BonusMisc(False)
         TruncateSsn(True)
         Off1099()
         OffW2()
         LineUpDown1095()
         ColumnLeftRight1095()
         CopySelectionForAca(True)
         EnabledCopies(True)
         opt2Up.Checked = False
         opt2Up.Enabled = False
         opt3Up.Enabled = False
         opt4Horiz.Enabled = False
         opt4Vert.Enabled = False
         opt1096.CheckState = CheckState.Unchecked
         opt1096.Enabled = False
         opt1095C.Checked = True
         optPreprinted.Enabled = True
         optPreprinted.Checked = False
         optLaser.Enabled = True
         optLaser.Checked = False
         StrFormLink = "1095C"
         chkCalvitro.CheckState = CheckState.Unchecked
         UnchkCopies()
         chkD.Enabled = False
         optD.Enabled = False
         chkA.CheckState = CheckState.Unchecked
         CopySelectionForAca(True)
         cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
         chkSecondForm.Visible = False
         fraFormat.Enabled = False
         fra96Info.Visible = False
         fraYear.Visible = False
         fraCopy.Enabled = True
         fraCopy.Height = 165
         DisplayPrintTotalBox()
         EnableAlignment(True)
         FormatAca(True)
         BasicCopies()
         optA.Checked = True
         optA_CheckedChanged(eventSender, eventArgs)
         fraPage1094C.Visible = False
         chkContinuation.Text = "Continuation Form (Part III)"
      End If
   End Sub

   ''' <summary>
   ''' The 1096 summary box is refused while no form or a W-2 family form is selected. In that case
   ''' the box is cleared and the handler exits. Clearing it raises this handler again, and that
   ''' second call leaves through the same guard.
   ''' </summary>
   Private Sub opt1096_CheckStateChanged(eventSender As Object, eventArgs As EventArgs) Handles opt1096.CheckStateChanged
      If _
         StrFormLink = "" OrElse StrFormLink = "W2" OrElse StrFormLink = "W3" OrElse StrFormLink = "W2C" OrElse
         StrFormLink = "W3C" Then
         opt1096.CheckState = CheckState.Unchecked
         Exit Sub
      End If
      cmdSelectAll.Text = _vm.SelectAllRecipients
      OffW2()
      Frm1099Format()
      opt2Up.Enabled = False
      opt3Up.Enabled = False
      EnabledCopies(False)
      BonusMisc(False)
      TruncateSsn(False)
      chkA.Enabled = True
      optA.Enabled = True
      optA.Checked = True
      chkA.CheckState = CheckState.Checked
      optPreprinted.Enabled = True
      optPreprinted.Checked = True
      DiplayRecipientList(True)
      lbSort.Visible = True
      cboSort.Visible = True
      ' When 1096 is cleared, the layout and copy options are rebuilt and the detail form whose
      ' flag is set is run again. For example, with _b5498 set it calls opt5498_CheckedChanged,
      ' which finds 1096 already unchecked and repeats the 5498 setup.
      If opt1096.CheckState = CheckState.Unchecked Then
         fra96Info.Visible = False
         opt3Up.Enabled = True
         Frm1099Format()
         EnabledCopies(True)
         ' AdditionPrinting follows whichever of 2-up or 3-up is checked. If neither is checked,
         ' it keeps its previous value.
         If opt2Up.Checked = True Then
            PrintTaxForms.AdditionPrinting = PrintTaxForms.TwoUpPrinting
         ElseIf opt3Up.Checked = True Then
            PrintTaxForms.AdditionPrinting = PrintTaxForms.ThreeUpPrinting
         End If
         If _b1098 Then opt98_CheckedChanged(opt98, New EventArgs())
         If _b1098E Then opt98E_CheckedChanged(opt98E, New EventArgs())
         If _b1098T Then opt98T_CheckedChanged(opt98T, New EventArgs())
         If _b1099A Then opt99A_CheckedChanged(opt99A, New EventArgs())
         If _b1099B Then opt99B_CheckedChanged(opt99B, New EventArgs())
         If _b1099C Then opt99C_CheckedChanged(opt99C, New EventArgs())
         If _b1099Div Then opt99DIV_CheckedChanged(opt99DIV, New EventArgs())
         If _b1099G Then opt99G_CheckedChanged(opt99G, New EventArgs())
         If _b1099Int Then opt99INT_CheckedChanged(opt99INT, New EventArgs())
         If _b1099Misc Then opt99MISC_CheckedChanged(opt99MISC, New EventArgs())
         If _b1099Nec Then opt99Nec_CheckedChanged(opt99NEC, New EventArgs())
         If _b1099Patr Then opt99PATR_CheckedChanged(opt99PATR, New EventArgs())
         If _b1099R Then opt99R_CheckedChanged(opt99R, New EventArgs())
         If _b1099S Then opt99S_CheckedChanged(opt99S, New EventArgs())
         If _b5498 Then opt5498_CheckedChanged(opt5498, New EventArgs())
      Else
         chkSecondForm.Visible = False
         ' A checked 1096 always prints one-up, with the extra printing frame hidden and reset.
         PrintTaxForms.AdditionPrinting = PrintTaxForms.OneUpPrinting
         fraExtraPrinting.Visible = False
         DefaultExtraPrinting()
      End If
      ' Refreshes through the payer's SelectedIndexChanged handler, whereas the form handlers call
      ' its SelectedValueChanged handler.
      cboPayer_SelectedIndexChanged(cboPayer, New EventArgs())
      DisplayPrintTotalBox()
      FormatAca(False)
      fraPage1094C.Visible = False
      ' The corrected caption is applied only when both 1096 and the corrected option are checked.
      ' Otherwise the frame keeps its existing caption.
      If opt1096.Checked AndAlso chkCorrected.Checked Then fra96Info.Text = Corrected1096Frame
   End Sub

   ''' <summary>
   ''' Runs only on check, because unchecking the previously chosen layout raises the same event.
   ''' CalculateTwip runs before the alignment and format steps.
   ''' </summary>
   Private Sub opt2Up_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt2Up.CheckedChanged
      If eventSender.Checked Then
         CalculateTwip()
         EnableAlignment(True)
         W2MultiFormFormat()
         PrintTaxForms.AdditionPrinting = PrintTaxForms.TwoUpPrinting
         DisplayExtendPrinting()
         DisplayPrintTotalBox()
      End If
   End Sub

   ''' <summary>
   ''' For W-2, the 3-up layout prints one-up, hides the extra printing frame and disables alignment
   ''' of the second form. For the other forms it selects three-up printing and shows the extended
   ''' printing options.
   ''' </summary>
   Private Sub opt3Up_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt3Up.CheckedChanged
      If eventSender.Checked Then
         CalculateTwip()
         If optW2.Checked Then
            cboForm2Alignment.Enabled = False
            PrintTaxForms.AdditionPrinting = PrintTaxForms.OneUpPrinting
            fraExtraPrinting.Visible = False
            DefaultExtraPrinting()
         Else
            EnableAlignment(True)
            PrintTaxForms.AdditionPrinting = PrintTaxForms.ThreeUpPrinting
            DisplayExtendPrinting()
         End If
         W2MultiFormFormat()
         DisplayPrintTotalBox()
      End If
   End Sub

   ''' <summary>
   ''' Both 4-up layouts always print one-up with the extra printing frame hidden. Only the
   ''' alignment handling depends on whether W-2 is selected.
   ''' </summary>
   Private Sub opt4Horiz_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt4Horiz.CheckedChanged
      If eventSender.Checked Then
         CalculateTwip()
         If optW2.Checked Then
            cboForm2Alignment.Enabled = False
         Else
            EnableAlignment(True)
         End If
         W2MultiFormFormat()
         DisplayPrintTotalBox()
         PrintTaxForms.AdditionPrinting = PrintTaxForms.OneUpPrinting
         fraExtraPrinting.Visible = False
         DefaultExtraPrinting()
      End If
   End Sub

   ''' <summary>
   ''' Same steps as the horizontal 4-up handler, for the vertical layout.
   ''' </summary>
   Private Sub opt4Vert_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt4Vert.CheckedChanged
      If eventSender.Checked Then
         CalculateTwip()
         If optW2.Checked Then
            cboForm2Alignment.Enabled = False
         Else
            EnableAlignment(True)
         End If
         W2MultiFormFormat()
         DisplayPrintTotalBox()
         PrintTaxForms.AdditionPrinting = PrintTaxForms.OneUpPrinting
         fraExtraPrinting.Visible = False
         DefaultExtraPrinting()
      End If
   End Sub

   Private Sub opt5498_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles opt5498.CheckedChanged
      ' 1096 is cleared before the Checked test, so it also happens when 5498 is being unchecked.
      ' If 1096 was checked, this raises opt1096_CheckStateChanged, which can call back into this
      ' handler through _b5498.
      opt1096.CheckState = CheckState.Unchecked
      If eventSender.Checked Then
         ResetTaxBoolean()
         _b5498 = True
         EnabledCopies(True)
         BonusMisc(False)
         TruncateSsn(True)
         Off1099()
         OffW2()
         Frm1099Format()
         ' Because 1096 was just cleared above, this first branch is the one taken. Checking 2-up
         ' raises opt2Up_CheckedChanged if it was not already checked, which sets two-up printing.
         If opt1096.CheckState = CheckState.Unchecked Then
            UnchkCopies()
            BasicCopies()
            opt3Up.Enabled = False
            opt2Up.Enabled = True
            opt2Up.Checked = True
         ElseIf opt1096.CheckState = CheckState.Checked Then
            UnchkCopies()
         End If
         chkD.Enabled = False
         optD.Enabled = False
         ' Copy A and preprinted paper are forced on for 5498 after the copies are reset, so they
         ' override the cleared state left by UnchkCopies.
         chkA.CheckState = CheckState.Checked
         optA.Checked = True
         optPreprinted.Checked = True
         StrFormLink = "5498"
         chkCalvitro.CheckState = CheckState.Unchecked
         cboPayer_SelectedValueChanged(cboPayer, New EventArgs())
         chkSecondForm.Visible = False
         FormatAca(False)
         fraPage1094C.Visible = False
         EnablePayerCopyC(False)
         ' Puts the copy frame back to its non-ACA height of 145 after the 1094/1095 handlers
         ' enlarged it.
         fraCopy.Height = 145
      End If
   End Sub
#End Region

End Class
