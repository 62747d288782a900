' Lets the user back up the tax database to a new file or restore it from a saved backup, while
' BackupRestoreVm does the database work and supplies titles, paths and flags. Backup runs through
' a save dialog, refuses existing files and apostrophes, calls BackupDb and then closes the form.
' Restore asks for confirmation, picks a file through OpenFileDialogUtil, calls RestoreDb and then
' ends the whole program. Help picks a help file from MdiHostVm based on the software name.
Imports System
Imports System.Windows.Forms
Imports System.IO
Imports Microsoft.VisualBasic.ApplicationServices
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities.View.WinForms
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware

Friend Class BackupRestore
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each form gets a fresh MdiHostVm, which is read only for help file names in cmdHelp_Click.
    ''' </summary>
    Dim _CurrMdiHostVm As New MdiHostVm
    Private Property CurrMdiHostVm() As MdiHostVm
        Get
            Return _CurrMdiHostVm
        End Get
        Set(ByVal value As MdiHostVm)
            _CurrMdiHostVm = value
        End Set
    End Property

    Private _Vm As New BackupRestoreVm
    Private Property Vm() As BackupRestoreVm
        Get
            Return _Vm
        End Get
        Set(ByVal value As BackupRestoreVm)
            _Vm = value
        End Set
    End Property

    Dim _title As String

    Private Sub cmdBackup_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBackup.Click
        Dim FileSuggestion As String

        Dim DialogSave As New SaveFileDialog
        Dim ReturnMessage As String = String.Empty
        ' The suggested name is the backup title, an underscore and twelve digits: two-digit
        ' month, two-digit day, four-digit year, 24-hour hour and minutes.
        FileSuggestion = Vm.BackupTitle() & "_" & DateTime.Now.ToString("MMddyyyyHHmm")
        DialogSave.InitialDirectory = Vm.BackupPath
        DialogSave.FileName = FileSuggestion
        DialogSave.Filter = Vm.BackupFilter
        ' The overwrite prompt is off because an existing file is refused outright after the
        ' dialog closes.
        DialogSave.OverwritePrompt = False

        If DialogSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If System.IO.File.Exists(DialogSave.FileName) Then
                MsgBox("Cannot overwrite a previous backup.  Please save it with a different name.",vbExclamation, "Backup Database")
            Else
                ' InStr returns 0 only when the chosen path has no apostrophe, so any path
                ' containing one goes to the error message and never reaches BackupDb.
                If InStr(DialogSave.FileName, "'") = 0 Then
                    Me.Cursor = Cursors.WaitCursor
                    ReturnMessage = Vm.BackupDb(DialogSave.FileName)
                    Me.Cursor = Cursors.Default
                Else
                    MsgBox("Can not backup to the directory: invalid character in path",vbOKOnly, "Backup Database")
                End If
            End If
        End If
        ' ReturnMessage stays empty on cancel, existing file or apostrophe, so the form stays
        ' open; any returned message is shown, then the form is closed and BExit decides whether
        ' the application ends.
        Try
            If ReturnMessage <> String.Empty Then
                MsgBox(ReturnMessage,vbInformation, "Backup Database")
                Me.Close()
                If Vm.BExit Then
                    Application.Exit()
                End If
            End If
        Catch ex As Exception
            Me.Close()
        End Try
        ' The dialog is disposed on every outcome, because no branch above returns early.
        DialogSave.Dispose()
    End Sub

    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub cmdRestore_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRestore.Click
        Dim sDBFileFullSize As String
        Dim ReturnMessage As String

        Dim sMessage As String = "Restoring the database will reload the database you select from "
        sMessage = sMessage + "previously saved backup database file." & vbCrLf & vbCrLf
        sMessage = sMessage + "Restore function is for same year software. " & vbCrLf & vbCrLf
        sMessage = sMessage + "If you are rolling the data from previous year use the Import prior year feature under Utilities."
        ' _title is used only as the caption of the confirmation box.
        _title = "Restoring " & Vm.SoftwareName & " Database"
        StringUtil.RetVar = MyMsg.XMsgBox(sMessage, _title, MyMsg.FlagType.MbNone, MyMsg.DefaultButton.MbDefaultButton1)
        ' Only an explicit No cancels; every other result from XMsgBox, held in the shared
        ' StringUtil.RetVar, goes on to file selection.
        If (StringUtil.RetVar = MsgBoxResult.No) Then
            Return
        End If

        ' An empty string means no file was picked, and the handler then does nothing more.
        sDBFileFullSize = OpenFileDialogUtil.OpenFileDialogBackupDb()
        If sDBFileFullSize <> String.Empty Then
            If InStr(sDBFileFullSize, "'") = 0 Then
                Me.Cursor = Cursors.WaitCursor
                ReturnMessage = Vm.RestoreDb(sDBFileFullSize)   'Restore Database
                Me.Cursor = Cursors.Default
            Else
                MsgBox("Can not restore from the directory: invalid character in path",vbOKOnly, "Restore Database")
                Return
            End If


            ' The returned text itself is never shown; any non-empty result triggers the closing
            ' notice, disposes MdiHost and ends the program.
            If ReturnMessage <> String.Empty Then
                MsgBox("Database of " & Vm.SoftwareName & " has been restored." & vbCrLf & vbCrLf & "The tax software will now close.", MsgBoxStyle.Information, "Restore Database")
                ' MdiHost is disposed before the End statement because End stops execution at
                ' once, with no further closing events.
                MdiHost.Dispose()
                End
            End If
        End If
    End Sub

    Private Sub BackupRestore_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The three parts are joined with no separators, so any spacing must already be in the
        ' view-model strings.
        Me.Text = Vm.BackupRestoreTitle & Vm.SoftwareName & Vm.BackupDbName
    End Sub

    Private Sub cmdHelp_Click(sender As Object, e As EventArgs) Handles cmdHelp.Click
        Dim HelpFile As String

        Dim sTitle As String = Vm.SoftwareName

        ' ACA is checked before Laser, so a name containing both gets the ACA help file; a name
        ' with neither gets HelpfileTR.
        If sTitle.Contains("ACA") Then
            HelpFile = CurrMdiHostVm.HelpFileAca
        Else
            If sTitle.Contains("Laser") Then
                HelpFile = CurrMdiHostVm.Helpfile
            Else
                HelpFile = CurrMdiHostVm.HelpfileTR
            End If
        End If

        ' The help file is looked up in the application's directory and opened at the topic given
        ' by BackupHelpTopic.
        Help.ShowHelp(Me, My.Application.Info.DirectoryPath + "\" + HelpFile, HelpNavigator.Topic, Vm.BackupHelpTopic)


    End Sub
End Class
