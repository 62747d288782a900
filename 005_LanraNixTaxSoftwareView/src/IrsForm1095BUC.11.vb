' Filters and formats input on a 1095-B form control, and runs its void, correction and
' country-list logic. Key-press handlers block non-digit keys and add dashes to TIN, EIN and US
' postal text. A Leave handler checks birth dates against the tax year in BaseVm.SoftwareTaxYear.
' The void and corrected check boxes consult Vm for printed or e-filed status and set IsDeleted on
' the parent DataList. _changeCode is read by the key filters: when it is 8 they return at once
' and every key passes unfiltered.
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms

Partial Public Class IrsForm1095Buc
    Inherits System.Windows.Forms.UserControl

    '3612

    Private Sub IrsFormFilerChange_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtL34_TIN.KeyPress, txtL33_TIN.KeyPress, txtL32_TIN.KeyPress, txtL31_TIN.KeyPress, txtL30_TIN.KeyPress, txtL29_TIN.KeyPress, txtL28_TIN.KeyPress, txtL27_TIN.KeyPress, txtL26_TIN.KeyPress, txtL25_TIN.KeyPress, txtL24_TIN.KeyPress, txtL23_TIN.KeyPress, txtL22_TIN.KeyPress, txtL21_TIN.KeyPress, txtL20_TIN.KeyPress, txtL19_TIN.KeyPress, txtL18_TIN.KeyPress, txtL17_TIN.KeyPress
        ' Shared by all TIN boxes. KeyPress fires before the character is inserted, so an appended
        ' dash lands ahead of the typed digit. With "123" and key 4 the text becomes "123-" and
        ' then "123-4". With "123-45" and a digit it becomes "123-45-", giving NNN-NN-NNNN. The
        ' dash count is the length minus the length with dashes removed.
        If _changeCode = 8 Then Exit Sub
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
        '1775
        If (sender.text.Length = 3 And Len(sender.text) - Len(Replace(sender.text, "-", "")) = 0) Or (sender.text.Length = 6 And Len(sender.text) - Len(Replace(sender.text, "-", "")) = 1 AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "."c AndAlso e.KeyChar <> "-"c) Then
            sender.text = sender.text + "-"
            ' Moves the caret to the end so the pending character is inserted after the new dash,
            ' not at its old position.
            sender.SelectionStart = Len(sender.Text)
        End If
    End Sub

    Private Sub txtEmployerEin_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtEmployerEin.KeyPress
        ' Unlike the TIN filter, '.' and '-' also pass here. A dash is appended once two
        ' characters are present and no dash exists, so "12" plus 3 becomes "12-3", in NN-NNNNNNN
        ' form.
        If _changeCode = 8 Then Exit Sub
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "."c AndAlso e.KeyChar <> "-"c Then
            e.Handled = True
        End If
        '1776
        If (sender.text.Length = 2 And Len(sender.text) - Len(Replace(sender.text, "-", "")) = 0) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "."c AndAlso e.KeyChar <> "-"c Then
            sender.text = sender.text + "-"
            sender.SelectionStart = Len(sender.Text)
        End If
    End Sub

    Private Sub chkIsVoid_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsVoid.CheckedChanged
        If chkIsVoid.Checked Then
            If Not CanDelete() Then
                chkIsVoid.CheckState = CheckState.Unchecked
            End If
        End If
    End Sub

    Private Sub DtpL17_Dob_Leave(sender As Object, e As EventArgs) Handles DtpL19_Dob.Leave, DtpL18_Dob.Leave, DtpL17_Dob.Leave, txtRecipientDob.Leave, DtpL21_Dob.Leave, DtpL20_Dob.Leave, DtpL23_Dob.Leave, DtpL22_Dob.Leave, DtpL25_Dob.Leave, DtpL24_Dob.Leave, DtpL27_Dob.Leave, DtpL26_Dob.Leave, DtpL29_Dob.Leave, DtpL28_Dob.Leave, DtpL31_Dob.Leave, DtpL30_Dob.Leave, DtpL33_Dob.Leave, DtpL32_Dob.Leave, DtpL34_Dob.Leave
        Dim dateString As String
        Dim parsedDate As DateTime
        Try
            ' Empty text and the "MM/DD/YYYY" placeholder are left alone, so leaving an untouched
            ' field shows no message.
            If Not String.IsNullOrEmpty(sender.text) AndAlso sender.text = "MM/DD/YYYY" = False Then
                If sender.text.ToString.Length <> 10 Then
                    MsgBox("Please enter a valid Date of Birth - MM/DD/YYYY.", MsgBoxStyle.ApplicationModal, "1095-B")
                    Exit Sub
                End If
                ' The late-bound conversion throws on text that is not a date. The Catch below
                ' turns that into the same invalid-date message.
                Dim newDate As DateTime = sender.text
                dateString = newDate.ToString("MM/dd/yyyy")
                ' Upper bound is December 31 of the tax year, so any date later in or after that
                ' year is rejected.
                Dim mDate As DateTime = New DateTime(CInt(BaseVm.SoftwareTaxYear), 12, 31)
                Dim isValidDate = DateTime.TryParse(sender.text, parsedDate)
                If isValidDate = False Then
                    MsgBox("Please enter a valid Date of Birth - MM/DD/YYYY.", MsgBoxStyle.ApplicationModal, "1095-B")
                ElseIf ((parsedDate.Year + 120 < BaseVm.SoftwareTaxYear) OrElse (parsedDate > mDate)) Then
                    Dim fromYear As Integer = BaseVm.SoftwareTaxYear - 120
                    MsgBox("Please enter a valid Date of Birth between the years " & fromYear.ToString & " and " & BaseVm.SoftwareTaxYear.ToString & ".", MsgBoxStyle.ApplicationModal, "1095-B")
                End If
                ' The text is rewritten as MM/dd/yyyy even after a range message, so the
                ' out-of-range value stays in the box.
                sender.text = dateString
            End If

        Catch ex As Exception
            MsgBox("Please enter a valid Date of Birth - MM/DD/YYYY.", MsgBoxStyle.ApplicationModal, "1095-B")
        End Try
    End Sub

    Private Sub cboCountry_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboCountry.SelectedValueChanged
        ' A US postal code is at most 10 characters, as NNNNN-NNNN. Other countries get 15.
        If cboCountry.Text.ToUpper = "UNITED STATES" Then
            txtEmployerPostal.MaxLength = 10
        Else
            txtEmployerPostal.MaxLength = 15
        End If
    End Sub

    Private Sub txtEmployerPostal_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtEmployerPostal.KeyPress
        If _changeCode = 8 Then Exit Sub
        ' Only US postal codes are filtered and dashed; other countries accept any key.
        If cboCountry.Text.ToUpper = "UNITED STATES" Then
            If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "."c AndAlso e.KeyChar <> "-"c Then
                e.Handled = True
            End If

            ' Appends a dash after five characters, so "12345" plus a digit becomes "12345-6".
            If (sender.text.Length = 5 And Len(sender.text) - Len(Replace(sender.text, "-", "")) = 0) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso e.KeyChar <> "."c AndAlso e.KeyChar <> "-"c Then
                sender.text = sender.text + "-"
                sender.SelectionStart = Len(sender.Text)
            End If
        End If
    End Sub

    Private Sub IrsForm1095BUC_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Colors are applied before SetEventHandlers and before BChange is cleared, so setup work
        ' does not count as a user change.
        Style.ChangeFormColors(Me)
        Style.ChangeControlColors(Me)
        BChange = False
        SetEventHandlers()
        lblFormYear.Text = BaseVm.SoftwareTaxYear
    End Sub

    Private Sub chkIsCorrected_Click(sender As Object, e As EventArgs) Handles chkIsCorrected.Click
        ' Checking switches the form to correction mode. Unchecking reloads the stored data when a
        ' record exists (TransId set) and then forces the box unchecked.
        If chkIsCorrected.Checked Then
            ResetTaxDataForCorrection()
        Else
            If Not String.IsNullOrEmpty(Vm.TransId) Then
                FillTaxData()
            End If
            chkIsCorrected.CheckState = CheckState.Unchecked
        End If
    End Sub

    Private Sub CountryList()

        ' Loads country rows from the SQLite data store. The combo is bound only when the first
        ' table has rows, and "US" is preselected.
        Dim dsAcaCountryCode = DBUtils.ExecuteSqLiteDataset(Base.DataConnString, QueryBuilder.GetAcaCountryCode)

        If dsAcaCountryCode.Tables(0) IsNot Nothing AndAlso dsAcaCountryCode.Tables(0).Rows.Count > 0 Then
            cboCountry.DisplayMember = "Name"
            cboCountry.ValueMember = "Code"
            cboCountry.DataSource = dsAcaCountryCode.Tables(0)
            cboCountry.SelectedValue = "US"
        End If

        Dim mdi As New MdiHostVm
        ' The drop-down width is sized through MdiHostVm whether or not any rows were bound.
        cboCountry.DropDownWidth = mdi.DropDownWidth(cboCountry)
    End Sub

    ''' <summary>
    ''' Splits on "/" into slots starting at index 1; slot 0 is never filled. "ab/cd/efgh" gives
    ''' (1)="ab", (2)="cd", (3)="efgh". An empty piece leaves its slot Nothing, and the array holds
    ''' up to 50 pieces.
    ''' </summary>
    Public Function GetSplitDate(mInLine As String) As String()

        Dim position As Integer
        Dim iCount As Integer
        Dim DateSplit(50) As String

        iCount = 1

        For position = 1 To Len(mInLine)
            If Mid$(mInLine, position, 1) = "/" Then
                iCount += 1
            Else
                DateSplit(iCount) = DateSplit(iCount) + Mid$(mInLine, position, 1)
            End If
        Next
        Return DateSplit
    End Function

    ''' <summary>
    ''' Each check sets retValue to False without returning early, so all checks run.
    ''' String-to-number comparisons rely on late-bound conversion; non-numeric parts throw, and the
    ''' Catch returns False with the format message.
    ''' </summary>
    Function ChkDate(sDate As String, dateFormatIndian As Boolean) As Boolean
        Dim retValue As Boolean = True
        Dim DateArr() As String
        Dim Msg As String = String.Empty
        Dim iCount As Integer
        Dim sDay As String
        Dim sMonth As String
        Dim sYear As Object

        Try
            retValue = True
            Msg = ""

            DateArr = GetSplitDate(sDate)

            iCount = 1
            Dim iLoop As Integer = 1
            ' Trimmed input longer than 10 characters fails, and the slash count must be exactly
            ' two, which makes iCount 3.
            If Len(Trim(sDate)) > 10 Then
                retValue = False
            End If
            While iLoop <= Len(sDate)
                If Mid$(sDate, iLoop, 1) = "/" Then
                    iCount = iCount + 1
                End If
                iLoop = iLoop + 1
            End While

            If Not (iCount = 3) Then
                retValue = False
            End If
            ' With dateFormatIndian the first piece is the day; otherwise the first piece is the
            ' month.
            If (dateFormatIndian) Then
                sDay = DateArr(1)
                sMonth = DateArr(2)
            Else
                sDay = DateArr(2)
                sMonth = DateArr(1)
            End If
            sYear = DateArr(3)
            If Trim(sDay) <> "" AndAlso Trim(sMonth) <> "" AndAlso Trim(sYear) <> "" Then
                If Not (IsNumeric(sDay) AndAlso IsNumeric(sMonth) AndAlso IsNumeric(sYear)) Then
                    retValue = False
                End If
            Else
                retValue = False
            End If

            If sMonth <= 0 Or sMonth > 12 Then
                Msg = Msg & "Enter Months Between 1 to 12" & vbCrLf
                retValue = False
            End If

            If sMonth = 1 Or sMonth = 3 Or sMonth = 5 Or sMonth = 7 Or
                    sMonth = 8 Or sMonth = 10 Or sMonth = 12 Then
                If sDay <= 0 Or sDay > 31 Then
                    Msg = Msg & "Enter Days Between 1 to 31" & vbCrLf
                    retValue = False
                End If
            ElseIf sMonth = 4 Or sMonth = 6 Or sMonth = 9 Or sMonth = 11 Then
                If sDay <= 0 Or sDay > 30 Then
                    Msg = Msg & "Enter Days Between 1 to 30" & vbCrLf
                    retValue = False
                End If
            ElseIf sMonth = 2 And (sYear Mod 4 = 0) Then
                If sDay <= 0 Or sDay > 29 Then
                    Msg = Msg & "Enter Days Between 1 to 29" & vbCrLf
                    retValue = False
                End If
            Else
                If sDay <= 0 Or sDay > 28 Then
                    Msg = Msg & "Enter Days Between 1 to 28" & vbCrLf
                    retValue = False
                End If
            End If

        Catch ex As Exception
            retValue = False
            If retValue = False Then
                If (dateFormatIndian) Then
                    '2579
                    MsgBox(Msg & "Date should be in MM/DD/YYYY")
                Else
                    MsgBox(Msg & "Date should be in MM/DD/YYYY")
                End If
            End If
        End Try
        Return retValue
    End Function


    Private Sub txtRecipientDob_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtRecipientDob.KeyPress, DtpL34_Dob.KeyPress, DtpL33_Dob.KeyPress, DtpL32_Dob.KeyPress, DtpL31_Dob.KeyPress, DtpL30_Dob.KeyPress, DtpL29_Dob.KeyPress, DtpL28_Dob.KeyPress, DtpL27_Dob.KeyPress, DtpL25_Dob.KeyPress, DtpL24_Dob.KeyPress, DtpL23_Dob.KeyPress, DtpL22_Dob.KeyPress, DtpL20_Dob.KeyPress, DtpL21_Dob.KeyPress, DtpL19_Dob.KeyPress, DtpL18_Dob.KeyPress, DtpL17_Dob.KeyPress, DtpL26_Dob.KeyPress
        ' Date-of-birth boxes accept only digits and backspace; every other key is swallowed.
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtL17_Name_TextChanged(sender As Object, e As EventArgs) Handles txtL17_Name.TextChanged

    End Sub

    Private Sub cbbCodeA_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbbCodeA.SelectedIndexChanged

    End Sub

    Private Sub txtRecipientDob_Enter(sender As Object, e As EventArgs) Handles txtRecipientDob.Enter, DtpL34_Dob.Enter, DtpL33_Dob.Enter, DtpL32_Dob.Enter, DtpL31_Dob.Enter, DtpL30_Dob.Enter, DtpL29_Dob.Enter, DtpL28_Dob.Enter, DtpL27_Dob.Enter, DtpL25_Dob.Enter, DtpL24_Dob.Enter, DtpL23_Dob.Enter, DtpL22_Dob.Enter, DtpL20_Dob.Enter, DtpL21_Dob.Enter, DtpL19_Dob.Enter, DtpL18_Dob.Enter, DtpL17_Dob.Enter, DtpL26_Dob.Enter
        ' The cast requires every bound DtpL control to be a TextBox, or it throws.
        Dim sender1 As TextBox = CType(sender, TextBox)
        ' Clears the gray-style placeholder on entry and always restores black text for real
        ' input.
        If sender1.Text = "MM/DD/YYYY" Then
            sender1.Text = ""
            sender1.ForeColor = Color.Black
        Else
            sender1.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the form ends up deleted. Every refusal or cancel unchecks chkIsVoid
    ''' and sets the parent DataList's IsDeleted to False. The parent is found with TryCast on
    ''' ParentForm.
    ''' </summary>
    Public Function CanDelete() As Boolean
        Dim bIsVoid As Boolean = True
        Dim mDataList As DataList = TryCast(ParentForm, DataList)
        ' A form marked as corrected cannot be voided, so the printed and e-filed checks are
        ' skipped.
        If chkIsCorrected.Checked Then
            '1922
            '1896
            MsgBox(BaseIrsFormVm.VoidCorrectedForm, MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(mDataList.SelectedIrsForm))
            chkIsVoid.CheckState = CheckState.Unchecked
            bIsVoid = False
            mDataList.IsDeleted = False
        End If
        If bIsVoid Then
            ' For a printed form, a No result deletes it. A Yes result switches to correction: it
            ' checks chkIsCorrected, resets the data and shows CorrectMessage modally. Any other
            ' result cancels.
            If Vm.IsPrinted1095B(EnumUtil.GetEnumDescription(mDataList.SelectedIrsForm)) = "True" Then
                '1927
                '1896
                StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidPrintedForm, EnumUtil.GetEnumDescription(mDataList.SelectedIrsForm), MyMsg.FlagType.Exclamation, MyMsg.DefaultButton.Second, 0, 0, "Correct Form", "Delete Form", "Cancel", Nothing, 0)
                If StringUtil.RetVar = MsgBoxResult.No Then
                    bIsVoid = True
                    Delete()
                    mDataList.IsDeleted = True
                ElseIf StringUtil.RetVar = MsgBoxResult.Yes Then
                    chkIsVoid.CheckState = CheckState.Unchecked
                    bIsVoid = False
                    mDataList.IsDeleted = False
                    ' Setting Checked raises only CheckedChanged, not Click, so
                    ' ResetTaxDataForCorrection is called directly on the next line.
                    chkIsCorrected.Checked = True
                    ResetTaxDataForCorrection()
                    Dim correct As New CorrectMessage
                    correct.ShowDialog(Me)
                    correct.Dispose()
                Else
                    chkIsVoid.CheckState = CheckState.Unchecked
                    bIsVoid = False
                    mDataList.IsDeleted = False
                End If
            Else
                ' An e-filed form cannot be voided; a message is shown and the void is refused.
                If Vm.IsEfiled1095B(EnumUtil.GetEnumDescription(mDataList.SelectedIrsForm)) = "True" Then
                    '1918
                    '1896
                    MsgBox(BaseIrsFormVm.VoidEfiledForm, MsgBoxStyle.Critical, EnumUtil.GetEnumDescription(mDataList.SelectedIrsForm))
                    chkIsVoid.CheckState = CheckState.Unchecked
                    bIsVoid = False
                    mDataList.IsDeleted = False
                Else
                    '3612
                    StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidRegularForm, EnumUtil.GetEnumDescription(mDataList.SelectedIrsForm), MyMsg.FlagType.Exclamation, MyMsg.DefaultButton.First, 0, 0, "Cancel", "Delete Form", Nothing, Nothing, 0)
                    ' For a form neither printed nor e-filed, only a No result deletes; any other
                    ' result cancels.
                    If StringUtil.RetVar = MsgBoxResult.No Then
                        bIsVoid = True
                        Delete()
                        mDataList.IsDeleted = True
                    Else
                        chkIsVoid.CheckState = CheckState.Unchecked
                        bIsVoid = False
                        mDataList.IsDeleted = False
                    End If
                End If
            End If
        End If
        Return bIsVoid
    End Function

    Private Sub DtpL34_Dob_TextChanged(sender As Object, e As EventArgs) Handles DtpL34_Dob.TextChanged

    End Sub

    Private Sub txtRecipientNameFirst_TextChanged(sender As Object, e As EventArgs) Handles txtRecipientNameFirst.TextChanged

    End Sub

    Private Sub cboCountry_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCountry.SelectedIndexChanged

    End Sub

    Private Sub DtpL17_Dob_TextChanged(sender As Object, e As EventArgs) Handles DtpL17_Dob.TextChanged

    End Sub

    Private Sub chkIsCorrected_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsCorrected.CheckedChanged

    End Sub
End Class
