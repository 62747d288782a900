' Validates this 1099-NEC control's state and account fields when focus leaves them, enables or
' disables the direct state filing boxes, and decides whether the current form may be deleted.
' CanDelete reads the selected form from the parent DataList and checks IsPrinted1099Nec and
' IsEfiled1099Nec on Vm. It then deletes the form, turns it into a correction, or cancels. Each
' outcome is written back to the parent's IsDeleted flag.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1099NecUc
    Inherits System.Windows.Forms.UserControl

#Region "(Filers and Recipients Info)"
    Private Sub txtStateId2_Leave(sender As Object, e As EventArgs) Handles txtStateId2.Leave
        ' With no state code in the second box there is nothing to compare against, so the entered
        ' ID is not checked.
        If txtStateCode2.Text <> String.Empty Then
            Dim objState As New StateCodeVm
            If objState.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows.Count > 0 Then
                ' A warning appears only when the ID is non-blank and differs from the first
                ' stored StateID for this state code and payer. For example, stored "AB1" and
                ' entered " ab1 " match after trimming and upper-casing, so no message appears.
                ' The entered text is never changed here.
                If txtStateId2.Text.Trim <> "" And
                    txtStateId2.Text.Trim.ToUpper <> objState.GetStateByStateCode(txtStateCode2.Text, _payerId).Rows(0).Item("StateID").ToString.Trim Then
                    MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")
                End If
            End If
        End If
    End Sub

    Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
        If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then
            ' Only surrounding whitespace is removed. An empty field is left as it is.
            txtAccountNumber.Text = txtAccountNumber.Text.Trim()
        End If
    End Sub

    Private Sub EnabledStateDirect()
        ' A corrected form cannot be filed directly, so both boxes are cleared as well as
        ' disabled.
        If chkIsCorrected.CheckState = CheckState.Checked Then
            chkStateFiling1.CheckState = CheckState.Unchecked
            chkStateFiling2.CheckState = CheckState.Unchecked
            chkStateFiling1.Enabled = False
            chkStateFiling2.Enabled = False
        Else
            Dim objFilerRecipientValidator As New FilerAndRecipientValidator
            ' Each box follows its own state code independently, and upper-casing makes "ca" and
            ' "CA" give the same result.
            If objFilerRecipientValidator.StateFilingDirectNEC(UCase(txtStateCode1.Text)) Then
                chkStateFiling1.Enabled = True
            Else
                chkStateFiling1.Enabled = False
            End If
            If objFilerRecipientValidator.StateFilingDirectNEC(UCase(txtStateCode2.Text)) Then
                chkStateFiling2.Enabled = True
            Else
                chkStateFiling2.Enabled = False
            End If
        End If
    End Sub

    Public Function CanDelete() As Boolean
        Dim form As DataList
        ' The control must be hosted on a DataList, because the selected form and the IsDeleted
        ' result both go through it.
        form = TryCast(ParentForm, DataList)

        CanDelete = True
        ' A corrected form is never deleted. The void box is unchecked again so the form keeps its
        ' state.
        If chkIsCorrected.Checked Then
            MsgBox(BaseIrsFormVm.VoidCorrectedForm, MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(form.SelectedIrsForm))
            chkIsVoid.CheckState = CheckState.Unchecked
            CanDelete = False
            form.IsDeleted = False
            Exit Function
        Else
            If Vm.IsPrinted1099Nec(EnumUtil.GetEnumDescription(form.SelectedIrsForm)) = "True" Then
                ' Three choices are offered with the third button as default. A No result deletes
                ' the form, a Yes result converts it to a correction, and any other result
                ' cancels.
                StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidPrintedForm, EnumUtil.GetEnumDescription(form.SelectedIrsForm), MyMsg.FlagType.Question, MyMsg.DefaultButton.Button3, 0, 0, "Correct Form", "Delete Form", "Cancel", Nothing, 0)
                Select Case StringUtil.RetVar
                    Case MsgBoxResult.No
                        CanDelete = True
                        Delete()
                        form.IsDeleted = True
                    ' The form is marked as corrected and its tax data is reset before the modal
                    ' CorrectMessage dialog opens. The dialog is disposed once it closes.
                    Case MsgBoxResult.Yes
                        chkIsVoid.CheckState = CheckState.Unchecked
                        CanDelete = False
                        form.IsDeleted = False
                        chkIsCorrected.Checked = True
                        ResetTaxDataForCorrection()
                        Dim editView As New CorrectMessage
                        editView.ShowDialog(Me)
                        editView.Dispose()
                        Exit Function
                    Case Else
                        chkIsVoid.CheckState = CheckState.Unchecked
                        CanDelete = False
                        form.IsDeleted = False
                        Exit Function
                End Select
            ElseIf Vm.IsEfiled1099Nec(EnumUtil.GetEnumDescription(form.SelectedIrsForm)) = "True" Then
                MsgBox(BaseIrsFormVm.VoidEfiledForm, MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(form.SelectedIrsForm))
                chkIsVoid.CheckState = CheckState.Unchecked
                CanDelete = False
                form.IsDeleted = False
                Exit Function
            Else
                ' A form that is neither printed nor e-filed gets a two-choice prompt with the
                ' second button as default. Only a No result deletes it.
                StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidRegularForm, EnumUtil.GetEnumDescription(form.SelectedIrsForm), MyMsg.FlagType.Question, MyMsg.DefaultButton.Button2, 0, 0, "Cancel", "Delete Form", Nothing, Nothing, 0)
                Select Case StringUtil.RetVar
                    Case MsgBoxResult.No
                        CanDelete = True
                        Delete()
                        form.IsDeleted = True
                    Case Else
                        chkIsVoid.CheckState = CheckState.Unchecked
                        CanDelete = False
                        form.IsDeleted = False
                        Exit Function
                End Select
            End If
        End If
        ' This line is reached only on the two deletion paths, so the value returned here is True.
        Return CanDelete
    End Function

#End Region

    Private Sub txtAccountNumber_TextChanged(sender As Object, e As EventArgs) Handles txtAccountNumber.TextChanged

    End Sub

#Region "State Filing Direct"

    Private Sub txtStateCode1_TextChanged(sender As Object, e As EventArgs) Handles txtStateCode1.TextChanged

    End Sub

#End Region

End Class
