' Prints 1099-S, 5498 and W-2G forms for the first count recipient rows listed in lstSSN, one pass
' per checked copy box. For each checked copy, the rows are copied into lstTemp, and each row is
' split into a recipient id and a transaction code through the txtRecipId and txtTrans text boxes.
' The split values are handed to the matching view model to prepare, extra printing and last-4 SSN
' options are applied, and that copy is printed with offsets taken from the twip text boxes.
' Unless output is "View", every row is then marked printed. txtRecipId and txtTrans are scratch
' state shared by all loops, so their values change as each loop runs.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' count arrives as text and is converted with CDbl on every comparison, so it must hold a
    ''' non-negative whole number no larger than lstSSN.Items.Count. A larger value makes
    ''' lstSSN.Items(intI) throw, and the Catch below reports it. The copies are handled in a fixed
    ''' order: A, then B, then C, then printed-marking.
    ''' </summary>
    Private Sub Print1099S(ByRef output As String, ByRef count As String, ByRef printType As String, ByRef addPrint As String, ByRef printYear As Integer)

        Try
            ' Clears the shared error flag on PrintTax1099S before any copy is printed.
            PrintTax1099S.bPrintError = False
            Dim areaTaxType As String
            Dim intI As Integer

            ' For 1099-S, copy A gets no last-4 SSN option; only copy B checks optYes.
            If chkA.CheckState = CheckState.Checked Then
                areaTaxType = "A"
                If CDbl(count) > 0 Then
                    ' lstTemp is emptied first, so it holds exactly the first count rows of lstSSN
                    ' for this copy and never carries rows over from a previous copy.
                    lstTemp.Items.Clear()
                    intI = 0

                    Do Until intI = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(intI).ToString)
                        intI = intI + 1
                    Loop
                    intI = 0

                    Do Until intI = lstTemp.Items.Count
                        ' Each row holds the recipient id in its first 9 characters and the
                        ' transaction code in its last 3. For example, the row "123456789 001"
                        ' yields recipient "123456789" and transaction "001"; Trim drops padding
                        ' when a part is shorter.
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(intI).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(intI).ToString, 3))
                        ' Every row is prepared before the copy is printed, so Print1099S below
                        ' works on all prepared recipients of this pass.
                        _vm1099S.Prepare1099S(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        intI = intI + 1
                    Loop

                End If
                ' Any addPrint value other than PrintTaxForms.NoAdditionalPrinting is passed on
                ' unchanged to the view model before printing.
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then

                    _vm1099S.PrintOnBlankForm(addPrint)
                End If
                ' The vertical and horizontal offsets are passed as the raw text of the twip
                ' boxes; areaTaxType tells the view model which copy this pass prints.
                _vm1099S.Print1099S(output, areaTaxType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType, printYear)
            End If

            If chkB.CheckState = CheckState.Checked Then
                areaTaxType = "B"
                ' The same row preparation is repeated for copy B, because each Print1099S call
                ' handles one copy only.
                If CDbl(count) > 0 Then
                    lstTemp.Items.Clear()
                    intI = 0

                    Do Until intI = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(intI).ToString)
                        intI = intI + 1
                    Loop
                    intI = 0

                    Do Until intI = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(intI).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(intI).ToString, 3))
                        _vm1099S.Prepare1099S(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        intI = intI + 1
                    Loop

                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then

                    _vm1099S.PrintOnBlankForm(addPrint)
                End If
                ' Masks the recipient SSN to its last four digits on copy B only, when the Yes
                ' option is selected.
                If optYes.Checked = True Then
                    _vm1099S.PrintLast4Ssn()
                End If
                _vm1099S.Print1099S(output, areaTaxType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType, printYear)
            End If

            If chkC.CheckState = CheckState.Checked Then
                areaTaxType = "C"
                If CDbl(count) > 0 Then
                    lstTemp.Items.Clear()
                    intI = 0

                    Do Until intI = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(intI).ToString)
                        intI = intI + 1
                    Loop
                    intI = 0

                    Do Until intI = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(intI).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(intI).ToString, 3))
                        _vm1099S.Prepare1099S(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        intI = intI + 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then

                    _vm1099S.PrintOnBlankForm(addPrint)
                End If
                ' Totals are printed only on copy C, and only when chkTotal is checked and
                ' txtTrans matches _vm.ValueOfTransIdForTotals. txtTrans still holds the code of
                ' the last row prepared above. When count is 0 it holds whatever it held before
                ' this method ran.
                If chkTotal.Checked = True Then
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        intI = 0

                        ' Every row of lstSSN is fed to Combined1099S, and PrintTotal then runs
                        ' once with the transaction code of the last row. For example, with count
                        ' 3, rows 0, 1 and 2 are combined, and PrintTotal gets row 2's code.
                        Do Until intI = CDbl(count)
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(intI).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(intI).ToString, 3))
                            _vm1099S.Combined1099S(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            intI = intI + 1
                        Loop
                        _vm1099S.PrintTotal(txtCompID.Text, txtTrans.Text)
                    End If
                End If
                ' The totals work above finishes before this call, so copy C is printed after any
                ' totals are built.
                _vm1099S.Print1099S(output, areaTaxType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType, printYear)
            End If

            ' Marking reads lstSSN directly rather than lstTemp, so it runs even when no copy box
            ' is checked. Only output "View" skips it. For example, output "Printer" with count 2
            ' marks rows 0 and 1 as printed.
            If output <> "View" Then
                intI = 0

                Do Until intI = CDbl(count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(intI).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(intI).ToString, 3))
                    _vm1099S.SetPrinted1099S(txtRecipId.Text, txtTrans.Text)
                    intI = intI + 1
                Loop

            End If

        Catch ex As Exception
            ' Any exception, including CDbl failing on non-numeric count, stops the remaining
            ' copies and marking. Work already sent to the view model before the failure is not
            ' undone.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Print 1099-S Form")
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same per-copy flow as Print1099S, but takes no printYear and handles copies A
    ''' and B only. Extra printing goes through PrintOnSecondForm, and Print5498 also gets the
    ''' txtTwip2ndForm offset.
    ''' </summary>
    Private Sub Print5498(ByRef output As String, ByRef count As String, ByRef printType As String, ByRef addPrint As String)
        Try
            ' Clears the shared error flag on PrintTax5498 before printing starts.
            PrintTax5498.bPrintError = False

            Dim areaTaxType As String
            Dim intI As Integer

            If chkA.CheckState = CheckState.Checked Then
                areaTaxType = "A"
                If CDbl(count) > 0 Then
                    lstTemp.Items.Clear()
                    intI = 0

                    Do Until intI = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(intI).ToString)
                        intI = intI + 1
                    Loop
                    intI = 0
                    ' lstTemp was just filled with count rows, so this loop prepares exactly those
                    ' rows for copy A.
                    Do Until intI = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(intI).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(intI).ToString, 3))
                        _vm5498.Prepare5498(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        intI = intI + 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then

                    ' Any addPrint value other than NoAdditionalPrinting is passed to
                    ' PrintOnSecondForm before copy A prints.
                    _vm5498.PrintOnSecondForm(addPrint)
                End If
                ' The third offset, txtTwip2ndForm, is passed on every 5498 print call, along with
                ' the two offsets shared with the other forms.
                _vm5498.Print5498(output, areaTaxType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, printType)
            End If

            If chkB.CheckState = CheckState.Checked Then
                areaTaxType = "B"
                If CDbl(count) > 0 Then
                    lstTemp.Items.Clear()
                    intI = 0

                    Do Until intI = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(intI).ToString)
                        intI = intI + 1
                    Loop
                    intI = 0

                    Do Until intI = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(intI).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(intI).ToString, 3))
                        _vm5498.Prepare5498(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        intI = intI + 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then

                    _vm5498.PrintOnSecondForm(addPrint)
                End If
                ' For 5498, only copy B applies the last-4 SSN masking.
                If optYes.Checked = True Then
                    _vm5498.PrintLast4Ssn()
                End If
                _vm5498.Print5498(output, areaTaxType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, printType)
            End If

            Select Case chkC.CheckState

                Case 1

            End Select
            ' Marks every one of the first count rows as printed through SetPrinted5498, unless
            ' output is "View".
            If output <> "View" Then
                intI = 0

                Do Until intI = CDbl(count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(intI).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(intI).ToString, 3))
                    _vm5498.SetPrinted5498(txtRecipId.Text, txtTrans.Text)
                    intI = intI + 1
                Loop

            End If

        Catch ex As Exception
            ' A failure stops the remaining work, and the message box is titled for the 5498 form.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Print 5498 Form")
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same per-copy flow for W-2G across six copy boxes, handled in the order A, B, C,
    ''' D, 1, 2. Extra printing uses PrintOnSecondForm, and printYear is passed to every PrintW2G
    ''' call.
    ''' </summary>
    Private Sub PrintW2G(ByRef output As String, ByRef count As String, ByRef printType As String, ByRef addPrint As String, ByRef printYear As Integer)

        Try
            ' Clears the shared error flag on PrintTaxW2G before printing starts.
            PrintTaxW2G.bPrintError = False
            Dim areaTaxType As String
            Dim intI As Integer

            If chkA.CheckState = CheckState.Checked Then
                areaTaxType = "A"
                If CDbl(count) > 0 Then
                    lstTemp.Items.Clear()
                    intI = 0

                    Do Until intI = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(intI).ToString)
                        intI = intI + 1
                    Loop
                    intI = 0

                    ' Prepares each copied row for copy A, using the same 9-character recipient
                    ' and 3-character transaction split as the other forms.
                    Do Until intI = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(intI).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(intI).ToString, 3))
                        _vmW2G.PrepareW2G(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        intI = intI + 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then

                    _vmW2G.PrintOnSecondForm(addPrint)
                End If
                _vmW2G.PrintW2G(output, areaTaxType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType, printYear)
            End If

            If chkB.CheckState = CheckState.Checked Then
                areaTaxType = "B"
                If CDbl(count) > 0 Then
                    lstTemp.Items.Clear()
                    intI = 0

                    Do Until intI = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(intI).ToString)
                        intI = intI + 1
                    Loop
                    intI = 0

                    Do Until intI = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(intI).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(intI).ToString, 3))
                        _vmW2G.PrepareW2G(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        intI = intI + 1
                    Loop

                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then

                    _vmW2G.PrintOnSecondForm(addPrint)
                End If
                ' Both copy B and copy C of W-2G can print only the last four SSN digits; copies
                ' A, D, 1 and 2 do not check optYes.
                If optYes.Checked = True Then
                    _vmW2G.PrintLast4Ssn()
                End If
                _vmW2G.PrintW2G(output, areaTaxType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType, printYear)
            End If

            If chkC.CheckState = CheckState.Checked Then
                areaTaxType = "C"
                If CDbl(count) > 0 Then
                    lstTemp.Items.Clear()
                    intI = 0

                    Do Until intI = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(intI).ToString)
                        intI = intI + 1
                    Loop
                    intI = 0

                    Do Until intI = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(intI).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(intI).ToString, 3))
                        _vmW2G.PrepareW2G(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        intI = intI + 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then

                    _vmW2G.PrintOnSecondForm(addPrint)
                End If
                ' Copy C repeats copy B's masking check, because each PrintW2G call handles one
                ' copy only.
                If optYes.Checked = True Then
                    _vmW2G.PrintLast4Ssn()
                End If
                _vmW2G.PrintW2G(output, areaTaxType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType, printYear)
            End If

            If chkD.CheckState = CheckState.Checked Then
                areaTaxType = "D"
                If CDbl(count) > 0 Then
                    lstTemp.Items.Clear()
                    intI = 0

                    Do Until intI = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(intI).ToString)
                        intI = intI + 1
                    Loop
                    intI = 0

                    Do Until intI = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(intI).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(intI).ToString, 3))
                        _vmW2G.PrepareW2G(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        intI = intI + 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then

                    _vmW2G.PrintOnSecondForm(addPrint)
                End If
                ' Totals for W-2G are built on copy D, and only when chkTotal is checked and the
                ' last prepared transaction code equals _vm.ValueOfTransIdForTotals. Each row goes
                ' through CombinedW2G, and PrintTotal then runs once with the last row's code.
                If chkTotal.Checked = True Then
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        intI = 0

                        Do Until intI = CDbl(count)
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(intI).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(intI).ToString, 3))
                            _vmW2G.CombinedW2G(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            intI = intI + 1
                        Loop
                        _vmW2G.PrintTotal(txtCompID.Text, txtTrans.Text)
                    End If
                End If
                ' Copy D is printed after any totals have been combined and printed.
                _vmW2G.PrintW2G(output, areaTaxType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType, printYear)
            End If

            ' Copies 1 and 2 use the same preparation and extra-printing steps as copies A through
            ' D, but offer neither masking nor totals.
            If chk1.CheckState = CheckState.Checked Then
                areaTaxType = "1"
                If CDbl(count) > 0 Then
                    lstTemp.Items.Clear()
                    intI = 0
                    Do Until intI = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(intI).ToString)
                        intI = intI + 1
                    Loop
                    intI = 0

                    Do Until intI = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(intI).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(intI).ToString, 3))
                        _vmW2G.PrepareW2G(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        intI = intI + 1
                    Loop

                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then

                    _vmW2G.PrintOnSecondForm(addPrint)
                End If
                _vmW2G.PrintW2G(output, areaTaxType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType, printYear)
            End If

            ' Copy 2 clears and refills lstTemp again, so its list matches copy 1's when count has
            ' not changed.
            If chk2.CheckState = CheckState.Checked Then
                areaTaxType = "2"
                If CDbl(count) > 0 Then
                    lstTemp.Items.Clear()
                    intI = 0

                    Do Until intI = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(intI).ToString)
                        intI = intI + 1
                    Loop
                    intI = 0

                    Do Until intI = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(intI).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(intI).ToString, 3))
                        _vmW2G.PrepareW2G(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        intI = intI + 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then

                    _vmW2G.PrintOnSecondForm(addPrint)
                End If
                _vmW2G.PrintW2G(output, areaTaxType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType, printYear)
            End If

            ' Marking uses lstSSN and count regardless of which copy boxes were checked, and
            ' "View" output leaves every row unmarked.
            If output <> "View" Then
                intI = 0

                Do Until intI = CDbl(count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(intI).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(intI).ToString, 3))
                    _vmW2G.SetPrintedW2G(txtRecipId.Text, txtTrans.Text)
                    intI = intI + 1
                Loop

            End If

        Catch ex As Exception
            ' Errors from any copy or from marking end in this message box, and the copies that
            ' follow are skipped.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Print W-2G Form")
        End Try
    End Sub

End Class
