' Decides whether the current 1098-T entry may be deleted and, if so, deletes it. The decision
' depends on the corrected checkbox, the printed and e-filed status from Vm, and the user's answer
' to a prompt. The result is reported both as the return value and as the parent DataList's
' IsDeleted flag. Paths that refuse the delete also clear the void checkbox, and the account
' number is trimmed when focus leaves its box.
Imports LanraNix.TaxSoftware.UpdateCheck
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.ViewModel

Partial Public Class IrsForm1098Tuc
    Inherits System.Windows.Forms.UserControl

#Region "Validations"

    ''' <summary>
    ''' The result is held in the function-name variable, which starts True and is overwritten by
    ''' each branch, so every path sets IsDeleted to match the value returned.
    ''' </summary>
    Public Function CanDelete() As Boolean
        CanDelete = True 'Returns False only if Void Corrected is checked
        ' The parent form is cast to DataList and then used without a Nothing check, so this
        ' control expects to be hosted inside a DataList.
        Dim vf As DataList = TryCast(Me.ParentForm, DataList)

        ' A corrected form is refused at once, before any printed or e-filed status is checked.
        If Me.chkIsCorrected.Checked = True Then
            MsgBox(BaseIrsFormVm.VoidCorrectedForm, vbCritical, EnumUtil.GetEnumDescription(vf.SelectedIrsForm))
            Me.chkIsVoid.CheckState = CheckState.Unchecked
            CanDelete = False
            vf.IsDeleted = False
        End If

        If CanDelete = True Then
            ' The status methods return strings, and only the exact text "True" counts as printed.
            If Vm.IsPrinted1098T(EnumUtil.GetEnumDescription(vf.SelectedIrsForm)) = "True" Then
                StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidPrintedForm, EnumUtil.GetEnumDescription(vf.SelectedIrsForm),
                                      MyMsg.FlagType.vbQuestion,
                                      MyMsg.DefaultButton.Button3, 0, 0, "Correct Form", "Delete Form", "Cancel", Nothing, Nothing)
                ' On this three-button prompt, a No result deletes the form, a Yes result switches
                ' it to a correction, and any other result cancels.
                If StringUtil.RetVar = vbNo Then
                    'Void Form
                    CanDelete = True 'Returns True if user choose to send Void Form to the printer
                    delete()
                    vf.IsDeleted = True
                ElseIf StringUtil.RetVar = vbYes Then
                    'Void Corrected Form with Prefilled Data
                    'Clear Void Form if its Checked
                    Me.chkIsVoid.CheckState = CheckState.Unchecked
                    CanDelete = False
                    vf.IsDeleted = False
                    'Void checkbox set to false now Set Corrected Form to True
                    Me.chkIsCorrected.Checked = True
                    ' The tax data is reset only after the corrected box is set, and then a
                    ' CorrectMessage dialog is shown modally and disposed.
                    Call ResetTaxDataForCorrection()
                    Dim msg As New CorrectMessage
                    msg.ShowDialog(Me)
                    msg.Dispose()
                Else
                    'option is Cancel; Leave it open
                    Me.chkIsVoid.CheckState = CheckState.Unchecked
                    CanDelete = False
                    vf.IsDeleted = False
                End If
            Else

                ' This point is reached only for unprinted forms, and a form that has been e-filed
                ' cannot be deleted.
                If Vm.IsEfiled1098T(EnumUtil.GetEnumDescription(vf.SelectedIrsForm)) = "True" Then
                    MsgBox(BaseIrsFormVm.VoidEfiledForm, vbCritical, EnumUtil.GetEnumDescription(vf.SelectedIrsForm))
                    Me.chkIsVoid.CheckState = CheckState.Unchecked
                    CanDelete = False
                    vf.IsDeleted = False
                Else
                    StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidRegularForm, EnumUtil.GetEnumDescription(vf.SelectedIrsForm),
                                      MyMsg.FlagType.vbQuestion,
                                      MyMsg.DefaultButton.Button2, 0, 0, "Cancel", "Delete Form", Nothing, Nothing, Nothing)
                    ' This compares against MsgBoxResult.No, which has the same value as the vbNo
                    ' used in the printed branch.
                    If StringUtil.RetVar = MsgBoxResult.No Then
                        CanDelete = True 'Returns True if user choose to delete Regular Form
                        delete()
                        vf.IsDeleted = True
                    Else
                        Me.chkIsVoid.CheckState = CheckState.Unchecked
                        CanDelete = False
                        vf.IsDeleted = False
                    End If
                End If
            End If
        End If
        Return CanDelete
    End Function

#End Region

    'RST:13023 - Once you enter the account number it should allow to save when navigate to next form.
    Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
        ' Trimming when focus leaves keeps surrounding spaces out of the saved account number, and
        ' empty text is left unchanged.
        If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then
            txtAccountNumber.Text = txtAccountNumber.Text.Trim()
        End If
    End Sub
    Private Sub txtAccountNumber_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtAccountNumber.TextChanged

    End Sub
    Private Sub txtTaxpayerNo_TextChanged(sender As Object, e As EventArgs) Handles txtTaxpayerNo.TextChanged

    End Sub
    Private Sub txtRecipientNameFirst_TextChanged(sender As Object, e As EventArgs) Handles txtRecipientNameFirst.TextChanged

    End Sub
End Class
