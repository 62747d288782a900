' IrsForm1095Cuc: the 1095-C entry control that DataList hosts: employer and employee (Part I), lines 7-8,
' lines 14-17 for all 12 months and each month (Part II) and the covered individuals of lines 18-30 (Part III).
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Public Class IrsForm1095Cuc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Unsaved-edit flag read through Changes. TextBox_TextChanged sets it for every text box,
    ''' check box and grid value change.
    ''' </summary>
    Public BChange As Boolean = False
    ''' <summary>
    ''' Holds the form's values between FillTaxData and CopyViewToVm, and performs the retrieve,
    ''' update and delete calls.
    ''' </summary>
    Public Vm As IrsForm1095CVm = New IrsForm1095CVm(Nothing)
    Public Property CurrentMdiHostVm As MdiHostVm

    ''' <summary>
    ''' Thirteen titles, with index 0 for all 12 months and 1-12 for January to December. The same
    ''' index is a MonthBoxes column and, offset by 6, a dgvCovered check-box column.
    ''' </summary>
    Private Shared ReadOnly PeriodTitles As String() = {"All 12 Months", "Jan", "Feb", "Mar", "Apr", "May", "June", "July", "Aug", "Sept", "Oct", "Nov", "Dec"}
    ''' <summary>
    ''' Filer id kept from the last load and written to Vm.CurrFilerId when the form is saved.
    ''' </summary>
    Private _payerId As Integer

    ''' <summary>
    ''' Field adds a caption label at (x, y) and the text box 16 pixels below it while this
    ''' initializer runs, so these controls are in Controls before the constructor body.
    ''' </summary>
    Public ReadOnly txtFilerName As TextBox = Field("Employer", 10, 10, 330)
    Public ReadOnly txtFederalNum As TextBox = Field("Employer EIN", 350, 10, 120)
    Public ReadOnly txtFilerAddress As TextBox = Field("Employer address", 480, 10, 330)
    Public ReadOnly txtFilerPhone As TextBox = Field("Contact telephone", 820, 10, 120)
    Public ReadOnly txtRecipientName As TextBox = Field("Employee", 10, 55, 330)
    Public ReadOnly txtTaxpayerNo As TextBox = Field("Employee SSN", 350, 55, 120)
    Public ReadOnly txtRecipientAddress As TextBox = Field("Employee address", 480, 55, 330)
    Public ReadOnly lblFormYear As New Label With {.Location = New Point(820, 58), .AutoSize = True}
    ''' <summary>
    ''' MaxLength limits the age to 3 characters and the start month to 2; Digits_KeyPress, attached
    ''' in the constructor, limits both to digits.
    ''' </summary>
    Public ReadOnly txtAge As TextBox = Field("7 Age on January 1", 10, 100, 60, 3)
    Public ReadOnly txtStartMonth As TextBox = Field("8 Plan start month", 150, 100, 60, 2)
    Public ReadOnly chkIsCorrected As New CheckBox With {.Text = "Corrected", .Location = New Point(300, 115), .AutoSize = True}
    ''' <summary>
    ''' Void stays disabled until FillTaxData loads a form whose IsCorrected is set.
    ''' </summary>
    Public ReadOnly chkIsVoid As New CheckBox With {.Text = "Void", .Location = New Point(400, 115), .AutoSize = True}
    Public ReadOnly chkIsCoverage As New CheckBox With {.Text = "Employer provided self-insured coverage (Part III)", .Location = New Point(480, 115), .AutoSize = True}
    ''' <summary>Rows: lines 14 (code), 15 (employee share), 16 (code), 17 (ZIP code); columns: all 12 months, January to December.</summary>
    Public ReadOnly MonthBoxes(3, 12) As TextBox
    ''' <summary>
    ''' Rows cannot be added or removed by the user; the constructor creates one row per covered
    ''' line, so the row count is fixed.
    ''' </summary>
    Public ReadOnly dgvCovered As New DataGridView With {.Location = New Point(10, 280), .Size = New Size(930, 330), .AllowUserToAddRows = False,
        .AllowUserToDeleteRows = False, .RowHeadersWidth = 50, .Name = "dgvCovered"}

    Sub New()
        Name = "IrsForm1095Cuc"
        Size = New Size(960, 620)
        Controls.AddRange({lblFormYear, chkIsCorrected, chkIsVoid, chkIsCoverage, dgvCovered})
        For Each t In {txtFilerName, txtFederalNum, txtFilerAddress, txtFilerPhone, txtRecipientName, txtTaxpayerNo, txtRecipientAddress}
            ' Employer and employee values come only from the filer and tax tables, so these boxes
            ' are display-only.
            t.ReadOnly = True
        Next
        Dim lines = {"14", "15", "16", "17"}
        For r = 0 To 3
            Controls.Add(New Label With {.Text = lines(r), .Location = New Point(10, 173 + r * 25), .AutoSize = True})
            For c = 0 To 12
                ' Column labels are added once, on the first row pass. For example, column 12
                ' (Dec) sits at x = 40 + 12 * 70 = 880.
                If r = 0 Then Controls.Add(New Label With {.Text = PeriodTitles(c), .Location = New Point(40 + c * 70, 150), .AutoSize = True})
                MonthBoxes(r, c) = New TextBox With {.Name = "txtL" & lines(r) & "_" & IrsForm1095CVm.Periods(c), .Location = New Point(40 + c * 70, 170 + r * 25),
                    .Width = 64, .MaxLength = If(r = 1, 9, If(r = 3, 5, 2))}
                Controls.Add(MonthBoxes(r, c))
                AddHandler MonthBoxes(r, c).TextChanged, AddressOf TextBox_TextChanged
                If r = 1 Then AddHandler MonthBoxes(r, c).KeyPress, AddressOf AmtBox_KeyPress
            Next
        Next
        For Each col In {"First name", "MI", "Last name", "Suffix", "SSN or TIN", "DOB"}
            ' Columns 0-5 hold the six text fields that CopyViewToVm reads as text(0) to text(5).
            dgvCovered.Columns.Add(New DataGridViewTextBoxColumn With {.HeaderText = col, .Width = 90})
        Next
        For Each title In PeriodTitles
            ' Columns 6-18 are the 13 period check boxes. Only "All 12 Months" is longer than 4
            ' characters, so it alone gets width 60; the month columns get 36.
            dgvCovered.Columns.Add(New DataGridViewCheckBoxColumn With {.HeaderText = title, .Width = If(title.Length > 4, 60, 36)})
        Next
        For line = IrsForm1095CVm.FirstCoveredLine To IrsForm1095CVm.LastCoveredLine
            ' Each row's header shows its form line number, from FirstCoveredLine to
            ' LastCoveredLine.
            dgvCovered.Rows(dgvCovered.Rows.Add()).HeaderCell.Value = CStr(line)
        Next
        For Each t In {txtAge, txtStartMonth}
            AddHandler t.TextChanged, AddressOf TextBox_TextChanged
            AddHandler t.KeyPress, AddressOf Digits_KeyPress
        Next
        For Each chk In {chkIsCorrected, chkIsVoid, chkIsCoverage}
            AddHandler chk.CheckedChanged, AddressOf TextBox_TextChanged
        Next
        AddHandler dgvCovered.CellValueChanged, AddressOf TextBox_TextChanged
        ' A check-box cell normally commits only when focus leaves it. Committing on the dirty
        ' state makes CellValueChanged, and so BChange, follow each click at once.
        AddHandler dgvCovered.CurrentCellDirtyStateChanged, Sub() dgvCovered.CommitEdit(DataGridViewDataErrorContexts.Commit)
        AddHandler dgvCovered.CellContentClick, AddressOf dgvCovered_CellContentClick
        chkIsVoid.Enabled = False
        ' Resets the flag after construction so a freshly built control reports no changes.
        BChange = False
    End Sub

    Private Function Field(caption As String, x As Integer, y As Integer, width As Integer, Optional maxLength As Integer = 100) As TextBox
        Controls.Add(New Label With {.Text = caption, .Location = New Point(x, y), .AutoSize = True})
        Dim t As New TextBox With {.Location = New Point(x, y + 16), .Width = width, .MaxLength = maxLength}
        Controls.Add(t)
        Return t
    End Function

    Private Sub IrsForm1095Cuc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Utilities.View.WinForms.Style.ChangeFormColors(Me)
        Utilities.View.WinForms.Style.ChangeControlColors(Me)
        lblFormYear.Text = BaseVm.SoftwareTaxYear
    End Sub

    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        BChange = True
    End Sub

    Private Sub Digits_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Any non-numeric character except backspace is discarded before it reaches the box.
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) Then e.Handled = True
    End Sub

    ''' <summary>Line 15 amounts take digits, backspace and the period as the program's other amount boxes do, one period only, so Save converts a number or nothing.</summary>
    Private Sub AmtBox_KeyPress(sender As Object, e As KeyPressEventArgs)
        Dim box = CType(sender, TextBox)
        ' A period is refused only when the text already has one and the selection being typed
        ' over does not contain it. For example, with "12" a period is accepted; with "12.5" and
        ' nothing selected it is refused.
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ChrW(Keys.Back) AndAlso (e.KeyChar <> "."c OrElse (box.Text.Contains(".") AndAlso Not box.SelectedText.Contains("."))) Then e.Handled = True
    End Sub

    ''' <summary>All 12 months and single months of a covered individual exclude each other, as on the 1095-B.</summary>
    Private Sub dgvCovered_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)
        ' Ignores header clicks and the six text columns.
        If e.RowIndex < 0 OrElse e.ColumnIndex < 6 Then Return
        ' Commits first so the cell's Value already holds the state after this click.
        dgvCovered.CommitEdit(DataGridViewDataErrorContexts.Commit)
        Dim row = dgvCovered.Rows(e.RowIndex)
        ' Unchecking needs no exclusion, so only a newly checked box clears the others.
        If Not CBool(If(row.Cells(e.ColumnIndex).Value, False)) Then Return
        If e.ColumnIndex = 6 Then
            For c = 7 To 18
                row.Cells(c).Value = False
            Next
        Else
            row.Cells(6).Value = False
        End If
    End Sub

    Public Function Changes() As Boolean
        Return BChange
    End Function

    ''' <summary>
    ''' The Vm loads both the payer and the recipient into the shared tables; ResetTaxData runs
    ''' before FillData so values from the previous form do not remain.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        Vm.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        _payerId = filer
        FillData()
        BChange = False
        Enabled = True
    End Sub

    ''' <summary>
    ''' Starts a form with no employee: RecipientId is 0 and the employee boxes are left empty, so
    ''' Save stops at its employee check until a recipient is loaded.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        Vm.RetrievePayerData(filer)
        Vm.RecipientId = 0
        ResetPayerAndRecipientData()
        ResetTaxData()
        _payerId = filer
        FillPayerData()
        BChange = False
        Enabled = True
    End Sub

    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)
        Vm.RetrievePayerData(filer)
        ' Loads the saved form identified by trans, and FillTaxData then copies its values into
        ' the controls.
        Vm.RetrieveTaxData(currentRecipient, filer, trans)
        ResetTaxData()
        _payerId = filer
        FillData()
        FillTaxData()
        BChange = False
        Enabled = True
    End Sub

    Public Sub ResetWithoutRecipient()
        ' Disables the control before clearing it, leaving nothing editable until a later load
        ' enables it.
        MyBase.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        BChange = False
    End Sub

    Private Sub ResetPayerAndRecipientData()
        For Each t In {txtFilerName, txtFederalNum, txtFilerAddress, txtFilerPhone, txtRecipientName, txtTaxpayerNo, txtRecipientAddress}
            t.Text = String.Empty
        Next
    End Sub

    ''' <summary>
    ''' Full reset: it also drops TransId and the Corrected box, unlike ResetTaxDataForCorrection.
    ''' </summary>
    Private Sub ResetTaxData()
        ResetTaxDataForCorrection()
        Vm.TransId = String.Empty
        chkIsCorrected.Checked = False
    End Sub

    ''' <summary>
    ''' Keeps TransId and the Corrected box so a correction replaces the loaded form. Void is
    ''' disabled and cleared here and re-enabled only by FillTaxData.
    ''' </summary>
    Private Sub ResetTaxDataForCorrection()
        chkIsVoid.Enabled = False
        chkIsVoid.Checked = False
        chkIsCoverage.Checked = False
        txtAge.Text = String.Empty
        txtStartMonth.Text = String.Empty
        For Each t In MonthBoxes
            t.Text = String.Empty
        Next
        For Each row As DataGridViewRow In dgvCovered.Rows
            For c = 0 To 18
                ' Text columns 0-5 get an empty string and check-box columns 6-18 get False,
                ' matching the types CopyViewToVm reads back.
                row.Cells(c).Value = If(c < 6, CObj(String.Empty), False)
            Next
        Next
    End Sub

    Private Sub FillPayerData()
        ' Returns with nothing filled when the filer table is empty.
        If BaseIrsFormVm.DtFiler.Rows.Count = 0 Then Return
        Dim f = BaseIrsFormVm.DtFiler.Rows(0)
        txtFilerName.Text = (f("EntityName1").ToString() & " " & f("EntityName2").ToString()).Trim()
        ' The stored TaxId is decrypted for display.
        txtFederalNum.Text = DataEncryption.Decrypt(f("TaxId").ToString())
        txtFilerAddress.Text = Address(f)
        txtFilerPhone.Text = f("Phone").ToString()
    End Sub

    Private Shared Function Address(r As DataRow) As String
        ' Trims each part and drops blanks before joining. For example, with no second street line
        ' the result is "line1, city, state postal"; state and postal are joined by a space and
        ' trimmed, so a missing state leaves just the postal code.
        Return String.Join(", ", {r("AddressStreetLine1"), r("AddressStreetLine2"), r("AddressCity"), (r("AddressStateOrProvince").ToString() & " " & r("AddressPostalCode").ToString()).Trim()}.
            Select(Function(v) v.ToString().Trim()).Where(Function(v) v <> ""))
    End Function

    Private Sub FillData()
        FillPayerData()
        ' FillPayerData runs first, so the employer still shows when no tax row is loaded.
        If BaseIrsFormVm.DtTax.Rows.Count = 0 Then Return
        Dim r = BaseIrsFormVm.DtTax.Rows(0)
        ' RecipientId comes from the tax row's Id column.
        Vm.RecipientId = CInt(r("Id"))
        ' Name parts are trimmed and blank ones are dropped, so a missing middle name does not
        ' leave a double space.
        txtRecipientName.Text = String.Join(" ", {r("PersNameFirst"), r("PersNameMiddle"), r("PersNameLast"), r("PersNameSuffix")}.Select(Function(v) v.ToString().Trim()).Where(Function(v) v <> ""))
        txtTaxpayerNo.Text = DataEncryption.Decrypt(r("TaxId").ToString())
        txtRecipientAddress.Text = Address(r)
    End Sub

    Private Sub FillTaxData()
        ' With no tax row, the controls keep the blanks left by the reset.
        If BaseIrsFormVm.DtTax.Rows.Count = 0 Then Return
        txtAge.Text = Vm.CurrentAge
        txtStartMonth.Text = Vm.StartMonth
        chkIsCorrected.Checked = Vm.IsCorrected
        chkIsVoid.Checked = Vm.IsVoid
        ' Void can be edited only on a corrected form.
        chkIsVoid.Enabled = Vm.IsCorrected
        chkIsCoverage.Checked = Vm.IsCoverage
        For c = 0 To 12
            MonthBoxes(0, c).Text = Vm.Coverage(c)
            MonthBoxes(1, c).Text = Vm.Contribution(c)
            MonthBoxes(2, c).Text = Vm.Section4980h(c)
            MonthBoxes(3, c).Text = Vm.ZipCode(c)
        Next
        ' Fills grid rows in list order, starting at row 0; rows beyond the list keep the blanks
        ' from the reset.
        For i = 0 To Vm.CoveredIndividuals.Count - 1
            Dim p = Vm.CoveredIndividuals(i)
            Dim cells = dgvCovered.Rows(i).Cells
            cells(0).Value = p.FirstName : cells(1).Value = p.MiddleName : cells(2).Value = p.LastName
            cells(3).Value = p.Suffix : cells(4).Value = p.Tin
            ' An empty DOB stays blank; any other value is parsed with CDate and shown as
            ' MM/dd/yyyy.
            cells(5).Value = If(String.IsNullOrEmpty(p.Dob), "", CDate(p.Dob).ToString("MM/dd/yyyy"))
            For m = 0 To 12
                cells(6 + m).Value = p.Months(m)
            Next
        Next
    End Sub

    Private Sub CopyViewToVm()
        Vm.CurrFilerId = _payerId
        Vm.CurrentAge = txtAge.Text.Trim
        Vm.StartMonth = txtStartMonth.Text.Trim
        Vm.IsCorrected = chkIsCorrected.Checked
        Vm.IsVoid = chkIsVoid.Checked
        Vm.IsCoverage = chkIsCoverage.Checked
        For c = 0 To 12
            Vm.Coverage(c) = MonthBoxes(0, c).Text.Trim.ToUpper
            Vm.Contribution(c) = MonthBoxes(1, c).Text.Trim
            Vm.Section4980h(c) = MonthBoxes(2, c).Text.Trim.ToUpper
            Vm.ZipCode(c) = MonthBoxes(3, c).Text.Trim
        Next
        ' The list is rebuilt from scratch, one entry per grid row, including blank rows.
        Vm.CoveredIndividuals = New List(Of IrsForm1095CVm.CoveredPerson)
        For Each row As DataGridViewRow In dgvCovered.Rows
            ' A cell holding Nothing reads as an empty string.
            Dim text = Function(c As Integer) CStr(If(row.Cells(c).Value, "")).Trim()
            Dim p As New IrsForm1095CVm.CoveredPerson With {.FirstName = text(0), .MiddleName = text(1), .LastName = text(2), .Suffix = text(3), .Tin = text(4), .Dob = text(5)}
            For m = 0 To 12
                ' An unset check box reads as False.
                p.Months(m) = CBool(If(row.Cells(6 + m).Value, False))
            Next
            Vm.CoveredIndividuals.Add(p)
        Next
    End Sub

    ''' <summary>Nothing when no employee is chosen (after a message), otherwise the result of UpdateTaxData.</summary>
    Public Function Save() As Dictionary(Of String, String)
        ' The employee box is empty after SetNewViewModelByBtn, ResetWithoutRecipient or Delete,
        ' so Save refuses until a recipient is loaded.
        If String.IsNullOrEmpty(txtRecipientName.Text) Then
            MsgBox("Please select an employee first.", MsgBoxStyle.Exclamation, "1095-C")
            Return Nothing
        End If
        CopyViewToVm()
        Dim errorMsgs = Vm.UpdateTaxData()
        BChange = False
        Return errorMsgs
    End Function

    Public Sub Delete()
        ' The host is fetched before the delete; when it is a DataList, it reloads its recipient
        ' list afterwards.
        Dim myMainForm As DataList = TryCast(Me.ParentForm, DataList)
        Vm.Delete()
        myMainForm?.CollectingRecipients()
        ' A full reset and disabling the control leave nothing of the deleted form editable.
        ResetTaxData()
        ResetPayerAndRecipientData()
        Enabled = False
        BChange = False
    End Sub

    ''' <summary>As IrsForm1095Buc.CanDelete: corrected forms stay, printed ones may be corrected or deleted, e-filed ones stay.</summary>
    Public Function CanDelete() As Boolean
        Dim mDataList As DataList = TryCast(ParentForm, DataList)
        Dim title = EnumUtil.GetEnumDescription(mDataList.SelectedIrsForm)
        ' Starts each check as not deleted; it is set to True only after Delete runs.
        mDataList.IsDeleted = False
        If chkIsCorrected.Checked Then
            MsgBox(BaseIrsFormVm.VoidCorrectedForm, MsgBoxStyle.Critical, title)
            Return False
        End If
        If Vm.IsPrinted1095C() Then
            ' The result is kept in StringUtil.RetVar, which the check below reads.
            StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidPrintedForm, title, MyMsg.FlagType.Exclamation, MyMsg.DefaultButton.Second, 0, 0, "Correct Form", "Delete Form", "Cancel", Nothing, 0)
            ' A Yes result turns the printed form into a correction: Corrected is checked and the
            ' tax data cleared while TransId stays, and no deletion happens.
            If StringUtil.RetVar = MsgBoxResult.Yes Then
                chkIsCorrected.Checked = True
                ResetTaxDataForCorrection()
                Dim correct As New CorrectMessage
                correct.ShowDialog(Me)
                Return False
            End If
        ElseIf Vm.IsEfiled1095C() Then
            MsgBox(BaseIrsFormVm.VoidEfiledForm, MsgBoxStyle.Critical, title)
            Return False
        Else
            StringUtil.RetVar = MyMsg.XMsgBox(BaseIrsFormVm.VoidRegularForm, title, MyMsg.FlagType.Exclamation, MyMsg.DefaultButton.First, 0, 0, "Cancel", "Delete Form", Nothing, Nothing, 0)
        End If
        ' Only a No result reaches Delete; any other result keeps the form.
        If StringUtil.RetVar <> MsgBoxResult.No Then Return False
        Delete()
        mDataList.IsDeleted = True
        Return True
    End Function

End Class
