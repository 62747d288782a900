' Returns employees or payees picked in the lower list to an unprinted state for the tax or ACA
' form whose option button is checked. The Up button handler first copies each selected row into
' lstSSN as a padded key string. It then walks that list, splitting each key back into a recipient
' id and a two-character code. Each pair goes to the SetNotPrinted method of the view model for
' the checked form. Afterwards it frees memory, resets the list boxes, clears lstSSN and resets
' the 1094 button, in that order.
Imports LanraNix.Utilities

Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' lstSSN serves as a scratch list for this one call: it is filled from the selection, read by
    ''' the form loops, and emptied again at the end.
    ''' </summary>
    Private Sub cmdUp_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdUp.Click
        'Up button for printing
        Dim ssn As String
        Dim k As Integer
        Dim tempssn As String
        Dim temptrans As String
        Dim newname As String

        ' An empty lower list leaves at once, before lstSSN or txtLink is touched, so both keep
        ' whatever they held before.
        If lstPrinted.Items.Count = 0 Then Exit Sub

        ' One index is shared by every form block below and is never set back to zero. After the
        ' first checked option's loop has run, k equals the item count, so any later block's loop
        ' body does not run.
        k = 0
        lstSSN.Items.Clear()
        ' Ten spaces sit between the id and the code so each half can be cut back out by position.
        ' With a nine-character id "123456789" and code "07", the key is 21 characters: the
        ' leftmost nine give the id, and the rightmost three are " 07", which trims to "07".
        temptrans = New String(" "c, 10)
        ' This is set before the selection check, so txtLink is updated even when the method then
        ' stops with a message.
        txtLink.Text = StrFormLink

        Dim view As DataRowView
        ' Only highlighted rows are used. Column 0 supplies the id, and the last two characters of
        ' column 1, trimmed, supply the code.
        For Each view In lstPrinted.SelectedItems 'this is now the employee list - suck name from the list and add to the big list
            ssn = view(0).ToString
            ' A column-1 value of one character yields a one-character code. The rightmost three
            ' characters of the key are then two spaces plus that character, which Trim reduces
            ' back to the single character.
            tempssn = Trim(StringUtil.GetRight(view(1).ToString, 2))
            newname = ssn & temptrans & tempssn
            lstSSN.Items.Add(newname)
        Next

        ' lstSSN was cleared above, so an empty list here means nothing was selected. The user is
        ' told and no view model is called.
        If lstSSN.Items.Count = 0 Then
            ' Only the wording and caption of the message depend on the version; the exit is the
            ' same either way.
            If _currMdiHostVm.SoftwareVersion = Enums.ApplicationPermissionEnum.Aca Then
                MsgBox("Please select employee(s) from the bottom window first.", MsgBoxStyle.Critical, "Print ACA Form")
            Else
                MsgBox("Please select recipient(s)/payee(s) from the bottom window first.", MsgBoxStyle.Critical, "Print Tax Form")
            End If
            Exit Sub
        End If

        ' Every form block below repeats this shape. It cuts the id (leftmost nine characters,
        ' trimmed) and the code (rightmost three, trimmed) out of each key. It places them in
        ' txtRecipId and txtTrans and hands both strings to that form's view model.
        If opt1095B.Checked = True Then
            Do Until k = lstSSN.Items.Count
                ' An id shorter than nine characters picks up padding spaces in its leftmost nine,
                ' which Trim removes. An id longer than nine is cut to nine.
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(k).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(k).ToString, 3))
                ' The text boxes act as carriers for the call. After the loop they still show the
                ' last key's id and code.
                _vm1095B.SetNotPrinted1095B(txtRecipId.Text, txtTrans.Text)
                k = k + 1
            Loop
        End If

        ' Because k is not reset, this loop only processes items if no earlier block has already
        ' run to the end of lstSSN.
        If opt1095C.Checked = True Then
            Do Until k = lstSSN.Items.Count
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(k).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(k).ToString, 3))
                _vm1095C.SetNotPrinted1095C(txtRecipId.Text, txtTrans.Text)
                k = k + 1
            Loop
        End If

        If opt1094B.Checked = True Then
            Do Until k = lstSSN.Items.Count
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(k).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(k).ToString, 3))
                _vm1094B.SetNotPrinted1094B(txtRecipId.Text, txtTrans.Text)
                k = k + 1
            Loop
        End If

        If opt1094C.Checked = True Then
            Do Until k = lstSSN.Items.Count
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(k).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(k).ToString, 3))
                _vm1094C.SetNotPrinted1094C(txtRecipId.Text, txtTrans.Text)
                k = k + 1
            Loop
        End If
        ' The W-2 family follows the same id-and-code extraction, one view model per form type.
        If optW2.Checked = True Then
            Do Until k = lstSSN.Items.Count
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(k).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(k).ToString, 3))
                _vmw2.SetNotPrintedW2(txtRecipId.Text, txtTrans.Text)
                k = k + 1
            Loop
        End If

        If optW2C.Checked = True Then
            Do Until k = lstSSN.Items.Count
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(k).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(k).ToString, 3))
                _vmw2C.SetNotPrintedW2C(txtRecipId.Text, txtTrans.Text)
                k = k + 1
            Loop
        End If
        If optW2G.Checked = True Then
            Do Until k = lstSSN.Items.Count
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(k).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(k).ToString, 3))
                _vmW2G.SetNotPrintedW2G(txtRecipId.Text, txtTrans.Text)
                k = k + 1
            Loop
        End If


        ' The 1099 blocks differ only in which view model and method receive the id and code; the
        ' method names vary per model and are used as the models define them.
        If opt99A.Checked = True Then

            Do Until k = lstSSN.Items.Count

                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(k).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(k).ToString, 3))
                _vm1099A.SetNotPrinted1099A(txtRecipId.Text, txtTrans.Text)
                k = k + 1
            Loop
        End If

        If opt99B.Checked = True Then
            Do Until k = lstSSN.Items.Count

                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(k).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(k).ToString, 3))
                _vm1099B.SetNotPrinted99B(txtRecipId.Text, txtTrans.Text)
                k = k + 1
            Loop
        End If

        If opt99C.Checked = True Then
            Do Until k = lstSSN.Items.Count

                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(k).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(k).ToString, 3))
                _vm1099C.SetNotPrinted1099C(txtRecipId.Text, txtTrans.Text)
                k = k + 1
            Loop
        End If

        If opt99DIV.Checked = True Then
            Do Until k = lstSSN.Items.Count
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(k).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(k).ToString, 3))
                _vm1099Div.SetNotPrinted99Div(txtRecipId.Text, txtTrans.Text)
                k = k + 1
            Loop
        End If

        If opt99G.Checked = True Then
            Do Until k = lstSSN.Items.Count
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(k).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(k).ToString, 3))
                _vm1099G.SetNotPrinted1099G(txtRecipId.Text, txtTrans.Text)
                k = k + 1
            Loop
        End If

        If opt99INT.Checked = True Then
            Do Until k = lstSSN.Items.Count
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(k).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(k).ToString, 3))
                _vm1099Int.SetNotPrinted99Int(txtRecipId.Text, txtTrans.Text)
                k = k + 1
            Loop
        End If

        If opt99MISC.Checked = True Then
            Do Until k = lstSSN.Items.Count

                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(k).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(k).ToString, 3))
                _vm1099Misc.SetNotPrinted99Misc(txtRecipId.Text, txtTrans.Text)
                k = k + 1
            Loop
        End If

        If opt99NEC.Checked = True Then
            Do Until k = lstSSN.Items.Count
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(k).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(k).ToString, 3))
                _vm1099Nec.SetNotPrinted99Nec(txtRecipId.Text, txtTrans.Text)
                k = k + 1
            Loop
        End If

        If opt99PATR.Checked = True Then
            Do Until k = lstSSN.Items.Count
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(k).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(k).ToString, 3))
                _vm1099Patr.SetNotPrinted1099Patr(txtRecipId.Text, txtTrans.Text)
                k = k + 1
            Loop
        End If

        If opt99R.Checked = True Then
            Do Until k = lstSSN.Items.Count
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(k).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(k).ToString, 3))
                _vm1099R.SetNotPrinted99R(txtRecipId.Text, txtTrans.Text)
                k = k + 1
            Loop
        End If

        If opt99S.Checked = True Then
            Do Until k = lstSSN.Items.Count
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(k).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(k).ToString, 3))
                _vm1099S.SetNotPrinted1099S(txtRecipId.Text, txtTrans.Text)
                k = k + 1
            Loop
        End If

        ' The 1098 family, like the others, relies on k still being at its starting position when
        ' this block is reached.
        If opt98.Checked = True Then
            Do Until k = lstSSN.Items.Count
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(k).ToString, 9))

                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(k).ToString, 3))
                _vm1098.SetNotPrinted1098(txtRecipId.Text, txtTrans.Text)
                k = k + 1
            Loop
        End If

        If opt98E.Checked = True Then
            Do Until k = lstSSN.Items.Count
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(k).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(k).ToString, 3))
                _vm1098E.SetNotPrinted1098E(txtRecipId.Text, txtTrans.Text)
                k = k + 1
            Loop
        End If

        If opt98T.Checked = True Then
            Do Until k = lstSSN.Items.Count
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(k).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(k).ToString, 3))
                _vm1098T.SetNotPrinted1098T(txtRecipId.Text, txtTrans.Text)
                k = k + 1
            Loop
        End If

        ' This is the last form block. If no option was checked, every selected key is built and
        ' then discarded without any view model being called.
        If opt5498.Checked = True Then
            Do Until k = lstSSN.Items.Count
                txtRecipId.Text = Trim(StringUtil.GetLeft(lstSSN.Items(k).ToString, 9))
                txtTrans.Text = Trim(StringUtil.GetRight(lstSSN.Items(k).ToString, 3))
                _vm5498.SetNotPrinted5498(txtRecipId.Text, txtTrans.Text)
                k = k + 1
            Loop
        End If

        'Force garbage collection.
        Utilities.MyMsg.FlushMemory()
        ' The list boxes are reset only after all SetNotPrinted calls are done, so the refreshed
        ' lists can reflect the changed print state.
        ResetListboxes()
        'Reset all the flags for print.
        lstSSN.Items.Clear()
        ' This runs last, after lstSSN has been emptied, on every path that reached the form
        ' blocks.
        ResetButton1094()
    End Sub

End Class
