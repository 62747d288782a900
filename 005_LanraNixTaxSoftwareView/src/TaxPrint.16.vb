' Sets up the tax print form's copy choices and its response to a chosen tax form. BasicCopies,
' ExtraCopies and UnchkCopies turn the copy check boxes and their matching option buttons on, off,
' or back to unchecked and hidden. Choosing a form in cboTaxForm first checks that a payer is
' picked. It may open the test-print and message windows through CheckDisplayTestPrint, then
' confirms the form type is available and selects its option button and data table. Last, it
' relabels the copies and refreshes alignment, twips and list boxes. optA_CheckedChanged keeps
' chkA in step with optA and, for ACA forms, forces one landscape copy.
Imports Microsoft.VisualBasic.ApplicationServices
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms
Imports DevExpress.DataAccess.Sql

Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

#Region "Subs"
    ''' <summary>
    ''' Enables the lettered copies A through D and disables copies 1 and 2. It still writes the
    ''' captions of copies 1 and 2 from a new PrintTaxForms instance, so they read correctly when
    ''' ExtraCopies enables them later.
    ''' </summary>
    Public Sub BasicCopies()
        Dim PrintTaxForms As New PrintTaxForms

        chkA.Enabled = True
        chkB.Enabled = True
        chkC.Enabled = True
        chkD.Enabled = True
        chk1.Enabled = False
        chk2.Enabled = False
        chk1.Text = PrintTaxForms.Copy1
        chk2.Text = PrintTaxForms.Copy2
        optA.Enabled = True
        optB.Enabled = True
        optC.Enabled = True
        optD.Enabled = True
        opt1.Enabled = False
        opt2.Enabled = False
    End Sub

    ''' <summary>
    ''' Enables copies 1 and 2 and hides chkB2. The lettered copies are left as they are, so callers
    ''' wanting both sets run BasicCopies first. The captions are set again here, so this also works
    ''' without a prior BasicCopies call.
    ''' </summary>
    Public Sub ExtraCopies()
        Dim PrintTaxForms As New PrintTaxForms

        chk1.Enabled = True
        chk2.Enabled = True
        opt1.Enabled = True
        opt2.Enabled = True
        chk1.Text = PrintTaxForms.Copy1
        chk2.Text = PrintTaxForms.Copy2
        chkB2.Visible = False
    End Sub

    ''' <summary>
    ''' Clears every copy check box and option button and hides all the option buttons. Setting an
    ''' option button's Checked to False raises its CheckedChanged event when it was checked. So
    ''' clearing optA here also runs optA_CheckedChanged, which unchecks chkA again and calls
    ''' FormatAca and TruncateSsn.
    ''' </summary>
    Public Sub UnchkCopies()
        chkA.CheckState = CheckState.Unchecked
        chkB.CheckState = CheckState.Unchecked
        chkC.CheckState = CheckState.Unchecked
        chkD.CheckState = CheckState.Unchecked
        chk1.CheckState = CheckState.Unchecked
        chk2.CheckState = CheckState.Unchecked

        optA.Checked = False
        optB.Checked = False
        optC.Checked = False
        optD.Checked = False
        opt1.Checked = False
        opt2.Checked = False
        optA.Visible = False
        optB.Visible = False
        optC.Visible = False
        optD.Visible = False
        opt1.Visible = False
        opt2.Visible = False
    End Sub
    ''' <summary>
    ''' Shows at most one test-print notice and one message window beside this form. Each is created
    ''' only when no form of that type is already open. This method runs from
    ''' cboTaxForm_SelectedValueChanged unless a continuation is being printed.
    ''' </summary>
    Private Sub CheckDisplayTestPrint()
        Dim PrintTaxForms As New PrintTaxForms
        ' Created on every call, but shown only when test printing is on and no RollOverMsg is
        ' already open.
        Dim rollovermsg As New RollOverMsg

        If _testPrint.CheckTestPrint Then
            If Application.OpenForms.OfType(Of RollOverMsg)().Count = 0 Then
                PrintTaxForms.bTestPrint = True
                rollovermsg.Text = PrintTaxForms.TestPrintTitle
                rollovermsg.picCalvitroMsg.Visible = False
                rollovermsg.pnlCalvitroACAmsg.Visible = False
                rollovermsg.picTestPrint.Visible = True
                rollovermsg.picTestPrint.Left = 2
                rollovermsg.cmdClose.Text = "Close"
                rollovermsg.cmdOK.Visible = False
                rollovermsg.Width = 450
                rollovermsg.Height = 250
                ' The notice is hosted in MdiHost and shown before it is positioned. Its left edge
                ' is then placed one pixel past this form's width.
                rollovermsg.MdiParent = MdiHost
                rollovermsg.Show()
                rollovermsg.Left = Me.Width + 1
            End If
        End If

        ' The message window also starts at one pixel to the right of this form. Manual start
        ' position is set first, so the Left and Top values below are kept when it is shown.
        If Application.OpenForms.OfType(Of CalvitroMsg)().Count = 0 Then
            Dim ErMsg As New CalvitroMsg

            ErMsg.StartPosition = FormStartPosition.Manual
            ErMsg.Left = Me.Width + 1
            If PrintTaxForms.bTestPrint Then
                ErMsg.Top = rollovermsg.Height + 1
            Else
                ErMsg.Top = 1
            End If
            PrintTaxForms.bCalvitroHere = True
            ErMsg.MdiParent = MdiParent

            ' Only the PrintAndCalvitroAca permission level shows Panel2, at a height of 235.
            ' Every other level shows Panel1, at a height of 245.
            If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.PrintAndCalvitroAca Then
                ErMsg.Panel2.Visible = True
                ErMsg.Height = 235
            Else
                ErMsg.Panel1.Visible = True
                ErMsg.Height = 245
            End If
            ErMsg.Show()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Runs when the chosen tax form changes and drives the rest of the screen setup. If the
    ''' selected form type is not available, PrintAvailable is called and the list box is cleared.
    ''' The handler then exits before labels, alignment and list boxes are refreshed.
    ''' </summary>
    Private Sub cboTaxForm_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboTaxForm.SelectedValueChanged
        ' When the payer box still holds the view model's SelectPayer text, no payer has been
        ' picked. The form choice is then reset to the SelectTaxForm prompt and the frames stay
        ' disabled.
        If txtCompList.Text = _vm.SelectPayer Then
            cboTaxForm.Text = _vm.SelectTaxForm
            EnableFrames(False)
            Exit Sub
        End If
        EnableFrames(True)
        ' If we are doing a continuation don't display the warning.
        If chkContinuation.Checked = False Then CheckDisplayTestPrint()

        ' finish setting up the screen
        lstPayees.Enabled = True
        ' Cleared first, so only the 1099-A, 1099-C, 1099-S and 1098 cases below turn
        ' calendar-year formatting back on.
        CalendarYearFormat(False)

        ' Select Case the Form type selected
        Select Case cboTaxForm.Text
            ' Each case checks the matching availability flag on the host view model and selects
            ' the form's option button. Except for the W-2, W-3, W-2c, W-3c, 1094-B and 1094-C
            ' cases, it also sets _taxFormTable to the table holding that form's data. Those six
            ' leave _taxFormTable at whatever value it already had.
            Case EnumUtil.GetEnumDescription(IrsFormType.W21)
                If _currMdiHostVm.AvailW2 Then
                    optW2.Checked = True
                Else
                    PrintTaxForms.PrintAvailable(cboTaxForm.Text)
                    ClearOutListBox()
                    Exit Sub
                End If
            Case EnumUtil.GetEnumDescription(IrsFormType.W31)
                If _currMdiHostVm.AvailW2 Then
                    optW3.Checked = True
                Else
                    PrintTaxForms.PrintAvailable(cboTaxForm.Text)
                    ClearOutListBox()
                    Exit Sub
                End If
            Case EnumUtil.GetEnumDescription(IrsFormType.W2c)
                If _currMdiHostVm.AvailW2c Then
                    optW2C.Checked = True
                    ' Only the W-2c case asks the view model to fill null values before printing.
                    _vm.UpdateNullValueW2C()
                Else
                    PrintTaxForms.PrintAvailable(cboTaxForm.Text)
                    ClearOutListBox()
                    Exit Sub
                End If
            Case EnumUtil.GetEnumDescription(IrsFormType.W3c)
                If _currMdiHostVm.AvailW2c Then
                    optW3C.Checked = True
                Else
                    PrintTaxForms.PrintAvailable(cboTaxForm.Text)
                    ClearOutListBox()
                    Exit Sub
                End If
            ' The 1099, 1098, 5498 and W-2G cases enable the 1096 option. The W-2 family leaves it
            ' alone, and the ACA cases below disable it.
            Case EnumUtil.GetEnumDescription(IrsFormType.F1099A) '"1099A"
                If _currMdiHostVm.Avail1099A Then
                    opt99A.Checked = True
                    opt1096.Enabled = True
                    _taxFormTable = "IrsFormData1099A"
                    CalendarYearFormat(True)
                Else
                    PrintTaxForms.PrintAvailable(cboTaxForm.Text)
                    ClearOutListBox()
                    Exit Sub
                End If
            Case EnumUtil.GetEnumDescription(IrsFormType.F1099B) '"1099B"
                If _currMdiHostVm.Avail1099B Then
                    opt99B.Checked = True
                    opt1096.Enabled = True
                    _taxFormTable = "IrsFormData1099b"
                Else
                    PrintTaxForms.PrintAvailable(cboTaxForm.Text)
                    ClearOutListBox()
                    Exit Sub
                End If
            Case EnumUtil.GetEnumDescription(IrsFormType.F1099C) '"1099C"
                If _currMdiHostVm.Avail1099C Then
                    opt99C.Checked = True
                    opt1096.Enabled = True
                    _taxFormTable = "IrsFormData1099c"
                    CalendarYearFormat(True)
                Else
                    PrintTaxForms.PrintAvailable(cboTaxForm.Text)
                    ClearOutListBox()
                    Exit Sub
                End If
            Case EnumUtil.GetEnumDescription(IrsFormType.F1099Div) '"1099Div"
                If _currMdiHostVm.Avail1099Div Then
                    opt99DIV.Checked = True
                    opt1096.Enabled = True
                    _taxFormTable = "IrsFormData1099Div"
                Else
                    PrintTaxForms.PrintAvailable(cboTaxForm.Text)
                    ClearOutListBox()
                    Exit Sub
                End If
            Case EnumUtil.GetEnumDescription(IrsFormType.F1099G) '"1099G"
                If _currMdiHostVm.Avail1099G Then
                    opt99G.Checked = True
                    opt1096.Enabled = True
                    _taxFormTable = "IrsFormData1099G"
                Else
                    PrintTaxForms.PrintAvailable(cboTaxForm.Text)
                    ClearOutListBox()
                    Exit Sub
                End If
            Case EnumUtil.GetEnumDescription(IrsFormType.F1099Int) '"1099Int"
                If _currMdiHostVm.Avail1099Int Then
                    opt99INT.Checked = True
                    opt1096.Enabled = True
                    _taxFormTable = "IrsFormData1099Int"
                Else
                    PrintTaxForms.PrintAvailable(cboTaxForm.Text)
                    ClearOutListBox()
                    Exit Sub
                End If
            Case EnumUtil.GetEnumDescription(IrsFormType.F1099Misc) '"1099Misc"
                If _currMdiHostVm.Avail1099Misc Then
                    opt99MISC.Checked = True
                    opt1096.Enabled = True
                    _taxFormTable = "IrsFormData1099Misc"
                Else
                    PrintTaxForms.PrintAvailable(cboTaxForm.Text)
                    ClearOutListBox()
                    Exit Sub
                End If
            Case EnumUtil.GetEnumDescription(IrsFormType.F1099Nec) '"1099Nec"
                If _currMdiHostVm.Avail1099Nec Then
                    opt99NEC.Checked = True
                    opt1096.Enabled = True
                    _taxFormTable = "IrsFormData1099Nec"
                Else
                    PrintTaxForms.PrintAvailable(cboTaxForm.Text)
                    ClearOutListBox()
                    Exit Sub
                End If
            Case EnumUtil.GetEnumDescription(IrsFormType.F1099Patr) '"1099Patr"
                If _currMdiHostVm.Avail1099Patr Then
                    opt99PATR.Checked = True
                    opt1096.Enabled = True
                    _taxFormTable = "IrsFormData1099Patr"
                Else
                    PrintTaxForms.PrintAvailable(cboTaxForm.Text)
                    ClearOutListBox()
                    Exit Sub
                End If
            Case EnumUtil.GetEnumDescription(IrsFormType.F1099R)
                If _currMdiHostVm.Avail1099R Then
                    opt99R.Checked = True
                    opt1096.Enabled = True
                    _taxFormTable = "IrsFormData1099R"
                Else
                    PrintTaxForms.PrintAvailable(cboTaxForm.Text)
                    ClearOutListBox()
                    Exit Sub
                End If
            Case EnumUtil.GetEnumDescription(IrsFormType.F1099S) '"1099S"
                If _currMdiHostVm.Avail1099S Then
                    opt99S.Checked = True
                    opt1096.Enabled = True
                    _taxFormTable = "IrsFormData1099S"
                    CalendarYearFormat(True)
                Else
                    PrintTaxForms.PrintAvailable(cboTaxForm.Text)
                    ClearOutListBox()
                    Exit Sub
                End If
            Case EnumUtil.GetEnumDescription(IrsFormType.F5498) '"5498"
                If _currMdiHostVm.Avail5498 Then
                    opt5498.Checked = True
                    opt1096.Enabled = True
                    _taxFormTable = "IrsFormData5498"
                Else
                    PrintTaxForms.PrintAvailable(cboTaxForm.Text)
                    ClearOutListBox()
                    Exit Sub
                End If
            Case EnumUtil.GetEnumDescription(IrsFormType.FW2G) '"W-2G"
                If _currMdiHostVm.AvailW2g Then
                    optW2G.Checked = True
                    opt1096.Enabled = True
                    _taxFormTable = "IrsFormDataW2g"
                Else
                    PrintTaxForms.PrintAvailable(cboTaxForm.Text)
                    ClearOutListBox()
                    Exit Sub
                End If
            Case EnumUtil.GetEnumDescription(IrsFormType.F1098) '"1098"
                If _currMdiHostVm.Avail1098 Then
                    opt98.Checked = True
                    opt1096.Enabled = True
                    _taxFormTable = "IrsFormData1098"
                    CalendarYearFormat(True)
                Else
                    PrintTaxForms.PrintAvailable(cboTaxForm.Text)
                    ClearOutListBox()
                    Exit Sub
                End If
            Case EnumUtil.GetEnumDescription(IrsFormType.F1098E) '"1098E"
                If _currMdiHostVm.Avail1098E Then
                    opt98E.Checked = True
                    opt1096.Enabled = True
                    _taxFormTable = "IrsFormData1098E"
                Else
                    PrintTaxForms.PrintAvailable(cboTaxForm.Text)
                    ClearOutListBox()
                    Exit Sub
                End If
            Case EnumUtil.GetEnumDescription(IrsFormType.F1098T) '"1098T"
                If _currMdiHostVm.Avail1098T Then
                    opt98T.Checked = True
                    opt1096.Enabled = True
                    _taxFormTable = "IrsFormData1098t"
                Else
                    PrintTaxForms.PrintAvailable(cboTaxForm.Text)
                    ClearOutListBox()
                    Exit Sub
                End If
            ' The 1095-B and 1094-B cases share the Avail9594B flag. The 1095-C and 1094-C cases
            ' share Avail9594C. ACA forms get no 1096 transmittal, so opt1096 is disabled.
            Case EnumUtil.GetEnumDescription(IrsFormType.F1095B)
                If _currMdiHostVm.Avail9594B Then
                    opt1095B.Checked = True
                    opt1096.Enabled = False
                    _taxFormTable = "IrsFormData1095B"
                Else
                    PrintTaxForms.PrintAvailable(cboTaxForm.Text)
                    ClearOutListBox()
                    Exit Sub
                End If
            Case EnumUtil.GetEnumDescription(IrsFormType.F1095C)
                If _currMdiHostVm.Avail9594C Then
                    opt1095C.Checked = True
                    opt1096.Enabled = False
                    _taxFormTable = "IrsFormData1095C"
                Else
                    PrintTaxForms.PrintAvailable(cboTaxForm.Text)
                    ClearOutListBox()
                    Exit Sub
                End If
            Case EnumUtil.GetEnumDescription(IrsFormType.FT94B)
                If _currMdiHostVm.Avail9594B Then
                    opt1094B.Checked = True
                    opt1096.Enabled = False
                Else
                    PrintTaxForms.PrintAvailable(cboTaxForm.Text)
                    ClearOutListBox()
                    Exit Sub
                End If
            Case EnumUtil.GetEnumDescription(IrsFormType.FT94C)
                If _currMdiHostVm.Avail9594C Then
                    opt1094C.Checked = True
                    opt1096.Enabled = False
                Else
                    PrintTaxForms.PrintAvailable(cboTaxForm.Text)
                    ClearOutListBox()
                    Exit Sub
                End If
        End Select

        ' The window title decides the label set. A title containing "ACA" uses the ACA labels,
        ' and any other title uses the standard ones.
        If Me.Text.Contains("ACA") Then LabelPrintAca() Else LabelPrintTfp()

        ' On an ACA titled form, or for any of the four ACA form types, copies A to C are
        ' relabelled IRS, employee and employer. The copy selection is then switched to ACA mode.
        ' In every other case, the ACA copy selection is turned off.
        If Me.Text.Contains("ACA") OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.F1095B) OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.F1095C) OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.FT94B) OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.FT94C) Then
            optA.Text = _vm.CopyIrs
            optB.Text = _vm.CopyEmployee
            optC.Text = _vm.CopyEmployer
            CopySelectionForAca(True)
        ElseIf cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType.F1095B) AndAlso cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType.F1095C) AndAlso cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType.FT94B) AndAlso cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType.FT94C) Then
            CopySelectionForAca(False)
        End If

        ' Alignment and twip values are recomputed for the new form before the list boxes are
        ' reset.
        DisplayFormAlignment()
        CalculateTwip()
        ResetListboxes()
        ' Read after ResetListboxes, so the printed count shows the list as that call left it.
        txtPrinted.Text = lstPrinted.Items.Count
        SetupTaxPrintUi()
    End Sub
    ''' <summary>
    ''' Keeps chkA in step with optA and adjusts layout for ACA forms. Landscape is cleared on every
    ''' change. For the four ACA form types it is then set again whenever optA becomes checked.
    ''' </summary>
    Private Sub optA_CheckedChanged(sender As Object, e As EventArgs) Handles optA.CheckedChanged
        optLandscape.Checked = False

        ' The sender is read late-bound through its checked property, so this depends on the
        ' sender being an option control.
        If sender.checked Then
            chkA.CheckState = CheckState.Checked
        Else
            chkA.CheckState = CheckState.Unchecked
        End If

        ' FormatAca receives True for any of the four ACA form types and False otherwise.
        If opt1095B.Checked Or opt1095C.Checked OrElse opt1094B.Checked OrElse opt1094C.Checked Then
            FormatAca(True)
        Else
            FormatAca(False)
        End If

        If opt1095B.Checked OrElse opt1095C.Checked OrElse opt1094B.Checked OrElse opt1094C.Checked Then
            ' For an ACA form, checking optA makes copy A the only checked copy among A to C. It
            ' also forces landscape, disables portrait and shows the orientation frame. Unchecking
            ' optA only re-enables portrait.
            If sender.checked Then
                chkA.CheckState = CheckState.Checked
                chkB.CheckState = CheckState.Unchecked
                chkC.CheckState = CheckState.Unchecked
                optLandscape.Checked = True
                optPortrait.Enabled = False
                fraOrientation.Visible = True
            Else
                optPortrait.Enabled = True
            End If
        End If

        ' Runs on every change of optA, whether it became checked or unchecked.
        TruncateSsn(False)
    End Sub
End Class
