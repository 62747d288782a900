' Handles a state choice on the W-3 control by finding the matching row in the view model's state
' table. It reloads tax data for that state, or for no state, and refreshes the parent DataList's
' recipient list. It then fills the state and local wage and tax boxes from the row. Finally it
' sets the parent form's filing-method selector based on whether the first entry is chosen.
Imports LanraNix.TaxSoftware.ViewModel

Partial Public Class IrsFormw3Uc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Two separate Try blocks keep an error from ending the method, so the filing-method step below still runs when
    ''' the state lookup throws.
    ''' </summary>
    Private Sub cbbState_SelectedValueChanged(ByVal sender As Object,
                                          ByVal e As System.EventArgs) Handles cbbState.SelectedValueChanged
        Try
            If Vm.DtTaxStates IsNot Nothing Then
                For Each row As DataRow In Vm.DtTaxStates.Rows
                    ' Each row whose Id equals the selected value is applied in turn, so if Ids
                    ' repeat, the last match's amounts stay in the boxes.
                    If row("Id") = cbbState.SelectedValue Then
                        Me.txtStateId.Text = row("StateId").ToString()
                        ' A selected value of 0 reloads data with an empty state name and id, and
                        ' skips the parent recipient refresh.
                        If cbbState.SelectedValue = 0 Then
                            Vm.RetrieveTaxData(_filer, _notCalvitroFiling, "", "")
                        Else
                            ' The parent's recipient list is refreshed only when the lookup
                            ' returns a non-Nothing result.
                            If Nothing IsNot Vm.RetrieveTaxData(_filer,
                                                            _notCalvitroFiling, cbbState.Text, txtStateId.Text) Then
                                If TypeOf ParentForm Is DataList Then

                                    DirectCast(ParentForm, DataList).PopulateFilledW2RecipientsChange(_filer, cbbState.Text)
                                End If

                            End If
                        End If

                        FillTaxData()
                        ' A zero amount shows as a blank box: a StateTax that Val reads as 0 gives
                        ' "", while 125.50 shows as GetNumEmpty returns it.
                        txtStateIncome.Text = IIf(Val(BaseIrsFormVm.GetNumEmpty(row("StateTax").ToString())) = 0, "",
                                                    BaseIrsFormVm.GetNumEmpty(row("StateTax").ToString()))
                        txtStateWages.Text = IIf(Val(BaseIrsFormVm.GetNumEmpty(row("StateWages").ToString())) = 0, "",
                                                    BaseIrsFormVm.GetNumEmpty(row("StateWages").ToString()))

                        txtLocalWages.Text = IIf(Val(
                                            BaseIrsFormVm.GetNumEmpty(row("LocalWages").ToString())) = 0, "",
                                            BaseIrsFormVm.GetNumEmpty(row("LocalWages").ToString()))
                        txtLocalIncome.Text = IIf(
                                            Val(BaseIrsFormVm.GetNumEmpty(row("LocalTax").ToString())) = 0, "",
                                            BaseIrsFormVm.GetNumEmpty(row("LocalTax").ToString()))
                    End If
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "W-3")
        End Try

        Try
            Dim form As DataList = TryCast(Me.ParentForm, DataList)
            If form IsNot Nothing Then
                form.dgvRecipFormsReadyForFiling.Refresh()
                ' This checks list position, not value: index 0 unlocks the parent's selector at
                ' entry 3, and any other index locks it at entry 1.
                If cbbState.SelectedIndex = 0 Then
                    form.IsFilingMethodChanged = True

                    form.cbGetCalvitro.SelectedIndex = 3
                    form.cbGetCalvitro.Enabled = True
                Else
                    form.IsFilingMethodChanged = False

                    form.cbGetCalvitro.SelectedIndex = 1
                    form.cbGetCalvitro.Enabled = False
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub


    Private Sub lblFormYear_Click(sender As Object, e As EventArgs) Handles lblFormYear.Click

    End Sub

End Class
