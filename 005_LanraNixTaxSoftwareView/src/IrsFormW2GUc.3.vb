' Imports serve the partial class for a user control that edits one winnings-and-withholding form
' record. It loads payer, recipient and tax data from the view model into text boxes, then tracks
' unsaved edits through BChange. Key and Leave handlers filter and format amount, state and date
' input as it is typed. Clicking payer or recipient boxes opens a Filer dialog and reloads data
' afterwards. Load must run SetEventHandlers before fills, and SetViewModel or
' SetNewViewModelByBtn clear BChange last, because filling text boxes raises TextChanged, which
' sets it.
Imports LanraNix.Utilities.EnumUtil
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.BaseIrsFormVm
Imports LanraNix.TaxSoftware.ViewModel.ValidationList

Imports Style = LanraNix.Utilities.View.WinForms.Style

Partial Public Class IrsFormW2GUc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Blanks every tax field but leaves chkIsCorrected as it is, and disables the void box until
    ''' FillTaxData re-enables it. Setting SelectedIndex to 0 needs cboWagerType to hold at least
    ''' one item, or WinForms throws.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        chkIsVoid.Enabled = False
        chkIsVoid.CheckState = CheckState.Unchecked
        txtAmtReportWinnings.Text = String.Empty
        dptDateWon.Text = String.Empty
        cboWagerType.SelectedIndex = 0
        txtTypeWager.Text = String.Empty
        txtAmtFederalTax.Text = String.Empty
        txtTransactionName.Text = String.Empty
        txtRaceName.Text = String.Empty
        txtAmtWagerWinnings.Text = String.Empty
        txtCashierNumber.Text = String.Empty
        txtWindowNumber.Text = String.Empty
        txtFirstId.Text = String.Empty
        txtSecondId.Text = String.Empty
        txtStateName.Text = String.Empty
        txtStateId.Text = String.Empty
        txtStateWinnings.Text = String.Empty
        txtStateTaxWithheld.Text = String.Empty
        txtLocalWinnings.Text = String.Empty
        txtLocalTaxWithheld.Text = String.Empty
        txtLocalName.Text = String.Empty
    End Sub

    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        ' The instruction file path is the application folder, then Vm.StrFolder, then
        ' Vm.Fw2GInstruction, joined with backslashes. The cursor is reset afterwards so it does
        ' not stay in a wait state after the call.
        WebApiCall.OpenSite(My.Application.Info.DirectoryPath + "\" + Vm.StrFolder + "\" + Vm.Fw2GInstruction)
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Shared TextChanged handler attached in SetEventHandlers; any edit marks the form as changed.
    ''' </summary>
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    Private Sub ComboBox_SelectedValueChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    ''' <summary>
    ''' Lets through only numeric characters, Backspace and the period; any other key is marked
    ''' handled and never reaches the box. Char.IsNumber also accepts Unicode numeric characters
    ''' beyond 0 to 9.
    ''' </summary>
    Private Sub AmtBox_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not Char.IsNumber(e.KeyChar) AndAlso Not e.KeyChar = ControlChars.Back AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Only numeric characters and Backspace are allowed here; slashes are added by
    ''' dptDateWon_KeyUp rather than typed.
    ''' </summary>
    Private Sub DateBox_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Not Char.IsNumber(e.KeyChar) AndAlso Not e.KeyChar = ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs when focus leaves an amount box. It removes grouping commas so the value can be
    ''' reformatted, so "1,234.5" becomes "1234.5" before FormatNumber. Whether the correction box
    ''' is checked is passed as the second argument. MaxLength is reset to 16 on every exit.
    ''' </summary>
    Private Sub AmtBox_Leave(sender As Object, e As EventArgs)
        Dim TextBox = CType(sender, TextBox)
        Dim Text = TextBox.Text
        TextBox.MaxLength = 16
        Text = Replace(Text, ",", "")

        If chkIsCorrected.Checked Then
            Text = FormatNumber(Text, True)
            TextBox.Text = Text
        Else
            Text = FormatNumber(Text, False)
            TextBox.Text = Text
        End If

    End Sub

    ''' <summary>
    ''' Copies only the first row of DtTax into the controls; with no rows only the year box is set.
    ''' Numeric columns pass through GetNumEmpty, and text columns are trimmed.
    ''' </summary>
    Private Sub FillTaxData()
        If DtTax.Rows.Count > 0 Then
            If CBool(DtTax.Rows(0).Item("IsCorrected")) Then
                chkIsCorrected.CheckState = CheckState.Checked
            Else
                chkIsCorrected.CheckState = CheckState.Unchecked
            End If
            chkIsVoid.Enabled = True
            ' A non-empty TransId marks this as an existing record. Recipient_Click uses it to
            ' choose between the ready and not-ready grids.
            Vm.TransId = DtTax.Rows(0).Item("ClientId").ToString
            txtAmtReportWinnings.Text = GetNumEmpty(DtTax.Rows(0).Item("AmtReportWinnings").ToString)
            If DtTax.Rows(0).Item("DateWon").ToString = String.Empty Then
            Else
                ' A non-empty DateWon is converted to Date and shown as MM/dd/yyyy; text that
                ' cannot convert throws here.
                dptDateWon.Text = CType(DtTax.Rows(0).Item("DateWon").ToString, Date).ToString("MM/dd/yyyy")
            End If
            chkIsVoid.CheckState = CheckState.Unchecked
            If DtTax.Rows(0).Item("WagerType").ToString = String.Empty Then
            Else
                ' The trimmed WagerType text is converted implicitly to the index, so it must be
                ' numeric and within the item count. For example "3" selects item 3.
                cboWagerType.SelectedIndex = DtTax.Rows(0).Item("WagerType").ToString.Trim
            End If
            txtTypeWager.Text = DtTax.Rows(0).Item("WagerType").ToString.Trim
            txtAmtFederalTax.Text = GetNumEmpty(DtTax.Rows(0).Item("AmtFederalTax").ToString)
            txtTransactionName.Text = DtTax.Rows(0).Item("TransactionName").ToString.Trim
            txtRaceName.Text = DtTax.Rows(0).Item("RaceName").ToString.Trim
            txtAmtWagerWinnings.Text = GetNumEmpty(DtTax.Rows(0).Item("AmtWagerWinnings").ToString)
            txtCashierNumber.Text = DtTax.Rows(0).Item("CashierNumber").ToString.Trim
            txtWindowNumber.Text = DtTax.Rows(0).Item("WindowNumber").ToString.Trim
            txtFirstId.Text = DtTax.Rows(0).Item("FirstId").ToString.Trim
            txtSecondId.Text = DtTax.Rows(0).Item("SecondId").ToString.Trim
            ' State names are uppercased to match what StateBox_Leave does on manual entry.
            txtStateName.Text = DtTax.Rows(0).Item("StateName").ToString.Trim.ToUpper
            txtStateId.Text = DtTax.Rows(0).Item("StateId1").ToString.Trim
            txtStateWinnings.Text = GetNumEmpty(DtTax.Rows(0).Item("StateWinnings").ToString)
            txtStateTaxWithheld.Text = GetNumEmpty(DtTax.Rows(0).Item("StateTaxWithheld").ToString)
            txtLocalWinnings.Text = GetNumEmpty(DtTax.Rows(0).Item("LocalWinnings").ToString)
            txtLocalTaxWithheld.Text = GetNumEmpty(DtTax.Rows(0).Item("LocalTaxWithheld").ToString)
            txtLocalName.Text = DtTax.Rows(0).Item("LocalName").ToString.Trim
            ' Undoes the gray placeholder colour that SetNewViewModelByBtn gives the date box.
            dptDateWon.ForeColor = Color.Black
        End If
        ' Substring(2, 2) takes the characters at indexes 2 and 3, which for a four-digit year are
        ' its last two digits.
        txtYear.Text = LanraNix.TaxSoftware.ViewModel.BaseVm.SoftwareTaxYear.ToString.Substring(2, 2)
    End Sub

    ''' <summary>
    ''' Loads an existing record: payer data first, then tax data for the recipient, filer and
    ''' transaction. It clears the tax boxes before filling so no stale values remain. BChange is
    ''' cleared after the fills because their TextChanged events set it. The ByRef parameters are
    ''' only read.
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ResetTaxData()
        FillData()
        FillTaxData()
        _payerId = filer
        BChange = False
        Enabled = True
    End Sub

    ''' <summary>
    ''' Uppercases the state box when focus leaves it.
    ''' </summary>
    Private Sub StateBox_Leave(sender As Object, e As EventArgs)
        Dim TextBox = CType(sender, TextBox)
        Dim Text = TextBox.Text
        TextBox.Text = UCase(Text)
    End Sub

    ''' <summary>
    ''' Called once from Load; a second call would attach every handler again and run each one twice
    ''' per event.
    ''' </summary>
    Private Sub SetEventHandlers()
        AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged

        AddHandler cboWagerType.SelectedValueChanged, AddressOf ComboBox_SelectedValueChanged
        AddHandler txtTypeWager.TextChanged, AddressOf TextBox_TextChanged
        AddHandler dptDateWon.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtReportWinnings.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtFederalTax.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtTransactionName.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtRaceName.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtWagerWinnings.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtCashierNumber.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtWindowTaxId.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtWindowNumber.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtFirstId.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtSecondId.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateName.Leave, AddressOf StateBox_Leave
        AddHandler txtStateName.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateId.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateWinnings.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateTaxWithheld.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalWinnings.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalTaxWithheld.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalName.TextChanged, AddressOf TextBox_TextChanged

        AddHandler txtAmtReportWinnings.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtFederalTax.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtWagerWinnings.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateWinnings.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateTaxWithheld.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtLocalWinnings.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtLocalTaxWithheld.KeyPress, AddressOf AmtBox_KeyPress

        AddHandler dptDateWon.KeyPress, AddressOf DateBox_KeyPress

        AddHandler txtAmtReportWinnings.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtFederalTax.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtWagerWinnings.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateWinnings.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateTaxWithheld.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalWinnings.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalTaxWithheld.Leave, AddressOf AmtBox_Leave

    End Sub

    ''' <summary>
    ''' BChange is cleared before handlers are attached, so colour changes here cannot mark the form
    ''' edited.
    ''' </summary>
    Private Sub IrsFormW2GUc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        BChange = False
        SetEventHandlers()
        lbNotice.Text = NoticeGeneral
    End Sub

    ''' <summary>
    ''' Opens the recipient editor. If the recipient name and city boxes are blank it creates a new
    ''' recipient, otherwise it edits the current one. It first stores the current grid row, from
    ''' the not-ready grid when TransId is empty and the ready grid otherwise, so the selection can
    ''' be restored after the list is rebuilt. The parent form must be a DataList.
    ''' </summary>
    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtWindowTaxId.Click, txtRecipientNameMiddleInitial.Click, txtRecipientNameLast.Click, txtRecipientNameFirst.Click, txtRecipientNameSuffix.Click, txtRecipientAddressLine2.Click, txtRecipientAddressCityStateZip.Click, txtRecipientAddressLine1.Click
        Dim ListFiler As DataList
        ListFiler = TryCast(ParentForm, DataList)
        Dim recipient As Object
        If String.IsNullOrEmpty(Vm.TransId) Then
            If ListFiler.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                _fillNum = 0
            Else
                _fillNum = ListFiler.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        Else
            ' With no current cell in the ready grid, row 0 is used, as above.
            If ListFiler.dgvRecipFormsReadyForFiling.CurrentCell Is Nothing Then _readyFillNum = 0 Else _readyFillNum = ListFiler.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If
        ' Blank last name and city/state/zip are taken to mean that no recipient is loaded yet.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            Dim filerForm As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient) With {.CheckSave = "save"}
            filerForm.txtRecipientNameAlternate.Enabled = False
            filerForm.StartPosition = FormStartPosition.CenterParent
            ' On any result other than Cancel the list is refreshed and the control is cleared and
            ' disabled until a record is chosen.
            If filerForm.ShowDialog <> DialogResult.Cancel Then
                TryCast(ParentForm, DataList).CollectingRecipients()
                ResetPayerAndRecipientData()
                Enabled = False
            End If
            filerForm.CheckSave = "return"
            ' An empty SaveData after the dialog leads to reloading the list and, when rows exist,
            ' selecting the first not-ready row and showing its recipient. Cell 0 holds the
            ' recipient id.
            If filerForm.SaveData.Count = 0 Then
                ListFiler.CollectingRecipients()
                If ListFiler.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    ListFiler.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
                    recipient = ListFiler.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    Vm.RecipientId = CInt(ListFiler.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value)
                    ' The current cell is set to column 1 of row 0 so the grid's focus matches the
                    ' selected row.
                    ListFiler.dgvRecipFormsNotReadyForFiling.CurrentCell = ListFiler.dgvRecipFormsNotReadyForFiling.Item(1, 0)
                    Vm.RetrieveRecipientData(recipient, ListFiler.SelectedFiler.Id)
                    FillData()
                End If
            End If
            filerForm.Dispose()
        Else
            ' Edit mode: a RecipientVm built from Vm.RecipientId is passed in so the dialog opens
            ' with that recipient's data.
            Dim tmpRecip As New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)
            Dim filerForm As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, tmpRecip, Filer.EntityTypeEnum.F1099Recipient)
            filerForm.txtRecipientNameAlternate.Enabled = False
            filerForm.ShowDialog()
            filerForm.Dispose()
            ' After the dialog, payer and recipient data are fetched again so the form shows any
            ' saved changes.
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
            ListFiler.CollectingRecipients()
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                ' The stored row index must still exist after CollectingRecipients; a shorter list
                ' makes Rows(index) throw.
                ListFiler.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                ListFiler.dgvRecipFormsReadyForFiling.CurrentCell = ListFiler.dgvRecipFormsReadyForFiling.Item(1, _readyFillNum)
                recipient = ListFiler.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Vm.RecipientId = CInt(ListFiler.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value)
                Vm.RetrieveRecipientData(recipient, ListFiler.SelectedFiler.Id)
                FillData()
            Else
                ListFiler.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the payer editor for the current recipient's parent filer. Both combo boxes are bound
    ''' to enum description lists, using Key as value and Value as text, before GetData runs. After
    ''' the dialog closes, a blank recipient leads to resetting for a new form; otherwise payer and
    ''' recipient data are reloaded. This blank test uses the first name, whereas Recipient_Click
    ''' uses the last name.
    ''' </summary>
    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtFilerName1.Click, txtFilerAddressLine1.Click, txtFilerAddressLine2.Click, txtFilerAddressCityStateZip.Click, txtFilerPhone.Click, txtFilerName2.Click, txtFederalNum.Click
        Dim filer As New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)

        Dim filerForm As New Filer(_currMdiHostVm, filer, Nothing, Global.LanraNix.TaxSoftware.View.Filer.EntityTypeEnum.FFiler)
        With filerForm
            .cboKindOfPayer.DataSource = GetListEnumDescriptions(Of KindOfPayerEnum)()
            .cboKindOfPayer.DisplayMember = "Value"
            .cboKindOfPayer.ValueMember = "Key"
            .cboKindOfEmployer.DataSource = GetListEnumDescriptions(Of KindOfEmployerEnum)()
            .cboKindOfEmployer.DisplayMember = "Value"
            .cboKindOfEmployer.ValueMember = "Key"
        End With

        filerForm.GetData()

        filerForm.StartPosition = FormStartPosition.CenterParent
        filerForm.ShowDialog(Me)
        filerForm.Dispose()
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Else
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If
    End Sub

    ''' <summary>
    ''' Adds slashes while a date is typed. It runs on TextChanged and KeyUp, and is skipped when
    ''' the last key was Backspace or the box is empty. A second digit turns "12" into "12/", and a
    ''' fourth turns "12/34" into "12/34/". Setting Text raises TextChanged again, but the trailing
    ''' slash then stops a second insert. The placeholder "MM/DD/YYYY" has eight characters without
    ''' slashes, so nothing is added to it.
    ''' </summary>
    Private Sub dptDateWon_KeyUp(sender As Object, e As EventArgs) Handles dptDateWon.TextChanged, dptDateWon.KeyUp
        If Not (_changeCode = Keys.Back Or String.IsNullOrEmpty(sender.text)) Then
            dptDateWon.ForeColor = Drawing.Color.Black
            If Len(Replace(sender.text, "/", "")) = 2 Or Len(Replace(sender.text, "/", "")) = 4 Then
                If (sender.text.Substring(sender.text.Length - 1) = "/") = False Then
                    sender.Text = sender.Text + "/"
                    sender.SelectionStart = Len(sender.Text)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Stores the key so the handler above can tell a deletion from typing; the value persists
    ''' until the next key press.
    ''' </summary>
    Private Sub dtpOrigination_KeyDown(sender As Object, e As KeyEventArgs) Handles dptDateWon.KeyDown
        _changeCode = e.KeyCode
    End Sub

    ''' <summary>
    ''' Prepares a blank form for a new record under the given payer. Payer data are loaded and
    ''' shown, recipient and tax fields are cleared, and the date box shows a gray placeholder.
    ''' BChange is cleared last because setting the placeholder raises TextChanged.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)

        Vm.RetrievePayerData(filer)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()
        _payerId = filer
        dptDateWon.Text = "MM/DD/YYYY"
        dptDateWon.ForeColor = Drawing.Color.Gray
        BChange = False
        Enabled = True
    End Sub

    ''' <summary>
    ''' Clears the placeholder only when the box holds exactly "MM/DD/YYYY"; in every case the text
    ''' turns black for real input.
    ''' </summary>
    Private Sub dtpOrigination_Click(sender As Object, e As EventArgs) Handles dptDateWon.Click
        If dptDateWon.Text = "MM/DD/YYYY" Then
            dptDateWon.Text = ""
            dptDateWon.ForeColor = Drawing.Color.Black
        Else
            dptDateWon.ForeColor = Drawing.Color.Black
        End If
    End Sub
End Class
