' Handles the MDI host's menu and help-icon clicks, which open report, FTE calculator, deadline,
' upgrade and e-file dialogs, plus helpers for clearing the Temp folder, reading update installer
' names and loading assemblies from a lib subfolder. Most e-file handlers follow one gate: call
' CloseForms, check availability for the ACA or non-ACA edition (chosen by the window title), stop
' when the season is ending, then open LoginIn with a string naming the requested action. All
' state is read through the shared CurrMdiHostVm view model. Report-style dialogs open only while
' no MDI child whose name contains "datalist" remains. The electronic filing and export handlers
' first call CheckUpdater and, when an update is already downloaded, offer to run it instead of
' continuing.
Imports System.IO
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.UpdateCheck
Imports LanraNix.TaxSoftware.ViewModel
Imports System.Data.SQLite
Imports LanraNix.Utilities
Imports System.Reflection
Imports System.Security.Cryptography

Partial Friend Class MdiHost
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the Reports dialog preset to the payer list, or to the company list in the ACA
    ''' edition.
    ''' </summary>
    Private Sub mnuPayerRecipients_Click(sender As Object, e As EventArgs) Handles mnuPayerRecipients.Click
        CloseForms()

        ' Counts open MDI children whose lower-cased name contains "datalist"; the dialog opens
        ' only when that count is zero, so a data list that CloseForms left open blocks the
        ' report.
        If (From child As Form In MdiChildren
            Where child.Name.ToLower().Contains("datalist")
            Select 1).Count <= 0 Then
            Try

                ' Refreshes the view model's data before the Reports dialog is built on it, so the
                ' report reflects the current database.
                CurrMdiHostVm.GetData()
                Dim rptReports As New Reports(CurrMdiHostVm)
                ' The ACA edition also retitles the dialog; other editions keep its default title.
                If CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.ACA Then
                    rptReports.Text = CurrMdiHostVm.AcaReportTitle
                    rptReports.cboReports.Text = CurrMdiHostVm.AcaReportCompanyList
                Else
                    rptReports.cboReports.Text = CurrMdiHostVm.ReportPayerList
                End If

                ' Runs the report-selection handler directly so the dialog's dependent controls
                ' match the preset report before it is shown.
                rptReports.cboReports_SelectedValueChanged(sender, e)
                rptReports.cboSort.Enabled = True
                rptReports.cmdPreview.Enabled = True
                ' Recipient choice is switched off for this list, while sort and preview are left
                ' usable.
                rptReports.cboRecipient.Enabled = False
                rptReports.pnlRecipient.Enabled = False
                rptReports.ShowDialog()
            Catch ex As Exception
                ' Any failure while loading data or building the dialog is shown as a message
                ' instead of closing the host.
                MsgBox(ex.Message, MsgBoxStyle.Information, "Reports List")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Opens the Reports dialog preset to the totals report, guarded by the same "datalist" check
    ''' and error message as the payer list.
    ''' </summary>
    Private Sub mnuTotals_Click(sender As Object, e As EventArgs) Handles mnuTotals.Click
        CloseForms()

        If (From child As Form In MdiChildren
            Where child.Name.ToLower().Contains("datalist")
            Select 1).Count <= 0 Then
            Try
                CurrMdiHostVm.GetData()
                Dim rptReports As New Reports(CurrMdiHostVm)
                rptReports.cboReports.Text = CurrMdiHostVm.ReportTotals
                rptReports.cboReports_SelectedValueChanged(sender, e)
                rptReports.ShowDialog()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, "Reports List")
            End Try
        End If
    End Sub

