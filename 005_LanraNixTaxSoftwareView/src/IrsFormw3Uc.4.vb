' Wires and runs the W-3 editing control. SetEventHandlers attaches shared handlers to the payer
' and employer checkboxes and to the contact, identifier and amount boxes. Save copies the screen
' into the Vm view model, validates it with W3Validator and commits it only when no errors come
' back. The reset methods rebuild Vm from _currentRecipientVm and blank every field. The payer
' boxes and the employer boxes each act as a one-choice group, kept on mouse-up by unchecking the
' whole group and rechecking the clicked box. Editing is gated on the parent DataList form's
' filing-method combo containing "Paper", and BChange is cleared after a successful save or a full
' reset.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities.View.WinForms
Imports Interfaces
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.Enums

Partial Public Class IrsFormw3Uc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Each AddHandler adds one more subscription, so calling this more than once makes every
    ''' handler run once per call. The one-choice group logic hangs on MouseUp rather than
    ''' CheckedChanged, so setting CheckState from code, as the reset methods do, never regroups the
    ''' boxes.
    ''' </summary>
    Private Sub SetEventHandlers()
        AddHandler cbIs941.CheckedChanged, AddressOf Me.CheckBox_CheckedChanged
        AddHandler cbIsMilitary.CheckedChanged, AddressOf Me.CheckBox_CheckedChanged
        AddHandler cbIs943.CheckedChanged, AddressOf Me.CheckBox_CheckedChanged
        AddHandler cbIs944.CheckedChanged, AddressOf Me.CheckBox_CheckedChanged
        AddHandler cbIsCT1.CheckedChanged, AddressOf Me.CheckBox_CheckedChanged
        AddHandler cbIsHshld.CheckedChanged, AddressOf Me.CheckBox_CheckedChanged
        AddHandler cbIsMedicare.CheckedChanged, AddressOf Me.CheckBox_CheckedChanged
        AddHandler cbIsNoneApply.CheckedChanged, AddressOf Me.CheckBox_CheckedChanged
        AddHandler cbIs501c.CheckedChanged, AddressOf Me.CheckBox_CheckedChanged
        AddHandler cbIsStateLocalNon501c.CheckedChanged, AddressOf Me.CheckBox_CheckedChanged
        AddHandler cbIsStateLocal501c.CheckedChanged, AddressOf Me.CheckBox_CheckedChanged
        AddHandler cbIsFederal.CheckedChanged, AddressOf Me.CheckBox_CheckedChanged
        AddHandler cbIsThirdPartySickPay.CheckedChanged, AddressOf Me.CheckBox_CheckedChanged
        AddHandler txtControlNumber.TextChanged, AddressOf Me.TextBox_TextChanged
        AddHandler txtContactPerson.TextChanged, AddressOf Me.TextBox_TextChanged
        AddHandler txtPhoneNum.TextChanged, AddressOf Me.TextBox_TextChanged
        AddHandler txtFaxNum.TextChanged, AddressOf Me.TextBox_TextChanged
        AddHandler txtEmail.TextChanged, AddressOf Me.TextBox_TextChanged
        AddHandler txtThirdPartySickPay.TextChanged, AddressOf Me.TextBox_TextChanged
        AddHandler txtIncomeBySickPay.TextChanged, AddressOf Me.TextBox_TextChanged
        ' The handler chosen here decides which reset runs on a click; the boxes that reset
        ' unchecks come from _kindOfPayers or _kindOfEmployers, not from this list.
        AddHandler cbIs941.MouseUp, AddressOf Me.cbKindOfPayers_MouseUp
        AddHandler cbIsMilitary.MouseUp, AddressOf Me.cbKindOfPayers_MouseUp
        AddHandler cbIs943.MouseUp, AddressOf Me.cbKindOfPayers_MouseUp
        AddHandler cbIs944.MouseUp, AddressOf Me.cbKindOfPayers_MouseUp
        AddHandler cbIsCT1.MouseUp, AddressOf Me.cbKindOfPayers_MouseUp
        AddHandler cbIsHshld.MouseUp, AddressOf Me.cbKindOfPayers_MouseUp
        AddHandler cbIsMedicare.MouseUp, AddressOf Me.cbKindOfPayers_MouseUp
        AddHandler cbIsNoneApply.MouseUp, AddressOf Me.cbKindOfEmployers_MouseUp
        AddHandler cbIs501c.MouseUp, AddressOf Me.cbKindOfEmployers_MouseUp
        AddHandler cbIsStateLocalNon501c.MouseUp, AddressOf Me.cbKindOfEmployers_MouseUp
        AddHandler cbIsStateLocal501c.MouseUp, AddressOf Me.cbKindOfEmployers_MouseUp
        AddHandler cbIsFederal.MouseUp, AddressOf Me.cbKindOfEmployers_MouseUp
        AddHandler txtIncomeBySickPay.Leave, AddressOf Me.AmtBox_Leave
        ' Hooked to MouseUp, so the sick-pay lock logic runs for mouse clicks only, not for
        ' keyboard toggles or for CheckState set from code.
        AddHandler cbIsThirdPartySickPay.MouseUp, AddressOf Me.cbIsThirdPartySickPay_CheckedChanged
        ' Clicking any of these eight boxes runs the Paper check, which locks or unlocks all eight
        ' together.
        AddHandler txtContactPerson.Click, AddressOf Me.ReadOnly_Click
        AddHandler txtPhoneNum.Click, AddressOf Me.ReadOnly_Click
        AddHandler txtFaxNum.Click, AddressOf Me.ReadOnly_Click
        AddHandler txtEmail.Click, AddressOf Me.ReadOnly_Click
        AddHandler txtOtherEIN.Click, AddressOf Me.ReadOnly_Click
        AddHandler txtEstablishmentNumber.Click, AddressOf Me.ReadOnly_Click
        AddHandler txtControlNumber.Click, AddressOf Me.ReadOnly_Click
        AddHandler txtIncomeBySickPay.Click, AddressOf Me.ReadOnly_Click
        AddHandler txtEstablishmentNumber.KeyPress, AddressOf Me.Numeric_KeyPress
        AddHandler txtControlNumber.KeyPress, AddressOf Me.Numeric_KeyPress
        AddHandler txtIncomeBySickPay.KeyPress, AddressOf Me.AmtBox_KeyPress
        AddHandler txtOtherEIN.KeyPress, AddressOf Me.TaxId_KeyPress

    End Sub

