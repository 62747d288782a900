' Adds keyboard and mouse behaviour to the 1095-B form's date-of-birth boxes, loads a recipient's
' tax record into the control, and opens the payer and recipient edit dialogs when their fields
' are clicked. The KeyDown handler saves the last key code in _changeCode, and the KeyUp handler
' reads it to decide whether to insert date slashes. SetViewModel must run before the form is
' used: it fills the view model, redraws the fields, clears BChange and enables the control. After
' either edit dialog closes, the click handlers reload data from the view model and refresh the
' parent DataList grids.
Imports Microsoft.VisualBasic.FileIO
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1095Buc
    Inherits UserControl

    Private Sub dtpOrigination_KeyUp(sender As Object, e As EventArgs) Handles txtRecipientDob.KeyUp, DtpL17_Dob.KeyUp,
                                                                               DtpL18_Dob.KeyUp, DtpL19_Dob.KeyUp, DtpL20_Dob.KeyUp, DtpL21_Dob.KeyUp, DtpL22_Dob.KeyUp,
        DtpL23_Dob.KeyUp, DtpL24_Dob.KeyUp, DtpL25_Dob.KeyUp, DtpL26_Dob.KeyUp, DtpL27_Dob.KeyUp, DtpL28_Dob.KeyUp,
        DtpL29_Dob.KeyUp, DtpL30_Dob.KeyUp, DtpL31_Dob.KeyUp, DtpL32_Dob.KeyUp, DtpL33_Dob.KeyUp, DtpL34_Dob.KeyUp
        'Mar/03/2016: Adding code to change the date to a slash for all dates fields.
        If Not (_changeCode = Keys.Back Or String.IsNullOrEmpty(sender.text)) Then
            CType(sender, TextBox).ForeColor = Color.Black
            ' Slashes are stripped before counting, so the slash goes in after the month and after
            ' the day: typing 1,2 gives "12/", and then 3,1 gives "12/31/".
            If Replace(sender.text, "/", "").Length = 2 Or Replace(sender.text, "/", "").Length = 4 Then
                ' A second KeyUp, such as releasing Shift, on "12/" still counts 2 digits, so this
                ' check stops a double slash.
                If sender.text.Substring(sender.text.Length - 1) = "/" = False Then
                    sender.Text += "/"
                    ' Moves the caret to the end, so the next digit lands after the new slash.
                    sender.SelectionStart = Len(sender.Text)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Also handles txtEmployerEin, so _changeCode holds the last key pressed in that box as well.
    ''' </summary>
    Private Sub dtpOrigination_KeyDown(sender As Object, e As KeyEventArgs) Handles txtRecipientDob.KeyDown,
        DtpL17_Dob.KeyDown, DtpL18_Dob.KeyDown, DtpL19_Dob.KeyDown, DtpL20_Dob.KeyDown, DtpL21_Dob.KeyDown, DtpL22_Dob.KeyDown,
        DtpL23_Dob.KeyDown, DtpL24_Dob.KeyDown, DtpL25_Dob.KeyDown, DtpL26_Dob.KeyDown, DtpL27_Dob.KeyDown, DtpL28_Dob.KeyDown,
        DtpL29_Dob.KeyDown, DtpL30_Dob.KeyDown, DtpL31_Dob.KeyDown, DtpL32_Dob.KeyDown, DtpL33_Dob.KeyDown, DtpL34_Dob.KeyDown,
        txtEmployerEin.KeyDown

        _changeCode = e.KeyCode
    End Sub

    Private Sub dtpOrigination_Click(sender As Object, e As EventArgs) Handles txtRecipientDob.Click, DtpL17_Dob.Click,
        DtpL18_Dob.Click, DtpL19_Dob.Click, DtpL20_Dob.Click, DtpL21_Dob.Click, DtpL22_Dob.Click,
        DtpL23_Dob.Click, DtpL24_Dob.Click, DtpL25_Dob.Click, DtpL26_Dob.Click, DtpL27_Dob.Click, DtpL28_Dob.Click,
        DtpL29_Dob.Click, DtpL30_Dob.Click, DtpL31_Dob.Click, DtpL32_Dob.Click, DtpL33_Dob.Click, DtpL34_Dob.Click
        'Mar/03/2016: Adding code to get rid of the predefined date and instead put in the cursor in the correct position.
        Dim txt = CType(sender, TextBox)

        ' A click on the MM/DD/YYYY placeholder clears it so the user types into an empty box, and
        ' either way the text turns black.
        If txt.Text = "MM/DD/YYYY" Then
            txt.Text = ""
            txt.ForeColor = Color.Black
        Else
            txt.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Loads payer data before the recipient's tax data and fills both sets of fields. The ByRef
    ''' arguments are only read.
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)

        Vm.RetrievePayerData(filer)
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ' Clears the old tax fields before FillData so nothing from the previous recipient is
        ' left.
        ResetTaxData()
        FillData()
        _payerId = filer

        ResetL17L34Date()
        FillTaxData()

        ' Cleared only after every fill step, so the form starts out with no unsaved changes.
        BChange = False
        Enabled = True
    End Sub

    Private Sub lbInstruction_Click(sender As Object, e As EventArgs) Handles lblInstruction.Click
        ' The instruction file path is built from the application folder, Vm.strFolder and
        ' Vm.F1095bInstruction.
        LanraNix.TaxSoftware.ViewModel.WebApiCall.OpenSite(My.Application.Info.DirectoryPath + "\" + Vm.strFolder +
                                                     "\" + Vm.F1095bInstruction)
        Cursor = Cursors.Default
    End Sub

    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtRecipientNameSuffix.Click,
        txtRecipientNameFirst.Click, txtRecipientNameMiddleInitial.Click, txtRecipientNameLast.Click,
        txtTaxpayerNo.Click, txtRecipientAddressLine1.Click, txtRecipientAddressLine2.Click, txtRecipientAddressCity.Click,
        txtRecipientAddressZip.Click, txtRecipientAddressState.Click

        ' Saves the selected row of the grid that matches the state (not-ready when TransId is
        ' empty, ready when it is not) so it can be selected again after the grids are rebuilt,
        ' using 0 when no cell is current.
        Dim parentList = TryCast(ParentForm, DataList)

        If String.IsNullOrEmpty(Vm.TransId) Then
            If parentList.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                _fillNum = 0
            Else
                _fillNum = parentList.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        Else
            If parentList.dgvRecipFormsReadyForFiling.CurrentCell Is Nothing Then _readyFillNum = 0 Else _readyFillNum = parentList.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If

        ' With both first name and city empty, there is no recipient yet, so a new-recipient
        ' dialog opens in save mode.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCity.Text) Then
            Dim filerForm As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.Recipient) With {
                .CheckSave = "save",
                .StartPosition = FormStartPosition.CenterScreen
            }

            ' Unless the user cancels, the recipient lists are rebuilt and this control is cleared
            ' and disabled.
            If filerForm.ShowDialog() <> DialogResult.Cancel Then
                TryCast(ParentForm, DataList).CollectingRecipients()

                ResetPayerAndRecipientData()
                Enabled = False
            End If
            filerForm.CheckSave = "return"

            Dim saveCount As Integer = filerForm.SaveData().Count
            filerForm.Dispose()
            ' For an Integer, Nothing compares as 0, so this branch runs when SaveData returns an
            ' empty collection; it then selects and loads the first not-ready row.
            If saveCount = Nothing Then
                With parentList
                    .CollectingRecipients()

                    If .dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                        .dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True

                        Dim recipientId = .dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                        Vm.RecipientId = .dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value

                        ' Sets the current cell to column 1 of row 0 so the grid's focus matches
                        ' the selected row.
                        .dgvRecipFormsNotReadyForFiling.CurrentCell = .dgvRecipFormsNotReadyForFiling(1, 0)
                        Vm.RetrieveRecipientData(recipientId, .SelectedFiler.Id)
                        FillData()
                    End If

                End With
            End If

        Else
            ' Otherwise the existing recipient is edited in a dialog, and payer and recipient data
            ' are reloaded afterwards because either may have changed.
            Dim recipientVm = New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)
            Dim filerForm = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, recipientVm, Filer.EntityTypeEnum.FacaRecipient)
            filerForm.ShowDialog()
            filerForm.Dispose()
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
            ' Rebuilding the grids loses the selection, so the row index saved at the start is
            ' selected again below.
            parentList.CollectingRecipients()


            If Not String.IsNullOrEmpty(Vm.TransId) Then
                parentList.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True

                parentList.dgvRecipFormsReadyForFiling.CurrentCell = parentList.dgvRecipFormsReadyForFiling(1,
                                                                                                        _readyFillNum)

                Dim recipientId = parentList.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Vm.RecipientId = parentList.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value

                Vm.RetrieveRecipientData(recipientId, parentList.SelectedFiler.Id)
                FillData()

            Else
                parentList.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
            End If

        End If

    End Sub

    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtFederalNum.Click, txtFilerName.Click,
        txtFilerAddressLine1.Click, txtFilerAddressLine2.Click, txtFilerCity.Click, txtFilerPhone.Click,
        txtFilerAddressZip.Click, txtFilerAddressState.Click
        ' The payer dialog is built from the recipient's parent filer id.
        Dim payerVm = New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)

        Dim payer As New Filer(_currMdiHostVm, payerVm, Nothing, Filer.EntityTypeEnum.FacaFiler)

        ' Both combo boxes get their enum description lists, with Key as the value and Value as
        ' the text, before GetData runs.
        payer.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)
        payer.cboKindOfPayer.DisplayMember = "Value"
        payer.cboKindOfPayer.ValueMember = "Key"


        payer.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)
        payer.cboKindOfEmployer.DisplayMember = "Value"
        payer.cboKindOfEmployer.ValueMember = "Key"


        payer.GetData()
        ' Hides the state id, kind and type controls and moves the contact fields up into the
        ' freed space, then shrinks the dialog to match.
        payer.lbStateId.Visible = False
        payer.btStateId.Visible = False
        payer.lbKind.Visible = False
        payer.cboKindOfEmployer.Visible = False
        payer.lbType.Visible = False
        payer.cboKindOfPayer.Visible = False
        payer.lbContactName.Location = New Point(21, 8)
        payer.txtContactName.Location = New Point(120, 8)
        payer.lbContactEmail.Location = New Point(34, 27)
        payer.txtContactEmail.Location = New Point(120, 27)

        payer.Size = New Size(435, 405)
        payer.StartPosition = FormStartPosition.CenterScreen
        payer.ShowDialog(Me)
        payer.Dispose()


        ' Reloads only if a recipient is already shown, because an empty form has nothing to
        ' refresh.
        If Not String.IsNullOrEmpty(txtRecipientNameFirst.Text) Then
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If
    End Sub


    ''' <summary>
    ''' Marks the form as having unsaved edits, the same as the text and combo handlers.
    ''' </summary>
    Private Sub CheckBox_CheckedChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    Private Sub ComboBox_SelectedValueChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub


End Class
