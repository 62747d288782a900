' Handles field-level input on the W-2 entry control. SetEventHandlers attaches one shared handler
' per event kind to the check boxes, code combo boxes and text boxes. The Leave handlers rewrite
' what the user typed: amount boxes lose their commas and are re-formatted through
' ValidationList.FormatNumber, and state code boxes are upper-cased. For the Social Security
' wages, Social Security tax, Medicare wages and Social Security tips boxes, AutoBox_Leave also
' checks entries against limits read from Vm, shows reminders and fills in the withheld-tax boxes.
' AutoBox_Leave is attached before AmtBox_Leave on those boxes, so it runs first on the raw text,
' and AmtBox_Leave then formats whatever text it left behind.
Imports LanraNix.TaxSoftware.ViewModel

Partial Class IrsFormw2Uc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Shared Leave handler for every amount box. It removes thousands separators and replaces the
    ''' text with the result of ValidationList.FormatNumber. The boxes named in the branches below
    ''' pass True as the second argument and every other box passes False; for example, txtWages,
    ''' txtFedIncomeTWH and txtLocalWages1 reach the Else branch.
    ''' </summary>
    Private Sub AmtBox_Leave(sender As System.Object, e As System.EventArgs)
        Dim Input As String
        Dim Temp As System.Windows.Forms.TextBox
        ' The cast fails for any sender that is not a TextBox; SetEventHandlers attaches this
        ' handler only to text boxes.
        Temp = CType(sender, System.Windows.Forms.TextBox)
        Input = Temp.Text
        ' MaxLength is set on each leave, after the text has been read. It limits later typing to
        ' 15 characters but does not shorten text already present or text assigned in code.
        Temp.MaxLength = 15
        ' For example, "12,345.60" becomes "12345.60" before formatting, so text this handler
        ' already formatted can be formatted again on the next leave.
        Input = Replace(Input, ",", String.Empty)
        ' sender is an Object and its Name is read late-bound here, which relies on Option Strict
        ' being off.
        If (sender.name = "txtSSWages") Then
            Temp.Text = ValidationList.FormatNumber(Input, True)
        ElseIf (sender.name = "txtSSTWH") Then
            Temp.Text = ValidationList.FormatNumber(Input, True)
        ElseIf (sender.name = "txtMedicareWagesTips") Then
            Temp.Text = ValidationList.FormatNumber(Input, True)
        ElseIf (sender.name = "txtMedicareTWH") Then
            Temp.Text = ValidationList.FormatNumber(Input, True)
        ElseIf (sender.name = "txtSSTips") Then
            Temp.Text = ValidationList.FormatNumber(Input, True)
        ElseIf (sender.name = "txtAmtA") Then
            Temp.Text = ValidationList.FormatNumber(Input, True)
        ElseIf (sender.name = "txtAmtB") Then
            Temp.Text = ValidationList.FormatNumber(Input, True)
        ElseIf (sender.name = "txtAmtC") Then
            Temp.Text = ValidationList.FormatNumber(Input, True)
        ElseIf (sender.name = "txtAmtD") Then
            Temp.Text = ValidationList.FormatNumber(Input, True)
        ElseIf (sender.name = "txtStateWages1") Then
            Temp.Text = ValidationList.FormatNumber(Input, True)
        ElseIf (sender.name = "txtStateWages2") Then
            Temp.Text = ValidationList.FormatNumber(Input, True)
        ElseIf (sender.name = "txtStateIncomeTax1") Then
            Temp.Text = ValidationList.FormatNumber(Input, True)
        ElseIf (sender.name = "txtStateIncomeTax2") Then
            Temp.Text = ValidationList.FormatNumber(Input, True)
        Else
            Temp.Text = ValidationList.FormatNumber(Input, False)
        End If
    End Sub

    ''' <summary>
    ''' Leave handler for the four boxes whose values feed limits or computed taxes. Blank input
    ''' ends the handler without touching any box, so clearing a wage box leaves its withheld-tax
    ''' box as it was. Any exception is caught by the empty Catch, and the handler then stops with
    ''' no further changes.
    ''' </summary>
    Private Sub AutoBox_Leave(sender As System.Object, e As System.EventArgs)
        Try
            Dim dInput As Decimal
            Dim sInput As String

            If String.IsNullOrWhiteSpace(sender.text) OrElse Not IsNumeric(sender.text) Then
                dInput = 0
            Else
                dInput = CDec(sender.text.Replace(",", String.Empty))
            End If

            ' The commas are removed again so that the checks below compare plain numbers, such as
            ' 1234.5 rather than 1,234.5.
            sInput = sender.text.Replace(",", String.Empty)

            If Not String.IsNullOrWhiteSpace(sInput) Then
                Dim margin As String = ValidationList.FormatNumber(sInput, False)
                ' Text that is not a number makes CDec throw here, so none of the checks or
                ' calculations below run for it.
                dInput = CDec(sInput)

                ' Box 3: an entry above Vm.SocialWagesAmount is replaced by that amount after the
                ' reminder. For example, with 50000 entered and a SocialWagesAmount of 40000, the
                ' box becomes the formatted 40000.
                If sender.Name = "txtSSWages" AndAlso Not String.IsNullOrEmpty(sender.text) Then
                    If Not String.IsNullOrWhiteSpace(sInput) Then
                        If (CType(sInput, Double) > Vm.SocialWagesAmount) Then
                            MsgBox("The sum of Box 3 and Box 7 must not be greater than " & Vm.SocialWages, MsgBoxStyle.Information, "Reminder")
                            txtSSWages.Text = ValidationList.FormatNumber(Vm.SocialWagesAmount, False)
                        End If
                    End If
                    ' Runs on every pass through this branch, whether or not the value was capped.
                    ' It re-reads txtSSWages.Text, so the tax is computed from the capped value;
                    ' for example, 40000 with a SocialTaxPercent of 0.05 writes the formatted 2000
                    ' into txtSSTWH, which also raises that box's TextChanged handler.
                    If True Then
                        txtSSTWH.Text = ValidationList.FormatNumber(Convert.ToString(Decimal.Parse(txtSSWages.Text.Replace(",", String.Empty)) * Vm.SocialTaxPercent), False)
                    End If
                End If
                ' Box 4 is only checked against Vm.SocialTaxAmount; unlike Box 3, the entry is
                ' left as typed.
                If sender.Name = "txtSSTWH" AndAlso Not String.IsNullOrEmpty(sender.text) Then
                    If Not String.IsNullOrWhiteSpace(sInput) Then
                        If (CType(sInput, Double) > Vm.SocialTaxAmount) Then
                            MsgBox("Social Security Tax withheld (Box 4) cannot exceed " & Vm.SocialTax, MsgBoxStyle.Information, "Reminder")
                        End If
                    End If
                End If
                ' Medicare tax withheld is recomputed as the wages box times
                ' Vm.MedicareTaxPercent, with no upper-limit check. For example, 10000 at 0.01
                ' gives 100.
                If sender.Name = "txtMedicareWagesTips" AndAlso Not String.IsNullOrEmpty(sender.text) Then
                    txtMedicareTWH.Text = ValidationList.FormatNumber(Convert.ToString(Decimal.Parse(txtMedicareWagesTips.Text.Replace(",", String.Empty)) * Vm.MedicareTaxPercent), False)
                End If
                ' Box 7 is checked as a sum with Box 3 against the same Vm.SocialWagesAmount
                ' limit. For example, Box 3 at 30,000 and Box 7 at 15000 give 45000, which exceeds
                ' a limit of 40000 and shows the reminder, but neither box is changed.
                If sender.Name = "txtSSTips" AndAlso Not String.IsNullOrEmpty(sender.text) Then
                    Dim txtSSWagesAmount As Decimal
                    Dim txtSSTipsAMount As Decimal
                    ' An empty Box 3 counts as zero in the sum check.
                    If Not String.IsNullOrWhiteSpace(txtSSWages.Text) Then
                        ' The Box 3 text is stripped of separators, parsed, passed through
                        ' FormatNumber and converted back to Decimal. A Box 3 value that cannot be
                        ' parsed throws here and ends the handler through the Catch.
                        txtSSWagesAmount = CDec(ValidationList.FormatNumber(Decimal.Parse(txtSSWages.Text.Replace(",", String.Empty)), False))
                    End If
                    txtSSTipsAMount = CDec(sInput)
                    If Not String.IsNullOrWhiteSpace(sInput) Then
                        If (CType((txtSSWagesAmount + txtSSTipsAMount), Double) > Vm.SocialWagesAmount) Then
                            MsgBox("The sum of Box 3 and Box 7 must not be greater than " & Vm.SocialWages, MsgBoxStyle.Information, "Reminder")
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The set event handlers method.
    ''' </summary>
    Private Sub SetEventHandlers()
        ' Each AddHandler adds one more subscription, so this must run only once per control
        ' instance; otherwise every handler would fire repeatedly.
        AddHandler cbIsStatutoryEmployee.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsThirdPartySickPay.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsRetirementPlan.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkStateFiling1.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler chkStateFiling2.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbbCodeA.SelectedValueChanged, AddressOf ComboBox_SelectedValueChanged
        AddHandler cbbCodeB.SelectedValueChanged, AddressOf ComboBox_SelectedValueChanged
        AddHandler cbbCodeC.SelectedValueChanged, AddressOf ComboBox_SelectedValueChanged
        AddHandler cbbCodeD.SelectedValueChanged, AddressOf ComboBox_SelectedValueChanged

        ' TextChanged fires for changes made in code as well as typing, so these handlers also run
        ' when the Leave handlers below reformat a box or fill in a withheld-tax box.
        AddHandler txtControlNumber.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtWages.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtFedIncomeTWH.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtSSWages.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtSSTWH.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtMedicareWagesTips.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtMedicareTWH.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtSSTips.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAllocatedTips.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtVerificationCode.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtDependentCareBenefits.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtNonqualifiedPlans.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtA.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtB.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtC.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtD.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOtherLine1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOtherAmt1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOtherLine2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOtherAmt2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOtherLine3.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOtherAmt3.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateCode1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateCode2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateId1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateId2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateWages1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateWages2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIncomeTax1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIncomeTax2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalWages1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalWages2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalIncomeTax1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalIncomeTax2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalityName1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalityName2.TextChanged, AddressOf TextBox_TextChanged
        ' Only the two state code boxes get upper-casing on leave.
        AddHandler txtStateCode1.Leave, AddressOf StateBox_Leave
        AddHandler txtStateCode2.Leave, AddressOf StateBox_Leave
        ' These AutoBox_Leave subscriptions are added before the AmtBox_Leave ones for the same
        ' boxes. Leave handlers run in the order they were added, so the limit checks and tax
        ' calculations see the unformatted text first and AmtBox_Leave formats the result
        ' afterwards.
        AddHandler txtSSWages.Leave, AddressOf AutoBox_Leave
        AddHandler txtSSTWH.Leave, AddressOf AutoBox_Leave
        AddHandler txtMedicareWagesTips.Leave, AddressOf AutoBox_Leave
        AddHandler txtSSTips.Leave, AddressOf AutoBox_Leave

        ' Every amount box gets the formatting handler. Text fields such as txtControlNumber,
        ' txtOtherLine1 and txtLocalityName1 are left out and keep their text as typed.
        AddHandler txtWages.Leave, AddressOf AmtBox_Leave
        AddHandler txtFedIncomeTWH.Leave, AddressOf AmtBox_Leave
        AddHandler txtSSWages.Leave, AddressOf AmtBox_Leave
        AddHandler txtSSTWH.Leave, AddressOf AmtBox_Leave
        AddHandler txtMedicareWagesTips.Leave, AddressOf AmtBox_Leave
        AddHandler txtMedicareTWH.Leave, AddressOf AmtBox_Leave
        AddHandler txtSSTips.Leave, AddressOf AmtBox_Leave
        AddHandler txtAllocatedTips.Leave, AddressOf AmtBox_Leave
        AddHandler txtDependentCareBenefits.Leave, AddressOf AmtBox_Leave
        AddHandler txtNonqualifiedPlans.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtA.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtB.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtC.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtD.Leave, AddressOf AmtBox_Leave
        AddHandler txtOtherAmt1.Leave, AddressOf AmtBox_Leave
        AddHandler txtOtherAmt2.Leave, AddressOf AmtBox_Leave
        AddHandler txtOtherAmt3.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateWages1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateWages2.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateIncomeTax1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateIncomeTax2.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalWages1.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalWages2.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalIncomeTax1.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalIncomeTax2.Leave, AddressOf AmtBox_Leave


        ' Key handling covers the same amount boxes as the Leave formatting above.
        AddHandler txtWages.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtSSWages.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtSSTWH.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtMedicareWagesTips.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtFedIncomeTWH.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtSSWages.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtSSTWH.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtMedicareWagesTips.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtMedicareTWH.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtSSTips.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAllocatedTips.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtDependentCareBenefits.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtNonqualifiedPlans.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtA.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtB.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtC.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtAmtD.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtOtherAmt1.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtOtherAmt2.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtOtherAmt3.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateWages1.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateWages2.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateIncomeTax1.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtStateIncomeTax2.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtLocalWages1.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtLocalWages2.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtLocalIncomeTax1.KeyPress, AddressOf AmtBox_KeyPress
        AddHandler txtLocalIncomeTax2.KeyPress, AddressOf AmtBox_KeyPress
    End Sub
    ''' <summary>
    ''' Upper-cases the state code when focus leaves the box, so "ny" becomes "NY". No length or
    ''' value check is made here.
    ''' </summary>
    Private Sub StateBox_Leave(sender As System.Object, e As System.EventArgs)
        Dim Input As String
        Dim Temp As System.Windows.Forms.TextBox
        Temp = CType(sender, System.Windows.Forms.TextBox)
        Input = Temp.Text
        Temp.Text = UCase(Input)
    End Sub

End Class