#Region "Public Methods"

    ''' <summary>
    ''' Disables the whole control before blanking it. BChange is cleared last, so the control ends
    ''' marked unchanged whatever the resets' own change events did.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        BChange = False

    End Sub
    ''' <summary>
    ''' Returns the validator's error dictionary. An empty dictionary means the data was committed
    ''' through Vm.UpdateTaxData and BChange was cleared; a non-empty one leaves Vm holding the
    ''' screen values uncommitted, with BChange untouched.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        ' Copying first makes the validator see what is on screen now rather than what Vm held
        ' before.
        CopyViewToVm()

        Dim vc As New W3Validator
        Dim errors = vc.Valid(Vm)
        If errors.Count > 0 Then
            Return errors

        Else
            If errors.Count = 0 Then
                Vm.UpdateTaxData()
                BChange = False
            End If
            Return errors
        End If


    End Function

    ''' <summary>
    ''' Pushes every field into Vm. Identifier and contact text is trimmed, while the amount boxes
    ''' are copied untrimmed, exactly as typed.
    ''' </summary>
    Private Sub CopyViewToVm()
        Vm.ControlNo = Me.txtControlNumber.Text.Trim
        Vm.IsThirdPartySickPay = (Me.cbIsThirdPartySickPay.CheckState <> CheckState.Unchecked)


        ' Only the first checked payer box in this order is recorded. If both 943 and CT-1 were
        ' checked, KindOfPayer gets the 943 description.
        If (Me.cbIs941.CheckState <> CheckState.Unchecked) Then
            Vm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum.Form941ssesIsChecked)
        ElseIf (Me.cbIsMilitary.CheckState <> CheckState.Unchecked) Then
            Vm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum.MilitaryIsChecked)
        ElseIf (Me.cbIs943.CheckState <> CheckState.Unchecked) Then
            Vm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum.Form943IsChecked)
        ElseIf (Me.cbIs944.CheckState <> CheckState.Unchecked) Then
            Vm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum.Form944IsChecked)
        ElseIf (Me.cbIsCT1.CheckState <> CheckState.Unchecked) Then
            Vm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum.FormCt1IsChecked)
        ElseIf (Me.cbIsHshld.CheckState <> CheckState.Unchecked) Then
            Vm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum.HshldIsChecked)
        ElseIf (Me.cbIsMedicare.CheckState <> CheckState.Unchecked) Then
            Vm.KindOfPayer = EnumUtil.GetEnumDescription(KindOfPayerEnum.MedicareIsChecked)
        Else
            ' With no payer box checked, KindOfPayer is cleared only when third-party sick pay is
            ' on; otherwise it keeps whatever value Vm already had.
            If Vm.IsThirdPartySickPay Then
                Vm.KindOfPayer = String.Empty
            End If
        End If

        ' Same first-match rule for the employer group, but with none checked, KindOfEmployer is
        ' left as it was.
        If (Me.cbIsNoneApply.CheckState <> CheckState.Unchecked) Then
            Vm.KindOfEmployer = EnumUtil.GetEnumDescription(KindOfEmployerEnum.NoneApply)
        ElseIf (Me.cbIs501c.CheckState <> CheckState.Unchecked) Then
            Vm.KindOfEmployer = EnumUtil.GetEnumDescription(KindOfEmployerEnum.NonGovernmental501c)
        ElseIf (Me.cbIsStateLocalNon501c.CheckState <> CheckState.Unchecked) Then
            Vm.KindOfEmployer = EnumUtil.GetEnumDescription(KindOfEmployerEnum.StateLocalGovtNon501c)
        ElseIf (Me.cbIsStateLocal501c.CheckState <> CheckState.Unchecked) Then
            Vm.KindOfEmployer = EnumUtil.GetEnumDescription(KindOfEmployerEnum.StateLocalGovt501c)
        ElseIf (Me.cbIsFederal.CheckState <> CheckState.Unchecked) Then

            Vm.KindOfEmployer = EnumUtil.GetEnumDescription(KindOfEmployerEnum.Federal)
        End If
        Vm.Establishment = Me.txtEstablishmentNumber.Text.Trim

        Vm.OtherEin = Me.txtOtherEIN.Text.Trim
        Vm.ContactPerson = Me.txtContactPerson.Text.Trim
        Vm.PhoneNum = Me.txtPhoneNum.Text.Trim
        Vm.FaxNum = Me.txtFaxNum.Text.Trim
        Vm.Email = Me.txtEmail.Text.Trim

        Vm.OfficeOnly = Me.txtOfficeOnly.Text
        Vm.Wages = Me.txtWages.Text
        Vm.FedTax = Me.txtFedIncomeTWH.Text
        Vm.SsWages = Me.txtSSWages.Text
        Vm.SsTax = Me.txtSSTWH.Text
        Vm.MedicareWagesTips = Me.txtMedicareWagesTips.Text
        Vm.MedicareTax = Me.txtMedicareTWH.Text
        Vm.SsTips = Me.txtSSTips.Text
        Vm.AllocatedTips = Me.txtAllocatedTips.Text
        Vm.DependentCareBenefits = Me.txtDependentCareBenefits.Text
        Vm.NonqualifiedPlans = Me.txtNonqualifiedPlans.Text
        Vm.DeferredCompensation = Me.txtDeferredCompensation.Text
        ' Sick-pay income is kept only while the third-party flag is set; with the box unchecked,
        ' any amount still typed there is dropped.
        Vm.IncomeBySickPay = If(Vm.IsThirdPartySickPay, Me.txtIncomeBySickPay.Text, String.Empty)

        Vm.StateCode = Me.cbbState.SelectedText
        Vm.StateWages = Me.txtStateWages.Text
        Vm.StateIncome = Me.txtStateIncome.Text
        Vm.LocalWages = Me.txtLocalWages.Text
        Vm.LocalIncome = Me.txtLocalIncome.Text
        ' This later assignment overwrites the SelectedText value set above, so Vm ends up with
        ' the combo's full text.
        Vm.StateCode = Me.cbbState.Text
        Vm.TotalW2 = Me.txtTotalNumber.Text
    End Sub

    ''' <summary>
    ''' Rebuilds Vm from _currentRecipientVm before clearing the boxes, so the new view model is
    ''' already in place while the clearing raises the TextChanged handlers wired in
    ''' SetEventHandlers.
    ''' </summary>
    Private Sub ResetTaxData()
        Vm = New IrsFormW3Vm(_currentRecipientVm)
        Me.txtControlNumber.Text = String.Empty
        ' Called with no argument, each reset unchecks every box in its group.
        ResetKindOfPayer()
        Me.ResetKindOfEmployers()
        ' Setting CheckState from code raises no MouseUp, so the sick-pay income box's ReadOnly
        ' state is not recomputed here.
        Me.cbIsThirdPartySickPay.CheckState = CheckState.Unchecked
        Me.txtControlNumber.Text = String.Empty
        Me.txtWages.Text = String.Empty
        Me.txtFedIncomeTWH.Text = String.Empty
        Me.txtSSWages.Text = String.Empty
        Me.txtSSTWH.Text = String.Empty
        Me.txtMedicareWagesTips.Text = String.Empty
        Me.txtMedicareTWH.Text = String.Empty
        Me.txtSSTips.Text = String.Empty
        Me.txtAllocatedTips.Text = String.Empty
        Me.txtDependentCareBenefits.Text = String.Empty
        Me.txtNonqualifiedPlans.Text = String.Empty
        Me.txtDeferredCompensation.Text = String.Empty
        Me.txtThirdPartySickPay.Text = String.Empty
        Me.txtIncomeBySickPay.Text = String.Empty
        Me.txtOtherEIN.Text = String.Empty
        Me.txtStateId.Text = String.Empty
        Me.txtStateWages.Text = String.Empty
        Me.txtStateIncome.Text = String.Empty
        Me.txtLocalWages.Text = String.Empty
        Me.txtLocalIncome.Text = String.Empty
        Me.txtContactPerson.Text = String.Empty
        Me.txtPhoneNum.Text = String.Empty
        Me.txtFaxNum.Text = String.Empty
        Me.txtEmail.Text = String.Empty
        Me.txtOfficeOnly.Text = String.Empty
        Me.txtTotalNumber.Text = String.Empty

        cbbState.Text = String.Empty

    End Sub


