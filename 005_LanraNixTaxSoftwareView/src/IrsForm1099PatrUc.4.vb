' Handles input and navigation for a cooperative-patronage 1099 entry control hosted in a DataList
' form. Clicking any payer or recipient field opens a modal Filer dialog; afterwards the view
' model is reloaded from the database and the text boxes are refilled. Recipient_Click first
' records which grid row on the DataList is current, so that row can be reselected after the
' DataList regrids. Whether the ready-for-filing or not-ready grid is used depends on whether
' Vm.TransId is empty. CanDelete runs when the void box is checked. It either deletes the form,
' switches it to a correction, or unchecks void, and it always reports the outcome through
' DataList.IsDeleted.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities


Partial Public Class IrsForm1099PatrUc
   Inherits UserControl

   ''' <summary>
   ''' Uses shared handlers: every amount box gets the same TextChanged, KeyPress and Leave
   ''' handlers, while txtAccountNumber and txtOtherCredits get TextChanged only. AddHandler adds a
   ''' new subscription on each call, so calling this twice would run every handler twice per event.
   ''' </summary>
   Private Sub SetEventHandlers()
      AddHandler chkIsCorrected.CheckedChanged, AddressOf CheckBox_CheckedChanged
      AddHandler chkIsSecondTaxIdNotice.CheckedChanged, AddressOf CheckBox_CheckedChanged
      AddHandler chkIsCoop.CheckedChanged, AddressOf CheckBox_CheckedChanged

      AddHandler txtAccountNumber.TextChanged, AddressOf TextBox_TextChanged
      AddHandler txtAmtPatronage.TextChanged, AddressOf TextBox_TextChanged
      AddHandler txtAmtNonPatronage.TextChanged, AddressOf TextBox_TextChanged
      AddHandler txtAmtPerUnit.TextChanged, AddressOf TextBox_TextChanged
      AddHandler txtAmtFederalTax.TextChanged, AddressOf TextBox_TextChanged
      AddHandler txtAmtNonqualified.TextChanged, AddressOf TextBox_TextChanged
      AddHandler txtAmtRedemption.TextChanged, AddressOf TextBox_TextChanged
      AddHandler txtAmtInvestment.TextChanged, AddressOf TextBox_TextChanged
      AddHandler txtAmtWorkCredit.TextChanged, AddressOf TextBox_TextChanged
      AddHandler txtAmtDomestic.TextChanged, AddressOf TextBox_TextChanged
      AddHandler txtQualifiedPayments.TextChanged, AddressOf TextBox_TextChanged
      AddHandler txtAmtAdjustment.TextChanged, AddressOf TextBox_TextChanged
      AddHandler txtAmtOtherCredits.TextChanged, AddressOf TextBox_TextChanged
      AddHandler txtOtherCredits.TextChanged, AddressOf TextBox_TextChanged

      AddHandler txtAmtPatronage.KeyPress, AddressOf AmtBox_KeyPress
      AddHandler txtAmtNonPatronage.KeyPress, AddressOf AmtBox_KeyPress
      AddHandler txtAmtPerUnit.KeyPress, AddressOf AmtBox_KeyPress
      AddHandler txtAmtFederalTax.KeyPress, AddressOf AmtBox_KeyPress
      AddHandler txtAmtNonqualified.KeyPress, AddressOf AmtBox_KeyPress
      AddHandler txtAmtRedemption.KeyPress, AddressOf AmtBox_KeyPress
      AddHandler txtAmtInvestment.KeyPress, AddressOf AmtBox_KeyPress
      AddHandler txtAmtWorkCredit.KeyPress, AddressOf AmtBox_KeyPress
      AddHandler txtAmtDomestic.KeyPress, AddressOf AmtBox_KeyPress
      AddHandler txtQualifiedPayments.KeyPress, AddressOf AmtBox_KeyPress
      AddHandler txtAmtAdjustment.KeyPress, AddressOf AmtBox_KeyPress
      AddHandler txtAmtOtherCredits.KeyPress, AddressOf AmtBox_KeyPress

      AddHandler txtAmtPatronage.Leave, AddressOf AmtBox_Leave
      AddHandler txtAmtNonPatronage.Leave, AddressOf AmtBox_Leave
      AddHandler txtAmtPerUnit.Leave, AddressOf AmtBox_Leave
      AddHandler txtAmtFederalTax.Leave, AddressOf AmtBox_Leave
      AddHandler txtAmtNonqualified.Leave, AddressOf AmtBox_Leave
      AddHandler txtAmtRedemption.Leave, AddressOf AmtBox_Leave
      AddHandler txtAmtInvestment.Leave, AddressOf AmtBox_Leave
      AddHandler txtAmtWorkCredit.Leave, AddressOf AmtBox_Leave
      AddHandler txtAmtDomestic.Leave, AddressOf AmtBox_Leave
      AddHandler txtQualifiedPayments.Leave, AddressOf AmtBox_Leave
      AddHandler txtAmtAdjustment.Leave, AddressOf AmtBox_Leave
      AddHandler txtAmtOtherCredits.Leave, AddressOf AmtBox_Leave

   End Sub

#Region "Control Events"
   ''' <summary>
   ''' Fires only for keys sent to the control itself. It lets through letters, backspace, space and
   ''' apostrophe, and sets Handled on any other character, such as a digit or hyphen, so that
   ''' character is dropped.
   ''' </summary>
   Private Sub IrsForm1099PatrUC_KeyPressletter(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
      If Not Char.IsLetter(e.KeyChar) AndAlso Not e.KeyChar = ControlChars.Back AndAlso Not e.KeyChar = " "c AndAlso Not e.KeyChar = "'"c Then
         e.Handled = True
      End If
   End Sub
#End Region


   Private Sub Recipient_Click(sender As Object, e As EventArgs) Handles txtRecipientAddressLine1.Click,
                                                                          txtRecipientAddressLine2.Click,
                                                                          txtFederalNum.Click,
                                                                          txtRecipientAddressCityStateZip.Click,
                                                                          txtCompanyName.Click,
                                                                          txtRecipientNameFirst.Click,
                                                                          txtRecipientNameLast.Click,
                                                                          txtRecipientNameSuffix.Click,
                                                                          txtRecipientNameMiddleInitial.Click

      ' Requires ParentForm to be a DataList, because the TryCast result is dereferenced directly.
      ' An empty TransId selects the not-ready grid and a non-empty one selects the ready grid.
      ' The current row index is saved, or 0 if no cell is current. For example, a current cell in
      ' row 3 stores 3, which is used later to reselect row 3 after the grids are recollected.
      If String.IsNullOrEmpty(Vm.TransId) Then
         If CType(TryCast(ParentForm, DataList).dgvRecipFormsNotReadyForFiling.CurrentCell, DataGridViewCell) Is Nothing Then
            _fillNum = 0
         Else
            _fillNum = CType(TryCast(ParentForm, DataList).dgvRecipFormsNotReadyForFiling.CurrentCell, DataGridViewCell).RowIndex
         End If
      Else
         If CType(TryCast(ParentForm, DataList).dgvRecipFormsReadyForFiling.CurrentCell, DataGridViewCell) Is Nothing Then
            _readyFillNum = 0
         Else
            _readyFillNum = CType(TryCast(ParentForm, DataList).dgvRecipFormsReadyForFiling.CurrentCell, DataGridViewCell).RowIndex
         End If

      End If

      Dim Owner As Object
      ' An empty last name together with an empty city/state/zip line is treated as no recipient
      ' being loaded. That case opens a blank recipient dialog; otherwise the dialog edits
      ' Vm.RecipientId.
      If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then

         Dim recipientEntry As Filer = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Nothing, Filer.EntityTypeEnum.F1099Recipient) With {.CheckSave = "save", .StartPosition = FormStartPosition.CenterScreen}

         ' Unless the dialog was cancelled, the recipient grids are rebuilt, all fields are
         ' cleared and the control is disabled until a recipient is chosen again.
         If Not recipientEntry.ShowDialog() = DialogResult.Cancel Then
            CType(TryCast(ParentForm, DataList), DataList).CollectingRecipients()
            ResetPayerAndRecipientData()
            Me.Enabled = False
         End If

         ' Runs whether or not the dialog was cancelled. With CheckSave set to "return", SaveData
         ' is called after the dialog closes, and only an empty result leads to reloading the
         ' first not-ready recipient.
         recipientEntry.CheckSave = "return"
         Dim save = recipientEntry.SaveData()
         recipientEntry.Dispose()

         If save.Count = 0 Then
            Dim f As DataList = TryCast(ParentForm, DataList)
            f.CollectingRecipients()
            ' Row 0 becomes both the selected row and the current cell (column 1). Its first cell
            ' is the recipient id, which CInt must be able to convert.
            If f.dgvRecipFormsNotReadyForFiling.Rows.Count > 0 Then
               f.dgvRecipFormsNotReadyForFiling.Rows(0).Selected = True
               Owner = f.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value
               Vm.RecipientId = CInt(f.dgvRecipFormsNotReadyForFiling.SelectedRows(0).Cells(0).Value)
               f.dgvRecipFormsNotReadyForFiling.CurrentCell = f.dgvRecipFormsNotReadyForFiling(1, 0)

               Vm.RetrieveRecipientData(Owner, f.SelectedFiler.Id)
               FillData()
            End If

         End If
      Else

         Dim recipVm As RecipientVm
         recipVm = New RecipientVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, Vm.RecipientId)
         Dim rEntry As Filer = New Filer(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm, recipVm, Filer.EntityTypeEnum.F1099Recipient)
         rEntry.ShowDialog()
         rEntry.Dispose()
         ' Payer and recipient are both reloaded because the dialog may have changed either
         ' record.
         Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
         Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)


         FillData()
         CType(TryCast(ParentForm, DataList), DataList).CollectingRecipients()

         ' For a filed form, the row saved in _readyFillNum is reselected and its recipient
         ' reloaded. This assumes the rebuilt ready grid still has at least that many rows.
         If Not String.IsNullOrEmpty(Vm.TransId) Then

            CType(TryCast(ParentForm, DataList), DataList).dgvRecipFormsReadyForFiling.Rows(_readyFillNum).Selected = True
            CType(TryCast(ParentForm, DataList), DataList).dgvRecipFormsReadyForFiling.CurrentCell = CType(TryCast(ParentForm, DataList), DataList).dgvRecipFormsReadyForFiling(1, _readyFillNum)
            Owner = CType(TryCast(ParentForm, DataList), DataList).dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value
            Vm.RecipientId = CInt(CType(TryCast(ParentForm, DataList), DataList).dgvRecipFormsReadyForFiling.SelectedRows(0).Cells(0).Value)

            Vm.RetrieveRecipientData(Owner, CType(TryCast(ParentForm, DataList), DataList).SelectedFiler.Id)
            FillData()


         Else
            ' For an unfiled form, only the selection is restored; the data reloaded above is
            ' kept.
            CType(TryCast(ParentForm, DataList), DataList).dgvRecipFormsNotReadyForFiling.Rows(_fillNum).Selected = True
         End If
      End If
   End Sub

   Private Sub Payer_Click(sender As Object, e As EventArgs) Handles txtFilerName.Click,
                                                                      txtFilerAddressLine1.Click,
                                                                      txtFilerAddressLine2.Click,
                                                                      txtFilerAddressCityStateZip.Click,
                                                                      txtFilerPhone.Click,
                                                                      txtTaxpayerNo.Click

      ' Builds a fresh payer view model from the current recipient's parent filer id rather than
      ' reusing the existing object.
      Dim payerVm As FilerVm = New FilerVm(_currMdiHostVm, Vm.CurrRecipientVm.ParentFilerVm.Id, String.Empty)
      Dim filerEntry As Filer = New Filer(_currMdiHostVm, payerVm, Nothing, Filer.EntityTypeEnum.FFiler)

      ' Each combo is bound to the enum's descriptions as Key/Value pairs, showing the description
      ' and using the key as the selected value.
      filerEntry.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
      filerEntry.cboKindOfPayer.DisplayMember = "Value"
      filerEntry.cboKindOfPayer.ValueMember = "Key"
      filerEntry.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
      filerEntry.cboKindOfEmployer.DisplayMember = "Value"
      filerEntry.cboKindOfEmployer.ValueMember = "Key"

      filerEntry.GetData()
      filerEntry.StartPosition = FormStartPosition.CenterScreen
      filerEntry.ShowDialog(Me)
      filerEntry.Dispose()


      ' With neither a first name nor a company name shown, no recipient is treated as loaded. The
      ' payer is reloaded and the recipient and tax fields are cleared, instead of reloading a
      ' recipient.
      If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
         SetNewViewModelByBtn(Vm.CurrRecipientVm.ParentFilerVm.Id)
      Else
         Vm.RetrievePayerData(Vm.CurrRecipientVm.ParentFilerVm.Id)
         Vm.RetrieveRecipientData(Vm.CurrRecipientVm.Id, Vm.CurrRecipientVm.ParentFilerVm.Id)
         FillData()

      End If

   End Sub

   ''' <summary>
   ''' The filer id is only read, although it is passed ByRef. FillPayerData copies from
   ''' BaseIrsFormVm.DtFiler after the payer retrieve call. BChange is cleared and Enabled set to
   ''' True, which undoes the disabling done in Recipient_Click.
   ''' </summary>
   Public Sub SetNewViewModelByBtn(ByRef filer As Int32)
      Vm.RetrievePayerData(filer)
      FillPayerData()
      ResetOnlyRecipientData()
      ResetTaxData()
      _payerId = filer
      BChange = False
      Me.Enabled = True
   End Sub

   ''' <summary>
   ''' Missing view-model objects are created first, so the assignments below never hit Nothing.
   ''' Only row 0 of DtFiler is used; when the table is empty, the payer text boxes keep their
   ''' previous values.
   ''' </summary>
   Private Sub FillPayerData()
      If Vm.CurrRecipientVm Is Nothing Then
         Vm.CurrRecipientVm = New RecipientVm()
      End If
      If BaseIrsFormVm.DtFiler.Rows.Count > 0 Then

         If (Vm.CurrRecipientVm.ParentFilerVm Is Nothing) Then
            Vm.CurrRecipientVm.ParentFilerVm = New FilerVm()
         End If

         ' The stored tax id is decrypted before being shown.
         Vm.CurrRecipientVm.ParentFilerVm.TaxId = DataEncryption.Decrypt(BaseIrsFormVm.DtFiler.Rows(0)("TaxId").ToString())
         Vm.CurrRecipientVm.ParentFilerVm.EntityName1 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName1").ToString()
         Vm.CurrRecipientVm.ParentFilerVm.EntityName2 = BaseIrsFormVm.DtFiler.Rows(0)("EntityName2").ToString()
         txtTaxpayerNo.Text = Vm.CurrRecipientVm.ParentFilerVm.TaxId
         ' The two entity names are joined with a space. An empty EntityName2 therefore leaves a
         ' trailing space.
         txtFilerName.Text = Vm.CurrRecipientVm.ParentFilerVm.EntityName1 & " " & Vm.CurrRecipientVm.ParentFilerVm.EntityName2
         Vm.CurrRecipientVm.ParentFilerVm.AddressLine1 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine1").ToString()
         txtFilerAddressLine1.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine1
         Vm.CurrRecipientVm.ParentFilerVm.AddressLine2 = BaseIrsFormVm.DtFiler.Rows(0)("AddressStreetLine2").ToString()
         txtFilerAddressLine2.Text = Vm.CurrRecipientVm.ParentFilerVm.AddressLine2
         Vm.CurrRecipientVm.ParentFilerVm.City = BaseIrsFormVm.DtFiler.Rows(0)("AddressCity").ToString()
         Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince = BaseIrsFormVm.DtFiler.Rows(0)("AddressStateOrProvince").ToString()
         Vm.CurrRecipientVm.ParentFilerVm.CountryCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressCountryCode").ToString()
         Vm.CurrRecipientVm.ParentFilerVm.PostalCode = BaseIrsFormVm.DtFiler.Rows(0)("AddressPostalCode").ToString()

         Dim cntryName As String

         ' The country test is case-insensitive through UCase. For city C, state S and postal code
         ' P, a US payer shows "C, S P". A payer with country name N shows "C, S, N, P".
         If UCase(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) <> "US" Then
            cntryName = ", " & BaseIrsFormVm.GetCountryName(Vm.CurrRecipientVm.ParentFilerVm.CountryCode) & ", "
         Else
            cntryName = " "
         End If

         txtFilerAddressCityStateZip.Text = Vm.CurrRecipientVm.ParentFilerVm.City & ", " & Vm.CurrRecipientVm.ParentFilerVm.StateOrProvince & cntryName & Vm.CurrRecipientVm.ParentFilerVm.PostalCode

         If (Vm.CurrRecipientVm.ParentFilerVm.Phone Is Nothing) Then
            Vm.CurrRecipientVm.ParentFilerVm.Phone = New PhoneNumberVm()
         End If
         Vm.CurrRecipientVm.ParentFilerVm.Phone.Number = BaseIrsFormVm.DtFiler.Rows(0)("Phone").ToString()

         txtFilerPhone.Text = Vm.CurrRecipientVm.ParentFilerVm.Phone.Number
         Vm.CurrRecipientVm.ParentFilerVm.ContactPerson = BaseIrsFormVm.DtFiler.Rows(0)("CompContactName").ToString()
         ' The id goes through ToString and CType, so a non-numeric filerId value throws here.
         Vm.CurrRecipientVm.ParentFilerVm.Id = CType(BaseIrsFormVm.DtFiler.Rows(0)("filerId").ToString(), Int32)
      End If

   End Sub

   ''' <summary>
   ''' Clears recipient identity and address fields only; payer fields and amounts are untouched.
   ''' </summary>
   Private Sub ResetOnlyRecipientData()
      txtRecipientNameFirst.Text = String.Empty
      txtRecipientNameMiddleInitial.Text = String.Empty
      txtRecipientNameLast.Text = String.Empty
      txtRecipientNameSuffix.Text = String.Empty
      txtFederalNum.Text = String.Empty
      txtRecipientAddressLine1.Text = String.Empty
      txtRecipientAddressLine2.Text = String.Empty
      txtRecipientAddressCityStateZip.Text = String.Empty
      txtCompanyName.Text = String.Empty
   End Sub

   ''' <summary>
   ''' Checking void asks CanDelete to confirm. On refusal, the box is unchecked, which raises this
   ''' event again with Checked false and so does nothing further.
   ''' </summary>
   Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged

      If chkIsVoid.Checked Then
         If CanDelete() = False Then
            chkIsVoid.CheckState = CheckState.Unchecked
         End If
      End If
   End Sub

   Private Sub txtAccountNumber_TextChanged(sender As Object, e As EventArgs) Handles txtAccountNumber.TextChanged
   End Sub

   ''' <summary>
   ''' Trims leading and trailing whitespace when focus leaves the box.
   ''' </summary>
   Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
      If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then
         txtAccountNumber.Text = txtAccountNumber.Text.Trim()
      End If
   End Sub

   ''' <summary>
   ''' By the time Click fires, Checked already holds the new state. Checking clears the tax data
   ''' for a correction. Unchecking restores the saved tax data, but only for a form that has a
   ''' TransId.
   ''' </summary>
   Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
      If chkIsCorrected.Checked = True Then
         ResetTaxDataForCorrection()
      Else
         If Not String.IsNullOrEmpty(Vm.TransId) Then
            FillTaxData()
         End If
         chkIsCorrected.CheckState = CheckState.Unchecked
      End If
   End Sub

   ''' <summary>
   ''' Returns True only when the form was deleted. Every path also copies the result into the
   ''' DataList's IsDeleted.
   ''' </summary>
   Public Function CanDelete() As Boolean
      'Correction options needs to be provided based on if form is Electronically filed and Paper Filed
      Dim IsDeleted As Boolean
      Dim dataListForm = TryCast(ParentForm, DataList)
      IsDeleted = True
      If chkIsCorrected.Checked = True Then
         ' A form already marked corrected cannot be voided, so the user is told why and void is
         ' unchecked.
         MsgBox(BaseIrsFormVm.VoidCorrectedForm, MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(dataListForm.SelectedIrsForm))
         chkIsVoid.CheckState = CheckState.Unchecked
         IsDeleted = False
         dataListForm.IsDeleted = IsDeleted
      End If
      If IsDeleted Then
         ' IsPrinted1099Patr returns a string, which is compared to "True". Printed forms get a
         ' three-button prompt that defaults to Cancel.
         If Vm.IsPrinted1099Patr(EnumUtil.GetEnumDescription(dataListForm.SelectedIrsForm)) = "True" Then
            StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidPrintedForm, EnumUtil.GetEnumDescription(dataListForm.SelectedIrsForm), MyMsg.FlagType.Question, MyMsg.DefaultButton.DefaultButton3, 0, 0, "Correct Form", "Delete Form", "Cancel", Nothing, 0)
            Select Case StringUtil.RetVar

               Case MsgBoxResult.No 'Delete
                  IsDeleted = True
                  Delete()
                  dataListForm.IsDeleted = IsDeleted
               ' Setting Checked in code does not raise Click, so the correction reset is called
               ' explicitly here rather than through chkIsCorrected_Click.
               Case MsgBoxResult.Yes 'Correct
                  chkIsVoid.CheckState = CheckState.Unchecked
                  IsDeleted = False
                  dataListForm.IsDeleted = IsDeleted
                  chkIsCorrected.Checked = True
                  ResetTaxDataForCorrection()
                  Dim correctMessageForm As CorrectMessage = New CorrectMessage()
                  correctMessageForm.ShowDialog(Me)
                  correctMessageForm.Dispose()
               Case Else
                  chkIsVoid.CheckState = CheckState.Unchecked
                  IsDeleted = False
                  dataListForm.IsDeleted = IsDeleted
            End Select
         Else
            ' Unprinted forms only offer Cancel or Delete. Any answer other than No leaves the
            ' form in place and unchecks void.
            StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidRegularForm, EnumUtil.GetEnumDescription(dataListForm.SelectedIrsForm), MyMsg.FlagType.Question, MyMsg.DefaultButton.DefaultButton2, 0, 0, "Cancel", "Delete Form", Nothing, Nothing, 0)
            Select Case StringUtil.RetVar

               Case MsgBoxResult.No 'Delete
                  IsDeleted = True
                  Delete()
                  dataListForm.IsDeleted = IsDeleted
               Case Else
                  chkIsVoid.CheckState = CheckState.Unchecked
                  IsDeleted = False
                  dataListForm.IsDeleted = IsDeleted

            End Select
         End If
      End If
      Return IsDeleted
   End Function

End Class
