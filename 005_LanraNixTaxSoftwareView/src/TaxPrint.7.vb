' Turns the entries in lstSSN into print or view jobs for W2C corrections, for two-up and three-up
' information forms, and for 1095-B and 1095-C statements. Each entry is split into a recipient id
' (its left 9 characters, trimmed) and a transaction id (its right 3, trimmed), written into
' txtRecipId and txtTrans, and passed with txtCompID to a view-model prepare call. After every
' entry is prepared, one print call sends the batch. Print type, digit width, extra printing and
' the offsets in txtTwipUpDown1 and txtTwipLeftRight come from the form's controls. When output is
' not "View", W2C and 1095 entries are then marked printed through the view models.
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.ViewModel

Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs one full pass for each checked box, in the order chkA, chkB, chkC, chkD, chk1, chk2.
    ''' Each pass prepares every entry and then calls PrintW2C once with its form code "A", "B",
    ''' "C", "D", "1" or "2". With three boxes checked, every entry is prepared three times and
    ''' three print calls are made. Because output is passed ByRef to PrintW2C, its value after the
    ''' last pass decides whether the marking step runs.
    ''' </summary>
    Private Sub PrintFormW2C(ByRef output As String)
        ' Clears the shared error flag before any pass runs. Nothing in this method reads the flag
        ' afterwards.
        PrintTaxW2C.BPrintError = False
        Dim intCount As Integer
        Dim intCountSSN As Integer
        Dim strTempForm As String

        ' The count is read again before each block. When lstSSN is empty, all six blocks are
        ' skipped and the marking loop does nothing.
        intCount = lstSSN.Items.Count
        If intCount > 0 AndAlso chkA.CheckState = CheckState.Checked Then
            strTempForm = "A"
            ' lstTemp is cleared and refilled with a string copy of every lstSSN entry. Within
            ' this method it is only written, never read.
            lstTemp.Items.Clear()
            intCountSSN = 0
            While intCountSSN <> intCount
                lstTemp.Items.Add(lstSSN.Items.Item(intCountSSN).ToString)
                intCountSSN = intCountSSN + 1
            End While
            For I As Integer = 0 To lstSSN.Items.Count - 1
                ' The ids travel through the text boxes rather than locals. After the loop those
                ' boxes hold the last entry's ids.
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(I).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(I).ToString, 3))
                ' All prepares finish before the single PrintW2C below. A print pass therefore
                ' covers every entry prepared for this form code.
                _vmw2C.PrepareW2C(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
            Next
            _vmw2C.PrintW2C(output, strTempForm, txtTwipUpDown1.Text, txtTwipLeftRight.Text)
        End If

        intCount = lstSSN.Items.Count
        If intCount > 0 AndAlso chkB.CheckState = CheckState.Checked Then
            strTempForm = "B"
            lstTemp.Items.Clear()
            intCountSSN = 0
            While intCountSSN <> intCount
                lstTemp.Items.Add(lstSSN.Items.Item(intCountSSN).ToString)
                intCountSSN = intCountSSN + 1
            End While
            For I As Integer = 0 To lstSSN.Items.Count - 1
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(I).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(I).ToString, 3))
                _vmw2C.PrepareW2C(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
            Next
            _vmw2C.PrintW2C(output, strTempForm, txtTwipUpDown1.Text, txtTwipLeftRight.Text)
        End If

        intCount = lstSSN.Items.Count
        If intCount > 0 AndAlso chkC.CheckState = CheckState.Checked Then
            strTempForm = "C"
            lstTemp.Items.Clear()
            intCountSSN = 0
            While intCountSSN <> intCount
                lstTemp.Items.Add(lstSSN.Items.Item(intCountSSN).ToString)
                intCountSSN = intCountSSN + 1
            End While
            For I As Integer = 0 To lstSSN.Items.Count - 1
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(I).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(I).ToString, 3))
                _vmw2C.PrepareW2C(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
            Next
            _vmw2C.PrintW2C(output, strTempForm, txtTwipUpDown1.Text, txtTwipLeftRight.Text)
        End If

        intCount = lstSSN.Items.Count
        If intCount > 0 AndAlso chkD.CheckState = CheckState.Checked Then
            strTempForm = "D"
            lstTemp.Items.Clear()
            intCountSSN = 0
            While intCountSSN <> intCount
                lstTemp.Items.Add(lstSSN.Items.Item(intCountSSN).ToString)
                intCountSSN = intCountSSN + 1
            End While
            For I As Integer = 0 To lstSSN.Items.Count - 1
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(I).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(I).ToString, 3))
                _vmw2C.PrepareW2C(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
            Next
            _vmw2C.PrintW2C(output, strTempForm, txtTwipUpDown1.Text, txtTwipLeftRight.Text)
        End If

        intCount = lstSSN.Items.Count
        If intCount > 0 AndAlso chk1.CheckState = CheckState.Checked Then
            strTempForm = "1"
            lstTemp.Items.Clear()
            intCountSSN = 0
            While intCountSSN <> intCount
                lstTemp.Items.Add(lstSSN.Items.Item(intCountSSN).ToString)
                intCountSSN = intCountSSN + 1
            End While
            For I As Integer = 0 To lstSSN.Items.Count - 1
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(I).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(I).ToString, 3))
                _vmw2C.PrepareW2C(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
            Next
            _vmw2C.PrintW2C(output, strTempForm, txtTwipUpDown1.Text, txtTwipLeftRight.Text)
        End If

        intCount = lstSSN.Items.Count
        If intCount > 0 AndAlso chk2.CheckState = CheckState.Checked Then
            strTempForm = "2"
            lstTemp.Items.Clear()
            intCountSSN = 0
            While intCountSSN <> intCount
                lstTemp.Items.Add(lstSSN.Items.Item(intCountSSN).ToString)
                intCountSSN = intCountSSN + 1
            End While
            For I As Integer = 0 To lstSSN.Items.Count - 1
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(I).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(I).ToString, 3))
                _vmw2C.PrepareW2C(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
            Next
            _vmw2C.PrintW2C(output, strTempForm, txtTwipUpDown1.Text, txtTwipLeftRight.Text)
        End If
        ' Marking runs once, after all passes, for every entry, even when no box was checked. No
        ' exception is caught in this method, so a throw during any pass ends it before this
        ' point.
        If output <> "View" Then
            For I As Integer = 0 To lstSSN.Items.Count - 1
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(I).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(I).ToString, 3))
                _vmw2C.SetPrintedW2C(txtRecipId.Text, txtTrans.Text)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Reads the shared print settings once, then calls each checked form's printer in a fixed
    ''' order, from W2 through 1098. W2 is the only form printed regardless of opt1096. Every other
    ''' call needs opt1096 to be Unchecked, so the Checked and Indeterminate states both skip it.
    ''' The format argument reaches only PrintW2, and reqWidth reaches only PrintW2G and Print1098.
    ''' </summary>
    Private Sub PrintForm2Up(ByRef output As String, Optional ByRef format As String = "")
        Try
            Dim intCount As Integer
            Dim printType As String = String.Empty
            Dim additionalPrinting As String = String.Empty
            Dim reqWidth As Integer = 0

            ' printType stays empty when neither option is checked, and that empty value is passed
            ' on to every printer.
            If optPreprinted.Checked Then
                printType = "PrePrinted"
            ElseIf optLaser.Checked Then
                printType = "Laser Generated"
            End If

            ' reqWidth is 2 or 4 digits when one of the two options is checked, and 0 when neither
            ' is.
            If opt2digit.Checked Then
                reqWidth = 2
            ElseIf opt4digit.Checked Then
                reqWidth = 4
            End If

            intCount = lstSSN.Items.Count


            ' Without a DataSource there are no real entries to choose from, so the
            ' no-extra-printing value is used.
            If cboExtraPrinting.DataSource IsNot Nothing Then


                ' SelectedIndex < 1 covers both no selection (-1) and the first item (0), so both
                ' mean no additional printing. Only index 1 or higher uses SelectedValue, for
                ' example index 2 with its bound value.
                If cboExtraPrinting.SelectedIndex < 1 Then
                    additionalPrinting = PrintTaxForms.NoAdditionalPrinting
                Else
                    additionalPrinting = cboExtraPrinting.SelectedValue.ToString()
                End If


            Else
                additionalPrinting = PrintTaxForms.NoAdditionalPrinting
            End If

            ' The optW2 call has no opt1096 condition, unlike all the calls after it.
            If optW2.Checked Then
                PrintW2(output, format, intCount, printType, additionalPrinting)
            End If

            ' And, unlike AndAlso, evaluates both operands. Each remaining form is tested on its
            ' own, so several checked forms all print in this order.
            If opt99B.Checked And opt1096.CheckState = CheckState.Unchecked Then
                Print1099B(output, intCount, printType, additionalPrinting)
            End If

            If opt99DIV.Checked And opt1096.CheckState = CheckState.Unchecked Then
                Print1099Div(output, intCount, printType, additionalPrinting)
            End If

            If opt99INT.Checked And opt1096.CheckState = CheckState.Unchecked Then
                Print1099Int(output, intCount, printType, additionalPrinting)
            End If

            If opt99MISC.Checked And opt1096.CheckState = CheckState.Unchecked Then
                Print1099Misc(output, intCount, printType, additionalPrinting)
            End If

            If opt99R.Checked And opt1096.CheckState = CheckState.Unchecked Then
                Print1099R(output, intCount, printType, additionalPrinting)
            End If

            If optW2G.Checked And opt1096.CheckState = CheckState.Unchecked Then
                PrintW2G(output, intCount, printType, additionalPrinting, reqWidth)
            End If

            If opt5498.Checked And opt1096.CheckState = CheckState.Unchecked Then
                Print5498(output, intCount, printType, additionalPrinting)
            End If

            If opt98.Checked And opt1096.CheckState = CheckState.Unchecked Then
                Print1098(output, intCount, printType, additionalPrinting, reqWidth)
            End If

        Catch ex As Exception
            ' The first exception from any printer stops every later form in this method. Only its
            ' message is shown, and control returns to the caller.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Print Tax Forms")
            Return
        End Try


    End Sub

    ''' <summary>
    ''' Uses the same setup as PrintForm2Up but has no format parameter and prints the three-up
    ''' forms 1098E through 1099S. reqWidth goes only to the 1099A, 1099C, 1099G, 1099PATR and 1099S
    ''' printers.
    ''' </summary>
    Private Sub PrintForm3Up(ByRef output As String)
        Try
            Dim intCount As Integer
            Dim printType As String = String.Empty
            Dim additionalPrinting As String = String.Empty
            Dim reqWidth As Integer = 0

            If optPreprinted.Checked Then
                printType = "PrePrinted"
            ElseIf optLaser.Checked Then
                printType = "Laser Generated"
            End If

            If opt2digit.Checked Then
                reqWidth = 2
            ElseIf opt4digit.Checked Then
                reqWidth = 4
            End If

            intCount = lstSSN.Items.Count

            If cboExtraPrinting.DataSource IsNot Nothing Then


                ' Follows the same index rule as PrintForm2Up: index 0 and no selection both mean
                ' no additional printing.
                If cboExtraPrinting.SelectedIndex < 1 Then
                    additionalPrinting = PrintTaxForms.NoAdditionalPrinting
                Else
                    additionalPrinting = cboExtraPrinting.SelectedValue.ToString()
                End If


            Else
                additionalPrinting = PrintTaxForms.NoAdditionalPrinting
            End If


            ' Every call in this method needs opt1096 to be Unchecked. When it is checked, this
            ' method prints nothing.
            If opt98E.Checked And opt1096.CheckState = CheckState.Unchecked Then
                Print1098E(output, intCount, printType, additionalPrinting)
            End If

            If opt98T.Checked And opt1096.CheckState = CheckState.Unchecked Then
                Print1098T(output, intCount, printType, additionalPrinting)
            End If

            If opt99A.Checked And opt1096.CheckState = CheckState.Unchecked Then
                Print1099A(output, intCount, printType, additionalPrinting, reqWidth)
            End If

            If opt99C.Checked And opt1096.CheckState = CheckState.Unchecked Then
                Print1099C(output, intCount, printType, additionalPrinting, reqWidth)
            End If

            If opt99G.Checked And opt1096.CheckState = CheckState.Unchecked Then
                Print1099G(output, intCount, printType, additionalPrinting, reqWidth)
            End If

            If opt99NEC.Checked And opt1096.CheckState = CheckState.Unchecked Then
                Print1099Nec(output, intCount, printType, additionalPrinting)
            End If

            If opt99PATR.Checked And opt1096.CheckState = CheckState.Unchecked Then
                Print1099Patr(output, intCount, printType, additionalPrinting, reqWidth)
            End If

            If opt99S.Checked And opt1096.CheckState = CheckState.Unchecked Then
                Print1099S(output, intCount, printType, additionalPrinting, reqWidth)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Print Tax Forms")
            Return
        End Try

    End Sub

    ''' <summary>
    ''' Prints health coverage statements (1095-B and/or 1095-C). Each one runs prepare, optional
    ''' SSN masking, then print. Exceptions inside the Try are caught and shown in a message box.
    ''' </summary>
    Private Sub PrintAca(ByRef output As String)
        ' Used as the loop index in both blocks below, not as a total.
        Dim intCount As Integer
        Dim printType As String = String.Empty
        Dim backPrint As String = String.Empty
        ' Set in a Catch to block the marking loop. It is reset before the 1095C block, so a 1095B
        ' failure does not stop 1095C from being marked.
        Dim printFailed As Boolean = False

        If opt1095B.Checked Then
            PrintTax1095B.BPrintError = False
            Try
                intCount = 0
                ' The While condition reads Items.Count on every iteration. If lstSSN is empty, no
                ' prepare call is made, but the print call below still runs.
                While intCount <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(intCount).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(intCount).ToString, 3))
                    _vm1095B.Prepare1095B(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                    intCount += 1
                End While
                ' Masking is requested once, after every entry is prepared and before the print
                ' call, so it applies to the whole batch.
                If optYes.Checked Then _vm1095B.PrintLast4Ssn()

                Dim strPort As String
                ' Portrait only when optPortrait is checked. Every other state yields Landscape,
                ' which the preprinted branch below may also force.
                If optPortrait.Checked = True Then
                    strPort = "Portrait"
                Else
                    strPort = "Landscape"
                End If

                Dim strCont As String
                ' The continuation choice is passed to the view model as the text "True" or
                ' "False", not as a Boolean.
                If chkContinuation.CheckState = CheckState.Checked Then
                    strCont = "True"
                Else
                    strCont = "False"
                End If

                ' For preprinted output, optA overrides the orientation to Landscape and sets back
                ' print "A". For laser output optA is ignored, so a laser run with optA and
                ' portrait passes "Portrait" and an empty back print. Back print is left empty
                ' when none of A, B or C applies.
                If optPreprinted.Checked = True Then
                    printType = "Preprinted"
                    If optA.Checked = True Then strPort = "Landscape"
                    If optA.Checked = True Then backPrint = "A"
                    If optB.Checked = True Then backPrint = "B"
                    If optC.Checked = True Then backPrint = "C"
                ElseIf optLaser.Checked = True Then
                    printType = "Laser Generated"
                    If optB.Checked = True Then backPrint = "B"
                    If optC.Checked = True Then backPrint = "C"
                End If
                ' The offsets are passed as the raw text box strings, without being parsed here.
                _vm1095B.Print1095B(output, strPort, printType, backPrint, strCont, txtTwipUpDown1.Text, txtTwipLeftRight.Text)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Print Tax Forms")
                printFailed = True
            End Try
            ' Marking sits after the Try block and is skipped when preparing or printing
            ' raised. The "View" output also skips it.
            If output <> "View" AndAlso Not printFailed Then
                ' Marking walks the list again and rebuilds the ids from each entry, so after this
                ' loop the text boxes hold the last entry's ids.
                For I As Integer = 0 To lstSSN.Items.Count - 1
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(I).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(I).ToString, 3))
                    _vm1095B.SetPrinted1095B(txtRecipId.Text, txtTrans.Text)
                Next
            End If
        End If

        If opt1095C.Checked Then
            ' Cleared before this block just as the 1095B flag was cleared before its block.
            PrintTax1095C.BPrintError = False
            ' Reset so that a failure in the 1095B block does not suppress marking for 1095C.
            printFailed = False
            Try
                intCount = 0
                While intCount <> lstSSN.Items.Count
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(intCount).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(intCount).ToString, 3))
                    _vm1095C.Prepare1095C(txtCompID.Text, txtRecipId.Text, txtTrans.Text)
                    intCount += 1
                End While
                ' As with 1095B, masking comes after all prepares and before printing.
                If optYes.Checked Then _vm1095C.PrintLast4Ssn()

                Dim strPort As String
                If optPortrait.Checked = True Then
                    strPort = "Portrait"
                Else
                    strPort = "Landscape"
                End If

                Dim strCont As String
                If chkContinuation.CheckState = CheckState.Checked Then
                    strCont = "True"
                Else
                    strCont = "False"
                End If

                If optPreprinted.Checked = True Then
                    printType = "Preprinted"
                    ' Applies the same preprinted rule as the 1095B block: optA forces Landscape
                    ' and back print "A".
                    If optA.Checked = True Then strPort = "Landscape"
                    If optA.Checked = True Then backPrint = "A"
                    If optB.Checked = True Then backPrint = "B"
                    If optC.Checked = True Then backPrint = "C"
                ElseIf optLaser.Checked = True Then
                    printType = "Laser Generated"
                    If optB.Checked = True Then backPrint = "B"
                    If optC.Checked = True Then backPrint = "C"
                End If
                ' backPrint and printType are method-level variables, but both blocks assign them
                ' from the same controls, so each block sees the same values.
                _vm1095C.Print1095C(output, strPort, printType, backPrint, strCont, txtTwipUpDown1.Text, txtTwipLeftRight.Text)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Print Tax Forms")
                printFailed = True
            End Try
            ' Marking is skipped for "View" output and when any prepare or the print call raised
            ' an exception, which leaves those entries unmarked.
            If output <> "View" AndAlso Not printFailed Then
                For I As Integer = 0 To lstSSN.Items.Count - 1
                    txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(I).ToString, 9))
                    txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(I).ToString, 3))
                    _vm1095C.SetPrinted1095C(txtRecipId.Text, txtTrans.Text)
                Next
            End If
        End If


    End Sub

End Class
