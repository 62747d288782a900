' Event handlers for a user control that edits one 1099-B record, hosted on a DataList form that
' shows recipient grids for forms ready and not ready for filing. Clicking a recipient or payer
' field opens a Filer dialog. After it closes, the handlers reload payer and recipient data into
' Vm and repaint the fields with FillData. For recipients they also rebuild the parent grids and
' reselect a row. _fillNum and _readyFillNum carry a grid row from the start of Recipient_Click to
' its end, and _payerId, stored by SetNewViewModelByBtn, keys the state ID lookups made when the
' state fields lose focus.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1099Buc
    Inherits System.Windows.Forms.UserControl

    Private Sub Recipient_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtRecipientNameFirst.Click, txtRecipientNameMiddleInitial.Click, txtRecipientNameLast.Click, txtRecipientNameSuffix.Click,
        txtTaxpayerNo.Click, txtCompanyName.Click, txtRecipientAddressLine1.Click, txtRecipientAddressLine2.Click, txtRecipientAddressCityStateZip.Click

        ' The parent form must be a DataList, because its grids are read directly through f below.
        Dim f = TryCast(Me.ParentForm, DataList)

        ' An empty TransId means the form is in the not-ready grid, so that grid's row is
        ' remembered. Otherwise the ready grid's row is remembered. With no current cell, row 0
        ' is used.
        If String.IsNullOrEmpty(Vm.TransId) Then
            If (f.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing) Then
                _fillNum = 0
            Else
                _fillNum = f.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        Else
            If f.dgvRecipFormsReadyForFiling.CurrentCell Is Nothing Then _readyFillNum = 0 Else _readyFillNum = f.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
        End If

        ' A blank last name together with a blank city line is taken to mean no recipient is
        ' loaded, so a new recipient is created instead of an existing one being edited.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            ' Passing Nothing as the recipient opens the dialog for a new recipient, and CheckSave
            ' is "save" for this showing.
            Dim frm As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient) With {.CheckSave = "save", .StartPosition = FormStartPosition.CenterParent}

            ' Any result other than Cancel refreshes the grids, clears payer and recipient fields
            ' and disables the control until SetNewViewModelByBtn enables it again.
            If (frm.ShowDialog() <> DialogResult.Cancel) Then
                TryCast(Me.ParentForm, DataList).CollectingRecipients()
                ResetPayerAndRecipientData()
                Me.Enabled = False
            End If

            ' SaveData runs after the dialog has closed, whatever its result, with CheckSave
            ' switched to "return". The number of items it returns decides whether the new
            ' recipient is loaded.
            frm.CheckSave = "return"
            Dim countErr = frm.SaveData().Count
            frm.Dispose()
            If countErr = 0 Then
                f.CollectingRecipients()
                ' With no errors, the first row of the not-ready grid is selected, and its first
                ' cell supplies the recipient id that is loaded and shown.
                If f.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    f.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
                    Dim recipientId = f.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    Vm.RecipientId = f.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    ' CurrentCell is moved to column 1 of row 0 so the grid's current row matches
                    ' the selected row.
                    f.dgvRecipFormsNotReadyForFiling.CurrentCell = f.dgvRecipFormsNotReadyForFiling(1, 0)

                    Vm.RetrieveRecipientData(recipientId, f.SelectedFiler.Id)
                    FillData()


                End If
            End If

            Exit Sub
        End If


        ' An existing recipient is edited by handing the dialog a RecipientVm built for
        ' Vm.RecipientId.
        Dim r As New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)
        Dim fm As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, r, Filer.EntityTypeEnum.F1099Recipient)

        fm.ShowDialog()
        fm.Dispose()

        ' The dialog may have changed payer or recipient, so both are read again before FillData
        ' repaints the fields.
        Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)

        FillData()

        Dim s As DataList = TryCast(ParentForm, DataList)

        ' CollectingRecipients rebuilds the grids. The ready grid's row index saved at the top of
        ' the handler must still exist afterwards, or indexing Rows fails.
        s.CollectingRecipients()
        ' A form with a TransId returns to its saved row in the ready grid and reloads the
        ' recipient found in that row's first cell.
        If Not String.IsNullOrEmpty(Vm.TransId) Then
            s.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
            s.dgvRecipFormsReadyForFiling.CurrentCell = s.dgvRecipFormsReadyForFiling(1, _readyFillNum)
            Dim recipientId = s.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
            Vm.RecipientId = s.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
            Vm.RetrieveRecipientData(recipientId, s.SelectedFiler.Id)

            FillData()
        Else
            ' The saved not-ready row is reselected only if it still exists after the rebuild. For
            ' example, with _fillNum 3 and two rows, nothing is selected.
            If _fillNum < s.dgvRecipFormsNotReadyForFiling.Rows.Count Then
                s.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
            End If
        End If
    End Sub


    Private Sub Payer_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtFilerName.Click, txtFederalNum.Click, txtFilerAddressLine1.Click, txtFilerAddressLine2.Click, txtFilerAddressCityStateZip.Click, txtFilerPhone.Click

        ' The payer is edited through a new FilerVm built from the current recipient's parent
        ' filer id.
        Dim f As New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)

        Dim frm = New Filer(_currMdiHostVm, f, Nothing, Filer.EntityTypeEnum.FFiler)

        ''set the data source
        frm.cboKindOfPayer.DataSource = Utilities.EnumUtil.GetListEnumDescriptions(Of Enums.KindOfPayerEnum)()
        ' Each enum list is bound as Key/Value pairs, so the description is displayed and the key
        ' is the value.
        frm.cboKindOfPayer.DisplayMember = "Value"
        frm.cboKindOfPayer.ValueMember = "Key"

        frm.cboKindOfEmployer.DataSource = Utilities.EnumUtil.GetListEnumDescriptions(Of Enums.KindOfEmployerEnum)()
        frm.cboKindOfEmployer.DisplayMember = "Value"
        frm.cboKindOfEmployer.ValueMember = "Key"
        frm.GetData()

        frm.StartPosition = FormStartPosition.CenterParent

        ''show
        frm.ShowDialog(Me)
        frm.Dispose()


        ' With both first name and company blank, no recipient is on screen, so the view is reset
        ' for a new entry under this payer instead of reloading a recipient.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Exit Sub
        End If

        Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)

        FillData()

    End Sub
    ''' <summary>
    ''' Prepares the control for a new record under the given payer: payer fields are filled,
    ''' recipient and tax fields are cleared, and dates get placeholders. filer is passed ByRef but
    ''' only read.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)

        Vm.RetrievePayerData(filer)

        ' Fill the view with the view model's data.
        FillPayerData()

        ResetOnlyRecipientData()
        ResetTaxData()
        ' _payerId is the key the state field Leave handlers use for their StateCodeVm lookups.
        _payerId = filer
        txtDateSold.Text = "MM/DD/YYYY"
        ' The colour is set after the text because assigning Text raises TextChanged, whose
        ' handler turns the text black.
        txtDateSold.ForeColor = Color.Gray
        txtDateAcquired.Text = "MM/DD/YYYY"
        txtDateAcquired.ForeColor = Color.Gray

        BChange = False
        ''Enable Screen
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Copies row 0 of the shared BaseIrsFormVm.DtFiler table into the current recipient's parent
    ''' FilerVm and the payer boxes, creating missing recipient, filer and phone objects. An empty
    ''' table leaves everything unchanged.
    ''' </summary>
    Private Sub FillPayerData()

        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm

        End If


        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then



            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then

                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            End If


            ''Fill Data to Filer from GetData
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0).Item("TaxId").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0).Item("EntityName2").ToString
            ' The tax id is kept decrypted in the view model and shown as plain text.
            txtFederalNum.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are joined by a space, so an empty EntityName2 leaves a trailing
            ' space.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2


            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1

            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2

            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0).Item("AddressPostalCode").ToString()

            ' UCase makes the check ignore case, and any other code, including an empty one, takes
            ' the foreign layout. For example, "City", "ST" and "12345" give "City, ST, 12345, "
            ' followed by the country name, while US gives "City, ST 12345".
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                Dim countryName = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode)
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & ", " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode & countryName

            Else
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & " " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            End If

            ' A missing PhoneNumberVm is created first. Both branches store the same Phone column.
            If Not Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0).Item("Phone").ToString()
            Else
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
                Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0).Item("Phone").ToString()
            End If
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number


            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0).Item("CompContactName").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.Id = BaseIrsFormVm.DtFiler.Rows(0).Item("filerId").ToString()


        End If

    End Sub
#Region "Non UI"

    ''' <summary>
    ''' Clears only the recipient boxes, leaving payer and tax fields as they are.
    ''' </summary>
    Private Sub ResetOnlyRecipientData()
        txtRecipientNameFirst.Text = String.Empty
        txtRecipientNameMiddleInitial.Text = String.Empty
        txtRecipientNameLast.Text = String.Empty
        txtRecipientNameSuffix.Text = String.Empty
        txtTaxpayerNo.Text = String.Empty
        txtRecipientAddressLine1.Text = String.Empty
        txtRecipientAddressLine2.Text = String.Empty
        txtRecipientAddressCityStateZip.Text = String.Empty
        txtCompanyName.Text = String.Empty
    End Sub
