' Prints 1099-MISC and 1099-NEC forms for a list of recipients, one pass per copy check box the
' user ticked, in the fixed order A, B, C, 1, 2, then B2. Each pass takes the first count entries
' of lstSSN. It splits each entry into a recipient id (its left part) and a transaction id (its
' right part), then hands those ids with the company id to the matching view model (_vm1099Misc or
' _vm1099Nec) to prepare. After that it applies any extra printing, the last-4 SSN option or the
' copy C totals, and finally prints that copy with the twip offsets from the form. The text boxes
' txtCompID, txtRecipId and txtTrans act as shared scratch state between the list and the view
' model, so later steps read whatever an earlier step left in them. Once every copy is done and
' output is anything but "View", each entry is marked as printed; any exception stops the run and
' is shown in a message box.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

#Region "Member Variables"

#End Region

#Region "Print Forms"

    ''' <summary>
    ''' count arrives as a String but is compared with integers, so Visual Basic converts it on each
    ''' comparison; a value that cannot convert raises an exception that the Catch below reports.
    ''' Each checked copy re-prepares the same entries, so ticking A, B and C with count = 3 makes
    ''' nine Prepare1099Misc calls and three Print1099Misc calls.
    ''' </summary>
    Private Sub Print1099Misc(ByRef output As String, ByRef count As String, ByRef printType As String, ByRef addPrint As String)
        Try
            ' Both print-error flags are cleared before any copy is produced, so a flag left set
            ' by an earlier run does not carry into this one.
            PrintTax1099Misc.BPrintError = False
            CalvitroTax1099Misc.BPrintError = False

            ' formType is set again inside each copy block and passed to Print1099Misc as the copy
            ' label, so each print call gets the label of its own block.
            Dim formType As String
            If chkA.CheckState = CheckState.Checked Then
                formType = "A"
                ' With count = 0 the preparation loop is skipped, but the copy is still printed
                ' with whatever the view model already holds.
                If count > 0 Then
                    ' lstTemp is rebuilt from scratch for every copy, so entries from an earlier
                    ' block never pile up; for count = 3 it ends with lstSSN items 0, 1 and 2.
                    lstTemp.Items.Clear()
                    Dim i2 As Integer = 0
                    ' If count is larger than lstSSN.Items.Count, indexing past the end throws,
                    ' and the Catch ends the whole run before any later copy or the
                    ' printed-marking step.
                    Do While Not i2 = count : lstTemp.Items.Add(lstSSN.Items(i2).ToString()) : i2 += 1 : Loop
                    Dim i As Integer = 0
                    ' The bound is lstTemp.Items.Count, which equals count after the copy above,
                    ' so the loop visits exactly the copied entries.
                    Do While Not i = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString(), 3))
                        ' The ids are put into locals, and after the call the locals are written
                        ' back to the text boxes. That way the text boxes hold whatever the call
                        ' leaves in those variables when it takes them by reference, and later
                        ' steps such as the totals check read those values.
                        Dim compId As String = txtCompID.Text, recipId As String = txtRecipId.Text, transId As String = txtTrans.Text
                        _vm1099Misc.Prepare1099Misc(compId, recipId, transId)
                        txtTrans.Text = transId : txtRecipId.Text = recipId : txtCompID.Text = compId
                        i += 1
                    Loop
                End If

                ' Extra printing is requested only when addPrint differs from the
                ' NoAdditionalPrinting value; for 1099-MISC it goes through PrintOnSecondForm.
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099Misc.PrintOnSecondForm(addPrint)
                End If

                ' The vertical and horizontal offsets are passed as raw text from the two twip
                ' text boxes, so any parsing of them happens in the view model.
                _vm1099Misc.Print1099Misc(output, formType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType)
            End If
            ' Copy B goes through the same preparation as copy A, and it is the first copy that
            ' can also apply the last-4 SSN option.
            If chkB.CheckState = CheckState.Checked Then
                formType = "B"
                If count > 0 Then
                    lstTemp.Items.Clear()
                    Dim i2 As Integer = 0
                    Do While Not i2 = count : lstTemp.Items.Add(lstSSN.Items(i2).ToString()) : i2 += 1 : Loop
                    Dim i As Integer = 0
                    Do While Not i = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString(), 3))
                        Dim compId As String = txtCompID.Text, recipId As String = txtRecipId.Text, transId As String = txtTrans.Text
                        _vm1099Misc.Prepare1099Misc(compId, recipId, transId)
                        txtTrans.Text = transId : txtRecipId.Text = recipId : txtCompID.Text = compId
                        i += 1
                    Loop
                End If

                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099Misc.PrintOnSecondForm(addPrint)
                End If


                ' Only copies B and B2 call PrintLast4Ssn; copies A, C, 1 and 2 never do, whatever
                ' the option says.
                If optYes.Checked Then
                    _vm1099Misc.PrintLast4Ssn()
                End If

                _vm1099Misc.Print1099Misc(output, formType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType)
            End If
            ' Copy C is the only copy that can add a totals step, and that step runs after the
            ' usual preparation.
            If chkC.CheckState = CheckState.Checked Then
                formType = "C"
                If count > 0 Then
                    lstTemp.Items.Clear()
                    Dim i2 As Integer = 0
                    Do While Not i2 = count : lstTemp.Items.Add(lstSSN.Items(i2).ToString()) : i2 += 1 : Loop
                    Dim i As Integer = 0
                    Do While Not i = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString(), 3))
                        Dim compId As String = txtCompID.Text, recipId As String = txtRecipId.Text, transId As String = txtTrans.Text
                        _vm1099Misc.Prepare1099Misc(compId, recipId, transId)
                        txtTrans.Text = transId : txtRecipId.Text = recipId : txtCompID.Text = compId
                        i += 1
                    Loop
                End If

                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099Misc.PrintOnSecondForm(addPrint)
                End If


                ' txtTrans.Text here still holds the transaction id of the last entry prepared
                ' above, or its earlier value if count was 0. Totals are built only when that id
                ' equals the view model's ValueOfTransIdForTotals and the totals box is checked.
                If chkTotal.Checked AndAlso txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                    Dim i As Integer = 0
                    ' This loop combines only the first count entries, as the 1099-NEC totals
                    ' loop does.
                    Do While Not i = count
                        ' This reads lstSSN directly rather than lstTemp, so it sees the same
                        ' first count entries the preparation loop used.
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString(), 3))
                        Dim compId As String = txtCompID.Text, recipId As String = txtRecipId.Text, transId As String = txtTrans.Text
                        _vm1099Misc.Combined1099Misc(compId, recipId, transId)
                        txtTrans.Text = transId : txtRecipId.Text = recipId : txtCompID.Text = compId
                        i += 1
                    Loop
                    ' PrintTotal gets the company id and the transaction id left by the last
                    ' combined entry; for count = 3 that is the id taken from lstSSN item 2.
                    Dim compId2 As String = txtCompID.Text, transId2 As String = txtTrans.Text
                    _vm1099Misc.PrintTotal(compId2, transId2)
                    txtTrans.Text = transId2 : txtCompID.Text = compId2
                End If

                ' PrintTotal runs before this call, so copy C is produced after the totals step
                ' has finished.
                _vm1099Misc.Print1099Misc(output, formType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType)
            End If
            ' Copies 1 and 2 use only preparation and optional extra printing, with neither last-4
            ' SSN nor totals.
            If chk1.CheckState = CheckState.Checked Then
                formType = "1"
                If count > 0 Then
                    lstTemp.Items.Clear()
                    Dim i2 As Integer = 0
                    Do While Not i2 = count : lstTemp.Items.Add(lstSSN.Items(i2).ToString()) : i2 += 1 : Loop
                    Dim i As Integer = 0
                    Do While Not i = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString(), 3))
                        Dim compId As String = txtCompID.Text, recipId As String = txtRecipId.Text, transId As String = txtTrans.Text
                        _vm1099Misc.Prepare1099Misc(compId, recipId, transId)
                        txtTrans.Text = transId : txtRecipId.Text = recipId : txtCompID.Text = compId
                        i += 1
                    Loop
                End If

                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099Misc.PrintOnSecondForm(addPrint)
                End If


                _vm1099Misc.Print1099Misc(output, formType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType)
            End If
            If chk2.CheckState = CheckState.Checked Then
                formType = "2"
                If count > 0 Then
                    lstTemp.Items.Clear()
                    Dim i2 As Integer = 0
                    Do While Not i2 = count : lstTemp.Items.Add(lstSSN.Items(i2).ToString()) : i2 += 1 : Loop
                    Dim i As Integer = 0
                    Do While Not i = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString(), 3))
                        Dim compId As String = txtCompID.Text, recipId As String = txtRecipId.Text, transId As String = txtTrans.Text
                        _vm1099Misc.Prepare1099Misc(compId, recipId, transId)
                        txtTrans.Text = transId : txtRecipId.Text = recipId : txtCompID.Text = compId
                        i += 1
                    Loop
                End If

                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099Misc.PrintOnSecondForm(addPrint)
                End If


                _vm1099Misc.Print1099Misc(output, formType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType)
            End If

            ' Copy B2 needs the check box to be both visible and checked; a hidden check box skips
            ' B2 even when its state is Checked.
            If chkB2.Visible Then
                If chkB2.CheckState = CheckState.Checked Then
                    formType = "B2"
                    Dim i As Integer = 0
                    ' Unlike the other copies, this loop runs over every entry in lstSSN, so
                    ' entries past count are prepared for B2. The printed-marking loop below does
                    ' not mark those extra entries.
                    Do While Not i = lstSSN.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString(), 3))
                        Dim compId As String = txtCompID.Text, recipId As String = txtRecipId.Text, transId As String = txtTrans.Text
                        _vm1099Misc.Prepare1099Misc(compId, recipId, transId)
                        txtTrans.Text = transId : txtRecipId.Text = recipId : txtCompID.Text = compId
                        i += 1
                    Loop

                    ' The last-4 option is applied after all entries are prepared and just before
                    ' B2 is printed, the same order used for copy B.
                    If optYes.Checked Then
                        _vm1099Misc.PrintLast4Ssn()
                    End If

                    _vm1099Misc.Print1099Misc(output, formType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType)
                End If
            End If

            ' A "View" run leaves the printed state untouched, so the same entries can be
            ' previewed again and still count as not printed.
            If output <> "View" Then
                'update the recids(ssn) 
                Dim i As Integer = 0
                ' Only the first count entries are marked, and this loop is reached only if every
                ' checked copy printed without an exception.
                Do While Not i = count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString(), 3))
                    ' Only the recipient and transaction ids are passed here, so txtCompID keeps
                    ' the value left by the last copy block.
                    Dim recipId As String = txtRecipId.Text, transId As String = txtTrans.Text
                    _vm1099Misc.SetPrinted99Misc(recipId, transId)
                    txtTrans.Text = transId
                    txtRecipId.Text = recipId
                    i += 1
                Loop
            End If

        Catch ex As Exception
            ' Any failure in preparing, totalling or printing ends up here. Copies after the
            ' failing one are not produced, and no entry is marked printed.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Print 1099-MISC Form")
        End Try
    End Sub
    ''' <summary>
    ''' Same sequence as Print1099Misc, but for the 1099-NEC. Here the B2 loop covers only the
    ''' first count entries, and extra printing goes through PrintOnBlankForm.
    ''' </summary>
    Private Sub Print1099Nec(ByRef output As String, ByRef count As String, ByRef printType As String, ByRef addPrint As String)
        Try
            ' Only the 1099-NEC print flag is cleared here, because this path does not touch the
            ' 1099-MISC printer.
            PrintTax1099Nec.BPrintError = False

            Dim formType As String
            If chkA.CheckState = CheckState.Checked Then
                formType = "A"
                If count > 0 Then
                    lstTemp.Items.Clear()
                    Dim i2 As Integer = 0
                    Do While Not i2 = count : lstTemp.Items.Add(lstSSN.Items(i2).ToString()) : i2 += 1 : Loop
                    Dim i As Integer = 0
                    Do While Not i = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString(), 3))
                        Dim compId As String = txtCompID.Text, recipId As String = txtRecipId.Text, transId As String = txtTrans.Text
                        _vm1099Nec.Prepare1099Nec(compId, recipId, transId)

                        txtTrans.Text = transId : txtRecipId.Text = recipId : txtCompID.Text = compId
                        i += 1
                    Loop
                End If

                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    ' Extra printing for 1099-NEC goes through PrintOnBlankForm, with the same
                    ' NoAdditionalPrinting check as the MISC path.
                    _vm1099Nec.PrintOnBlankForm(addPrint)
                End If


                _vm1099Nec.Print1099Nec(output, formType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType)
            End If
            If chkB.CheckState = CheckState.Checked Then
                formType = "B"
                If count > 0 Then
                    lstTemp.Items.Clear()
                    Dim i2 As Integer = 0
                    Do While Not i2 = count : lstTemp.Items.Add(lstSSN.Items(i2).ToString()) : i2 += 1 : Loop
                    Dim i As Integer = 0
                    Do While Not i = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString(), 3))
                        Dim compId As String = txtCompID.Text, recipId As String = txtRecipId.Text, transId As String = txtTrans.Text
                        _vm1099Nec.Prepare1099Nec(compId, recipId, transId)

                        txtTrans.Text = transId : txtRecipId.Text = recipId : txtCompID.Text = compId
                        i += 1
                    Loop
                End If

                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099Nec.PrintOnBlankForm(addPrint)
                End If


                ' As in the MISC path, the last-4 option applies to copy B here and to copy B2
                ' below.
                If optYes.Checked Then
                    _vm1099Nec.PrintLast4Ssn()
                End If

                _vm1099Nec.Print1099Nec(output, formType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType)
            End If
            If chkC.CheckState = CheckState.Checked Then
                formType = "C"
                If count > 0 Then
                    lstTemp.Items.Clear()
                    Dim i2 As Integer = 0
                    Do While Not i2 = count : lstTemp.Items.Add(lstSSN.Items(i2).ToString()) : i2 += 1 : Loop
                    Dim i As Integer = 0
                    Do While Not i = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString(), 3))
                        Dim compId As String = txtCompID.Text, recipId As String = txtRecipId.Text, transId As String = txtTrans.Text
                        _vm1099Nec.Prepare1099Nec(compId, recipId, transId)
                        txtTrans.Text = transId : txtRecipId.Text = recipId : txtCompID.Text = compId
                        i += 1
                    Loop
                End If

                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099Nec.PrintOnBlankForm(addPrint)
                End If


                ' The totals check compares the transaction id left by the last prepared entry, so
                ' it depends on the preparation loop having run just before it.
                If chkTotal.Checked AndAlso txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                    Dim i As Integer = 0
                    ' This loop combines only the first count entries, as the 1099-MISC totals
                    ' loop does.
                    Do While Not i = count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString(), 3))
                        Dim compId As String = txtCompID.Text, recipId As String = txtRecipId.Text, transId As String = txtTrans.Text
                        _vm1099Nec.Combined1099Nec(compId, recipId, transId)
                        txtTrans.Text = transId : txtRecipId.Text = recipId : txtCompID.Text = compId
                        i += 1
                    Loop
                    Dim compId2 As String = txtCompID.Text, transId2 As String = txtTrans.Text
                    ' The total is printed under the company id and transaction id left by the
                    ' last Combined1099Nec call.
                    _vm1099Nec.PrintTotal(compId2, transId2)
                    txtTrans.Text = transId2 : txtCompID.Text = compId2
                End If

                _vm1099Nec.Print1099Nec(output, formType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType)
            End If
            If chk1.CheckState = CheckState.Checked Then
                formType = "1"
                If count > 0 Then
                    lstTemp.Items.Clear()
                    Dim i2 As Integer = 0
                    Do While Not i2 = count : lstTemp.Items.Add(lstSSN.Items(i2).ToString()) : i2 += 1 : Loop
                    Dim i As Integer = 0
                    Do While Not i = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString(), 3))
                        Dim compId As String = txtCompID.Text, recipId As String = txtRecipId.Text, transId As String = txtTrans.Text
                        _vm1099Nec.Prepare1099Nec(compId, recipId, transId)
                        txtTrans.Text = transId : txtRecipId.Text = recipId : txtCompID.Text = compId
                        i += 1
                    Loop
                End If

                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099Nec.PrintOnBlankForm(addPrint)
                End If


                _vm1099Nec.Print1099Nec(output, formType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType)
            End If
            If chk2.CheckState = CheckState.Checked Then
                formType = "2"
                If count > 0 Then

                    lstTemp.Items.Clear()
                    Dim i2 As Integer = 0
                    Do While Not i2 = count : lstTemp.Items.Add(lstSSN.Items(i2).ToString()) : i2 += 1 : Loop
                    Dim i As Integer = 0
                    Do While Not i = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(i).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(i).ToString(), 3))
                        Dim compId As String = txtCompID.Text, recipId As String = txtRecipId.Text, transId As String = txtTrans.Text
                        _vm1099Nec.Prepare1099Nec(compId, recipId, transId)
                        txtTrans.Text = transId : txtRecipId.Text = recipId : txtCompID.Text = compId
                        i += 1
                    Loop
                End If

                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099Nec.PrintOnBlankForm(addPrint)
                End If

                _vm1099Nec.Print1099Nec(output, formType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType)
            End If

            If chkB2.Visible Then
                If chkB2.CheckState = CheckState.Checked Then
                    formType = "B2"
                    Dim i As Integer = 0
                    ' The bound here is count, so B2 prepares the same entries that are later
                    ' marked printed; if count is 0, B2 prints with no new preparation.
                    Do While Not i = count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString(), 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString(), 3))
                        Dim compId As String = txtCompID.Text, recipId As String = txtRecipId.Text, transId As String = txtTrans.Text
                        _vm1099Nec.Prepare1099Nec(compId, recipId, transId)

                        txtTrans.Text = transId : txtRecipId.Text = recipId : txtCompID.Text = compId
                        i += 1
                    Loop

                    If optYes.Checked Then
                        _vm1099Nec.PrintLast4Ssn()
                    End If

                    _vm1099Nec.Print1099Nec(output, formType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType)
                End If
            End If

            ' As with 1099-MISC, a "View" run skips the marking, and an exception in any copy
            ' above also prevents it.
            If output <> "View" Then
                'update the recids(ssn) 
                Dim i As Integer = 0
                Do While Not i = count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(i).ToString(), 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(i).ToString(), 3))
                    Dim recipId As String = txtRecipId.Text, transId As String = txtTrans.Text
                    ' SetPrinted99Nec takes only the recipient and transaction ids, and the locals
                    ' are written back after each call so the text boxes reflect the last entry
                    ' marked.
                    _vm1099Nec.SetPrinted99Nec(recipId, transId)
                    txtTrans.Text = transId
                    txtRecipId.Text = recipId
                    i += 1
                Loop
            End If
        Catch ex As Exception
            ' The message box title tells the user which form failed, which matches the title used
            ' by the 1099-MISC path.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Print 1099-NEC Form")
        End Try
    End Sub

#End Region
End Class
