' Holds helper routines for the tax-form print dialog. They turn alignment combo choices into
' numeric offsets, set up the extra-form frames for 2-up and 3-up preprinted stock, switch between
' the copy check boxes and option buttons for W-2 and ACA forms, handle the recipient search box,
' lay out the 1096 frame and decide whether the print-total box appears. DisplayPrintTotalBox sets
' _intCount from the selected recipients, and PrintOnSecondForm and Print3UpExtraForm read it.
' They therefore see a current count only after DisplayPrintTotalBox has run. CalculateTwip writes
' its results into text boxes rather than returning them.
Option Strict Off
Option Explicit On

Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form


    'CalculateTwip - calculates Coordinate & measurement units
    'of the preprinted forms to get alignments of the image
    Private Sub CalculateTwip()
        ' All three start empty, so a combo text that matches none of the known phrases can be
        ' spotted later and replaced by a default.
        Dim strTwipUpDown As String = String.Empty
        Dim strTwipLeftRight As String = String.Empty
        Dim strTwipForm2Align As String = String.Empty

        ' Each phrase maps to 12 units per line: "1.50 Lines Down" gives 18 and "0.25 Line Down"
        ' gives 3. The checks are independent Ifs, so if the text held several phrases the last
        ' matching one would win.
        If cboLineUpDown.Text.Contains("1.50 Lines Down") Then
            strTwipUpDown = CStr(18)
        End If

        If cboLineUpDown.Text.Contains("1.25 Lines Down") Then
            strTwipUpDown = CStr(15)
        End If

        If cboLineUpDown.Text.Contains("1.00 Line Down") Then
            strTwipUpDown = CStr(12)
        End If

        If cboLineUpDown.Text.Contains("0.75 Line Down") Then
            strTwipUpDown = CStr(9)
        End If

        If cboLineUpDown.Text.Contains("0.50 Line Down") Then
            strTwipUpDown = CStr(6)
        End If

        If cboLineUpDown.Text.Contains("0.25 Line Down") Then
            strTwipUpDown = CStr(3)
        End If

        ' Upward moves use the same scale with a negative sign, so "0.75 Line Up" gives -9.
        If cboLineUpDown.Text.Contains("1.50 Lines Up") Then
            strTwipUpDown = CStr(-18)
        End If

        If cboLineUpDown.Text.Contains("1.25 Lines Up") Then
            strTwipUpDown = CStr(-15)
        End If

        If cboLineUpDown.Text.Contains("1.00 Line Up") Then
            strTwipUpDown = CStr(-12)
        End If

        If cboLineUpDown.Text.Contains("0.75 Line Up") Then
            strTwipUpDown = CStr(-9)
        End If

        If cboLineUpDown.Text.Contains("0.50 Line Up") Then
            strTwipUpDown = CStr(-6)
        End If

        If cboLineUpDown.Text.Contains("0.25 Line Up") Then
            strTwipUpDown = CStr(-3)
        End If

        ' "0.00 Line" is tested last and gives 0.
        If cboLineUpDown.Text.Contains("0.00 Line") Then
            strTwipUpDown = CStr(0)
        End If

        ' Columns also use 12 units each, with left negative and right positive, so "1.25 Columns
        ' Left" gives -15.
        If cboLeftRight.Text.Contains("1.50 Columns Left") Then
            strTwipLeftRight = CStr(-18)
        End If

        If cboLeftRight.Text.Contains("1.25 Columns Left") Then
            strTwipLeftRight = CStr(-15)
        End If

        If cboLeftRight.Text.Contains("1.00 Column Left") Then
            strTwipLeftRight = CStr(-12)
        End If

        If cboLeftRight.Text.Contains("0.75 Column Left") Then
            strTwipLeftRight = CStr(-9)
        End If

        If cboLeftRight.Text.Contains("0.50 Column Left") Then
            strTwipLeftRight = CStr(-6)
        End If

        If cboLeftRight.Text.Contains("0.25 Column Left") Then
            strTwipLeftRight = CStr(-3)
        End If

        If cboLeftRight.Text.Contains("1.50 Columns Right") Then
            strTwipLeftRight = CStr(18)
        End If

        If cboLeftRight.Text.Contains("1.25 Columns Right") Then
            strTwipLeftRight = CStr(15)
        End If

        If cboLeftRight.Text.Contains("1.00 Column Right") Then
            strTwipLeftRight = CStr(12)
        End If

        If cboLeftRight.Text.Contains("0.75 Column Right") Then
            strTwipLeftRight = CStr(9)
        End If

        If cboLeftRight.Text.Contains("0.50 Column Right") Then
            strTwipLeftRight = CStr(6)
        End If

        If cboLeftRight.Text.Contains("0.25 Column Right") Then
            strTwipLeftRight = CStr(3)
        End If

        If cboLeftRight.Text.Contains("0.00 Column") Then
            strTwipLeftRight = CStr(0)
        End If

        ' The second-form combo recognises at most one line either way, so its values range from
        ' -12 to 12.
        If cboForm2Alignment.Text.Contains("1.00 Line Up") Then
            strTwipForm2Align = CStr(-12)
        End If

        If cboForm2Alignment.Text.Contains("0.75 Line Up") Then
            strTwipForm2Align = CStr(-9)
        End If

        If cboForm2Alignment.Text.Contains("0.50 Line Up") Then
            strTwipForm2Align = CStr(-6)
        End If

        If cboForm2Alignment.Text.Contains("0.25 Line Up") Then
            strTwipForm2Align = CStr(-3)
        End If

        If cboForm2Alignment.Text.Contains("1.00 Line Down") Then
            strTwipForm2Align = CStr(12)
        End If

        If cboForm2Alignment.Text.Contains("0.75 Line Down") Then
            strTwipForm2Align = CStr(9)
        End If

        If cboForm2Alignment.Text.Contains("0.50 Line Down") Then
            strTwipForm2Align = CStr(6)
        End If

        If cboForm2Alignment.Text.Contains("0.25 Line Down") Then
            strTwipForm2Align = CStr(3)
        End If

        If cboForm2Alignment.Text.Contains("0.00 Line") Then
            strTwipForm2Align = CStr(0)
        End If

        ' This instance is used only to read the default combo texts.
        Dim objPrintTaxForms As New PrintTaxForms

        ' With no recognised phrase, the offset becomes "0" and the combo text is rewritten to the
        ' default, so the shown choice is replaced rather than silently ignored.
        If strTwipUpDown = "" Then
            strTwipUpDown = "0"
            cboLineUpDown.Text = objPrintTaxForms.DefaultLine
        End If

        If strTwipLeftRight = "" Then
            strTwipLeftRight = "0"
            cboLeftRight.Text = objPrintTaxForms.DefaultColumn
        End If

        ' The second-form combo falls back to the line default, not the column default.
        If strTwipForm2Align = "" Then
            strTwipForm2Align = "0"
            cboForm2Alignment.Text = objPrintTaxForms.DefaultLine
        End If

        ' All four boxes are zeroed first. On the laser path nothing below writes them, so they
        ' stay at 0, and txtTwipUpDown2 is never set anywhere in this routine except here.
        ResetTwipCount()

        Dim dForm1Up As Double
        Dim dForm1LenL As Double

        Dim dForm2LenL As Double

        ' Offsets are applied only when laser printing is not selected. Each accumulator starts at
        ' 0, so += simply stores the parsed value: "0.50 Line Up" becomes "-6" and then -6 in
        ' txtTwipUpDown1.
        If optLaser.Checked = False Then
            dForm1Up += CDbl(strTwipUpDown)
            txtTwipUpDown1.Text = CStr(dForm1Up)

            ' When the combo shows the default column text, 0 is written directly instead of the
            ' parsed value.
            If cboLeftRight.Text <> objPrintTaxForms.DefaultColumn Then
                dForm1LenL += CDbl(strTwipLeftRight)
                txtTwipLeftRight.Text = CStr(dForm1LenL)
            Else
                txtTwipLeftRight.Text = CStr(0)
            End If

            dForm2LenL += CDbl(strTwipForm2Align)
            txtTwip2ndForm.Text = CStr(dForm2LenL)
        End If
    End Sub

    ''' <summary>
    ''' Clears the four offset text boxes; CalculateTwip calls this before filling them.
    ''' </summary>
    Private Sub ResetTwipCount()
        txtTwipUpDown1.Text = CStr(0)
        txtTwipUpDown2.Text = CStr(0)
        txtTwipLeftRight.Text = CStr(0)
        txtTwip2ndForm.Text = CStr(0)
    End Sub

    ''' <summary>
    ''' Extra printing is first reset to its defaults on every path. The frame is then offered only
    ''' for preprinted stock with exactly one recipient selected.
    ''' </summary>
    Private Sub PrintOnSecondForm()
        DefaultExtraPrinting()

        If optPreprinted.Checked = True Then
            ' _intCount comes from DisplayPrintTotalBox. It is the number of selected recipients,
            ' or 0 when that routine exits early for a form type that has no total box.
            If _intCount = 1 Then
                DefaultExtraPrinting()
                Me.fraExtraPrinting.Visible = True
                fraExtraPrinting.Text = "Print on second form (2-UP forms)"
                Load2UpExtraPrinting()
            Else
                chkSecondForm.Visible = False
                Me.fraExtraPrinting.Visible = False
                DefaultExtraPrinting()
            End If
        Else
            chkSecondForm.Visible = False
            Me.fraExtraPrinting.Visible = False
            DefaultExtraPrinting()
        End If
    End Sub

    ''' <summary>
    ''' Works like PrintOnSecondForm for 3-up stock, but sets the frame caption before checking the
    ''' count.
    ''' </summary>
    Private Sub Print3UpExtraForm()
        DefaultExtraPrinting()
        If optPreprinted.Checked = True Then
            fraExtraPrinting.Text = "Print on middle and/or bottom form (3-UP forms)"
            ' With one recipient selected the 3Up1 layout is loaded, and with two the 3Up2 layout.
            ' Any other count hides the frame and the second-form check box.
            If _intCount = 1 Then
                Me.fraExtraPrinting.Visible = True
                Load3Up1Printing()
            ElseIf _intCount = 2 Then
                Me.fraExtraPrinting.Visible = True
                Load3Up2Printing()
            Else
                chkSecondForm.Visible = False
                Me.fraExtraPrinting.Visible = False
                DefaultExtraPrinting()
            End If
        Else
            chkSecondForm.Visible = False
            Me.fraExtraPrinting.Visible = False
            DefaultExtraPrinting()
        End If
    End Sub

    ''' <summary>
    ''' Only the up/down line combo is affected; the column and second-form combos keep their state.
    ''' </summary>
    Private Sub EnableAlignment(ByRef bEnable As Boolean)
        cboLineUpDown.Enabled = bEnable
    End Sub

    ''' <summary>
    ''' For W-2 without 2-up, copies B, C and 2 are preselected and A, D and 1 are cleared. In both
    ''' W-2 branches the A, B, C and 2 option buttons are hidden and D and 1 are disabled. If W-2 is
    ''' not checked, nothing changes.
    ''' </summary>
    Private Sub W2MultiFormFormat()
        If optW2.Checked = True And opt2Up.Checked = False Then
            'W2 Standard Format
            chkA.CheckState = System.Windows.Forms.CheckState.Unchecked
            chkB.CheckState = System.Windows.Forms.CheckState.Checked
            chkC.CheckState = System.Windows.Forms.CheckState.Checked
            chk2.CheckState = System.Windows.Forms.CheckState.Checked '18666 - code fix
            chkD.CheckState = System.Windows.Forms.CheckState.Unchecked
            chk1.CheckState = System.Windows.Forms.CheckState.Unchecked

            Me.optA.Visible = False
            Me.optB.Visible = False
            Me.optC.Visible = False
            Me.opt2.Visible = False
            optD.Enabled = False
            opt1.Enabled = False
            optD.Checked = False
            opt1.Checked = False
        Else
            ' For W-2 on 2-up stock, every copy box is cleared, so the user must pick copies. B, C
            ' and 2 are left enabled for that choice.
            If optW2.Checked = True And opt2Up.Checked = True Then
                chkB.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkC.CheckState = System.Windows.Forms.CheckState.Unchecked
                chk2.CheckState = System.Windows.Forms.CheckState.Unchecked '18666 - code fix
                chkD.CheckState = System.Windows.Forms.CheckState.Unchecked
                chk1.CheckState = System.Windows.Forms.CheckState.Unchecked
                chkB.Enabled = True
                chkC.Enabled = True
                chk2.Enabled = True '18664 - code fix

                Me.optA.Visible = False
                Me.optB.Visible = False
                Me.optC.Visible = False
                Me.opt2.Visible = False
                optD.Enabled = False
                opt1.Enabled = False
                optB.Checked = False
                optC.Checked = False
                optD.Checked = False
                opt1.Checked = False
                opt2.Checked = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Clears every per-form flag, so a later step can set exactly the one for the chosen form.
    ''' </summary>
    Private Sub ResetTaxBoolean()
        _bW2G = False
        _b1098 = False
        _b1098E = False
        _b1098T = False
        _b1099A = False
        _b1099B = False
        _b1099C = False
        _b1099Div = False
        _b1099G = False
        _b1099Int = False
        _b1099Misc = False
        _b1099Nec = False
        _b1099Patr = False
        _b1099R = False
        _b1099S = False
        _b5498 = False
    End Sub

    ''' <summary>
    ''' Runs only when the text differs from the placeholder, so putting the placeholder back on
    ''' Leave does not trigger a search.
    ''' </summary>
    Private Sub txtSearch_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSearch.TextChanged
        Dim objCode As New PrintTaxForms
        If txtSearch.Text <> objCode.SearchRecipient Then
            CollectingRecipients()
            If optTop.Checked = True Then
                For i As Integer = 0 To lstPayees.Items.Count - 1
                    lstPayees.Items(i).ToString.ToLower.Contains(txtSearch.Text.Trim.ToLower)
                Next
                Dim intLength As Integer = txtSearch.Text.Length
                ' A selection survives only if the selected item starts with the typed text,
                ' ignoring case. With "Sm" typed, "Smith" stays selected and "Jones" is
                ' deselected. Strings.Left returns the whole item if it is shorter than the typed
                ' text.
                If lstPayees.SelectedIndex <> -1 Then
                    Dim strItem As String = Strings.Left(lstPayees.SelectedItem.ToString, intLength)
                    Dim strSearch As String = txtSearch.Text.Substring(0, intLength)
                    If strItem.ToLower <> strSearch.ToLower Then
                        lstPayees.SelectedIndex = -1
                    End If
                End If
            ElseIf optBottom.Checked = True Then
                For i As Integer = 0 To lstPrinted.Items.Count - 1
                    lstPrinted.Items(i).ToString.ToLower.Contains(txtSearch.Text.Trim.ToLower)
                Next
                Dim intLength As Integer = txtSearch.Text.Length
                If lstPrinted.SelectedIndex <> -1 Then
                    Dim strItem As String = Strings.Left(lstPrinted.SelectedItem.ToString, intLength)
                    Dim strSearch As String = txtSearch.Text.Substring(0, intLength)
                    If strItem.ToLower <> strSearch.ToLower Then
                        lstPrinted.SelectedIndex = -1
                    End If
                End If
            End If
        End If
    End Sub
    Private Sub txtSearch_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSearch.Enter
        ' Whitespace-only text counts as blank here. Selecting everything lets the first keystroke
        ' replace the placeholder.
        If Trim(Me.txtSearch.Text) = "" Then Me.txtSearch.Text = _vm.SearchRecipient
        txtSearch.SelectionStart = 0
        txtSearch.SelectionLength = Len(txtSearch.Text)
    End Sub

    Private Sub txtSearch_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSearch.Leave
        ' Unlike Enter, this restores the placeholder only for exactly empty text, not for
        ' whitespace.
        If txtSearch.Text = "" Then txtSearch.Text = _vm.SearchRecipient
    End Sub

    ''' <summary>
    ''' Shows or hides both recipient lists and their captions together.
    ''' </summary>
    Private Sub DiplayRecipientList(ByRef bEnable As Boolean)
        lstPayees.Visible = bEnable
        lstPrinted.Visible = bEnable
        lblTopList.Visible = bEnable
        lblBottomList.Visible = bEnable
    End Sub

    ''' <summary>
    ''' optNo is checked on every call, so the truncation choice returns to No whether the frame is
    ''' being shown or hidden.
    ''' </summary>
    Private Sub TruncateSsn(ByRef bEnable As Boolean)
        optNo.Checked = True
        Me.FraSSN.Enabled = bEnable
        Me.FraSSN.Visible = bEnable
    End Sub
    ''' <summary>
    ''' Only chkB2's visibility depends on the flag. chkBB and optB2 are always hidden, chkB2 is
    ''' moved to fixed coordinates, and both B2 controls are cleared.
    ''' </summary>
    Private Sub BonusMisc(ByRef bEnable As Boolean)
        chkBB.Visible = False
        chkB2.Visible = bEnable
        optB2.Visible = False
        optB2.Left = 84
        chkB2.Left = 14
        chkB2.Top = 81
        chkB2.CheckState = System.Windows.Forms.CheckState.Unchecked
        optB2.Checked = False
    End Sub
    ''' <summary>
    ''' ACA formats swap the A, B and C option buttons in and the copy check boxes out, or the
    ''' reverse when bEnable is False. Both orientation choices and the continuation box are cleared
    ''' either way.
    ''' </summary>
    Private Sub FormatAca(ByRef bEnable As Boolean)
        Me.fraOrientation.Visible = bEnable
        Me.optLandscape.Checked = False
        optLandscape.Visible = bEnable
        optPortrait.Checked = False
        optPortrait.Visible = bEnable
        chkContinuation.CheckState = System.Windows.Forms.CheckState.Unchecked
        chkContinuation.Visible = bEnable
        Me.optA.Visible = bEnable
        Me.optB.Visible = bEnable
        Me.optC.Visible = bEnable
        Me.chkA.Visible = Not bEnable
        Me.chkB.Visible = Not bEnable
        Me.chkC.Visible = Not bEnable
        Me.chkD.Visible = Not bEnable
        Me.chk1.Visible = Not bEnable
        Me.chk2.Visible = Not bEnable

    End Sub

    ''' <summary>
    ''' Like the swap in FormatAca, but the D, 1, 2 and B2 option buttons are hidden whatever the
    ''' flag is.
    ''' </summary>
    Private Sub CopySelectionForAca(ByRef bEnable As Boolean)

        Me.optA.Visible = bEnable
        Me.optB.Visible = bEnable
        Me.optC.Visible = bEnable
        optD.Visible = False
        opt1.Visible = False
        opt2.Visible = False
        optB2.Visible = False

        chkA.Visible = Not bEnable
        chkB.Visible = Not bEnable
        chkC.Visible = Not bEnable
        chkD.Visible = Not bEnable
        chk1.Visible = Not bEnable
        chk2.Visible = Not bEnable '18666 - code fix
    End Sub

    ''' <summary>
    ''' Both digit choices are cleared. The shared ContinuousForm flag and the frame position are
    ''' set together, so they stay in step: 530 for right-justified, 710 for centred.
    ''' </summary>
    Private Sub CalendarYearFormat(ByRef bEnable As Boolean)
        opt2digit.Checked = False
        opt4digit.Checked = False

        If bEnable Then
            'Right justify
            LanraNix.TaxSoftware.ViewModel.PrintTaxForms.ContinuousForm = True
            Me.fraCalendarYear.Left = 530
        Else
            'Center justify
            LanraNix.TaxSoftware.ViewModel.PrintTaxForms.ContinuousForm = False
            Me.fraCalendarYear.Left = 710
        End If

    End Sub

    ''' <summary>
    ''' Identical to Fra1096Standard except that the frame is 258 high instead of 232. Every control
    ''' position is the same in both.
    ''' </summary>
    Private Sub Fra1096Expand()
        fra96Info.Height = 258
        lblMethod.Top = 16
        cboMethod.Top = 30
        lblFormsFiled.Top = 58
        txtCount.Top = 72
        lblTotalAmount.Top = 100
        txtAmt.Top = 114
        lblFedTax.Top = 144
        txtFedTax.Top = 158
        lblFormsPrinted.Top = 188
        txtPrinted.Top = 202
        lblState.Top = 235
        cboState.Top = 232
    End Sub

    ''' <summary>
    ''' Restores the shorter 232 frame height.
    ''' </summary>
    Private Sub Fra1096Standard()
        fra96Info.Height = 232
        lblMethod.Top = 16
        cboMethod.Top = 30
        lblFormsFiled.Top = 58
        txtCount.Top = 72
        lblTotalAmount.Top = 100
        txtAmt.Top = 114
        lblFedTax.Top = 144
        txtFedTax.Top = 158
        lblFormsPrinted.Top = 188
        txtPrinted.Top = 202
        lblState.Top = 235
        cboState.Top = 232
    End Sub

    ''' <summary>
    ''' _intCount is cleared first, so an early exit leaves it at 0 and the extra-form frames stay
    ''' hidden.
    ''' </summary>
    Private Sub DisplayPrintTotalBox()
        _intCount = 0
        ' W-2 not on 2-up, W-2 multi cover, paper file, transmittal file and the summary forms
        ' never show the total box. For these the box is hidden and unchecked.
        If (cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2) And Me.opt2Up.Checked = False) Or cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2MultiCover) Or cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.PaperFile) Or cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.TransmittalFile) Or opt1094B.Checked = True Or opt1094C.Checked = True Or optW3.Checked = True Or optW3C.Checked = True Or opt1096.CheckState = System.Windows.Forms.CheckState.Checked Then 'Random Stack
            chkTotal.Visible = False
            chkTotal.CheckState = System.Windows.Forms.CheckState.Unchecked
            Exit Sub
        End If

        ' If both list flags are set, the printed list's count overrides the payee list's count.
        If _bList1 = True Then
            _intCount = lstPayees.SelectedItems.Count
        End If
        If _bList2 = True Then
            _intCount = lstPrinted.SelectedItems.Count
        End If

        If _intCount = 0 Then
            chkTotal.Visible = False
            chkTotal.CheckState = System.Windows.Forms.CheckState.Unchecked
        ElseIf _intCount > 0 Then
            ' The total box appears only when neither bonus box is checked. For W-2, SSA disc and
            ' W-2 multi it also needs copy D checked; for any other form it needs copy C checked.
            ' AndAlso binds tighter than OrElse, which groups the test this way.
            If chkBB.CheckState = System.Windows.Forms.CheckState.Unchecked Then
                If chkB2.CheckState = System.Windows.Forms.CheckState.Unchecked Then
                    If (cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2) OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.SsaDisc) OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2Multi)) AndAlso chkD.CheckState = System.Windows.Forms.CheckState.Checked OrElse (Not cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2) AndAlso Not cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.SsaDisc) AndAlso Not cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2Multi) AndAlso chkC.CheckState = System.Windows.Forms.CheckState.Checked) Then 'random stack
                        chkTotal.Visible = True
                    End If
                End If
            End If

            ' Summary and ACA forms hide the box again even when the test above showed it.
            If optW3.Checked = True Or optW3C.Checked = True Or opt1096.CheckState = System.Windows.Forms.CheckState.Checked Or opt1095B.Checked = True Or opt1095C.Checked = True Or opt1094B.Checked = True Or opt1094C.Checked = True Then 'Random Stack
                chkTotal.Visible = False
            End If

        End If

        ' This runs after the count checks. For a non-W-2-type form with copy C checked, the box
        ' is made visible whatever the count or the summary-form check decided.
        If chkC.CheckState = System.Windows.Forms.CheckState.Checked Then
            If (Not cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2)) AndAlso (Not cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.SsaDisc) AndAlso (Not cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2Multi))) Then
                chkTotal.Visible = True
            End If
        End If

    End Sub
End Class
