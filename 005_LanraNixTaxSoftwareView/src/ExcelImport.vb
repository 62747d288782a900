' Windows form that imports payer or recipient tax data from an Excel workbook, using one import
' object per tax form type. Picking a form type, or a different payer, rebuilds that import object
' in _vm through GetNewVm after checking the payer is eligible for the form. The import button
' then checks the inputs, asks whether to overwrite or add, opens a workbook and runs the import
' object's steps in a fixed order while updating the status label and grid. _currFilerVm and _vm
' are shared by every handler, so the payer and form selections must be current before an import
' starts. The same form also creates Excel templates, deletes all recipients and forms of a payer,
' and opens help.
Imports System.IO
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms

Partial Friend Class ExcelImport
    Inherits Form

    ''' <summary>
    ''' Host view model that supplies the payer list, the per-form availability flags, the software
    ''' version and the help file names; its data is reloaded when this form closes.
    ''' </summary>
    Private ReadOnly _currMdiHostVm As MdiHostVm
    ''' <summary>
    ''' Payer the import object is built for; it is replaced from the combo item whenever the payer
    ''' selection changes, and it can be Nothing when the form is opened without a payer.
    ''' </summary>
    Private _currFilerVm As FilerVm
    ''' <summary>
    ''' Import object for the selected tax form; it is Nothing when no form is selected or when a
    ''' payer check rejected the selection.
    ''' </summary>
    Private _vm As BaseExcelImport
    ''' <summary>
    ''' Rows left in the import table after all import steps, shown in the closing summary.
    ''' </summary>
    Private _countOfImportRecords As Integer
    ''' <summary>
    ''' Row count of the error table gathered during validation, shown in the summary and used to
    ''' decide whether to point the user to the error list.
    ''' </summary>
    Private _countOfError As Integer
    Private _FilerId As Integer
    ''' <summary>
    ''' False means overwrite mode, where existing data is deleted before import; True means new
    ''' rows are added to what exists.
    ''' </summary>
    Private _IsExcelAdded As Boolean = False

    Public Property FilerId As Integer
        Set(value As Integer)
            _FilerId = value
        End Set
        Get
            Return _FilerId
        End Get
    End Property

    Public Property IsExcelAdded As Boolean
        Get
            Return _IsExcelAdded

        End Get
        Set(value As Boolean)
            _IsExcelAdded = value

        End Set
    End Property


    ''' <summary>
    ''' Binds the payer combo to the host's payers, shown by LocationAndName with Id as the value,
    ''' and preselects the given payer if there is one.
    ''' </summary>
    Public Sub New(currentMdiHostVm As MdiHostVm, Optional currentFiler As FilerVm = Nothing)
        ' This call is required by the designer.
        InitializeComponent()

        _currMdiHostVm = currentMdiHostVm
        ' Kept here so GetNewVm has a payer to work with before the combo raises any selection
        ' events.
        _currFilerVm = currentFiler

        Dim dataFiler = _currMdiHostVm.Filers
        cboFiler.DataSource = dataFiler
        cboFiler.DisplayMember = "LocationAndName"
        cboFiler.ValueMember = "Id"
        cboFiler.Refresh()

        If currentFiler IsNot Nothing Then
            ' Selecting the payer by Id raises SelectedValueChanged, whose handler reloads
            ' _currFilerVm from the selected combo item.
            cboFiler.SelectedValue = currentFiler.Id

        End If

    End Sub

    ''' <summary>
    ''' A new form type gets a fresh import object, and the record count is cleared so a count typed
    ''' for one form is not reused for another.
    ''' </summary>
    Private Sub CboTaxForm_SelectedIndexChanged(eventSender As Object, eventArgs As EventArgs) Handles cboTaxForm.SelectedIndexChanged
        GetNewVm()

        txtExcelRecordCount.Text = String.Empty

    End Sub

    ''' <summary>
    ''' Matches the combo text against "Recipients List" and the form descriptions from EnumUtil.
    ''' Each case either creates the matching import object bound to _currFilerVm or shows a
    ''' message, clears the combo and sets _vm to Nothing. Only the W-2C case shows the year box;
    ''' every other path that reaches YearEnabled hides it.
    ''' </summary>
    Private Sub GetNewVm()
        'set the global _vm 
        Select Case cboTaxForm.Text
            Case "Recipients List"
                _vm = New ExcelImportRecipient(_currFilerVm)
                YearEnabled(False)
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS1095C)
                If _currFilerVm IsNot Nothing Then
                    If _currFilerVm.IsTaxIdSsn Then
                        MsgBox("This Payer is set up with an SSN and Form 1095-C cannot be filed with an SSN; a payer EIN is required to file Form 1095-C.", MsgBoxStyle.Information, "Reminder")
                        cboTaxForm.SelectedValue = 0
                        cboTaxForm.Text = String.Empty
                        ' Changing SelectedIndex raises SelectedIndexChanged, which can re-enter
                        ' GetNewVm with empty text and take Case Else.
                        cboTaxForm.SelectedIndex = -1
                        _vm = Nothing
                        Exit Select
                    End If

                    Dim otherParameters(1) As SQLite.SQLiteParameter
                    otherParameters(1) = New SQLite.SQLiteParameter("@CountryCode", _currFilerVm.CountryCode.ToString)

                    ' Looks up the payer's country code with GetAcaCountryName; any returned row
                    ' means ACA forms are allowed for that country and the 1095-C import object is
                    ' created, while no rows rejects the selection.
                    Dim dataSet = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, QueryBuilder.GetAcaCountryName, otherParameters)
                    If dataSet.Tables(0) IsNot Nothing AndAlso dataSet.Tables(0).Rows.Count > 0 Then
                        _vm = New ExcelImport1095Cvm(_currFilerVm)
                        YearEnabled(False)

                    Else
                        MsgBox("ACA Forms cannot be filed with this payer's country.", MsgBoxStyle.Information, "1095-C Import Notice")
                        cboTaxForm.SelectedValue = 0
                        cboTaxForm.Text = String.Empty
                        cboTaxForm.SelectedIndex = -1

                    End If
                    Exit Select
                End If

            Case EnumUtil.GetEnumDescription(IrsFormType.IRS1095B)
                If _currFilerVm IsNot Nothing Then
                    If _currFilerVm.IsTaxIdSsn Then
                        MsgBox("This Payer is set up with an SSN and Form 1095-B cannot be filed with an SSN; a payer EIN is required to file Form 1095-B.", MsgBoxStyle.Information, "Reminder")
                        cboTaxForm.SelectedValue = 0
                        cboTaxForm.Text = String.Empty
                        cboTaxForm.SelectedIndex = -1
                        _vm = Nothing
                        Exit Select
                    End If

                    Dim otherParameters(1) As SQLite.SQLiteParameter
                    otherParameters(1) = New SQLite.SQLiteParameter("@CountryCode", _currFilerVm.CountryCode.ToString)

                    ' Same country lookup as for 1095-C: at least one row allows the 1095-B import
                    ' object.
                    Dim dataSet = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, QueryBuilder.GetAcaCountryName, otherParameters)
                    If dataSet.Tables(0) IsNot Nothing AndAlso dataSet.Tables(0).Rows.Count > 0 Then
                        _vm = New ExcelImport1095Bvm(_currFilerVm)
                        YearEnabled(False)

                    Else
                        MsgBox("ACA Forms cannot be filed with this payer's country.", MsgBoxStyle.Information, "1095-B Import Notice")
                        cboTaxForm.SelectedValue = 0
                        cboTaxForm.Text = String.Empty
                        cboTaxForm.SelectedIndex = -1

                    End If
                    Exit Select
                End If

            ' W-2 checks run in this order and the first failure exits: the country must be "US",
            ' the tax ID must not be an SSN, 'Kind of Payer' and 'Kind of Employer' must be
            ' non-blank, and the state must pass IllegalStateW2.
            Case EnumUtil.GetEnumDescription(IrsFormType.IRSW2)
                ' Without a payer the state is an empty string, so the state check still runs even
                ' though the payer checks are skipped.
                Dim stateGetValue As String = If(_currFilerVm IsNot Nothing, _currFilerVm.StateOrProvince, String.Empty)
                If _currFilerVm IsNot Nothing Then
                    If _currFilerVm.CountryCode.ToString <> "US" Then
                        MsgBox("W-2 can only be used by U.S. employers.", MsgBoxStyle.Critical, "Reminder")
                        _vm = Nothing
                        cboTaxForm.SelectedIndex = -1
                        Exit Select
                    End If
                    If _currFilerVm.IsTaxIdSsn Then
                        MsgBox("This Payer is set up with an SSN and Form W-2 cannot be filed with an SSN; a payer EIN is required to file Form W-2.", MsgBoxStyle.Information, "Reminder")
                        cboTaxForm.SelectedValue = 0
                        cboTaxForm.Text = String.Empty
                        cboTaxForm.SelectedIndex = -1
                        _vm = Nothing
                        Exit Select
                    End If
                    If _currFilerVm.IsTaxIdSsn = False Then
                        If String.IsNullOrWhiteSpace(_currFilerVm.KindOfPayer) OrElse String.IsNullOrWhiteSpace(_currFilerVm.KindOfEmployer) Then
                            MsgBox("'Kind of Payer' and 'Kind of Employer' are required to file Form W-2.", MsgBoxStyle.Information, "Reminder")
                            _vm = Nothing
                            cboTaxForm.SelectedIndex = -1
                            Exit Select
                        End If
                    End If
                End If

                If BaseExcelImport.IllegalStateW2(stateGetValue) Then
                    MsgBox("W-2 cannot be filed with these states: " + ControlChars.NewLine +
                           " *  American Samoa (AS)," + ControlChars.NewLine +
                           " *  Guam (GU), " + ControlChars.NewLine +
                           " *  Mariana Islands (MP)," + ControlChars.NewLine +
                           " *  Puerto Rico (PR), and " + ControlChars.NewLine +
                           " *  Virgin Islands (VI)." + ControlChars.NewLine,
                           CType(MsgBoxStyle.Exclamation +
                           MsgBoxStyle.OkOnly,
                           MsgBoxStyle), "Reminder")
                    _vm = Nothing
                    cboTaxForm.SelectedIndex = -1
                    Exit Select
                End If

                _vm = New ExcelImportW2Vm(_currFilerVm)
                YearEnabled(False)


            ' The forms from here down to W-2G have no payer checks; the import object is created
            ' directly for the current payer.
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS1098)
                _vm = New ExcelImport1098Vm(_currFilerVm)
                YearEnabled(False)
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS1098F)
                ' The IRS1098F description is added to the list under the Avail1098T flag and maps
                ' to the 1098-T import object.
                _vm = New ExcelImport1098TVm(_currFilerVm)
                YearEnabled(False)

            Case EnumUtil.GetEnumDescription(IrsFormType.IRS1099B)
                _vm = New ExcelImport1099BVm(_currFilerVm)
                YearEnabled(False)

            Case EnumUtil.GetEnumDescription(IrsFormType.IRS1099C)
                _vm = New ExcelImport1099CVm(_currFilerVm)
                YearEnabled(False)


            Case EnumUtil.GetEnumDescription(IrsFormType.IRS1099Div)
                _vm = New ExcelImport1099DivVm(_currFilerVm)
                YearEnabled(False)

            Case EnumUtil.GetEnumDescription(IrsFormType.IRS1099Int)
                _vm = New ExcelImport1099IntVm(_currFilerVm)
                YearEnabled(False)

            Case EnumUtil.GetEnumDescription(IrsFormType.IRS1099Misc)
                _vm = New ExcelImport1099MiscVm(_currFilerVm)
                YearEnabled(False)

            Case EnumUtil.GetEnumDescription(IrsFormType.IRS1099Nec)
                _vm = New ExcelImport1099NecVm(_currFilerVm)
                YearEnabled(False)

            Case EnumUtil.GetEnumDescription(IrsFormType.IRS1099R)
                _vm = New ExcelImport1099Rvm(_currFilerVm)
                YearEnabled(False)
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS1099S)
                _vm = New ExcelImport1099Svm(_currFilerVm)
                YearEnabled(False)


            Case EnumUtil.GetEnumDescription(IrsFormType.IRS1098E)
                _vm = New ExcelImport1098EVm(_currFilerVm)
                YearEnabled(False)
            Case EnumUtil.GetEnumDescription(IrsFormType.IRS1099A)
                _vm = New ExcelImport1099Avm(_currFilerVm)
                YearEnabled(False)

            Case EnumUtil.GetEnumDescription(IrsFormType.IRS1099G)
                _vm = New ExcelImport1099GVm(_currFilerVm)
                YearEnabled(False)

            Case EnumUtil.GetEnumDescription(IrsFormType.IRS1099Patr)
                _vm = New ExcelImport1099PatrVm(_currFilerVm)
                YearEnabled(False)

            Case EnumUtil.GetEnumDescription(IrsFormType.IRS5498)
                _vm = New ExcelImport5498Vm(_currFilerVm)
                YearEnabled(False)
            Case EnumUtil.GetEnumDescription(IrsFormType.IRSW2G)
                _vm = New ExcelImportW2Gvm(_currFilerVm)
                YearEnabled(False)

            ' W-2C runs the same SSN, kind-of-payer/employer and state checks as W-2, but without
            ' the US-only country check.
            Case EnumUtil.GetEnumDescription(IrsFormType.IRSW2C)
                Dim stateGetValue As String = If(_currFilerVm IsNot Nothing, _currFilerVm.StateOrProvince, String.Empty)
                If _currFilerVm IsNot Nothing Then
                    If _currFilerVm.IsTaxIdSsn Then
                        MsgBox("This Payer is set up with an SSN and Form W-2C cannot be filed with an SSN; a payer EIN is required to file Form W-2C.", MsgBoxStyle.Information, "Reminder")
                        cboTaxForm.SelectedValue = 0
                        cboTaxForm.Text = String.Empty
                        cboTaxForm.SelectedIndex = -1
                        _vm = Nothing
                        Exit Select
                    End If
                    If _currFilerVm.IsTaxIdSsn = False Then
                        If String.IsNullOrWhiteSpace(_currFilerVm.KindOfPayer) OrElse String.IsNullOrWhiteSpace(_currFilerVm.KindOfEmployer) Then
                            MsgBox("'Kind of Payer' and 'Kind of Employer' are required to file Form W-2C.", MsgBoxStyle.Information, "Reminder")
                            _vm = Nothing
                            cboTaxForm.SelectedIndex = -1
                            Exit Select
                        End If
                    End If
                End If

                If BaseExcelImport.IllegalStateW2(stateGetValue) Then
                    MsgBox("W-2C cannot be filed with these states: " + ControlChars.NewLine +
                           " *  American Samoa (AS)," + ControlChars.NewLine +
                           " *  Guam (GU), " + ControlChars.NewLine +
                           " *  Mariana Islands (MP)," + ControlChars.NewLine +
                           " *  Puerto Rico (PR), and " + ControlChars.NewLine +
                           " *  Virgin Islands (VI)." + ControlChars.NewLine,
                           CType(MsgBoxStyle.Exclamation +
                           MsgBoxStyle.OkOnly,
                           MsgBoxStyle), "Reminder")
                    _vm = Nothing
                    cboTaxForm.SelectedIndex = -1
                    Exit Select
                End If

                _vm = New ExcelImportW2CVm(_currFilerVm)
                ' Only W-2C needs a corrected year, so this is the one case that shows the year
                ' box.
                YearEnabled(True)

            ' Reached on empty text after a rejection clears the combo, and for any list item with
            ' no matching case.
            Case Else
                _vm = Nothing
                YearEnabled(False)

        End Select
    End Sub

    ''' <summary>
    ''' Checks the form, payer and record count, asks whether to overwrite, add or cancel, and picks
    ''' a workbook. It then calls the import object in this order: GetExcelData, DeleteData
    ''' (overwrite only), ValidateExcelData, GetImportErrorData, DeleteExcelErrorData,
    ''' SaveToErrorExcel, Modify, PrepareData and UpdateTaxForm. It ends with a summary of the
    ''' original, error and imported counts.
    ''' </summary>
    Private Sub CmdImport_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdImport.Click
        Dim textSubject As String = String.Empty
        lbPanel.Visible = True
        ' Hyphens and "s " are removed only for comparison: "W-2C" becomes "W2C" and "Recipients
        ' List" becomes "RecipientList"; the result is used for the empty check and the W-2C test.
        Dim selectText As String = cboTaxForm.Text.Replace("-", String.Empty)
        selectText = selectText.Replace("s ", String.Empty)

        If selectText = String.Empty Then
            MsgBox("Please select a tax form type.", MsgBoxStyle.Information, "Import Data")
            Return 'get out of here
        End If

        If cboFiler.Text = String.Empty = True Or cboFiler.Text = _vm.SelectPayer = True Then
            MsgBox("Please select a payer first.", MsgBoxStyle.Information, "Import Data")
            Return
        End If

        ' The count must be non-empty, numeric and at least 1; for example "" and "0" are both
        ' rejected.
        If txtExcelRecordCount.Text = String.Empty = True OrElse IsNumeric(txtExcelRecordCount.Text) = False OrElse Val(txtExcelRecordCount.Text) < 1 Then
            MsgBox("Please enter number of records to import.", MsgBoxStyle.Information, "Import Data")
            txtExcelRecordCount.Focus()
            Return
        End If

        ' The import object's temp folder is cleared before any workbook is read.
        _vm.CleanUpTempFolder()

        If selectText = "W2C" Then
            _vm.CorrectedYear = txtYear.Text
            Dim iCorrectYear As Integer
            ' A corrected year is required: an empty value or the unchanged placeholder (YearName)
            ' is rejected. And binds tighter than OrElse here, so the placeholder test applies
            ' only to non-blank text.
            If String.IsNullOrEmpty(_vm.CorrectedYear) OrElse Trim(txtYear.Text) <> String.Empty And txtYear.Text = _vm.YearName Then
                MsgBox("Please enter the year correction for Form W-2C.", MsgBoxStyle.Critical, "Import Data")
                Return
            Else
                If Int32.TryParse(_vm.CorrectedYear, iCorrectYear) Then
                    ' Accepted range is 1900 to BaseVm.SoftwareTaxYear inclusive; for example 1899
                    ' is rejected and 1900 is accepted.
                    If iCorrectYear < 1900 OrElse iCorrectYear > BaseVm.SoftwareTaxYear Then
                        MsgBox("The year correction must be after the year of 1900 and cannot be greater than current tax year.",
                               MsgBoxStyle.Critical, "Import Data")
                        Return
                    End If
                Else
                    MsgBox("Please enter the year correction for Form W-2C.", MsgBoxStyle.Critical, "Import Data")
                    txtYear.Clear()
                    Return
                End If
            End If
        End If

        If cboTaxForm.Text = _vm.RecipientList Then
            textSubject = "You are about to import a list of recipients for this payer/company?     " & ControlChars.NewLine & ControlChars.NewLine
            textSubject += "Please select whether you would like to overwrite existing recipient records or add to existing recipient records." & ControlChars.NewLine
        End If

        If cboTaxForm.Text <> _vm.RecipientList AndAlso cboTaxForm.Text <> String.Empty Then
            textSubject = "You are about to import a list of tax data of " + cboTaxForm.Text + " for this payer/company?  " + ControlChars.NewLine + ControlChars.NewLine
            textSubject += "Please select whether you would like to Overwrite existing " + cboTaxForm.Text + " records "
            textSubject += "or Add to existing " + cboTaxForm.Text + " records."

        End If

        ' Shows a three-button box labelled Overwrite, Add and Cancel and stores the result in
        ' StringUtil.RetVar; the code treats Yes as overwrite and No as add.
        StringUtil.RetVar = MyMsg.XMsgBox(textSubject, "Import Data", MyMsg.FlagType.Question,
                                          MyMsg.DefaultButton.DefaultButton3, 0, 0, "Overwrite", "Add", "Cancel", Nothing, 0)

        Select Case StringUtil.RetVar

            Case MsgBoxResult.Cancel
                txtExcelRecordCount.Text = String.Empty
                lbPanel.Text = String.Empty

                Return
            Case MsgBoxResult.Yes
                ' Overwrite mode: DeleteData runs after the workbook is read successfully.
                IsExcelAdded = False

            Case MsgBoxResult.No
                IsExcelAdded = True

        End Select

        ' All inputs stay disabled while the import runs; every exit path below re-enables them
        ' with FormAccess(True).
        FormAccess(False)

        lbPanel.Text = _vm.String1 & cboTaxForm.Text & _vm.String2

        Dim selectedFilePath As String = OpenFileDialogUtil.OpenFileDialogExcel(String.Empty, String.Empty)

        ' An empty path from the file dialog ends the import with the form re-enabled and nothing
        ' read.
        If selectedFilePath = String.Empty Then
            FormAccess(True)

            Return
        End If

        Dim dtExcel As New DataTable

        ' Conversion works here because the count was already checked to be numeric and at least
        ' 1.
        Dim recordNum As Integer = CInt(txtExcelRecordCount.Text)

        Dim importResponse As String

        If _vm IsNot Nothing Then

            ' GetExcelData fills dtExcel with up to the requested number of records; an empty
            ' return string means success, and any other text is the error message shown in the
            ' else branch.
            importResponse = _vm.GetExcelData(selectedFilePath, recordNum, dtExcel)
        Else
            MsgBox("This tax form will be available in an upcoming release.", MsgBoxStyle.Information, "Import Data")
            lbPanel.Text = ""
            lbPanel.Refresh()
            Cursor = Cursors.Default
            FormAccess(True)

            Return
        End If

        If String.Empty = importResponse Then
            If IsExcelAdded = False Then
                ' Existing data is deleted only after the workbook has been read without error, so
                ' a failed read leaves current records untouched.
                _vm.DeleteData()
            End If

            lbPanel.Text = _vm.String1 & cboTaxForm.Text & _vm.String2
            lbPanel.Refresh()

            gridExcel.DataSource = dtExcel

            gridExcel.Refresh()

            lbPanel.Text = _vm.StringValidate & cboTaxForm.Text & _vm.StringData

            lbPanel.Refresh()
            ' The grid is unbound before each step that changes dtExcel and rebound afterwards, so
            ' it is never bound to the table while rows are being changed.
            gridExcel.DataSource = Nothing

            _vm.ValidateExcelData(dtExcel)

            gridExcel.DataSource = dtExcel

            lbPanel.Text = _vm.StringChecking & cboTaxForm.Text & _vm.StringData
            lbPanel.Refresh()
            Dim dtError As New DataTable

            ' The import object fills dtError; only its row count is kept, and the table is
            ' disposed right after.
            _vm.GetImportErrorData(dtError)

            lbPanel.Text = _vm.StringRecord & cboTaxForm.Text & _vm.StringError
            lbPanel.Refresh()
            gridExcel.DataSource = Nothing

            ' Runs after the errors are gathered, so the count of imported records comes from
            ' whatever rows the later steps leave in dtExcel.
            _vm.DeleteExcelErrorData(dtExcel)

            gridExcel.DataSource = dtExcel

            _countOfError = dtError.Rows.Count

            _vm.SaveToErrorExcel(dtExcel)
            dtError.Clear()
            dtError.Dispose()

            lbPanel.Text = _vm.StringSaving & cboTaxForm.Text & _vm.StringData
            lbPanel.Refresh()


            lbPanel.Text = _vm.StringSavingData
            lbPanel.Refresh()

            ' Modify, PrepareData and UpdateTaxForm run in this order, only after error rows have
            ' been handled and saved.
            _vm.Modify(dtExcel)

            lbPanel.Text = _vm.StringSaving & cboTaxForm.Text & _vm.StringData
            lbPanel.Refresh()

            _vm.PrepareData()

            _vm.UpdateTaxForm(dtExcel)

            gridExcel.DataSource = Nothing
            gridExcel.DataSource = dtExcel

            ' Taken after UpdateTaxForm so the summary counts the rows actually left for import.
            _countOfImportRecords = dtExcel.Rows.Count

        Else
            ' The read failed: the returned text is shown, and the form is reset without touching
            ' any stored data.
            StringUtil.RetVar = MyMsg.XMsgBox(importResponse, "Errors Found", MyMsg.FlagType.Exclamation,
                                              MyMsg.DefaultButton.DefaultButton3, 0, 0, Nothing, Nothing, "Close", Nothing, 0)

            lbPanel.Text = String.Empty

            lbPanel.Refresh()

            Cursor = Cursors.Default
            FormAccess(True)

            Return
        End If

        ' Original is the typed count, not the rows read; for example typing 50 with 3 errors and
        ' 47 rows left gives "Original: 50 // Errors: 3 // Imported: 47".
        textSubject = " Original: " & txtExcelRecordCount.Text & "   //   Errors: " & _countOfError & "   //   Imported: " &
                        _countOfImportRecords

        lbPanel.Text = textSubject
        lbPanel.Refresh()

        If _countOfError > 0 Then
            textSubject = "There were errors found during the import process.  "
            textSubject += "To view the specific errors, go to Payers & Recipients in the navigation bar, "
            textSubject += "select View Import Error List then select the Error List from the drop down menu."
            StringUtil.RetVar = MyMsg.XMsgBox(textSubject, "Errors Found", MyMsg.FlagType.Exclamation,
                                              MyMsg.DefaultButton.DefaultButton3, 0, 0, Nothing, Nothing,
                                       "Close", Nothing, 0)
        End If

        ' Recipient lists and tax forms use different completion texts; a zero count gets a fixed
        ' message instead.
        If _countOfImportRecords <> 0 Then
            If cboTaxForm.Text = _vm.RecipientList Then
                lbPanel.Text = Space(1) & cboTaxForm.Text & _vm.StringIsImported
            Else
                lbPanel.Text = Space(1) & cboTaxForm.Text & _vm.StringFileImported
            End If
        Else
            lbPanel.Text = "No tax record is imported."
        End If

        lbPanel.Refresh()
        Cursor = Cursors.Default
        FormAccess(True)
    End Sub

    ''' <summary>
    ''' After a Yes confirmation, runs three statements for the selected payer with the same
    ''' parameters, in this order: DeleteAllFormsByFiler, UpdateRecipientEntity and
    ''' DeleteRecipientsOfFiler. Any exception is shown in a message box instead of propagating.
    ''' </summary>
    Private Sub CmdDBReset_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdDBReset.Click
        Try
            '  set the default value
            If cboTaxForm.Text = String.Empty Then
                ' With no form chosen, the first list item is used as the default.
                cboTaxForm.Text = cboTaxForm.Items(0).ToString
            End If

            If cboFiler.Text = String.Empty = True Or cboFiler.Text = _vm.SelectPayer = True Then
                MsgBox("Please select a payer first.", MsgBoxStyle.Information, "Reset Data")
                Return
            End If

            Dim strText = "Are you sure you want to delete all recipients and all forms for those recipients for this payer?" + ControlChars.NewLine +
                "This action cannot be undone."

            Dim connectionString = Base.DataConnString

            ' Only No returns here; Yes continues to the deletes.
            Select Case MsgBox(strText, CType(MsgBoxStyle.YesNo + MsgBoxStyle.Critical, MsgBoxStyle), "Delete Data")
                Case MsgBoxResult.No
                    Return
            End Select

            Dim otherParameters(2) As SQLite.SQLiteParameter
            ' Every statement is bound to the current payer's Id, with @IsDelete passed as the
            ' string "0".
            otherParameters(0) = New SQLite.SQLiteParameter("@FilerId", _currFilerVm.Id)
            otherParameters(1) = New SQLite.SQLiteParameter("@IsDelete", "0")
            DbUtils.ExecuteSqLiteNonQuery(connectionString, QueryBuilder.DeleteAllFormsByFiler, otherParameters)
            DbUtils.ExecuteSqLiteNonQuery(connectionString, QueryBuilder.UpdateRecipientEntity, otherParameters)
            DbUtils.ExecuteSqLiteNonQuery(connectionString, QueryBuilder.DeleteRecipientsOfFiler, otherParameters)
            MsgBox("All recipients of this payer have been deleted.", CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, MsgBoxStyle), "Reset Database")
        Catch ex As Exception
            MsgBox(ex.Message, CType(MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, MsgBoxStyle), "Reset Database")
        End Try

    End Sub

    ''' <summary>
    ''' Saves an Excel template for the selected form; the Aff version passes "ACA" as the target
    ''' text. A non-empty return from the save dialog is taken as success.
    ''' </summary>
    Private Sub CmdTemplate_Click(eventSender As Object, eventArgs As EventArgs) Handles cmdTemplate.Click
        Dim targetText As String = String.Empty
        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Aff Then
            targetText = "ACA"
        End If

        Dim targetImportText As String = cboTaxForm.Text

        If String.IsNullOrWhiteSpace(targetImportText) Then
            MsgBox("Please select a tax form template.", MsgBoxStyle.Information, "Recipient Data Template")
            Return
        End If
        If (OpenFileDialogUtil.SaveFileDialogExcel(targetImportText, targetText, String.Empty, String.Empty) <> String.Empty) Then
            MsgBox("The Excel template is created." & ControlChars.NewLine &
               "Please use this Excel file to enter recipients' tax data for import.", MsgBoxStyle.Information, "Recipient Data Template")
        End If
    End Sub

    Private Sub FrmDataImportPrep_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load
        ' The form list is built on load rather than in the constructor, so the availability
        ' message, if any, shows when the form opens.
        TaxFormList()

        BringToFront()

    End Sub

    ''' <summary>
    ''' Clears the form list. If import is unavailable it shows the host's message and leaves the
    ''' list empty. Otherwise each version adds "Recipients List" plus every form whose availability
    ''' flag is set. Efp has the widest set; Tra leaves out W-2C, 1098-E, 1099-A, 1099-G, 1099-PATR,
    ''' 5498, W-2G and the 1095 forms; Aff offers only 1095-B and 1095-C. Any other version leaves
    ''' the list empty.
    ''' </summary>
    Private Sub TaxFormList()
        cboTaxForm.Items.Clear()

        If Not _currMdiHostVm.IsImportAvailable Then
            MsgBox(_currMdiHostVm.ImportAvailable, MsgBoxStyle.Information, "Tax Forms Import")
        Else
            If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Efp Then
                cboTaxForm.Items.Add("Recipients List")

                If _currMdiHostVm.AvailW2 Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRSW2))
                If _currMdiHostVm.AvailW2C Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRSW2C))
                If _currMdiHostVm.Avail1098 Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1098))
                If _currMdiHostVm.Avail1098E Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1098E))
                If _currMdiHostVm.Avail1098T Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1098F))
                If _currMdiHostVm.Avail1099A Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1099A))
                If _currMdiHostVm.Avail1099B Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1099B))
                If _currMdiHostVm.Avail1099C Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1099C))
                If _currMdiHostVm.Avail1099Div Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1099Div))
                If _currMdiHostVm.Avail1099G Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1099G))
                If _currMdiHostVm.Avail1099Int Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1099Int))
                If _currMdiHostVm.Avail1099Misc Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1099Misc))
                If _currMdiHostVm.Avail1099Nec Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1099Nec))
                If _currMdiHostVm.Avail1099Patr Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1099Patr))
                If _currMdiHostVm.Avail1099R Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1099R))
                If _currMdiHostVm.Avail1099S Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1099S))
                If _currMdiHostVm.Avail5498 Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS5498))
                If _currMdiHostVm.AvailW2g Then
                    cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRSW2G))
                End If
                ' The Avail9594B and Avail9594C flags control the 1095-B and 1095-C entries.
                If _currMdiHostVm.Avail9594B Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1095B))
                If _currMdiHostVm.Avail9594C Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1095C))
            ElseIf _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Tra Then
                cboTaxForm.Items.Add("Recipients List")

                If _currMdiHostVm.AvailW2 Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRSW2))
                If _currMdiHostVm.Avail1098 Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1098))
                If _currMdiHostVm.Avail1098T Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1098F))
                If _currMdiHostVm.Avail1099B Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1099B))
                If _currMdiHostVm.Avail1099C Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1099C))
                If _currMdiHostVm.Avail1099Div Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1099Div))
                If _currMdiHostVm.Avail1099Int Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1099Int))
                If _currMdiHostVm.Avail1099Misc Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1099Misc))
                If _currMdiHostVm.Avail1099Nec Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1099Nec))
                If _currMdiHostVm.Avail1099R Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1099R))
                If _currMdiHostVm.Avail1099S Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1099S))

            ElseIf _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Aff Then
                cboTaxForm.Items.Add("Recipients List")

                If _currMdiHostVm.Avail9594B Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1095B))
                If _currMdiHostVm.Avail9594C Then cboTaxForm.Items.Add(EnumUtil.GetEnumDescription(IrsFormType.IRS1095C))
            End If
        End If


    End Sub

    ''' <summary>
    ''' Toggles every button and input together so no other action can start during an import.
    ''' txtYear is enabled here regardless of form type, but its visibility stays as YearEnabled
    ''' last set it.
    ''' </summary>
    Private Sub FormAccess(ByRef bEnable As Boolean)
        cmdImportHelp.Enabled = bEnable
        cmdTemplate.Enabled = bEnable
        cmdImport.Enabled = bEnable
        cmdDBReset.Enabled = bEnable
        cmdClose.Enabled = bEnable

        cboTaxForm.Enabled = bEnable
        txtExcelRecordCount.Enabled = bEnable
        txtYear.Enabled = bEnable
        cboFiler.Enabled = bEnable
    End Sub

    ''' <summary>
    ''' The form is closed first, then the host reloads its data so it reflects the import.
    ''' </summary>
    Private Sub CmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Close()
        _currMdiHostVm.GetData()
    End Sub

    ''' <summary>
    ''' Replaces _currFilerVm with the selected item and rebuilds the import object for it, then
    ''' clears the form selection, grid, count and status, so the user must choose a form again for
    ''' the new payer.
    ''' </summary>
    Private Sub CboPayer_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboFiler.SelectedValueChanged
        Dim senderFiler = TryCast(sender, ComboBox)
        If senderFiler IsNot Nothing Then
            _currFilerVm = CType(senderFiler.SelectedItem, FilerVm)
            ' Runs while the old form text is still selected, so that form's payer checks are
            ' applied to the new payer before the combo is cleared.
            GetNewVm()
            cboTaxForm.Text = String.Empty
            cboTaxForm.SelectedIndex = -1
            gridExcel.DataSource = Nothing
            txtExcelRecordCount.Text = ""
            lbPanel.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Picks the help file by software version (Aff gets HelpFileAca, Efp gets Helpfile, any other
    ''' version gets HelpfileTR) and opens it from the application folder at the Excel import topic.
    ''' </summary>
    Private Sub CmdImportHelp_Click(sender As Object, e As EventArgs) Handles cmdImportHelp.Click
        Dim fileName As String

        If _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Aff Then
            fileName = _currMdiHostVm.HelpFileAca
        ElseIf _currMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Efp Then
            fileName = _currMdiHostVm.Helpfile
        Else
            fileName = _currMdiHostVm.HelpfileTR
        End If
        Help.ShowHelp(Me, My.Application.Info.DirectoryPath & "\" & fileName, HelpNavigator.Topic, _currMdiHostVm.ExcelImportHelpTopic)
    End Sub

    ''' <summary>
    ''' Shared by the form and both text boxes: only characters Char.IsNumber accepts and backspace
    ''' get through; for example '5' is kept and '-' is dropped.
    ''' </summary>
    Private Sub ExcelImport_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress, txtYear.KeyPress, txtExcelRecordCount.KeyPress
        If Not Char.IsNumber(e.KeyChar) AndAlso e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    Private Sub TxtYear_Click(sender As Object, e As EventArgs) Handles txtYear.Click
        ' The year box starts with the placeholder text YearName, which is cleared on the first
        ' click so the user can type a year.
        If txtYear.Text = _vm.YearName Then
            txtYear.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Enabled and Visible are set together so a hidden year box is never active.
    ''' </summary>
    Private Sub YearEnabled(status As Boolean)
        txtYear.Enabled = status
        txtYear.Visible = status

    End Sub

    Private Sub cboFiler_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboFiler.SelectedIndexChanged

    End Sub
End Class
