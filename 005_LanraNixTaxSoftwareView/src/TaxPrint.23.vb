' Prints 1099-PATR and 1099-R forms for the recipients listed in lstSSN by driving the _vm1099Patr
' and _vm1099R view models. For each checked copy box, the first count entries of lstSSN are
' copied into lstTemp. Each entry is split into a recipient id and a trans code, the view model is
' prepared per entry, optional settings are applied, and then the copy is printed. The txtRecipId
' and txtTrans text boxes are reused as scratch storage, so after each loop they hold the last
' entry's values, and the totals check depends on that. After all copies are done, and when output
' is not "View", every entry is marked as printed.
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.ViewModel

Partial Class TaxPrint
    Inherits System.Windows.Forms.Form


#Region "1099-PATR"
    ''' <summary>
    ''' Print1099Patr handles copies A, B and C in that order. count arrives as a String and is
    ''' converted to a number wherever it is compared with the Integer i. If count is larger than
    ''' the number of items in lstSSN, the indexer throws, and the Catch block shows the message
    ''' instead of finishing.
    ''' </summary>
    Private Sub Print1099Patr(ByRef output As String, ByRef count As String, ByRef printType As String, ByRef addPrint As String, ByRef printYear As Integer)
        Try

            ' Clears the error flag on PrintTax1099Patr before any copy runs. It is reached
            ' through the type name, so the flag is shared rather than held per form instance.
            PrintTax1099Patr.BPrintError = False

            Dim sBoxNum As String
            Dim i As Integer
            If chkA.CheckState = System.Windows.Forms.CheckState.Checked Then
                sBoxNum = "A"
                ' When count is zero, Prepare1099Patr is never called and Print1099Patr still runs
                ' with whatever the view model already holds.
                If count > 0 Then
                    ' lstTemp is cleared first so entries from an earlier copy or an earlier run
                    ' are not prepared twice. It ends up holding exactly the first count entries
                    ' of lstSSN.
                    lstTemp.Items.Clear()
                    i = 0
                    Do Until i = count
                        lstTemp.Items.Add(lstSSN.Items(i).ToString)
                        i = i + 1
                    Loop
                    i = 0
                    Do Until i = lstTemp.Items.Count
                        ' The id comes from GetLeft with length 9 and the trans code from GetRight
                        ' with length 3, both trimmed. Each is written to a text box, and those
                        ' text boxes, not locals, are what gets passed to the view model.
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString, 3))
                        ' Prepare1099Patr is called once per entry with the company id from
                        ' txtCompID, so a single Print call covers every selected recipient.
                        _vm1099Patr.Prepare1099Patr(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        i = i + 1
                    Loop
                End If
                ' PrintOnBlankForm is only called when addPrint differs from
                ' PrintTaxForms.NoAdditionalPrinting, and it is called before Print1099Patr so the
                ' setting applies to this copy.
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099Patr.PrintOnBlankForm(addPrint)
                End If
                ' The two twip text boxes carry the vertical and horizontal print offsets as text.
                ' sBoxNum tells the view model which copy is being printed.
                _vm1099Patr.Print1099Patr(output, sBoxNum, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType, printYear)
            End If

            If chkB.CheckState = System.Windows.Forms.CheckState.Checked Then

                sBoxNum = "B"
                If count > 0 Then
                    lstTemp.Items.Clear()
                    i = 0
                    Do Until i = count
                        lstTemp.Items.Add(lstSSN.Items(i).ToString)
                        i = i + 1
                    Loop
                    i = 0
                    Do Until i = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString, 3))
                        _vm1099Patr.Prepare1099Patr(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        i = i + 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099Patr.PrintOnBlankForm(addPrint)
                End If
                ' For 1099-PATR, only copy B calls PrintLast4Ssn, and only when optYes is checked.
                ' It runs after preparation and before printing.
                If optYes.Checked = True Then
                    _vm1099Patr.PrintLast4Ssn()
                End If
                _vm1099Patr.Print1099Patr(output, sBoxNum, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType, printYear)
            End If

            If chkC.CheckState = System.Windows.Forms.CheckState.Checked Then

                sBoxNum = "C"
                If count > 0 Then
                    lstTemp.Items.Clear()
                    i = 0
                    Do Until i = count
                        lstTemp.Items.Add(lstSSN.Items(i).ToString)
                        i = i + 1
                    Loop
                    i = 0
                    Do Until i = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString, 3))
                        _vm1099Patr.Prepare1099Patr(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        i = i + 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099Patr.PrintOnBlankForm(addPrint)
                End If
                ' Totals are only added on copy C for 1099-PATR. They also require chkTotal to be
                ' checked and the current trans code to match the view model's totals value.
                If chkTotal.Checked = True Then
                    ' txtTrans.Text still holds the trans code of the last entry handled by the
                    ' loop above. When count is zero, it keeps whatever value it had before this
                    ' copy.
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        i = 0
                        Do Until i = count
                            ' This loop reads lstSSN directly instead of lstTemp, but it walks the
                            ' same first count entries. Combined1099Patr is called once per
                            ' recipient before PrintTotal.
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                            _vm1099Patr.Combined1099Patr(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            i = i + 1
                        Loop
                        ' By this point txtTrans holds the last entry's trans code again, and that
                        ' code is what PrintTotal receives.
                        _vm1099Patr.PrintTotal(txtCompID.Text, txtTrans.Text)
                    End If
                End If
                _vm1099Patr.Print1099Patr(output, sBoxNum, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType, printYear)
            End If
            ' This runs once, after every copy, whichever boxes were checked, and even when none
            ' were. Every entry is marked as printed unless output is exactly "View".
            If output <> "View" Then
                i = 0
                Do Until i = count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1099Patr.SetPrinted1099Patr(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If

        Catch ex As Exception
            ' Any exception from the loops or the view model ends the whole method here. Copies
            ' already sent stay sent, and the printed flags are not set.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Print 1099-OID Form")
        End Try
    End Sub
#End Region
#Region "1099-R"
    ''' <summary>
    ''' Print1099R follows the same pattern as Print1099Patr, for copies A to D and then copies 1
    ''' and 2. It uses PrintOnSecondForm, passes a third offset from txtTwip2ndForm, and takes no
    ''' print year.
    ''' </summary>
    Private Sub Print1099R(ByRef output As String, ByRef count As String, ByRef printType As String, ByRef addPrint As String)
        Try
            ' Clears the error flag on PrintTax1099R, which is reached through the type name,
            ' before any 1099-R copy runs.
            PrintTax1099R.BPrintError = False

            Dim sBoxNum As String
            Dim i As Integer

            '************************FIRST OPTION**************************
            If chkA.CheckState = System.Windows.Forms.CheckState.Checked Then
                sBoxNum = "A"
                If count > 0 Then
                    lstTemp.Items.Clear()
                    i = 0
                    Do Until i = count
                        lstTemp.Items.Add(lstSSN.Items(i).ToString)
                        i = i + 1
                    Loop
                    i = 0
                    Do Until i = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString, 3))
                        _vm1099R.Prepare1099R(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        i = i + 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099R.PrintOnSecondForm(addPrint)
                End If
                ' Print1099R receives three offset strings, the third from txtTwip2ndForm, so the
                ' two form layouts can be positioned separately.
                _vm1099R.Print1099R(output, sBoxNum, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, printType)
            End If
            '*************************************************************
            If chkB.CheckState = System.Windows.Forms.CheckState.Checked Then

                sBoxNum = "B"
                If count > 0 Then
                    lstTemp.Items.Clear()
                    i = 0
                    Do Until i = count
                        lstTemp.Items.Add(lstSSN.Items(i).ToString)
                        i = i + 1
                    Loop
                    i = 0
                    Do Until i = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString, 3))

                        _vm1099R.Prepare1099R(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        i = i + 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099R.PrintOnSecondForm(addPrint)
                End If
                ' For 1099-R, PrintLast4Ssn is called on both copy B and copy C when optYes is
                ' checked. It is not called on A, D, 1 or 2.
                If optYes.Checked = True Then
                    _vm1099R.PrintLast4Ssn()
                End If
                _vm1099R.Print1099R(output, sBoxNum, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, printType)

            End If
            If chkC.CheckState = System.Windows.Forms.CheckState.Checked Then

                sBoxNum = "C"
                If count > 0 Then
                    lstTemp.Items.Clear()
                    i = 0
                    Do Until i = count
                        lstTemp.Items.Add(lstSSN.Items(i).ToString)
                        i = i + 1
                    Loop
                    i = 0
                    Do Until i = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString, 3))
                        _vm1099R.Prepare1099R(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        i = i + 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099R.PrintOnSecondForm(addPrint)
                End If
                If optYes.Checked = True Then
                    _vm1099R.PrintLast4Ssn()
                End If
                _vm1099R.Print1099R(output, sBoxNum, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, printType)

            End If
            ' Copy D is the only 1099-R copy that can add totals.
            If chkD.CheckState = System.Windows.Forms.CheckState.Checked Then
                sBoxNum = "D"
                If count > 0 Then
                    lstTemp.Items.Clear()
                    i = 0
                    Do Until i = count
                        lstTemp.Items.Add(lstSSN.Items(i).ToString)
                        i = i + 1
                    Loop
                    i = 0
                    Do Until i = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString, 3))
                        _vm1099R.Prepare1099R(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        i = i + 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099R.PrintOnSecondForm(addPrint)
                End If
                If chkTotal.Checked = True Then
                    ' As with the PATR copy C, this compares the last prepared entry's trans code,
                    ' left in txtTrans, with _vm.ValueOfTransIdForTotals.
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        i = 0
                        Do Until i = count
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                            ' Combined1099R is called for each of the first count entries of
                            ' lstSSN, and then PrintTotal is called once with the last entry's
                            ' trans code.
                            _vm1099R.Combined1099R(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            i = i + 1
                        Loop
                        _vm1099R.PrintTotal(txtCompID.Text, txtTrans.Text)
                    End If
                End If
                _vm1099R.Print1099R(output, sBoxNum, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, printType)
            End If
            '********************SECOND FORM*******************
            If chk1.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' Copies 1 and 2 use the same prepare and print steps as the lettered copies. Only
                ' sBoxNum tells the view model that the second form is meant.
                sBoxNum = "1"
                If count > 0 Then
                    lstTemp.Items.Clear()
                    i = 0
                    Do Until i = count
                        lstTemp.Items.Add(lstSSN.Items(i).ToString)
                        i = i + 1
                    Loop
                    i = 0
                    Do Until i = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString, 3))
                        _vm1099R.Prepare1099R(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        i = i + 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099R.PrintOnSecondForm(addPrint)
                End If
                _vm1099R.Print1099R(output, sBoxNum, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, printType)
            End If

            If chk2.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' Every checked copy rebuilds lstTemp and prepares all entries again, so the view
                ' model is filled afresh before each Print1099R call.
                sBoxNum = "2"
                If count > 0 Then
                    lstTemp.Items.Clear()
                    i = 0
                    Do Until i = count
                        lstTemp.Items.Add(lstSSN.Items(i).ToString)
                        i = i + 1
                    Loop
                    i = 0
                    Do Until i = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString, 3))
                        _vm1099R.Prepare1099R(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        i = i + 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099R.PrintOnSecondForm(addPrint)
                End If
                _vm1099R.Print1099R(output, sBoxNum, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, printType)
            End If

            'If the operation is print then save the status in database
            If output <> "View" Then
                ' One SetPrinted99R call is made per entry after all 1099-R copies, using the same
                ' id and trans code split as the print loops.
                i = 0
                Do Until i = count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1099R.SetPrinted99R(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                Loop
            End If
        Catch ex As Exception
            ' Shows the exception text in a critical message box. The error is not rethrown, so
            ' the caller carries on as if the method had returned normally.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Print 1099-R Form")
        End Try


    End Sub
#End Region
End Class
