' Handles edits to the state, state ID, account number and corrected-form fields of a 1099-G form
' control, and decides whether the form may be deleted. Every state check builds a StateCodeVm and
' queries GetStateByStateCode with the typed code and _payerId, using the StateID of the first
' returned row. The two state/ID box pairs run the same logic independently. CanDelete asks the
' user through dialogs, may call Delete or switch the form into correction mode, and reports the
' outcome through both its return value and the parent DataList's IsDeleted.
Imports LanraNix.TaxSoftware.ViewModel
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.Enums


Partial Public Class IrsForm1099GUc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' On each key release in the second state box, copies the first match's trimmed StateID into
    ''' the second ID box; an unmatched code leaves that box unchanged.
    ''' </summary>
    Private Sub txtStateCode2_KeyUp(sender As Object, e As KeyEventArgs) Handles txtState2.KeyUp
        Dim state1 As StateCodeVm
        state1 = New StateCodeVm
        If state1.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count > 0 Then txtStateIDNo2.Text = state1.GetStateByStateCode(txtState2.Text, _payerId).Rows(0).Item("StateID").ToString.Trim
    End Sub
    ''' <summary>
    ''' An empty or all-space state code clears the paired ID box and skips the lookup entirely.
    ''' </summary>
    Private Sub txtState1_Leave(sender As Object, e As EventArgs) Handles txtState1.Leave
        If txtState1.Text.Trim = "" Then
            txtStateIDNo1.Text = String.Empty
            Exit Sub
        End If

        Dim state1 As StateCodeVm
        state1 = New StateCodeVm
        ' With no stored row for this code and payer, both boxes are cleared and the StateId form
        ' is shown modally for the payer and federal number, then disposed by Using.
        If state1.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count = 0 Then
            MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information, "State ID List")
            txtState1.Text = ""
            txtStateIDNo1.Text = ""
            Using s1 As New StateId(_payerId, txtFederalNum.Text)
                s1.ShowDialog(Me)
            End Using
        End If

        ' The lookup runs again with the current box text. The ID is filled only when its box is
        ' blank, so an ID the user already typed is kept; a mismatch is reported later by
        ' txtStateIdNo1_Leave.
        If state1.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count > 0 Then
            If txtStateIDNo1.Text.Trim() = "" Then
                txtStateIDNo1.Text = state1.GetStateByStateCode(txtState1.Text, _payerId).Rows(0).Item("StateID").ToString.Trim
            End If
        End If
    End Sub

    ''' <summary>
    ''' Warns, without changing the text, when a non-blank typed ID differs from the stored StateID;
    ''' both sides are trimmed, so a stored "12-345 " matches a typed "12-345".
    ''' </summary>
    Private Sub txtStateIdNo1_Leave(sender As Object, e As EventArgs) Handles txtStateIDNo1.Leave
        Dim state1 As StateCodeVm
        state1 = New StateCodeVm

        If state1.GetStateByStateCode(txtState1.Text, _payerId).Rows.Count > 0 Then
            If (txtStateIDNo1.Text.Trim() <> "" And txtStateIDNo1.Text.Trim() <> state1.GetStateByStateCode(txtState1.Text, _payerId).Rows(0).Item("StateID").ToString.Trim) Then
                MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same steps as txtState1_Leave, applied to the second state and ID boxes.
    ''' </summary>
    Private Sub txtState2_Leave(sender As Object, e As EventArgs) Handles txtState2.Leave
        If txtState2.Text.Trim = "" Then
            txtStateIDNo2.Text = String.Empty
            Exit Sub
        End If

        Dim state1 As StateCodeVm
        state1 = New StateCodeVm
        If state1.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count = 0 Then
            MsgBox("Please create State Id list for this payer in the State ID form.", MsgBoxStyle.Information, "State ID List")
            txtState2.Text = ""
            txtStateIDNo2.Text = ""
            Using s1 As New StateId(_payerId, txtFederalNum.Text)
                s1.ShowDialog(Me)
            End Using
        End If

        If state1.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count > 0 Then
            If txtStateIDNo2.Text.Trim() = "" Then
                txtStateIDNo2.Text = state1.GetStateByStateCode(txtState2.Text, _payerId).Rows(0).Item("StateID").ToString.Trim
            End If

        End If
    End Sub

    ''' <summary>
    ''' Returns at once only when the state box is exactly empty; a code of spaces still goes to the
    ''' lookup.
    ''' </summary>
    Private Sub txtStateId2_Leave(sender As Object, e As EventArgs) Handles txtStateIDNo2.Leave
        If txtState2.Text = String.Empty Then Return
        Dim state1 As StateCodeVm
        state1 = New StateCodeVm
        If state1.GetStateByStateCode(txtState2.Text, _payerId).Rows.Count > 0 Then
            If (txtStateIDNo2.Text.Trim() <> "" And txtStateIDNo2.Text.Trim() <> state1.GetStateByStateCode(txtState2.Text, _payerId).Rows(0).Item("StateID").ToString.Trim) Then
                MsgBox("Please use the same State ID for this state.", MsgBoxStyle.Exclamation, "State ID")
            End If
        End If
    End Sub

    Private Sub txtAccountNumber_Leave(sender As Object, e As EventArgs) Handles txtAccountNumber.Leave
        If Not String.IsNullOrEmpty(txtAccountNumber.Text) Then
            txtAccountNumber.Text = txtAccountNumber.Text.Trim()
        End If
    End Sub

    ''' <summary>
    ''' Checking resets the tax data for a correction. Unchecking reloads stored values through
    ''' FillTaxData only when Vm.TransId is non-empty, then forces the box to Unchecked.
    ''' </summary>
    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
        If chkIsCorrected.Checked Then
            ResetTaxDataForCorrection()
        Else
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                FillTaxData()
            End If
            chkIsCorrected.CheckState = CheckState.Unchecked
        End If
    End Sub

    ''' <summary>
    ''' Calls Delete itself when the user confirms, so callers should not delete again; IsDeleted on
    ''' the parent DataList mirrors the returned value.
    ''' </summary>
    Public Function CanDelete() As Boolean

        Dim parentDataList = TryCast(ParentForm, DataList)
        CanDelete = True
        ' A corrected form is never deleted: the user is told, the void box is cleared and False
        ' is returned.
        If chkIsCorrected.Checked = True Then
            MsgBox(LanraNix.TaxSoftware.ViewModel.BaseIrsFormVm.VoidCorrectedForm, MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(parentDataList.SelectedIrsForm))
            chkIsVoid.CheckState = CheckState.Unchecked
            CanDelete = False
            parentDataList.IsDeleted = False
        End If
        If CanDelete = True Then

            ' IsPrinted1099G returns text compared with "True". A printed form gets a three-choice
            ' dialog, and its answer is kept in StringUtil.RetVar.
            If Vm.IsPrinted1099G(EnumUtil.GetEnumDescription(parentDataList.SelectedIrsForm)) = "True" Then
                StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidPrintedForm, EnumUtil.GetEnumDescription(parentDataList.SelectedIrsForm), MyMsg.FlagType.Question, MyMsg.DefaultButton.Third, 0, 0, "Correct Form", "Delete Form", "Cancel", Nothing, 0)
                Select Case StringUtil.RetVar
                    Case MsgBoxResult.No
                        CanDelete = True
                        Delete()
                        parentDataList.IsDeleted = True
                    ' Assigning Checked does not raise the Click event, so
                    ' ResetTaxDataForCorrection is called directly before the correction notice is
                    ' shown.
                    Case MsgBoxResult.Yes
                        chkIsVoid.CheckState = CheckState.Unchecked
                        CanDelete = False
                        parentDataList.IsDeleted = False
                        chkIsCorrected.Checked = True
                        ResetTaxDataForCorrection()
                        Using cm As New CorrectMessage
                            cm.ShowDialog(Me)
                        End Using
                    Case Else
                        chkIsVoid.CheckState = CheckState.Unchecked
                        CanDelete = False
                        parentDataList.IsDeleted = False
                End Select
            Else
                ' An unprinted form gets a two-choice dialog; only a No result deletes, and any
                ' other answer cancels.
                StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidRegularForm, EnumUtil.GetEnumDescription(parentDataList.SelectedIrsForm), MyMsg.FlagType.Question, MyMsg.DefaultButton.Second, 0, 0, "Cancel", "Delete Form", Nothing, Nothing, 0)
                Select Case StringUtil.RetVar
                    Case MsgBoxResult.No
                        CanDelete = True
                        Delete()
                        parentDataList.IsDeleted = True
                    Case Else
                        chkIsVoid.CheckState = CheckState.Unchecked
                        CanDelete = False
                        parentDataList.IsDeleted = False
                End Select

            End If
        End If
        Return CanDelete


    End Function

    Private Sub txtAccountNumber_TextChanged(sender As Object, e As EventArgs) Handles txtAccountNumber.TextChanged

    End Sub
End Class
