' Keeps the tax print screen's controls consistent with the chosen payer and tax form, working in
' two directions. When the form is activated, the checked form option decides the form code in
' StrFormLink and the text of cboTaxForm. SelectTaxForm works the other way, turning the combo
' text into a checked option and a set of copy checkboxes. Load clears and refills the bound
' lists, applies any payer and form passed in, and then runs the payer-change handler once. The
' enable rules in Activated are applied in sequence, so a later rule overrides an earlier one.
' Closing disposes the helper popups and the temporary PDF.
Imports System.Data.SQLite
Imports LanraNix.Extensions.Strings
Imports LanraNix.TaxSoftware.CustomException
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.Extensions
Imports LanraNix.TaxSoftware.Station
Imports LanraNix.TaxSoftware.Types
Imports LanraNix.TaxSoftware.View.Types
Imports LanraNix.TaxSoftware.View.Utilities
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.Utilities.Extensions

Partial Friend Class TaxPrint
    Inherits Form

#Region "Form Events"
    ''' <summary>
    ''' Runs each time the form regains focus, so every enable state below is rebuilt from the
    ''' current controls rather than kept from last time. The option tests are independent Ifs, so
    ''' if more than one option is checked, the last one in this order sets StrFormLink and the
    ''' combo text.
    ''' </summary>
    Private Sub frmTaxPrint_Activated(eventSender As Object, eventArgs As EventArgs) Handles Me.Activated
        ' A fresh PrintTaxForms instance, used here only for its display strings (the payer and
        ' tax-form placeholders and the copy labels), not the form's _vm.
        Dim VM As New PrintTaxForms
        If optW2.Checked = True Then
            StrFormLink = "W2"
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.IRS_FormW2)
        End If

        If optW2C.Checked = True Then
            StrFormLink = "W2C"
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.IRS_FormW2C)
        End If

        If optW3.Checked = True Then
            StrFormLink = "W3"
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.IRS_FormW3)
        End If

        If optW3C.Checked = True Then
            StrFormLink = "W3C"
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.IRS_FormW3C)
        End If

        If optW2G.Checked = True Then
            StrFormLink = "W2G"
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.IRS_FormW2G)
        End If
        If opt99A.Checked = True Then
            StrFormLink = "1099A"
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1099A)
        End If
        If opt99B.Checked = True Then
            StrFormLink = "1099B"
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1099B)
        End If
        If opt99C.Checked = True Then
            StrFormLink = "1099C"
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1099C)
        End If
        If opt99DIV.Checked = True Then
            StrFormLink = "1099DIV"
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1099DIV)
        End If
        If opt99G.Checked = True Then
            StrFormLink = "1099G"
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1099G)
        End If
        If opt99INT.Checked = True Then
            StrFormLink = "1099INT"
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1099INT)
        End If
        If opt99MISC.Checked = True Then
            StrFormLink = "1099MISC"
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1099MISC)
        End If
        If opt99NEC.Checked = True Then
            StrFormLink = "1099NEC"
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1099NEC)
        End If
        If opt99PATR.Checked = True Then
            StrFormLink = "1099PATR"
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1099PATR)
        End If
        If opt99R.Checked = True Then
            StrFormLink = "1099R"
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1099R)
        End If
        If opt99S.Checked = True Then
            StrFormLink = "1099S"
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1099S)
        End If
        If opt98.Checked = True Then
            StrFormLink = "1098"
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1098)
        End If
        If opt98E.Checked = True Then
            StrFormLink = "1098E"
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1098_E)
        End If
        If opt98T.Checked = True Then
            StrFormLink = "1098T"
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1098_T)
        End If
        If opt5498.Checked = True Then
            StrFormLink = "5498"
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.IRS_Form5498)
        End If

        If opt1095B.Checked Then
            StrFormLink = "1095B"
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1095B)
        End If

        If opt1094B.Checked Then
            StrFormLink = "1094B"
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1094B)
        End If

        If opt1095C.Checked Then
            StrFormLink = "1095C"
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1095C)
        End If

        If opt1094C.Checked Then
            StrFormLink = "1094C"
            cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1094C)
        End If

        ' Three texts count as "no payer": empty, the view model's placeholder, and the literal
        ' "Select Company". Any of them disables output and hides the company name box.
        If cboPayer.Text = "" Or cboPayer.Text = VM.SelectPayer Or cboPayer.Text = "Select Company" Then
            cmdPreview.Enabled = False
            btCallView.Enabled = False
            cmdPrint.Enabled = False
            txtCompList.Visible = False
            txtCompID.Text = ""
            EnableFrames(False)
        Else
            cmdPreview.Enabled = True
            btCallView.Enabled = True
            cmdPrint.Enabled = True
            txtCompList.Text = cboPayer.Text
            txtCompList.Visible = True
            ' The company id shown in txtCompID is the payer combo's bound value, not its display
            ' text.
            txtCompID.Text = cboPayer.SelectedValue.ToString()

            ' The frames are enabled only for non-ACA forms. For 1094-B/C and 1095-B/C,
            ' EnableFrames is not called in this branch, so the frames keep whatever state they
            ' already had.
            If cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1095B) AndAlso cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1095C) AndAlso cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1094B) AndAlso cboTaxForm.Text <> EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1094C) Then
                'ScreenPrintList (IRS version does not have search so there is no lstPayees unless a company has been selected.  lstPayees should only enable for companies that have 1096 or other forms.)
                EnableFrames(True)
            End If

        End If

        ' Both lists empty disables the list and output buttons even when a valid payer enabled
        ' them just above.
        If lstPayees.Items.Count = 0 And lstPrinted.Items.Count = 0 Then
            cmdSelectAll.Enabled = False
            cmdUp.Enabled = False
            cmdDown.Enabled = False
            cmdPrint.Enabled = False
            cmdPreview.Enabled = False
            btCallView.Enabled = False
        End If

        ' This is the complement of the previous test. If either list has items, Preview, Print
        ' and the view button are re-enabled whatever the payer test decided. For example, a
        ' placeholder payer with three entries in lstPrinted still ends with Preview enabled.
        If lstPayees.Items.Count <> 0 Or lstPrinted.Items.Count <> 0 Then
            cmdSelectAll.Enabled = True
            cmdUp.Enabled = True
            cmdDown.Enabled = True
            cmdPrint.Enabled = True
            cmdPreview.Enabled = True
            btCallView.Enabled = True
        End If

        ' For a visible 1096 summary or a W-3/W-3C, Print requires the count and printed boxes to
        ' hold the same text. This is a string comparison: "5" against "3" disables Print, and "5"
        ' against "5" enables it.
        If (opt1096.CheckState = CheckState.Checked AndAlso fra96Info.Visible = True) OrElse (optW3.Checked Or optW3C.Checked) Then
            If txtCount.Text <> txtPrinted.Text Then
                cmdPrint.Enabled = False
            ElseIf txtCount.Text = txtPrinted.Text Then
                cmdPrint.Enabled = True
            End If
        ElseIf (opt1096.CheckState = CheckState.Unchecked AndAlso fra96Info.Visible = False) OrElse (Not optW3.Checked = True Or Not optW3C.Checked = True) Then
            ' Print is enabled again here, even if the empty-list rule above had disabled it.
            cmdPrint.Enabled = True
        End If
        ' 1094-B and 1094-C force the 1096 option off and lock it. Nothing in this handler
        ' re-enables opt1096 for other forms.
        If opt1094B.Checked Or opt1094C.Checked Then
            opt1096.CheckState = CheckState.Unchecked
            opt1096.Enabled = False
        End If
        ' The four ACA forms get fixed copy labels, have copy A cleared and the format frame
        ' disabled. Every other form takes its copy labels from the view model and re-enables the
        ' format frame.
        Select Case cboTaxForm.Text
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1095B)
                fraFormat.Enabled = False
                chkA.CheckState = CheckState.Unchecked
                chkA.Text = "IRS Copy"
                chkB.Text = "Employee Copy"
                chkC.Text = "Employer Copy"
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1095C)
                fraFormat.Enabled = False
                chkA.CheckState = CheckState.Unchecked
                chkA.Text = "IRS Copy"
                chkB.Text = "Employee Copy"
                chkC.Text = "Employer Copy"
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1094B)
                fraFormat.Enabled = False
                chkA.CheckState = CheckState.Unchecked
                chkA.Text = "IRS Copy"
                chkB.Text = "Employee Copy"
                chkC.Text = "Employer Copy"
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1094C)
                fraFormat.Enabled = False
                chkA.CheckState = CheckState.Unchecked
                chkA.Text = "IRS Copy"
                chkB.Text = "Employee Copy"
                chkC.Text = "Employer Copy"
            Case Else
                fraFormat.Enabled = True
                chkA.Text = VM.CopyA
                chkB.Text = VM.CopyB
                chkC.Text = VM.CopyC
        End Select

        ' A visible message label has the final say on Print, because this test comes after every
        ' rule that could enable it.
        If lblMessage.Visible Then
            cmdPrint.Enabled = False
        End If

        ' Alignment display and the twip calculation run only while the alignment frame is
        ' enabled. CalculateTwip runs after DisplayFormAlignment.
        If fraAlign.Enabled Then
            DisplayFormAlignment()
            CalculateTwip()
        End If
        ' With no company text, both boxes fall back to placeholders. This also replaces the
        ' tax-form text set from the option buttons above.
        If txtCompList.Text = "" Then
            txtCompList.Text = VM.SelectPayer
            txtCompList.Visible = True
            cboTaxForm.Text = VM.SelectTaxForm
        End If
        ResetButton1094()
    End Sub

    ''' <summary>
    ''' Disposes the first open form named TutorialOnScreen. The loop stops right after Dispose, so
    ''' it does not keep enumerating Application.OpenForms once that collection has changed.
    ''' </summary>
    Private Sub CloseTutorial()
        'If the tutorial is minimzed then should still be able to open a new one by clicking on the tutorial icon.
        For Each screen As Form In Application.OpenForms
            If screen.Name.Equals("TutorialOnScreen") Then
                screen.Dispose()
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Cleans up the helper windows and the view model's temporary PDF before the form goes away.
    ''' Both branches set Cancel to False, so this handler never blocks the close, whatever the
    ''' reason.
    ''' </summary>
    Private Sub frmTaxPrint_FormClosing(eventSender As Object, eventArgs As FormClosingEventArgs) Handles Me.FormClosing
        ClosePopupMessage()
        CloseTutorial()
        _vm.RemoveTempPdf()
        If eventArgs.CloseReason = CloseReason.None Then
            eventArgs.Cancel = False
        Else
            eventArgs.Cancel = False
        End If
    End Sub

    ''' <summary>
    ''' Two separate loops are needed, because each stops at its first match so that enumeration
    ''' does not continue after a form is disposed.
    ''' </summary>
    Private Sub ClosePopupMessage()
        For Each screen As Form In Application.OpenForms
            If screen.Name.Equals("RollOverMsg") Then
                screen.Dispose()
                Exit For
            End If
        Next
        For Each screen As Form In Application.OpenForms
            If screen.Name.Equals("CalvitroMsg") Then
                screen.Dispose()
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sets StrFormLink from outside the form. Activated overwrites it whenever one of the form
    ''' options is checked, so the value lasts only until then.
    ''' </summary>
    Public Sub SetLink(ByRef strLink As String) 'W-2s support web page form selection
        StrFormLink = strLink
    End Sub

    ''' <summary>
    ''' Only blanks the payer text. The payer list and its binding are left as they are.
    ''' </summary>
    Private Sub For_Terminate_Renamed()
        cboPayer.Text = ""
    End Sub

    ''' <summary>
    ''' Positions the form at the host's origin, clears the three list bindings, and refills the
    ''' payer, tax-form and alignment lists before anything reads them.
    ''' </summary>
    Private Sub frmTaxPrint_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load
        ' The MDI parent is set by the caller before Show, so Top and Left are relative to the
        ' host's client area.
        Me.BringToFront()
        Top = 0
        Left = 0
        cboPayer.DataSource = Nothing
        lstPayees.DataSource = Nothing
        lstPrinted.DataSource = Nothing
        CompanyList()
        GetTaxFormList()
        _vm.FormAlignmentList()

        LineUpDown()
        ColumnLeftRight()
        LineUpDownBottomForm()
        'If called from Payer Selection, display choices for payer and tax form.
        If _formType IsNot Nothing Then
            cboPayer.SelectedIndex = cboPayer.FindString(_currFilerVm.EntityName1)
            cboPayer.Text = _currFilerVm.EntityName1
            cboTaxForm.SelectedIndex = cboTaxForm.FindString(_formType)
            cboTaxForm.Text = _formType
        End If
        cboSort.Items.Add(Me.SortingText)
        cboSort.Items.Add("First Name")
        cboSort.Items.Add("Last Name")
        'aces QA only want to show company name to non-aca company.
        If Not _currMdiHostVm.TaxSoftware.Contains("ACA") Then
            cboSort.Items.Add("Company Name")
        End If
        ' The filing method combo binds to the FilingMethodType descriptions, showing each entry's
        ' Value and returning its Key as the selected value.
        cboMethod.DataSource = EnumUtil.GetListEnumDescriptions(Of FilingMethodType)()
        cboMethod.DisplayMember = "Value"
        cboMethod.ValueMember = "Key"

        _bList1 = True
        _bList2 = False
        ' The comparison runs first, and Trim of its Boolean result converts back to True only
        ' when the payer text is empty. In that case all output and alignment controls are
        ' disabled and the payee frame is hidden.
        If Trim(cboPayer.Text = "") Then
            lblAnalysis.Text = ""
            cmdPreview.Enabled = False
            btCallView.Enabled = False
            cmdPrint.Enabled = False
            cmdTestPrint.Enabled = False
            fraAlign.Enabled = False
            fraPayees.Visible = False
        End If
        ' Calls the payer-change handler directly, so the controls that depend on the payer are
        ' set up for the initial selection.
        cboPayer_SelectedIndexChanged(cboPayer, New System.EventArgs())
        chkSecondForm.Visible = False
        ' Both offset combos start at index 6. Setting SelectedIndex out of range throws, so the
        ' line and column fill calls above must leave at least seven items in each.
        cboLineUpDown.SelectedIndex = 6
        cboLeftRight.SelectedIndex = 6
        Display2NdFormAlign()
        DisplayFormAlignment()
        ' Unlike Activated, this test matches "Select Company" anywhere in the payer text, not
        ' only as the whole text.
        If cboPayer.Text = "" Or cboPayer.Text = _vm.SelectPayer Or cboPayer.Text.Contains("Select Company") Then
            EnableFrames(False)
        Else
            EnableFrames(True)
            CheckDisplayTestPrint()
        End If
    End Sub



    ''' <summary>
    ''' Clears the form link on close, so a link set through SetLink is not kept past this form's
    ''' lifetime.
    ''' </summary>
    Private Sub frmTaxPrint_FormClosed(eventSender As Object, eventArgs As FormClosedEventArgs) Handles Me.FormClosed
        StrFormLink = ""
    End Sub
