' A print dialog for tax forms. The constructor builds one print view model per form type against
' the shared host view model, then picks ACA or non-ACA labels and copy choices. CopyVmToView
' fills the payer combo. Choosing a payer either blanks the dialog or loads the company id,
' refreshes the tax form, and runs SetupTaxPrintUi. SetupTaxPrintUi loads transmittal data for
' W-3, 1096 or W-3C and sets which buttons can be used. Most combo KeyPress handlers swallow every
' keystroke, so those combos can only be changed by picking from their lists.
Imports System.ComponentModel
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Friend Class TaxPrint
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These controls are declared WithEvents so that the Handles clauses in this class can attach
    ''' handlers to them.
    ''' </summary>
    Public WithEvents opt2 As System.Windows.Forms.RadioButton
    Public WithEvents opt1 As System.Windows.Forms.RadioButton
    Public WithEvents optB2 As System.Windows.Forms.RadioButton
    Public WithEvents optC As System.Windows.Forms.RadioButton
    Public WithEvents optB As System.Windows.Forms.RadioButton
    Public WithEvents optA As System.Windows.Forms.RadioButton
    Public WithEvents optD As System.Windows.Forms.RadioButton
    Public WithEvents btCallView As System.Windows.Forms.Button
    Public WithEvents opt99NEC As System.Windows.Forms.RadioButton
    Public WithEvents fraExtraPrinting As System.Windows.Forms.GroupBox
    Public WithEvents chkCalvitro As System.Windows.Forms.CheckBox
    Public WithEvents cboExtraPrinting As System.Windows.Forms.ComboBox
    Public WithEvents fraCalendarYear As System.Windows.Forms.GroupBox
    Public WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents opt4digit As System.Windows.Forms.RadioButton
    Public WithEvents opt2digit As System.Windows.Forms.RadioButton

    Public Property StrFormLink As String

    ''' <summary>
    ''' InitializeComponent has to run first, because the ACA check at the end of the constructor
    ''' reads the Checked state of the 1094/1095 option buttons. The filer and form type arguments
    ''' default to Nothing and are only stored here.
    ''' </summary>
    Public Sub New(currentMdiHostVm As MdiHostVm,
                   Optional currentFiler As FilerVm = Nothing,
                   Optional formType As String = Nothing)

        InitializeComponent()

        _currMdiHostVm = currentMdiHostVm
        _currFilerVm = currentFiler
        _formType = formType

        ' Every print view model gets the same host view model, so they all read from one shared
        ' host context.
        _vm1098 = New PrintTax1098(currentMdiHostVm)
        _vm1098E = New PrintTax1098E(currentMdiHostVm)
        _vm1098T = New PrintTax1098T(currentMdiHostVm)
        _vm1099A = New PrintTax1099A(currentMdiHostVm)
        _vm1099B = New PrintTax1099B(currentMdiHostVm)
        _vm1099C = New PrintTax1099C(currentMdiHostVm)
        _vm1099Div = New PrintTax1099Div(currentMdiHostVm)
        _vm1099G = New PrintTax1099G(currentMdiHostVm)
        _vm1099Int = New PrintTax1099Int(currentMdiHostVm)
        _vm1099Misc = New PrintTax1099Misc(currentMdiHostVm)
        _vm1099Nec = New PrintTax1099Nec(currentMdiHostVm)
        _vm1099Patr = New PrintTax1099Patr(currentMdiHostVm)
        _vm1099R = New PrintTax1099R(currentMdiHostVm)
        _vm1099S = New PrintTax1099S(currentMdiHostVm)
        _vmW2G = New PrintTaxW2G(currentMdiHostVm)
        _vm5498 = New PrintTax5498(currentMdiHostVm)
        _vmw2 = New PrintTaxW2(currentMdiHostVm)
        _vmw3 = New PrintTaxW3(currentMdiHostVm)
        _vmw2C = New PrintTaxW2C(currentMdiHostVm)
        _vmw3C = New PrintTaxW3C(currentMdiHostVm)
        _vm1096 = New PrintTax1096(currentMdiHostVm)
        _vm1095B = New PrintTax1095B(currentMdiHostVm)
        _vm1095C = New PrintTax1095C(currentMdiHostVm)
        _vm1094B = New PrintTax1094B(currentMdiHostVm)
        _vm1094C = New PrintTax1094C(currentMdiHostVm)
        _vmMiscCalvitro = New CalvitroTax1099Misc(currentMdiHostVm)

        ' _vm supplies the display strings used later, such as the select-all caption set in
        ' cboSort_SelectedIndexChanged.
        _vm = New PrintTaxForms()
        _testPrint = New PopupMessageVm()
        ' String.Contains is case-sensitive, so only an exact "ACA" substring in the host's
        ' TaxSoftware selects the ACA layout.
        If _currMdiHostVm.TaxSoftware.Contains("ACA") Then
            LabelPrintAca()
            CopySelectionForAca(True)
        Else
            LabelPrintTfp()
            CopySelectionForAca(False)
            ' A non-ACA host still switches to the ACA labels when any 1094/1095 option starts out
            ' checked. Or evaluates all four checks.
            If opt1095B.Checked Or opt1095C.Checked Or opt1094B.Checked Or opt1094C.Checked Then
                LabelPrintAca()
                CopySelectionForAca(True)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Copy data from MdiHost view model (vm and related sub view models) to form
    ''' </summary>
    Public Sub CopyVmToView()
        ' Filers are reloaded when none have been loaded yet or when BaseVm.BRollover is set.
        ' Otherwise the cached list is reused.
        If _currMdiHostVm.Filers.Count = 0 OrElse BaseVm.BRollover Then
            _currMdiHostVm.GetFilers()
        End If

        txtSearch.Text = String.Empty

        Dim filerBindList = New BindingList(Of FilerVm)

        ' A new FilerVm is placed at index 0, ahead of every loaded filer, so the combo has a
        ' leading entry that is not a real payer.
        filerBindList.Add(New FilerVm())
        For Each fvm In _currMdiHostVm.Filers
            filerBindList.Add(fvm)
        Next

        ' Assigning DataSource can raise SelectedIndexChanged, which runs
        ' cboPayer_SelectedIndexChanged before DisplayMember and ValueMember are set on the next
        ' lines.
        cboPayer.DataSource = filerBindList
        cboPayer.DisplayMember = "EntityName1"
        cboPayer.ValueMember = "Id"

    End Sub

    ''' <summary>
    ''' isCorrected is always rebuilt from chkCorrected, so the value a caller passes in has no
    ''' effect. For example, a caller passing False while the box is checked still retrieves
    ''' corrected data. formType, filerId and notCalvitroFiling are not read here. The company id
    ''' comes from txtCompID, and CInt throws if that text is not numeric.
    ''' </summary>
    Public Sub SetViewModel1096(ByRef formType As String, ByRef filerId As String, ByRef isCorrected As Boolean, _
                        Optional notCalvitroFiling As Integer = 2)
        isCorrected = False
        If chkCorrected.CheckState = CheckState.Checked Then
            isCorrected = True
        End If
        _vm1096.RetrieveTaxData(_taxFormTable, CInt(txtCompID.Text), isCorrected, GetFillingMethod())
    End Sub


    ''' <summary>
    ''' The filer argument is ignored and the company id is parsed from txtCompID. Tax data and
    ''' states must be retrieved before FillTaxDataW3 and LoadStatesW3 can display them.
    ''' </summary>
    Public Sub SetViewModelW3(ByRef filer As Integer, ByRef notCalvitroFiling As Integer)

        _vmw3.RetrieveTaxData(CInt(txtCompID.Text), notCalvitroFiling)
        _vmw3.RetrieveTaxStates(CInt(txtCompID.Text), notCalvitroFiling)
        FillTaxDataW3()
        LoadStatesW3()

    End Sub

    ''' <summary>
    ''' The year data must be retrieved before LoadW3CYear can list it, and the company id again
    ''' comes from txtCompID.
    ''' </summary>
    Public Sub SetViewModelW3C(ByRef filer As Integer, ByRef notCalvitroFiling As Integer)

        _vmw3C.RetrieveYearData(CInt(txtCompID.Text), notCalvitroFiling)
        LoadW3CYear()

    End Sub

    ''' <summary>
    ''' KeyAscii is always 0, so every keystroke is replaced with Chr(0) and marked handled. This
    ''' blocks typing in the combo.
    ''' </summary>
    Private Sub cboForm2Alignment_KeyPress(eventSender As Object, eventArgs As KeyPressEventArgs) Handles cboForm2Alignment.KeyPress
        Dim KeyAscii As Integer = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    Private Sub cboLeftRight_KeyPress(eventSender As Object, eventArgs As KeyPressEventArgs) Handles cboLeftRight.KeyPress
        Dim KeyAscii As Integer = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' Same keystroke suppression as cboForm2Alignment_KeyPress.
    ''' </summary>
    Private Sub cboLineUpDown_KeyPress(eventSender As Object, eventArgs As KeyPressEventArgs) Handles cboLineUpDown.KeyPress
        Dim KeyAscii As Integer = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' A new method resets the output choice to preprinted, then reruns the payer handler so lists
    ''' and buttons are rebuilt for that method.
    ''' </summary>
    Private Sub cboMethod_SelectedIndexChanged(eventSender As Object, eventArgs As System.EventArgs) Handles cboMethod.SelectedIndexChanged

        optPreprinted.Checked = True
        cboPayer_SelectedIndexChanged(cboPayer, New EventArgs)
    End Sub

    Private Sub cboMethod_KeyPress(eventSender As Object, eventArgs As KeyPressEventArgs) Handles cboMethod.KeyPress
        Dim KeyAscii As Integer = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' blankVm is used only for its placeholder strings, which are compared against the combo text.
    ''' </summary>
    Private Sub cboPayer_SelectedIndexChanged(eventSender As Object, eventArgs As System.EventArgs) Handles cboPayer.SelectedIndexChanged
        Dim blankVm = New PrintTaxForms

        'or company name doesn't exist
        If cboPayer.Text = "" _
            Or cboPayer.Text = blankVm.SelectPayer _
            Or cboPayer.Text.Contains("Select Company") Then

            txtCompList.Text = blankVm.SelectPayer
            cboTaxForm.Text = blankVm.SelectTaxForm

            'List box created at runtime and must be cleared or avoid unwanted interactions with VM
            lstPayees.DataSource = Nothing
            lstPrinted.DataSource = Nothing

            ' Items can only be cleared after DataSource has been set to Nothing, because WinForms
            ' rejects changes to Items on a data-bound list.
            lstPayees.Items.Clear()
            lstPrinted.Items.Clear()

            'blank out buttons when no entity selected
            cmdPreview.Enabled = False
            btCallView.Enabled = False

            cmdPrint.Enabled = False
            cmdUp.Enabled = False
            cmdDown.Enabled = False
            cmdSelectAll.Enabled = False
            txtSearch.Enabled = False
            lblMessage.Text = String.Empty

            ' Here the choice between ACA and non-ACA comes from the form's own caption, not from
            ' the host's TaxSoftware as in the constructor.
            If Text.Contains("ACA") Then
                LabelPrintAca()
                CopySelectionForAca(True)
            Else
                LabelPrintTfp()
                CopySelectionForAca(False)

            End If
        Else
            If Not cboPayer.Text = "" Then
                cboPayer_Leave(eventSender, eventArgs)
            End If
            ' SelectedValue is the selected FilerVm's Id, because ValueMember is "Id".
            txtCompID.Text = cboPayer.SelectedValue.ToString

            ' The tax form state is refreshed for the new payer before the W-2c and alignment
            ' steps that depend on it.
            cboTaxForm_SelectedValueChanged(cboTaxForm, Nothing)

            If optW2C.Checked Then
                fraYearW2C.Visible = True
                _vmw2C.RetrieveTaxYear(CInt(txtCompID.Text), 0)
                YearListW2C()
            Else
                fraYearW2C.Visible = False
            End If
            If cboSort.Text = blankVm.SelectSortOption Then
                cboSort.Text = SortingText
            End If
            ' Alignment, listboxes and print setup are only refreshed once a real tax form is
            ' chosen, and SetupTaxPrintUi runs only while lblMessage is hidden.
            If cboTaxForm.Text <> blankVm.SelectTaxForm Then
                DisplayFormAlignment()
                CalculateTwip()
                ResetListboxes()
                ResetButton1094()
                If lblMessage.Visible = False Then
                    SetupTaxPrintUi()
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' The If blocks run in order and are independent, so later blocks can override button states
    ''' set by earlier ones. Example: with 1096 checked, not corrected, a form other than 8955-SSA,
    ''' and both lists empty, the block at 272 enables Print, but the block at 286 then disables it
    ''' again.
    ''' </summary>
    Private Sub SetupTaxPrintUi()
        If optW3.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
            ResetTaxDatatransmittal()
            SetViewModelW3(txtCompID.Text, GetFillingMethod())
            ' The state picker is shown only when cboState holds more than one entry.
            If cboState.Items.Count > 1 Then
                cboState.Visible = True
                lblState.Visible = True
            Else
                cboState.Visible = False
                lblState.Visible = False
            End If
            Fra1096Expand()
            fraPayees.Visible = False
            If lstPrinted.Items.Count = 0 Then
                cmdPrint.Enabled = False
            End If
        End If
        If opt1096.CheckState = CheckState.Checked Then
            Fra1096Standard()
            ResetTaxDatatransmittal()
            ' Both branches end up with the same result, because SetViewModel1096 recomputes
            ' isCorrected from chkCorrected.
            If chkCorrected.CheckState = CheckState.Unchecked Then
                SetViewModel1096(_taxFormTable, txtCompID.Text, False, GetFillingMethod())
            ElseIf chkCorrected.CheckState = CheckState.Checked Then
                SetViewModel1096(_taxFormTable, txtCompID.Text, True, GetFillingMethod())
            End If

            FillTaxData1096()
            fraPayees.Visible = False
            CalendarYearFormat(False)
        End If
        ' fraYear is hidden in every other case, including W-3C while 1096 is checked.
        If optW3C.Checked = True And opt1096.CheckState = CheckState.Unchecked Then
            ResetTaxDataTransmittal3C()
            SetViewModelW3C(txtCompID.Text, GetFillingMethod())
            fraYear.Visible = True
            fraPayees.Visible = False
        Else
            fraYear.Visible = False
        End If
        ' For the W-2/W-3 family, having any listed payees or printed items forces preprinted
        ' output. This applies only while lstPayees is visible.
        If (lstPayees.Items.Count > 0 Or lstPrinted.Items.Count > 0) And (optW2.Checked Or _
            optW3.Checked Or optW2C.Checked Or optW3C.Checked) And lstPayees.Visible = True Then
            optPreprinted.Checked = True
            optLaser.Checked = False
        End If
        ' For transmittal forms, remaining unprinted payees disable preview and print. Up/down
        ' stay disabled, because there is no per-recipient ordering to change.
        If opt1096.CheckState = CheckState.Checked Or optW3.Checked = True Then
            If lstPayees.Items.Count > 0 Then
                cmdPreview.Enabled = False
                btCallView.Enabled = False
                cmdPrint.Enabled = False
            ElseIf lstPayees.Items.Count = 0 Then
                cmdPreview.Enabled = True
                btCallView.Enabled = True
                cmdPrint.Enabled = True
            End If
            cmdUp.Enabled = False
            cmdDown.Enabled = False
            cmdSelectAll.Enabled = True
        End If
        If Not (cboTaxForm.Text = EnumUtil.GetEnumDescription(IrsFormType.Form8955SSA)) Then
            If chkCorrected.CheckState = CheckState.Unchecked Then
                If lstPayees.Items.Count = 0 And lstPrinted.Items.Count = 0 Then
                    cmdPreview.Enabled = False
                    btCallView.Enabled = False
                    cmdPrint.Enabled = False
                    cmdUp.Enabled = False
                    cmdDown.Enabled = False
                    cmdSelectAll.Enabled = False
                End If
            End If
        End If
        If Not cboPayer.Text = "" Then
            txtCompList.Text = cboPayer.Text
            txtCompList.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other combos, typing here is allowed: the key is written back unchanged and is
    ''' only marked handled if it is Chr(0). The txtCompList overlay is hidden while the user types.
    ''' </summary>
    Private Sub cboPayer_KeyPress(eventSender As Object, eventArgs As KeyPressEventArgs) Handles cboPayer.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        Me.txtCompList.Visible = False

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

    ''' <summary>
    ''' On leaving, the overlay shows the typed payer text again, and setting SelectionLength to 0
    ''' removes the combo's highlighted text.
    ''' </summary>
    Private Sub cboPayer_Leave(eventSender As Object, eventArgs As EventArgs) Handles cboPayer.Leave
        If cboPayer.Text <> "" Then
            txtCompList.Text = cboPayer.Text
            txtCompList.Visible = True
            cboPayer.SelectionLength = 0
        End If
    End Sub


    ''' <summary>
    ''' A non-empty sort choice reloads the recipients in the new order, refreshes the totals
    ''' display, and resets the select-all caption.
    ''' </summary>
    Private Sub cboSort_SelectedIndexChanged(eventSender As Object, eventArgs As System.EventArgs) Handles cboSort.SelectedIndexChanged
        If cboSort.Text <> "" Then
            CollectingRecipients()
            DisplayPrintTotalBox()
            cmdSelectAll.Text = _vm.SelectAllRecipients
        End If
    End Sub
    ''' <summary>
    ''' Same keystroke suppression as the other read-only combos.
    ''' </summary>
    Private Sub cboSort_KeyPress(eventSender As Object, eventArgs As KeyPressEventArgs) Handles cboSort.KeyPress
        Dim KeyAscii As Integer = 0
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub

End Class
