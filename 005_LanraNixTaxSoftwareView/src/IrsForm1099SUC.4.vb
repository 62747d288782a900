' Handles clicks on the payer and recipient fields of this user control by opening a Filer dialog,
' then reloads data through Vm, refills the fields and refreshes the recipient grids on the parent
' DataList. Recipient clicks first save the current row of the "not ready" or "ready" grid, chosen
' by whether Vm.TransId is empty, so that row can be selected again after the dialog closes. Payer
' clicks end in one of two ways: a blank recipient resets the form for a new entry, and a filled
' one reloads both payer and recipient. The closing-date box works as a hand-made mask: a gray
' "MM/DD/YYYY" placeholder is cleared on click or focus, KeyDown records the last key, and
' TextChanged inserts the slashes.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1099Suc
    Inherits UserControl

#Region "Private Attributes"
#End Region

#Region "Public Attributes"

#End Region

#Region "Main View Models"

#End Region

    ''' <summary>
    ''' Attaches shared handlers at runtime, adding to any bound through Handles clauses. AddHandler
    ''' does not check for duplicates, so each extra call makes every one of these handlers run once
    ''' more per event.
    ''' </summary>
    Private Sub SetEventHandlers()
        AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsServices.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsForeigner.CheckedChanged, AddressOf CheckBox_CheckedChanged

        AddHandler txtAccountNumber.TextChanged, AddressOf TextBox_TextChanged
        ' dtpClosingDate.TextChanged also reaches dtpClosingDate_KeyUp through its Handles clause,
        ' so both handlers run on each change of the date text.
        AddHandler dtpClosingDate.TextChanged, AddressOf TextBox_TextChanged

        AddHandler txtAmtGrossProceeds.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtDescription1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtDescription2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtDescription3.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtRealEstateTax.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtRealEstateTax.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtGrossProceeds.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtGrossProceeds.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtRealEstateTax.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler dtpClosingDate.KeyPress, AddressOf DateBox_KeyPress

    End Sub

    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtCompanyName.Click, txtRecipientNameSuffix.Click, txtRecipientNameFirst.Click, txtRecipientNameLast.Click, txtRecipientNameMiddleInitial.Click, txtRecipientAddressCityStateZip.Click, txtRecipientAddressLine1.Click, txtRecipientAddressLine2.Click, txtFederalNum.Click

        ' The parent form is used as a DataList, whose two grids list the recipients whose forms
        ' are not ready and ready for filing.
        Dim gInitialStartup As DataList = TryCast(ParentForm, DataList)
        ' An empty TransId selects the not-ready grid and stores its row in _fillNum. Otherwise
        ' the ready grid's row goes to _readyFillNum. With no current cell the index is 0.
        If String.IsNullOrEmpty(Vm.TransId) Then
            If gInitialStartup.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then _fillNum = 0 Else _fillNum = gInitialStartup.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
        Else
            If gInitialStartup.dgvRecipFormsReadyForFiling.CurrentCell Is Nothing Then _readyFillNum = 0 Else _readyFillNum = gInitialStartup.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If
        ' An empty last name together with an empty city/state/zip counts as no recipient loaded.
        ' The dialog then opens in add mode with no recipient view model and CheckSave set to
        ' "save".
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            Dim rec = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient) With {.CheckSave = "save", .StartPosition = FormStartPosition.CenterParent}
            ' Any result other than Cancel refreshes the recipient grids, clears the payer and
            ' recipient fields and disables the control until something is loaded again.
            If rec.ShowDialog() <> DialogResult.Cancel Then
                TryCast(ParentForm, DataList).CollectingRecipients()

                ResetPayerAndRecipientData()
                Enabled = False
            End If
            ' The count returned by SaveData with CheckSave "return" decides the next step. Zero
            ' reloads the grids and, if the not-ready grid has rows, selects row 0 and makes
            ' column 1 current. It then loads that recipient, using the id in cell 0 and the
            ' selected filer, and refills the form.
            rec.CheckSave = "return"
            Dim saveCount As Integer = rec.SaveData().Count
            rec.Dispose()
            If saveCount = 0 Then
                gInitialStartup.CollectingRecipients()
                If gInitialStartup.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    gInitialStartup.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
                    Dim recipientId = gInitialStartup.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    Vm.RecipientId = gInitialStartup.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    gInitialStartup.dgvRecipFormsNotReadyForFiling.CurrentCell = gInitialStartup.dgvRecipFormsNotReadyForFiling.Item(1, 0)
                    Vm.RetrieveRecipientData(recipientId, gInitialStartup.SelectedFiler.Id)
                    FillData()
                    Exit Sub
                End If
            End If
        Else
            ' Edit mode opens the dialog on the recipient identified by Vm.RecipientId.
            Dim oRecipientVm = New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)
            Dim rec = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, oRecipientVm, Filer.EntityTypeEnum.F1099Recipient)
            rec.ShowDialog()
            rec.Dispose()

            ' Whatever the dialog result, payer and recipient are reloaded from the current view
            ' model ids before the grids are refreshed.
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
            gInitialStartup.CollectingRecipients()

            If Not String.IsNullOrEmpty(Vm.TransId) Then
                ' Reuses the index saved before the dialog opened, so the refreshed ready grid
                ' must still have a row at _readyFillNum.
                gInitialStartup.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                gInitialStartup.dgvRecipFormsReadyForFiling.CurrentCell = gInitialStartup.dgvRecipFormsReadyForFiling.Item(1, _readyFillNum)

                'Set Recipient Id For selected Recipient (Old Data)
                Dim recipientId = gInitialStartup.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                ' Cell 0 of the selected row holds the recipient id. The ready grid's recipient is
                ' loaded again so the form matches the selected row.
                Vm.RecipientId = gInitialStartup.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Vm.RetrieveRecipientData(recipientId, gInitialStartup.SelectedFiler.Id)
                FillData()
                Exit Sub
            Else
                ' On the not-ready path only the saved row is selected again. The data was already
                ' reloaded above.
                gInitialStartup.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
            End If

        End If

    End Sub
    ''' <summary>
    ''' to set the Payer Data and clear Recipient Data on clicking 'Add New Payer'
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtTaxpayerNo.Click,
                                txtFilerName.Click, txtFilerAddressLine1.Click, txtFilerAddressLine2.Click,
                                txtFilerAddressCityStateZip.Click, txtFilerPhone.Click

        ' Opens the Filer dialog in filer mode on the current recipient's parent filer, so edits
        ' there change that same filer.
        Dim prevFilerVm As FilerVm = Nothing
        Dim prevFilerId As Integer

        'Set Filer Id from Current Recipient's Parent Filer in order to update same Filer in Filer UC
        prevFilerId = Vm.CurrRecipientVm.ParentFilerVm.Id
        prevFilerVm = New FilerVm(_currMdiHostVm, prevFilerId, String.Empty)

        Dim filr = New Filer(_currMdiHostVm, prevFilerVm, Nothing, Filer.EntityTypeEnum.FFiler)
        'set datasource first to avoid extra scroll

        filr.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
        ' Both combo boxes are bound to key/value lists built from the enums. Key is the stored
        ' value and Value is the displayed description.
        filr.cboKindOfPayer.DisplayMember = "Value"
        filr.cboKindOfPayer.ValueMember = "Key"
        filr.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
        filr.cboKindOfEmployer.DisplayMember = "Value"
        filr.cboKindOfEmployer.ValueMember = "Key"
        filr.GetData()
        filr.StartPosition = FormStartPosition.CenterParent
        filr.ShowDialog(Me)
        filr.Dispose()
        ' With neither a first name nor a company name there is no recipient to keep, so the form
        ' is reset for a new entry under this filer. Otherwise payer and recipient are both
        ' reloaded.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Exit Sub
        Else
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If

    End Sub

    ''' <summary>
    ''' Prepares the form for a new recipient under the given filer. It loads and shows the payer,
    ''' clears recipient and tax fields, records _payerId and restores the gray date placeholder.
    ''' The placeholder text must match the literal tested by the date box's Click and Enter
    ''' handlers.
    ''' </summary>
    Sub SetNewViewModelByBtn(ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()
        _payerId = filer
        dtpClosingDate.Text = "MM/DD/YYYY"
        dtpClosingDate.ForeColor = Color.Gray
        BChange = False
        Enabled = True
    End Sub

    ''' <summary>
    ''' Copies the first row of BaseIrsFormVm.DtFiler into the parent filer view model and the payer
    ''' text boxes, creating missing view models first. An empty table leaves everything unchanged.
    ''' </summary>
    Private Sub FillPayerData()
        If Vm.CurrRecipientVm Is Nothing Then Vm.CurrRecipientVm = New RecipientVm()
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then _
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
            ' TaxId is read from the table encrypted and decrypted before display.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString
            txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined with a space, so an empty EntityName2 leaves a
            ' trailing space.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString
            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString
            ' UCase lets "us" match as well. City "Springfield", state "IL" and postal "62701"
            ' give "Springfield, IL 62701". A non-US code separates every part with ", " and
            ' appends the name from GetCountryName.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                Dim CntryName As String = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode)
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & ", " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode & CntryName
            Else
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & " " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            End If
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString
            ' CInt fails with an exception if filerId is not numeric text.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString)
        End If
    End Sub

    ''' <summary>
    ''' Clears only the recipient fields. Payer fields and tax amounts stay as they are.
    ''' </summary>
    Private Sub ResetOnlyRecipientData()

        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtCompanyName.Text = String.Empty
        txtFederalNum.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Runs on TextChanged despite its name. It stops when the last key pressed was Backspace (key
    ''' code 8) or the box is empty, so deleting never re-adds a slash.
    ''' </summary>
    Private Sub dtpClosingDate_KeyUp(sender As Object, e As EventArgs) Handles dtpClosingDate.TextChanged

        ' Check for Backspace key press
        If _changeCode = 8 Or String.IsNullOrEmpty(sender.text) Then Exit Sub

        dtpClosingDate.ForeColor = Color.Black

        'check if 2 digits entered (month) and append / to month
        If Replace(sender.text, "/", "").Length = 2 Or Replace(sender.text, "/", "").Length = 4 Then
            If sender.text.Substring(sender.text.Length - 1) = "/" = False Then
                sender.Text = sender.Text & "/"
                ' Moves the caret past the added slash so typing continues at the end.
                sender.SelectionStart = Len(sender.Text)
            End If
        End If

    End Sub

    ''' <summary>
    ''' KeyDown fires before the TextChanged that a keystroke causes, so _changeCode holds the key
    ''' behind that change.
    ''' </summary>
    Private Sub dtpClosingDate_KeyDown(sender As Object, e As KeyEventArgs) Handles dtpClosingDate.KeyDown
        'to check for backspace key setting changeCode and return to call of textChangeEvent if back space pressed
        _changeCode = e.KeyCode
    End Sub

    ''' <summary>
    ''' Clears the placeholder only when it is still showing. Any other text is kept and turned
    ''' black.
    ''' </summary>
    Private Sub dtpClosingDate_Click(sender As Object, e As EventArgs) Handles dtpClosingDate.Click

        If dtpClosingDate.Text = "MM/DD/YYYY" Then
            dtpClosingDate.Text = ""
            dtpClosingDate.ForeColor = Color.Black
        Else
            dtpClosingDate.ForeColor = Color.Black
        End If

    End Sub

    ''' <summary>
    ''' Checking Void is undone when CanDelete refuses. Setting Unchecked raises this event again,
    ''' but with Checked false it does nothing.
    ''' </summary>
    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged

        If chkIsVoid.Checked Then
            If Not CanDelete() Then
                chkIsVoid.CheckState = CheckState.Unchecked
                Exit Sub
            End If
        End If

    End Sub

    Private Sub txtFederalNum_TextChanged(sender As Object, e As EventArgs) Handles txtFederalNum.TextChanged

    End Sub

    ''' <summary>
    ''' Click runs after the check state has toggled, so Checked is the new state. Checking clears
    ''' the tax data for a correction and shows a message. Unchecking restores the saved tax data
    ''' when a transaction exists.
    ''' </summary>
    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
        If chkIsCorrected.Checked Then
            ResetTaxDataForCorrection()
            Dim correctMsg As CorrectMessage = New CorrectMessage
            correctMsg.ShowDialog(Me)
            correctMsg.Dispose()
        Else
            If Not String.IsNullOrEmpty(Vm.TransId) Then FillTaxData()
            chkIsCorrected.CheckState = CheckState.Unchecked
        End If
    End Sub

    ''' <summary>
    ''' Trims surrounding spaces from a non-empty account number when the box loses focus.
    ''' </summary>
    Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
        If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then
            txtAccountNumber.Text = txtAccountNumber.Text.Trim
        End If
    End Sub

    ''' <summary>
    ''' Handles keyboard focus the same way as a click, so tabbing into the box also clears the
    ''' placeholder.
    ''' </summary>
    Private Sub dtpClosingDate_Enter(sender As Object, e As EventArgs) Handles dtpClosingDate.Enter

        If dtpClosingDate.Text = "MM/DD/YYYY" Then
            dtpClosingDate.Text = ""
            dtpClosingDate.ForeColor = Color.Black
        Else
            dtpClosingDate.ForeColor = Color.Black
        End If

    End Sub

End Class
