' Drives printing of 1099-B, 1099-C and 1099-DIV forms by feeding selected recipient entries to
' per-form view models. Each print method walks the copy checkboxes in a fixed order. For every
' checked copy it rebuilds lstTemp from the first count entries of lstSSN, prepares each entry on
' the view model, applies optional extra printing and then prints that copy. The text boxes
' txtRecipId and txtTrans hold the entry being handled, so after a loop they keep the last entry's
' values. Once all copies are out, the entries are marked printed unless the output was only a
' preview.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports CrEnums = LanraNix.TaxSoftware.Enums

Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

    ' **************************************
    ' *               VMs                  *
    ' **************************************

#Region "Form PrintingMethods - B,C,div"

    ''' <summary>
    ''' Prints copies A, B, 1 and 2 of the 1099-B for the first count entries in lstSSN. Count is a
    ''' numeric string, so an empty or non-numeric value makes CDbl throw, and the error ends up in
    ''' the message box below. A count above the number of lstSSN items throws on the out-of-range
    ''' index in the same way.
    ''' </summary>
    Private Sub Print1099B(ByRef output As String, ByRef count As String, _
           ByRef printType As String, ByRef addPrint As String)

        Try
            ' Clears the error flag on the 1099-B print class before any copy is sent.
            PrintTax1099B.BPrintError = False
            Dim copy As String
            ' Copy A is handled first. Each checked copy repeats the same prepare loop, so entries
            ' are prepared once per checked copy, not once per call.
            If chkA.CheckState = CheckState.Checked Then
                copy = "A"
                If CDbl(count) > 0 Then
                    ' lstTemp is refilled from scratch, so entries left from an earlier copy or an
                    ' earlier call are not prepared again for this copy.
                    lstTemp.Items.Clear()
                    Dim c1 As Int32 = 0
                    ' Takes the first count entries in list order; with count 3 and five entries
                    ' in lstSSN, only items 0 to 2 are copied.
                    Do While c1 <> CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(c1).ToString)
                        c1 += 1
                    Loop
                    c1 = 0
                    Do While c1 <> lstTemp.Items.Count
                        ' Each entry holds the recipient id in its left nine characters and the
                        ' transaction number in its right three. Both parts are trimmed and
                        ' written to the text boxes, which still hold the last entry once the loop
                        ' ends.
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(c1).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(c1).ToString, 3))
                        ' The company id is read from txtCompID as currently shown, so every entry
                        ' in this run is prepared under that one company.
                        _vm1099B.Prepare1099B(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        c1 += 1
                    Loop
                End If
                ' Extra printing is requested only when addPrint differs from
                ' PrintTaxForms.NoAdditionalPrinting. It is set after preparing and before the
                ' copy is printed.
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then _vm1099B.PrintOnSecondForm(addPrint)
                ' The vertical, horizontal and second-form offsets are passed as the raw text of
                ' the twip boxes, together with the copy letter for this pass.
                _vm1099B.Print1099B(output, copy, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, printType)
            End If
            If chkB.CheckState = CheckState.Checked Then
                copy = "B"
                If CDbl(count) > 0 Then
                    lstTemp.Items.Clear()
                    Dim c1 As Int32 = 0
                    Do While c1 <> CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(c1).ToString)
                        c1 += 1
                    Loop
                    c1 = 0
                    Do While c1 <> lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(c1).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(c1).ToString, 3))
                        _vm1099B.Prepare1099B(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        c1 += 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then _vm1099B.PrintOnSecondForm(addPrint)
                ' Only copy B calls PrintLast4Ssn, and only when optYes is checked; copies A, 1
                ' and 2 skip it.
                If optYes.Checked Then
                    _vm1099B.PrintLast4Ssn()
                End If
                _vm1099B.Print1099B(output, copy, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, printType)
            End If
            If chk1.CheckState = CheckState.Checked Then
                copy = "1"
                If CDbl(count) > 0 Then
                    lstTemp.Items.Clear()
                    Dim c1 As Int32 = 0
                    Do While c1 <> CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(c1).ToString)
                        c1 += 1
                    Loop
                    c1 = 0
                    Do While c1 <> lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(c1).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(c1).ToString, 3))
                        _vm1099B.Prepare1099B(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        c1 += 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then _vm1099B.PrintOnSecondForm(addPrint)
                _vm1099B.Print1099B(output, copy, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, printType)
            End If
            If chk2.CheckState = CheckState.Checked Then
                copy = "2"
                If CDbl(count) > 0 Then
                    lstTemp.Items.Clear()
                    Dim c1 As Int32 = 0
                    Do While c1 <> CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(c1).ToString)
                        c1 += 1
                    Loop
                    c1 = 0
                    Do While c1 <> lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(c1).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(c1).ToString, 3))
                        _vm1099B.Prepare1099B(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        c1 += 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then _vm1099B.PrintOnSecondForm(addPrint)
                _vm1099B.Print1099B(output, copy, txtTwipUpDown1.Text, txtTwipLeftRight.Text, txtTwip2ndForm.Text, printType)
            End If
            ' Marking runs after all copies and is skipped for a "View" preview, so viewing forms
            ' never flags them as printed. If any copy throws, the catch below is reached first
            ' and no entry from this call is marked.
            If output <> "View" Then
                Dim c1 As Int32 = 0
                ' Reads lstSSN directly instead of lstTemp, so the first count entries are marked
                ' even when no copy box was checked.
                Do While c1 <> CDbl(count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(c1).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(c1).ToString, 3))
                    _vm1099B.SetPrinted99B(txtRecipId.Text, txtTrans.Text)
                    c1 += 1
                Loop
            End If
        Catch ex As Exception
            ' Any failure, from a bad count to a view-model error, is shown here and the method
            ' returns normally, so the caller sees no exception.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Print 1099-B Form")
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same flow as Print1099B but with copies A, B and C. It passes a print year
    ''' through to the view model, uses PrintOnBlankForm for extra printing and sends no second-form
    ''' offset. Copy C can also add totals.
    ''' </summary>
    Private Sub Print1099C(ByRef output As String, ByRef count As String, _
            ByRef printType As String, ByRef addPrint As String,
                           ByRef printYear As Int32)

        Try
            PrintTax1099C.BPrintError = False
            Dim copy As String
            If chkA.CheckState = CheckState.Checked Then
                copy = "A"
                If CDbl(count) > 0 Then
                    lstTemp.Items.Clear()
                    Dim c1 As Int32 = 0
                    Do While c1 <> CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(c1).ToString)
                        c1 += 1
                    Loop
                    c1 = 0
                    Do While c1 <> lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(c1).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(c1).ToString, 3))
                        _vm1099C.Prepare1099C(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        c1 += 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then _vm1099C.PrintOnBlankForm(addPrint)
                _vm1099C.Print1099C(output, copy, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType, printYear)
            End If
            If chkB.CheckState = CheckState.Checked Then
                copy = "B"
                If CDbl(count) > 0 Then
                    lstTemp.Items.Clear()
                    Dim c1 As Int32 = 0
                    Do While c1 <> CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(c1).ToString)
                        c1 += 1
                    Loop
                    c1 = 0
                    Do While c1 <> lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(c1).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(c1).ToString, 3))
                        _vm1099C.Prepare1099C(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        c1 += 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then _vm1099C.PrintOnBlankForm(addPrint)
                If optYes.Checked Then
                    _vm1099C.PrintLast4Ssn()
                End If
                _vm1099C.Print1099C(output, copy, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType, printYear)
            End If
            If chkC.CheckState = CheckState.Checked Then
                copy = "C"
                If CDbl(count) > 0 Then
                    lstTemp.Items.Clear()
                    Dim c1 As Int32 = 0
                    Do While c1 <> CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(c1).ToString)
                        c1 += 1
                    Loop
                    c1 = 0
                    Do While c1 <> lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(c1).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(c1).ToString, 3))
                        _vm1099C.Prepare1099C(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        c1 += 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then _vm1099C.PrintOnBlankForm(addPrint)
                ' Totals are considered only on copy C and only when chkTotal is checked.
                If chkTotal.Checked Then
                    ' txtTrans still holds the transaction number of the last prepared entry, so
                    ' totals run only if that entry matches the view model's totals transaction
                    ' id. When count is 0, the box keeps whatever it held before.
                    If txtTrans.Text = _vm.ValueOfTransIdForTotals Then
                        Dim c1 As Int32 = 0
                        ' Every selected entry is fed to Combined1099C, which overwrites the text
                        ' boxes again, so PrintTotal receives the transaction number of the last
                        ' selected entry.
                        Do While c1 <> CDbl(count)
                            txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(c1).ToString, 9))
                            txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(c1).ToString, 3))
                            _vm1099C.Combined1099C(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                            c1 += 1
                        Loop
                        ' PrintTotal runs before Print1099C for copy C, so whatever it sets up on
                        ' the view model is in place when that copy prints.
                        _vm1099C.PrintTotal(txtCompID.Text, txtTrans.Text)
                    End If
                End If
                _vm1099C.Print1099C(output, copy, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType, printYear)
            End If
            ' As with 1099-B, entries are flagged printed only after every copy succeeds, and
            ' never for a preview.
            If output <> "View" Then
                Dim c1 As Int32 = 0
                Do While c1 <> CDbl(count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(c1).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(c1).ToString, 3))
                    _vm1099C.SetPrinted1099C(txtRecipId.Text, txtTrans.Text)
                    c1 += 1
                Loop
            End If
        Catch ex As Exception
            ' The caption names the form, so the user can tell which of the three print paths
            ' failed.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Print 1099-C Form")
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same flow as Print1099B for the 1099-DIV: copies A, B, 1 and 2, second-form
    ''' extra printing and the last-four option on copy B. No second-form twip offset is passed to
    ''' the print call.
    ''' </summary>
    Private Sub Print1099Div(ByRef output As String, ByRef count As String, _
            ByRef printType As String, ByRef addPrint As String)

        Try
            ' Resets only the 1099-DIV print class error flag; the flags of the other form classes
            ' are left as they are.
            PrintTax1099Div.BPrintError = False
            Dim copy As String
            If chkA.CheckState = CheckState.Checked Then
                copy = "A"
                If CDbl(count) > 0 Then
                    lstTemp.Items.Clear()
                    Dim c1 As Int32 = 0
                    Do While c1 <> CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(c1).ToString)
                        c1 += 1
                    Loop
                    c1 = 0
                    Do While c1 <> lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(c1).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(c1).ToString, 3))
                        _vm1099Div.Prepare1099Div(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        c1 += 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then _vm1099Div.PrintOnSecondForm(addPrint)
                _vm1099Div.Print1099Div(output, copy, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType)
            End If
            If chkB.CheckState = CheckState.Checked Then
                copy = "B"
                If CDbl(count) > 0 Then
                    lstTemp.Items.Clear()
                    Dim c1 As Int32 = 0
                    Do While c1 <> CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(c1).ToString)
                        c1 += 1
                    Loop
                    c1 = 0
                    Do While c1 <> lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(c1).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(c1).ToString, 3))
                        _vm1099Div.Prepare1099Div(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        c1 += 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then _vm1099Div.PrintOnSecondForm(addPrint)
                ' As with the other forms, the last-four option applies to copy B only.
                If optYes.Checked Then
                    _vm1099Div.PrintLast4Ssn()
                End If
                _vm1099Div.Print1099Div(output, copy, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType)
            End If
            If chk1.CheckState = CheckState.Checked Then
                copy = "1"
                If CDbl(count) > 0 Then
                    lstTemp.Items.Clear()
                    Dim c1 As Int32 = 0
                    Do While c1 <> CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(c1).ToString)
                        c1 += 1
                    Loop
                    c1 = 0
                    Do While c1 <> lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(c1).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(c1).ToString, 3))
                        _vm1099Div.Prepare1099Div(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        c1 += 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then _vm1099Div.PrintOnSecondForm(addPrint)
                _vm1099Div.Print1099Div(output, copy, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType)
            End If
            If chk2.CheckState = CheckState.Checked Then
                copy = "2"
                If CDbl(count) > 0 Then
                    lstTemp.Items.Clear()
                    Dim c1 As Int32 = 0
                    Do While c1 <> CDbl(count)
                        lstTemp.Items.Add(lstSSN.Items(c1).ToString)
                        c1 += 1
                    Loop
                    c1 = 0
                    Do While c1 <> lstTemp.Items.Count
                        txtRecipId.Text = Trim(StringUtil.GetLeft(lstTemp.Items(c1).ToString, 9))
                        txtTrans.Text = Trim(StringUtil.GetRight(lstTemp.Items(c1).ToString, 3))
                        _vm1099Div.Prepare1099Div(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                        c1 += 1
                    Loop
                End If
                If addPrint <> PrintTaxForms.NoAdditionalPrinting Then _vm1099Div.PrintOnSecondForm(addPrint)
                _vm1099Div.Print1099Div(output, copy, txtTwipUpDown1.Text, txtTwipLeftRight.Text, printType)
            End If
            ' Marks the first count entries of lstSSN through SetPrinted99Div, skipped for
            ' previews.
            If output <> "View" Then
                Dim c1 As Int32 = 0
                Do While c1 <> CDbl(count)
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(c1).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(c1).ToString, 3))
                    _vm1099Div.SetPrinted99Div(txtRecipId.Text, txtTrans.Text)
                    c1 += 1
                Loop
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Print 1099-DIV Form")
        End Try
    End Sub

#End Region

End Class
