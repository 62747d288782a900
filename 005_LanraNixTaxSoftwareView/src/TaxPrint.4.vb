Imports LanraNix.Utilities

Partial Friend Class TaxPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the rows selected in lstPayees into lstSSN, marks each one printed for the checked
    ''' form type, then resets both lists. The marking has to happen here, before printing starts.
    ''' </summary>
    Private Sub cmdDown_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdDown.Click
        ' With nothing in the top list there is nothing to mark. lstSSN is not cleared on this
        ' path.
        If Me.lstPayees.Items.Count = 0 Then Exit Sub

        Dim payeeId As String
        Dim payeeFName As String
        Dim lstSSNIndex As Integer = 0
        Dim strHold1, strHold2 As String
        Dim objlstrow As DataRowView

        'clear the up-down list
        Me.lstSSN.Items.Clear()

        '1. add the selected rows to the bottom ListBox-------------------------
        strHold1 = New String(" ", 10)
        ' Every selected item must be a DataRowView, or the For Each cast fails. Column 0 holds
        ' the recipient id and column 1 ends in the two-character trans code.
        For Each objlstrow In lstPayees.SelectedItems
            payeeId = objlstrow(0).ToString
            ' The trimmed tail can be empty or one character. The 10-space gap keeps the last
            ' three characters of the row clear of the id even then.
            payeeFName = Trim(StringUtil.GetRight(objlstrow(1).ToString, 2))
            ' Row layout: id, ten spaces, trans code. For example, id "A12345678" and a column 1
            ' ending "01" give "A12345678          01". The loops read it back with GetLeft(...,9)
            ' and GetRight(...,3) plus Trim. An id longer than 9 characters, or a shorter gap,
            ' breaks that split.
            strHold2 = payeeId & strHold1 & payeeFName
            Me.lstSSN.Items.Add(strHold2)
        Next

        '2. Set printed indicator -- must be done before the print process starts for tax----
        'If no payee is selected and Print is pressed, prompt the user to select from the top window first.
        If lstSSN.Items.Count = 0 Then
            ' This runs when the top list has rows but none is selected. ACA installs talk about
            ' employees, all others about recipients.
            If _currMdiHostVm.SoftwareVersion = Enums.ApplicationPermissionEnum.ACA Then
                MsgBox("Please select employee(s) from the top window first.", MsgBoxStyle.Critical, "Print ACA Form")
                Exit Sub
            Else
                MsgBox("Please select recipient(s) from the top window first.", MsgBoxStyle.Critical, "Print Tax Form")
                Exit Sub
            End If
        End If

        ' lstSSNIndex is never reset between the form blocks below. Only the first checked
        ' option's loop marks anything, and any later loop starts at Count and ends at once. This
        ' relies on exactly one option being checked.
        If Me.optW2.CHECKED = True Then
            ' No call in these loops is guarded. If a SetPrinted call throws, rows before it stay
            ' marked, the rest do not, and the lists are not reset.
            Do Until lstSSNIndex = Me.lstSSN.Items.Count()
                'break up list-values into ssn and other stuff -----------

                Me.txtRecipId.Text = Trim(StringUtil.GetLeft(Me.lstSSN.Items(lstSSNIndex).ToString, 9))
                ' The trans code is the last three characters of the row, trimmed, so the padding
                ' space before a two-character code drops out.
                Me.txtTrans.Text = Trim(StringUtil.GetRight(Me.lstSSN.Items(lstSSNIndex).ToString, 3))

                ' The textboxes carry the parsed values into the call. After the loop they still
                ' hold the last row's id and trans code.
                _vmw2.SetPrintedW2(Me.txtRecipId.Text, Me.txtTrans.Text)
                lstSSNIndex = lstSSNIndex + 1
            Loop
        End If

        If Me.optW2C.CHECKED = True Then
            Do Until lstSSNIndex = Me.lstSSN.Items.Count()
                'break up list-values into ssn and other stuff -----------

                Me.txtRecipId.Text = Trim(StringUtil.GetLeft(Me.lstSSN.Items(lstSSNIndex).ToString, 9))
                Me.txtTrans.Text = Trim(StringUtil.GetRight(Me.lstSSN.Items(lstSSNIndex).ToString, 3))

                _vmw2C.SetPrintedW2C(Me.txtRecipId.Text, Me.txtTrans.Text)
                lstSSNIndex = lstSSNIndex + 1
            Loop
        End If

        If Me.optW2G.CHECKED = True Then
            Do Until lstSSNIndex = Me.lstSSN.Items.Count()
                'break up list-values into ssn and other stuff -----------
                Me.txtRecipId.Text = Trim(StringUtil.GetLeft(Me.lstSSN.Items(lstSSNIndex).ToString, 9))
                Me.txtTrans.Text = Trim(StringUtil.GetRight(Me.lstSSN.Items(lstSSNIndex).ToString, 3))

                _vmW2G.SetPrintedW2G(Me.txtRecipId.Text, Me.txtTrans.Text)
                lstSSNIndex = lstSSNIndex + 1
            Loop
        End If

        ' Same per-row pattern as the W-2 blocks. Only the view model and its SetPrinted method
        ' change.
        If Me.opt99A.CHECKED = True Then      'set printed indicator here 
            Do Until lstSSNIndex = Me.lstSSN.Items.Count()
                'break up list-values into ssn and other stuff -----------
                Me.txtRecipId.Text = Trim(StringUtil.GetLeft(Me.lstSSN.Items(lstSSNIndex).ToString, 9))
                Me.txtTrans.Text = Trim(StringUtil.GetRight(Me.lstSSN.Items(lstSSNIndex).ToString, 3))

                _vm1099A.SetPrinted1099A(Me.txtRecipId.Text, Me.txtTrans.Text)
                lstSSNIndex = lstSSNIndex + 1
            Loop
        End If

        If Me.opt99B.CHECKED = True Then
            Do Until lstSSNIndex = Me.lstSSN.Items.Count()
                'break up list-values into ssn and other stuff -----------
                Me.txtRecipId.Text = Trim(StringUtil.GetLeft(Me.lstSSN.Items(lstSSNIndex).ToString, 9))
                Me.txtTrans.Text = Trim(StringUtil.GetRight(Me.lstSSN.Items(lstSSNIndex).ToString, 3))

                _vm1099B.SetPrinted99B(Me.txtRecipId.Text, Me.txtTrans.Text)
                lstSSNIndex = lstSSNIndex + 1
            Loop
        End If

        If Me.opt99C.CHECKED = True Then
            Do Until lstSSNIndex = Me.lstSSN.Items.Count()
                'break up list-values into ssn and other stuff -----------
                Me.txtRecipId.Text = Trim(StringUtil.GetLeft(Me.lstSSN.Items(lstSSNIndex).ToString, 9))
                Me.txtTrans.Text = Trim(StringUtil.GetRight(Me.lstSSN.Items(lstSSNIndex).ToString, 3))

                _vm1099C.SetPrinted1099C(Me.txtRecipId.Text, Me.txtTrans.Text)
                lstSSNIndex = lstSSNIndex + 1
            Loop
        End If

        If Me.opt99DIV.CHECKED = True Then
            Do Until lstSSNIndex = Me.lstSSN.Items.Count()
                'break up list-values into ssn and other stuff -----------
                Me.txtRecipId.Text = Trim(StringUtil.GetLeft(Me.lstSSN.Items(lstSSNIndex).ToString, 9))
                Me.txtTrans.Text = Trim(StringUtil.GetRight(Me.lstSSN.Items(lstSSNIndex).ToString, 3))

                _vm1099Div.SetPrinted99Div(Me.txtRecipId.Text, Me.txtTrans.Text)
                lstSSNIndex = lstSSNIndex + 1
            Loop
        End If

        If Me.opt99G.CHECKED = True Then
            Do Until lstSSNIndex = Me.lstSSN.Items.Count()
                'break up list-values into ssn and other stuff -----------
                Me.txtRecipId.Text = Trim(StringUtil.GetLeft(Me.lstSSN.Items(lstSSNIndex).ToString, 9))
                Me.txtTrans.Text = Trim(StringUtil.GetRight(Me.lstSSN.Items(lstSSNIndex).ToString, 3))

                _vm1099G.SetPrinted1099G(Me.txtRecipId.Text, Me.txtTrans.Text)
                lstSSNIndex = lstSSNIndex + 1
            Loop
        End If

        If Me.opt99INT.CHECKED = True Then
            Do Until lstSSNIndex = Me.lstSSN.Items.Count()
                'break up list-values into ssn and other stuff -----------
                Me.txtRecipId.Text = Trim(StringUtil.GetLeft(Me.lstSSN.Items(lstSSNIndex).ToString, 9))
                Me.txtTrans.Text = Trim(StringUtil.GetRight(Me.lstSSN.Items(lstSSNIndex).ToString, 3))

                _vm1099Int.SetPrinted99Int(Me.txtRecipId.Text, Me.txtTrans.Text)
                lstSSNIndex = lstSSNIndex + 1
            Loop
        End If

        If Me.opt99MISC.CHECKED = True Then
            Do Until lstSSNIndex = Me.lstSSN.Items.Count()
                'break up list-values into ssn and other stuff -----------
                Me.txtRecipId.Text = Trim(StringUtil.GetLeft(Me.lstSSN.Items(lstSSNIndex).ToString, 9))
                Me.txtTrans.Text = Trim(StringUtil.GetRight(Me.lstSSN.Items(lstSSNIndex).ToString, 3))

                _vm1099Misc.SetPrinted99Misc(Me.txtRecipId.Text, Me.txtTrans.Text)
                lstSSNIndex = lstSSNIndex + 1
            Loop
        End If

        If Me.opt99NEC.CHECKED = True Then
            Do Until lstSSNIndex = Me.lstSSN.Items.Count()
                'break up list-values into ssn and other stuff -----------
                Me.txtRecipId.Text = Trim(StringUtil.GetLeft(Me.lstSSN.Items(lstSSNIndex).ToString, 9))
                Me.txtTrans.Text = Trim(StringUtil.GetRight(Me.lstSSN.Items(lstSSNIndex).ToString, 3))

                _vm1099Nec.SetPrinted99Nec(Me.txtRecipId.Text, Me.txtTrans.Text)
                lstSSNIndex = lstSSNIndex + 1
            Loop
        End If

        If Me.opt99PATR.CHECKED = True Then
            Do Until lstSSNIndex = Me.lstSSN.Items.Count()
                'break up list-values into ssn and other stuff -----------
                Me.txtRecipId.Text = Trim(StringUtil.GetLeft(Me.lstSSN.Items(lstSSNIndex).ToString, 9))
                Me.txtTrans.Text = Trim(StringUtil.GetRight(Me.lstSSN.Items(lstSSNIndex).ToString, 3))

                _vm1099Patr.SetPrinted1099Patr(Me.txtRecipId.Text, Me.txtTrans.Text)
                lstSSNIndex = lstSSNIndex + 1
            Loop
        End If

        If Me.opt99R.CHECKED = True Then
            Do Until lstSSNIndex = Me.lstSSN.Items.Count()
                'break up list-values into ssn and other stuff -----------
                Me.txtRecipId.Text = Trim(StringUtil.GetLeft(Me.lstSSN.Items(lstSSNIndex).ToString, 9))
                Me.txtTrans.Text = Trim(StringUtil.GetRight(Me.lstSSN.Items(lstSSNIndex).ToString, 3))

                _vm1099R.SetPrinted99R(Me.txtRecipId.Text, Me.txtTrans.Text)
                lstSSNIndex = lstSSNIndex + 1
            Loop
        End If

        If Me.opt99S.CHECKED = True Then
            Do Until lstSSNIndex = Me.lstSSN.Items.Count()
                'break up list-values into ssn and other stuff -----------
                Me.txtRecipId.Text = Trim(StringUtil.GetLeft(Me.lstSSN.Items(lstSSNIndex).ToString, 9))
                Me.txtTrans.Text = Trim(StringUtil.GetRight(Me.lstSSN.Items(lstSSNIndex).ToString, 3))

                _vm1099S.SetPrinted1099S(Me.txtRecipId.Text, Me.txtTrans.Text)
                lstSSNIndex = lstSSNIndex + 1
            Loop
        End If

        ' The 1098 family follows the same pattern, one view model each for 1098, 1098-E and
        ' 1098-T.
        If Me.opt98.CHECKED = True Then      'set printed indicator here 
            Do Until lstSSNIndex = Me.lstSSN.Items.Count()
                'break up list-values into ssn and other stuff -----------
                Me.txtRecipId.Text = Trim(StringUtil.GetLeft(Me.lstSSN.Items(lstSSNIndex).ToString, 9))
                Me.txtTrans.Text = Trim(StringUtil.GetRight(Me.lstSSN.Items(lstSSNIndex).ToString, 3))

                _vm1098.SetPrinted1098(Me.txtRecipId.Text, Me.txtTrans.Text)
                lstSSNIndex = lstSSNIndex + 1
            Loop
        End If

        If Me.opt98E.CHECKED = True Then      'set printed indicator here 
            Do Until lstSSNIndex = Me.lstSSN.Items.Count()
                'break up list-values into ssn and other stuff -----------
                Me.txtRecipId.Text = Trim(StringUtil.GetLeft(Me.lstSSN.Items(lstSSNIndex).ToString, 9))
                Me.txtTrans.Text = Trim(StringUtil.GetRight(Me.lstSSN.Items(lstSSNIndex).ToString, 3))

                _vm1098E.SetPrinted1098E(Me.txtRecipId.Text, Me.txtTrans.Text)
                lstSSNIndex = lstSSNIndex + 1
            Loop
        End If

        If Me.opt98T.CHECKED = True Then      'set printed indicator here 
            Do Until lstSSNIndex = Me.lstSSN.Items.Count()
                'break up list-values into ssn and other stuff -----------
                Me.txtRecipId.Text = Trim(StringUtil.GetLeft(Me.lstSSN.Items(lstSSNIndex).ToString, 9))
                Me.txtTrans.Text = Trim(StringUtil.GetRight(Me.lstSSN.Items(lstSSNIndex).ToString, 3))

                _vm1098T.SetPrinted1098T(Me.txtRecipId.Text, Me.txtTrans.Text)
                lstSSNIndex = lstSSNIndex + 1
            Loop
        End If

        If Me.opt5498.CHECKED = True Then
            Do Until lstSSNIndex = Me.lstSSN.Items.Count()
                'break up list-values into ssn and other stuff -----------
                Me.txtRecipId.Text = Trim(StringUtil.GetLeft(Me.lstSSN.Items(lstSSNIndex).ToString, 9))
                Me.txtTrans.Text = Trim(StringUtil.GetRight(Me.lstSSN.Items(lstSSNIndex).ToString, 3))

                _vm5498.SetPrinted5498(Me.txtRecipId.Text, Me.txtTrans.Text)
                lstSSNIndex = lstSSNIndex + 1
            Loop
        End If

        ' ACA FORMS -----------------------------

        If Me.opt1095B.CHECKED = True Then
            ' The ACA blocks use the same id and trans split as the tax forms, so their rows must
            ' follow the same layout.
            Do Until lstSSNIndex = Me.lstSSN.Items.Count()
                'break up list-values into ssn and other stuff -----------
                Me.txtRecipId.Text = Trim(StringUtil.GetLeft(Me.lstSSN.Items(lstSSNIndex).ToString, 9))
                Me.txtTrans.Text = Trim(StringUtil.GetRight(Me.lstSSN.Items(lstSSNIndex).ToString, 3))

                _vm1095B.SetPrinted1095B(Me.txtRecipId.Text, Me.txtTrans.Text)
                lstSSNIndex = lstSSNIndex + 1
            Loop
        End If

        If Me.opt1095C.CHECKED = True Then      'set printed indicator here 
            Do Until lstSSNIndex = Me.lstSSN.Items.Count()
                'break up list-values into ssn and other stuff -----------
                Me.txtRecipId.Text = Trim(StringUtil.GetLeft(Me.lstSSN.Items(lstSSNIndex).ToString, 9))
                Me.txtTrans.Text = Trim(StringUtil.GetRight(Me.lstSSN.Items(lstSSNIndex).ToString, 3))

                _vm1095C.SetPrinted1095C(Me.txtRecipId.Text, Me.txtTrans.Text)
                lstSSNIndex = lstSSNIndex + 1
            Loop
        End If

        ' 1094-B is also marked one row at a time from lstSSN, in the same way as the individual
        ' forms.
        If Me.opt1094B.CHECKED = True Then
            Do Until lstSSNIndex = Me.lstSSN.Items.Count()
                'break up list-values into ssn and other stuff -----------
                Me.txtRecipId.Text = Trim(StringUtil.GetLeft(Me.lstSSN.Items(lstSSNIndex).ToString, 9))
                Me.txtTrans.Text = Trim(StringUtil.GetRight(Me.lstSSN.Items(lstSSNIndex).ToString, 3))

                _vm1094B.SetPrinted1094B(Me.txtRecipId.Text, Me.txtTrans.Text)
                lstSSNIndex = lstSSNIndex + 1
            Loop
        End If

        'need to force the clearing of the memory here
        Utilities.MyMsg.FlushMemory()

        ' This runs even when no form option is checked. In that case nothing is marked and the
        ' user's selection is simply discarded.
        ResetListboxes()
        ' lstSSN is emptied so the next click starts from a clean list. cmdDown clears it again at
        ' the start anyway.
        Me.lstSSN.Items.Clear()
    End Sub

    ''' <summary>
    ''' Closes this window, then every window of the current client, then reopens the tutorial if it
    ''' is enabled.
    ''' </summary>
    Private Sub CmdExit_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles cmdExit.Click
        ' The popup message is closed before the form itself, so it does not outlive its owner.
        Me.ClosePopupMessage()
        ' Close does not end this handler, so the steps below still run after the form has closed.
        Me.Close()
        ' To close all open windows for one client
        My.Forms.MdiHost.CloseForms()
        'Check for tutorial
        Dim tutorialVm As New ViewModel.TutorialOnScreenVm()
        ' CheckTutorial decides whether the on-screen tutorial should reappear once the client's
        ' windows are gone.
        Dim _isTutorial As Boolean = tutorialVm.CheckTutorial()
        If _isTutorial Then
            ' The tutorial form is created after CloseForms has already run, so that call does not
            ' close it.
            Dim frmTutorialOnScreen As New TutorialOnScreen()
            frmTutorialOnScreen.MdiParent = MdiHost
            frmTutorialOnScreen.Show()
            ' Both tab controls are set back to their first page after Show, so the tutorial
            ' always opens at the start.
            frmTutorialOnScreen.tabTutorial.SelectedIndex = 0
            frmTutorialOnScreen.TabACAguide.SelectedIndex = 0
        End If
    End Sub

End Class
