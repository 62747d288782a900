' Prints 1099-G and 1099-INT forms, one copy at a time, for the recipients selected on this form.
' Each checked copy box (A, B, C for 1099-G only, 1, 2) runs the same pass. The first count
' entries of lstSSN are copied into lstTemp. Each entry is split into a recipient id and a
' transaction id, which are written to txtRecipId and txtTrans and handed to the view model's
' prepare call. Then optional extra printing is set up and that copy is printed. When output is
' not "View", every selected entry is marked as printed; any exception ends the whole run with a
' message box.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

#Region "Private Methods"

    ''' <summary>
    ''' Copies are handled in the fixed order A, B, C, 1, 2, and each copy prepares the selected
    ''' recipients again before its own Print1099G call. The printYear argument is passed only to
    ''' Print1099G, and the twip text boxes supply the vertical and horizontal print offsets for
    ''' every copy.
    ''' </summary>
    Private Sub Print1099G(ByRef output As String, ByRef count As String, ByRef printType As String, ByRef addPrint As String, ByRef printYear As Integer)
        Try
            ' The error flag is cleared before any copy is prepared, so one left over from an
            ' earlier run is not carried into this one.
            PrintTax1099G.BPrintError = False

            Dim strFormType As String
            Dim j As Integer 'Loop Counter

            ' A single Try wraps all copies, so an exception here skips every later copy and also
            ' the marking of records as printed.
            If chkA.CheckState = CheckState.Checked Then
                strFormType = "A"
                ' count arrives as a string and is converted with CDbl. It is treated as the
                ' number of leading lstSSN entries that are selected, so it must not exceed
                ' lstSSN's item count, or Items.Item throws and the catch below reports it.
                If CDbl(count) > 0 Then
                    'Move all selected forms from the lstSSN Listbox to the lstTemp Listbox
                    lstTemp.Items.Clear()
                    j = 0
                    Do Until j = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items.Item(j).ToString)
                        j += 1
                    Loop

                    j = 0 'reset counter
                    ' txtRecipId and txtTrans are overwritten for each entry, so after this loop
                    ' they hold the last entry's ids; copy C's total check relies on that.
                    Do Until j = lstTemp.Items.Count()

                        ' The recipient id is taken from the left nine characters and the
                        ' transaction id from the right three, each trimmed. For example, an entry
                        ' "111223333    004" gives "111223333" and "004".
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items.Item(j).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items.Item(j).ToString, 3))
                        ' Each call adds one recipient's data under the company id, before any
                        ' print call for this copy.
                        _vm1099G.Prepare1099G(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        j += 1
                    Loop
                End If

                ' Extra printing is requested only when addPrint differs from
                ' PrintTaxForms.NoAdditionalPrinting, and it is set up after the recipients are
                ' prepared.
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099G.PrintOnBlankForm(addPrint)
                End If

                ' This prints the recipients prepared above as the copy type in strFormType.
                _vm1099G.Print1099G(output, strFormType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType, printYear)
            End If

            ' Copy B follows the same steps as copy A, except that it can also request the
            ' last-four-SSN option before printing.
            If chkB.CheckState = CheckState.Checked Then
                strFormType = "B"
                If CDbl(count) > 0 Then
                    'Move all selected forms from the lstSSN Listbox to the lstTemp Listbox
                    lstTemp.Items.Clear()
                    j = 0
                    Do Until j = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items.Item(j).ToString)
                        j += 1
                    Loop

                    j = 0 'reset counter
                    Do Until j = lstTemp.Items.Count()

                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items.Item(j).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items.Item(j).ToString, 3))
                        _vm1099G.Prepare1099G(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        j += 1
                    Loop
                End If

                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099G.PrintOnBlankForm(addPrint)
                End If

                ' The last-four-SSN request is made only for copy B, and only when optYes is
                ' selected.
                If optYes.Checked = True Then
                    _vm1099G.PrintLast4Ssn()
                End If

                _vm1099G.Print1099G(output, strFormType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType, printYear)
            End If

            ' Copy C can also add a totals form. That happens only when chkTotal is checked and
            ' the last prepared transaction id equals the view model's ValueOfTransIdForTotals.
            If chkC.CheckState = CheckState.Checked Then
                strFormType = "C"
                If CDbl(count) > 0 Then
                    'Move all selected forms from the lstSSN Listbox to the lstTemp Listbox
                    lstTemp.Items.Clear()
                    j = 0
                    Do Until j = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items.Item(j).ToString)
                        j += 1
                    Loop

                    j = 0 'reset counter
                    Do Until j = lstTemp.Items.Count()

                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items.Item(j).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items.Item(j).ToString, 3))
                        _vm1099G.Prepare1099G(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        j += 1

                    Loop
                End If

                ' Extra printing for copy C is set up before the totals step, so both are in place
                ' before the Print1099G call below.
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099G.PrintOnBlankForm(addPrint)
                End If

                ' Print the Total Form
                If chkTotal.Checked = True AndAlso txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                    ' The totals loop reads lstSSN directly rather than lstTemp and passes every
                    ' selected entry to Combined1099G. It leaves txtTrans holding the last entry's
                    ' transaction id.
                    j = 0
                    Do Until j = CDbl(count)
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(j).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(j).ToString, 3))
                        _vm1099G.Combined1099G(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        j += 1
                    Loop

                    ' PrintTotal runs once, after all entries are combined, using the company id
                    ' and the transaction id left in txtTrans by the loop above.
                    _vm1099G.PrintTotal(txtCompID.Text, txtTrans.Text)
                End If

                ' Copy C is printed after the optional totals step, so any totals are already
                ' prepared when this call runs.
                _vm1099G.Print1099G(output, strFormType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType, printYear)
            End If

            ' Copies 1 and 2 repeat copy A's steps, with only the form type changed.
            If chk1.CheckState = CheckState.Checked Then
                strFormType = "1"
                If CDbl(count) > 0 Then
                    'Move all selected forms from the lstSSN Listbox to the lstTemp Listbox
                    lstTemp.Items.Clear()
                    j = 0
                    Do Until j = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items.Item(j).ToString)
                        j += 1
                    Loop

                    j = 0 'reset counter
                    Do Until j = lstTemp.Items.Count()

                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items.Item(j).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items.Item(j).ToString, 3))
                        _vm1099G.Prepare1099G(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        j += 1

                    Loop
                End If

                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099G.PrintOnBlankForm(addPrint)
                End If

                _vm1099G.Print1099G(output, strFormType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType, printYear)
            End If

            If chk2.CheckState = CheckState.Checked Then
                strFormType = "2"
                If CDbl(count) > 0 Then
                    'Move all selected forms from the lstSSN Listbox to the lstTemp Listbox
                    lstTemp.Items.Clear()
                    j = 0
                    Do Until j = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items.Item(j).ToString)
                        j += 1
                    Loop

                    j = 0 'reset counter
                    Do Until j = lstTemp.Items.Count()

                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items.Item(j).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items.Item(j).ToString, 3))
                        _vm1099G.Prepare1099G(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        j += 1

                    Loop
                End If

                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099G.PrintOnBlankForm(addPrint)
                End If

                _vm1099G.Print1099G(output, strFormType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType, printYear)
            End If

            ' Records are marked as printed only when output is anything other than "View". This
            ' pass reads lstSSN again, for the same first count entries.
            If output <> "View" Then
                j = 0 'reset counter
                Do Until j = CDbl(count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(j).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(j).ToString, 3))
                    ' Each entry is marked by recipient id and transaction id, after every checked
                    ' copy has been sent.
                    _vm1099G.SetPrinted1099G(txtRecipId.Text, txtTrans.Text)
                    j += 1
                Loop
            End If

        Catch ex As Exception
            ' The message box shows only the exception text. Nothing is marked as printed once an
            ' exception has been caught.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Print 1099-G Form")
        End Try
    End Sub

    ''' <summary>
    ''' This follows the same per-copy pattern as Print1099G, with no printYear argument. There is
    ''' no copy C or totals form; extra printing goes through PrintOnSecondForm, and records are
    ''' marked with SetPrinted99Int.
    ''' </summary>
    Private Sub Print1099Int(ByRef output As String, ByRef count As String, ByRef printType As String, ByRef addPrint As String)
        Try
            ' The 1099-INT error flag is cleared before any copy is prepared.
            PrintTax1099Int.BPrintError = False

            Dim strFormType As String
            Dim j As Integer 'Loop Counter

            ' As for 1099-G, each copy fills lstTemp from the first count lstSSN entries and calls
            ' Prepare1099Int once per entry before printing.
            If chkA.CheckState = CheckState.Checked Then
                strFormType = "A"
                If CDbl(count) > 0 Then
                    'Move all selected forms from the lstSSN Listbox to the lstTemp Listbox
                    lstTemp.Items.Clear()
                    j = 0
                    Do Until j = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items.Item(j).ToString)
                        j += 1
                    Loop

                    j = 0 'reset counter
                    Do Until j = lstTemp.Items.Count()

                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items.Item(j).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items.Item(j).ToString, 3))
                        _vm1099Int.Prepare1099Int(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        j += 1

                    Loop
                End If

                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    ' Extra printing is set up only when addPrint is not NoAdditionalPrinting, and
                    ' it comes after the recipients for this copy are prepared.
                    _vm1099Int.PrintOnSecondForm(addPrint)
                End If

                _vm1099Int.Print1099Int(output, strFormType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType)
            End If

            ' Copy B is the only 1099-INT copy that can request the last-four-SSN option.
            If chkB.CheckState = CheckState.Checked Then
                strFormType = "B"
                If CDbl(count) > 0 Then
                    'Move all selected forms from the lstSSN Listbox to the lstTemp Listbox
                    lstTemp.Items.Clear()
                    j = 0
                    Do Until j = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items.Item(j).ToString)
                        j += 1
                    Loop

                    j = 0 'reset counter
                    Do Until j = lstTemp.Items.Count()

                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items.Item(j).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items.Item(j).ToString, 3))
                        _vm1099Int.Prepare1099Int(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        j += 1

                    Loop
                End If

                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099Int.PrintOnSecondForm(addPrint)
                End If

                ' This option is applied after the recipients and any extra printing are prepared,
                ' and before Print1099Int runs.
                If optYes.Checked Then
                    _vm1099Int.PrintLast4Ssn()
                End If

                _vm1099Int.Print1099Int(output, strFormType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType)
            End If

            ' Copies 1 and 2 differ from copy A only in the form type passed to Print1099Int.
            If chk1.CheckState = CheckState.Checked Then
                strFormType = "1"
                If CDbl(count) > 0 Then
                    'Move all selected forms from the lstSSN Listbox to the lstTemp Listbox
                    lstTemp.Items.Clear()
                    j = 0
                    Do Until j = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items.Item(j).ToString)
                        j += 1
                    Loop

                    j = 0 'reset counter
                    Do Until j = lstTemp.Items.Count()

                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items.Item(j).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items.Item(j).ToString, 3))
                        _vm1099Int.Prepare1099Int(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        j += 1

                    Loop
                End If

                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099Int.PrintOnSecondForm(addPrint)
                End If

                _vm1099Int.Print1099Int(output, strFormType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType)
            End If

            If chk2.CheckState = CheckState.Checked Then
                strFormType = "2"
                If CDbl(count) > 0 Then
                    'Move all selected forms from the lstSSN Listbox to the lstTemp Listbox
                    lstTemp.Items.Clear()
                    j = 0
                    Do Until j = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items.Item(j).ToString)
                        j += 1
                    Loop

                    j = 0 'reset counter
                    Do Until j = lstTemp.Items.Count()

                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items.Item(j).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items.Item(j).ToString, 3))
                        _vm1099Int.Prepare1099Int(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        j += 1

                    Loop
                End If

                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then
                    _vm1099Int.PrintOnSecondForm(addPrint)
                End If

                _vm1099Int.Print1099Int(output, strFormType, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType)
            End If

            ' Marking as printed is skipped for "View" output, so viewing the forms leaves the
            ' records unchanged.
            If output <> "View" Then
                j = 0 'reset counter
                Do Until j = CDbl(count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items.Item(j).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items.Item(j).ToString, 3))
                    ' Each of the first count lstSSN entries is split into recipient and
                    ' transaction ids in the same way as during preparation.
                    _vm1099Int.SetPrinted99Int(txtRecipId.Text, txtTrans.Text)
                    j += 1
                Loop
            End If

        Catch ex As Exception
            ' An exception from any copy ends the run here, and no records are marked as printed.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Print 1099-INT Form")
        End Try
    End Sub
#End Region 'Private Methods
End Class
