' Decides whether the current 1099-S record may be deleted when the user voids it, and then
' carries out the chosen outcome. CanDelete checks in order: a corrected form is refused, a
' printed form offers correct, delete or cancel, an e-filed form is refused, and any other form
' asks delete or cancel. Every refusal unchecks chkIsVoid and sets the parent DataList's IsDeleted
' to False, so the record is kept. A deletion calls Delete and sets IsDeleted to True.
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.ViewModel

Partial Public Class IrsForm1099Suc
    Inherits UserControl

    ''' <summary>
    ''' Returns True only on the paths that run Delete, matching the value written to
    ''' DataList.IsDeleted.
    ''' </summary>
    Public Function CanDelete() As Boolean
        Dim RetVal = True
        Dim objDataList = TryCast(Me.ParentForm, DataList)
        'To check form is efiled or printed
        If Vm.IrsForm.IsCorrected.ToLower = "true" Then
            ' Unchecking the void box undoes the user's click, so the form does not stay marked
            ' void after the refusal.
            MsgBox(BaseIrsFormVm.VoidCorrectedForm, MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(objDataList.SelectedIrsForm))
            chkIsVoid.CheckState = CheckState.Unchecked
            RetVal = False
            objDataList.IsDeleted = False
            Return RetVal
        End If
        If RetVal Then
            ' The printed check runs before the e-filed check, so a form that is both printed and
            ' e-filed gets the three-choice prompt rather than the refusal.
            If Vm.IsPrinted1099S(EnumUtil.GetEnumDescription(objDataList.SelectedIrsForm)) = "True" Then
                Dim result = MyMsg.XMsgBox(
                BaseIrsFormVm.VoidPrintedForm,
                EnumUtil.GetEnumDescription(objDataList.SelectedIrsForm),
                MyMsg.FlagType.MsgBoxSetForeground Or MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation,
                MyMsg.DefaultButton.Button3,
                System.Windows.Forms.DialogResult.None,
                System.Windows.Forms.DialogResult.None,
                "Correct Form",
                "Delete Form",
                "Cancel",
                Nothing, 0)

                ' A No result is the delete path, while Yes starts a correction instead.
                If result = MsgBoxResult.No Then
                    RetVal = True
                    Delete()
                    objDataList.IsDeleted = True
                ElseIf result = MsgBoxResult.Yes Then
                    chkIsVoid.CheckState = CheckState.Unchecked
                    RetVal = False
                    objDataList.IsDeleted = False
                    ' The form is marked corrected before its tax data is reset, so a later void
                    ' attempt stops at the corrected-form refusal above.
                    chkIsCorrected.Checked = True
                    ResetTaxDataForCorrection()
                    Dim frm1 As New CorrectMessage
                    frm1.ShowDialog(Me)
                    frm1.Dispose()
                Else
                    chkIsVoid.CheckState = CheckState.Unchecked
                    RetVal = False
                    objDataList.IsDeleted = False
                End If
            Else
                If Vm.IsEfiled1099S(EnumUtil.GetEnumDescription(objDataList.SelectedIrsForm)) = "True" Then
                    MsgBox(BaseIrsFormVm.VoidEfiledForm, MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(objDataList.SelectedIrsForm))
                    chkIsVoid.CheckState = CheckState.Unchecked
                    RetVal = False
                    objDataList.IsDeleted = False
                Else
                    Dim result = MyMsg.XMsgBox(BaseIrsFormVm.VoidRegularForm,
                    EnumUtil.GetEnumDescription(objDataList.SelectedIrsForm),
                    MyMsg.FlagType.MsgBoxSetForeground Or MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation,
                    MyMsg.DefaultButton.Button2,
                    Nothing,
                    Nothing,
                    "Cancel",
                    "Delete Form")
                    ' Only a No result deletes here; Cancel or any other result keeps the record
                    ' and clears the void box.
                    If result = MsgBoxResult.No Then
                        RetVal = True
                        Delete()
                        objDataList.IsDeleted = True
                    Else
                        chkIsVoid.CheckState = CheckState.Unchecked
                        RetVal = False
                        objDataList.IsDeleted = False
                    End If
                End If
            End If
        End If
        Return RetVal
    End Function

    Private Sub txtAccountNumber_TextChanged(sender As Object, e As EventArgs) Handles txtAccountNumber.TextChanged

    End Sub
End Class
