Imports System.Threading
Imports System.ComponentModel
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.Enums
Imports System.IO
Imports LanraNix.Utilities


Partial Friend Class MdiHost
    Inherits Form

    ''' <summary>
    ''' Returns the first file in the update folder whose extension is .msi or .exe, compared
    ''' case-insensitively. Returns Nothing when no such file exists; any exception lands in the
    ''' empty Catch, which also yields Nothing.
    ''' </summary>
    Public Function GetUpdater() As FileInfo
        Try
            Dim msiFile As FileInfo
            Dim dir As New DirectoryInfo(BaseVm.UpdateFolderPath)
            Dim fileArray As FileInfo() = dir.GetFiles()
            If fileArray.Where(Function(file) file.Extension.ToLower = ".msi" OrElse file.Extension.ToLower = ".exe").Count > 0 Then
                ' The folder is listed a second time here. If the file vanished since the check
                ' above, ElementAtOrDefault(0) gives Nothing instead of throwing.
                msiFile = dir.GetFiles.Where(Function(file) file.Extension.ToLower = ".msi" OrElse file.Extension.ToLower = ".exe").ElementAtOrDefault(0)
            Else
                msiFile = Nothing
            End If
            Return msiFile
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' The function starts at None and keeps that value when no expected MD5 is found for the
    ''' installer's name or when any exception occurs. No .msi/.exe gives NoFileToInstall. A hash
    ''' that matches gives Downloaded, and one that does not gives Downloading. For example,
    ''' setup.msi whose computed hash equals the one looked up for that name returns Downloaded.
    ''' </summary>
    Public Function CheckUpdater() As UpdaterStatus
        CheckUpdater = UpdaterStatus.None
        Try
            Dim dir As New DirectoryInfo(BaseVm.UpdateFolderPath)
            Dim fileArray As FileInfo() = dir.GetFiles()
            If fileArray.Where(Function(file) file.Extension.ToLower = ".msi" OrElse file.Extension.ToLower = ".exe").Count > 0 Then
                Dim updateFile As FileInfo = dir.GetFiles.Where(Function(file) file.Extension.ToLower = ".msi" OrElse file.Extension.ToLower = ".exe").ElementAtOrDefault(0)
                ' The expected hash is found from the file name alone, so two installers with the
                ' same name share one expected value.
                Dim updateFileMd5 As Object = GetMd5FromFileName(updateFile.Name)
                If Not String.IsNullOrEmpty(updateFileMd5) Then
                    ' A mismatch is reported as Downloading, which treats the file as not yet
                    ' fully written rather than as unusable.
                    If DataEncryption.CheckMd5(updateFile.FullName, updateFileMd5) Then
                        Return UpdaterStatus.Downloaded
                    Else
                        Return UpdaterStatus.Downloading
                    End If
                End If
            Else
                Return UpdaterStatus.NoFileToInstall
            End If

        Catch ex As Exception

        End Try

    End Function

    ''' <summary>
    ''' The database backup runs first because the current process is killed right after the
    ''' installer starts, so nothing after Start gets a chance to run. An .exe is launched directly
    ''' with no arguments. An .msi goes through msiexec with /i and the quoted full path; for
    ''' example, C:\Up dates\a.msi becomes msiexec /i "C:\Up dates\a.msi", and the quotes keep the
    ''' space inside one argument.
    ''' </summary>
    Public Sub RunUpdater(ByVal updateFile As FileInfo)
        Try
            Me.Cursor = Cursors.WaitCursor
            CurrMdiHostVm.BackupDatabasePriorUpdate()
            Me.Cursor = Cursors.Default

            Dim updaterProcess As New Process
            Dim isExe As Boolean = updateFile.Extension.ToLower = ".exe"
            updaterProcess.StartInfo.FileName = If(isExe, updateFile.FullName, "msiexec")
            updaterProcess.StartInfo.Arguments = If(isExe, String.Empty, " /i """ & updateFile.FullName & """")

            updaterProcess.Start()
            ' Kill ends the process at once without raising FormClosing, so the backup prompt and
            ' cleanup in frmMain_FormClosing are skipped on this path.
            Process.GetCurrentProcess.Kill()
        Catch ex As Exception
            ' If the backup or the launch throws, the application keeps running with the cursor
            ' restored.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Critical, BaseVm.SoftwareTitle)
        End Try
    End Sub

    ''' <summary>
    ''' A new PrinterSettings starts out pointing at the system default printer, so its PrinterName
    ''' is the default. On failure the error is shown and an empty string is returned.
    ''' </summary>
    Public Function GetDefaultPrinterName() As String
        Dim settings As New System.Drawing.Printing.PrinterSettings
        Dim defaultPrinter As String = String.Empty

        Try
            defaultPrinter = settings.PrinterName
        Catch ex As Exception
            MsgBox(ex.Message, , "Capturing Default Printer")
        End Try

        Return defaultPrinter

    End Function

    ''' <summary>
    ''' Load runs with BInitial set to True, which makes frmMain_FormClosing cancel and
    ''' mnuExit_Click refuse until the end of this method. Any exception jumps to the Catch, which
    ''' disables the menus and closes the form.
    ''' </summary>
    Private Sub FrmMain_Load(eventSender As Object, eventArgs As System.EventArgs) Handles MyBase.Load
        'This will handle the loading of the application
        Try

            'Get current application title, if the blank is from database error
            Me.CurrMdiHostVm.BInitial = True


            'ensure only one instance is running
            Dim progName = System.IO.Path.GetFileName(Environment.GetCommandLineArgs()(0))
            ' The mutex is named after the executable's file name, and WaitOne(0) tries to take it
            ' without waiting. It is kept in a field so it stays held while this instance runs. A
            ' second instance fails to take it, shows the message and stops at End.
            _objMutex = New Mutex(False, progName)

            If _objMutex.WaitOne(0, False) = False Then
                _objMutex.Close()
                _objMutex = Nothing
                MsgBox("A copy of application is already running!",
                       MsgBoxStyle.ApplicationModal,
                       BaseVm.SoftwareTitle)

                End 'a copy is running already.
            End If

            'initial menu
            FTECalculator.Enabled = False
            FTECalculator.Visible = False

            ' The title comes from settings only when they are non-empty; otherwise the designer
            ' text stays. Whichever text results is stored as TaxSoftware and decides the branding
            ' below.
            If CurrMdiHostVm.GetApplicationSettings <> String.Empty Then
                Me.Text = BaseVm.SoftwareTitle
            End If
            CurrMdiHostVm.TaxSoftware = Me.Text
            ' An exact title match sets one icon, background and data-menu caption. The substring
            ' checks that follow can overwrite the icon and background again.
            If CurrMdiHostVm.TaxSoftware = "2024 ACA Software by LanraNix" Then
                Me.Icon = My.Resources.ACA_App
                Me.BackgroundImage = My.Resources.ACA_Background
                Me.mnuData.Text = CurrMdiHostVm.AcaMenuDataText
            End If
            If (Me.Text.Contains("LaserLink")) Then
                Me.Icon = My.Resources.LSL_App
                Me.BackgroundImage = My.Resources.LSL_Background
            ElseIf (Me.Text.Contains("TaxRight")) Then
                Me.Icon = My.Resources.TR_App
                Me.BackgroundImage = My.Resources.TR_background
            End If


            ' Start to create database
            Me.Cursor = Cursors.WaitCursor

            ' run database section
            If Not CurrMdiHostVm.IsExistedVersion Then
                CurrMdiHostVm.CreateTitleVersionInSetting()
            End If

            Dim currentVersion As String = "v" & My.Application.Info.Version.ToString
            Dim blnUpdateTable As Boolean = CurrMdiHostVm.IsDifferentVersion(currentVersion)

            If blnUpdateTable Then
                Dim dbUpdateForm As New View.DbUpdate
                dbUpdateForm.ShowDialog()
                ' An error captured inside the update dialog is rethrown here so the Catch below
                ' handles it like any other load failure.
                If dbUpdateForm.UpdateError IsNot Nothing Then Throw dbUpdateForm.UpdateError
            End If

            ' Run the database version here
            Me.Cursor = Cursors.Default

            ' StartUpdating runs on its own thread while registration, rollover, menus and the
            ' tutorial proceed. The thread is joined after CheckCalvitroAvailable, so the default
            ' printer and version are recorded only once it has finished.
            Dim threadDb As New Thread(AddressOf StartUpdating)
            threadDb.Start()
            ' End To create database


            'for RO Data import
            Dim bApp As String = CurrMdiHostVm.CheckRegistration()
            ' CheckRegistration answers with the string "None", "False" or "True". "None" aborts
            ' the load through the Catch, "False" opens the registration dialog, and "True" goes
            ' on to the rollover check.
            If bApp = "None" Then
                MsgBox("Error! No database is found.", MsgBoxStyle.Critical, "Program Closed")
                Throw New Exception("No database is found.")
            End If

            If (Me.CurrMdiHostVm.BInitial) Then
                If bApp = "False" Then
                    Dim registrationForm As New FrmRegistration
                    registrationForm.ShowDialog()
                End If
            End If

            'It is now to check whether user has imported last year data
            Dim rolloverVm As New RolloverDataVm
            Dim strAnswerForRollOverData As String
            If (Me.CurrMdiHostVm.BInitial) Then
                If bApp = "True" Then
                    strAnswerForRollOverData = rolloverVm.CheckLastYearDataImport
                    ' CheckLastYearDataImport returns either "NoAction" or a path, which is placed
                    ' in the rollover dialog's path box.
                    If Not strAnswerForRollOverData = "NoAction" Then

                        Dim rollOverDataForm As New RollOverData
                        rollOverDataForm.txtPath.Text = strAnswerForRollOverData
                        rollOverDataForm.ShowDialog()

                    End If

                End If
            End If


            'it is good to add the user, we can display the main menu now
            'Create handler of menu
            AddEventHandlers()
            ' The builder starts with no permission. Which menu lists are enabled depends on
            ' SoftwareVersion: LSL, PR, or any other value. Each branch then assigns a new
            ' MenuStrip to MainMenuStrip1.
            Dim builder As New MenuBuilder(Enums.ApplicationPermissionEnum.None)

            mnuAboutTaxSoftware.Text = $"About {BaseVm.SoftwareTitle}"

            If CurrMdiHostVm.GetApplicationSettings <> String.Empty Then
                If CurrMdiHostVm.SoftwareVersion = Enums.ApplicationPermissionEnum.LSL Then
                    builder.MenuLsl()
                    builder.LslMenuList(True)
                    builder.AcaMenuList(False)
                    MainMenuStrip1 = New MenuStrip()
                ElseIf CurrMdiHostVm.SoftwareVersion = Enums.ApplicationPermissionEnum.PR Then
                    builder.LslMenuList(True)
                    builder.AcaMenuList(False)
                    builder.MenuTfp()
                    MainMenuStrip1 = New MenuStrip()
                Else
                    builder.AcaMenuList(True)
                    builder.LslMenuList(False)
                    builder.MenuAca()
                    MainMenuStrip1 = New MenuStrip()

                    ' Only the last branch hides the totals menu.
                    Me.mnuTotals.Visible = False
                End If
            End If
            mnuUserGuide.Text = String.Format("{0} User Guide", BaseVm.SoftwareTitle)
            'First start the copy of tutorial-On screen

            Dim tutObjVm = New TutorialOnScreenVm()

            ' When CheckTutorial is True, the tutorial opens as a child filling the MDI area and
            ' BTutorial is cleared.
            If tutObjVm.CheckTutorial() Then

                Dim tutObj = New TutorialOnScreen()
                tutObj.MdiParent = Me
                tutObj.Dock = DockStyle.Fill
                tutObj.Show()
                CurrMdiHostVm.BTutorial = False
            End If
            'clean up the tempory folder.
            CleanUpTempFolder()
            CheckCalvitroAvailable()

            'wait until the database download is complete before enabling anything
            threadDb.Join()

            'reload the default printer
            CurrMdiHostVm.DefaultPrinter = Me.GetDefaultPrinterName

            'creating environment title version
            CurrMdiHostVm.UpdateTitleVersion(currentVersion)

            'end the database version here
            CurrMdiHostVm.BInitial = False

        Catch ex As Exception
            'display error message
            Me.Cursor = Cursors.Default
            ' Clearing BInitial lets the form close. Disabling mnuHelp makes frmMain_FormClosing
            ' skip closing the children and skip the backup prompt when Close runs below.
            Dim errMessage As String = ex.Message
            MsgBox("There is a database related issue, please contact customer support or try to update the software." & vbNewLine & vbNewLine &
                   errMessage,
                   MsgBoxStyle.ApplicationModal,
                   BaseVm.SoftwareTitle)
            Me.CurrMdiHostVm.BInitial = False

            mnuFile.Enabled = False
            mnuData.Enabled = False
            FTECalculator.Enabled = False
            mnuTaxForm.Enabled = False
            mnuPrint.Enabled = False
            mnuCalvitro.Enabled = False
            mnuReports.Enabled = False
            mnuMaintenance.Enabled = False
            mnuHelp.Enabled = False
            Me.Close()
        End Try

    End Sub

    Private Sub FunctionsToRun()
    End Sub




#Region "Dispose, close Form"


    ''' <summary>
    ''' While BInitial is True, closing is cancelled with a message. Otherwise, when mnuHelp is
    ''' enabled, the method closes every child, then runs shutdown steps only if no child whose name
    ''' contains "datalist" is still open.
    ''' </summary>
    Private Sub frmMain_FormClosing(sender As Object, e As CancelEventArgs) Handles Me.FormClosing
        Dim bInitial As Boolean = False
        If Me.CurrMdiHostVm.BInitial Then
            MsgBox("Initializing ...  Please wait.", MsgBoxStyle.Information, BaseVm.SoftwareTitle)
            e.Cancel = True
            bInitial = True
        End If
        If mnuHelp.Enabled AndAlso Not bInitial Then
            For Each child As Form In Me.MdiChildren
                child.Close()
            Next


            ' A remaining "datalist" child means that form stayed open after Close. In that case
            ' the data path is not saved, the temp folder is not cleaned and no backup prompt
            ' appears.
            If Me.MdiChildren.Where(Function(child) child.Name.ToLower.Contains("datalist")).Select(Function(child) 1).Count <= 0 Then
                CurrMdiHostVm.SaveDataPathLocation()
                CurrMdiHostVm.CleanUpTempFolder()


                Try
                    ' BExit is reset first, so it ends up True only when the user chooses Yes.
                    CurrMdiHostVm.BExit = False
                    Dim myResult As MsgBoxResult = MsgBox("We recommend you back up data after every use." & vbCrLf &
                                                          "Would you like to back up your data now?",
                                                            MsgBoxStyle.Information Or MsgBoxStyle.YesNo,
                                                            Title:="Data Backup")

                    ' Yes opens the backup dialog with BExit set. No compacts the database and
                    ' lets the close go ahead.
                    If myResult = vbYes Then
                        CurrMdiHostVm.BExit = True
                        Dim backupRestoreForm As New View.BackupRestore
                        backupRestoreForm.ShowDialog()
                    ElseIf myResult = vbNo Then
                        CurrMdiHostVm.CompactDb()
                        e.Cancel = False
                    End If
                Catch ex As Exception

                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Refresh repaints the whole form after every resize, so the background is redrawn at the new
    ''' size.
    ''' </summary>
    Private Sub frmMain_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        Me.Refresh()
    End Sub
#End Region

#Region "Manage Payer/Recipient"
    ''' <summary>
    ''' After CloseForms, the tutorial may open on the second tab of both of its tab controls.
    ''' Payers and recipients open only when no "datalist" child remains. An existing
    ''' ManagePayersAndRecipients child is shown again instead of creating a second one.
    ''' </summary>
    Private Sub mnuManageFilersAndRecipients_Click(sender As Object, e As EventArgs) Handles mnuManageFilersAndRecipients.Click

        CloseForms()
        Dim tutObjVm = New TutorialOnScreenVm()

        If tutObjVm.CheckTutorial() Then

            Dim tutObj = New TutorialOnScreen()
            tutObj.MdiParent = Me
            tutObj.Show()
            tutObj.tabTutorial.SelectedIndex = 1
            tutObj.TabACAguide.SelectedIndex = 1
        End If
        If Me.MdiChildren.Where(Function(child) child.Name.ToLower.Contains("datalist")).Select(Function(child) 1).Count <= 0 Then
            Try
                Dim existedForm As Form = Me.MdiChildren.FirstOrDefault(Function(f) TypeOf f Is ManagePayersAndRecipients)
                If existedForm IsNot Nothing Then
                    existedForm.Show()
                Else
                    Dim manageFilersAndRecipients As New ManagePayersAndRecipients(CurrMdiHostVm)
                    manageFilersAndRecipients.MdiParent = Me
                    manageFilersAndRecipients.Show()
                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Payer/Recipient")
            End Try

        End If
    End Sub
#End Region

#Region "About Software"
    Private Sub mnuAboutTaxSoftware_Click(sender As Object, e As EventArgs) Handles mnuAboutTaxSoftware.Click

        CloseForms()

        ' The About dialog is modal and opens only when CloseForms left no "datalist" child open.
        If Me.MdiChildren.Where(Function(child) child.Name.ToLower.Contains("datalist")).Select(Function(child) 1).Count <= 0 Then
            Dim aboutTaxSoftware As New AboutSoftware
            aboutTaxSoftware.ShowDialog()

        End If
    End Sub

#End Region

#Region "Software's buttons"

    ''' <summary>
    ''' Exit follows the same "datalist" rule as closing but is refused during initialization.
    ''' Me.Close passes through frmMain_FormClosing, which closes any children again and asks about
    ''' a backup.
    ''' </summary>
    Private Sub mnuExit_Click(sender As Object, e As EventArgs) Handles mnuExit.Click
        If Not Me.CurrMdiHostVm.BInitial Then

            For Each child As Form In Me.MdiChildren
                child.Close()
            Next

            If Me.MdiChildren.Where(Function(child) child.Name.ToLower.Contains("datalist")).Select(Function(child) 1).Count <= 0 Then
                Me.Close()
            End If
        Else
            MsgBox("Initializing ...  Please wait.", MsgBoxStyle.Information, BaseVm.SoftwareTitle)
        End If

    End Sub

#End Region

End Class
