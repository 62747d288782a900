' Loads a saved IRA tax row into the control's inputs, attaches input rules to its text boxes and
' check boxes, and drives the payer and recipient edit dialogs. FillTaxData copies the first row
' of BaseIrsFormVm.DtTax into the boxes and keeps its ClientId in Vm.TransId; Recipient_Click
' later uses that value to choose which grid of the parent DataList form it reads and restores.
' Payer_Click, Recipient_Click and SetNewViewModelByBtn each reload Vm by payer and recipient id
' before refilling the screen. The RMD date box shows a gray placeholder, clears it on click, and
' inserts slashes as digits are typed.
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums
Partial Public Class IrsForm5498Uc
    Inherits System.Windows.Forms.UserControl

#Region "properties/variables"
#End Region

#Region "methods"

    ''' <summary>
    ''' Only row 0 of DtTax is read. With an empty table nothing is touched, so the boxes keep
    ''' whatever values they held before the call.
    ''' </summary>
    Private Sub FillTaxData()
        'Fill Tax Data
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            ' Void can only be ticked once a saved row exists for this form.
            chkIsVoid.Enabled = True
            chkIsCorrected.CheckState = If(BaseIrsFormVm.DtTax.Rows(0).Item("IsCorrected"), CheckState.Checked, CheckState.Unchecked)
            Vm.RecipientId = BaseIrsFormVm.DtTax.Rows(0).Item("RecipientId").ToString()
            ' TransId comes from the ClientId column. When it is empty, Recipient_Click treats the
            ' form as not ready for filing and works with the not-ready grid.
            Vm.TransId = BaseIrsFormVm.DtTax.Rows(0).Item("ClientId").ToString() 'clientId previously saved
            chkIsVoid.CheckState = If(BaseIrsFormVm.DtTax.Rows(0).Item("IsVoid"), CheckState.Checked, CheckState.Unchecked)
            txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0).Item("AccountNumber").ToString.Trim()
            txtAmtIraContributions.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtIraContributions").ToString)
            txtAmtRollover.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtRollover").ToString)
            txtAmtRothIraConversion.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtRothIraConversion").ToString)
            txtAmtRecharacterized.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtRecharacterized").ToString)
            txtAmtFairMarket.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtFairMarket").ToString)
            txtAmtLifeInsurance.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtLifeInsurance").ToString)
            chkIsIRA.Checked = If(BaseIrsFormVm.DtTax.Rows(0).Item("IsIRA"), CheckState.Checked, CheckState.Unchecked)
            chkIsSEP.Checked = If(BaseIrsFormVm.DtTax.Rows(0).Item("IsSEP"), CheckState.Checked, CheckState.Unchecked)
            chkIsSIMPLE.Checked = If(BaseIrsFormVm.DtTax.Rows(0).Item("IsSIMPLE"), CheckState.Checked, CheckState.Unchecked)
            chkIsRothIRA.Checked = If(BaseIrsFormVm.DtTax.Rows(0).Item("IsRothIRA"), CheckState.Checked, CheckState.Unchecked)
            txtAmtSEP.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtSEP").ToString)
            txtAmtSIMPLE.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtSIMPLE").ToString)
            txtAmtRothIRA.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtRothIRA").ToString)
            chkIsRMD.Checked = If(BaseIrsFormVm.DtTax.Rows(0).Item("IsRMD"), CheckState.Checked, CheckState.Unchecked)
            ' An empty or DBNull date converts to an empty string and is skipped, which leaves the
            ' box as it was, placeholder included. Any other value goes through CDate, so it must
            ' be parseable in the current culture, and is shown as two-digit month, two-digit day
            ' and four-digit year.
            If Not String.IsNullOrEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("DateRMD").ToString()) Then
                dptDateRMD.Text = CDate(BaseIrsFormVm.DtTax.Rows(0).Item("DateRMD").ToString()).ToString("MM/dd/yyyy")
            End If
            txtAmtRMD.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtRMD").ToString)
            txtAmtPostponed.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtPostponed").ToString)
            txtYearPostponed.Text = BaseIrsFormVm.DtTax.Rows(0).Item("YearPostponed").ToString
            txtCodePostponed.Text = BaseIrsFormVm.DtTax.Rows(0).Item("CodePostponed").ToString.Trim()
            txtAmtRepayments.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtRepayments").ToString)
            txtCodeRepayments.Text = BaseIrsFormVm.DtTax.Rows(0).Item("CodeRepayments").ToString.Trim()
            txtAmtAssetFairMarket.Text = GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0).Item("AmtAssetFairMarket").ToString)
            txtCodeAsset.Text = BaseIrsFormVm.DtTax.Rows(0).Item("CodeAsset").ToString.Trim()
            ' Loaded dates are shown in black, not in the gray that SetNewViewModelByBtn uses for
            ' the placeholder.
            dptDateRMD.ForeColor = Color.Black 'reset color of all outstanding boxes to black
        End If
    End Sub

    ''' <summary>
    ''' AddHandler adds a new subscription on every call, so this must run only once per control
    ''' instance; a second call would fire each handler twice.
    ''' </summary>
    Private Sub SetEventHandlers()
        'Set events handlers
        AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsIRA.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsSEP.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsSIMPLE.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsRothIRA.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsRMD.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler txtAccountNumber.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtIraContributions.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtRollover.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtRothIraConversion.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtRecharacterized.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtFairMarket.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtLifeInsurance.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtSEP.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtSIMPLE.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtRothIRA.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtRMD.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtPostponed.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtYearPostponed.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtCodePostponed.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtRepayments.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtCodeRepayments.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtAssetFairMarket.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtCodeAsset.TextChanged, AddressOf TextBox_TextChanged

        'Add KeyPress event handler for Amount textboxes
        AddHandler txtAmtIraContributions.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtRollover.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtRothIraConversion.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtRecharacterized.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtFairMarket.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtLifeInsurance.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtSEP.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtSIMPLE.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtRothIRA.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtRMD.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtPostponed.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtRepayments.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtAssetFairMarket.KeyPress, AddressOf AmtBox_KeyPress

        'Add Leave event handler for State textboxes 
        AddHandler txtCodePostponed.Leave, AddressOf StateBox_Leave
        AddHandler txtCodeRepayments.Leave, AddressOf StateBox_Leave
        AddHandler txtCodeAsset.Leave, AddressOf StateBox_Leave

        'Add Leave event handler for Amount textboxes
        AddHandler txtAmtIraContributions.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtRollover.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtRothIraConversion.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtRecharacterized.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtFairMarket.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtLifeInsurance.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtSEP.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtSIMPLE.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtRothIRA.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtRMD.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtPostponed.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtRepayments.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtAssetFairMarket.Leave, AddressOf AmtBox_Leave

        ' These four boxes already have CheckBox_CheckedChanged attached above. Handlers run in
        ' the order they were added, so the shared handler sees each change before the exclusivity
        ' rule unticks the other boxes.
        AddHandler chkIsIRA.CheckedChanged, AddressOf CheckBox7_Checked
        AddHandler chkIsSEP.CheckedChanged, AddressOf CheckBox7_Checked
        AddHandler chkIsSIMPLE.CheckedChanged, AddressOf CheckBox7_Checked
        AddHandler chkIsRothIRA.CheckedChanged, AddressOf CheckBox7_Checked
    End Sub

    ''' <summary>
    ''' Rejects any typed character that is not a digit, Backspace or a period by marking the key
    ''' handled, so it never reaches the box. Only key presses pass through here; text set from code
    ''' is not filtered.
    ''' </summary>
    Private Sub AmtBox_KeyPress(ByVal sender As Object,
                                ByVal e As KeyPressEventArgs)
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back AndAlso
           e.KeyChar <> "."c Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Attached only to the three code boxes. When focus leaves one, its text is replaced with the
    ''' upper-case form, whatever was typed.
    ''' </summary>
    Private Sub StateBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim amtbox As TextBox = DirectCast(sender, TextBox)
        Dim str As String = amtbox.Text
        amtbox.Text = UCase(str) 'force the value to upper case
    End Sub

    ''' <summary>
    ''' Clicking any recipient field first records the current row of the relevant grid: _fillNum
    ''' for the not-ready grid when TransId is empty, otherwise _readyFillNum for the ready grid.
    ''' With no current cell, row 0 is used. Those indexes are used after the edit dialog closes to
    ''' put the selection back.
    ''' </summary>
    Private Sub Recipient_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtCompanyName.Click,
        txtRecipientNameSuffix.Click, txtRecipientNameFirst.Click, txtRecipientNameLast.Click,
        txtRecipientNameMiddleInitial.Click, txtRecipientAddressCityStateZip.Click, txtFederalNum.Click
        Dim myParent As DataList
        myParent = TryCast(ParentForm, DataList)
        If (String.IsNullOrEmpty(Vm.TransId)) Then
            'Not ready for efiling
            If myParent.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                _fillNum = 0
            Else
                _fillNum = myParent.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        Else
            ' With no current cell in the ready grid, the first row is used.
            If myParent.dgvRecipFormsReadyForFiling.CurrentCell Is Nothing Then _readyFillNum = 0 Else _readyFillNum = myParent.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If
        ' An empty last name together with an empty city/state/zip is taken to mean no recipient
        ' is loaded, so a new recipient is created instead of editing one.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso
           String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then

            ' Opens the recipient dialog with no recipient object, that is in create mode.
            ' CheckSave is "save" while the dialog is shown.
            Dim dtl As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing,
                                 Filer.EntityTypeEnum.F1099Recipient) With {.CheckSave = "save", .StartPosition = FormStartPosition.CenterScreen}
            If dtl.ShowDialog <> DialogResult.Cancel Then
                TryCast(ParentForm, DataList).CollectingRecipients()        'collect all recipients from each filer
                Me.ResetPayerAndRecipientData()
                ' After a recipient is added, the control is disabled until SetNewViewModelByBtn
                ' enables it again.
                Me.Enabled = False
            End If
            ' Switching CheckSave to "return" and calling SaveData again acts as a check after the
            ' dialog closes. An empty result leads to reloading the recipient lists and loading
            ' the first not-ready recipient into the form.
            dtl.CheckSave = "return"
            If dtl.SaveData().Count = 0 Then
                'Update the filer with the last recipient
                myParent.CollectingRecipients()
                If myParent.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    ' Selecting row 0 means SelectedRows(0) below is that row. Its first cell
                    ' holds the recipient id, and moving CurrentCell to column 1 keeps the grid's
                    ' position in step with the selection.
                    myParent.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True 'Set the first recipient as selected
                    Dim rowId = myParent.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    Vm.RecipientId = CInt(myParent.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value)
                    myParent.dgvRecipFormsNotReadyForFiling.CurrentCell = myParent.dgvRecipFormsNotReadyForFiling(1, 0)
                    Vm.RetrieveRecipientData(rowId, myParent.SelectedFiler.Id)
                    FillData()
                End If
            End If
            ' The dialog is disposed only here, after SaveData has been called on it.
            dtl.Dispose()
        Else
            'They may have made some changes to the recipient: allow it
            Dim myRcpt = New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)
            Dim myDialog = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, myRcpt, Filer.EntityTypeEnum.F1099Recipient)
            myDialog.ShowDialog()
            myDialog.Dispose()
            'display payer details
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)

            'display recipient details 
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
            ' CollectingRecipients refreshes the grids, so the row index saved at the start is
            ' reapplied below. If the grid now has fewer rows, that index may no longer fall
            ' inside it.
            myParent.CollectingRecipients() 'bring back grid back to previous position
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                ' For a form that is ready for filing, the recipient at the saved row is reloaded
                ' and shown again, so the form matches the restored selection.
                myParent.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                myParent.dgvRecipFormsReadyForFiling.CurrentCell = myParent.dgvRecipFormsReadyForFiling(1, _readyFillNum)
                Dim rowId = myParent.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Vm.RecipientId = CInt(myParent.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value)
                Vm.RetrieveRecipientData(rowId, myParent.SelectedFiler.Id)
                FillData()
            Else
                myParent.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
            End If
        End If
    End Sub

    Private Sub Payer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtFilerName.Click, txtFilerAddressLine1.Click,
        txtFilerAddressLine2.Click, txtFilerAddressCityStateZip.Click, txtFilerPhone.Click, txtTaxpayerNo.Click
        ' Builds the payer model by the current parent filer id and opens the payer dialog for it.
        Dim myPayer = New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim myDialog As New Filer(_currMdiHostVm, myPayer, Nothing, Filer.EntityTypeEnum.FFiler)

        ' Each combo is bound to the enum's descriptions as Key/Value pairs: Value is shown and
        ' Key is the selected value. Both bindings are set before GetData runs.
        myDialog.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
        myDialog.cboKindOfPayer.DisplayMember = "Value"
        myDialog.cboKindOfPayer.ValueMember = "Key"

        myDialog.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
        myDialog.cboKindOfEmployer.DisplayMember = "Value"
        myDialog.cboKindOfEmployer.ValueMember = "Key"

        myDialog.GetData()
        myDialog.StartPosition = FormStartPosition.CenterScreen
        ' The dialog result is not checked, so the screen below is refreshed whether or not the
        ' payer was saved.
        myDialog.ShowDialog(Me)
        myDialog.Dispose()

        ' An empty recipient first name means no recipient is on screen, so the control is reset
        ' to a blank form for this payer instead of being reloaded.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) Then
            'there is no recipient: create new

            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Else
            'display payer details
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)

            'display recipient details 
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If
    End Sub

    ''' <summary>
    ''' Resets the control to a blank form for the given payer id. The payer must be retrieved into
    ''' Vm before FillPayerData copies it to the screen. The ByRef argument is only read here.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        'New button clicked 
        Vm.RetrievePayerData(filer)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()
        _payerId = filer
        ' Restores the gray placeholder that dptDateRMD_Click clears when the box is first
        ' clicked.
        dptDateRMD.Text = "MM/DD/YYYY"
        dptDateRMD.ForeColor = Color.Gray
        ' Clearing BChange after the reset keeps the blanked fields from counting as user edits.
        ' Enabling the control undoes the disable done after a recipient is added in
        ' Recipient_Click.
        BChange = False
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Keeps IRA, SEP, SIMPLE and Roth IRA mutually exclusive. Only a box that becomes ticked acts:
    ''' it unticks the other three. Those unticks fire this handler again with Checked False, which
    ''' does nothing, so there is no loop.
    ''' </summary>
    Private Sub CheckBox7_Checked(sender As Object, e As EventArgs)
        Dim chk = DirectCast(sender, CheckBox)
        If chk.Checked Then
            Select Case chk.Name
                Case "chkIsIRA"
                    chkIsSEP.Checked = False
                    chkIsSIMPLE.Checked = False
                    chkIsRothIRA.Checked = False
            End Select
            Select Case chk.Name
                Case "chkIsSEP"
                    chkIsIRA.Checked = False
                    chkIsSIMPLE.Checked = False
                    chkIsRothIRA.Checked = False
            End Select
            Select Case chk.Name
                Case "chkIsSIMPLE"
                    chkIsIRA.Checked = False
                    chkIsSEP.Checked = False
                    chkIsRothIRA.Checked = False
            End Select
            Select Case chk.Name
                Case "chkIsRothIRA"
                    chkIsIRA.Checked = False
                    chkIsSEP.Checked = False
                    chkIsSIMPLE.Checked = False
            End Select
        End If
    End Sub

#End Region

#Region "non-generated form events"

    ''' <summary>
    ''' Runs on both KeyUp and TextChanged. When the last key pressed was not Backspace (key code 8,
    ''' stored by KeyDown) and the box is not empty, a slash is appended once two or four digits are
    ''' present, not counting slashes. For example, two typed digits become those digits plus "/".
    ''' Setting Text raises TextChanged again, but that pass finds a trailing slash and stops.
    ''' </summary>
    Private Sub dptDateRMD_KeyUp(sender As Object, e As EventArgs) Handles dptDateRMD.KeyUp, dptDateRMD.TextChanged
        If _changeCode <> 8 And Not String.IsNullOrEmpty(sender.text) Then
            dptDateRMD.ForeColor = Color.Black
            If Replace(sender.text, "/", "").Length = 2 Or Replace(sender.text, "/", "").Length = 4 Then
                If sender.text.Substring(sender.text.Length - 1) = "/" = False Then
                    sender.Text = sender.Text + "/"
                    ' Moves the caret to the end so typing continues after the inserted slash.
                    sender.SelectionStart = Len(sender.Text)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the key code for dptDateRMD_KeyUp, so deleting with Backspace does not re-add the
    ''' slash just removed.
    ''' </summary>
    Private Sub dptDateRMD_KeyDown(sender As Object, e As KeyEventArgs) Handles dptDateRMD.KeyDown
        _changeCode = e.KeyCode
    End Sub

    ''' <summary>
    ''' The first click on the placeholder text empties the box for typing. Any click switches the
    ''' text to black.
    ''' </summary>
    Private Sub dptDateRMD_Click(sender As Object, e As EventArgs) Handles dptDateRMD.Click
        If (dptDateRMD.Text = "MM/DD/YYYY") Then
            dptDateRMD.Text = ""
            dptDateRMD.ForeColor = Color.Black
        Else
            dptDateRMD.ForeColor = Color.Black
        End If
    End Sub


#End Region


End Class
