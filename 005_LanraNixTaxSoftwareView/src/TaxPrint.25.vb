' Builds the print jobs for W-2 forms in a print dialog and sets up its extra-printing choices.
' PrintW2 takes the first count entries of lstSSN and splits each into a recipient id and a
' transaction id. It loads each pair into the W-2 view model with PrepareW2 and then asks the view
' model to print. In 2-up layout there is one print job per checked copy. Other layouts get a
' single job. Except when only viewing, every entry is then marked as printed.
' DisplayExtendPrinting chooses an additional-printing mode from the layout option buttons and
' shows or clears the matching extra-printing controls. The txtRecipId and txtTrans boxes hold the
' current entry between steps, so later checks read whatever the last loop left in them.
Imports System.ComponentModel
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel

Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' count arrives as text and is converted with CDbl, and each loop stops only when the index
    ''' equals it. It must therefore be a whole number no larger than the number of items in lstSSN.
    ''' format is ByRef and is overwritten with the layout used, so the caller sees "2UP", "3UP" or
    ''' "4UP" afterwards. If no layout option matches, format keeps the caller's value and the copy
    ''' label is empty.
    ''' </summary>
    Private Sub PrintW2(ByRef output As String, ByRef format As String,
                        ByRef count As String, ByRef printType As String,
                        ByRef addPrint As String)

        Try
            ' Resets the shared error flag on PrintTaxW2 before this run begins.
            PrintTaxW2.BPrintError = False
            Dim intCount As Integer
            Dim sCopy As String
            ' In 2-up layout, each checked copy (A, B, C, D, 1, 2) becomes its own print job, in
            ' that order. Each job repeats the full prepare sequence, so the view model is
            ' reloaded before every call to PrintW2.
            If opt2Up.Checked = True Then
                If CDbl(count) > 0 AndAlso _
                    chkA.CheckState = CheckState.Checked Then
                    sCopy = "A"
                    format = "2UP"
                    ' lstTemp is rebuilt from the first count entries of lstSSN, and the next loop
                    ' walks lstTemp up to its own Count.
                    lstTemp.Items.Clear()
                    intCount = 0
                    Do Until intCount = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(intCount).ToString)
                        intCount = intCount + 1
                    Loop
                    intCount = 0
                    Do Until intCount = lstTemp.Items.Count
                        ' The first 9 characters give the recipient id and the last 3 give the
                        ' transaction id, both trimmed. For example, an entry "123456789 ... 001"
                        ' yields "123456789" and "001".
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(intCount).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(intCount).ToString, 3))

                        ' PrepareW2 must run for every recipient before PrintW2, which prints
                        ' whatever has been prepared.
                        _vmw2.PrepareW2(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        intCount = intCount + 1
                    Loop
                    ' Extra text on the second form is added only when the caller asked for
                    ' additional printing.
                    If addPrint <> PrintTaxForms.NoAdditionalPrinting Then _vmw2.PrintOnSecondForm(addPrint)

                    _vmw2.PrintW2(format, output, sCopy, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text,
                                  printType)
                End If

                If CDbl(count) > 0 AndAlso _
                    chkB.CheckState = CheckState.Checked Then
                    sCopy = "B"
                    format = "2UP"
                    lstTemp.Items.Clear()
                    intCount = 0
                    Do Until intCount = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(intCount).ToString)
                        intCount = intCount + 1
                    Loop
                    intCount = 0
                    Do Until intCount = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(intCount).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(intCount).ToString, 3))
                        _vmw2.PrepareW2(txtCompID.Text, txtRecipId.Text, txtTrans.Text)

                        intCount = intCount + 1
                    Loop
                    ' Only copies B and C, plus the 3-up and 4-up path, call PrintLast4Ssn when
                    ' optYes is selected. Copies A, D, 1 and 2 never call it.
                    If optYes.Checked Then
                        _vmw2.PrintLast4Ssn()
                    End If
                    If addPrint <> PrintTaxForms.NoAdditionalPrinting Then _vmw2.PrintOnSecondForm(addPrint)

                    _vmw2.PrintW2(format, output, sCopy, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text,
                                  printType)
                End If

                If CDbl(count) > 0 AndAlso _
                    chkC.CheckState = CheckState.Checked Then
                    sCopy = "C"
                    format = "2UP"
                    lstTemp.Items.Clear()
                    intCount = 0
                    Do Until intCount = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(intCount).ToString)
                        intCount = intCount + 1
                    Loop
                    intCount = 0
                    Do Until intCount = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(intCount).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(intCount).ToString, 3))
                        _vmw2.PrepareW2(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        intCount = intCount + 1
                    Loop
                    If optYes.Checked Then
                        _vmw2.PrintLast4Ssn()
                    End If
                    If addPrint <> PrintTaxForms.NoAdditionalPrinting Then _vmw2.PrintOnSecondForm(addPrint)

                    _vmw2.PrintW2(format, output, sCopy, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text,
                                  printType)
                End If

                If CDbl(count) > 0 AndAlso _
                    chkD.CheckState = CheckState.Checked Then
                    sCopy = "D"
                    format = "2UP"
                    lstTemp.Items.Clear()
                    intCount = 0
                    Do Until intCount = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(intCount).ToString)
                        intCount = intCount + 1
                    Loop
                    intCount = 0
                    Do Until intCount = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(intCount).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(intCount).ToString, 3))
                        _vmw2.PrepareW2(txtCompID.Text, txtRecipId.Text, txtTrans.Text)

                        intCount = intCount + 1
                    Loop
                    If addPrint <> PrintTaxForms.NoAdditionalPrinting Then _vmw2.PrintOnSecondForm(addPrint)
                    ' txtTrans still holds the transaction id of the last entry from the loop
                    ' above. Totals are therefore added only when that last entry matches
                    ' ValueOfTransIdForTotals. The step sits after PrintOnSecondForm and before
                    ' PrintW2, so the totals form joins the same copy D job.
                    If chkTotal.Checked AndAlso txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        intCount = 0
                        ' CombinedW2 is fed every one of the count entries, read straight from
                        ' lstSSN. After the loop, PrintTotal gets the last entry's transaction id.
                        Do Until intCount = CDbl(count)
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(intCount).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(intCount).ToString, 3))
                            _vmw2.CombinedW2(txtCompID.Text, txtRecipId.Text, txtTrans.Text)

                            intCount = intCount + 1
                        Loop
                        _vmw2.PrintTotal(txtCompID.Text, txtTrans.Text)
                    End If
                    _vmw2.PrintW2(format, output, sCopy, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text,
                                  printType)
                End If

                If CDbl(count) > 0 AndAlso _
                    chk1.CheckState = CheckState.Checked Then
                    sCopy = "1"
                    format = "2UP"
                    lstTemp.Items.Clear()
                    intCount = 0
                    Do Until intCount = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(intCount).ToString)
                        intCount = intCount + 1
                    Loop
                    intCount = 0
                    Do Until intCount = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(intCount).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(intCount).ToString, 3))
                        _vmw2.PrepareW2(txtCompID.Text, txtRecipId.Text, txtTrans.Text)

                        intCount = intCount + 1
                    Loop
                    If addPrint <> PrintTaxForms.NoAdditionalPrinting Then _vmw2.PrintOnSecondForm(addPrint)

                    _vmw2.PrintW2(format, output, sCopy, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text,
                                  printType)
                End If

                If CDbl(count) > 0 AndAlso _
                    chk2.CheckState = CheckState.Checked Then
                    sCopy = "2"
                    format = "2UP"
                    lstTemp.Items.Clear()
                    intCount = 0
                    Do Until intCount = CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(intCount).ToString)
                        intCount = intCount + 1
                    Loop
                    intCount = 0
                    Do Until intCount = lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(intCount).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(intCount).ToString, 3))
                        _vmw2.PrepareW2(txtCompID.Text, txtRecipId.Text, txtTrans.Text)

                        intCount = intCount + 1
                    Loop
                    If addPrint <> PrintTaxForms.NoAdditionalPrinting Then _vmw2.PrintOnSecondForm(addPrint)

                    _vmw2.PrintW2(format, output, sCopy, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text,
                                  printType)
                End If
            Else

                ' For the non-2-up layouts, all entries are prepared first and then printed in one
                ' job. If several layout options were checked, the last matching check here sets
                ' the format and copy label, so 4-up vertical wins over 4-up horizontal, which
                ' wins over 3-up.
                sCopy = ""
                intCount = 0
                Do Until intCount = CDbl(count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(intCount).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(intCount).ToString, 3))
                    _vmw2.PrepareW2(txtCompID.Text, txtRecipId.Text, txtTrans.Text)

                    intCount = intCount + 1
                Loop
                If opt3Up.Checked = True Then
                    sCopy = "3UP"
                    format = "3UP"
                End If
                If opt4Horiz.Checked = True Then
                    sCopy = "4UP-HOR"
                    format = "4UP"
                End If
                If opt4Vert.Checked = True Then
                    sCopy = "4UP-VERT"
                    format = "4UP"
                End If
                If optYes.Checked Then
                    _vmw2.PrintLast4Ssn()
                End If

                _vmw2.PrintW2(format, output, sCopy, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text,
                              printType)
            End If

            ' Marking runs only after every print job has returned. An exception thrown while
            ' printing jumps to the Catch block and leaves all entries unmarked. With output
            ' "View", nothing is marked.
            If Not output = "View" Then
                intCount = 0
                Do Until intCount = CDbl(count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(intCount).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(intCount).ToString, 3))
                    ' Uses the same 9 and 3 character split as the prepare loops, so both steps
                    ' refer to the same entries.
                    _vmw2.SetPrintedW2(txtRecipId.Text, txtTrans.Text)
                    intCount = intCount + 1
                Loop
            End If

        Catch ex As Exception
            ' Any failure ends the whole run: copies not yet printed are skipped along with the
            ' marking, and only the message is shown.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Print W-2 Form")
        End Try

    End Sub

    ''' <summary>
    ''' _intCount takes the selection count of the active list. When both flags are set, lstPrinted
    ''' is checked last and its count wins. The additional-printing mode is 2-up when opt2Up is
    ''' enabled and checked. It is 3-up only when opt3Up is enabled and checked and the W-2 option
    ''' is not chosen. Otherwise it is 1-up, which hides the extra-printing frame and unbinds the
    ''' combo.
    ''' </summary>
    Private Sub DisplayExtendPrinting()
        If _bList1 Then
            _intCount = lstPayees.SelectedItems.Count
        End If

        If _bList2 Then
            _intCount = lstPrinted.SelectedItems.Count
        End If
        If opt2Up.Enabled AndAlso opt2Up.Checked Then
            PrintTaxForms.AdditionPrinting = PrintTaxForms.TwoUpPrinting
        Else
            If opt3Up.Enabled AndAlso opt3Up.Checked AndAlso Not optW2.Checked Then
                PrintTaxForms.AdditionPrinting = PrintTaxForms.ThreeUpPrinting
            Else
                PrintTaxForms.AdditionPrinting = PrintTaxForms.OneUpPrinting
            End If
        End If
        If PrintTaxForms.AdditionPrinting = PrintTaxForms.TwoUpPrinting Then
            ' Calls the parameterless PrintOnSecondForm of this form, not the view model method of
            ' the same name used in PrintW2.
            PrintOnSecondForm()
        Else
            If PrintTaxForms.AdditionPrinting = PrintTaxForms.ThreeUpPrinting Then
                Print3UpExtraForm()
            Else
                fraExtraPrinting.Visible = False
                DefaultExtraPrinting()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Binds the combo to the descriptions of an enum, with Key as the selected value and Value as
    ''' the text shown. The three loaders differ only in which enum they list.
    ''' </summary>
    Private Sub Load2UpExtraPrinting()
        cboExtraPrinting.DataSource = EnumUtil.GetListEnumDescriptions(Of _2UpExtraPrinting)()
        cboExtraPrinting.DisplayMember = "Value"
        cboExtraPrinting.ValueMember = "Key"
    End Sub

    Private Sub Load3Up1Printing()
        cboExtraPrinting.DataSource = EnumUtil.GetListEnumDescriptions(Of _3Up1Printing)()
        cboExtraPrinting.DisplayMember = "Value"
        cboExtraPrinting.ValueMember = "Key"
    End Sub

    Private Sub Load3Up2Printing()
        cboExtraPrinting.DataSource = EnumUtil.GetListEnumDescriptions(Of _3Up2Printing)()
        cboExtraPrinting.DisplayMember = "Value"
        cboExtraPrinting.ValueMember = "Key"
    End Sub

    ''' <summary>
    ''' Clearing DataSource leaves the combo with no items, so no extra-printing choice can be
    ''' selected in 1-up mode.
    ''' </summary>
    Private Sub DefaultExtraPrinting()
        cboExtraPrinting.DataSource = Nothing
    End Sub

    Private Sub cboTaxForm_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles cboTaxForm.SelectedIndexChanged

    End Sub

    Private Sub chkPrintInstructions_CheckedChanged(sender As Object, e As EventArgs) _
        Handles chkPrintInstructions.CheckedChanged

    End Sub

    Private Sub chkTotal_CheckedChanged(sender As Object, e As EventArgs) Handles chkTotal.CheckedChanged

    End Sub

    Private Sub chkA_CheckedChanged(sender As Object, e As EventArgs) Handles chkA.CheckedChanged

    End Sub

    Private Sub chkB2_CheckedChanged(sender As Object, e As EventArgs) Handles chkB2.CheckedChanged

    End Sub

    Private Sub chk1_CheckedChanged(sender As Object, e As EventArgs) Handles chk1.CheckedChanged

    End Sub

    Private Sub opt98E_MouseUp(sender As Object, e As MouseEventArgs) Handles opt98E.MouseUp

    End Sub

    Private Sub opt1096_CheckedChanged(sender As Object, e As EventArgs) Handles opt1096.CheckedChanged

    End Sub
End Class