#End Region

#Region "Form Condition"
    ''' <summary>
    ''' Maps the tax-form combo text to its option button and copy checkboxes. UnchkCopies runs
    ''' first, so each case builds its copy set from a cleared state. W-2 and W-2C skip OffW2,
    ''' W-3/W-3C only preset copy A and the recipient list, and 1094-B/C only check their option.
    ''' Text that matches no case changes nothing beyond clearing the copies.
    ''' </summary>
    Private Sub SelectTaxForm()
        UnchkCopies()

        Select Case cboTaxForm.Text
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_FormW2)
                BasicCopies()
                ExtraCopies()
                optW2.Checked = True
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_FormW2C)
                BasicCopies()
                ExtraCopies()
                optW2C.Checked = True
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_FormW3)
                ' A W-3 summary prints copy A only, so copy A is preset and the recipient list is
                ' shown.
                optW3.Checked = True
                chkA.CheckState = CheckState.Checked
                DiplayRecipientList(True)
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_FormW3C)
                optW3C.Checked = True
                chkA.CheckState = CheckState.Checked
                DiplayRecipientList(True)
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1094B)
                opt1094B.Checked = True
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1094C)
                opt1094C.Checked = True
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1095B)
                OffW2()
                BasicCopies()
                ' As in most 1099 and 1098-family cases, copy D is turned off after BasicCopies,
                ' so these lines must stay after that call.
                chkD.Enabled = False
                optD.Enabled = False
                opt1095B.Checked = True
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1095C)
                OffW2()
                BasicCopies()
                opt1095C.Checked = True
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_FormW2G)
                OffW2()
                BasicCopies()
                ExtraCopies()
                optW2G.Checked = True
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1099A)
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt99A.Checked = True
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1099B)
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt99B.Checked = True
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1099C)
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt99C.Checked = True
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1099DIV)
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt99DIV.Checked = True
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1099G)
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt99G.Checked = True
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1099INT)
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt99INT.Checked = True
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1099MISC)
                OffW2()
                BasicCopies()
                ExtraCopies()
                opt99MISC.Checked = True
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1099NEC)
                OffW2()
                BasicCopies()
                ExtraCopies()
                opt99NEC.Checked = True
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1099PATR)
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt99PATR.Checked = True
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1099R)
                OffW2()
                BasicCopies()
                ExtraCopies()
                ' 1099-R is the one case that keeps copy D enabled after ExtraCopies, while
                ' disabling opt1, opt2, chk1 and chk2.
                chkD.Enabled = True
                optD.Enabled = True
                opt1.Enabled = False
                opt2.Enabled = False
                chk1.Enabled = False
                chk2.Enabled = False
                opt99R.Checked = True
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1099S)
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt99S.Checked = True
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1098)
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt98.Checked = True
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1098_E)
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt98E.Checked = True
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_Form1098_T)
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt98T.Checked = True
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS_Form5498)
                OffW2()
                BasicCopies()
                chkD.Enabled = False
                optD.Enabled = False
                opt5498.Checked = True
            ' "1096" is matched as literal text rather than an enum description, and it leaves the
            ' rest of the setup to SelectLink.
            Case "1096"
                OffW2()
                SelectLink()
        End Select
    End Sub

    ''' <summary>
    ''' Unchecks the W-2/W-3 family, hides the 1096 info frame and the state combo, and shows
    ''' fra1099. Off1099 and Off98 hide that same frame.
    ''' </summary>
    Private Sub OffW2()
        optW2.Checked = False
        optW2C.Checked = False
        optW3.Checked = False
        optW3C.Checked = False
        fra96Info.Visible = False
        cboState.Visible = False
        fra1099.Visible = True
    End Sub

    ''' <summary>
    ''' Unchecks every 1099 variant and hides fra1099.
    ''' </summary>
    Private Sub Off1099()
        opt99A.Checked = False
        opt99B.Checked = False
        opt99C.Checked = False
        opt99DIV.Checked = False
        opt99G.Checked = False
        opt99INT.Checked = False
        opt99MISC.Checked = False
        opt99NEC.Checked = False
        opt99PATR.Checked = False
        opt99R.Checked = False
        opt99S.Checked = False
        fra1099.Visible = False
    End Sub

    ''' <summary>
    ''' Besides the 1098 options, this also clears W-2G, 5498 and the four ACA options, then hides
    ''' fra1099.
    ''' </summary>
    Private Sub Off98()
        optW2G.Checked = False
        opt98.Checked = False
        opt98E.Checked = False
        opt98T.Checked = False
        opt5498.Checked = False
        opt1095B.Checked = False
        opt1095C.Checked = False
        opt1094B.Checked = False
        opt1094C.Checked = False
        fra1099.Visible = False
    End Sub

#End Region

End Class
