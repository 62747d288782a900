' Reloads the ready-for-filing grid and adjusts which fields of the active IRS form control can be
' edited when the user picks a filing method, along with whether print and save are enabled.
' GetFillingMethod turns the combo box text into 0, 1 or 2, and that code goes to the view model's
' populate calls and drives the read-only switches. The column header click handlers store the
' clicked column's name in ColName and TopColName. ColName is passed to later populate calls, so
' clicking a header before changing the method affects the next reload.
' PopulateFilledW2RecipientsChange lets callers refill the same grid filtered by a state code.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums


Partial Friend Class DataList
    Inherits Form

    ''' <summary>
    ''' The branch is chosen by SelectedIrsForm. The W2C and 1095B cases do nothing here, and the
    ''' 1095CGroup case only hides the filing-method label and combo box.
    ''' </summary>
    Private Sub cbGetCalvitro_SelectedValueChanged(sender As Object, e As EventArgs) Handles cbGetCalvitro.SelectedValueChanged
        Select Case SelectedIrsForm
            Case IrsFormType.IrsFormW3
                Dim w3Uc As New IrsFormw3Uc
                ' Only a company index above zero triggers work, so both no selection (-1) and the
                ' first entry (0) leave the grid and buttons as they were.
                If cboCompany.SelectedIndex > 0 Then
                    w3Uc.ResetWithoutRecipient()
                    ' The grid is repopulated only when IsFilingMethodChanged is True; otherwise
                    ' the row count test below sees whatever rows the grid already holds.
                    If IsFilingMethodChanged = True Then
                        _vm.PopulateFilledRecipients(SelectedFiler.Id, dgvRecipFormsReadyForFiling, GetFillingMethod, ColName)
                        dgvRecipFormsReadyForFiling.Refresh()
                    End If
                    ' An empty ready grid means nothing can be filed, so binding the W-3 view
                    ' model is skipped and the else branch clears both grids instead.
                    If dgvRecipFormsReadyForFiling.RowCount > 0 Then

                        w3Uc.SetViewModel(SelectedFiler.Id, GetFillingMethod())
                        cmdCompPrint.Enabled = True
                        btnSave.Enabled = True
                        ' Paper filing (0) unlocks the contact, EIN, establishment and control
                        ' fields and the employer-kind check boxes so the W-3 header can be edited
                        ' and saved. txtOfficeOnly stays read-only in both branches.
                        If GetFillingMethod() = 0 Then

                            Dim oIrsForm As IrsFormw3Uc = w3Uc
                            oIrsForm.txtOfficeOnly.ReadOnly = True
                            oIrsForm.txtContactPerson.Enabled = True
                            oIrsForm.txtPhoneNum.Enabled = True
                            oIrsForm.txtFaxNum.Enabled = True
                            oIrsForm.txtEmail.Enabled = True
                            oIrsForm.txtOtherEIN.Enabled = True
                            oIrsForm.txtEstablishmentNumber.Enabled = True
                            oIrsForm.txtControlNumber.Enabled = True

                            oIrsForm.txtContactPerson.ReadOnly = False
                            oIrsForm.txtPhoneNum.ReadOnly = False
                            oIrsForm.txtFaxNum.ReadOnly = False
                            oIrsForm.txtEmail.ReadOnly = False
                            oIrsForm.txtOtherEIN.ReadOnly = False
                            oIrsForm.txtEstablishmentNumber.ReadOnly = False
                            oIrsForm.txtControlNumber.ReadOnly = False

                            oIrsForm.cbIsNoneApply.Enabled = True
                            oIrsForm.cbIs501c.Enabled = True
                            oIrsForm.cbIsStateLocalNon501c.Enabled = True
                            oIrsForm.cbIsStateLocal501c.Enabled = True
                            oIrsForm.cbIsFederal.Enabled = True
                            oIrsForm.cbIs941.Enabled = True
                            oIrsForm.cbIsMilitary.Enabled = True
                            oIrsForm.cbIs943.Enabled = True
                            oIrsForm.cbIs944.Enabled = True
                            oIrsForm.cbIsCT1.Enabled = True
                            oIrsForm.cbIsHshld.Enabled = True
                            oIrsForm.cbIsMedicare.Enabled = True
                            oIrsForm.cbIsThirdPartySickPay.Enabled = True
                            btnSave.Enabled = True
                        Else
                            ' For e-file (1) and all (2), the contact and identification fields
                            ' are locked and save is turned off.
                            Dim oIrsForm As IrsFormw3Uc = w3Uc
                            oIrsForm.txtContactPerson.ReadOnly = True
                            oIrsForm.txtPhoneNum.ReadOnly = True
                            oIrsForm.txtOfficeOnly.ReadOnly = True
                            oIrsForm.txtFaxNum.ReadOnly = True
                            oIrsForm.txtEmail.ReadOnly = True
                            oIrsForm.txtOtherEIN.ReadOnly = True
                            oIrsForm.txtEstablishmentNumber.ReadOnly = True
                            oIrsForm.txtControlNumber.ReadOnly = True
                            ' With e-file, the third-party sick pay box is unchecked and the state
                            ' wages and sick pay texts are blanked. With all, those two texts keep
                            ' their values but become read-only.
                            If GetFillingMethod() = 1 Then
                                oIrsForm.cbIsThirdPartySickPay.Checked = False
                                oIrsForm.txtStateWages.Text = String.Empty
                                oIrsForm.txtThirdPartySickPay.Text = String.Empty
                            Else
                                oIrsForm.txtStateWages.ReadOnly = True
                                oIrsForm.txtThirdPartySickPay.ReadOnly = True
                            End If
                            btnSave.Enabled = False
                        End If
                    Else
                        ' When no rows are ready, print and save both end up disabled after this
                        ' block, SetW3 runs, and both grids are unbound.
                        If GetFillingMethod() = 1 Then
                            btnSave.Enabled = True
                        Else
                            btnSave.Enabled = False
                        End If
                        cmdCompPrint.Enabled = False
                        btnSave.Enabled = False
                        SetW3()
                        dgvRecipFormsNotReadyForFiling.DataSource = Nothing
                        dgvRecipFormsReadyForFiling.DataSource = Nothing
                    End If
                End If
            Case IrsFormType.IrsFormW3c
                ' W-3C works on the control already placed on the form. It always repopulates
                ' through PopulateW2CFilledRecipients without checking IsFilingMethodChanged, and
                ' it tells the user when no rows come back.
                Dim w3cUc As IrsFormW3CUc = IrsFormW3Cuc1
                If cboCompany.SelectedIndex > 0 Then
                    w3cUc.ResetWithoutRecipient()
                    _vm.PopulateW2CFilledRecipients(SelectedFiler.Id, dgvRecipFormsReadyForFiling,
                                               GetFillingMethod(),
                                               ColName)
                    dgvRecipFormsReadyForFiling.Refresh()
                    If dgvRecipFormsReadyForFiling.RowCount > 0 Then
                        w3cUc.SetViewModel(SelectedFiler.Id, GetFillingMethod())
                        cmdCompPrint.Enabled = True
                        btnSave.Enabled = True
                    Else
                        cmdCompPrint.Enabled = False
                        btnSave.Enabled = False
                        MsgBox("No W-3C information for this Filing Method.", MsgBoxStyle.Information, "Reminder")
                        dgvRecipFormsNotReadyForFiling.DataSource = Nothing
                        dgvRecipFormsReadyForFiling.DataSource = Nothing
                    End If
                End If
            ' W-2 refills the ready grid with the same filled-recipient call as W-3. It binds
            ' IrsForm1094Cuc1 with only the filer id, and then always hides the filing-method
            ' controls, even when no company is selected.
            Case IrsFormType.IrsFormW2
                If cboCompany.SelectedIndex > 0 Then
                    IrsForm1094Cuc1.ResetWithoutRecipient()
                    _vm.PopulateFilledRecipients(SelectedFiler.Id, dgvRecipFormsReadyForFiling,
                                               GetFillingMethod(),
                                               ColName)
                    dgvRecipFormsReadyForFiling.Refresh()
                    If dgvRecipFormsReadyForFiling.RowCount > 0 Then
                        IrsForm1094Cuc1.SetViewModel(SelectedFiler.Id)
                        cmdCompPrint.Enabled = True
                        btnSave.Enabled = True
                    Else
                        cmdCompPrint.Enabled = False
                        btnSave.Enabled = False
                        dgvRecipFormsNotReadyForFiling.DataSource = Nothing
                        dgvRecipFormsReadyForFiling.DataSource = Nothing
                    End If
                End If
                Me.lbFilingMethod.Visible = False
                cbGetCalvitro.Visible = False

            Case IrsFormType.IrsForm1095CGroup
                Me.lbFilingMethod.Visible = False
                cbGetCalvitro.Visible = False

            Case IrsFormType.IrsFormW2C

            Case IrsFormType.IrsForm1096
                ' 1096 has no company index check. Paper (0) unlocks the contact fields and save;
                ' any other method also locks the total amount and federal fields and disables
                ' save.
                If GetFillingMethod() = 0 Then
                    IrsForm1096Uc1.txtPersonName.ReadOnly = False
                    IrsForm1096Uc1.txtPhone.ReadOnly = False
                    IrsForm1096Uc1.txtEmailAddress.ReadOnly = False
                    IrsForm1096Uc1.txtFaxNum.ReadOnly = False
                    btnSave.Enabled = True
                Else
                    IrsForm1096Uc1.txtPersonName.ReadOnly = True
                    IrsForm1096Uc1.txtPhone.ReadOnly = True
                    IrsForm1096Uc1.txtEmailAddress.ReadOnly = True
                    IrsForm1096Uc1.txtFaxNum.ReadOnly = True
                    IrsForm1096Uc1.txtTotalAmout.ReadOnly = True
                    IrsForm1096Uc1.txtFederal.ReadOnly = True

                    btnSave.Enabled = False
                End If

                ' SetTaxForm receives the control's form type, the filer id and the filing method
                ' code. Its string result is compared with "1" just below.
                Dim oResult = IrsForm1096Uc1.SetTaxForm(IrsForm1096Uc1.GetFormType,
                                                           SelectedFiler.Id, GetFillingMethod)

                ' A result of "1" is handled as having no 1096 data for this method: an
                ' exclamation message appears and both grids are unbound, while the field locking
                ' above stays in place.
                If oResult = "1" Then
                    MsgBox("No 1096 information for this Filing Method.", MsgBoxStyle.Exclamation, "1096")
                    dgvRecipFormsNotReadyForFiling.DataSource = Nothing
                    dgvRecipFormsReadyForFiling.DataSource = Nothing

                End If

                ' For 1096 the filing-method label and combo box are made visible again, reversing
                ' the hiding done by the W-2 and 1095CGroup cases.
                lbFilingMethod.Visible = True
                cbGetCalvitro.Visible = True

            Case IrsFormType.IrsForm1095B
        End Select
    End Sub

    ''' <summary>
    ''' The checks run in order, and each later match overwrites earlier ones, so "All" beats
    ''' "Paper", which beats "E-File". For example, text "Paper or E-File" gives 0. Text with none
    ''' of the words gives 2. Contains is case-sensitive, so "paper" does not match.
    ''' </summary>
    Private Function GetFillingMethod() As Integer '0 paper;1 e-file;2 all
        Dim iBoth = 2
        If cbGetCalvitro.Text.Contains("E-File") Then
            iBoth = 1
        End If
        If cbGetCalvitro.Text.Contains("Paper") Then
            iBoth = 0
        End If
        If cbGetCalvitro.Text.Contains("All") Then
            iBoth = 2
        End If
        ' Blank or whitespace-only text is forced to 2, the same as the starting value.
        If Me.cbGetCalvitro.Text.Trim = "" Then
            iBoth = 2
        End If
        Return iBoth
    End Function

    Private Sub dgvRecipFormsReadyForFiling_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles _
        dgvRecipFormsReadyForFiling.ColumnHeaderMouseClick
        ' Resetting first means a click on an empty grid leaves ColName empty, so the next
        ' populate call receives no column.
        ColIndex = -1
        ColName = String.Empty
        ' The RowCount guard keeps Rows(0) from being indexed on an empty grid, which would throw.
        If dgvRecipFormsReadyForFiling.RowCount = 0 Then
        Else
            dgvRecipFormsReadyForFiling.Rows(0).Selected = False
            ColIndex = e.ColumnIndex
            ' The column's Name, not its header text, is stored. The name is what later populate
            ' calls receive.
            ColName = dgvRecipFormsReadyForFiling.Columns(ColIndex).Name
        End If

    End Sub

    Private Sub dgvRecipFormsNotReadyForFiling_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles _
        dgvRecipFormsNotReadyForFiling.ColumnHeaderMouseClick
        ' Mirrors the ready grid's handler but records the column in TopColIndex and TopColName
        ' for the not-ready grid.
        TopColIndex = -1
        TopColName = String.Empty
        If dgvRecipFormsNotReadyForFiling.RowCount = 0 Then
        Else
            dgvRecipFormsNotReadyForFiling.Rows(0).Selected = False
            TopColIndex = e.ColumnIndex
            TopColName = dgvRecipFormsNotReadyForFiling.Columns(TopColIndex).Name
        End If
    End Sub

    Private Sub cboCompany_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles cboCompany.SelectedIndexChanged
    End Sub


    Private Sub cmdSearch_Click(sender As Object, e As EventArgs) Handles cmdSearch.Click
    End Sub

    Private Sub cbGetCalvitro_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbGetCalvitro.SelectedIndexChanged
    End Sub

    Private Sub dgvRecipFormsNotReadyForFiling_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvRecipFormsNotReadyForFiling.CellContentClick
    End Sub

    Private Sub dgvRecipFormsReadyForFiling_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvRecipFormsReadyForFiling.CellContentClick
    End Sub

    ''' <summary>
    ''' Refills the ready grid through the view model using a state code instead of a filing method.
    ''' Any exception is caught and dropped, so the caller gets no signal and the grid may keep its
    ''' earlier rows.
    ''' </summary>
    Public Sub PopulateFilledW2RecipientsChange(ByVal id As Integer, ByVal statecode As String)
        Try
            _vm.CollectFilledW2RecipientsChange(id, dgvRecipFormsReadyForFiling, statecode)
            dgvRecipFormsReadyForFiling.Refresh()
        Catch ex As Exception

        End Try
    End Sub
End Class
