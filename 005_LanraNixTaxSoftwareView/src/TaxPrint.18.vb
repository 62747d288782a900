' Drives the tax form print dialog's view path and the control state around it. The view button
' checks the choices on the form and turns the selected rows of the payee or printed list into "id
' + ten spaces + transaction" strings in the hidden lstSSN list. For multi-up layouts it pads that
' list with void and totals entries, hands off to cmdPreview_Click, and then resets the lists,
' text boxes and the shared PrintTaxForms.PrintIndex. NoRecordFoundUi and RecordFoundUi switch the
' controls between an empty and a populated state. Print1098 reads the same lstSSN strings back,
' splits each into a recipient ID and a transaction ID through txtRecipId and txtTrans, and passes
' them to the 1098 view model once for each checked copy.
Imports System.Drawing.Printing
Imports System.Globalization
Imports System.Runtime.InteropServices
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Decides whether the CalvitroEncourage prompt may appear before a view. The result is True
    ''' only when copy A is checked and either the software counts as ACA or cboTaxForm's text
    ''' exactly equals the description of one of the listed W-2 family enum values. Unchecked copy A
    ''' always gives False.
    ''' </summary>
    Private Function CheckCalvitroShow() As Boolean
        Dim bShow As Boolean = False
        If chkA.CheckState = CheckState.Checked Then
            Dim softwarePrefix As String
            ' A name containing "ACA Software" counts as ACA. Otherwise the first three characters
            ' are compared, so a name beginning "ACA" also matches, and a name shorter than three
            ' characters makes Substring throw.
            If _currMdiHostVm.TaxSoftware.Contains("ACA Software") Then
                softwarePrefix = "ACA"
            Else
                softwarePrefix = _currMdiHostVm.TaxSoftware.Substring(0, 3)
            End If

            If softwarePrefix = "ACA" Then
                bShow = True
            Else
                If (Me.cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2)) Then
                    bShow = True
                ElseIf (Me.cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2AS)) Then
                    bShow = True
                ElseIf (Me.cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2CM)) Then
                    bShow = True
                ElseIf (Me.cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2GM)) Then
                    bShow = True
                ElseIf (Me.cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2PR)) Then
                    bShow = True
                ElseIf (Me.cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2VI)) Then
                    bShow = True
                ElseIf (Me.cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2ALT)) Then
                    bShow = True
                ElseIf (Me.cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2G)) Then
                    bShow = True
                ElseIf (Me.cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2C)) Then
                    bShow = True
                ElseIf (Me.cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.G2C)) Then
                    bShow = True
                ElseIf (Me.cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2AG)) Then
                    bShow = True
                End If
            End If
        Else
            bShow = False
        End If

        Return bShow
    End Function

    ''' <summary>
    ''' All three page option handlers share ResetButton1094, so any page change resets that button
    ''' the same way.
    ''' </summary>
    Private Sub optPage2_CheckedChanged(sender As Object, e As EventArgs) Handles optPage2.CheckedChanged
        ResetButton1094()
    End Sub

    Private Sub optPage1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPage1.CheckedChanged
        ResetButton1094()
    End Sub
    Private Sub optPage3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPage3.CheckedChanged
        ResetButton1094()
    End Sub

    Private Sub btCallView_Click(sender As Object, e As EventArgs) Handles btCallView.Click
        ' The temporary PDF is removed first, even when the prompt below later cancels the view.
        _vm.RemoveTempPdf()
        Dim encourageResult As DialogResult
        ' CheckCalvitroShow reads chkA here, before the ACA option buttons are copied into the copy
        ' checkboxes further down.
        If _currMdiHostVm.IsCalvitroAvailable AndAlso _currMdiHostVm.CheckCalvitroPopUp() AndAlso CheckCalvitroShow() Then
            Dim calvitroEncourage As New CalvitroEncourage With {.Left = Me.Width + 1}
            encourageResult = calvitroEncourage.ShowDialog()
        End If
        ' encourageResult stays DialogResult.None when the e-file prompt is not shown, so the view goes ahead.
        ' Choosing OK in the prompt cancels the view.
        If encourageResult = DialogResult.OK Then
            Exit Sub
        End If
        Dim strSSN As String
        Dim strTrans As String
        ' Entries are built as id + ten spaces + transaction id. Print1098 later splits them with
        ' GetLeft 9 and GetRight 3, so the id must fit in nine characters.
        Dim strSep As String = New String(" "c, 10)
        Dim strTemp As String
        Dim prntFrms As PrintTaxForms
        ' A sort combo still showing the placeholder text is replaced with SortingText before the
        ' list is built.
        If cboSort.Text = _vm.SelectSortOption Then
            'change cboSort text if nothing sorting option was selected
            cboSort.Text = SortingText
        End If
        ' lstSSN is rebuilt from the current selection on each click, so entries left by an
        ' earlier click that exited partway are dropped.
        lstSSN.Items.Clear()
        ' The instructions path clears both list selections, prints the instructions, unchecks the
        ' box, resets the select-all caption and returns. It builds or previews no forms.
        If chkPrintInstructions.Checked = True Then
            Me.lstPayees.ClearSelected()
            Me.lstPrinted.ClearSelected()
            TaxFormInstructions()
            Me.chkPrintInstructions.CheckState = CheckState.Unchecked
            Me.cmdSelectAll.Text = _vm.SelectAllRecipients
            Return
        End If
        ' The year checks apply only when a company ID is present: W-2C needs cboYearW2C and W-3C
        ' needs cboYear.
        If Me.txtCompID.Text <> String.Empty Then
            If (Me.optW2C.Checked And Trim(Me.cboYearW2C.Text) = String.Empty) Then
                MsgBox("Please select the year to view W-2C tax.", MsgBoxStyle.Information, "Print Tax Form")
                Exit Sub
            End If
            If Me.optW3C.Checked And Trim(Me.cboYear.Text) = String.Empty Then
                MsgBox("Please select the year to view W-3C tax.", MsgBoxStyle.Information, "Print Tax Form")
                Exit Sub
            End If
        End If
        txtLink.Text = StrFormLink
        lstSSN.Items.Clear()
        prntFrms = New PrintTaxForms
        ' _bList1 and _bList2 choose the source list. If neither is set, lstSSN stays empty and
        ' only the summary forms get past the empty-list check below.
        If (_bList1 = True) Then
            For Each lrwItem As DataRowView In Me.lstPayees.SelectedItems
                strSSN = lrwItem.Row.Item(0).ToString
                ' The transaction id is the trimmed last two characters of column 1. For example,
                ' an id "123456789" with transaction "07" gives "123456789" + 10 spaces + "07".
                strTrans = Trim(StringUtil.GetRight(lrwItem.Row.Item(1).ToString, 2))
                strTemp = strSSN + strSep + strTrans
                lstSSN.Items.Add(strTemp)
            Next
            ' The 2-up totals entry is added only with chkTotal checked and none of W-2C, W-3,
            ' W-3C, 1096, 1095-B/C or 1094-B/C selected.
            If opt2Up.Checked AndAlso Not optW2C.Checked AndAlso Not optW3.Checked _
                           AndAlso Not optW3C.Checked AndAlso opt1096.CheckState = CheckState.Unchecked _
                           AndAlso Not opt1095B.Checked AndAlso Not opt1095C.Checked _
                           AndAlso Not opt1094B.Checked AndAlso Not opt1094C.Checked _
                           AndAlso chkTotal.CheckState = CheckState.Checked Then
                ' The "99999" pseudo-recipient carries the totals transaction id. When Print1098
                ' splits it, the left nine characters "99999" plus four spaces trim back to
                ' "99999".
                lstSSN.Items.Add("99999" + strSep + prntFrms.ValueOfTransIdForTotals)
            End If
            ' Pads for three forms per sheet, counting everything already in lstSSN. Trace: with
            ' chkTotal, 1 or 4 entries get void plus totals, giving 3 or 6. Any 2 or 5 get totals,
            ' giving 3 or 6, and 3 or 6 get totals, giving 4 or 7. The last two branches add
            ' totals even with chkTotal unchecked, while the first adds nothing without it.
            If opt3Up.Checked AndAlso Not optW2.Checked Then
                _intTotal = lstSSN.Items.Count
                If (_intTotal > 3 AndAlso _intTotal Mod 3 = 1) OrElse _intTotal = 1 Then
                    If chkTotal.CheckState = CheckState.Checked Then
                        lstSSN.Items.Add("99999" + strSep + prntFrms.ValueOfTransIdForVoid)
                        lstSSN.Items.Add("99999" + strSep + prntFrms.ValueOfTransIdForTotals)
                    End If
                ElseIf (_intTotal >= 3 AndAlso _intTotal Mod 3 = 0) Then
                    lstSSN.Items.Add("99999" + strSep + prntFrms.ValueOfTransIdForTotals)
                ElseIf (_intTotal = 2 OrElse (_intTotal > 3 AndAlso _intTotal Mod 3 = 2)) Then
                    lstSSN.Items.Add("99999" + strSep + prntFrms.ValueOfTransIdForTotals)
                End If
            End If
        ElseIf (_bList2 = True) Then
            ' The same entry format and padding as the payee branch, taken from the printed list's
            ' selection.
            For Each lrwItem As DataRowView In Me.lstPrinted.SelectedItems
                strSSN = lrwItem.Row.Item(0).ToString
                strTrans = Trim(StringUtil.GetRight(lrwItem.Row.Item(1).ToString, 2))
                strTemp = strSSN + strSep + strTrans
                lstSSN.Items.Add(strTemp)
            Next
            If opt2Up.Checked AndAlso Not optW2C.Checked AndAlso Not optW3.Checked _
               AndAlso Not optW3C.Checked AndAlso opt1096.CheckState = CheckState.Unchecked _
               AndAlso Not opt1095B.Checked AndAlso Not opt1095C.Checked _
               AndAlso Not opt1094B.Checked AndAlso Not opt1094C.Checked _
               AndAlso chkTotal.CheckState = CheckState.Checked Then
                lstSSN.Items.Add("99999" + strSep + prntFrms.ValueOfTransIdForTotals)
            End If
            If opt3Up.Checked AndAlso Not optW2.Checked Then
                _intTotal = lstSSN.Items.Count
                If (_intTotal > 3 AndAlso _intTotal Mod 3 = 1) OrElse _intTotal = 1 Then
                    If chkTotal.CheckState = CheckState.Checked Then
                        lstSSN.Items.Add("99999" + strSep + prntFrms.ValueOfTransIdForVoid)
                        lstSSN.Items.Add("99999" + strSep + prntFrms.ValueOfTransIdForTotals)
                    End If
                ElseIf (_intTotal >= 3 AndAlso _intTotal Mod 3 = 0) Then
                    lstSSN.Items.Add("99999" + strSep + prntFrms.ValueOfTransIdForTotals)
                ElseIf (_intTotal = 2 OrElse (_intTotal > 3 AndAlso _intTotal Mod 3 = 2)) Then
                    lstSSN.Items.Add("99999" + strSep + prntFrms.ValueOfTransIdForTotals)
                End If
            End If
        End If

        ' With no entries, only W-3, W-3C, 1094-B, 1094-C and 1096 may continue. Other forms stop
        ' with a message chosen by whether the window title contains "ACA".
        If chkPrintInstructions.CheckState = CheckState.Unchecked OrElse chkTotal.CheckState = CheckState.Checked Then
            If lstSSN.Items.Count = 0 Then
                If optW3.Checked = False AndAlso optW3C.Checked = False AndAlso opt1094B.Checked = False AndAlso opt1094C.Checked = False AndAlso opt1096.CheckState = CheckState.Unchecked Then
                    If Me.Text.Contains("ACA") Then
                        MsgBox(prntFrms.HasToSelectAcaEmployeesToView, MsgBoxStyle.Information, "Print Tax Form")
                    Else
                        MsgBox(prntFrms.HasToSelectRecipientsToView, MsgBoxStyle.Information, "Print Tax Form")
                    End If
                    Exit Sub
                End If
            End If
        End If

        ' CalculateTwip runs before the remaining checks, so it runs even when one of them exits
        ' below.
        CalculateTwip()

        If optPreprinted.Checked = False And optLaser.Checked = False Then
            MsgBox("Please select Printing option (Pre-printed or Laser Generated) to view.", MsgBoxStyle.Information, "Tax Form Printing")
            Exit Sub
        End If
        ' For ACA forms, the A/B/C radio buttons are mirrored into the copy checkboxes with
        ' exactly one checked. If no radio button is on, the checkboxes keep their earlier states.
        If opt1095B.Checked OrElse opt1095C.Checked OrElse opt1094B.Checked OrElse opt1094C.Checked Then
            If optA.Checked = True Then
                chkA.CheckState = CheckState.Checked
                chkB.CheckState = CheckState.Unchecked
                chkC.CheckState = CheckState.Unchecked
            End If
            If optB.Checked = True Then
                chkA.CheckState = CheckState.Unchecked
                chkB.CheckState = CheckState.Checked
                chkC.CheckState = CheckState.Unchecked
            End If
            If optC.Checked = True Then
                chkA.CheckState = CheckState.Unchecked
                chkB.CheckState = CheckState.Unchecked
                chkC.CheckState = CheckState.Checked
            End If
        End If
        ' At least one of the seven copy checkboxes must be checked to continue.
        If (chkA.CheckState = Windows.Forms.CheckState.Unchecked And chkB.CheckState = Windows.Forms.CheckState.Unchecked And chkC.CheckState = Windows.Forms.CheckState.Unchecked And chkD.CheckState = Windows.Forms.CheckState.Unchecked And chk1.CheckState = Windows.Forms.CheckState.Unchecked And chk2.CheckState = Windows.Forms.CheckState.Unchecked And chkB2.CheckState = Windows.Forms.CheckState.Unchecked) Then
            MsgBox("Please select Copy option to view.", MsgBoxStyle.Information, "Tax Form Printing")
            Exit Sub
        End If
        ' Copies B and C of 1095-B/C also need an orientation. Copy A does not.
        If (opt1095B.Checked Or opt1095C.Checked) AndAlso (chkB.CheckState = Windows.Forms.CheckState.Checked Or chkC.CheckState = Windows.Forms.CheckState.Checked) AndAlso (Not optPortrait.Checked And Not optLandscape.Checked) Then
            MsgBox("Please select Portrait or Landscape orientation to view.", MsgBoxStyle.Information, "Tax Form Printing")
            Exit Sub
        End If
        ' Continuous forms additionally require the 2-digit or 4-digit year option.
        If PrintTaxForms.ContinuousForm Then
            If (Not Me.opt2digit.Checked AndAlso Not Me.opt4digit.Checked) Then
                MsgBox("Please select Calendar Year option (2-digit or 4-digit) to view.", MsgBoxStyle.Information, "Tax Form Printing")
                Exit Sub
            End If
        End If
        ' The preview handler receives this click's EventArgs as its sender argument.
        cmdPreview_Click(e, New EventArgs)
        ' After the preview, the selection, captions, text boxes and both temporary lists are
        ' cleared. The shared PrintIndex returns to 0, so the next run starts from the first
        ' entry.
        chkSecondForm.CheckState = CheckState.Unchecked
        ResetListboxes()
        cmdSelectAll.Text = prntFrms.SelectAllRecipients
        txtRecipId.Text = ""
        txtTrans.Text = ""
        lstSSN.Items.Clear()
        lstTemp.Items.Clear()
        PrintTaxForms.PrintIndex = 0
    End Sub
    Private Sub chkD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkD.CheckedChanged
        If chkD.CheckState = CheckState.Checked Then
            ' chkTotal is shown or hidden only for W-2, 99R and W2G; for other forms its
            ' visibility is left alone.
            If (optW2.Checked = True OrElse opt99R.Checked = True OrElse optW2G.Checked = True) Then
                Me.chkTotal.Visible = True
            End If
        Else
            ' An Indeterminate state also lands here and is forced to Unchecked. That fires this
            ' handler once more, taking the same branch with no further change.
            chkD.CheckState = CheckState.Unchecked
            If (optW2.Checked = True OrElse opt99R.Checked = True OrElse optW2G.Checked = True) Then
                Me.chkTotal.Visible = False
            End If
        End If
        ' DisplayExtendPrinting runs on every change of chkD, whatever form is selected.
        DisplayExtendPrinting()
    End Sub
    Private Sub chk1_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles chk1.CheckStateChanged
        ' CheckStateChanged also fires on changes into or out of Indeterminate, not just on
        ' Checked changes.
        DisplayExtendPrinting()
    End Sub

    Private Sub ClearOutListBox()
        ' DataSource is cleared before Items.Clear because a bound WinForms ListBox rejects
        ' changes to its Items. Viewing and printing stay disabled until the lists are filled
        ' again.
        Me.lstPayees.DataSource = Nothing
        Me.lstPrinted.DataSource = Nothing
        Me.lstPayees.Items.Clear()
        Me.lstPrinted.Items.Clear()
        Me.btCallView.Enabled = False
        Me.cmdPrint.Enabled = False
    End Sub

    Private Sub NoRecordFoundUi()
        Try
            Dim msg As String
            Dim diffTaxYear As Boolean
            ' The wording says "company" for the Payroll edition and "payer" otherwise.
            If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Payroll Then
                msg = "No " & Me.cboTaxForm.Text & " Tax Form created for this company!" & vbCrLf & vbCrLf
            Else
                msg = "No " & Me.cboTaxForm.Text & " Tax Form created for this payer!" & vbCrLf & vbCrLf
            End If
            ' While the combo still shows the select-form placeholder, the message is emptied, so
            ' the label becomes visible but blank.
            If cboTaxForm.Text <> _vm.SelectTaxForm Then
                msg = msg & "See On-Screen Instructions" & vbCrLf
                msg = msg & "Step 3 – Create a Tax Form"
            Else
                msg = String.Empty
            End If
            lblMessage.Text = msg
            lblMessage.Visible = True
            diffTaxYear = False
            ' Passes False here, whereas RecordFoundUi passes True.
            Call DiplayRecipientList(diffTaxYear)
            lbSort.Visible = False
            cboSort.Visible = False
            Me.fraYearW2C.Visible = False
            Me.fraYear.Visible = False
            Me.cmdSelectAll.Enabled = False
            Me.cmdUp.Enabled = False
            Me.cmdDown.Enabled = False
            Me.cmdPrint.Enabled = False
            Me.cmdPreview.Enabled = False
            Me.btCallView.Enabled = False
            Me.cmdTestPrint.Enabled = False
            If Not String.IsNullOrEmpty(msg) Then
                ' The alignment combos are set to index 6 only when a real message is shown.
                Me.cboLineUpDown.SelectedIndex = 6
                Me.cboLeftRight.SelectedIndex = 6
            End If
            Me.fraAlign.Enabled = False
            Me.fraPayees.Visible = False
            txtCount.Text = String.Empty
            txtAmt.Text = String.Empty
            txtFedTax.Text = String.Empty
            txtPrinted.Text = String.Empty
            diffTaxYear = False
            CalendarYearFormat(diffTaxYear)
            Return
        Catch ex As Exception
            Return
        End Try
    End Sub
    Private Sub RecordFoundUi()
        Me.lblMessage.Visible = False
        Dim diffTaxYear As Boolean = True
        Call DiplayRecipientList(diffTaxYear)
        Me.lbSort.Visible = True
        Me.cboSort.Visible = True
        Me.cmdSelectAll.Enabled = True
        ' Moving up is disabled while W-3C is selected.
        Me.cmdUp.Enabled = Not optW3C.Checked
        Me.cmdDown.Enabled = True
        Me.cmdPrint.Enabled = True
        ' For 1096 or W-3, printing stays disabled when the printed list is empty.
        If lstPrinted.Items.Count = 0 AndAlso opt1096.CheckState = CheckState.Checked Then
            Me.cmdPrint.Enabled = False
        End If
        If lstPrinted.Items.Count = 0 AndAlso optW3.Checked Then
            Me.cmdPrint.Enabled = False
        End If
        Me.cmdPreview.Enabled = True
        Me.btCallView.Enabled = True
        Me.cmdTestPrint.Visible = True
        Me.cmdTestPrint.Enabled = True
        Me.fraAlign.Visible = True
        Me.fraAlign.Enabled = True
        fraPayees.Visible = True
        ' Pre-printed is chosen by default only when the continuation checkbox is both hidden and
        ' unchecked.
        If chkContinuation.Visible = False AndAlso chkContinuation.CheckState = CheckState.Unchecked Then
            optPreprinted.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' count is a string converted with CDbl. Its whole-number value must not exceed lstSSN's item
    ''' count, and non-numeric text throws into the handler below. Each checked copy runs its own
    ''' pass over the first count entries of lstSSN before calling Print1098.
    ''' </summary>
    Private Sub Print1098(ByRef output As String, ByRef count As String, ByRef printType As String, ByRef addPrint As String, ByRef printYear As Integer)
        Try
            ' The print error flag is reset before any copy is prepared.
            PrintTax1098.BPrintError = False
            Dim strType As String
            If chkA.CheckState = CheckState.Checked Then
                strType = "A"
                If CDbl(count) > 0 Then
                    Dim iArrPos As Integer
                    lstTemp.Items.Clear()
                    iArrPos = 0
                    Do Until iArrPos = CDbl(count)
                        ' The first count entries of lstSSN are staged in lstTemp for this copy.
                        lstTemp.Items.Add(lstSSN.Items(iArrPos).ToString)
                        iArrPos = iArrPos + 1
                    Loop
                    iArrPos = 0
                    Do Until iArrPos = lstTemp.Items.Count
                        ' For "123456789" + 10 spaces + "07", GetLeft 9 gives "123456789" and the
                        ' trimmed GetRight 3 gives "07". The last prepared entry's values remain
                        ' in the text boxes afterwards.
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(iArrPos).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(iArrPos).ToString, 3))
                        _vm1098.Prepare1098(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        iArrPos = iArrPos + 1
                    Loop
                End If
                ' Additional second-form text is applied after preparation and before printing
                ' this copy.
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1098.PrintOnSecondForm(addPrint)
                End If
                _vm1098.Print1098(output, strType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType, printYear)
            End If
            ' Copy B repeats the same preparation and adds last-four SSN masking when optYes is
            ' on.
            If chkB.CheckState = CheckState.Checked Then
                strType = "B"
                If CDbl(count) > 0 Then
                    Dim iArrPos As Integer
                    lstTemp.Items.Clear()
                    iArrPos = 0
                    Do Until iArrPos = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(iArrPos).ToString)
                        iArrPos = iArrPos + 1
                    Loop
                    iArrPos = 0
                    Do Until iArrPos = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(iArrPos).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(iArrPos).ToString, 3))
                        _vm1098.Prepare1098(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        iArrPos = iArrPos + 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1098.PrintOnSecondForm(addPrint)
                End If
                If (optYes.Checked = True) Then
                    _vm1098.PrintLast4Ssn()
                End If
                _vm1098.Print1098(output, strType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType, printYear)
            End If
            ' Copy C repeats the preparation and may add a totals page.
            If chkC.CheckState = CheckState.Checked Then
                strType = "C"
                If CDbl(count) > 0 Then
                    Dim iArrPos As Integer
                    lstTemp.Items.Clear()
                    iArrPos = 0
                    Do Until iArrPos = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(iArrPos).ToString)
                        iArrPos = iArrPos + 1
                    Loop
                    iArrPos = 0
                    Do Until iArrPos = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(iArrPos).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(iArrPos).ToString, 3))
                        _vm1098.Prepare1098(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        iArrPos = iArrPos + 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1098.PrintOnSecondForm(addPrint)
                End If
                ' txtTrans still holds the last prepared entry's transaction, so the totals page
                ' appears only when lstSSN ends with the totals entry appended by the view path.
                ' Void is added before totals, so totals stays last.
                If (chkTotal.Checked = True AndAlso txtTrans.Text = _vm.ValueOfTransIdForTotals) Then
                    Dim iArrPos As Integer
                    iArrPos = 0
                    Do Until iArrPos = CDbl(count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(iArrPos).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(iArrPos).ToString, 3))
                        _vm1098.Combined1098(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        iArrPos = iArrPos + 1
                    Loop
                    ' After the combine loop, txtTrans again holds the last entry's id, which is
                    ' the totals id passed here.
                    _vm1098.PrintTotal(txtCompID.Text, txtTrans.Text)
                End If

                _vm1098.Print1098(output, strType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType, printYear)
            End If
            ' Any output other than "View" marks every entry printed after all copies, including
            ' the "99999" pseudo-entries.
            If output <> "View" Then
                Dim iArrPos As Integer
                iArrPos = 0
                Do Until iArrPos = CDbl(count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(iArrPos).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(iArrPos).ToString, 3))
                    _vm1098.SetPrinted1098(txtRecipId.Text, txtTrans.Text)
                    iArrPos = iArrPos + 1
                Loop
            End If
        Catch ex As Exception
            ' The error is shown in a critical message box. Entries after the failure point are
            ' not marked printed.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Print 1098 Form")
        End Try

    End Sub

End Class
