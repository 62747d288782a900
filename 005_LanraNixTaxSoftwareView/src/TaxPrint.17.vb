' Keeps the print dialog's option buttons, their paired check boxes and the dependent boxes in
' step, and fills the transmittal summary fields from data tables. Each option handler copies its
' own Checked state onto a paired check box. Setting a check box raises that box's CheckedChanged
' handler, so one click can run several handlers in a row, for example optB, then chkB, then
' W2OtherFormats. The handlers use the form chosen in cboTaxForm, the laser option and the other
' selections to decide whether chkPrintInstructions and chkTotal are shown, and they call
' TruncateSsn or FormatAca. The Fill and Load methods copy the DtTax, DtTaxStates and DtYear
' tables of PrintTax1096, PrintTaxW3, PrintTaxW3C and PrintTaxW2C into text boxes and bound combo
' boxes, with GetNumEmpty and AddNullAsZero handling formatting and DBNull.
Imports System.ComponentModel
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when optB is checked and when it is unchecked. The instructions and total boxes are
    ''' first hidden and cleared, and only the rules below show them again, so their final state
    ''' depends only on the current selections.
    ''' </summary>
    Private Sub optB_CheckedChanged(sender As Object, e As EventArgs) Handles optB.CheckedChanged

        optLandscape.Checked = False
        chkPrintInstructions.Visible = False
        chkPrintInstructions.CheckState = CheckState.Unchecked
        chkTotal.Visible = False
        chkTotal.CheckState = CheckState.Unchecked

        ' sender is read late-bound, so this needs the handler to stay wired to a control that has
        ' a Checked property.
        If sender.Checked Then
            chkB.CheckState = CheckState.Checked
        Else
            chkB.CheckState = CheckState.Unchecked
        End If

        ' With laser and optB, the instructions box is shown for any form unless the FormW2GU or
        ' FormW2AS check below hides it again.
        If (optLaser.Checked = True) And optB.Checked Then
            chkPrintInstructions.Visible = True
        End If

        ' For the W2 and FormW2VI entries with laser, this also covers optC. When optB is the
        ' option checked, it repeats the test above.
        If ((cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2) Or (cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.FormW2VI))) And optLaser.Checked = True) And (optC.Checked Or optB.Checked) Then
            chkPrintInstructions.Visible = True
        End If

        ' The FormW2GU and FormW2AS checks come last, so they override both earlier tests and
        ' always hide the box for those entries.
        If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.FormW2GU) Then
            chkPrintInstructions.Visible = False
        End If
        If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.FormW2AS) Then
            chkPrintInstructions.Visible = False
        End If

        '22777
        If (opt1095B.Checked Or opt1095C.Checked Or opt1094B.Checked Or opt1094C.Checked) Then
            ' For the 1095 and 1094 options, checking optB leaves chkB as the only one of chkA,
            ' chkB and chkC that is checked, and it shows the orientation frame.
            If (sender.Checked) Then
                chkA.CheckState = CheckState.Unchecked
                chkB.CheckState = CheckState.Checked
                chkC.CheckState = CheckState.Unchecked
                fraOrientation.Visible = True
            Else
                chkB.CheckState = CheckState.Unchecked
            End If
        End If
        ' FormatAca runs for the 1095 options whether optB was checked or unchecked.
        If (opt1095B.Checked Or opt1095C.Checked) Then
            FormatAca(True)
        End If
        ' Truncation is turned on only when optB is checked and one of the listed forms is
        ' selected. Unchecking optB always turns it off. If optB is checked with a form not in the
        ' list, truncation stays as it was.
        If (optB.Checked) Then
            If ((opt1095B.Checked Or opt1095C.Checked Or opt98.Checked Or opt98E.Checked Or
                    opt98T.Checked Or opt99A.Checked Or opt99B.Checked Or opt99C.Checked Or
                    opt99DIV.Checked Or opt99G.Checked Or opt99INT.Checked Or opt99MISC.Checked Or
                    opt99NEC.Checked Or opt99PATR.Checked Or opt99R.Checked Or opt99S.Checked Or
                    opt5498.Checked)) Then
                TruncateSsn(True)
            End If
        Else
            TruncateSsn(False)
        End If
    End Sub

    ''' <summary>
    ''' W2OtherFormats runs first and may set chkB and chkC itself. That re-enters their handlers
    ''' before the tests below read their state.
    ''' </summary>
    Private Sub chkC_CheckedChanged(sender As Object, e As EventArgs) Handles chkC.CheckedChanged
        W2OtherFormats()
        If (optLaser.Checked = True) Then
            If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2C) Then
                If (chkC.CheckState = CheckState.Checked) Then
                    chkPrintInstructions.Visible = True
                Else
                    chkPrintInstructions.Visible = False
                    chkPrintInstructions.CheckState = CheckState.Unchecked
                End If
            End If
            If (cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2) Or cboTaxForm.Text =
                    EnumUtil.GetEnumDescription(IrsFormType.FormW2VI)) Then
                If (chkC.CheckState = CheckState.Checked Or chkB.CheckState = CheckState.Checked) Then
                    chkPrintInstructions.Visible = True
                Else
                    If (chkC.CheckState = CheckState.Unchecked And chkB.CheckState = CheckState.Unchecked) Then
                        chkPrintInstructions.Visible = False
                        chkPrintInstructions.CheckState = CheckState.Unchecked
                    End If
                End If
            End If
        End If
        ' For any form outside the six listed, chkTotal appears with chkC. For the listed forms it
        ' is hidden only while chkD is also unchecked, because optD controls it for W2, 99R and
        ' W2G.
        If (chkC.CheckState = CheckState.Checked) Then
            If ((optW2.Checked = False) And (opt99R.Checked = False) And (optW2G.Checked = False) And
                (opt1095B.Checked = False) And (opt1095C.Checked = False) And (optW2C.Checked = False)) Then
                chkTotal.Visible = True
            Else
                If chkD.CheckState = CheckState.Unchecked Then
                    chkTotal.Visible = False
                    chkTotal.CheckState = CheckState.Unchecked
                End If
            End If
            ' For opt99B, chk1 and chk2 follow chkC whether it is checked or unchecked.
            If opt99B.Checked Then
                chk1.CheckState = CheckState.Checked
                chk2.CheckState = CheckState.Checked
            End If
        Else
            If chkD.CheckState = CheckState.Unchecked Then
                chkTotal.Visible = False
                chkTotal.CheckState = CheckState.Unchecked
            End If
            If opt99B.Checked Then
                chk1.CheckState = CheckState.Unchecked
                chk2.CheckState = CheckState.Unchecked
            End If
        End If
    End Sub

    Private Sub optC_CheckedChanged(sender As Object, e As EventArgs) Handles optC.CheckedChanged
        optLandscape.Checked = False
        If sender.Checked Then
            chkC.CheckState = CheckState.Checked
            ' 22777
            If ((optW2.Checked = False) And (opt99R.Checked = False) And (optW2G.Checked = False) And
                (opt1095B.Checked = False) And (opt1095C.Checked = False)) Then
                chkTotal.Visible = True
            End If
            ' When optC is checked, opt99R and opt99LTC always turn truncation on. Other forms
            ' turn it off only while chkB is unchecked, so truncation already set through optB is
            ' kept.
            If (opt99R.Checked Or opt99LTC.Checked) Then
                TruncateSsn(True)
            Else
                If (chkB.CheckState = CheckState.Unchecked) Then
                    TruncateSsn(False)
                End If
            End If
        Else
            chkC.CheckState = CheckState.Unchecked
            chkTotal.Visible = False
            chkTotal.CheckState = CheckState.Unchecked
            ' When optC is unchecked, truncation is turned off while chkB is unchecked. The only
            ' case where neither branch runs is when opt99R and opt99LTC are both checked.
            If (opt99R.Checked = False) Then
                If chkB.CheckState = CheckState.Unchecked Then
                    TruncateSsn(False)
                End If
            ElseIf (opt99LTC.Checked = False) Then
                If chkB.CheckState = CheckState.Unchecked Then
                    TruncateSsn(False)
                End If
            End If
        End If
        ' Same rule as for optB: for the 1095 and 1094 options, chkC becomes the only one of chkA,
        ' chkB and chkC that is checked.
        If (opt1095B.Checked Or opt1095C.Checked Or opt1094B.Checked Or opt1094C.Checked) Then
            If (sender.Checked) Then
                chkA.CheckState = CheckState.Unchecked
                chkB.CheckState = CheckState.Unchecked
                chkC.CheckState = CheckState.Checked
            Else
                chkC.CheckState = CheckState.Unchecked
            End If
        End If
        If (opt1095B.Checked Or opt1095C.Checked) Then
            FormatAca(True)
        End If
    End Sub

    ''' <summary>
    ''' Checking optB2 always turns truncation on and clears the total. Unchecking it clears only
    ''' chkB2 and leaves truncation as it is.
    ''' </summary>
    Private Sub optB2_CheckedChanged(sender As Object, e As EventArgs) Handles optB2.CheckedChanged
        If sender.Checked Then
            chkB2.CheckState = CheckState.Checked
            chkTotal.CheckState = CheckState.Unchecked
            TruncateSsn(True)
        Else
            chkB2.CheckState = CheckState.Unchecked
        End If
    End Sub

    ''' <summary>
    ''' For W2, 99R and W2G, the visibility of chkTotal follows optD. For other forms, the chkC and
    ''' optC handlers decide it.
    ''' </summary>
    Private Sub optD_CheckedChanged(sender As Object, e As EventArgs) Handles optD.CheckedChanged
        If sender.Checked Then
            chkD.CheckState = CheckState.Checked
            If optW2.Checked Or opt99R.Checked Or optW2G.Checked Then
                chkTotal.Visible = True
            End If
        Else
            chkD.CheckState = CheckState.Unchecked
            If optW2.Checked Or opt99R.Checked Or optW2G.Checked Then
                chkTotal.Visible = False
                chkTotal.CheckState = CheckState.Unchecked
            End If
        End If
    End Sub

    ''' <summary>
    ''' opt1 and opt2 each mirror onto their own check box, and checking either one hides and clears
    ''' the total.
    ''' </summary>
    Private Sub opt1_CheckedChanged(sender As Object, e As EventArgs) Handles opt1.CheckedChanged
        If sender.Checked Then
            chk1.CheckState = CheckState.Checked
            chkTotal.Visible = False
            chkTotal.CheckState = CheckState.Unchecked
        Else
            chk1.CheckState = CheckState.Unchecked
        End If
    End Sub

    Private Sub opt2_CheckedChanged(sender As Object, e As EventArgs) Handles opt2.CheckedChanged
        If sender.Checked Then
            chk2.CheckState = CheckState.Checked
            chkTotal.Visible = False
            chkTotal.CheckState = CheckState.Unchecked
        Else
            chk2.CheckState = CheckState.Unchecked
        End If
    End Sub

    ''' <summary>
    ''' Chooses the help file from the software version: Aca and Pro1099 each have their own file,
    ''' and any other version uses HelpfileTR. The file is looked up in the application folder and
    ''' opened at PrintHelpTopic.
    ''' </summary>
    Private Sub cmdHelp_Click(eventSender As Object, _
                              eventArgs As EventArgs) Handles cmdHelp.Click
        Dim helpFileName As String
        If (_currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Aca) Then
            helpFileName = _currMdiHostVm.HelpFileAca
        Else
            If (_currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Pro1099) Then
                helpFileName = _currMdiHostVm.Helpfile
            Else
                helpFileName = _currMdiHostVm.HelpfileTR
            End If
        End If
        Help.ShowHelp(Me, My.Application.Info.DirectoryPath & "\" & helpFileName, HelpNavigator.TopicId,
            _currMdiHostVm.PrintHelpTopic)
    End Sub

    Private Sub chkPrintInstructions_CheckStateChanged(eventSender As Object,
                                                       eventArgs As EventArgs) _
        Handles chkPrintInstructions.CheckStateChanged
        ' Printing instructions excludes totals, a second form and any payee selection, so both
        ' lists are deselected and redrawn.
        If chkPrintInstructions.CheckState = CheckState.Checked Then
            chkTotal.CheckState = CheckState.Unchecked
            chkSecondForm.CheckState = CheckState.Unchecked
            lstPayees.SelectedIndex = -1
            lstPrinted.SelectedIndex = -1
            lstPayees.Refresh()
            lstPrinted.Refresh()
        End If
    End Sub

    Private Sub chk2_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles chk2.CheckedChanged
        W2OtherFormats()
    End Sub

    Private Sub chkB_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles chkB.CheckedChanged
        W2OtherFormats()
        ' Without the laser option, the instructions box is always hidden and cleared, whatever
        ' chkB holds.
        If (optLaser.Checked = False) Then
            chkPrintInstructions.Visible = False
            chkPrintInstructions.CheckState = CheckState.Unchecked
        End If
        If (optLaser.Checked = True) Then
            ' If chkB is checked, instructions are shown for every form except W2C and chkB2 is
            ' cleared. Otherwise chkC decides, and only for W2, FormW2VI and W2C.
            If (chkB.CheckState = CheckState.Checked And cboTaxForm.Text <>
                    EnumUtil.GetEnumDescription(IrsFormType.W2C)) Then
                chkPrintInstructions.Visible = True
                chkB2.CheckState = CheckState.Unchecked
            Else
                If chkC.CheckState = CheckState.Checked Then
                    If (cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.W2) Or
                        cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.FormW2VI) Or cboTaxForm.Text =
                        EnumUtil.GetEnumDescription(IrsFormType.W2C)) Then
                        chkPrintInstructions.Visible = True
                    Else
                        chkPrintInstructions.Visible = False
                        chkPrintInstructions.CheckState = CheckState.Unchecked
                    End If
                Else
                    chkPrintInstructions.Visible = False
                    chkPrintInstructions.CheckState = CheckState.Unchecked
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' For W2 with chkA unchecked and opt3Up, opt4Horiz or opt4Vert selected, chkB, chkC and chk2
    ''' are forced on. Each assignment raises that box's handler, which calls this method again.
    ''' Later passes assign values that are already set, so no further events fire and the recursion
    ''' ends.
    ''' </summary>
    Private Sub W2OtherFormats()
        If optW2.Checked Then
            If chkA.Checked = False Then
                If (opt3Up.Checked Or opt4Horiz.Checked Or opt4Vert.Checked) Then
                    chkA.Checked = False
                    chkB.Checked = True
                    chkC.Checked = True
                    chk2.Checked = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears the totals and the state list before new data is loaded. The frame is titled TitleW3
    ''' for FormW3 and Title1096 for any other form.
    ''' </summary>
    Private Sub ResetTaxDatatransmittal()
        txtCount.Text = ""
        txtAmt.Text = ""
        txtFedTax.Text = ""

        ' DataSource is released before Items.Clear because a bound ComboBox does not allow its
        ' Items to be changed directly.
        cboState.DataSource = Nothing
        cboState.Items.Clear()
        fra96Info.Visible = True

        If cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.FormW3) Then
            fra96Info.Text = _vm.TitleW3
        Else
            fra96Info.Text = _vm.Title1096
        End If
    End Sub

    ''' <summary>
    ''' Blanks the W3C state labels and unbinds both combos, using the same order as above:
    ''' DataSource first, then Items.Clear.
    ''' </summary>
    Private Sub ResetTaxDataTransmittal3C()
        lblStateCorrect.Text = String.Empty
        lblStateIdCorrect.Text = String.Empty
        lblStateReported.Text = String.Empty
        lblStateIdReported.Text = String.Empty

        cboYear.DataSource = Nothing
        cboYear.Items.Clear()

        cboState3C.DataSource = Nothing
        cboState3C.Items.Clear()
    End Sub

    Private Sub FillTaxData1096()
        ' With no rows, the amount fields are blanked and the printed count falls back to the
        ' number of entries in lstPrinted.
        If (PrintTax1096.DtTax.Rows.Count > 0) Then
            Dim count As Integer
            Dim fileCount As Integer
            Dim tax As Decimal
            Dim amt As Decimal
            If (PrintTax1096.DtTax.Rows.Count > 1) Then
                ' With two or more rows, only rows 0 and 1 are added and the other rows are
                ' ignored. A DBNull value in either row counts as zero.
                count = CInt(AddNullAsZero(PrintTax1096.DtTax.Rows(0).Item("TotalFormCount"),
                         PrintTax1096.DtTax.Rows(1).Item("TotalFormCount")))
                fileCount = CInt(AddNullAsZero(PrintTax1096.DtTax.Rows(0).Item("TotalPrinted"),
                             PrintTax1096.DtTax.Rows(1).Item("TotalPrinted")))
                tax = CDec(AddNullAsZero(PrintTax1096.DtTax.Rows(0).Item("FederalTaxWithheld"),
                       PrintTax1096.DtTax.Rows(1).Item("FederalTaxWithheld")))
                amt = CDec(AddNullAsZero(PrintTax1096.DtTax.Rows(0).Item("TotalReportedAmount"),
                       PrintTax1096.DtTax.Rows(1).Item("TotalReportedAmount")))
            End If
            ' A single row is read field by field, and a DBNull field leaves its variable at zero.
            ' Example: TotalFormCount 5 and TotalReportedAmount DBNull give count 5 and amt 0,
            ' which is shown as 0.00.
            If (PrintTax1096.DtTax.Rows.Count = 1) Then
                If (Not IsDBNull(PrintTax1096.DtTax.Rows(0).Item("TotalFormCount"))) Then _
                    count = CInt(PrintTax1096.DtTax.Rows(0).Item("TotalFormCount"))
                If (Not IsDBNull(PrintTax1096.DtTax.Rows(0).Item("TotalPrinted"))) Then _
                    fileCount = CInt(PrintTax1096.DtTax.Rows(0).Item("TotalPrinted"))
                If (Not IsDBNull(PrintTax1096.DtTax.Rows(0).Item("FederalTaxWithheld"))) Then _
                    tax = CDec(PrintTax1096.DtTax.Rows(0).Item("FederalTaxWithheld"))
                If (Not IsDBNull(PrintTax1096.DtTax.Rows(0).Item("TotalReportedAmount"))) Then _
                    amt = CDec(PrintTax1096.DtTax.Rows(0).Item("TotalReportedAmount"))
            End If
            txtCount.Text = CStr(count)
            ' Example: amounts 1000 in row 0 and 234.5 in row 1 add up to 1234.5 and are shown as
            ' 1,234.50.
            txtAmt.Text = GetNumEmpty(CStr(amt))
            txtFedTax.Text = GetNumEmpty(CStr(tax))
            txtPrinted.Text = CStr(fileCount)
        Else
            txtCount.Text = String.Empty
            txtAmt.Text = String.Empty
            txtFedTax.Text = String.Empty
            txtPrinted.Text = CStr(lstPrinted.Items.Count)
        End If
    End Sub

    ''' <summary>
    ''' Reads only row 0. A DBNull field leaves its text box with its previous text. With no rows,
    ''' nothing changes, including txtPrinted.
    ''' </summary>
    Private Sub FillTaxDataW3()
        If (PrintTaxW3.DtTax.Rows.Count > 0) Then
            If (Not IsDBNull(PrintTaxW3.DtTax.Rows(0).Item("W2Num"))) Then _
                txtCount.Text = PrintTaxW3.DtTax.Rows(0).Item("W2Num").ToString
            If (Not IsDBNull(PrintTaxW3.DtTax.Rows(0).Item("SumWages"))) Then

                txtAmt.Text = GetNumEmpty(PrintTaxW3.DtTax.Rows(0).Item("SumWages").ToString)
            End If
            If (Not IsDBNull(PrintTaxW3.DtTax.Rows(0).Item("SumFedIncomeTWH"))) Then _
                txtFedTax.Text = GetNumEmpty(PrintTaxW3.DtTax.Rows(0).Item("SumFedIncomeTWH").ToString)

            txtPrinted.Text = CStr(lstPrinted.Items.Count)
        End If

    End Sub

    ''' <summary>
    ''' When the table has exactly two rows, the StateCode of row 0 is blanked in the table itself
    ''' before binding, so the first list entry shows empty. With one row, or three or more, the
    ''' codes are shown as stored.
    ''' </summary>
    Private Sub LoadStatesW3()
        If (PrintTaxW3.DtTaxStates.Rows.Count > 0) Then
            If (PrintTaxW3.DtTaxStates.Rows.Count = 2) Then
                PrintTaxW3.DtTaxStates.Rows(0)("StateCode") = String.Empty
            End If
            cboState.DataSource = PrintTaxW3.DtTaxStates
            cboState.DisplayMember = PrintTaxW3.DtTaxStates.Columns("StateCode").ToString()
            cboState.ValueMember = PrintTaxW3.DtTaxStates.Columns("Id").ToString()
        End If
    End Sub

    Private Sub LoadStatesW3C()
        ' _changeflag stays false for the whole rebinding, including when the table is empty, so
        ' any code reading it during binding sees false.
        _changeflag = False
        If (PrintTaxW3C.DtTaxStates.Rows.Count > 0) Then
            If (PrintTaxW3C.DtTaxStates.Rows.Count = 2) Then
                PrintTaxW3C.DtTaxStates.Rows(0)("StateCodeCorrect") = String.Empty
            End If
            cboState3C.DataSource = PrintTaxW3C.DtTaxStates
            cboState3C.DisplayMember = PrintTaxW3C.DtTaxStates.Columns("StateCodeCorrect").ToString()
            cboState3C.ValueMember = PrintTaxW3C.DtTaxStates.Columns("Id").ToString()
        End If
        _changeflag = True
    End Sub

    ''' <summary>
    ''' DisplayMember and ValueMember are set before DataSource so the list binds with the right
    ''' columns. The loop selects the entry equal to BaseVm.SoftwareTaxYear by setting Text. If no
    ''' row matches, the selection made by binding is kept.
    ''' </summary>
    Private Sub LoadW3CYear()
        If (PrintTaxW3C.DtYear.Rows.Count > 0) Then
            cboYear.DisplayMember = "YearCorrected"
            cboYear.ValueMember = "Id"
            cboYear.DataSource = PrintTaxW3C.DtYear
            For yearIndex = 0 To PrintTaxW3C.DtYear.Rows.Count - 1
                If (PrintTaxW3C.DtYear.Rows(yearIndex).Item("YearCorrected") = BaseVm.SoftwareTaxYear) Then
                    cboYear.Text = BaseVm.SoftwareTaxYear.ToString
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' cboYearW2C is unbound and cleared on every call, so an empty year table leaves the list
    ''' empty instead of keeping the old entries.
    ''' </summary>
    Private Sub YearListW2C()
        cboYearW2C.DataSource = Nothing
        cboYearW2C.Items.Clear()
        If (PrintTaxW2C.DtTaxYear.Rows.Count > 0) Then
            cboYearW2C.DataSource = PrintTaxW2C.DtTaxYear
            cboYearW2C.DisplayMember = PrintTaxW2C.DtTaxYear.Columns("YearCorrected").ToString()
            cboYearW2C.ValueMember = PrintTaxW2C.DtTaxYear.Columns("Id").ToString()
        End If
    End Sub

    ''' <summary>
    ''' Maps the cboMethod text to a code: 1 for the view model's CalvitroMethod text, 0 for
    ''' PaperMethod, and 2 for anything else, including empty text. If both view-model texts were
    ''' equal, 0 would win because it is tested last.
    ''' </summary>
    Private Function GetFillingMethod() As Integer
        Dim fillingMethod As Integer = 2
        If cboMethod.Text = _vm.CalvitroMethod Then
            fillingMethod = 1
        End If
        If cboMethod.Text = _vm.PaperMethod Then
            fillingMethod = 0
        End If
        Return fillingMethod
    End Function

    ''' <summary>
    ''' Null or empty input returns an empty string. Any other text is parsed with CDec under the
    ''' current culture and formatted with group separators and two decimals, so 1234.5 gives
    ''' 1,234.50 and 0 gives 0.00. Non-numeric text makes CDec throw.
    ''' </summary>
    Private Shared Function GetNumEmpty(dbDataNum As String) As String
        If (String.IsNullOrEmpty(dbDataNum)) Then
            Return ""
        End If
        Return CDec(dbDataNum).ToString("#,###,###,##0.00")
    End Function

    ''' <summary>
    ''' Adds two cell values and counts DBNull as zero: 5 and DBNull give 5, and two DBNull values
    ''' give 0.
    ''' </summary>
    Private Shared Function AddNullAsZero(first As Object, second As Object) As Decimal
        Dim total As Decimal = 0D
        If Not IsDBNull(first) Then total += CDec(first)
        If Not IsDBNull(second) Then total += CDec(second)
        Return total
    End Function
End Class
