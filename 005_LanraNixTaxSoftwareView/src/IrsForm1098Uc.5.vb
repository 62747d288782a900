' Drives input handling and the delete-or-correct workflow for this tax form control. The
' acquisition date box inserts slashes while the user types, using the key code that KeyDown
' stores in _changeCode so that backspacing does not add them back. CanDelete checks the form's
' corrected, printed and e-filed status and then deletes the record, puts the form into correction
' mode, or cancels. Every branch that keeps the form clears the void checkbox and sets the parent
' DataList's IsDeleted flag to match the outcome.
Option Strict Off
Option Explicit On

Imports System
Imports System.Windows.Forms
Imports System.Drawing
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms
Partial Public Class IrsForm1098Uc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' This runs on TextChanged despite its name and depends on KeyDown having already stored the
    ''' key in _changeCode. A slash is added when the digit count reaches 2 or 4. For example, "12"
    ''' becomes "12/", and "12/34" becomes "12/34/".
    ''' </summary>
    Private Sub dtpAcquisition_KeyUp(ByVal sender As Object, ByVal e As EventArgs) Handles dtpAcquisition.TextChanged
        If Not (_changeCode = Keys.Back Or String.IsNullOrEmpty(sender.text)) Then
            Me.dtpAcquisition.ForeColor = Color.Black
            If Replace(sender.text, "/", "").Length = 2 Or Replace(sender.text, "/", "").Length = 4 Then
                ' Assigning Text fires this handler again, and on that call the text already ends
                ' in "/", so this check stops the recursion.
                If sender.text.Substring(sender.text.Length - 1) = "/" = False Then 'don't add multiple slashes
                    sender.Text += "/"
                    ' Assigning Text resets the caret, so it is moved back to the end to let
                    ' typing continue.
                    sender.SelectionStart = Len(sender.Text)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Stores the key code for the TextChanged handler that follows, so a Backspace edit skips
    ''' slash insertion.
    ''' </summary>
    Private Sub dtpAcquisition_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles dtpAcquisition.KeyDown
        _changeCode = e.KeyCode
    End Sub
    Private Sub dtpAcquisition_Click(ByVal sender As Object, ByVal e As EventArgs) Handles dtpAcquisition.Click
        ' Clears the "MM/DD/YYYY" placeholder on the first click; the text turns black either way.
        If Me.dtpAcquisition.Text = "MM/DD/YYYY" Then
            Me.dtpAcquisition.Text = ""
            Me.dtpAcquisition.ForeColor = Color.Black
        Else
            Me.dtpAcquisition.ForeColor = Color.Black
        End If
    End Sub
    ''' <summary>
    ''' Removes thousands separators before ValidationList.FormatNumber reformats the amount, so
    ''' "1,234" is parsed as 1234.
    ''' </summary>
    Private Sub AmtBox2_Leave(sender As Object, e As EventArgs)
        Dim txt As TextBox = sender
        Dim lStr As String = txt.Text
        txt.MaxLength = 16
        lStr = Replace(lStr, ",", String.Empty)
        txt.Text = ValidationList.FormatNumber(lStr, True)
    End Sub
    ''' <summary>
    ''' Checking the box resets the data for a correction and shows the notice modally. Unchecking
    ''' reloads the stored data only when TransId is set, meaning the record has been saved.
    ''' </summary>
    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
        If chkIsCorrected.Checked = True Then
            ResetTaxDataForCorrection()
            Using frm As New CorrectMessage()
                frm.ShowDialog(Me)
            End Using
        Else
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                FillTaxData() 'Overwrite Correct.. rather fill the existing data
            End If
            chkIsCorrected.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Delete() is called inside this method, so a True result means the record is already gone.
    ''' Every other path returns False and clears the void checkbox.
    ''' </summary>
    Public Overloads Function CanDelete() As Boolean
        Dim dataList = TryCast(Me.ParentForm, DataList)
        Dim canRemove = True
        If chkIsCorrected.Checked Then
            MsgBox(BaseIrsFormVm.VoidCorrectedForm, MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(dataList.SelectedIrsForm))
            chkIsVoid.CheckState = CheckState.Unchecked
            canRemove = False
            dataList.IsDeleted = False
        End If
        If canRemove Then
            ' The view model returns the status as the string "True", not a Boolean. A No result
            ' from the dialog deletes the record, Yes starts a correction, and any other result
            ' cancels.
            If Vm.IsPrinted1098(EnumUtil.GetEnumDescription(dataList.SelectedIrsForm)) = "True" Then 'True - Printed(Yes), False- Not Printed(NO)
                StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidPrintedForm, EnumUtil.GetEnumDescription(dataList.SelectedIrsForm), MyMsg.FlagType.Question, MyMsg.DefaultButton.DefaultButton3, 0, 0, "Correct Form", "Delete Form", "Cancel", Nothing, 0)
                If StringUtil.RetVar = MsgBoxResult.No Then
                    canRemove = True
                    Delete()
                    dataList.IsDeleted = True
                ElseIf StringUtil.RetVar = MsgBoxResult.Yes Then 'Correct
                    chkIsVoid.CheckState = CheckState.Unchecked
                    canRemove = False
                    dataList.IsDeleted = False
                    chkIsCorrected.Checked = True
                    ResetTaxDataForCorrection()
                    Using frm As New CorrectMessage
                        frm.ShowDialog(Me)
                    End Using
                Else
                    chkIsVoid.CheckState = CheckState.Unchecked
                    canRemove = False
                    dataList.IsDeleted = False
                End If
            ElseIf Vm.IsEfiled1098(EnumUtil.GetEnumDescription(dataList.SelectedIrsForm)) = "True" Then 'Efiled
                MsgBox(BaseIrsFormVm.VoidEfiledForm, MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(dataList.SelectedIrsForm))
                chkIsVoid.CheckState = CheckState.Unchecked
                canRemove = False
                dataList.IsDeleted = False
            Else
                ' For a form that is neither printed nor e-filed, a No result deletes the record
                ' and any other result cancels.
                StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidRegularForm, EnumUtil.GetEnumDescription(dataList.SelectedIrsForm), MyMsg.FlagType.Question, MyMsg.DefaultButton.DefaultButton2, 0, 0, "Cancel", "Delete Form", Nothing, Nothing, 0)
                If StringUtil.RetVar = MsgBoxResult.No Then
                    canRemove = True
                    Delete()
                    dataList.IsDeleted = True
                Else
                    chkIsVoid.CheckState = CheckState.Unchecked
                    canRemove = False
                    dataList.IsDeleted = False
                End If
            End If
        End If
        Return canRemove
    End Function
    ''' <summary>
    ''' Trims spaces from the account number when focus leaves the box; empty text is left as it is.
    ''' </summary>
    Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
        If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then
            txtAccountNumber.Text = txtAccountNumber.Text.Trim
        End If
    End Sub
    Private Sub txtAccountNumber_TextChanged(sender As Object, e As EventArgs) Handles txtAccountNumber.TextChanged
    End Sub
    Private Sub chkIsCorrected_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsCorrected.CheckedChanged

    End Sub
    Private Sub txtRecipientNameFirst_TextChanged(sender As Object, e As EventArgs) Handles txtRecipientNameFirst.TextChanged

    End Sub
End Class
