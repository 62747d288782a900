' Handles input behaviour for a 1099-B data entry control and decides whether its record may be
' deleted. The date boxes clear a "MM/DD/YYYY" placeholder when clicked or entered and switch to
' black text. The acquired date also gets slashes inserted as digits are typed, using the key that
' KeyDown stores and KeyUp reads. CanDelete checks the corrected, printed and e-filed status, asks
' the user through message boxes, and runs Delete or ResetTaxDataForCorrection. It reports the
' outcome both as its return value and in the parent DataList's IsDeleted flag.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Partial Public Class IrsForm1099Buc
    Inherits System.Windows.Forms.UserControl

    Private Sub txtDateAcquired_KeyUp(sender As Object, e As KeyEventArgs) Handles txtDateAcquired.KeyUp
        'Added check for empty string since delete button will not work properly unless this is done.
        'This keyup event happens after the key down event.
        If _changeCode <> Keys.Back And String.IsNullOrEmpty(sender.text) = False Then
            sender.ForeColor = Color.Black
            ' Slashes are not counted, so typing "12" gives "12/", and later "12/31" gives
            ' "12/31/".
            If Replace(sender.text, "/", "").Length = 2 Or Replace(sender.text, "/", "").Length = 4 Then
                ' Guards against adding a second slash when the text already ends with one.
                If (sender.text.Substring(sender.text.Length - 1) = "/") = False Then
                    sender.Text = sender.Text + "/"
                    ' Moves the caret to the end so the next digit lands after the inserted slash.
                    sender.SelectionStart = Len(sender.Text)
                End If
            End If
        End If
    End Sub

    Private Sub txtDateAcquired_KeyDown(sender As Object, e As KeyEventArgs) Handles txtDateAcquired.KeyDown
        ' Stored so KeyUp can skip slash insertion after Backspace; otherwise deleting the slash
        ' from "12/" leaves two digits and the slash would be added straight back.
        _changeCode = e.KeyCode
    End Sub

    Private Sub txtDateAcquired_Click(sender As System.Object, e As System.EventArgs) Handles txtDateAcquired.Click
        ' The placeholder is cleared only when it is the exact text, so a typed date survives a
        ' click.
        If sender.text = "MM/DD/YYYY" Then
            'clear the entry
            sender.text = ""
            sender.ForeColor = Color.Black
        Else
            Me.txtDateAcquired.ForeColor = Color.Black
        End If
    End Sub

    Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
        If String.IsNullOrEmpty(Me.txtAccountNumber.Text) = False Then
            ' Removes leading and trailing spaces when focus leaves; empty text is left untouched.
            Me.txtAccountNumber.Text = Me.txtAccountNumber.Text.Trim()
        End If
    End Sub

    ''' <summary>
    ''' Enter also fires on keyboard focus such as Tab, which Click does not cover.
    ''' </summary>
    Private Sub txtDateAcquired_Enter(sender As Object, e As EventArgs) Handles txtDateAcquired.Enter
        If sender.text = "MM/DD/YYYY" Then
            'clear the entry
            sender.text = ""
            sender.ForeColor = Color.Black
        Else
            Me.txtDateAcquired.ForeColor = Color.Black
        End If
    End Sub

    Private Sub txtDateSold_Enter(sender As Object, e As EventArgs) Handles txtDateSold.Enter
        If sender.text = "MM/DD/YYYY" Then
            'clear the entry
            sender.text = ""
            sender.ForeColor = Color.Black
        Else
            Me.txtDateSold.ForeColor = Color.Black
        End If
    End Sub
    ''' <summary>
    ''' Returns True only on the paths that call Delete. Every other path returns False, sets
    ''' fc.IsDeleted to False and unchecks the void box.
    ''' </summary>
    Public Function CanDelete() As Boolean
        Dim isOkToDelete As Boolean
        Dim fc As DataList = TryCast(ParentForm, DataList)
        isOkToDelete = True
        ' A corrected form can never be deleted. The user is told why and deletion stops here.
        If Me.chkIsCorrected.Checked = True Then
            MsgBox(BaseIrsFormVm.VoidCorrectedForm, MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(fc.SelectedIrsForm))
            'display help message and don't allow delete. That save of data will act as the correct case.
            Me.chkIsVoid.CheckState = CheckState.Unchecked
            isOkToDelete = False
            fc.IsDeleted = False
        End If
        If isOkToDelete = True Then
            'Check for printing or efiling before we display the template
            If Me.Vm.IsPrinted1099B(EnumUtil.GetEnumDescription(fc.SelectedIrsForm)) = "True" Then
                'message for printed form
                StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidPrintedForm, EnumUtil.GetEnumDescription(fc.SelectedIrsForm), MyMsg.FlagType.MsgBoxErrorProceedCancel Or MyMsg.FlagType.MsgBoxIsYes, MyMsg.DefaultButton.Button3, 0, 0, "Correct Form", "Delete Form", "Cancel", Nothing, 0)
                ' In this prompt a No result deletes the form, a Yes result switches it to a
                ' correction, and anything else cancels.
                If StringUtil.RetVar = MsgBoxResult.No = True Then
                    isOkToDelete = True
                    Delete()
                    fc.IsDeleted = True
                ElseIf StringUtil.RetVar = MsgBoxResult.Yes Then
                    Me.chkIsVoid.CheckState = CheckState.Unchecked
                    isOkToDelete = False
                    fc.IsDeleted = False
                    ' Marks the form as corrected and resets its tax data, so the next save acts
                    ' as the correction. The CorrectMessage dialog is then shown modally and
                    ' disposed.
                    Me.chkIsCorrected.Checked = True
                    ResetTaxDataForCorrection()
                    'displaying correct message box as we reset the data
                    Dim correctform As New CorrectMessage()
                    correctform.ShowDialog(Me)
                    correctform.Dispose()
                Else
                    Me.chkIsVoid.CheckState = CheckState.Unchecked
                    isOkToDelete = False
                    fc.IsDeleted = False
                End If

            ElseIf Me.Vm.IsEfiled1099B(EnumUtil.GetEnumDescription(fc.SelectedIrsForm)) = "True" Then
                'message for efiled form
                MsgBox(BaseIrsFormVm.VoidEfiledForm, MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(fc.SelectedIrsForm))
                ' An e-filed form is blocked outright with no choice offered.
                Me.chkIsVoid.CheckState = CheckState.Unchecked
                isOkToDelete = False
                fc.IsDeleted = False
            Else
                ' A form that is neither printed nor e-filed gets a two-button Cancel or Delete
                ' Form prompt.
                StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidRegularForm, EnumUtil.GetEnumDescription(fc.SelectedIrsForm), MyMsg.FlagType.MsgBoxErrorProceedCancel Or MyMsg.FlagType.MsgBoxIsYes, MyMsg.DefaultButton.Button2, 0, 0, "Cancel", "Delete Form", Nothing, Nothing, 0)
                ' As in the printed case, only a No result deletes.
                If StringUtil.RetVar = MsgBoxResult.No = True Then
                    isOkToDelete = True
                    Delete()
                    fc.IsDeleted = True
                Else
                    Me.chkIsVoid.CheckState = CheckState.Unchecked
                    isOkToDelete = False
                    fc.IsDeleted = False
                End If
            End If

        End If
        Return isOkToDelete
    End Function
    Private Sub txtRecipientNameFirst_TextChanged(sender As Object, e As EventArgs) Handles txtRecipientNameFirst.TextChanged

    End Sub
End Class