#End Region
    ''' <summary>
    ''' Inserts slashes while a date is typed, counting characters with slashes removed. "12"
    ''' becomes "12/", and "12/05" becomes "12/05/", with the caret moved to the end. The
    ''' TextChanged raised by the insert adds nothing, because the text then ends in "/".
    ''' </summary>
    Private Sub txtDateSold_KeyUp(sender As Object, e As EventArgs) Handles txtDateSold.TextChanged, txtDateSold.KeyUp

        ' Key code 8 is Backspace, stored by the KeyDown handler. Skipping it lets a slash be
        ' deleted without being put back at once. sender is used late-bound.
        If _changeCode = 8 Or String.IsNullOrEmpty(sender.text) Then
            Exit Sub
        End If

        sender.ForeColor = Color.Black

        If (Replace(sender.text, "/", "").Length = 2 Or Replace(sender.text, "/", "").Length = 4) AndAlso
            (sender.text.Substring(sender.text.Length - 1) = "/") = False Then
            sender.Text += "/"
            sender.SelectionStart = Len(sender.Text)
        End If
    End Sub

    Private Sub txtDateSold_KeyDown(sender As Object, e As KeyEventArgs) Handles txtDateSold.KeyDown
        ' Only the last key pressed is kept, and it stays set for later TextChanged events raised
        ' by code.
        _changeCode = e.KeyCode
    End Sub

    Private Sub txtDateSold_Click(sender As Object, e As EventArgs) Handles txtDateSold.Click
        ' Clicking the placeholder clears it so typing starts in an empty box.
        If sender.text = "MM/DD/YYYY" Then
            sender.text = ""
            sender.ForeColor = Color.Black
        Else
            txtDateSold.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Only checking the box is acted on. Unchecking does nothing here.
    ''' </summary>
    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        If Me.chkIsVoid.Checked = True Then
            If Not CanDelete() Then
                ' Unchecking raises CheckedChanged again, but Checked is then False, so nothing
                ' more runs. CanDelete itself deletes when it allows it.
                Me.chkIsVoid.CheckState = CheckState.Unchecked
                Exit Sub
            End If

        End If
    End Sub

    Private Sub txtState2_Enter(sender As Object, e As EventArgs) Handles txtState2.Enter
        ' Entering the second state while the first state and its ID are both filled shows the
        ' view model's message. Focus still moves into the field.
        If txtState1.Text.Trim <> "" AndAlso txtStateIdNo1.Text.Trim <> "" Then
            MsgBox(Vm.SecondStateDataMessage, MsgBoxStyle.Critical, "1099-B")
        End If
    End Sub

    Private Sub txtState1_Leave(sender As Object, e As EventArgs) Handles txtState1.Leave

        'validate state and fill stateID into txtStateIdNo1
        If txtState1.Text.Trim = "" Then
            txtStateIdNo1.Text = String.Empty
            Exit Sub
        End If

        Dim s As New StateCodeVm
        ' With no ID stored for this state and payer, both boxes are cleared and the StateId
        ' dialog opens for the payer so an entry can be created.
        If s.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count = 0 Then
            MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "State ID List")
            txtState1.Text = ""
            txtStateIdNo1.Text = ""
            '' call state id form
            Dim f As New StateId(_payerId, txtFederalNum.Text)
            f.ShowDialog(Me)
            f.Dispose()

        End If


        ' The lookup runs again on whatever txtState1 now holds. The stored ID fills the box only
        ' when it is blank, so a typed ID is kept.
        If s.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count > 0 Then
            If txtStateIdNo1.Text.Trim = "" Then
                txtStateIdNo1.Text = s.GetStateByStateCode(txtState1.Text, _payerId).Rows(0)("StateID").ToString.Trim
            End If
        End If

    End Sub
    ''' <summary>
    ''' Only warns when a typed ID differs from the stored one; the text stays as typed. Both sides
    ''' of And are evaluated, so the second lookup also runs for a blank ID.
    ''' </summary>
    Private Sub txtStateIdNo1_Leave(sender As Object, e As EventArgs) Handles txtStateIdNo1.Leave

        Dim s As New StateCodeVm
        'validate state and state ID 
        If s.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count > 0 Then
            If txtStateIdNo1.Text.Trim <> "" And txtStateIdNo1.Text.Trim <> s.GetStateByStateCode(txtState1.Text, _payerId).Rows(0)("StateID").ToString.Trim Then
                MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")


            End If

        End If
    End Sub

    ''' <summary>
    ''' Same steps as txtState1_Leave, applied to the second state pair.
    ''' </summary>
    Private Sub txtState2_Leave(sender As Object, e As EventArgs) Handles txtState2.Leave

        'validate state and fill stateID into txtStateIdNo2
        If txtState2.Text.Trim = "" Then
            txtStateIdNo2.Text = String.Empty
            Exit Sub
        End If

        Dim s As New StateCodeVm
        If s.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count = 0 Then
            MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "State ID List")
            txtState2.Text = ""
            txtStateIdNo2.Text = ""
            Dim f As New StateId(_payerId, txtFederalNum.Text)
            f.ShowDialog(Me)
            f.Dispose()

        End If


        If s.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count > 0 Then
            If txtStateIdNo2.Text.Trim = "" Then
                txtStateIdNo2.Text = s.GetStateByStateCode(txtState2.Text, _payerId).Rows(0)("StateID").ToString.Trim
            End If
        End If

    End Sub

    Private Sub txtStateId2_Leave(sender As Object, e As EventArgs) Handles txtStateIdNo2.Leave
        ' Unlike the first ID check, this one is skipped when the second state is empty.
        If txtState2.Text <> String.Empty Then
            'validate state and state ID 
            Dim s As New StateCodeVm
            If s.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count > 0 Then
                If txtStateIdNo2.Text.Trim <> "" And txtStateIdNo2.Text.Trim <> s.GetStateByStateCode(txtState2.Text, _payerId).Rows(0)("StateID").ToString.Trim Then
                    MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")


                End If

            End If
        End If
    End Sub


    ''' <summary>
    ''' Click is handled rather than CheckedChanged, so setting Checked from code does not run this
    ''' handler.
    ''' </summary>
    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
        If Me.chkIsCorrected.Checked Then
            ' Checking resets the tax fields for a correction before CorrectMessage is shown.
            ResetTaxDataForCorrection()
            Dim frm As New CorrectMessage
            frm.ShowDialog(Me)
            frm.Dispose()
        Else
            ' Unchecking restores the tax fields from the view model only for a record that has a
            ' TransId.
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                FillTaxData()
            End If
            Me.chkIsCorrected.Checked = False

        End If

    End Sub

End Class
