' Rolls a prior-year SQLite tax database into the current one, either all payers at once or one
' payer at a time with that payer's recipients. On load the form looks up the prior-year file,
' fills the path box and runs cmdOpen_Click. That handler copies the file to a temp RollOverDB.db,
' checks it, and binds the payer, recipient and Calvitro tables to the grids and lists through a
' RolloverDataVm kept in _vmPopup. Browse and both option buttons rerun that same load, and
' setting an option inside it can raise CheckedChanged again, so the load path can be entered more
' than once. cmdImport_Click calls the view model's copy methods and then runs two updates on the
' current database; Done and Close each record a Yes or No outcome before the form closes.
Imports System.ComponentModel
Imports System.IO
Imports LanraNix.Utilities
Imports LanraNix.Utilities.CommonConstants
Imports LanraNix.TaxSoftware.ViewModel

Friend Class RollOverData
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Instruction shown in lblDatabase for single-payer mode, built in the Load handler from
    ''' _strFiler, so it reads "payer" or "company".
    ''' </summary>
    Private _strSingleMsg As String
    ''' <summary>
    ''' True when PayerTableExist reported a payer table in the current database; cmdOpen_Click then
    ''' disables the all-payers option so only single imports are allowed.
    ''' </summary>
    Private _bPayerExists As Boolean
    ''' <summary>
    ''' Declared as BaseFormPopupVm but assigned a RolloverDataVm in cmdOpen_Click; the import,
    ''' list-click and selection handlers all use this instance, so they rely on a prior load.
    ''' </summary>
    Private _vmPopup As BaseFormPopupVm
    Private ReadOnly _currMdiHostVm As MdiHostVm
    ''' <summary>
    ''' Label text inserted into the all-payers import progress messages.
    ''' </summary>
    Private _lastYearDb As String = "Prior Year"
    ''' <summary>
    ''' _strFiler is the singular noun used in messages ("payer" or "company"); _strFilers is the
    ''' count prefix such as "Total Payers:   ", followed directly by a number.
    ''' </summary>
    Private _strFiler, _strFilers As String
    Private strPayer As String = "payer"
    Private strCompany As String = "company"
    ''' <summary>
    ''' Copies of the two option button captions, used to build the prompt that asks the user to
    ''' pick one mode.
    ''' </summary>
    Private _strSingleFiler As String
    Private _strAllFilers As String
    Private _strpayee As String
    Sub GetData()
    End Sub
    Private Sub cmdBrowse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBrowse.Click
        Dim vm As New RolloverDataVm
        ' Builds a title of the form "Open <prior version> File (<PriorDb>)" from the view model's
        ' values.
        MainCommonDialogOpen.Title = String.Format("Open {0} File (", vm.GetPriorYearVersion()) & vm.PriorDb & ")"
        MainCommonDialogOpen.DefaultExt = ".db"
        MainCommonDialogOpen.InitialDirectory = vm.LocalDirectory
        MainCommonDialogOpen.Filter = "Data File (*.db) |*.db| Backup File (*.bak) |*.bak"
        ' FilterIndex is 1-based, so the .db filter is preselected ahead of the .bak one.
        MainCommonDialogOpen.FilterIndex = 1
        MainCommonDialogOpen.FileName = ""
        ' Errors from the dialog or the reload are shown to the user and end the handler.
        On Error GoTo ErrHandler
        MainCommonDialogOpen.ShowDialog()
        If MainCommonDialogOpen.FileName <> String.Empty Then
            Me.txtPath.Text = MainCommonDialogOpen.FileName
        End If

        Me.optAllCompanies.Checked = False
        ' Switching to single mode raises optSingleCompany_CheckedChanged when the state actually
        ' changes, and that handler reloads the path on its own before the explicit reload on the
        ' next line.
        Me.optSingleCompany.Checked = True

        cmdOpen_Click(eventSender, eventArgs)

        Exit Sub
ErrHandler:
        Dim myMsg As String = Err.Number.ToString
        MsgBox(Err.Description & vbCrLf & vbCrLf & "Please select the previous year database.", MsgBoxStyle.Critical, "Import Prior Year Data")
    End Sub

    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        Dim vmRollOver = New RolloverDataVm()
        ' Records "No" against the chosen path, in contrast to "Yes" from cmdDone_Click.
        vmRollOver.UpdatePriorYearImportWhenExit(Me.txtPath.Text, "No")

        Me.Close()
    End Sub

    Private Sub cmdDone_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDone.Click
        Dim vmRollOver = New RolloverDataVm()
        vmRollOver.UpdatePriorYearImportWhenExit(Me.txtPath.Text, "Yes")

        ' The form is hidden first so the registration dialog, when shown, is not layered over it.
        Hide()
        ' The view model returns a string, so the check compares text with "False", not a Boolean.
        If vmRollOver.CheckIsRegistration() = "False" Then
            Dim frm As New FrmRegistration()
            frm.ShowDialog()
        End If
        Me.Close()
    End Sub

    Private Sub cmdOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOpen.Click
        ' Refreshes _bPayerExists before the file is read, because the option-button state set
        ' further down depends on it.
        CheckCurrentDb()

        If txtPath.Text <> "" Then
            ClearCompanyList()
            _vmPopup = New RolloverDataVm()
            ' All later reads go against this temp copy, which is deleted again when the file is
            ' rejected as not SQLite or as a current-year backup.
            Dim strDBName As String = BaseVm.TempFolderPath & "RollOverDB.db"
            Try
                FileCopy(txtPath.Text, strDBName)
            Catch ex As Exception
                MsgBox(ex.Message & vbCrLf & vbCrLf & "Please select the previous year database.", MsgBoxStyle.Critical, "Import Prior Year Data")
                txtPath.Text = String.Empty
                Exit Sub

            End Try
            ' Two checks in turn: the copy must be an SQLite file, and it must not be a backup of
            ' the current year; either failure clears the path and removes the copy.
            If _vmPopup.IsSqliteDb(strDBName) = False Then
                MsgBox("This is not a correct database type.", MsgBoxStyle.Critical, "Import Prior Year Data")
                txtPath.Text = String.Empty
                System.IO.File.Delete(strDBName)
                Exit Sub
            End If
            If (New BackupRestoreVm().IsCurrentYearBackup(strDBName)) Then
                MsgBox("This is not a correct database.", MsgBoxStyle.Critical, "Import Prior Year Data")
                txtPath.Text = String.Empty
                System.IO.File.Delete(strDBName)
                Exit Sub
            End If

            lblMessage.Text = "Connect Prior Year Data..."
            lblMessage.Refresh()

            Dim dt As New DataTable
            ' The business entity is linked first; an empty result or that fixed error text from
            ' the view model means the file is not a usable tax database.
            Dim strAsOf As String = _vmPopup.LinkPreviousBusinessEntity(strDBName, dt)

            If strAsOf = String.Empty OrElse strAsOf = "This DB file is not a corrrect database." Then
                MsgBox("Please select other tax database.", MsgBoxStyle.Exclamation, "Import Prior Year Data")
                lblMessage.Text = ""
                lblMessage.Refresh()
                txtPath.Text = String.Empty
                ' Restores the path box width and the Browse button so the user can pick a
                ' different file.
                txtPath.Width = 330
                cmdBrowse.Visible = True
                Exit Sub
            Else
                Dim dtPayer As New DataTable
                ' The payer table drives the rest: recipients, Calvitro and state ids are only
                ' linked when at least one payer was found.
                Dim lastPayer As String = _vmPopup.LinkPreviousPayers(strDBName, dtPayer)
                If lastPayer <> String.Empty Then
                    dgvPayers.DataSource = dtPayer
                    dgvPayers.Refresh()
                    lblMessage.Text = "Payers:  " & lastPayer
                    lblMessage.Refresh()
                    Dim dtRecip As New DataTable
                    Dim lastRecipient As String = _vmPopup.LinkPreviousRecipients(strDBName, dtRecip)
                    If lastRecipient <> String.Empty Then
                        dgvRecipients.DataSource = dtRecip
                        dgvRecipients.Refresh()
                    Else
                        dgvRecipients.Rows.Clear()
                        dgvRecipients.Refresh()
                    End If
                    Dim dtCalvitro As New DataTable
                    _vmPopup.LinkPreviousCalvitro(strDBName, dtCalvitro)
                    dgvCalvitro.DataSource = dtCalvitro
                    dgvCalvitro.Refresh()
                    Dim dtState As New DataTable
                    _vmPopup.LinkPreviousStateId(strDBName, dtState)
                    ' If the option was not already checked, setting Checked here runs
                    ' optSingleCompany_CheckedChanged, which calls cmdOpen_Click again before this
                    ' call continues.
                    If _bPayerExists Then
                        optAllCompanies.Enabled = False
                        optSingleCompany.Enabled = True
                        optSingleCompany.Checked = True
                        lblMessage.Text = ""
                        lblMessage.Refresh()
                    Else
                        optAllCompanies.Enabled = True
                        optSingleCompany.Enabled = True
                        lblMessage.Text = "Select " & _strAllFilers & " or " & _strSingleFiler & " to import"
                        lblMessage.Refresh()
                    End If

                    ' The same payer table feeds whichever list matches the active mode;
                    ' TaxIdAndName is shown and CompanyId becomes the SelectedValue later passed
                    ' to the import calls.
                    If optAllCompanies.Checked Then
                        lstCompanies.DataSource = dtPayer
                        lstCompanies.DisplayMember = "TaxIdAndName"
                        lstCompanies.ValueMember = "CompanyId"
                    ElseIf optSingleCompany.Checked Then
                        lstCompany.DataSource = dtPayer
                        lstCompany.DisplayMember = "TaxIdAndName"
                        lstCompany.ValueMember = "CompanyId"
                        ' Binding a list box selects its first row, so the selection is cleared to
                        ' make the user pick a payer explicitly.
                        lstCompany.ClearSelected()
                        lstCompany.SelectedIndex = -1
                    End If
                ElseIf lastPayer = String.Empty Then
                    MsgBox("Please select other tax database.", MsgBoxStyle.ApplicationModal, "Import Prior Year Data")
                    lblMessage.Text = ""
                    lblMessage.Refresh()
                    txtPath.Width = 330
                    cmdBrowse.Visible = True
                    Exit Sub
                End If

            End If
        End If
        txtPath.Width = 330
        cmdBrowse.Visible = True
        ' Runs after every successful load and also after an empty path; with three payers bound,
        ' this puts single mode on screen and shows "Total Payers:   3".
        If lstCompany.Items.Count > 0 Then
            lstCompanies.Visible = False
            lstCompany.Visible = True
            optSingleCompany.Checked = True
            lblDatabase.Text = _strSingleMsg
            lblDatabase.Refresh()

            Dim count As Integer = lstCompany.Items.Count
            lblMessage.Text = _strFilers & count
            lblMessage.Refresh()
        End If
    End Sub

    Private Sub cmdImport_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdImport.Click
        If optAllCompanies.Checked OrElse optSingleCompany.Checked Then
            ' AndAlso binds tighter than OrElse, so this reads as (all mode with an empty
            ' lstCompanies) or (single mode with an empty lstCompany).
            If lstCompanies.Items.Count = 0 AndAlso optAllCompanies.Checked OrElse (optSingleCompany.Checked AndAlso lstCompany.Items.Count = 0) Then
                MsgBox("No records found.", MsgBoxStyle.Exclamation, "Import Prior Year Data")
                Exit Sub
            End If

            If optAllCompanies.Checked Then
                lblMessage.Text = "Import " & _lastYearDb & " Data..."
                lblMessage.Refresh()
                'Get all filers (payers/companies) from DB
                lblMessage.Text = "Copy payer data..."
                lblMessage.Refresh()
                ' Order matters: payers are copied before recipients, then the Calvitro preparer
                ' account is created, matching the single-payer path below.
                _vmPopup.CreateBusinessEntityAllPayers()
                lblMessage.Text = "Copy recipient data..."
                lblMessage.Refresh()
                _vmPopup.CreateBusinessEntityAllRecipients()
                _vmPopup.CreateCalvitroAccountforPreparer()
                lblMessage.Text = _lastYearDb & " data has been imported."
                lblMessage.Refresh()
                Me.picImport_0.Visible = False
                Me.picImport_1.Visible = True
                ' Swaps the progress picture for the finished one and shrinks the form after a
                ' full import.
                Me.Height = 270
            End If

            If optSingleCompany.Checked Then
                ' Nothing is imported until a payer is selected; MyMsg.XMsgBox shows the prompt
                ' with only an OK button label supplied.
                If lstCompany.SelectedIndex = -1 Then
                    Dim msg As String
                    msg = "Please select a " & _strFiler & " from the list to import."
                    StringUtil.RetVar = MyMsg.XMsgBox(msg, "Import Prior Year Data", MyMsg.FlagType.Question, MyMsg.DefaultButton.DefaultButton3, 0, 0, "", "", "OK", Nothing, 0)
                    Exit Sub
                End If
                _vmPopup.ResetBusinessEntityDescription()
                '########## ONE PAYER  #########################
                lblMessage.Text = "Copy " & _strFiler & " data..."
                lblMessage.Refresh()
                ' CompanyId of the selected row, from the ValueMember set in cmdOpen_Click.
                Dim id As String = lstCompany.SelectedValue.ToString()
                'pass payer id
                _vmPopup.CreateBusinessEntitySinglePayer(id)
                'Copy recipients of that payer
                lblMessage.Text = "Copy recipient data..."
                lblMessage.Refresh()
                _vmPopup.CreateBusinessEntityRecipientsOfOnePayer(id)
                _vmPopup.CreateCalvitroAccountforPreparer()
                lblMessage.Text = "One " & _strFiler & " rolled over."
                lblMessage.Refresh()
                dgvPayers.Refresh()
                dgvRecipients.Refresh()
                ' Removing the item from SelectedItems deselects it; the bound table keeps the
                ' row, so the count on the following lines is taken from the unchanged list.
                lstCompany.SelectedItems.Remove(lstCompany.SelectedItem)
                lstCompany.Refresh()
                lstCompany.SelectedIndex = -1
                lblMessage.Text = _strFilers & lstCompany.Items.Count
                lblMessage.Refresh()
                MsgBox("One " & _strFiler & " is rolled over.", MsgBoxStyle.Information, "Roll Over Data")
                ' After one payer has been imported, the all-payers option is turned off for the
                ' rest of this session.
                optAllCompanies.Enabled = False
                '#################################################
            End If
            'set to null so displayed correctly
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, QueryBuilder.UpdateNullValueBusinessEntity, Nothing)
            'pp-126: empty description was saved as ???
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, QueryBuilder.UpdateRecipientDescription, Nothing)
            ' Set after either import path so other code can see that a rollover happened.
            BaseVm.BRollover = True
        End If
    End Sub

    Private Sub frmImport_Load(ByVal sender As System.Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim vm As New RolloverDataVm
        ' The caption set for the option button decides the wording: "All Payers" gives payer and
        ' payee terms, anything else gives company and employee terms.
        If Me.optAllCompanies.Text = "All Payers" Then
            _strFiler = strPayer
            _strFilers = "Total Payers:   "
            _strPayees = "Total Payees:  "
        Else
            _strFiler = strCompany
            _strFilers = "Total Companies:  "
            _strPayees = "Total Employees:  "
        End If
        _strAllFilers = Me.optAllCompanies.Text
        _strSingleFiler = Me.optSingleCompany.Text
        lstCompany.Visible = True

        lstCompanies.Visible = False
        lblHeader.Text = "All previous year data has been imported successfully."
        lblHeader.Refresh()
        Me.Text = "Prior Year Data Import"

        ' Default text for when several data files exist; it is replaced below when no prior year
        ' is found and cleared once a path is known.
        lblDatabase.Text = "There is more than one software data file on your computer." & vbCrLf
        lblDatabase.Text = lblDatabase.Text & "Click Browse to locate the data file (" & vm.PriorDb & ") you want to import."
        _strSingleMsg = "Select a " & _strFiler & " from the list then click IMPORT to roll over."

        If txtPath.Text = "" Then
            ' "Not Found" is the view model's sentinel for no prior-year location.
            Dim strPriorYearFound As String = vm.DisplayPriorYearLocation()
            If strPriorYearFound <> "Not Found" Then
                Me.txtPath.Text = strPriorYearFound
            Else
                Dim msg As String = "No prior year tax software found." & vbCrLf
                MsgBox(msg, MsgBoxStyle.Information, "Import Prior Year Data")
                ' The message box shows only the first sentence; the label gets both sentences.
                msg = msg & "Click Browse to locate the data file (" & vm.PriorDb & ") you want to import."
                lblDatabase.Text = msg
                Exit Sub
            End If
        End If
        If txtPath.Text <> "" Then
            lblDatabase.Text = String.Empty
            lblDatabase.Refresh()
            cmdBrowse.Visible = True

            ' Loads the found file straight away so the lists are filled when the form opens.
            cmdOpen_Click(sender, e)
        End If
    End Sub

    Private Sub optAllCompanies_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optAllCompanies.CheckedChanged
        If optAllCompanies.Checked = True Then
            If txtPath.Text <> "" Then
                ' With lstCompany unbound, the trailing block of cmdOpen_Click that switches back
                ' to single mode does not run, so all mode stays active.
                lstCompany.DataSource = Nothing
                lblDatabase.Text = _strSingleMsg
                lblDatabase.Refresh()
                cmdOpen_Click(eventSender, eventArgs)
            End If
            If lstCompanies.Items.Count > 0 Then
                lstCompanies.Visible = True
                lstCompany.Visible = False
                ' In all mode every payer is selected, so the list shows what will be imported.
                For i As Integer = 0 To lstCompanies.Items.Count - 1
                    lstCompanies.SetSelected(i, True)
                Next
                optAllCompanies.Checked = True
                cmdImport.Enabled = True
                lblDatabase.Text = "Click Import to roll over all prior year data."
                lblDatabase.Refresh()
                DisplayTotalRecords()
            End If
        End If
    End Sub

    Private Sub optSingleCompany_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optSingleCompany.CheckedChanged
        ' Reloading with the single list rebinds lstCompany; Import stays disabled until
        ' lstCompany_Click confirms that the chosen payer is not already present.
        If optSingleCompany.Checked = True AndAlso txtPath.Text <> "" Then
            If txtPath.Text <> "" Then
                lstCompanies.DataSource = Nothing
                lblDatabase.Text = _strSingleMsg
                lblDatabase.Refresh()
                cmdOpen_Click(eventSender, eventArgs)
                cmdImport.Enabled = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Recipient count prefix ("Total Payees:  " or "Total Employees:  "), set in the Load handler.
    ''' </summary>
    Dim _strPayees As String
    Private Sub ClearCompanyList()
        ' Bindings are dropped before Items.Clear, since Items of a bound list box cannot be
        ' cleared directly.
        lstCompanies.DataSource = Nothing
        lstCompany.DataSource = Nothing
        dgvPayers.DataSource = Nothing
        dgvRecipients.DataSource = Nothing
        dgvCalvitro.DataSource = Nothing
        If lstCompany.Items.Count > 0 Then
            lstCompany.Items.Clear()
        End If
        If lstCompanies.Items.Count > 0 Then
            lstCompanies.Items.Clear()
        End If

        lblMessage.Text = String.Empty
        lblMessage.Refresh()
    End Sub

    Private Sub CheckCurrentDb()
        ' Reset first, so the flag stays False if the lookup does not return.
        _bPayerExists = False
        Dim vm As New RolloverDataVm
        _bPayerExists = vm.PayerTableExist()
    End Sub

    ''' <summary>
    ''' get total number of filers and payees
    ''' </summary>
    Private Sub DisplayTotalRecords()
        Dim payerCount As Integer
        payerCount = lstCompanies.Items.Count
        Dim payeeCount As Integer
        If dgvRecipients.RowCount > 0 Then
            ' Counts one less than the grid's RowCount, e.g. RowCount 5 gives 4 payees; an empty
            ' grid gives 0 rather than -1.
            payeeCount = dgvRecipients.RowCount - 1
        Else
            payeeCount = 0
        End If

        lblMessage.Text = _strFilers & payerCount & vbCrLf
        lblMessage.Text = lblMessage.Text & _strPayees & payeeCount
        lblMessage.Refresh()
        lblTotalPayers.Text = payerCount
        lblTotalPayers.Refresh()
        lblTotalPayees.Text = payeeCount
        lblTotalPayees.Refresh()
    End Sub
    Private Sub RollOverData_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ClearCompanyList()
            ' Clearing the bindings does not stop the close; an error during cleanup is only
            ' reported.
            e.Cancel = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Roll Over Data")
        End Try
    End Sub

    Private Sub lstCompany_Click(sender As System.Object, e As System.EventArgs) Handles lstCompany.Click
        If lstCompany.Items.Count <> 0 AndAlso Not IsNothing(lstCompany.SelectedValue) Then
            Dim selectedId As String = lstCompany.SelectedValue.ToString

            ' Checks the current database for this CompanyId; a payer already present cannot be
            ' imported again, so Import is disabled.
            Dim bExisted As Boolean = _vmPopup.PayerExist(selectedId)
            Dim msg As String = "This " & _strFiler & " is already in the current database."
            If bExisted Then
                cmdImport.Enabled = False
                MsgBox(msg, MsgBoxStyle.Information, "Import Prior Year Data")
                ' With one item left, the selection is cleared so that row is not left selected
                ' after the warning.
                If lstCompany.Items.Count < 2 Then
                    lstCompany.SelectedIndex = -1
                End If
            Else
                cmdImport.Enabled = True
            End If

        End If
    End Sub

    Private Sub lstCompany_SelectedValueChanged(sender As System.Object, e As System.EventArgs) Handles lstCompany.SelectedValueChanged
        If lstCompany.SelectedIndex <> -1 Then
            Dim pVal As String = lstCompany.SelectedValue.ToString
            ' Only numeric ids are looked up, which skips values that are not a CompanyId, such as
            ' the bound row object seen during binding.
            If (IsNumeric(pVal)) Then
                Dim dt As New DataTable
                Dim retStr = _vmPopup.ListOfRecipientsPerPayer(pVal, dt)
                If retStr <> String.Empty Then
                    dgvRecipients.DataSource = dt
                    dgvRecipients.Refresh()
                    ' Same one-row adjustment as in DisplayTotalRecords, e.g. RowCount 3 shows 2
                    ' payees.
                    Dim countPayees As Integer = dgvRecipients.RowCount - 1
                    lblMessage.Text = _strPayees & countPayees
                    lblMessage.Refresh()
                Else
                    dgvRecipients.DataSource = Nothing
                    dgvRecipients.Rows.Clear()
                    dgvRecipients.Refresh()
                    Dim countPayees As Integer = 0
                    lblMessage.Text = _strPayees & countPayees
                    lblMessage.Refresh()
                End If

            End If
        End If

    End Sub

    Private Sub txtPath_Enter(sender As System.Object, e As System.EventArgs) Handles txtPath.Enter
        ' Entering the path box drops any payer selection, so a new file does not start with a
        ' stale choice.
        If lstCompany.SelectedIndex > -1 Then
            lstCompany.SelectedIndex = -1
        End If
    End Sub

    Private Sub lstCompanies_Click(sender As System.Object, e As System.EventArgs) Handles lstCompanies.Click
        Try
            ' Reselects every row on each click, so all mode cannot be narrowed to a subset.
            For i As Integer = 0 To lstCompanies.Items.Count - 1
                lstCompanies.SetSelected(i, True)
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lstCompanies_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lstCompanies.SelectedIndexChanged
    End Sub
End Class
