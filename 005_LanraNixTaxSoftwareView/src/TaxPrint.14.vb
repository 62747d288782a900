' Chooses which instruction sheet to preview and sets up the print dialog's controls.
' TaxFormInstructions reads the checked form-type option and the copy checkboxes, then passes a
' mode, a copy or layout code and sometimes an orientation to the matching view model's
' instruction printer. Helper routines refill the alignment combo boxes with fixed offset lists,
' enable or hide frames and buttons, and relabel the dialog between ACA employee wording and
' general recipient wording. The payer combo handler keeps the chosen filer in _currFilerVm and
' clears or rebuilds the recipient lists from it.
Imports System.IO

Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.Utilities.ExtensionMethods
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports Microsoft.VisualBasic.FileIO
Imports System.ComponentModel
Imports LanraNix.TaxSoftware.UpdateCheck

Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form options are tested one after another; most branches make a single "View" call with copy
    ''' "B" and return at once, so the first checked option decides what is shown.
    ''' </summary>
    Private Sub TaxFormInstructions()

        If opt98.Checked Then
            _vm1098.Print1098Instructions("View", "B")
            Exit Sub
        End If
        If opt98E.Checked Then
            _vm1098E.Print1098EInstructions("View", "B")
            Exit Sub
        End If
        If opt98T.Checked Then
            _vm1098T.Print1098TInstructions("View", "B")
            Exit Sub
        End If
        If opt99A.Checked Then
            _vm1099A.Print1099AInstructions("View", "B")
            Exit Sub
        End If
        If opt99B.Checked Then
            _vm1099B.Print1099BInstructions("View", "B")
            Exit Sub
        End If
        If opt99C.Checked Then
            _vm1099C.Print1099CInstructions("View", "B")
            Exit Sub
        End If
        If opt99DIV.Checked Then
            _vm1099Div.Print1099DivInstructions("View", "B")
            Exit Sub
        End If
        If opt99G.Checked Then
            _vm1099G.Print1099GInstructions("View", "B")
            Exit Sub
        End If
        If opt99INT.Checked Then
            _vm1099Int.Print1099IntInstructions("View", "B")
            Exit Sub
        End If
        If opt99MISC.Checked Then
            _vm1099Misc.Print1099MiscInstructions("View", "B")
            Exit Sub
        End If
        If opt99NEC.Checked Then
            _vm1099Nec.Print1099NecInstructions("View", "B")
            Exit Sub
        End If
        If opt99PATR.Checked Then
            _vm1099Patr.Print1099PatrInstructions("View", "B")
            Exit Sub
        End If
        If opt99R.Checked Then
            ' With both copies ticked, copy B instructions are shown and then copy C, in that
            ' order.
            If (chkB.CheckState = CheckState.Checked And chkC.CheckState = CheckState.Checked) Then
                _vm1099R.Print1099RInstructions("View", "B")
                _vm1099R.Print1099RInstructions("View", "C")
            End If
            If (chkB.CheckState = CheckState.Checked And chkC.CheckState = CheckState.Unchecked) Then
                _vm1099R.Print1099RInstructions("View", "B")
            End If
            If (chkB.CheckState = CheckState.Unchecked And chkC.CheckState = CheckState.Checked) Then
                _vm1099R.Print1099RInstructions("View", "C")
            End If
            ' With neither copy ticked, a prompt is shown and nothing is printed.
            If (chkB.CheckState = CheckState.Unchecked And chkC.CheckState = CheckState.Unchecked) Then
                MsgBox("Please select Copy B or C to view/print tax instructions for 1099-R.", MsgBoxStyle.Information, "Print Tax Form")
                Exit Sub
            End If
        ElseIf opt99S.Checked Then
            _vm1099S.Print1099SInstructions("View", "B")
            Exit Sub
        End If
        If opt5498.Checked Then
            _vm5498.Print5498Instructions("View", "B")
            Exit Sub
        End If
        If optW2G.Checked Then
            ' W-2G passes copy code "C", not the "B" that the other single-call forms use.
            _vmW2G.PrintW2GInstructions("View", "C")
            Exit Sub
        End If
        If optW2.Checked Then
            ' Only the 2-up layout uses the copy checkboxes. The 3-up, 4-horizontal and 4-vertical
            ' layouts pass the codes "3UP", "4UP" and "BOX" in place of a copy letter.
            If opt2Up.Checked Then
                If (chkB.CheckState = CheckState.Checked And chkC.CheckState = CheckState.Checked) Then
                    _vmw2.PrintW2Instructions("View", "B")
                    _vmw2.PrintW2Instructions("View", "C")
                End If
                If (chkB.CheckState = CheckState.Checked And chkC.CheckState = CheckState.Unchecked) Then
                    _vmw2.PrintW2Instructions("View", "B")
                End If
                If (chkB.CheckState = CheckState.Unchecked And chkC.CheckState = CheckState.Checked) Then
                    _vmw2.PrintW2Instructions("View", "C")
                End If
                ' If 2-up is chosen with no copy ticked, the method returns here before the other
                ' layout checks run.
                If (chkB.CheckState = CheckState.Unchecked And chkC.CheckState = CheckState.Unchecked) Then
                    MsgBox("Please select Copy B or C to view/print tax instructions for W-2.", MsgBoxStyle.Information, "Print Tax Form")
                    Exit Sub
                End If
            End If
            If opt3Up.Checked Then
                _vmw2.PrintW2Instructions("View", "3UP")
                Exit Sub
            End If
            If opt4Horiz.Checked Then
                _vmw2.PrintW2Instructions("View", "4UP")
                Exit Sub
            End If
            If opt4Vert.Checked Then
                _vmw2.PrintW2Instructions("View", "BOX")
                Exit Sub
            End If
        End If
        ' 1095-B takes only an orientation, while 1095-C also takes "View" and copy "A". Both
        ' treat anything other than portrait as landscape.
        If opt1095B.Checked Then
            If optPortrait.Checked Then
                _vm1095B.Print1095BInstructions("Portrait")
            Else
                ' The landscape option is forced on so the dialog shows the orientation that was
                ' actually used.
                optLandscape.Checked = True
                _vm1095B.Print1095BInstructions("Landscape")
            End If
            Exit Sub
        End If
        If opt1095C.Checked Then
            If optPortrait.Checked Then
                _vm1095C.Print1095CInstructions("View", "A", "Portrait")
            Else
                optLandscape.Checked = True
                _vm1095C.Print1095CInstructions("View", "A", "Landscape")
            End If
            Exit Sub
        End If
        ' 1094-B and 1094-C return without showing any instructions.
        If opt1094B.Checked Then
            Exit Sub
        End If
        If opt1094C.Checked Then
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Fills the vertical offset combo with 13 entries, from 1.50 lines up to 1.50 lines down in
    ''' quarter-line steps. It clears the combo first so that repeated calls do not stack
    ''' duplicates. "0.00 Line" sits at index 6.
    ''' </summary>
    Private Sub LineUpDown()
        cboLineUpDown.Items.Clear()
        cboLineUpDown.Items.Add("1.50 Lines Up")
        cboLineUpDown.Items.Add("1.25 Lines Up")
        cboLineUpDown.Items.Add("1.00 Line Up")
        cboLineUpDown.Items.Add("0.75 Line Up")
        cboLineUpDown.Items.Add("0.50 Line Up")
        cboLineUpDown.Items.Add("0.25 Line Up")
        cboLineUpDown.Items.Add("0.00 Line")
        cboLineUpDown.Items.Add("0.25 Line Down")
        cboLineUpDown.Items.Add("0.50 Line Down")
        cboLineUpDown.Items.Add("0.75 Line Down")
        cboLineUpDown.Items.Add("1.00 Line Down")
        cboLineUpDown.Items.Add("1.25 Lines Down")
        cboLineUpDown.Items.Add("1.50 Lines Down")
    End Sub
    ''' <summary>
    ''' Narrower ±1.00 list with 9 entries and zero at index 4. The same selected index therefore
    ''' means a different offset depending on which list is loaded; for example, index 4 is 0.50 up
    ''' in LineUpDown but zero here.
    ''' </summary>
    Private Sub LineUpDown1095()
        cboLineUpDown.Items.Clear()
        cboLineUpDown.Items.Add("1.00 Line Up")
        cboLineUpDown.Items.Add("0.75 Line Up")
        cboLineUpDown.Items.Add("0.50 Line Up")
        cboLineUpDown.Items.Add("0.25 Line Up")
        cboLineUpDown.Items.Add("0.00 Line")
        cboLineUpDown.Items.Add("0.25 Line Down")
        cboLineUpDown.Items.Add("0.50 Line Down")
        cboLineUpDown.Items.Add("0.75 Line Down")
        cboLineUpDown.Items.Add("1.00 Line Down")
    End Sub

    ''' <summary>
    ''' Same ±1.00 quarter-step list as LineUpDown1095, but it fills cboForm2Alignment, a separate
    ''' combo from cboLineUpDown.
    ''' </summary>
    Private Sub LineUpDownBottomForm()
        cboForm2Alignment.Items.Clear()
        cboForm2Alignment.Items.Add("1.00 Line Up")
        cboForm2Alignment.Items.Add("0.75 Line Up")
        cboForm2Alignment.Items.Add("0.50 Line Up")
        cboForm2Alignment.Items.Add("0.25 Line Up")
        cboForm2Alignment.Items.Add("0.00 Line")
        cboForm2Alignment.Items.Add("0.25 Line Down")
        cboForm2Alignment.Items.Add("0.50 Line Down")
        cboForm2Alignment.Items.Add("0.75 Line Down")
        cboForm2Alignment.Items.Add("1.00 Line Down")
    End Sub

    ''' <summary>
    ''' Horizontal counterpart of LineUpDown: 13 column offsets, ±1.50 in 0.25 steps, with "0.00
    ''' Column" at index 6.
    ''' </summary>
    Private Sub ColumnLeftRight()
        cboLeftRight.Items.Clear()
        cboLeftRight.Items.Add("1.50 Columns Left")
        cboLeftRight.Items.Add("1.25 Columns Left")
        cboLeftRight.Items.Add("1.00 Column Left")
        cboLeftRight.Items.Add("0.75 Column Left")
        cboLeftRight.Items.Add("0.50 Column Left")
        cboLeftRight.Items.Add("0.25 Column Left")
        cboLeftRight.Items.Add("0.00 Column")
        cboLeftRight.Items.Add("0.25 Column Right")
        cboLeftRight.Items.Add("0.50 Column Right")
        cboLeftRight.Items.Add("0.75 Column Right")
        cboLeftRight.Items.Add("1.00 Column Right")
        cboLeftRight.Items.Add("1.25 Columns Right")
        cboLeftRight.Items.Add("1.50 Columns Right")
    End Sub
    ''' <summary>
    ''' Horizontal counterpart of LineUpDown1095: 9 entries, ±1.00, with zero at index 4.
    ''' </summary>
    Private Sub ColumnLeftRight1095()
        cboLeftRight.Items.Clear()
        cboLeftRight.Items.Clear()
        cboLeftRight.Items.Add("1.00 Column Left")
        cboLeftRight.Items.Add("0.75 Column Left")
        cboLeftRight.Items.Add("0.50 Column Left")
        cboLeftRight.Items.Add("0.25 Column Left")
        cboLeftRight.Items.Add("0.00 Column")
        cboLeftRight.Items.Add("0.25 Column Right")
        cboLeftRight.Items.Add("0.50 Column Right")
        cboLeftRight.Items.Add("0.75 Column Right")
        cboLeftRight.Items.Add("1.00 Column Right")
    End Sub
    ''' <summary>
    ''' The flag is only read. fraPayees is hidden as well as disabled, while the other four frames
    ''' are only disabled.
    ''' </summary>
    Private Sub EnableFrames(ByRef bEnable As Boolean)
        fra1099.Enabled = bEnable
        fraFormat.Enabled = bEnable
        fraPrinting.Enabled = bEnable
        fraCopy.Enabled = bEnable
        fraPayees.Enabled = bEnable
        fraPayees.Visible = bEnable
    End Sub

    ''' <summary>
    ''' Only shows the duplicate-filing warning; it does not stop or change printing, so the caller
    ''' decides what happens next.
    ''' </summary>
    Private Sub CalvitroCopyA()
        MsgBox("This recipient(s) was previously selected for e-file.  If e-filing has been " & "completed and you print and mail Copy A, this could result in duplicate filing.", MsgBoxStyle.Critical, "Print Tax Form")
    End Sub

    Private Sub ResetButton1094()
        ' This block covers 1094-B, and page 1 of an uncorrected 1094-C. A corrected 1094-C page 1
        ' matches neither this block nor the next one, so its buttons keep their current state.
        If opt1094B.Checked OrElse (opt1094C.Checked AndAlso optPage1.Checked AndAlso chkCorrected.CheckState = CheckState.Unchecked) Then
            ' Preview, view and print are enabled only while lstPayees has at least one item. An
            ' empty list disables all three.
            If lstPayees.Items.Count > 0 Then
                cmdPreview.Enabled = True
                btCallView.Enabled = True
                cmdPrint.Enabled = True
            ElseIf lstPayees.Items.Count = 0 Then
                cmdPreview.Enabled = False
                btCallView.Enabled = False
                cmdPrint.Enabled = False
            End If
            cmdUp.Enabled = True
            cmdDown.Enabled = False
            cmdSelectAll.Enabled = True
        End If
        ' Other 1094-C pages enable printing whatever the list holds.
        If opt1094C.Checked AndAlso Not optPage1.Checked Then
            cmdPreview.Enabled = True
            btCallView.Enabled = True
            cmdPrint.Enabled = True
            cmdSelectAll.Enabled = True
        End If
    End Sub

    Private Sub CopyFormatAca()
        ' Matching on the window title lets a dialog already switched by LabelPrintAca stay in ACA
        ' mode. The combo test only matches when its text equals a form's enum description
        ' exactly.
        If Me.Text.Contains("ACA") OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.FORM_1094C) OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.FORM_1095C) OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.FORM_1094B) OrElse cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.FORM_1095B) Then
            ScreenUIforAca()
        End If
    End Sub

    ''' <summary>
    ''' LabelPrintAca runs first and sets the title to "ACA Form Printing", which CopyFormatAca
    ''' later tests. Because fraFormat is hidden, fraPrinting and fraCopy are moved to fixed top
    ''' positions to close the gap.
    ''' </summary>
    Private Sub ScreenUIforAca()
        LabelPrintAca()
        opt1096.Visible = False
        fraFormat.Visible = False
        fraPrinting.Top = 138
        fraCopy.Top = 230
        fraAlign.Height = 185
        ResetTaxBoolean()
        cboState.Visible = False
        fraYearW2C.Visible = False
        BonusMisc(False)
        TruncateSsn(True)
        Off1099()
        OffW2()
        EnabledCopies(True)
        ' The n-up W-2 layouts and the 1096 summary are cleared and disabled, so no W-2 layout
        ' choice remains active in ACA mode.
        opt2Up.Checked = False
        opt2Up.Enabled = False
        opt3Up.Enabled = False
        opt4Horiz.Enabled = False
        opt4Vert.Enabled = False
        opt1096.CheckState = CheckState.Unchecked
        opt1096.Enabled = False
        optPreprinted.Enabled = True
        optPreprinted.Checked = False
        optLaser.Enabled = True
        optLaser.Checked = False
        chkCalvitro.CheckState = CheckState.Unchecked
        UnchkCopies()
        BasicCopies()
        ' Copy captions come from _vm, so the IRS, employee and employer wording is set there
        ' rather than in this form.
        optA.Text = _vm.CopyIrs
        optB.Text = _vm.CopyEmployee
        optC.Text = _vm.CopyEmployer
        chkD.Enabled = False
        optD.Enabled = False
        optD.Visible = False
        opt1.Visible = False
        opt2.Visible = False
        chkD.Visible = False
        chk1.Visible = False
        chk2.Visible = False
        chkA.CheckState = CheckState.Unchecked
        chkSecondForm.Visible = False
        fraFormat.Enabled = False
        fraYear.Visible = False
        fra96Info.Visible = False
        fraCopy.Enabled = False
        EnableAlignment(True)
        FormatAca(True)
        ' Landscape is cleared and the orientation frame is hidden. TaxFormInstructions then uses
        ' the landscape branch for ACA instructions unless portrait is checked elsewhere.
        optLandscape.Checked = False
        fraOrientation.Visible = False
        fraPage1094C.Visible = False
        chkContinuation.Text = "Continuation Form (Part IV)"
    End Sub

    ''' <summary>
    ''' Sets the ACA wording for the same labels that LabelPrintTfp sets. It also renames
    ''' cmdSelectAll, which LabelPrintTfp does not touch.
    ''' </summary>
    Private Sub LabelPrintAca()
        Me.Text = "ACA Form Printing"
        cmdSelectAll.Text = "Select All Employees"
        lbPayer.Text = "Company:"
        cboPayer.Text = "Select Company"
        txtCompList.Text = "Select Company"
        txtSearch.Text = "Search for Employee"
        lbSort.Text = "Sort Employees:"
        lblTopList.Text = "Employees available to print "
        lblBottomList.Text = "Employees printed"
        lbMoveRecipient.Text = "Move Employees:"
        FraSSN.Text = "Employee SSN Masking"
        lbTruncateSsn.Text = "Show only the last 4 digits of SSN on employee's copy?"
        opt1096.Visible = False
    End Sub

    ''' <summary>
    ''' Restores the general recipient wording and shows the 1096 option again. That option is the
    ''' one ScreenUIforAca hides.
    ''' </summary>
    Private Sub LabelPrintTfp()
        Me.Text = "Tax Form Printing"
        lbPayer.Text = "Payer/Company:"
        cboPayer.Text = "Select Payer"
        txtCompList.Text = "Select Payer"
        txtSearch.Text = "Search for Recipient"
        lbSort.Text = "Sort Recipients:"
        lblTopList.Text = "Recipients/Payees without Forms Printed "
        lblBottomList.Text = "Recipients/Payees with Forms Printed "
        lbMoveRecipient.Text = "Move Recipients/Payees:"
        FraSSN.Text = "Recipient TIN Masking"
        lbTruncateSsn.Text = "Show only the last 4 digits of TIN on recipient's copy?"
        opt1096.Visible = True
    End Sub

    Private Sub cboPayer_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboPayer.SelectedValueChanged
        ' Index 0 is passed over, so choosing it leaves _currFilerVm as it was. TryCast gives
        ' Nothing for any item that is not a FilerVm.
        If (cboPayer.SelectedIndex <> 0) Then
            _currFilerVm = TryCast(cboPayer.SelectedItem, FilerVm)

        End If
        Dim isValidFiler As Boolean = _currFilerVm IsNot Nothing
        ' This PrintTaxForms instance is used only for its placeholder texts.
        Dim vm As New PrintTaxForms
        txtSearch.Enabled = isValidFiler
        ' With no filer, search is disabled and both list boxes are unbound. Their placeholder
        ' texts are also restored.
        If Not isValidFiler Then
            txtSearch.Text = vm.SearchRecipient
            lstPayees.DataSource = Nothing
            lstPrinted.DataSource = Nothing
            txtCompList.Text = vm.SelectPayer
        Else
            ' The recipient lists are rebuilt only after a real tax form is chosen, meaning the
            ' combo text differs from the placeholder.
            If cboTaxForm.Text <> vm.SelectTaxForm Then
                ResetListboxes()
            End If
        End If
    End Sub

End Class
