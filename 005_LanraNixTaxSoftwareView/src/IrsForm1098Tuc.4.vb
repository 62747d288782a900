' Loads one 1098-T tax record, its payer and its recipient into the user control, and handles
' edits made through it. SetViewModel and SetNewViewModelByBtn have the view model retrieve data,
' clear the fields and then fill them from the view model's filer and tax tables. Clicking a payer
' or recipient field opens a modal Filer dialog, then reloads the data and reselects a row in the
' parent DataList's recipient grids. Change, Leave and KeyPress handlers are wired once, on load.
' The void and corrected check boxes gate or reset the tax fields.
#Region " Imports "

Option Explicit On
Option Strict On

Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Extensions
Imports LanraNix.TaxSoftware.View.Extensions
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms

#End Region

''' <summary>
''' Form 1098-T User Control Event Handlers
''' </summary>
Partial Public Class IrsForm1098Tuc
    Inherits UserControl

#Region " Private Methods - Load Data "

    ''' <summary>
    ''' Reads only the first row of DtTax, and does nothing when that table is empty, so callers
    ''' clear the fields first. It also copies ClientId into Vm.TransId; the click handlers use an
    ''' empty TransId to mean no stored tax record is loaded. Amounts are passed through GetNumEmpty
    ''' as text, not parsed here.
    ''' </summary>
    Private Sub FillTaxData()
        If BaseIrsFormVm.DtTax.Rows.Count > 0 Then
            chkIsVoid.Enabled = True
            Vm.TransId = BaseIrsFormVm.DtTax.Rows(0)("ClientId").ToString()
            txtAccountNumber.Text = BaseIrsFormVm.DtTax.Rows(0)("AccountNumber").ToString()
            chkIsVoid.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsVoid")), CheckState.Checked, CheckState.Unchecked)
            chkIsCorrected.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsCorrected")), CheckState.Checked, CheckState.Unchecked)
            chkGraduate.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsGraduate")), CheckState.Checked, CheckState.Unchecked)
            chkBegininJanuary.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsAcademicPeriod")), CheckState.Checked, CheckState.Unchecked)
            chkHalfTime.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsHalfTime")), CheckState.Checked, CheckState.Unchecked)
            ' IsSolicitedTIN is the only flag column here that is tested for DBNull; a null value
            ' shows as unchecked.
            If TypeOf BaseIrsFormVm.DtTax.Rows(0)("IsSolicitedTIN") Is DBNull Then
                chkIsSsnRecipient.CheckState = CheckState.Unchecked
            Else
                chkIsSsnRecipient.CheckState = If(CBool(BaseIrsFormVm.DtTax.Rows(0)("IsSolicitedTIN")), CheckState.Checked, CheckState.Unchecked)
            End If
            txtQualifiledReceived.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtTuition").ToString())
            txtAdjustmentsYear.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtAdjustments").ToString())
            txtScholarships.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtGrants").ToString())
            txtInsrefund.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtRefund").ToString())
            txtAdjustCsholarships.Text = BaseIrsFormVm.GetNumEmpty(BaseIrsFormVm.DtTax.Rows(0)("AmtAdjustpriorYear").ToString())
        End If
    End Sub

    ''' <summary>
    ''' The order matters: the payer and tax data are retrieved, the tax fields are cleared so a
    ''' recipient with no tax row shows blank, and then the fields are filled. BChange is cleared
    ''' only after the fills, because filling raises the change events wired in SetEventHandlers.
    ''' The control is re-enabled last, since Recipient_Click can disable it.
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ResetTaxData()             'OT-339
        _payerId = filer
        FillData()
        FillTaxData()
        BChange = False
        Me.Enabled = True
    End Sub

#End Region

#Region " Private Methods "

    ''' <summary>
    ''' Called from the Load handler. A second call would add every handler again, so each event
    ''' would then run twice.
    ''' </summary>
    Private Sub SetEventHandlers()
        'Wire Change Events for controls
        AddHandler chkGraduate.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkBegininJanuary.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkHalfTime.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkIsSsnRecipient.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler txtAccountNumber.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtQualifiledReceived.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAdjustmentsYear.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtScholarships.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtInsrefund.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAdjustCsholarships.TextChanged, AddressOf TextBox_TextChanged
        'Wire Control Leave Federal Tax Amount Textboxes
        AddHandler txtQualifiledReceived.Leave, AddressOf AmtBox_Leave
        AddHandler txtAdjustmentsYear.Leave, AddressOf AmtBox_Leave
        AddHandler txtScholarships.Leave, AddressOf AmtBox_Leave
        AddHandler txtInsrefund.Leave, AddressOf AmtBox_Leave
        AddHandler txtAdjustCsholarships.Leave, AddressOf AmtBox_Leave
        'Wire Control KeyPress for Monetary Boxes
        AddHandler txtQualifiledReceived.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAdjustmentsYear.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtScholarships.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtInsrefund.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAdjustCsholarships.KeyPress, AddressOf AmtBox_KeyPress
    End Sub