#Disable Warning BC42105 ' Function doesn't return a value on all code paths
    ''' <summary>
    ''' Empties the Temp folder under the application directory and removes matching spreadsheet
    ''' files from the user temp path; any failure, such as a missing folder or a locked file, ends
    ''' the cleanup at that point without a message.
    ''' </summary>
    Private Sub CleanUpTempFolder()
#Enable Warning BC42105 ' Function doesn't return a value on all code paths
        Try
            ' Temp sits next to the executable, e.g. C:\App plus \Temp gives C:\App\Temp.
            Dim path As String = My.Application.Info.DirectoryPath & "\Temp"
            Dim tempDirectoryInfo As New DirectoryInfo(path)
            For Each file In tempDirectoryInfo.GetFiles
                file.Delete()
            Next

            For Each dir As System.IO.DirectoryInfo In tempDirectoryInfo.GetDirectories
                dir.Delete(True)
            Next

            ' The spreadsheet name is used as a search pattern, and only files directly in the
            ' user temp folder are matched, not those in subfolders.
            Dim fileList As String() = Directory.GetFiles(BaseVm.UserTempPath, BaseVm.CalvitroSpreadsheet, SearchOption.TopDirectoryOnly)
            For Each filePath In fileList
                IO.File.Delete(filePath)
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Empties the application's Temp folder and moves the given update file into it; exceptions
    ''' are not caught here and go to the caller.
    ''' </summary>
    Private Sub MoveUpdaterToTemp(ByRef updateFile As FileInfo)
        Dim tempFolder As String = "Temp"
        Dim path As String = My.Application.Info.DirectoryPath & "\" & tempFolder
        Dim tempDirectoryInfo As New DirectoryInfo(path)
        ' Clearing the folder first means no file of the same name is left there, since
        ' FileInfo.MoveTo fails when the destination already exists.
        For Each file In tempDirectoryInfo.GetFiles
            file.Delete()
        Next

        For Each dir As System.IO.DirectoryInfo In tempDirectoryInfo.GetDirectories
            dir.Delete(True)
        Next
        ' After the move the FileInfo instance refers to the new location under Temp.
        updateFile.MoveTo(path & "\" & updateFile.Name)
    End Sub


    ''' <summary>
    ''' Reads the checksum from an installer name shaped like Name_Version_Hash.msi, returning an
    ''' empty string when the third underscore part is not 32 characters long.
    ''' </summary>
    Private Function GetMd5FromFileName(ByRef fileName As String)
        Dim md5 = String.Empty
        Try
            ' Example: "Setup_2.1_" followed by a 32-character hash and ".msi" loses its
            ' extension, then splits into Setup, 2.1 and the hash, and the third part is returned.
            Dim tempFileName = fileName.Replace(".msi", "")
            ' Any exception during parsing, such as a name with too few parts for index 2, falls
            ' into the empty Catch and leaves the result empty.
            If tempFileName.Split("_").Count > 1 AndAlso tempFileName.Split("_")(2).Length = 32 Then 'md5 has 32 characters
                md5 = tempFileName.Split("_")(2)
            End If
        Catch
        End Try

        Return md5
    End Function
    ''' <summary>
    ''' Reads the version as the second underscore part of the file name, e.g.
    ''' "C:\Dl\Setup_2.1_abc.msi" gives "2.1"; a name with no underscore gives an empty string.
    ''' </summary>
    Private Function GetNewFileVersion(ByRef fileName As String)
        Dim version = String.Empty
        Try
            ' Path.GetFileName drops the folder first, so underscores in directory names do not
            ' shift the parts.
            Dim tempFileName = IO.Path.GetFileName(fileName).Replace(".msi", "")
            If tempFileName.Split("_").Count > 1 Then
                version = tempFileName.Split("_")(1)
            End If
        Catch
        End Try

        Return version
    End Function

    ''' <summary>
    ''' Shaped as an AppDomain.AssemblyResolve handler, it resolves an assembly the runtime could
    ''' not find by loading the DLL of the same simple name from the lib folder under the
    ''' application base.
    ''' </summary>
    Private Shared Function LoadFromSubFolder(sender As Object, args As ResolveEventArgs) As System.Reflection.Assembly
        ' Get the name of the current application directory
        Dim folderPath As String = sender.SetupInformation.ApplicationBase

        ' AssemblyName parses the full display name so only its simple name (without version,
        ' culture or key) builds the file name.
        Dim requestedName As AssemblyName = New AssemblyName(args.Name)

        ' Create path to requested library assembly
        ' -> ExeFolder\lib\AssemblyName.dll
        Dim assemblyPath As String = Path.Combine(Path.Combine(folderPath, "lib"), requestedName.Name & ".dll")

        ' Returning Nothing tells the runtime this handler could not supply the assembly, so the
        ' load fails as usual.
        If (Not File.Exists(assemblyPath)) Then
            Return Nothing
        End If

        ' LoadFrom loads from an explicit path, e.g. App\lib\Foo.dll for a request for "Foo,
        ' Version=...".
        Return Assembly.LoadFrom(assemblyPath)
    End Function

    ''' <summary>
    ''' Opens the e-file account creation dialog once availability, season and internet checks pass.
    ''' </summary>
    Private Sub mnuCalvitroAccount_Click(sender As Object, e As EventArgs) Handles mnuCalvitroAccount.Click
#Disable Warning BC42016 ' Conversion from 'Boolean' to 'DialogResult' is not allowed
        ' The edition is inferred from the window title: a title containing "ACA" (case-sensitive)
        ' uses the ACA availability flag and message.
        If Me.Text.Contains("ACA") Then
            If Not CurrMdiHostVm.IsAcaCalvitroAvailable Then
                MsgBox(CurrMdiHostVm.CalvitroAcaAvailable, MsgBoxStyle.Information, BaseVm.SoftwareTitle)
                Return
            End If
        Else
            If Not CurrMdiHostVm.IsCalvitroAvailable Then
                MsgBox(CurrMdiHostVm.CalvitroAvailable, MsgBoxStyle.Information, BaseVm.SoftwareTitle)
                Return
            End If
        End If

        ' During the season's closing period the view model handles the notice itself and no
        ' dialog opens.
        If CurrMdiHostVm.IsCalvitroSeasonEnding Then
            CurrMdiHostVm.CalvitroSeasonDuration()
            Exit Sub
        End If
        ' Unlike the other e-file handlers, this one checks connectivity before closing open
        ' forms, so an offline click leaves them open.
        If CurrMdiHostVm.IsInternetConnected = False Then
            MsgBox("Unable to connect to the Internet." & vbCrLf & "Please check your Internet connection and try again.", MsgBoxStyle.Information, "E-file")
            Exit Sub
        End If
        CloseForms()

        ' CreateAcount receives the shared view model, so what the dialog changes is visible to
        ' the host afterwards.
        Dim calvitroAcct As New CreateAcount(CurrMdiHostVm)
        calvitroAcct.StartPosition = FormStartPosition.CenterParent
        calvitroAcct.ShowDialog()
    End Sub

    ''' <summary>
    ''' Starts electronic filing: after the availability and season gates, a downloaded update must
    ''' be installed or declined before the login dialog is offered.
    ''' </summary>
    Private Sub mnuElectronicFiling_Click(sender As Object, e As EventArgs) Handles mnuElectronicFiling.Click
        CloseForms()
        If Me.Text.Contains("ACA") Then
            If Not CurrMdiHostVm.IsAcaCalvitroAvailable Then
                MsgBox(CurrMdiHostVm.CalvitroAcaAvailable, MsgBoxStyle.Information, BaseVm.SoftwareTitle)
                Return
            End If
        Else
            If Not CurrMdiHostVm.IsCalvitroAvailable Then
                MsgBox(CurrMdiHostVm.CalvitroAvailable, MsgBoxStyle.Information, BaseVm.SoftwareTitle)
                Return
            End If
        End If
        If CurrMdiHostVm.IsCalvitroSeasonEnding Then
            CurrMdiHostVm.CalvitroSeasonDuration()
            Exit Sub
        End If

        ' Only a Downloaded status leads to the install prompt; None, Downloading and
        ' NoFileToInstall all fall through to the normal login path.
        Select Case CheckUpdater()
            Case UpdaterStatus.Downloaded
                ' MsgBox returns MsgBoxResult, which is assigned to a DialogResult; the check
                ' below works because both enums give OK the same numeric value.
                Dim msgButtonClicked As DialogResult = MsgBox(GetProductName() & " has new update ready to install. Click ""OK"" to close the application and install the update. " & vbCrLf & "Note: The application needs to be updated to e-file the forms.", MsgBoxStyle.OkCancel, "New version found")
                If msgButtonClicked = MsgBoxResult.Ok Then
                    ' Declining with Cancel ends the handler without opening the login dialog.
                    RunUpdater(GetUpdater())
                End If
            Case Else
                If Not CurrMdiHostVm.IsInternetConnected Then
                    MsgBox(CurrMdiHostVm.InternetConnection, MsgBoxStyle.Information, "E-file")
                    Exit Sub
                End If
                ' The "ElectronicFiling" string tells LoginIn which action to continue with after
                ' login; the host form is passed as its owner reference.
                Dim CalvitroLogin As New LoginIn(CurrMdiHostVm, Me, "ElectronicFiling") With {
                        .StartPosition = FormStartPosition.CenterScreen
                    }
                CalvitroLogin.ShowDialog()
        End Select
#Enable Warning BC42016 ' Conversion from 'Boolean' to 'DialogResult' is not allowed
    End Sub

    ''' <summary>
    ''' Shows the availability message for the current edition and hands the season-ending notice to
    ''' the view model; it opens no dialog.
    ''' </summary>
    Private Sub mnuCalvitro_Click(sender As Object, e As EventArgs) Handles mnuCalvitro.Click
        If Me.Text.Contains("ACA") Then
            If Not CurrMdiHostVm.IsAcaCalvitroAvailable Then
                MsgBox(CurrMdiHostVm.CalvitroAcaAvailable, MsgBoxStyle.Information, BaseVm.SoftwareTitle)
            End If
        Else
            If Not CurrMdiHostVm.IsCalvitroAvailable Then
                MsgBox(CurrMdiHostVm.CalvitroAvailable, MsgBoxStyle.Information, "E-File")
            End If
        End If

        If CurrMdiHostVm.IsCalvitroSeasonEnding Then
            CurrMdiHostVm.CalvitroSeasonDuration()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Opens the FTE calculator modally, unless a "datalist" child form is still open after
    ''' CloseForms.
    ''' </summary>
    Private Sub FTECalculator_Click(sender As Object, e As EventArgs) Handles FTECalculator.Click
        CloseForms()
        If (From child As Form In MdiChildren
            Where child.Name.ToLower().Contains("datalist")
            Select 1).Count <= 0 Then
            Dim FteCal As New FteCalculator()
            FteCal.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Opens the quick help file located in the application directory, then resets the cursor that
    ''' the hover handler set to a hand.
    ''' </summary>
    Private Sub picQuickHelp_Click(sender As Object, e As EventArgs) Handles picQuickHelp.Click
        WebApiCall.OpenSite(My.Application.Info.DirectoryPath & "\" & CurrMdiHostVm.QuickHelp)
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hover and leave handlers together give the help icon a hand cursor while the pointer is over
    ''' it.
    ''' </summary>
    Private Sub picQuickHelp_MouseHover(sender As Object, e As EventArgs) Handles picQuickHelp.MouseHover
        Cursor = Cursors.Hand
    End Sub

    Private Sub picQuickHelp_MouseLeave(sender As Object, e As EventArgs) Handles picQuickHelp.MouseLeave
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Opens LoginIn in "CalvitroProgress" mode, after the same availability and season gates as
    ''' the other e-file items.
    ''' </summary>
    Private Sub mnuCalvitroProgress_Click(sender As Object, e As EventArgs) Handles mnuCalvitroProgress.Click
        CloseForms()
        If Me.Text.Contains("ACA") Then
            If Not CurrMdiHostVm.IsAcaCalvitroAvailable Then
                MsgBox(CurrMdiHostVm.CalvitroAcaAvailable, MsgBoxStyle.Information, BaseVm.SoftwareTitle)
                Return
            End If
        Else
            If Not CurrMdiHostVm.IsCalvitroAvailable Then
                MsgBox(CurrMdiHostVm.CalvitroAvailable, MsgBoxStyle.Information, BaseVm.SoftwareTitle)
                Return
            End If
        End If
        If CurrMdiHostVm.IsCalvitroSeasonEnding Then
            CurrMdiHostVm.CalvitroSeasonDuration()
            Exit Sub
        End If
        Dim CalvitroProgress As New LoginIn(CurrMdiHostVm, Me, "CalvitroProgress") With {
                    .StartPosition = FormStartPosition.CenterScreen
                }

        CalvitroProgress.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens LoginIn in "CalvitroSite" mode, behind the shared availability and season gates.
    ''' </summary>
    Private Sub mnuCalvitroSite_Click(sender As Object, e As EventArgs) Handles mnuCalvitroSite.Click
        CloseForms()
        If Me.Text.Contains("ACA") Then
            If Not CurrMdiHostVm.IsAcaCalvitroAvailable Then
                MsgBox(CurrMdiHostVm.CalvitroAcaAvailable, MsgBoxStyle.Information, BaseVm.SoftwareTitle)
                Return
            End If
        Else
            If Not CurrMdiHostVm.IsCalvitroAvailable Then
                MsgBox(CurrMdiHostVm.CalvitroAvailable, MsgBoxStyle.Information, BaseVm.SoftwareTitle)
                Return
            End If
        End If
        If CurrMdiHostVm.IsCalvitroSeasonEnding Then
            CurrMdiHostVm.CalvitroSeasonDuration()
            Exit Sub
        End If
        Dim CalvitroSite As New LoginIn(CurrMdiHostVm, Me, "CalvitroSite") With {
                    .StartPosition = FormStartPosition.CenterScreen
                }
        CalvitroSite.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens LoginIn in "CalvitroSettings" mode, behind the shared availability and season gates.
    ''' </summary>
    Private Sub mnuCalvitroSettings_Click(sender As Object, e As EventArgs) Handles mnuCalvitroSettings.Click
        CloseForms()
        If Me.Text.Contains("ACA") Then
            If Not CurrMdiHostVm.IsAcaCalvitroAvailable Then
                MsgBox(CurrMdiHostVm.CalvitroAcaAvailable, MsgBoxStyle.Information, BaseVm.SoftwareTitle)
                Return
            End If
        Else
            If Not CurrMdiHostVm.IsCalvitroAvailable Then
                MsgBox(CurrMdiHostVm.CalvitroAvailable, MsgBoxStyle.Information, BaseVm.SoftwareTitle)
                Return
            End If
        End If
        If CurrMdiHostVm.IsCalvitroSeasonEnding Then
            CurrMdiHostVm.CalvitroSeasonDuration()
            Exit Sub
        End If
        Dim CalvitroSettings As New LoginIn(CurrMdiHostVm, Me, "CalvitroSettings") With {
                    .StartPosition = FormStartPosition.CenterScreen
                }
        CalvitroSettings.ShowDialog()

    End Sub
    ''' <summary>
    ''' Opens the upgrade dialog with the view model and the host form, with no availability checks.
    ''' </summary>
    Private Sub mnuUpgradeToXL_Click(sender As Object, e As EventArgs) Handles mnuUpgradeToXL.Click
        CloseForms()
        Dim upgradeForm As New UpgradeVersion(CurrMdiHostVm, Me)

        upgradeForm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows the stored account details, or a warning when the account info file is absent; only
    ''' the non-ACA availability flag is checked here.
    ''' </summary>
    Private Sub mnuAboutCalvitroAcct_Click(sender As Object, e As EventArgs) Handles mnuAboutCalvitroAcct.Click
        If Not CurrMdiHostVm.IsCalvitroAvailable Then
            MsgBox(CurrMdiHostVm.CalvitroAvailable, MsgBoxStyle.Information, "E-File")
            Exit Sub
        End If
        ' The account is treated as created only when the file at CalvitroInfoPath exists.
        If Not File.Exists(CurrMdiHostVm.CalvitroInfoPath) Then
            MsgBox("You have not created an E-file account yet.", MsgBoxStyle.Exclamation,
                   "E-file Account Information")
        Else
            MsgBox(CurrMdiHostVm.RetrieveCalvitroAccount, MsgBoxStyle.Information, "E-file Account Information")
        End If
    End Sub

    ''' <summary>
    ''' Exports the payer list: after the update check, a preparer marked as used goes to login,
    ''' otherwise to account creation.
    ''' </summary>
    Private Sub mnuExportPayerList_Click(sender As Object, e As EventArgs) Handles mnuExportPayerList.Click
        CurrMdiHostVm.CreateExportPayerTable()

        CloseForms()

        Select Case CheckUpdater()
            Case UpdaterStatus.Downloaded
                Dim msgButtonClicked As DialogResult = MsgBox(GetProductName() & " has new update ready to install. Click ""OK"" to close the application and install the update. " & vbCrLf & "Note: The application needs to be updated to e-file the forms.", MsgBoxStyle.OkCancel, "New version found")
                If msgButtonClicked = MsgBoxResult.Ok Then
                    RunUpdater(GetUpdater())
                End If
            Case Else
                ' Connectivity is tested only when CheckInternetConnection is set; otherwise the
                ' handler continues without checking.
                If CurrMdiHostVm.CheckInternetConnection Then
                    If Not CurrMdiHostVm.IsInternetConnected Then
                        MsgBox("Unable to connect to the Internet." & vbCrLf & "Please check your Internet connection and try again.", MsgBoxStyle.Information, "Reminder")
                        Exit Sub
                    End If
                End If
                    ' Reads the preparer record; its first row's IsUsed text equal to "True" means
                    ' an account already exists.
                    Dim ds As DataSet = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, QueryBuilder.GetPreparer)
                    CurrMdiHostVm.CreateExportPayerTable()
                    If ds.Tables(0).Rows(0).Item("IsUsed").ToString() = "True" Then
                        If Not String.IsNullOrEmpty(ds.Tables(0).Rows(0).Item("IsUsed").ToString()) Then
                            Dim LoginInView As New LoginIn(CurrMdiHostVm, Me, "ExportPayerList") With {
                                .StartPosition = FormStartPosition.CenterScreen
                            }
                            ' The login label is replaced with the export prompt before the dialog
                            ' is shown.
                            LoginInView.lblLogin.Text = CurrMdiHostVm.LoginToExport
                            LoginInView.ShowDialog()
                        End If
                    Else
                        ' Without a used preparer, account creation opens instead of login.
                        Dim calvitroAcct As New CreateAcount(CurrMdiHostVm)
                        ' The "getexport" value is set before ShowDialog so CreateAcount has it
                        ' while the dialog runs.
                        calvitroAcct.GetLoginin = "getexport"
                        calvitroAcct.StartPosition = FormStartPosition.CenterScreen
                        calvitroAcct.ShowDialog()
                    End If
        End Select
    End Sub

    ''' <summary>
    ''' Opens the deadlines dialog modally, with no gating.
    ''' </summary>
    Private Sub mnuDeadlines_Click(sender As Object, e As EventArgs) Handles mnuDeadlines.Click
        CloseForms()

        Dim deadlinesForm As New DeadLines(CurrMdiHostVm)
        deadlinesForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens LoginIn in "EfiledStatus" mode, behind the shared availability and season gates.
    ''' </summary>
    Private Sub mnuEfiledStatus_Click(sender As Object, e As EventArgs) Handles mnuEfiledStatus.Click
        CloseForms()

        If Me.Text.Contains("ACA") Then
            If Not CurrMdiHostVm.IsAcaCalvitroAvailable Then
                MsgBox(CurrMdiHostVm.CalvitroAcaAvailable, MsgBoxStyle.Information, BaseVm.SoftwareTitle)
                Return
            End If
        Else
            If Not CurrMdiHostVm.IsCalvitroAvailable Then
                MsgBox(CurrMdiHostVm.CalvitroAvailable, MsgBoxStyle.Information, BaseVm.SoftwareTitle)
                Return
            End If
        End If

        If CurrMdiHostVm.IsCalvitroSeasonEnding Then
            CurrMdiHostVm.CalvitroSeasonDuration()
            Exit Sub
        End If

        Dim EfiledStatus As New LoginIn(CurrMdiHostVm, Me, "EfiledStatus") With {
                    .StartPosition = FormStartPosition.CenterScreen
                }
        EfiledStatus.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sets which e-file menu items are enabled: all off when unavailable; otherwise account
    ''' creation and the other items are mutually exclusive, depending on whether the preparer is
    ''' marked used.
    ''' </summary>
    Private Sub CheckCalvitroAvailable()
        If Not CurrMdiHostVm.IsCalvitroAvailable Then
            mnuCalvitroAccount.Enabled = False
            mnuElectronicFiling.Enabled = False
            mnuCalvitroProgress.Enabled = False
            mnuEfiledStatus.Enabled = False
            mnuCalvitroSite.Enabled = False
            mnuCalvitroSettings.Enabled = False
        Else
            ' Preparer row 0's IsUsed equal to "True" means an account exists, so creating one is
            ' disabled and the filing items are enabled.
            If CurrMdiHostVm.GetDetails("Select * from Preparer;").Rows(0).Item("IsUsed").ToString() = "True" Then
                mnuCalvitroAccount.Enabled = False
                mnuElectronicFiling.Enabled = True
                mnuCalvitroProgress.Enabled = True
                mnuEfiledStatus.Enabled = True
                mnuCalvitroSite.Enabled = True
                mnuCalvitroSettings.Enabled = True
            Else
                mnuCalvitroAccount.Enabled = True
                mnuElectronicFiling.Enabled = False
                mnuCalvitroProgress.Enabled = False
                mnuEfiledStatus.Enabled = False
                mnuCalvitroSite.Enabled = False
                mnuCalvitroSettings.Enabled = False
            End If
        End If
        ' The About item is enabled in every branch, because its handler reports a missing account
        ' itself.
        mnuAboutCalvitroAcct.Enabled = True
        ' Applied last so season end turns off electronic filing even when an account exists.
        If CurrMdiHostVm.IsCalvitroSeasonEnding Then
            mnuElectronicFiling.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Opens the support site address held by the view model.
    ''' </summary>
    Private Sub mnuOnlineHelp_Click(sender As Object, e As EventArgs) Handles mnuOnlineHelp.Click
        WebApiCall.OpenSite(CurrMdiHostVm.SupportSite)
    End Sub
    Private Sub acaMnu1095B_Click(sender As Object, e As EventArgs) Handles acaMnu1095B.Click

    End Sub

    ''' <summary>
    ''' Status values from CheckUpdater; the handlers here act only on Downloaded, which prompts to
    ''' run the downloaded installer.
    ''' </summary>
    Public Enum UpdaterStatus
        None
        Downloading
        Downloaded
        NoFileToInstall
    End Enum
End Class