#Region "KindOfPayer"
    ''' <summary>
    ''' With no argument, every box in _kindOfPayers is unchecked. With a box, only boxes whose
    ''' caption equals its caption are unchecked, so two boxes sharing one caption would both be
    ''' cleared.
    ''' </summary>
    Public Sub ResetKindOfPayer(Optional checkedCb As CheckBox = Nothing)
        For Each cb As CheckBox In _kindOfPayers
            If checkedCb Is Nothing OrElse cb.Text = checkedCb.Text Then
                cb.CheckState = CheckState.Unchecked
            End If
        Next
    End Sub
#End Region

#Region "KindOfEMployer"
    ''' <summary>
    ''' Works like ResetKindOfPayer over _kindOfEmployers; matching is by Text, not by reference.
    ''' </summary>
    Public Sub ResetKindOfEmployers(Optional checkedCb As CheckBox = Nothing)
        For Each cb As CheckBox In _kindOfEmployers
            If checkedCb Is Nothing OrElse cb.Text = checkedCb.Text Then
                cb.CheckState = CheckState.Unchecked
            End If
        Next
    End Sub

#End Region
#End Region


#Region "EventHandlers"

    ''' <summary>
    ''' The parent form must be a DataList, since TryCast yields Nothing otherwise and the member
    ''' access then throws. The filing-method test is a case-sensitive substring match, so any combo
    ''' entry containing "Paper" passes.
    ''' </summary>
    Private Sub cbKindOfPayers_MouseUp(sender As Object, e As EventArgs)
        If Not TryCast(Me.ParentForm, DataList).cbGetCalvitro.Text.Contains("Paper") Then
            ' Inverts Checked through late binding to counter the click's toggle, then exits
            ' before the group logic runs.
            sender.checked = Not sender.checked
            MsgBox("The 'Paper' filing method must be selected in order to edit this field.", MsgBoxStyle.Exclamation, "W-3")
            Exit Sub
        End If


        Dim cb As New CheckBox
        cb = CType(sender, CheckBox)
        ' This unchecks every payer box, then rechecks the clicked one. A clicked box always ends
        ' up checked.
        ResetKindOfPayer()
        cb.CheckState = CheckState.Checked
    End Sub


    ''' <summary>
    ''' Mirrors cbKindOfPayers_MouseUp for the employer group. Clicking a box that is already
    ''' checked leaves it checked, so a click never empties the group.
    ''' </summary>
    Private Sub cbKindOfEmployers_MouseUp(sender As Object, e As EventArgs)
        If Not TryCast(Me.ParentForm, DataList).cbGetCalvitro.Text.Contains("Paper") Then
            sender.checked = Not sender.checked
            MsgBox("The 'Paper' filing method must be selected in order to edit this field.", MsgBoxStyle.Exclamation, "W-3")
            Exit Sub
        End If

        Dim cb As New CheckBox
        cb = CType(sender, CheckBox)
        ResetKindOfEmployers()
        cb.CheckState = CheckState.Checked
    End Sub


    ''' <summary>
    ''' Despite its name, this runs on MouseUp, as wired in SetEventHandlers. It applies the same
    ''' Paper gate, then sets the lock on the sick-pay income box.
    ''' </summary>
    Private Sub cbIsThirdPartySickPay_CheckedChanged(sender As Object, e As EventArgs)
        If Not TryCast(Me.ParentForm, DataList).cbGetCalvitro.Text.Contains("Paper") Then
            sender.checked = Not sender.checked
            MsgBox("The 'Paper' filing method must be selected in order to edit this field.", MsgBoxStyle.Exclamation, "W-3")
            Exit Sub
        End If

        ' The income box is unlocked only when the checkbox is enabled and checked. Unchecking it
        ' locks the box again.
        If Me.cbIsThirdPartySickPay.Enabled Then
            If Me.cbIsThirdPartySickPay.CheckState <> CheckState.Unchecked Then
                Me.txtIncomeBySickPay.ReadOnly = False
                ' Enabled is switched on here but not switched off in the other branches, so after
                ' unchecking, the box stays enabled and only becomes read-only.
                Me.txtIncomeBySickPay.Enabled = True
            Else
                Me.txtIncomeBySickPay.ReadOnly = True
            End If
        Else
            Me.txtIncomeBySickPay.ReadOnly = True
        End If

    End Sub

    ''' <summary>
    ''' Shows the Paper warning only; unlike the other handlers, it does not revert any checkbox
    ''' state.
    ''' </summary>
    Private Sub PaperSelected_CheckedChanged(sender As Object, e As EventArgs)
        If Not TryCast(Me.ParentForm, DataList).cbGetCalvitro.Text.Contains("Paper") Then
            MsgBox("The 'Paper' filing method must be selected in order to edit this field.", MsgBoxStyle.Exclamation, "W-3")
            Exit Sub
        End If

    End Sub


    ''' <summary>
    ''' Reformats the second EIN through StringUtil.GetFormattedTaxId whenever focus leaves the box.
    ''' </summary>
    Private Sub txtOtherEIN_Leave(sender As Object, e As EventArgs) Handles txtOtherEIN.Leave
        txtOtherEIN.Text = StringUtil.GetFormattedTaxId(txtOtherEIN.Text, False)

    End Sub
    Private Sub cbbState_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbbState.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Lets through digits, backspace and a period. Char.IsNumber also accepts other Unicode
    ''' numeric characters. The parentheses, space and hyphen come from txtPhone_TextChanged, not
    ''' from typing.
    ''' </summary>
    Private Sub txtPhone_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFaxNum.KeyPress, txtPhoneNum.KeyPress

        If (Not (Char.IsNumber(e.KeyChar))) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Builds a "(nnn) nnn-" mask as digits arrive. Typing 5 gives "(5"; at "(555" the length-4
    ''' test appends ") " to make "(555) "; at "(555) 123" the length-9 test appends "-". Each
    ''' insert moves the caret to the end.
    ''' </summary>
    Private Sub txtPhone_TextChanged(sender As Object, e As EventArgs) Handles txtFaxNum.TextChanged, txtPhoneNum.TextChanged


        ' _changeCode is set by txtPhone_KeyDown before the text changes. When the last key was
        ' Backspace, nothing is inserted, so separators can be deleted. Empty text also skips the
        ' mask, and Or evaluates both sides.
        If Not (_changeCode = Keys.Back Or String.IsNullOrEmpty(sender.text)) Then
            If (sender.text.Length = 1) And (sender.text.StartsWith("(") = False) Then
                sender.text = "(" & sender.text
                sender.SelectionStart = Len(sender.Text)
            End If
            ' Comparing lengths before and after Replace counts occurrences of ") ", so the suffix
            ' is appended only when the text has none yet.
            If (sender.text.Length = 4) And Len(sender.text) - Len(Replace(sender.text, ") ", "")) = 0 Then
                sender.text = sender.text & ") "
                sender.SelectionStart = Len(sender.Text)
            End If
            If (sender.text.Length = 9) And Len(sender.text) - Len(Replace(sender.text, "-", "")) = 0 Then
                sender.text = sender.text & "-"
                sender.SelectionStart = Len(sender.Text)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Records the key for the TextChanged handler that follows. One field serves both phone boxes
    ''' and holds the last key pressed in either.
    ''' </summary>
    Private Sub txtPhone_KeyDown(sender As Object, e As KeyEventArgs) Handles txtFaxNum.KeyDown, txtPhoneNum.KeyDown
        _changeCode = e.KeyCode
    End Sub

    ''' <summary>
    ''' A click on any of these fields locks or unlocks all eight together, except that the sick-pay
    ''' income box stays locked while Third-party sick pay is unchecked. They stay read-only
    ''' until one is clicked while Paper is selected.
    ''' </summary>
    Private Sub ReadOnly_Click(sender As Object, e As EventArgs)
        Dim dl As DataList = TryCast(Me.ParentForm, DataList)
        Dim msgPtxt As String = "The 'Paper' filing method must be selected"
        Dim msgPtxt2 = " in order to edit this field."
        ' For the sick-pay income box, the pieces join as "The 'Paper' filing method must be
        ' selected and Third-party Sick pay must be checked in order to edit this field."
        Dim msgPtxt3 = " and Third-party Sick pay must be checked"

        If Not dl.cbGetCalvitro.Text.Contains("Paper") Then

            ' The name is read through late binding and compared case-sensitively with the
            ' control's name.
            If sender.name = "txtIncomeBySickPay" Then
                MsgBox(msgPtxt & msgPtxt3 & msgPtxt2, MsgBoxStyle.Exclamation, "W-3")
            Else
                MsgBox(msgPtxt & msgPtxt2, MsgBoxStyle.Exclamation, "W-3")
            End If

            Me.txtContactPerson.ReadOnly = True
            Me.txtPhoneNum.ReadOnly = True
            Me.txtFaxNum.ReadOnly = True
            Me.txtEmail.ReadOnly = True
            Me.txtOtherEIN.ReadOnly = True
            Me.txtEstablishmentNumber.ReadOnly = True
            Me.txtControlNumber.ReadOnly = True
            Me.txtIncomeBySickPay.ReadOnly = True
            Exit Sub
        Else
            Me.txtContactPerson.ReadOnly = False
            Me.txtPhoneNum.ReadOnly = False
            Me.txtFaxNum.ReadOnly = False
            Me.txtEmail.ReadOnly = False
            Me.txtOtherEIN.ReadOnly = False
            Me.txtEstablishmentNumber.ReadOnly = False
            Me.txtControlNumber.ReadOnly = False
            Me.txtIncomeBySickPay.ReadOnly = (Me.cbIsThirdPartySickPay.CheckState = CheckState.Unchecked)
            ' All eight are also enabled, since clearing ReadOnly alone does not make a disabled
            ' box editable.
            Me.txtContactPerson.Enabled = True
            Me.txtPhoneNum.Enabled = True
            Me.txtFaxNum.Enabled = True
            Me.txtEmail.Enabled = True
            Me.txtOtherEIN.Enabled = True
            Me.txtEstablishmentNumber.Enabled = True
            Me.txtControlNumber.Enabled = True
            Me.txtIncomeBySickPay.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Empty body; edits to this box are tracked by TextBox_TextChanged, attached in
    ''' SetEventHandlers.
    ''' </summary>
    Private Sub txtControlNumber_TextChanged(sender As Object, e As EventArgs) Handles txtControlNumber.TextChanged

    End Sub

    ''' <summary>
    ''' Empty body; txtEmail edits also go through TextBox_TextChanged, attached in
    ''' SetEventHandlers.
    ''' </summary>
    Private Sub txtEmail_TextChanged(sender As Object, e As EventArgs) Handles txtEmail.TextChanged

    End Sub
#End Region

End Class
