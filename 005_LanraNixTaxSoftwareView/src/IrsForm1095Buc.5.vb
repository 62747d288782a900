' Moves the recipient rows of the form between its controls and the view model, and switches those
' rows between locked and editable. Each row is found by name at run time from a number between 17
' and 34 built into the control names, such as txtL17_TIN or chkIs17Jan. CopyDataToList reads all
' 18 rows into parallel lists on Vm, where list index 0 holds row 17. GiveEmpty locks the TIN,
' birth date and month boxes of every row, and GiveEnable unlocks them again for one row picked by
' its control number. GetNumEmpty formats amount text, and ResetWithoutRecipient disables the
' whole control after clearing its data.
Imports LanraNix.TaxSoftware.ViewModel

Partial Public Class IrsForm1095Buc
    Inherits UserControl

#Region "Members"

#End Region
    'call from other place

    Public Function GetNumEmpty(ByVal dbDataNum As String) As String
        ' Empty or all-blank text returns an empty string instead of a formatted zero. The trimmed
        ' value is only used for this test, and the untrimmed string goes on to the conversion.
        If String.IsNullOrEmpty(dbDataNum.Trim) Then
            Return ""
        End If

        ' Commas are removed so text that is already grouped can be converted and grouped again.
        ' For example, "1,234.5" becomes "1234.5" and is returned as "1,234.50". Text that is
        ' still not a number after this makes CDec throw.
        dbDataNum = Replace(dbDataNum, ",", String.Empty)
        ' The pattern always gives two decimal places and puts group separators in large values.
        ' The 0 before the point keeps a leading digit, so "0" gives "0.00" and ".5" gives "0.50".
        ' Extra decimals are rounded, so "12.345" gives "12.35" under the usual rounding of custom
        ' format strings.
        Return CDec(dbDataNum).ToString("#,###,###,##0.00")
    End Function

    ''' <summary>
    ''' Disables the control first and then clears the payer, recipient and tax data.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        MyBase.Enabled = False
        Me.ResetPayerAndRecipientData()
        Me.ResetTaxData()
        ' BChange is cleared after both resets, so it ends False no matter what the resets did to
        ' it.
        Me.BChange = False
    End Sub
    ''' <summary>
    ''' Copy the data from controller to a object of list
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CopyDataToList()
        Dim lbl As Label
        Dim txt As TextBox
        Dim chk As CheckBox
        Dim sCtl As String = String.Empty
        ' Each list is built fresh with 18 entries, and entry i comes from the controls numbered i
        ' + 17. The lists are parallel, so index 3 in every list belongs to row 20.
        Vm.FNameList = New List(Of String)
        lbl = New Label
        For i As Integer = 0 To 17
            ' Controls.Find with True also searches nested containers. Every named control must
            ' exist, because a missing one gives Nothing and reading its Text then throws.
            lbl = CType(Me.Controls.Find("lblL" + CStr(i + 17) + "_FirstName", True).FirstOrDefault(), Label)
            ' Insert at i on a list that grows from index 0 upward has the same effect as Add.
            Vm.FNameList.Insert(i, lbl.Text)
        Next
        Vm.MNameList = New List(Of String)
        lbl = New Label
        For i As Integer = 0 To 17
            lbl = CType(Me.Controls.Find("lblL" + CStr(i + 17) + "_MI", True).FirstOrDefault(), Label)
            Vm.MNameList.Insert(i, lbl.Text)
        Next
        Vm.LNameList = New List(Of String)
        lbl = New Label
        For i As Integer = 0 To 17
            lbl = CType(Me.Controls.Find("lblL" + CStr(i + 17) + "_LastName", True).FirstOrDefault(), Label)
            Vm.LNameList.Insert(i, lbl.Text)
        Next
        Vm.SsnList = New List(Of String)
        txt = New TextBox
        For i As Integer = 0 To 17
            sCtl = "txtL" + CStr(i + 17) + "_TIN"
            txt = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), TextBox)
            ' The TIN text goes through ExcelUtil.BlankTinInput before it is stored, while the
            ' name and birth date text is stored exactly as shown.
            Vm.SsnList.Insert(i, ExcelUtil.BlankTinInput(txt.Text))
        Next
        Vm.DobList = New List(Of String)
        txt = New TextBox
        For i As Integer = 0 To 17
            sCtl = "DtpL" + CStr(i + 17) + "_Dob"
            ' The birth date control has the Dtp prefix but is cast to TextBox, so it must
            ' actually be a TextBox or CType throws.
            txt = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), TextBox)
            Vm.DobList.Insert(i, txt.Text)
        Next
        Vm.CheckAllMonthList = New List(Of Boolean)
        chk = New CheckBox
        For i As Integer = 0 To 17
            sCtl = "chkIs" + CStr(i + 17) + "AllMonths"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            Vm.CheckAllMonthList.Insert(i, chk.Checked)
        Next
        ' Each row gets its own list of twelve strings, holding Jan at index 0 through Dec at
        ' index 11. A checked box is stored as "True" and an unchecked one as "False", because
        ' CStr is applied to each Boolean.
        Vm.CheckMonthList = New List(Of List(Of String))
        chk = New CheckBox
        For i As Integer = 0 To 17
            Dim sMonth As New List(Of String)
            sCtl = "chkIs" + CStr(i + 17) + "Jan"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            sMonth.Insert(0, CStr(chk.Checked))
            sCtl = "chkIs" + CStr(i + 17) + "Feb"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            sMonth.Insert(1, CStr(chk.Checked))
            sCtl = "chkIs" + CStr(i + 17) + "Mar"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            sMonth.Insert(2, CStr(chk.Checked))
            sCtl = "chkIs" + CStr(i + 17) + "April"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            sMonth.Insert(3, CStr(chk.Checked))
            sCtl = "chkIs" + CStr(i + 17) + "May"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            sMonth.Insert(4, CStr(chk.Checked))
            sCtl = "chkIs" + CStr(i + 17) + "June"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            sMonth.Insert(5, CStr(chk.Checked))
            sCtl = "chkIs" + CStr(i + 17) + "July"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            sMonth.Insert(6, CStr(chk.Checked))
            sCtl = "chkIs" + CStr(i + 17) + "Aug"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            sMonth.Insert(7, CStr(chk.Checked))
            sCtl = "chkIs" + CStr(i + 17) + "Sep"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            sMonth.Insert(8, CStr(chk.Checked))
            sCtl = "chkIs" + CStr(i + 17) + "Oct"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            sMonth.Insert(9, CStr(chk.Checked))
            sCtl = "chkIs" + CStr(i + 17) + "Nov"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            sMonth.Insert(10, CStr(chk.Checked))
            sCtl = "chkIs" + CStr(i + 17) + "Dec"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            sMonth.Insert(11, CStr(chk.Checked))
            ' sMonth is created anew inside the loop, so rows never share a month list.
            Vm.CheckMonthList.Insert(i, sMonth)
        Next
    End Sub
    ''' <summary>
    ''' use add Recipient button show some Recipeint data with no value
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GiveEmpty()
        Dim txt As New TextBox
        Dim chk As CheckBox
        Dim sCtl As String = String.Empty
        ' Locks the editable parts of rows 17 through 34: the TIN and birth date boxes become
        ' read-only, and the AllMonths and monthly checkboxes are disabled. The name labels are
        ' not changed.
        For i As Integer = 0 To 17
            sCtl = "txtL" + CStr(i + 17) + "_TIN"
            txt = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), TextBox)
            txt.ReadOnly = True
        Next
        txt = New TextBox
        For i As Integer = 0 To 17
            sCtl = "DtpL" + CStr(i + 17) + "_Dob"
            txt = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), TextBox)
            txt.ReadOnly = True
        Next
        chk = New CheckBox
        ' AllMonths is disabled together with the twelve month boxes, so no coverage box can be
        ' changed until GiveEnable opens the row.
        For i As Integer = 0 To 17
            sCtl = "chkIs" + CStr(i + 17) + "AllMonths"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            chk.Enabled = False
        Next

        chk = New CheckBox
        For i As Integer = 0 To 17
            Dim sMonth As New List(Of String)
            sCtl = "chkIs" + CStr(i + 17) + "Jan"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            chk.Enabled = False
            sCtl = "chkIs" + CStr(i + 17) + "Feb"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            chk.Enabled = False
            sCtl = "chkIs" + CStr(i + 17) + "Mar"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            chk.Enabled = False
            sCtl = "chkIs" + CStr(i + 17) + "April"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            chk.Enabled = False
            sCtl = "chkIs" + CStr(i + 17) + "May"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            chk.Enabled = False
            sCtl = "chkIs" + CStr(i + 17) + "June"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            chk.Enabled = False
            sCtl = "chkIs" + CStr(i + 17) + "July"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            chk.Enabled = False
            sCtl = "chkIs" + CStr(i + 17) + "Aug"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            chk.Enabled = False
            sCtl = "chkIs" + CStr(i + 17) + "Sep"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            chk.Enabled = False
            sCtl = "chkIs" + CStr(i + 17) + "Oct"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            chk.Enabled = False
            sCtl = "chkIs" + CStr(i + 17) + "Nov"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            chk.Enabled = False
            sCtl = "chkIs" + CStr(i + 17) + "Dec"
            chk = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
            chk.Enabled = False
        Next
    End Sub

    ''' <summary>
    ''' Undoes GiveEmpty for a single row. Unlike the loops above, i is the control number itself
    ''' and no offset is added, so callers pass a value from 17 to 34 and not a list index. For
    ''' example, GiveEnable(20) unlocks txtL20_TIN, DtpL20_Dob and the chkIs20 boxes.
    ''' </summary>
    Private Sub GiveEnable(ByVal i As Integer)
        Dim txt As New TextBox
        Dim obj As Object
        Dim chk As CheckBox
        Dim sCtl As String = String.Empty
        sCtl = "txtL" + CStr(i) + "_TIN"
        txt = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), TextBox)
        txt.ReadOnly = False

        txt = New TextBox
        sCtl = "DtpL" + CStr(i) + "_Dob"
        txt = CType(Me.Controls.Find(sCtl, True).FirstOrDefault(), TextBox)
        txt.ReadOnly = False

        obj = New Object

        chk = New CheckBox
        sCtl = "chkIs" + CStr(i) + "Jan"
        ' TryCast gives Nothing when a control is missing or is not a CheckBox, and setting
        ' Enabled on it then throws. The months are handled in a different order from the other
        ' methods, which has no effect because each box is set on its own.
        chk = TryCast(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
        chk.Enabled = True
        sCtl = "chkIs" + CStr(i) + "Feb"
        chk = TryCast(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
        chk.Enabled = True
        sCtl = "chkIs" + CStr(i) + "April"
        chk = TryCast(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
        chk.Enabled = True
        sCtl = "chkIs" + CStr(i) + "Aug"
        chk = TryCast(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
        chk.Enabled = True
        sCtl = "chkIs" + CStr(i) + "Dec"
        chk = TryCast(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
        chk.Enabled = True
        sCtl = "chkIs" + CStr(i) + "July"
        chk = TryCast(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
        chk.Enabled = True
        sCtl = "chkIs" + CStr(i) + "June"
        chk = TryCast(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
        chk.Enabled = True
        sCtl = "chkIs" + CStr(i) + "Mar"
        chk = TryCast(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
        chk.Enabled = True
        sCtl = "chkIs" + CStr(i) + "May"
        chk = TryCast(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
        chk.Enabled = True
        sCtl = "chkIs" + CStr(i) + "Nov"
        chk = TryCast(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
        chk.Enabled = True
        sCtl = "chkIs" + CStr(i) + "Oct"
        chk = TryCast(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
        chk.Enabled = True
        sCtl = "chkIs" + CStr(i) + "Sep"
        chk = TryCast(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
        chk.Enabled = True
        ' AllMonths is enabled last along with the month boxes, which matches the set that
        ' GiveEmpty disables.
        sCtl = "chkIs" + CStr(i) + "AllMonths"
        chk = TryCast(Me.Controls.Find(sCtl, True).FirstOrDefault(), CheckBox)
        chk.Enabled = True
    End Sub

End Class
