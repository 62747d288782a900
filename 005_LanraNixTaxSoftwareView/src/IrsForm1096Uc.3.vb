' Lets the user pick one IRS form type by checkbox, loads that filer's finished, non-void
' recipients for the form into the parent DataList grid, and refreshes the 1096 totals. It also
' formats phone and fax input as it is typed. IrsFormData_CheckedChanged records the chosen type
' in GetFormType and calls SetTaxForm. SetTaxForm fills the grid through
' PopulateFilledRecipientsChange and then runs the reset, fill and format steps. Both depend on
' the parent form being a DataList and on Vm.CurrRecipientVm.ParentFilerVm being set.
Imports System.Text.RegularExpressions
Imports LanraNix.TaxSoftware.ViewModel

Partial Public Class IrsForm1096Uc
    Inherits System.Windows.Forms.UserControl

#Region "Checkbox Selection"
    Private Sub IrsFormData_CheckedChanged(sender As Object, e As EventArgs) _
        Handles IrsFormDataW2g.CheckedChanged, IrsFormData1099G.CheckedChanged, IrsFormData1099Int.CheckedChanged, IrsFormData1099K.CheckedChanged,
        IrsFormData1098Q.CheckedChanged, IrsFormData1098E.CheckedChanged, IrsFormData1099Div.CheckedChanged, IrsFormData1098C.CheckedChanged,
        IrsFormData1098.CheckedChanged, IrsFormData1097BTC.CheckedChanged, IrsFormData1098t.CheckedChanged, IrsFormData1099c.CheckedChanged,
        IrsFormData1099Cap.CheckedChanged, IrsFormData1099b.CheckedChanged, IrsFormData1099Misc.CheckedChanged, IrsFormData1099Ltc.CheckedChanged,
        IrsFormData1099A.CheckedChanged, IrsFormData1098F.CheckedChanged, IrsFormData3922.CheckedChanged, IrsFormData5498.CheckedChanged,
        IrsFormData5498Esa.CheckedChanged, IrsFormData5498QA.CheckedChanged, IrsFormData1099Q.CheckedChanged, IrsFormData1099Sa.CheckedChanged,
        IrsFormData1099R.CheckedChanged, IrsFormData1099S.CheckedChanged, IrsFormData1099QA.CheckedChanged, IrsFormData1099SB.CheckedChanged,
        IrsFormData3921.CheckedChanged, IrsFormData1099Patr.CheckedChanged, IrsFormData1099Oid.CheckedChanged, IrsFormData1099Nec.CheckedChanged,
        IrsFormData1099LS.CheckedChanged


        ' Only a check starts a selection; an uncheck is handled in the ElseIf below, and only for
        ' the box that is currently selected.
        If sender.CheckState = CheckState.Checked Then

            ' Set the form checkbox numbers            
            GetFormType = sender.Name

            Call ResetCheckbox(sender)
            ' GetFormType is set before this call. When the form has no rows, it is cleared again
            ' and the box is unchecked. That uncheck raises this handler again, but GetFormType is
            ' then empty, so the ElseIf does not match and nothing more runs.
            If SetTaxForm(sender.Name, Vm.CurrRecipientVm.ParentFilerVm.Id) = "1" Then
                MsgBox("No 1096 information for this form type.", vbExclamation + vbOKOnly, "1096")
                GetFormType = String.Empty
                sender.CheckState = CheckState.Unchecked
            Else
                ' A successful selection resets the parent's filing-method filter to "All".
                TryCast(Me.ParentForm, DataList).cbGetCalvitro.Text = "All"
            End If

            ' This maps the checkbox name to the printed form name, such as IrsFormData1099Nec to
            ' "1099-NEC". Types not listed here, and a selection rejected above, give an empty
            ' GetFormName.
            Select Case GetFormType
                Case NameOf(IrsFormData1098)
                    GetFormName = "1098"
                Case NameOf(IrsFormData1098E)
                    GetFormName = "1098-E"
                Case NameOf(IrsFormData1098t)
                    GetFormName = "1098-T"
                Case NameOf(IrsFormData1099A)
                    GetFormName = "1099-A"
                Case NameOf(IrsFormData1099b)
                    GetFormName = "1099-B"
                Case NameOf(IrsFormData1099c)
                    GetFormName = "1099-C"
                Case NameOf(IrsFormData1099Div)
                    GetFormName = "1099-DIV"
                Case NameOf(IrsFormData1099G)
                    GetFormName = "1099-G"
                Case NameOf(IrsFormData1099Int)
                    GetFormName = "1099-INT"
                Case NameOf(IrsFormData1099Misc)
                    GetFormName = "1099-MISC"
                Case NameOf(IrsFormData1099Nec)
                    GetFormName = "1099-NEC"
                Case NameOf(IrsFormData1099Patr)
                    GetFormName = "1099-PATR"
                Case NameOf(IrsFormData1099R)
                    GetFormName = "1099-R"
                Case NameOf(IrsFormData1099S)
                    GetFormName = "1099-S"
                Case NameOf(IrsFormData5498)
                    GetFormName = "5498"
                Case NameOf(IrsFormDataW2g)
                    GetFormName = "W-2G"
                Case Else
                    GetFormName = String.Empty
            End Select


        ElseIf sender.CheckState = CheckState.Unchecked AndAlso sender.name = GetFormType Then
            ' Clearing GetFormType and passing an empty form type makes SetTaxForm empty the
            ' shared DtTax and detach the grid.
            sender.CheckState = CheckState.Unchecked
            GetFormType = String.Empty
            SetTaxForm(String.Empty, Vm.CurrRecipientVm.ParentFilerVm.Id)
        End If

    End Sub

    '############################################################
    ' Search tax data, fill datagrid and calculate total    ' 
    '############################################################
    Public Function SetTaxForm(formType As String,
                               filerId As String,
                               Optional findAll As Integer = 2) As String

        ' This returns "1" when no rows match and an empty string otherwise. It also returns an
        ' empty string after an error, because msg is still empty when the catch shows the
        ' message. findAll is passed on as notCalvitroFiling, so rows whose IsCalviTro equals it are
        ' left out.
        Const NO_DATA As String = "1"
        Dim msg As String = String.Empty

        Try
            If Not String.IsNullOrEmpty(formType) Then

                ' The same query runs twice, once here to fill the grid and again below to count
                ' rows. With the default findAll of 2, rows whose IsCalviTro is 2 are left out.
                If Not Vm.RetrieveTaxData(formType, filerId, findAll) Is Nothing Then
                    Dim dl = TryCast(ParentForm, DataList)
                    ' filerId arrives as a String and is converted to the Integer id parameter
                    ' here.
                    PopulateFilledRecipientsChange(filerId, dl.dgvRecipFormsReadyForFiling, formType, findAll)
                    dl.dgvRecipFormsReadyForFiling.Refresh()
                    dl.dgvRecipFormsReadyForFiling.ClearSelection()
                End If

                ' Check for tax data
                Dim dtTax As DataTable = Vm.RetrieveTaxData(formType, filerId, findAll)
                If dtTax.Rows.Count = 0 Then
                    msg = NO_DATA
                End If
            Else
                ' With no form type, the shared tax table is emptied and the grid is unbound, so
                ' the reset, fill and format steps below see no data.
                BaseIrsFormVm.DtTax.Clear()
                Dim dl = TryCast(ParentForm, DataList)
                dl.dgvRecipFormsReadyForFiling.DataSource = Nothing
                dl.dgvRecipFormsReadyForFiling.ClearSelection()
            End If

            ' Reset taxation data
            Call ResetTaxData()

            ' Fill taxation data if there is any
            Call FillTaxData()

            ' Format taxation data
            Call FormatTaxData()

        Catch ex As Exception
            MsgBox(ex.Message, vbCritical + vbOKOnly, "Set Form 1096")
        End Try

        Return msg
    End Function

    Public Sub PopulateFilledRecipientsChange(id As Integer,
                                       dgv As DataGridView,
                                       formType As String,
                                       notCalvitroFiling As Integer)
        Try
            ' The form type is used as a table name, so only plain identifiers are accepted
            If formType Is Nothing OrElse Not Regex.IsMatch(formType, "^[A-Za-z0-9_]+$") Then
                Exit Sub
            End If
            ' The query keeps one row per distinct recipient. It holds only finished, non-void
            ' records of the given form table that belong to this filer. The table name cannot be
            ' a parameter, so the regex check above limits it: "IrsFormData1099Misc" passes, while
            ' anything with a hyphen or space ends the method early and leaves the grid unchanged.
            Dim strDisplay As String = "Select distinct recip.RecipientEntityId As Id, " &
            "bus.TaxId as RecipientTIN, " &
            "bus.PersNameFirst as RecipientFirstName, " &
            "bus.PersNameLast as RecipientLastName, " &
            "ifnull(bus.EntityName2, '') as RecipientCompanyName, " &
            "recip.Id as RecipId, " &
            "irs.ClientId as ClientId from BusinessEntity bus, Recipient recip, " & formType & " irs" & " where recip.RecipientEntityId = bus.Id And " &
            "irs.RecipientId = recip.Id " &
            "And irs.IsVoid = 0 " &
            "And irs.IsFinished = 1 " &
            "and recip.FilerId = " & id & " " &
            "And irs.IsCalviTro <> " & notCalvitroFiling
            Dim dt As DataTable = _currMdiHostVm.GetDetails(strDisplay)
            ' The TIN is stored encrypted, so each row is decrypted in place before binding, and
            ' the grid shows the plain value.
            For i = 0 To dt.Rows.Count - 1
                dt.Rows(i).Item("RecipientTIN") = Utilities.DataEncryption.Decrypt(dt.Rows(i).Item("RecipientTIN"))
            Next
            ' Any exception before this point is swallowed, so the grid keeps its previous
            ' contents.
            dgv.DataSource = dt
            dgv.ClearSelection()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtPhone_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtPhone.KeyPress, txtFaxNum.KeyPress
        ' Only digits, backspace and "." get through; every other key is dropped before it reaches
        ' the text.
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtPhone_KeyDown(sender As Object, e As KeyEventArgs) Handles txtPhone.KeyDown, txtFaxNum.KeyDown
        ' The last key code is saved so TextChanged can skip auto-formatting while the user
        ' deletes.
        _changeCode = e.KeyCode
    End Sub

    Private Sub txtPhone_TextChanged(sender As Object, e As EventArgs) Handles txtPhone.TextChanged, txtFaxNum.TextChanged

        ' No formatting is done after a backspace or when the box is empty, so deleting a ")" or
        ' "-" does not add it straight back.
        If _changeCode = Keys.Back Or String.IsNullOrEmpty(sender.text) Then
        Else
            ' Each rule checks for an exact length, so typing "5551234" builds the number step by
            ' step. "5" becomes "(5", then "(555" becomes "(555) ", then "(555) 123" becomes
            ' "(555) 123-". Each change raises TextChanged again, but the new length matches no
            ' rule. Pasted text that skips these lengths is not formatted.
            If (sender.text.length = 1 And sender.text.StartsWith("(") = False) Then
                sender.text = "(" + sender.text
                ' The caret is moved to the end, because setting Text would otherwise put it at
                ' the start.
                sender.SelectionStart = Len(sender.Text)
            End If
            If (sender.text.length = 4 And Len(sender.text) - Len(Replace(sender.text, ")", "")) = 0) Then
                sender.text = sender.text + ") "
                sender.SelectionStart = Len(sender.Text)
            End If
            If (sender.text.length = 9 And Len(sender.text) - Len(Replace(sender.text, "-", "")) = 0) Then
                sender.text = sender.text + "-"
                sender.SelectionStart = Len(sender.Text)
            End If
        End If
    End Sub
    Private Sub txtNoPaper_Click(sender As Object, e As EventArgs) Handles txtPhone.Click, txtPersonName.Click, txtFaxNum.Click, txtEmailAddress.Click
        ' The user is only warned here; this handler does not block the edit itself.
        If Not TryCast(Me.ParentForm, DataList).cbGetCalvitro.Text.Contains("Paper") Then
            MsgBox("The 'Paper' filing method must be selected in order to edit this field.", vbExclamation + vbOKOnly, "1096")
        End If
    End Sub

#End Region
    Private Sub IrsFormData1099QA_CheckedChanged(sender As Object, e As EventArgs) Handles IrsFormData1099QA.CheckedChanged

    End Sub


End Class
