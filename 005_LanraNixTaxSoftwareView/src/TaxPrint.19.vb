' Prints 1098-E, 1098-T and 1099-A forms for the recipients listed in lstSSN, with one routine per
' form type and all three built the same way. For each checked copy (chkA, chkB, chkC), a routine
' copies the first count entries of lstSSN into lstTemp. It splits each entry into a 9-character
' recipient id and a 3-character transaction id and hands them, with txtCompID, to the form's view
' model to prepare. It then calls the view model's print method once for that copy, passing the
' twip offsets from the text boxes. txtRecipId and txtTrans serve as shared scratch state between
' the steps, and unless output is "View", each listed recipient is marked printed afterwards.
Imports System.Windows.Forms
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Class TaxPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prints the checked copies of 1098-E. count is a String but is compared numerically through
    ''' VB's implicit conversion, so it must hold a whole number from 0 up to lstSSN.Items.Count. A
    ''' non-numeric or larger value throws inside the Try and ends in the message box below.
    ''' </summary>
    Private Sub Print1098E(ByRef output As String, ByRef count As String, ByRef printType As String, ByRef addPrint As String)
        Try
            ' Clears the shared BPrintError flag on PrintTax1098E before any copy is printed, so a
            ' value set during an earlier run does not carry into this one.
            PrintTax1098E.BPrintError = False
            Dim v As String
            Dim i As Integer

            ' Copy A is the plain path: it prepares recipients and prints, with no last-4 SSN
            ' option and no totals.
            If chkA.CheckState = CheckState.Checked Then
                v = "A"
                If count > 0 Then

                    ' Clearing lstTemp first stops entries from a previous copy or run from being
                    ' prepared a second time.
                    lstTemp.Items.Clear()

                    'get all checked items into list temp
                    i = 0
                    ' Only the first count entries of lstSSN are taken, so the checked recipients
                    ' must sit at the top of that list.
                    While i <> count
                        lstTemp.Items.Add(lstSSN.Items(i).ToString)
                        i = i + 1
                    End While

                    i = 0
                    While i <> lstTemp.Items.Count
                        ' Each entry packs the recipient id in its first 9 characters and the
                        ' transaction id in its last 3. For example, "AAAAAAAAA ... 012" yields
                        ' recipient "AAAAAAAAA" and transaction "012", each trimmed of spaces.
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString, 3))
                        ' Every recipient is passed to Prepare1098E before the single Print1098E
                        ' call for this copy, so all Prepare calls must finish before printing.
                        _vm1098E.Prepare1098E(txtCompID.Text, txtRecipId.Text, txtTrans.Text)

                        i = i + 1
                    End While

                End If
                ' Blank-form output is switched on only when addPrint differs from
                ' PrintTaxForms.NoAdditionalPrinting, and it is set before Print1098E so that it
                ' affects this copy.
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1098E.PrintOnBlankForm(addPrint)
                End If
                ' The three twip values shift the print vertically, horizontally and for the
                ' second form on the page. v tells the view model which copy letter to print.
                _vm1098E.Print1098E(output, v, txtTwipUpDown1.text, txtTwipLeftRight.Text, txtTwip2ndForm.text, printType)
            End If

            If chkB.CheckState = CheckState.Checked Then
                v = "B"
                If count > 0 Then

                    lstTemp.Items.Clear()

                    'get all checked items into list temp
                    i = 0
                    While i <> count
                        lstTemp.Items.Add(lstSSN.Items(i).ToString)
                        i = i + 1
                    End While

                    i = 0
                    While i <> lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString, 3))
                        _vm1098E.Prepare1098E(txtCompID.Text, txtRecipId.Text, txtTrans.Text)

                        i = i + 1
                    End While
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1098E.PrintOnBlankForm(addPrint)
                End If
                ' When optYes is selected, copy B calls PrintLast4Ssn before printing. Copies A
                ' and C never make this call.
                If optYes.Checked Then
                    _vm1098E.PrintLast4Ssn()
                End If
                _vm1098E.Print1098E(output, v, txtTwipUpDown1.text, txtTwipLeftRight.Text, txtTwip2ndForm.text, printType)
            End If

            If chkC.CheckState = CheckState.Checked Then
                v = "C"
                If count > 0 Then

                    lstTemp.Items.Clear()

                    'get all checked items into list temp
                    i = 0
                    While i <> count
                        lstTemp.Items.Add(lstSSN.Items(i).ToString)
                        i = i + 1
                    End While

                    i = 0
                    While i <> lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString, 3))
                        _vm1098E.Prepare1098E(txtCompID.Text, txtRecipId.Text, txtTrans.Text)

                        i = i + 1
                    End While
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1098E.PrintOnBlankForm(addPrint)
                End If
                ' The totals block runs only when chkTotal is checked and txtTrans holds
                ' ValueOfTransIdForTotals. txtTrans still holds the last entry's transaction id
                ' from the loop above, or whatever it held earlier if count is 0.
                If chkTotal.Checked Then
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then

                        i = 0
                        ' This loop reads lstSSN directly rather than lstTemp. With count entries
                        ' it covers the same recipients that were just prepared.
                        While i <> count
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                            ' Each recipient is added through Combined1098E before PrintTotal
                            ' runs, so the total reflects every listed entry.
                            _vm1098E.Combined1098E(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            i = i + 1
                        End While

                        ' After the loop, txtTrans holds the last entry's transaction id, and that
                        ' value is what PrintTotal receives.
                        _vm1098E.PrintTotal(txtCompID.Text, txtTrans.Text)

                    End If
                End If

                _vm1098E.Print1098E(output, v, txtTwipUpDown1.text, txtTwipLeftRight.Text, txtTwip2ndForm.text, printType)
            End If

            ' Any output value other than exactly "View" counts as real printing. Recipients are
            ' then marked as printed only after every checked copy has gone through.
            If output <> "View" Then

                'set frmL1099As.printed form to "PRINTED" so code zero out irs totals
                i = 0
                While i <> count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    ' Every one of the first count entries is marked printed, even if no copy
                    ' checkbox was ticked.
                    _vm1098E.SetPrinted1098E(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                End While
            End If

        Catch ex As Exception
            ' An exception in any step skips the remaining copies and the printed marking. Copies
            ' already sent to the view model stay sent.
            MsgBox(ex.Message, vbCritical, "Print 1098-E Form")
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors Print1098E step for step, with each call going to _vm1098T and the error flag reset
    ''' on PrintTax1098T.
    ''' </summary>
    Private Sub Print1098T(ByRef output As String, ByRef count As String, ByRef printType As String, ByRef addPrint As String)
        Try
            PrintTax1098T.BPrintError = False
            Dim v As String
            Dim i As Integer

            If chkA.CheckState = CheckState.Checked Then
                v = "A"
                If count > 0 Then

                    lstTemp.Items.Clear()

                    'get all checked items into list temp
                    i = 0
                    While i <> count
                        lstTemp.Items.Add(lstSSN.Items(i).ToString)
                        i = i + 1
                    End While

                    i = 0
                    While i <> lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString, 3))
                        _vm1098T.Prepare1098T(txtCompID.Text, txtRecipId.Text, txtTrans.Text)

                        i = i + 1
                    End While
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1098T.PrintOnBlankForm(addPrint)
                End If
                _vm1098T.Print1098T(output, v, txtTwipUpDown1.text, txtTwipLeftRight.Text, txtTwip2ndForm.text, printType)
            End If

            If chkB.CheckState = CheckState.Checked Then
                v = "B"
                If count > 0 Then

                    lstTemp.Items.Clear()

                    'get all checked items into list temp
                    i = 0
                    While i <> count
                        lstTemp.Items.Add(lstSSN.Items(i).ToString)
                        i = i + 1
                    End While

                    i = 0
                    While i <> lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString, 3))
                        _vm1098T.Prepare1098T(txtCompID.Text, txtRecipId.Text, txtTrans.Text)

                        i = i + 1
                    End While
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1098T.PrintOnBlankForm(addPrint)
                End If
                If optYes.Checked Then
                    _vm1098T.PrintLast4Ssn()
                End If

                _vm1098T.Print1098T(output, v, txtTwipUpDown1.text, txtTwipLeftRight.Text, txtTwip2ndForm.text, printType)
            End If

            If chkC.CheckState = CheckState.Checked Then
                v = "C"
                If count > 0 Then

                    lstTemp.Items.Clear()

                    'get all checked items into list temp
                    i = 0
                    While i <> count
                        lstTemp.Items.Add(lstSSN.Items(i).ToString)
                        i = i + 1
                    End While

                    i = 0
                    While i <> lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString, 3))
                        _vm1098T.Prepare1098T(txtCompID.Text, txtRecipId.Text, txtTrans.Text)

                        i = i + 1
                    End While
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1098T.PrintOnBlankForm(addPrint)
                End If
                If chkTotal.Checked Then
                    ' As for 1098-E, totals depend on txtTrans still holding the last prepared
                    ' entry's transaction id when the comparison is made.
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then

                        i = 0
                        While i <> count
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                            _vm1098T.Combined1098T(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            i = i + 1
                        End While

                        ' PrintTotal receives the transaction id left in txtTrans by the
                        ' Combined1098T loop.
                        _vm1098T.PrintTotal(txtCompID.Text, txtTrans.Text)
                    End If
                End If

                _vm1098T.Print1098T(output, v, txtTwipUpDown1.text, txtTwipLeftRight.Text, txtTwip2ndForm.text, printType)
            End If

            ' Marking is skipped for preview ("View") output, so a preview can be repeated without
            ' recording the forms as printed.
            If output <> "View" Then

                'set frmL1099As.printed form to "PRINTED" so code zero out irs totals
                i = 0
                While i <> count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    _vm1098T.SetPrinted1098T(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                End While
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Print 1098-T Form")
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same flow as Print1098E but adds printYear. Its print calls pass no second-form
    ''' twip offset, so only the vertical and horizontal shifts apply.
    ''' </summary>
    Private Sub Print1099A(ByRef output As String, ByRef count As String, ByRef printType As String, ByRef addPrint As String, ByRef printYear As Integer)
        Try
            ' Resets PrintTax1099A.BPrintError so that an error flag from a previous run does not
            ' affect this one.
            PrintTax1099A.BPrintError = False
            Dim v As String
            Dim i As Integer

            If chkA.CheckState = CheckState.Checked Then
                v = "A"
                If count > 0 Then

                    lstTemp.Items.Clear()

                    'get all checked items into list temp
                    i = 0
                    While i <> count
                        lstTemp.Items.Add(lstSSN.Items(i).ToString)
                        i = i + 1
                    End While

                    i = 0
                    While i <> lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString, 3))
                        _vm1099A.Prepare1099A(txtCompID.Text, txtRecipId.Text, txtTrans.Text)

                        i = i + 1
                    End While
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099A.PrintOnBlankForm(addPrint)
                End If
                ' printYear is passed through to Print1099A unchanged for each copy, after the two
                ' twip offsets and printType.
                _vm1099A.Print1099A(output, v, txtTwipUpDown1.text, txtTwipLeftRight.Text, printType, printYear)
            End If

            If chkB.CheckState = CheckState.Checked Then
                v = "B"
                If count > 0 Then

                    lstTemp.Items.Clear()

                    'get all checked items into list temp
                    i = 0
                    While i <> count
                        lstTemp.Items.Add(lstSSN.Items(i).ToString)
                        i = i + 1
                    End While

                    i = 0
                    While i <> lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString, 3))
                        _vm1099A.Prepare1099A(txtCompID.Text, txtRecipId.Text, txtTrans.Text)

                        i = i + 1
                    End While
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099A.PrintOnBlankForm(addPrint)
                End If
                ' As with the other forms, only copy B applies PrintLast4Ssn, and it is called
                ' before Print1099A.
                If optYes.Checked Then
                    _vm1099A.PrintLast4Ssn()
                End If
                _vm1099A.Print1099A(output, v, txtTwipUpDown1.text, txtTwipLeftRight.Text, printType, printYear)
            End If

            If chkC.CheckState = CheckState.Checked Then
                v = "C"
                If count > 0 Then

                    lstTemp.Items.Clear()

                    'get all checked items into list temp
                    i = 0
                    While i <> count
                        lstTemp.Items.Add(lstSSN.Items(i).ToString)
                        i = i + 1
                    End While

                    i = 0
                    While i <> lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString, 3))
                        _vm1099A.Prepare1099A(txtCompID.Text, txtRecipId.Text, txtTrans.Text)

                        i = i + 1
                    End While
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099A.PrintOnBlankForm(addPrint)
                End If
                If chkTotal.Checked Then
                    ' The comparison uses the transaction id left in txtTrans by the preceding
                    ' Prepare1099A loop.
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then

                        i = 0
                        While i <> count
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                            _vm1099A.Combined1099A(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            i = i + 1
                        End While

                        ' Combined1099A has run for every listed recipient by this point, so
                        ' PrintTotal follows all of those calls.
                        _vm1099A.PrintTotal(txtCompID.Text, txtTrans.Text)
                    End If
                End If

                _vm1099A.Print1099A(output, v, txtTwipUpDown1.text, txtTwipLeftRight.Text, printType, printYear)
            End If

            If output <> "View" Then

                'set frmL1099As.printed form to "PRINTED" so code zero out irs totals
                i = 0
                While i <> count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString, 3))
                    ' Marks each of the first count lstSSN recipients as printed through
                    ' SetPrinted1099A, using the same 9/3 character split as above.
                    _vm1099A.SetPrinted1099A(txtRecipId.Text, txtTrans.Text)
                    i = i + 1
                End While
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Print 1099-A Form")
        End Try
    End Sub

End Class
