' Handles user interaction for a 1098 mortgage form user control. On load it applies colors,
' clears BChange and attaches shared change, key-press and leave handlers. Clicking any recipient
' or payer field opens a modal Filer dialog. The payer and recipient data are then reloaded
' through Vm and shown with FillData, and the row selection on the parent DataList's grids is
' restored. State shared across methods is BChange, _fillNum, _readyFillNum, _payerId and
' _changeCode. SetEventHandlers must run only once, because each AddHandler adds another
' subscription.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities.View.WinForms
Imports LanraNix.Utilities

Partial Public Class IrsForm1098Uc
    Inherits System.Windows.Forms.UserControl

#Region "Form Load"
    ''' <summary>
    ''' BChange is reset before SetEventHandlers, so text set before this point never reaches
    ''' TextBox_TextChanged.
    ''' </summary>
    Private Sub IrsFor1098UC_Load(ByVal sender As Object, e As EventArgs) Handles MyBase.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        BChange = False
        SetEventHandlers()
        lbNotice.Text = BaseIrsFormVm.NoticeGeneral
    End Sub

#End Region

#Region "event handlers for text-box changes, checkbox changes "
    ''' <summary>
    ''' Running this twice would make every wired handler fire twice per event.
    ''' </summary>
    Private Sub SetEventHandlers()
        AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkHasSameAddress.CheckedChanged, AddressOf CheckBox_CheckedChanged

        ' Add event handler for text box changes
        AddHandler txtMortage.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOutStandingMor.TextChanged, AddressOf TextBox_TextChanged
        AddHandler dtpOrigination.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtRefundOverpaid.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtMortgageIns.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtPointPaid.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtPropetyDescription1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtPropetyDescription2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtPropetyDescription3.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtPropetyDescription4.TextChanged, AddressOf TextBox_TextChanged

        ' These boxes mark the form as changed but get no amount key filtering; txtMortgagedNum
        ' and both date boxes are limited by IrsForm1098UC_KeyPress instead.
        AddHandler txtMortgagedNum.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOther1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOther2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler dtpAcquisition.TextChanged, AddressOf TextBox_TextChanged

        AddHandler txtMortage.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtOutStandingMor.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtRefundOverpaid.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtMortgageIns.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtPointPaid.KeyPress, AddressOf AmtBox_KeyPress

        ' txtOutStandingMor is the only amount box whose Leave goes to AmtBox2_Leave rather than
        ' AmtBox_Leave.
        AddHandler txtMortage.Leave, AddressOf AmtBox_Leave
        AddHandler txtOutStandingMor.Leave, AddressOf AmtBox2_Leave
        AddHandler txtRefundOverpaid.Leave, AddressOf AmtBox_Leave
        AddHandler txtMortgageIns.Leave, AddressOf AmtBox_Leave
        AddHandler txtPointPaid.Leave, AddressOf AmtBox_Leave
    End Sub
#End Region

    ''' <summary>
    ''' Besides the listed boxes, this also filters the control's own KeyPress.
    ''' </summary>
    Private Sub IrsForm1098UC_KeyPress(sender As Object, e As KeyPressEventArgs) Handles _
         txtMortgagedNum.KeyPress,
         dtpOrigination.KeyPress,
         dtpAcquisition.KeyPress,
         Me.KeyPress
        ' Only characters Char.IsNumber accepts, plus Backspace, get through. A typed "/" or
        ' letter is swallowed, so the date boxes rely on dtpOrigination_KeyUp to insert their
        ' slashes.
        If Not Char.IsNumber(e.KeyChar) AndAlso
           e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Both recipient fields empty means no recipient is loaded, so the dialog creates a new one;
    ''' otherwise it edits the recipient with Vm.RecipientId, and afterwards the data and grid
    ''' selection are reloaded.
    ''' </summary>
    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles _
         txtTaxpayerNo.Click,
         txtRecipientNameSuffix.Click,
         txtRecipientNameLast.Click,
         txtRecipientNameFirst.Click,
         txtRecipientNameMiddleInitial.Click,
         txtRecipientAddressLine1.Click,
         txtRecipientAddressLine2.Click,
         txtRecipientAddressCityStateZip.Click,
         txtCompanyName.Click

        ' If the parent is not a DataList, the exception is swallowed. The remembered row then
        ' keeps its previous value. A grid with no current cell gives row 0.
        Dim dataListForm As DataList = TryCast(ParentForm, DataList)
        Try
            ' An empty TransId means the form belongs to the not-ready grid, so the row is
            ' remembered in _fillNum; otherwise the ready grid's row goes to _readyFillNum.
            If String.IsNullOrEmpty(Vm.TransId) Then
                ' remember row to be selected
                If dataListForm.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                    _fillNum = 0
                Else
                    _fillNum = dataListForm.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
                End If
            Else
                ' remember readyfiling form to be selected
                If dataListForm.dgvRecipFormsReadyForFiling.CurrentCell Is Nothing Then
                    _readyFillNum = 0
                Else
                    _readyFillNum = dataListForm.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
                End If
            End If
        Catch ex As Exception
        End Try

        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            Dim filerFrmVm As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient)
            filerFrmVm.CheckSave = "save"
            filerFrmVm.StartPosition = FormStartPosition.CenterParent
            ' Any result other than Cancel counts as saved: the grids are refreshed, the fields
            ' cleared and the control disabled until SetNewViewModelByBtn re-enables it.
            If (filerFrmVm.ShowDialog <> DialogResult.Cancel) Then
                TryCast(ParentForm, DataList).CollectingRecipients()
                ResetPayerAndRecipientData()
                Enabled = False
            End If
            ' The mode is switched only after the dialog closes, just before SaveData is
            ' inspected.
            filerFrmVm.CheckSave = "return"
            ' With nothing in SaveData, the first not-ready row is selected and its recipient
            ' loaded and shown.
            If filerFrmVm.SaveData.Count = 0 Then
                ' retrieve from the database
                dataListForm.CollectingRecipients()

                If dataListForm.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then

                    dataListForm.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
                    ' Cell 0 of the selected row holds the recipient id, which is stored in Vm and
                    ' passed to RetrieveRecipientData.
                    Dim recId As Object = dataListForm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    Vm.RecipientId = dataListForm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    ' Moving the current cell to row 0 keeps the grid's current row in step with
                    ' the selection made above.
                    dataListForm.dgvRecipFormsNotReadyForFiling.CurrentCell = dataListForm.dgvRecipFormsNotReadyForFiling.Item(1, 0)

                    Vm.RetrieveRecipientData(recId, dataListForm.SelectedFiler.Id)
                    FillData()
                End If
            End If
            ' Forms shown with ShowDialog are not disposed when closed, so each dialog is disposed
            ' explicitly.
            filerFrmVm.Dispose()
        Else
            ' Building the RecipientVm from Vm.RecipientId makes the dialog open the existing
            ' recipient instead of a blank one.
            Dim catRecipientVm As New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)
            Dim filerFrmVm As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, catRecipientVm, Filer.EntityTypeEnum.F1099Recipient)

            ' The dialog result is ignored, so payer and recipient are reloaded even after Cancel.
            filerFrmVm.ShowDialog()
            filerFrmVm.Dispose()

            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)

            FillData()

            ' CollectingRecipients rebuilds the grids, so the selection is restored afterwards.
            ' The remembered index must still exist in the refreshed grid.
            dataListForm.CollectingRecipients()
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                dataListForm.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                dataListForm.dgvRecipFormsReadyForFiling.CurrentCell = dataListForm.dgvRecipFormsReadyForFiling.Item(1, _readyFillNum)
                Dim recId As Object = dataListForm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Vm.RecipientId = dataListForm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value

                Vm.RetrieveRecipientData(recId, dataListForm.SelectedFiler.Id)
                FillData()
            Else
                ' In the not-ready case only the row is reselected; the recipient shown comes from
                ' the reload above.
                dataListForm.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the filer dialog for the current payer. Afterwards it either resets the form around
    ''' that payer or reloads both payer and recipient.
    ''' </summary>
    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles _
         txtFederalNum.Click,
         txtFilerName.Click,
         txtFilerAddressLine1.Click,
         txtFilerAddressLine2.Click,
         txtFilerAddressCityStateZip.Click,
         txtFilerPhone.Click

        Dim payerVm As New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim filerFrmVm As New Filer(_currMdiHostVm, payerVm, Nothing, Filer.EntityTypeEnum.FFiler)
        ' Both combos show each enum description through "Value" and keep its "Key" as the value,
        ' and they are bound before GetData loads the payer.
        filerFrmVm.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
        filerFrmVm.cboKindOfPayer.DisplayMember = "Value"
        filerFrmVm.cboKindOfPayer.ValueMember = "Key"
        filerFrmVm.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
        filerFrmVm.cboKindOfEmployer.DisplayMember = "Value"
        filerFrmVm.cboKindOfEmployer.ValueMember = "Key"

        filerFrmVm.GetData()

        ' Display the filer form.
        filerFrmVm.StartPosition = FormStartPosition.CenterParent
        ' Passing Me makes this control the dialog's owner.
        filerFrmVm.ShowDialog(Me)
        filerFrmVm.Dispose()

        ' Recipient first name and company name both empty means no recipient is loaded, so only
        ' the payer is refreshed and the rest cleared.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            ' retrieve from the database
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Else
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If
    End Sub

    ''' <summary>
    ''' filer is ByRef but never assigned, so the caller's variable is left unchanged.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()
        _payerId = filer
        ' Setting this text fires dtpOrigination_KeyUp, which can turn the color black.
        ' "MM/DD/YYYY" without slashes is 8 characters, so no slash is added, and the gray set
        ' next must come after.
        dtpOrigination.Text = "MM/DD/YYYY"
        dtpOrigination.ForeColor = Color.Gray
        ' BChange is cleared after all the resets and the placeholder, which raise the TextChanged
        ' handlers wired in SetEventHandlers.
        BChange = False
        ' Re-enables the control after Recipient_Click disabled it on a saved new recipient.
        Enabled = True
    End Sub

    ''' <summary>
    ''' Copies row 0 of BaseIrsFormVm.DtFiler into ParentFilerVm and the payer boxes, creating
    ''' missing view-model objects first. An empty table changes nothing.
    ''' </summary>
    Private Sub FillPayerData()
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm
        End If
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            End If
            ' The tax id column is stored encrypted and is decrypted before display.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString
            txtFederalNum.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two name parts are always joined by a space, so an empty EntityName2 leaves a
            ' trailing space.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1

            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2

            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()
            ' Any code other than "US", including empty, takes the foreign layout. For example,
            ' City "C", state "S" and postal "P" give "C, S, P, " plus the country name, while US
            ' gives "C, S P".
            If Vm.CurrRecipientVm.ParentFilerVm.CountryCode <> "US" Then
                Dim countryName As String = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode)
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & ", " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode & countryName
            Else
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & " " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode

            End If
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()
            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString()
            ' The string is assigned to Id through implicit conversion.
            Vm.CurrRecipientVm.ParentFilerVm.Id = BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString()
        End If
    End Sub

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

    ''' <summary>
    ''' Although named KeyUp, this runs on TextChanged and inserts date slashes. _changeCode 8 is
    ''' Keys.Back, so nothing is added while deleting. For example, typing 0,3 gives "03", which
    ''' becomes "03/"; typing 1,5 gives "03/15", which becomes "03/15/".
    ''' </summary>
    Private Sub dtpOrigination_KeyUp(sender As Object, e As EventArgs) Handles dtpOrigination.TextChanged
        If Not (_changeCode = 8 Or String.IsNullOrEmpty(sender.text)) Then
            dtpOrigination.ForeColor = Color.Black
            ' Appending "/" raises TextChanged again. The text then ends in "/", so the check
            ' below prevents a second slash.
            If Replace(sender.text, "/", "").Length = 2 Or Replace(sender.text, "/", "").Length = 4 Then
                ' This parses as (last char = "/") = False, meaning the text does not already end
                ' with a slash.
                If sender.text.Substring(sender.text.Length - 1) = "/" = False Then
                    sender.Text += "/"
                    sender.SelectionStart = Len(sender.Text)
                End If
            End If
        End If
    End Sub

    Private Sub dtpOrigination_KeyDown(sender As Object, e As KeyEventArgs) Handles dtpOrigination.KeyDown
        ' KeyDown fires before the text changes, so the TextChanged handler sees the key that
        ' caused the change.
        _changeCode = e.KeyCode
    End Sub

    Private Sub dtpOrigination_Click(sender As Object, e As EventArgs) Handles dtpOrigination.Click
        ' Clicking clears the gray placeholder that SetNewViewModelByBtn puts in.
        If dtpOrigination.Text = "MM/DD/YYYY" Then
            dtpOrigination.Text = ""
            dtpOrigination.ForeColor = Color.Black
        Else
            dtpOrigination.ForeColor = Color.Black
        End If
    End Sub

    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        ' If form is marked as void, delete it
        If chkIsVoid.Checked Then
            ' If CanDelete returns False the box is unchecked. That raises this event again, but
            ' with Checked False it does nothing.
            If Not CanDelete() Then
                chkIsVoid.CheckState = CheckState.Unchecked
            End If
        End If
    End Sub
End Class
