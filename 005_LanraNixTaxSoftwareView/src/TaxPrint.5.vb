' Handles the Preview button by sending a "View" request to the print routine for each checked tax
' form option, so more than one block runs if more than one option is checked. Individual returns
' go to shared helpers such as PrintForm2Up, PrintForm3Up, PrintFormW2C and PrintAca. Summary
' forms (W-3C, W-3, 1094-B, 1094-C and 1096) are first prepared through their view models (_vmw3C,
' _vmw3, _vm1094B, _vm1094C, _vm1096) and then printed. When lstSSN holds a selection and _bList2
' is set, the W-3 and 1096 are prepared in a set order: all forms are reverted, listed entries are
' converted, the summary is prepared, then all forms are converted to finished. Option Strict Off
' permits the late-bound comparison of DataRow values with SelectedValue below.
Option Strict Off
Option Explicit On
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Base
Imports LanraNix.Utilities
Imports LanraNix.Utilities.MsgBox
Imports LanraNix.Utilities.DbUtils
Imports LanraNix.Utilities.QueryBuilder
Imports LanraNix.Utilities.StringUtil

Partial Friend Class TaxPrint
	Inherits System.Windows.Forms.Form

#Region "Tax Form rendering models"

#End Region

    ''' <summary>
    ''' Each form option is tested with its own If rather than ElseIf, so the whole method runs top
    ''' to bottom unless a validation message or a Cancel exits early.
    ''' </summary>
    Private Sub cmdPreview_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPreview.Click
        Dim strAutoPrint1099 As String
        Dim strPrtOption As String
        Dim iList As Integer
        Dim i As Integer
        Dim strOpt As String
        ' The print option is fixed at "PrePrinted" here whatever optPreprinted shows, and is
        ' passed to the W-3C, W-3, 1094-B and 1094-C print calls.
        strPrtOption = "PrePrinted"
        strAutoPrint1099 = String.Empty
        strOpt = String.Empty

        ' The last checked layout option wins, and if none is checked an empty layout string is
        ' passed to PrintForm2Up.
        If optW2.Checked Then
            If opt2Up.Checked Then strAutoPrint1099 = "2UP"
            If opt3Up.Checked Then strAutoPrint1099 = "3UP"
            If opt4Horiz.Checked Then strAutoPrint1099 = "4UP-HOR"
            If opt4Vert.Checked Then strAutoPrint1099 = "4UP-VERT"
            PrintForm2Up("View", strAutoPrint1099)
        End If

        If optW2C.Checked Then
            PrintFormW2C("View")
        End If



        If optW3C.Checked Then
            ' The error flag is cleared before preparing so an earlier failed print does not carry
            ' over into this preview.
            PrintTaxW3C.BPrintError = False

            ' Without a year nothing is prepared, yet PrintW3C below still runs on whatever the
            ' view model already holds.
            If cboYear.Text.Trim <> "" Then
                If cboState3C.Text.Trim <> "" Then
                    ' The value "X" skips the state-name lookup and its message; any other code is
                    ' looked up and, if a row is found, its Name is shown before continuing.
                    If cboState3C.Text.ToString <> "X" Then
                        Dim theDT As DataSet
                        Dim Params(1) As System.Data.SQLite.SQLiteParameter
                        Params(0) = New System.Data.SQLite.SQLiteParameter("@StateCode", cboState3C.Text.ToString)
                        theDT = ExecuteSqLiteDataset(DataConnString, Utilities.QueryBuilder.GetUSstateRecordByCode, Params)
                        If theDT.Tables(0).Rows.Count > 0 Then
                            MsgBox("You are viewing/printing W-3C for the State of " & theDT.Tables(0).Rows.Item(0)("Name").ToString & ".", MsgBoxStyle.ApplicationModal, "W-3C")
                        End If
                    End If
                End If
                Dim strTmpStateCodeCorrectID = ""
                Dim strTmpStateCodeCorrect = ""
                Dim strTmpStateCodeID = ""
                Dim strTmpStateCode = ""

                ' The four state values stay empty unless the combo text is longer than one
                ' character and a row in DtTaxStates has an Id equal to SelectedValue; if several
                ' rows match, the last one's values are used.
                If (Len(cboState3C.Text) > 1) Then
                    For Each q As DataRow In PrintTaxW3C.DtTaxStates.Rows
                        If q("Id") = cboState3C.SelectedValue Then
                            strTmpStateCodeCorrect = q("StateCodeCorrect").ToString
                            strTmpStateCodeCorrectID = q("StateIdCorrect").ToString
                            strTmpStateCode = q("StateCode").ToString
                            strTmpStateCodeID = q("StateId").ToString
                        End If
                    Next
                End If
                _vmw3C.PrepareW3CByFilerByState(txtCompID.Text, strTmpStateCodeCorrect, strTmpStateCodeCorrectID, strTmpStateCode, strTmpStateCodeID, cboYear.Text)
            End If

            ' After printing, Copy A and the preprinted option are set on the form, which are the
            ' settings the 1094-B and 1094-C checks require.
            _vmw3C.PrintW3C("View", "A", txtTwipUpDown1.Text, txtTwipLeftRight.Text, strPrtOption)
            chkA.CheckState = System.Windows.Forms.CheckState.Checked
            optPreprinted.Checked = True
        End If

        If optW3.Checked Then
            PrintTaxW3.BPrintError = False
            ' OrElse binds looser than AndAlso, so the W-3 is prepared from all filer/state data
            ' when the selection list is not in use or is empty.
            If _bList2 = False OrElse _bList2 AndAlso lstSSN.Items.Count < 1 Then
                _vmw3.PrepareW3ByFilerByState(txtCompID.Text, cboState.Text, txtStateId.Text)
            End If

            ' A non-empty selection asks whether to preview only the listed employees: Yes
            ' rebuilds the W-3 from the list, No discards the list and uses all data, Cancel stops
            ' without printing.
            If _bList2 And lstSSN.Items.Count > 0 Then
                iList = MsgBox(PrintTaxForms.ListEmployeesToView(lstSSN.Items.Count, "preview"), MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, "Print Tax Form")

                If iList = MsgBoxResult.Yes Then

                    ' The order matters: all W-2s are reverted first so that only the listed ones
                    ' are converted, the W-3 is prepared from that state, and
                    ' ConvertAllW2ToFinished then restores every W-2.
                    _vmw3.RevertW2ToUnFinished()

                    i = 0
                    Do While i <> lstSSN.Items.Count
                        'populate as needed
                        txtRecipId.Text = Trim(GetLeft(lstSSN.Items(i).ToString, 9))
                        txtTrans.Text = Trim(GetRight(lstSSN.Items(i).ToString, 3))
                        _vmw3.ConvertListOfFinishedW2(txtRecipId.Text, txtTrans.Text)
                        i = i + 1
                    Loop

                    _vmw3.PrepareW3ByFilerByState(txtCompID.Text, cboState.Text, txtStateId.Text)

                    _vmw3.ConvertAllW2ToFinished()

                ElseIf iList = MsgBoxResult.No Then
                    ' Clearing the list before preparing makes the W-3 cover all employees,
                    ' matching the first preparation branch.
                    lstSSN.Items.Clear()
                    _vmw3.PrepareW3ByFilerByState(txtCompID.Text, cboState.Text, txtStateId.Text)

                ElseIf iList = MsgBoxResult.Cancel Then '---------------------Cancel
                    lstSSN.Items.Clear()
                    ' Cancel leaves without calling PrintW3, so nothing is shown.
                    Exit Sub
                End If

            End If

            _vmw3.PrintW3("View", "A", txtTwipUpDown1.Text, txtTwipLeftRight.Text, strPrtOption)
            chkA.CheckState = System.Windows.Forms.CheckState.Checked
            optPreprinted.Checked = True
        End If


        If opt1094B.Checked Then
            PrintTax1094B.BPrintError = False

            ' The empty Then branch lets the code continue only when preprinted is selected and
            ' Copy A is checked or indeterminate; otherwise it explains and exits.
            If optPreprinted.Checked = True And chkA.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Else
                MsgBox("Please select Printing and Copy options to view 1094-B.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Print Tax Form")
                Exit Sub
            End If

            If lstSSN.Items.Count = 0 Then
                MsgBox("Please select policy holder(s) to view their 1094-B.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Print Tax Form")
                Exit Sub
            End If

            ' For an uncorrected form, Yes prepares the 1094-B from the selected count and
            ' previews it, while No clears the selection and exits.
            If chkCorrected.CheckState = System.Windows.Forms.CheckState.Unchecked Then
                If lstSSN.Items.Count > 0 Then
                    iList = MsgBox(PrintTaxForms.List1095BToView(lstSSN.Items.Count, "preview"), MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Print Tax Form")

                    If iList = MsgBoxResult.Yes Then
                        _vm1094B.Prepare1094B(txtCompID.Text, lstSSN.Items.Count)
                        _vm1094B.Print1094B("View", "A", txtTwipUpDown1.Text, txtTwipLeftRight.Text, strPrtOption)
                    ElseIf iList = MsgBoxResult.No Then
                        lstSSN.Items.Clear()
                        Exit Sub
                    End If
                End If
            ElseIf (chkCorrected.CheckState = System.Windows.Forms.CheckState.Checked And lstSSN.Items.Count > 0) Then
                MsgBox("You are about to preview 1094-B tax form correction.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Print Tax Form")
                ' This check always passes here because the guard above already required
                ' optPreprinted.
                If optPreprinted.Checked Then
                    _vm1094B.Prepare1094B(txtCompID.Text, lstSSN.Items.Count)
                    _vm1094B.Print1094B("View", "A", txtTwipUpDown1.Text, txtTwipLeftRight.Text, strPrtOption)
                End If
            ElseIf (chkCorrected.CheckState = System.Windows.Forms.CheckState.Checked And lstSSN.Items.Count = 0) Then
                MsgBox("Please select policy holder(s) to preview their 1094-B correction.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Print Tax Form")
            End If


        End If

        If opt1094C.Checked Then
            PrintTax1094C.BPrintError = False

            If optPreprinted.Checked = True And chkA.CheckState <> System.Windows.Forms.CheckState.Unchecked Then
            Else
                MsgBox("Please select Printing and Copy options to view 1094-C.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Print Tax Form")
                Exit Sub
            End If

            ' Unlike the 1094-B, a 1094-C correction may be previewed with no employees selected.
            If lstSSN.Items.Count = 0 AndAlso chkCorrected.CheckState = CheckState.Unchecked Then
                MsgBox("Please select employee(s) to view their 1094-C.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Print Tax Form")
                Exit Sub
            End If
            ' The page choice is passed to Print1094C; with no page option checked an empty string
            ' is sent.
            If optPage1.Checked Then strOpt = "Page 1"
            If optPage2.Checked Then strOpt = "Page 2"
            If optPage3.Checked Then strOpt = "Page 3"
            If chkCorrected.CheckState = System.Windows.Forms.CheckState.Unchecked Then
                If lstSSN.Items.Count > 0 Then
                    iList = MsgBox(PrintTaxForms.List1095CToView(lstSSN.Items.Count, "preview"), MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Print Tax Form")

                    If iList = MsgBoxResult.Yes Then
                        ' The third argument tells Prepare1094C whether this is a correction:
                        ' False here, True in the corrected branch below.
                        _vm1094C.Prepare1094C(txtCompID.Text, lstSSN.Items.Count, False)
                        _vm1094C.Print1094C("View", txtTwipUpDown1.Text, txtTwipLeftRight.Text, strPrtOption, strOpt)
                    ElseIf iList = MsgBoxResult.No Then
                        lstSSN.Items.Clear()
                        Exit Sub
                    End If
                End If
            ElseIf chkCorrected.CheckState = System.Windows.Forms.CheckState.Checked Then
                MsgBox("You are about to preview 1094-C tax form correction.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Print Tax Form")
                _vm1094C.Prepare1094C(txtCompID.Text, lstSSN.Items.Count, True)
                _vm1094C.Print1094C("View", txtTwipUpDown1.Text, txtTwipLeftRight.Text, strPrtOption, strOpt)

            End If
        End If
        ' Both ACA return types go through the same PrintAca helper, which receives only the
        ' "View" mode.
        If opt1095B.Checked Then
            PrintAca("View")
        End If

        If opt1095C.Checked Then
            PrintAca("View")
        End If

        ' Individual information returns are previewed only while the 1096 summary box is
        ' unchecked; each form is sent either to the three-per-page or the two-per-page helper.
        If optW2G.Checked And opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            PrintForm2Up("View", "")
        End If
        If opt99A.Checked And opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            PrintForm3Up("View")
        End If
        If opt99B.Checked And opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            PrintForm2Up("View", "")
        End If
        If opt99C.Checked And opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            PrintForm3Up("View")
        End If
        If opt99DIV.Checked And opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            PrintForm2Up("View", "")
        End If
        If opt99G.Checked And opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            PrintForm3Up("View")
        End If
        If opt99INT.Checked And opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            PrintForm2Up("View", "")
        End If
        If opt99MISC.Checked And opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            PrintForm2Up("View", "")
        End If
        If opt99NEC.Checked And opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            PrintForm3Up("View")
        End If
        If opt99PATR.Checked And opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            PrintForm3Up("View")
        End If
        If opt99R.Checked And opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            PrintForm2Up("View", "")
        End If
        If opt99S.Checked And opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            PrintForm3Up("View")
        End If
        If opt98.Checked And opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            PrintForm2Up("View", "")
        End If
        If opt98E.Checked And opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            PrintForm3Up("View")
        End If
        If opt98T.Checked And opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            PrintForm3Up("View")
        End If
        If opt5498.Checked And opt1096.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            PrintForm2Up("View", "")
        End If
        ' With the 1096 box checked, the summary is previewed in addition to any return previewed
        ' above.
        If opt1096.CheckState = System.Windows.Forms.CheckState.Checked Then
            PrintTax1096.BPrintError = False
            ' The correction flag is passed as an integer, 1 when Corrected is checked and 0
            ' otherwise, to every Prepare1096ByMethod call.
            Dim bCorrected = 0
            If chkCorrected.CheckState = System.Windows.Forms.CheckState.Checked Then
                bCorrected = 1
                MsgBox("You are about to preview 1096 tax form correction.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Print Tax Form")
            ElseIf chkCorrected.CheckState = System.Windows.Forms.CheckState.Checked AndAlso lstSSN.Items.Count = 0 Then
                MsgBox("Please select payee(s) to preview their 1096 correction.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Print Tax Form")
            End If
            ' Without an active selection the list is cleared and the 1096 is prepared for the
            ' current tax form table using the filing method from GetFillingMethod.
            If _bList2 = False OrElse (_bList2 = True AndAlso lstSSN.Items.Count < 1) Then
                'If from list 2 Then Its already  Form popultaed
                lstSSN.Items.Clear()
                _vm1096.Prepare1096ByMethod(txtCompID.Text, _taxFormTable, GetFillingMethod, bCorrected)
            End If

            If _bList2 AndAlso lstSSN.Items.Count > 0 Then
                ' This mirrors the W-3 flow: Yes builds the 1096 from the listed recipients only,
                ' No uses all recipients, Cancel exits without printing.
                iList = MsgBox(PrintTaxForms.ListRecipientsToView(lstSSN.Items.Count, "preview"), MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, "Print Tax Form")

                If iList = MsgBoxResult.Yes Then

                    ' Reverting all forms in _taxFormTable first means only the listed recipient
                    ' and transaction pairs are converted before preparing, and
                    ' ConvertAllToFinished then restores every form.
                    _vm1096.RevertTaxFormToUnFinished(_taxFormTable)

                    i = 0
                    Do While i <> lstSSN.Items.Count
                        'populate as needed
                        txtRecipId.Text = Trim(GetLeft(lstSSN.Items(i).ToString, 9))
                        txtTrans.Text = Trim(GetRight(lstSSN.Items(i).ToString, 3))
                        _vm1096.ConvertListOfFinishedTaxForm(_taxFormTable, txtRecipId.Text, txtTrans.Text)
                        i = i + 1
                    Loop

                    _vm1096.Prepare1096ByMethod(txtCompID.Text, _taxFormTable, GetFillingMethod, bCorrected)

                    _vm1096.ConvertAllToFinished(_taxFormTable)
                Else
                    If iList = MsgBoxResult.No Then
                        lstSSN.Items.Clear()
                        _vm1096.Prepare1096ByMethod(txtCompID.Text, _taxFormTable, GetFillingMethod, bCorrected)
                    ElseIf iList = MsgBoxResult.Cancel Then
                        lstSSN.Items.Clear()
                        Exit Sub
                    End If
                End If
            End If

            ' Print1096 takes no copy or print-option arguments, and unlike the W-3 paths this
            ' block leaves chkA and optPreprinted unchanged.
            _vm1096.Print1096("View", txtTwipUpDown1.Text, txtTwipLeftRight.Text)

        End If

    End Sub
End Class
