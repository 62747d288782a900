Friend Class FteCalculator

    'Calculator for Full Time Equivalent employees.

    Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click
        picCalculator.Visible = True
        picFTE.Visible = False
        picCalculator.Left = 4
        picFTE.Left = 500
    End Sub


    Private Sub cmdCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalculate.Click

        Dim fteCalc As Double
        Dim partTimeCalc As Double
        Dim ftePartCalc As Double
        Dim myString As String

        myString = "Please enter number of full-time employees " & vbCrLf
        myString = myString & "and/or hours worked by part-time employees."

        'Are the input fields empty?  If so, make the value 0 full time and 0 part time employees.
        If txtFullTime.Text = "" Then
            ' Blank boxes are set to "0" so the zero check below has a number to test.
            txtFullTime.Text = 0
        End If

        If txtPartTime.Text = "" Then
            txtPartTime.Text = 0
        End If

        'If employees and hours entered equals zero. . then tell user to enter a value and get out of here.
        If Val(txtFullTime.Text) = 0 And Val(txtPartTime.Text) = 0 Then
            MsgBox(myString, MsgBoxStyle.Information, "FTE Calculator")
            Exit Sub
        End If

        'Set the full time employees value to a variable and strip out any commas that are in the input.
        fteCalc = Val(Replace(txtFullTime.Text, ",", ""))

        'If the part time field is not blank, load it to a variable, and strip out any commas in the string.
        ' Divide that by 1440 to figure full-time equivalent and chop off the decimal value.
        If txtPartTime.Text <> "" Then
            ' Commas are stripped first because the Leave handlers format the boxes with thousands
            ' separators, and Val stops at the first comma, so "1,500" would read as 1.
            partTimeCalc = Val(Replace(txtPartTime.Text, ",", ""))
            ftePartCalc = partTimeCalc / 1440
            ' Fix drops the fraction, so 3,000 hours give 3000 / 1440 = 2.08, which becomes 2
            ' equivalents.
            ftePartCalc = Fix(ftePartCalc)
        Else
            partTimeCalc = 0
        End If

        'Add FTE and covert part time into equivalent FTE conversion if FTE.
        fteCalc = fteCalc + ftePartCalc

        'Change the lblEmployes caption to the total number of employees.
        lblEmployees.Text = fteCalc
        ' This pattern shows zero as "0" and 12345 as "12,345".
        lblEmployees.Text = (fteCalc.ToString("#,###,###,##0"))

        'Change visibility of pictures to show the results of the calculation.
        picCalculator.Visible = False
        picFTE.Visible = True
        ' Both panels are 473 wide in a 482-wide client area, so the panel moved to Left 500 is
        ' off-screen. Visibility and position are swapped together.
        picCalculator.Left = 500
        picFTE.Left = 4

    End Sub

    Private Sub frmFTE_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'Change visibility of pictures to show the calculator (as opposed to the results of the calculation).
        picCalculator.Visible = True
        picFTE.Visible = False
        picCalculator.Left = 4
        picFTE.Left = 500
    End Sub


    Private Sub txtFullTime_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFullTime.Enter
        'Select existing text in field.
        txtFullTime.SelectionStart = 0
        ' The whole entry is selected so that typing replaces it.
        txtFullTime.SelectionLength = Len(txtFullTime.Text)
    End Sub

    Private Sub txtFullTime_KeyPress(ByVal eventSender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFullTime.KeyPress

        ' The last result is cleared on every keystroke, even a rejected one.
        lblEmployees.Text = ""

        'Only allow numeric entries into the full time text box.
        If Char.IsDigit(e.KeyChar) OrElse e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Then
            ' This will permit the entry.
            e.Handled = False
        Else
            ' This will suppress the entry
            e.Handled = True
        End If
    End Sub

    Private Sub txtFullTime_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtFullTime.Leave
        'Add commas to the number in full time box.
        Dim tb As System.Windows.Forms.TextBox = CType(eventSender, System.Windows.Forms.TextBox)
        Dim d As Double
        ' Text that does not parse, such as an empty box, is left as it is.
        If Double.TryParse(tb.Text, d) Then
            tb.Text = d.ToString("#,###,###,##0")
        End If
    End Sub

    Private Sub txtPartTime_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPartTime.Enter
        'Select existing text in field.
        txtPartTime.SelectionStart = 0
        txtPartTime.SelectionLength = Len(txtPartTime.Text)
    End Sub

    Private Sub txtPartTime_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPartTime.KeyPress
        ' 8 is backspace, 9 is tab and 48 to 57 are the digits. Any other key is set to 0 and
        ' swallowed below.
        Dim KeyAscii As Short = CShort(Asc(eventArgs.KeyChar))
        Select Case KeyAscii
            Case 8, 9
            Case 48 To 57
            Case Else
                KeyAscii = 0
        End Select
        lblEmployees.Text = ""

        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtPartTime_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPartTime.Leave
        'Add commas to the part time field.
        Dim tb As System.Windows.Forms.TextBox = CType(eventSender, System.Windows.Forms.TextBox)
        Dim d As Double
        If Double.TryParse(tb.Text, d) Then
            tb.Text = d.ToString("#,###,###,##0")
        End If
    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        'Clear the inputs.
        txtFullTime.Text = ""
        txtPartTime.Text = ""
        lblEmployees.Text = ""
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