#End Region

#Region " Event Handlers "

    ''' <summary>
    ''' Form 1098-T User Control Load
    ''' </summary>
    Private Sub IrsFor1098TUC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        BChange = False
        SetEventHandlers()
        lblFormYear.Text = BaseVm.SoftwareTaxYear.ToString
        lbNotice.Text = BaseIrsFormVm.NoticeActOne
    End Sub


    ''' <summary>
    ''' Remembers the grid row selected before the dialog opens, so the same row can be selected
    ''' again afterwards. It uses the ready-for-filing grid when a tax record is loaded, and the
    ''' not-ready grid otherwise. If no cell is current, it falls back to row 0.
    ''' </summary>
    Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtTaxpayerNo.Click, txtRecipientAddressCityStateZip.Click, txtRecipientAddressLine1.Click, txtRecipientAddressLine2.Click, txtRecipientNameLast.Click, txtRecipientNameFirst.Click

        Dim dataListForm As DataList = TryCast(ParentForm, DataList)

        If String.IsNullOrEmpty(Vm.TransId) Then
            If dataListForm.dgvRecipFormsNotReadyForFiling.CurrentCell Is Nothing Then
                'if no record select the first row
                _fillNum = 0
            Else
                _fillNum = dataListForm.dgvRecipFormsNotReadyForFiling.CurrentCell.RowIndex
            End If
        Else
            If dataListForm.dgvRecipFormsReadyForFiling.CurrentCell Is Nothing Then
                'if no record select the first row
                _readyFillNum = 0
            Else
                _readyFillNum = dataListForm.dgvRecipFormsReadyForFiling.CurrentCell.RowIndex
            End If
        End If

        ' An empty last name and an empty city line are taken to mean that no recipient is loaded,
        ' so a blank Filer dialog is opened to add a new one.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then

            Dim filerForm As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient) With {.CheckSave = "save"}
            filerForm.txtRecipientNameAlternate.Enabled = False
            filerForm.StartPosition = FormStartPosition.CenterParent
            ' Only a dialog result other than Cancel refreshes the parent's recipient lists,
            ' clears the payer and recipient fields and disables the control. SetViewModel or
            ' SetNewViewModelByBtn enables it again.
            If filerForm.ShowDialog() <> DialogResult.Cancel Then
                TryCast(ParentForm, DataList).CollectingRecipients()
                ResetPayerAndRecipientData()
                Me.Enabled = False
                'Disabling the Recipient section to settle focus on submitting the Recipient information.
            End If
            ' This runs whether or not the dialog was cancelled. When SaveData returns an empty
            ' collection, the lists are collected again, the first not-ready row is selected, and
            ' that recipient is loaded into the control.
            filerForm.CheckSave = "return"
            Dim saveCount As Integer = filerForm.SaveData().Count
            filerForm.Dispose()
            If saveCount = 0 Then

                dataListForm.CollectingRecipients()
                If dataListForm.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
                    dataListForm.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True

                    Dim tempRecipId As Object = dataListForm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
                    Vm.RecipientId = CInt(dataListForm.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value)
                    ' Column 1 of row 0 is made the current cell, so the grid's current row
                    ' matches the selected row.
                    dataListForm.dgvRecipFormsNotReadyForFiling.CurrentCell = dataListForm.dgvRecipFormsNotReadyForFiling.Item(1, 0)
                    Vm.RetrieveRecipientData(CInt(tempRecipId), dataListForm.SelectedFiler.Id)
                    FillData()
                    Exit Sub
                End If
            End If
        Else
            ' Editing an existing recipient: the dialog is opened with a RecipientVm built from
            ' Vm.RecipientId. Its result is not checked, and payer and recipient data are always
            ' reloaded afterwards.
            Dim recipient As New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)
            Dim filerForm As New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, recipient, Filer.EntityTypeEnum.F1099Recipient)
            filerForm.txtRecipientNameAlternate.Enabled = False
            filerForm.ShowDialog()
            filerForm.Dispose()
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()

            dataListForm.CollectingRecipients()


            ' With a stored tax record, the ready-for-filing row saved earlier is reselected and
            ' its recipient is loaded. This assumes that row index still exists after
            ' CollectingRecipients.
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                dataListForm.dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
                dataListForm.dgvRecipFormsReadyForFiling.CurrentCell = dataListForm.dgvRecipFormsReadyForFiling.Item(1, _readyFillNum)

                Dim tempRecipId As Object = dataListForm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
                Vm.RecipientId = CInt(dataListForm.dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value)
                Vm.RetrieveRecipientData(CInt(tempRecipId), dataListForm.SelectedFiler.Id)
                FillData()
                Exit Sub
            End If

            ' Without a tax record, only the not-ready row selection is restored. The recipient
            ' data was already reloaded above.
            dataListForm.dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
        End If
    End Sub

    Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtFederalNum.Click, txtFilerName.Click, txtFilerAddressLine1.Click, txtFilerAddressLine2.Click, txtFilerAddressCityStateZip.Click, txtFilerPhone.Click

        ' A new FilerVm is built from the parent filer's Id so the dialog edits the stored payer.
        ' The two combo boxes are bound to enum descriptions, with Key as the value and Value as
        ' the display text, before GetData runs.
        Dim filerparent As New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
        Dim filerForm As New Filer(_currMdiHostVm, filerparent, Nothing, Filer.EntityTypeEnum.FFiler)
        filerForm.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)
        filerForm.cboKindOfPayer.DisplayMember = "Value"
        filerForm.cboKindOfPayer.ValueMember = "Key"
        filerForm.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)
        filerForm.cboKindOfEmployer.DisplayMember = "Value"
        filerForm.cboKindOfEmployer.ValueMember = "Key"
        filerForm.GetData()
        filerForm.StartPosition = FormStartPosition.CenterParent
        filerForm.ShowDialog(Me)
        filerForm.Dispose()
        ' This tests the recipient's first name, where Recipient_Click tests the last name. When
        ' it and the city line are both empty, only payer data is reloaded. Otherwise the payer
        ' and recipient are both retrieved again and redrawn.
        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
        Else
            Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
            Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
            FillData()
        End If

    End Sub

    ''' <summary>
    ''' Used when no recipient is chosen. It shows the payer and leaves the recipient and tax fields
    ''' blank, with the control enabled and unchanged.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()
        _payerId = filer
        BChange = False
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' The recipient, parent filer and phone view models are created lazily, so this works on a
    ''' freshly constructed view model. It reads only the first DtFiler row and changes nothing when
    ''' the table is empty.
    ''' </summary>
    Private Sub FillPayerData()
        If Vm.CurrRecipientVm Is Nothing Then
            Vm.CurrRecipientVm = New RecipientVm
        End If
        If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then
            If Vm.CurrRecipientVm.ParentFilerVm Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm = New FilerVm
            End If
            'Kluge Alert: Reset Parent so that the header displays properly
            Vm.CurrRecipientVm.ParentFilerVm.IsTaxIdSsn = CBool(BaseIrsFormVm.DtFiler.Rows(0)("IsTaxIdSSN").ToString)
            Vm.CurrRecipientVm.ParentFilerVm.BusinessEntityId = CInt(BaseIrsFormVm.DtFiler.Rows(0)("Id").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("Id").ToString())
            ' The stored tax id is passed through DataEncryption.Decrypt before it is displayed.
            Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
            Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString
            Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString
            Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString
            Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString
            Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString
            Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString
            If Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing Then
                Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm
            End If
            Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString
            Vm.CurrRecipientVm.ParentFilerVm.KindOfPayer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfPayer").ToString
            Vm.CurrRecipientVm.ParentFilerVm.KindOfEmployer = BaseIrsFormVm.DtFiler.Rows(0)("CompKindOfEmployer").ToString

            txtFederalNum.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
            ' The two entity names are joined with a space, so an empty EntityName2 leaves a
            ' trailing space.
            txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2
            txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1.ToString
            txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2.ToString

            ' The comparison uses UCase, so "us" counts as the United States. For example, City
            ' "Springfield", state "IL" and postal code "62701" give "Springfield, IL 62701". A
            ' non-US code instead gives comma-separated parts followed by ", " and the name
            ' returned by GetCountryName.
            If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
                Dim countryName As String = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode)
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & ", " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode & countryName
            Else
                txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & " " & Vm.CurrRecipientVm.ParentFilerVm.PostalCode
            End If


            txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number.ToString
            Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString
            chkIsSsnRecipient.Text = CStr(If(Vm.CurrRecipientVm.ParentFilerVm.IsTaxIdSsn, 1, 0))
            ' This replaces the Id assigned from the Id column above with the filerId column.
            ' BusinessEntityId keeps the Id column's value.
            Vm.CurrRecipientVm.ParentFilerVm.Id = CInt(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString())
        End If

    End Sub

    ''' <summary>
    ''' Clears only the recipient text boxes. Payer fields, tax fields and the check boxes are left
    ''' as they are.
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
    End Sub

    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        ' Checking Void is reverted when CanDelete returns False. Setting the box to unchecked
        ' raises this event again, but Checked is then False, so it does not loop.
        If chkIsVoid.Checked Then
            If CanDelete() = False Then
                chkIsVoid.CheckState = CheckState.Unchecked
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' This handles Click rather than CheckedChanged, so only user clicks reset the tax fields and
    ''' show the correction notice. Unchecking refills the stored values when a tax record is
    ''' loaded.
    ''' </summary>
    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
        If chkIsCorrected.Checked Then
            ResetTaxDataForCorrection()
            Dim msg As New CorrectMessage
            msg.ShowDialog(Me)
            msg.Dispose()
        Else
            If String.IsNullOrEmpty(Vm.TransId) = False Then
                FillTaxData()
            End If

            chkIsCorrected.Checked = False
        End If

    End Sub

#End Region

End Class
