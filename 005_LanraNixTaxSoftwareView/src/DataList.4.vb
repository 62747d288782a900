' Handles a change of payer in the company combo box. It first lets UnsavedPopup refuse the
' switch, then either calls CollectingRecipients or empties the recipient grids, resets the user
' control for the current form, and for some forms runs payer checks or builds a summary view.
' SetW3, SetW3C and Set1094C are the summary helpers. Each enables printing only when a payer is
' picked and the ready-for-filing grid has rows; otherwise it moves the combo box back to index 0.
' SelectedFiler is the shared state these methods read, and a local flag from the payer checks
' decides whether the recipient grids stay usable.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports System.Data.SQLite
Partial Friend Class DataList
  Inherits System.Windows.Forms.Form

  Public Sub cboCompany_SelectedIndexChanged(eventSender As System.Object, eventArgs As System.EventArgs) Handles cboCompany.SelectedValueChanged
    ' Cleared by any failed W-2, 1095-B or 1095-C payer check; read at the end to enable or
    ' disable both recipient grids.
    Dim canChangeSelection = True
    'check for unsaved record
    If UnsavedPopup() = MsgBoxResult.Yes Then
      If (TryCast(cboCompany.SelectedItem, FilerVm)).Id <> CurrentFilerId Then
        'Set the Combobox back to the current selected value if the user wants to check another payer
        RemoveHandler cboCompany.SelectedValueChanged, AddressOf cboCompany_SelectedIndexChanged
        cboCompany.SelectedIndex = cboCompany.Items.IndexOf(SelectedFiler)
        AddHandler cboCompany.SelectedValueChanged, AddressOf cboCompany_SelectedIndexChanged
        Exit Sub
      End If
    Else
      ' Becomes Nothing when the selected item is not a FilerVm; every later step guards on that.
      SelectedFiler = TryCast(cboCompany.SelectedItem, FilerVm)
      Dim validSelection As Boolean = SelectedFiler IsNot Nothing
      'button zone
      pnlRecipientSearch.Enabled = validSelection AndAlso SelectedIrsForm <> IrsFormType.FormW3 AndAlso SelectedIrsForm <> IrsFormType.FormW3C AndAlso Not SelectedIrsForm = IrsFormType.Form1094B
      ' The grids are cleared rather than filled when there is no payer, when the payer text still
      ' reads SelectPayer, or when the form is 1096 or 1094-B.
      If Not validSelection Or txtCompList.Text = SelectPayer Or SelectedIrsForm = IrsFormType.Form1096 Or SelectedIrsForm = IrsFormType.Form1094B Then
        txtSearch.Text = String.Empty
        dgvRecipFormsNotReadyForFiling.DataSource = Nothing
        dgvRecipFormsReadyForFiling.DataSource = Nothing
      Else
        CollectingRecipients()
      End If
      ' All four actions start disabled. Only New is turned back on, and only when the combo index
      ' is above 0; index 0 is treated as no payer picked.
      cmdDelete.Enabled = False
      cmdNew.Enabled = False
      cmdCompPrint.Enabled = False
      btnSave.Enabled = False
      If cboCompany.SelectedIndex > 0 Then
        cmdNew.Enabled = True
      End If
      Select Case SelectedIrsForm
        Case IrsFormType.Form1099Misc
          IrsForm1099MiscUc1.ResetWithoutRecipient()
        Case IrsFormType.Form1099Nec
          IrsForm1099NecUc1.ResetWithoutRecipient()
        Case IrsFormType.FormW2
          UcIrsFormW2.ResetWithoutRecipient()
          ' With no payer there is nothing to validate, so the W-2 checks are skipped.
          If SelectedFiler Is Nothing Then Exit Select
          ' A separate FilerVm is filled by GetTaxPayerData for the selected Id. The checks below
          ' read its address, federal ID and kinds, not the combo item.
          Dim payerFiler As New FilerVm(CurrentMdiHostVm, SelectedFiler.Id)
          payerFiler.GetTaxPayerData(SelectedFiler.Id)
          If SelectedFiler.Id > 0 AndAlso
             CheckPayerAddressUS(payerFiler) = False Then
            MsgBox("W-2 can only be used by U.S. employers.", MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(IrsFormType.FormW2))
            canChangeSelection = False
          End If

          If CheckFedId(payerFiler) Then
            MsgBox("This Payer is setup with an SSN and Form W-2 cannot be filed with an SSN; a payer EIN is required to file Form W-2.", MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(IrsFormType.FormW2))
            canChangeSelection = False
          ElseIf SelectedFiler.Id <> 0 Then
            ' If either kind is blank, the payer editor opens modally with both kind lists bound
            ' to enum descriptions (Key as value, Value as text). The handler then exits and
            ' leaves the grids' enabled state as it was.
            If String.IsNullOrWhiteSpace(payerFiler.KindOfPayer) OrElse String.IsNullOrWhiteSpace(payerFiler.KindOfEmployer) Then
              MsgBox("'Kind of Payer' and 'Kind of Employer' are required to file Form W-2.", MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(IrsFormType.FormW2))
              Dim Fform As New Filer(CurrentMdiHostVm, payerFiler, Nothing, Filer.EntityTypeEnum.FFiler)
              Fform.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
              Fform.cboKindOfPayer.DisplayMember = "Value"
              Fform.cboKindOfPayer.ValueMember = "Key"
              Fform.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
              Fform.cboKindOfEmployer.DisplayMember = "Value"
              Fform.cboKindOfEmployer.ValueMember = "Key"
              ' GetData is called only after both kind lists have their data sources and members
              ' set.
              Fform.GetData()
              Fform.lbPhone.Font = New Font(Fform.lbPhone.Font, FontStyle.Bold)
              Fform.lbContactName.Font = New Font(Fform.lbContactName.Font, FontStyle.Bold)
              Fform.lbRecipientEmail.Visible = False
              Fform.txtEmail.Visible = False
              Fform.Width = 445
              Fform.StartPosition = FormStartPosition.CenterParent
              Fform.ShowDialog(Me)
              Exit Sub
            End If
          Else
            Exit Sub
          End If
          'Extra check for freezing territories
          Select Case payerFiler.StateOrProvince
            ' Reached only for a non-zero Id with both kinds set. A state code in this list blocks
            ' W-2 even if the earlier checks passed.
            Case "GU", "PR", "MP", "VI", "AS" 'Guam, Puerto Rico, Northern Mariana Islands, Virgin Islands, and American Samoa.
              MsgBox("Form W-2 cannot be filed with these states: American Samoa, Guam, Northern Mariana Islands, Puerto Rico, and Virgin Islands.", MsgBoxStyle.Critical, "W-2")
              canChangeSelection = False
          End Select
        Case IrsFormType.Form1098
          IrsForm1098Uc1.ResetWithoutRecipient()
        Case IrsFormType.Form1098T
          IrsForm1098Tuc1.ResetWithoutRecipient()
        Case IrsFormType.Form1099INT
          IrsForm1099IntUc1.ResetWithoutRecipient()
        Case IrsFormType.FormW2G
          IrsFormW2GUc1.ResetWithoutRecipient()
        Case IrsFormType.FormW2C
          IrsFormW2Cuc1.ResetWithoutRecipient()
        Case IrsFormType.Form1099C
          IrsForm1099Cuc1.ResetWithoutRecipient()
        Case IrsFormType.Form1098E
          IrsForm1098Euc1.ResetWithoutRecipient()
        Case IrsFormType.Form5498
          IrsForm5498Uc1.ResetWithoutRecipient()
        Case IrsFormType.Form1099A
          IrsForm1099Auc1.ResetWithoutRecipient()
        Case IrsFormType.Form1099Patr
          IrsForm1099PatrUc1.ResetWithoutRecipient()
        Case IrsFormType.Form1099B
          IrsForm1099Buc1.ResetWithoutRecipient()
        Case IrsFormType.Form1099DIV
          IrsForm1099DivUc1.ResetWithoutRecipient()
        Case IrsFormType.Form1099S
          IrsForm1099Suc1.ResetWithoutRecipient()
        Case IrsFormType.Form1099R
          IrsForm1099Ruc1.ResetWithoutRecipient()
        Case IrsFormType.Form1099G
          IrsForm1099Guc1.ResetWithoutRecipient()
        ' The summary-form cases reset their view, then hand over to a helper. For 1096,
        ' cbGetCalvitro is put back to index 0 after Set1096 and shown with its label.
        Case IrsFormType.Form1096
          IrsForm1096Uc1.ResetWithoutRecipient()
          Set1096()
          cbGetCalvitro.SelectedIndex = 0
          lbFilingMethod.Visible = True
          cbGetCalvitro.Visible = True
        Case IrsFormType.FormW3
          UcIrsFormW3.ResetWithoutRecipient()
          ' Whatever SetW3 chose, the filing-method list and its label end up visible for W-3.
          SetW3()
          lbFilingMethod.Visible = True
          cbGetCalvitro.Visible = True
        Case IrsFormType.FormW3C
          IrsFormW3Cuc1.ResetWithoutRecipient()
          SetW3C()
          ' Enabled after SetW3C returns, overriding the False that SetW3C sets in both of its
          ' branches; 1094-C and 1094-B do the same below.
          btnSave.Enabled = True
        Case IrsFormType.Form1094C
          IrsForm1094Cuc1.ResetWithoutRecipient()
          Set1094C()
          cbGetCalvitro.SelectedIndex = 0
          lbFilingMethod.Visible = False
          cbGetCalvitro.Visible = False
          btnSave.Enabled = True
        Case IrsFormType.Form1094B
          IrsForm1094Bvb1.ResetWithoutRecipient()
          Set1094B()
          cbGetCalvitro.SelectedIndex = 0
          lbFilingMethod.Visible = False
          cbGetCalvitro.Visible = False
          btnSave.Enabled = True
        Case IrsFormType.Form1095B
          IrsForm1095Buc1.ResetWithoutRecipient()
          ' 1095-B and 1095-C repeat the W-2 address and federal ID checks, without the kind or
          ' territory checks; a failure only disables the grids.
          If SelectedFiler Is Nothing Then Exit Select
          Dim filer As New FilerVm(CurrentMdiHostVm, SelectedFiler.Id)
          filer.GetTaxPayerData(SelectedFiler.Id)
          If SelectedFiler.Id > 0 AndAlso
             CheckPayerAddressUS(filer) = False Then
            MsgBox("1095-B can only be used by U.S. employers.", MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(IrsFormType.Form1095B))
            canChangeSelection = False
          End If
          If CheckFedId(filer) Then
            MsgBox("This Payer is setup with an SSN and Form 1095-B cannot be filed with an SSN; a payer EIN is required to file Form 1095-B.", MsgBoxStyle.Critical, "Reminder")
            canChangeSelection = False
          End If
        Case IrsFormType.Form1095C
          IrsForm1095Cuc1.ResetWithoutRecipient()
          If SelectedFiler Is Nothing Then Exit Select
          Dim filer As New FilerVm(CurrentMdiHostVm, SelectedFiler.Id)
          filer.GetTaxPayerData(SelectedFiler.Id)
          If SelectedFiler.Id > 0 AndAlso
             CheckPayerAddressUS(filer) = False Then
            MsgBox("1095-C can only be used by U.S. employers.", MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(IrsFormType.Form1095C))
            canChangeSelection = False
          End If
          If CheckFedId(filer) Then
            MsgBox("This Payer is setup with an SSN and Form 1095-C cannot be filed with an SSN; a payer EIN is required to file Form 1095-C.", MsgBoxStyle.Critical, "Reminder")
            canChangeSelection = False
          End If
      End Select
      ' A failed check disables both grids. Otherwise they are re-enabled, which undoes a block
      ' left by an earlier payer.
      If Not canChangeSelection Then
        dgvRecipFormsNotReadyForFiling.Enabled = False
        dgvRecipFormsReadyForFiling.Enabled = False
      Else
        dgvRecipFormsNotReadyForFiling.Enabled = True
        dgvRecipFormsReadyForFiling.Enabled = True
      End If
      Me.Cursor = Cursors.Default
      MyMsg.FlushMemory()
    End If

  End Sub

  Private Sub SetW3()
    ' Requires a payer, a payer text other than SelectPayer, and at least one ready-for-filing
    ' row. Then cbGetCalvitro moves to index 3 and the W-3 view is loaded for the payer with a
    ' second argument of 2.
    If SelectedFiler IsNot Nothing AndAlso txtCompList.Text <> SelectPayer AndAlso dgvRecipFormsReadyForFiling.RowCount > 0 Then
      cbGetCalvitro.SelectedIndex = 3
      UcIrsFormW3.SetViewModel(SelectedFiler.Id, 2)
      cmdCompPrint.Enabled = True
      btnSave.Enabled = False
      cbGetCalvitro.Visible = True
      lbFilingMethod.Visible = True
    Else
      cmdCompPrint.Enabled = False
      btnSave.Enabled = False
      cbGetCalvitro.Visible = False
      lbFilingMethod.Visible = False
      ' An index above 0 means a real payer was picked but has no ready rows, so the user is told
      ' and the box returns to index 0. That assignment raises SelectedValueChanged while the
      ' handler is still attached, so the handler runs again for the first entry.
      If cboCompany.SelectedIndex > 0 Then
        MsgBox("No W-3 information for this company.", vbInformation, "Reminder")
        cboCompany.SelectedIndex = 0
        dgvRecipFormsNotReadyForFiling.Focus()
        cboCompany.Text = SelectPayer
        cbGetCalvitro.SelectedIndex = 0
      End If
    End If
  End Sub

  Private Sub SetW3C()
    ' Same rule as SetW3, but it leaves the filing-method list and its label untouched.
    If SelectedFiler IsNot Nothing AndAlso txtCompList.Text <> SelectPayer AndAlso dgvRecipFormsReadyForFiling.RowCount > 0 Then
      IrsFormW3Cuc1.SetViewModel(SelectedFiler.Id, 2)
      cmdCompPrint.Enabled = True
      btnSave.Enabled = False
    Else
      cmdCompPrint.Enabled = False
      btnSave.Enabled = False
      If cboCompany.SelectedIndex > 0 Then
        MsgBox("No W-3C information for this company.", vbInformation, "Reminder")
        cboCompany.SelectedIndex = 0
        dgvRecipFormsNotReadyForFiling.Focus()
        cboCompany.Text = SelectPayer
      End If
    End If
  End Sub

  Private Sub Set1094C()
    ' The 1094-C tax form is set for any non-null payer before the ready-row check, using the
    ' filing method from GetFillingMethod.
    If SelectedFiler IsNot Nothing Then IrsForm1094Cuc1.SetTaxForm(IrsForm1094Cuc1.GetFormType, SelectedFiler.Id, GetFillingMethod)
    If SelectedFiler IsNot Nothing AndAlso txtCompList.Text <> SelectPayer AndAlso dgvRecipFormsReadyForFiling.RowCount > 0 Then
      IrsForm1094Cuc1.SetViewModel(SelectedFiler.Id)
      cmdCompPrint.Enabled = True
      btnSave.Enabled = False
    Else
      cmdCompPrint.Enabled = False
      btnSave.Enabled = False
      If cboCompany.SelectedIndex > 0 Then
        ' When a picked payer has no ready rows, the Delete1094C non-query runs before the
        ' reminder. An exception is shown in a message box and does not stop the reset that
        ' follows.
        Try
          Dim sqlParams(3) As SQLiteParameter
          ' Supplies the selected payer's Id as @FilerId to Delete1094C.
          sqlParams(1) = New SQLiteParameter("@FilerId", SelectedFiler.Id)
          DbUtils.ExecuteSqLiteNonQuery(ViewModel.Base.DataConnString, QueryBuilder.Delete1094C, sqlParams)
        Catch ex As Exception
          MsgBox(ex.Message, MsgBoxStyle.Critical, "Delete 1094-C")
        End Try
        MsgBox("No 1094-C information for this company.", vbInformation, "Reminder")
        cboCompany.SelectedIndex = 0
        dgvRecipFormsNotReadyForFiling.Focus()
        cboCompany.Text = SelectPayer
      End If
    End If
  End Sub

End Class
