' Hosts the main window's menu commands, startup update flow and update timer. Most report and
' tool commands first dispose every open child window with CloseForms, then open their window only
' when no child whose name contains "datalist" remains. Update work runs in stages. StartUpdating
' removes older installs, starts the timer and checks for an installer already on disk.
' CheckNewVersion opens a Downloading form, whose closing leads to DownLoadingForm_Closed and an
' offer to install. The shared MdiHostVm.BUpdate flag records that startup already offered an
' update, which keeps CheckForUpdate from also reporting "latest version".
Imports System.IO
Imports System.Threading
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.UpdateCheck
Imports LanraNix.TaxSoftware.ViewModel

Partial Class MdiHost
    Inherits System.Windows.Forms.Form

    Private Sub mnuImportLastYear_Click(sender As Object, e As EventArgs) Handles mnuImportLastYear.Click

        ' Child windows are disposed before the rollover dialog opens, so no open editor is left
        ' over data the rollover changes.
        CloseForms()
        Dim frmDataRollover As New RollOverData

        ' Only the ACA edition relabels the two scope options, using its own company wording;
        ' other editions keep the designer text.
        If CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Aca2020 Then
            frmDataRollover.optAllCompanies.Text = CurrMdiHostVm.AcaRollDataAllCompanies
            frmDataRollover.optSingleCompany.Text = CurrMdiHostVm.AcaRollDataSingleCompany
        End If

        frmDataRollover.ShowDialog()
    End Sub

    Private Sub mnuPayerInfo_Click(sender As Object, e As EventArgs)

        CloseForms()

        ' Counts children whose lower-cased name contains "datalist"; a count of zero lets the
        ' reports dialog open.
        If (MdiChildren.Where(Function(child) child.Name.ToLower().Contains("datalist")).Select(Function(child) 1).Count() <= 0) Then
            Try
                ' Data is loaded before Reports is built, and a load or construction failure ends
                ' in an information box instead of an unhandled exception.
                CurrMdiHostVm.GetData()
                Dim reports = New Reports(CurrMdiHostVm)
                reports.ShowDialog()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Reports List")
            End Try
        End If
    End Sub

    Private Sub mnuTaxPrint_Click(sender As Object, e As EventArgs) Handles mnuTaxPrint.Click

        ' When printing is unavailable, the view model's message is shown and nothing else runs,
        ' not even the update check.
        If Not CurrMdiHostVm.IsPrintingAvailable Then
            MsgBox(CurrMdiHostVm.PrintAvailable, MsgBoxStyle.Information, "Tax Forms Printing")
            Return
        End If
        Cursor = Cursors.WaitCursor
        ' An installer already on disk is offered first; the connectivity reminder shows only when
        ' no downloaded update exists, connection checking is enabled and the check fails.
        If (CheckUpdater() = UpdaterStatus.Downloaded) Then
            If (MsgBox(
                       $"{GetProductName()} has new update ready to install. Click ""OK"" to close the application and install the update.{vbNewLine & vbNewLine}Note: The application needs to be updated to print/view the forms.",
                       vbOKCancel, "New version found") = vbOK) Then
                RunUpdater(GetUpdater())
            End If
        ElseIf (CurrMdiHostVm.CheckInternetConnection AndAlso (Not CurrMdiHostVm.IsInternetConnected())) Then
            MsgBox("You must have Internet Access to ensure that you have the latest updates." &
                   vbNewLine & vbNewLine & "If you have further questions, please contact customer support.",
                   vbInformation, "Reminder")
        End If
        ' Printing goes on whether or not the update was accepted or the machine is offline.
        CloseForms()
        Dim tutorialvm As New TutorialOnScreenVm()
        If tutorialvm.CheckTutorial() Then
            Dim tutorialOnScr As New TutorialOnScreen
            tutorialOnScr.MdiParent = Me
            tutorialOnScr.Show()
            ' Tab indexes are set after Show, on the form's tab controls; index 4 is the fifth
            ' page of each.
            tutorialOnScr.tabTutorial.SelectedIndex = 4
            tutorialOnScr.TabACAguide.SelectedIndex = 4
        End If

        Cursor = Cursors.Default

        ' The print window opens as an MDI child of this form, given the host view model and two
        ' Nothing arguments.
        If (MdiChildren.Where(Function(child) child.Name.ToLower().Contains("datalist")).Select(Function(child) 1).Count() <= 0) Then

            If (MdiChildren.FirstOrDefault(Function(f) f Is TaxPrint.GetType()) IsNot Nothing) Then
                MdiChildren.FirstOrDefault(Function(f) f Is TaxPrint.GetType()).Show()
            Else
                Dim taxPrint As New TaxPrint(CurrMdiHostVm, Nothing, Nothing)
                taxPrint.MdiParent = Me
                taxPrint.Show()
            End If

        End If

    End Sub

    Private Sub mnuTaxPrinter_Click(sender As Object, e As EventArgs) Handles mnuTaxPrinter.Click

        CloseForms()

    End Sub

    Private Sub mnuUserGuide_Click(sender As Object, e As EventArgs) Handles mnuUserGuide.Click
        CloseForms()

        If (MdiChildren.Where(Function(child) child.Name.ToLower().Contains("datalist")).Select(Function(child) 1).Count() <= 0) Then

            Dim HelpFile As String
            If CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Aca2020 Then
                HelpFile = CurrMdiHostVm.HelpFileAca
            ElseIf CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Laserlink2021 Then
                ' Laserlink2021 and Aca2020 each have their own help file; every other edition
                ' falls through to HelpfileTR.
                HelpFile = CurrMdiHostVm.Helpfile
            Else
                HelpFile = CurrMdiHostVm.HelpfileTR
            End If

            ' The path is the application folder plus the file name, e.g. folder C:\App and file
            ' guide.chm give C:\App\guide.chm, opened at its table of contents.
            Help.ShowHelp(Me, My.Application.Info.DirectoryPath & "\" & HelpFile, HelpNavigator.TableOfContents, Nothing)
            Cursor = Cursors.Default
        End If

    End Sub

    Private Sub Timer_Tick(sender As Object, e As EventArgs) Handles Timer.Tick

        ' Without an installer on disk, the timer starts a normal version check and download.
        If CheckUpdater() = UpdaterStatus.NoFileToInstall Then
            CheckNewVersion(GetCurrentVersion())
            Exit Sub
        End If

        ' With an installer already on disk, its file-name MD5 is compared with that of the
        ' server's newest file, so a newer release replaces an older downloaded one.
        Dim upfile = GetUpdater().Name
        Dim md5 = GetMd5FromFileName(upfile)
        Dim nUpdateChecker As New UpdateChecker(GetCurrentVersion(), GetProductId())
        nUpdateChecker.CheckNewVersion()
        ' No new download is started when the server names no file or the names give the same MD5.
        If Not String.IsNullOrEmpty(nUpdateChecker.NewVersionFile) AndAlso Not md5 = GetMd5FromFileName(nUpdateChecker.NewVersionFile) Then
            CheckNewVersion(GetCurrentVersion())
        End If

    End Sub

    ''' <summary>
    ''' MdiChildren returns an array, so disposing each child while looping does not disturb the
    ''' loop.
    ''' </summary>
    Sub CloseForms()
        For Each child In Me.MdiChildren

            child.Dispose()

        Next
    End Sub

    Private Sub mnuRegister_Click(sender As Object, e As EventArgs) Handles mnuRegister.Click
        CloseForms()
        Dim register As New FrmRegistration
        register.ShowDialog()
    End Sub

    Private Sub mnuBakRes_Click(sender As Object, e As EventArgs) Handles mnuBakRes.Click

        CloseForms()

        If (MdiChildren.Where(Function(child) child.Name.ToLower().Contains("datalist")).Select(Function(child) 1).Count() <= 0) Then

            Dim Backup As New BackupRestore
            Backup.ShowDialog()
        End If
    End Sub

    Private Sub mnuBenefit_Click(sender As Object, e As EventArgs) Handles mnuBenefit.Click

        CloseForms()

        ' Only one benefit popup is allowed; a second click while it is open does nothing.
        Dim openPopups = Application.OpenForms().OfType(Of RollOverMsg)()
        If openPopups.Count() = 0 Then
            Dim pop As New RollOverMsg
            pop.Text = CurrMdiHostVm.BenefitPopup
            ' The ACA edition shows the ACA panel, while the others show the picture message and
            ' move OK to y 190; both use a 490 by 270 size.
            If CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Aca2020 Then
                pop.pnlCalvitroACAmsg.Visible = True
                pop.picCalvitroMsg.Visible = False
                pop.picTestPrint.Visible = False
                pop.Size = New System.Drawing.Size(490, 270)
            Else
                pop.picCalvitroMsg.Visible = True
                pop.pnlCalvitroACAmsg.Visible = False
                pop.picTestPrint.Visible = False
                pop.cmdOK.Top = 190
                pop.Size = New System.Drawing.Size(490, 270)
            End If
            pop.picTestPrint.Visible = False
            pop.picCalvitroMsg.Left = 2
            pop.pnlCalvitroACAmsg.Left = 2
            pop.cmdOK.Visible = True
            pop.MdiParent = Me
            pop.Show()
            ' Centred horizontally in the host, e.g. host width 1024 and popup 490 give Left (1024
            ' - 490) / 2 = 267; Top is fixed at 150.
            pop.Left = (Me.Width - pop.Width) / 2
            pop.Top = 150
        End If

    End Sub

    Private Sub StartUpdating()
        Try
            ' The three older products are removed in order by silent msiexec runs that are
            ' started and not waited on.
            UninstallOldLSL()
            UninstallOldTR()
            UninstallOldACA()
            ' The timer is switched on before _interval is applied to it.
            Timer.Enabled = True
            Timer.Interval = _interval

            ' An installer found at startup sets BUpdate, so the CheckForUpdate call in
            ' mnuUpdate_Click shows no "latest version" box.
            Dim newFileInfo = CheckUpdaterOnStart()
            If Not newFileInfo Is Nothing Then
                MdiHostVm.BUpdate = True
                Dim ver As String = GetNewFileVersion(newFileInfo.ToString())
                ' Every "v" is removed from the version text, e.g. "v2.1.0" becomes "2.1.0".
                ver = ver.Replace("v", "")
                If (MsgBox(
                    $"{GetProductName()} has new update ({ver}) ready to install." & vbNewLine +
                    "Click ""OK"" to close the application and install the update. " & vbNewLine & "", vbOKCancel,
                    "New version found") = vbOK) Then

                    RunUpdater(newFileInfo)
                End If
            Else
                ' With nothing to install, a fresh check and download start, followed by a
                ' one-second pause on this thread.
                CheckNewVersion(GetCurrentVersion())
                Thread.Sleep(1000)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Checks for newer version
    ''' </summary>
    Private Sub CheckNewVersion(ByRef version As String)

        ' Connectivity is tested only when the view model asks for it; otherwise the download form
        ' is made without checking.
        Dim internetStatus = CurrMdiHostVm.CheckInternetConnection
        If internetStatus Then
            Dim connectStatus = CurrMdiHostVm.IsInternetConnected()

            ' When offline, a modal notice is shown with its register label hidden and a
            ' view-model caption on Close, and no download starts.
            If (Not connectStatus) Then
                Dim noneConnect = New NoConnection
                noneConnect.lbCheckInternet.Left = 10
                noneConnect.lbRegister.Visible = False
                noneConnect.cmdClose.Text = CurrMdiHostVm.NoInternetButton
                noneConnect.ShowDialog()
                Exit Sub
            End If
        End If
        ' Off the main window's thread (StartUpdating's, which ends) the form is made on the main window's thread, where its
        ' handle takes the download's events.
        Dim ver = version
        ' VB lambdas cannot capture a ByRef parameter, so the version is copied into ver for the
        ' Invoke delegate.
        Dim newForm As Downloading = If(InvokeRequired, Invoke(New Func(Of Downloading)(Function() New Downloading(ver, GetProductId()))), New Downloading(version, GetProductId()))
        ' The close handler is what later offers to install the downloaded file.
        AddHandler newForm.FormClosed, AddressOf DownLoadingForm_Closed
    End Sub

    ''' <summary>
    ''' Offers to install a downloaded update when the download form closes
    ''' </summary>
    Public Sub DownLoadingForm_Closed(sender As Object, e As FormClosedEventArgs)
        ' Nothing happens unless the downloaded installer is on disk when the form closes.
        If (CheckUpdater() = UpdaterStatus.Downloaded) Then
            Dim FileInfo As FileInfo = GetUpdater()
            Dim ver As String = GetNewFileVersion(FileInfo.ToString())
            ver = ver.Replace("v", "")
            ' Late-bound read of the sender's ByUser; the install offer appears only when it is
            ' False.
            If sender.ByUser = False Then
                If (MsgBox(
                        $"{GetProductName()} has new update ({ver}) ready to install." & vbNewLine +
                        "Click ""OK"" to close the application and install the update. " & vbNewLine & "", vbOKCancel,
                        "New version found") = vbOK) Then
                    RunUpdater(FileInfo)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks whether the update msi has been downloaded
    ''' </summary>
    Public Sub UpdateFileAvail()
        ' Offers the same install prompt as the download form's close handler, but with no check
        ' of how any form closed.
        If (CheckUpdater() = UpdaterStatus.Downloaded) Then
            Dim FileInfo As FileInfo = GetUpdater()
            Dim ver As String = GetNewFileVersion(FileInfo.ToString())
            ver = ver.Replace("v", "")
            If (MsgBox(
                    $"{GetProductName()} has new update ({ver}) ready to install." & vbNewLine +
                    "Click ""OK"" to close the application and install the update. " & vbNewLine & "", vbOKCancel,
                    "New version found") = vbOK) Then
                RunUpdater(FileInfo)
            End If
        End If
    End Sub

    Private Function GetCurrentVersion() As String
        Dim currentVersion As String = "0.0.0.0"
        Try
            currentVersion = My.Application.Info.Version.ToString()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return currentVersion
    End Function

    ''' <summary>
    ''' Each uninstall method runs msiexec with /x and a fixed product code, and /q suppresses its
    ''' user interface.
    ''' </summary>
    Private Sub UninstallOldLSL()
        'Silent Uninstall LSL 
        Dim psi As New ProcessStartInfo With {
            .FileName = "msiexec",
            .Arguments = " /x {9505F32E-DF2B-4094-B3A8-A7C872A714EF} /q"
        }

        Dim proc = New Process With {
            .StartInfo = psi
        }
        proc.Start()
        ' Dispose releases only the Process object's handle; msiexec keeps running on its own.
        proc.Dispose()
    End Sub

    Private Sub UninstallOldTR()
        'Silent Uninstall TaxRight
        Dim psi As New ProcessStartInfo With {
            .FileName = "msiexec",
            .Arguments = " /x {D1D13C7B-5422-4D60-B2DB-49ADD93CB400} /q"
        }

        Dim proc = New Process With {
            .StartInfo = psi
        }
        proc.Start()
        proc.Dispose()
    End Sub

    Private Sub UninstallOldACA()
        ' Silent Uninstall ACA 
        Dim psi As New ProcessStartInfo With {
            .FileName = "msiexec",
            .Arguments = " /x {1807AA43-7797-4F6B-BC48-31A19E9D0410} /q"
        }

        Dim proc = New Process With {
            .StartInfo = psi
        }
        proc.Start()
        proc.Dispose()
    End Sub

    Private Sub mnuVideo_Click(sender As Object, e As EventArgs) Handles mnuVideo.Click

        ' The ACA edition opens its own video address; every other edition shares VideoFile.
        If CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Aca2020 Then
            WebApiCall.OpenSite(CurrMdiHostVm.VideoFileAca)
        Else
            WebApiCall.OpenSite(CurrMdiHostVm.VideoFile)
        End If

    End Sub

    Private Sub mnuUpdate_Click(sender As Object, e As EventArgs) Handles mnuUpdate.Click
        ' The flag is cleared first, so a value left from an earlier startup offer does not hide
        ' this check's result.
        MdiHostVm.BUpdate = False
        StartUpdating()
        ' Runs after StartUpdating and reads the updater status again, so its message reflects
        ' what StartUpdating found.
        CheckForUpdate()
    End Sub

    Private Sub mnuRequest_Click(sender As Object, e As EventArgs) Handles mnuRequest.Click

        WebApiCall.OpenSite(CurrMdiHostVm.ExtensionRequest)

    End Sub

    Private Sub CheckForUpdate()
        Dim cUpdateStatus = CheckUpdater()

        ' The "latest version" box appears only when no startup offer was made, no Downloading
        ' form is open and the status is NoFileToInstall; Downloaded and Downloading stay silent.
        If MdiHostVm.BUpdate = False AndAlso Not (Application.OpenForms.OfType(Of Downloading)()).Any() Then
            If Not cUpdateStatus = UpdaterStatus.Downloaded Then
                If Not cUpdateStatus = UpdaterStatus.Downloading Then
                    If cUpdateStatus = UpdaterStatus.NoFileToInstall Then
                        MsgBox("This is the latest version:  " & My.Application.Info.Version.ToString() & ".",
                               MsgBoxStyle.Information, Text)
                    End If
                End If
            End If
        End If
    End Sub

    Function GetProductName() As String
        Dim productName As String = String.Empty
        Dim productSettings = CurrMdiHostVm.GetApplicationSettings()
        ' Empty application settings give an empty name, which leaves the update prompts starting
        ' without a product name.
        If Not productSettings = String.Empty Then
            ' Laserlink2021 and Tr2021 have their own names; any other edition is named ACA, e.g.
            ' Tr2021 gives "TaxRight for " plus the tax year.
            If CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Laserlink2021 Then
                productName = $"LaserLink for {BaseVm.SoftwareTaxYear}"
            ElseIf CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Tr2021 Then
                productName = $"TaxRight for {BaseVm.SoftwareTaxYear}"
            Else
                productName = $"ACA for {BaseVm.SoftwareTaxYear}"
            End If
        End If
        Return productName
    End Function

    Private Function GetProductId() As Integer
        ' Stays 0 when the application settings are empty.
        Dim productID As Integer
        Dim productSettings = CurrMdiHostVm.GetApplicationSettings()
        If Not productSettings = String.Empty Then
            If CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Laserlink2021 Then
                ' IIf evaluates both arguments before choosing, so the QA and production ids are
                ' both read each time.
                productID = CInt(IIf((CurrMdiHostVm.IsQAUpdateSite()), CurrMdiHostVm.ProductIdQaLaserlink, CurrMdiHostVm.ProductIdLaserlink))
            ElseIf CurrMdiHostVm.SoftwareVersion = ApplicationPermissionEnum.Tr2021 Then
                productID = CInt(IIf((CurrMdiHostVm.IsQAUpdateSite()), CurrMdiHostVm.ProductIdQaTR, CurrMdiHostVm.ProductIdTR))
            Else
                productID = CInt(IIf((CurrMdiHostVm.IsQAUpdateSite()), CurrMdiHostVm.ProductIdQaAca, CurrMdiHostVm.ProductIdAca))
            End If
        End If
        Return productID
    End Function

    Private Sub mnuSummary_Click(sender As Object, e As EventArgs) Handles mnuSummary.Click

        CloseForms()

        If (MdiChildren.Where(Function(child) child.Name.ToLower().Contains("datalist")).Select(Function(child) 1).Count() <= 0) Then
            Try
                CurrMdiHostVm.GetData()
                Dim lSummary As New Reports(CurrMdiHostVm)
                ' The summary name goes into the combo, then the combo's change handler runs
                ' directly with this menu's sender and args.
                lSummary.cboReports.Text = CurrMdiHostVm.ReportSummary
                lSummary.cboReports_SelectedValueChanged(sender, e)
                lSummary.ShowDialog()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Reports List")
            End Try
        End If

    End Sub

    Private Sub mnuMaster_Click(sender As Object, e As EventArgs) Handles mnuMaster.Click

        CloseForms()

        If (MdiChildren.Where(Function(child) child.Name.ToLower().Contains("datalist")).Select(Function(child) 1).Count() <= 0) Then
            Try
                CurrMdiHostVm.GetData()
                Dim lMaster As New Reports(CurrMdiHostVm)
                lMaster.cboReports.Text = CurrMdiHostVm.ReportMaster
                ' The master report turns off payer, recipient and tax-form selection and empties
                ' the form list, so the view model's full data set is reported.
                lMaster.pnlPayer.Enabled = False
                lMaster.pnlRecipient.Enabled = False
                lMaster.cboTaxForms.Items.Clear()
                lMaster.cboTaxForms.Enabled = False
                lMaster.pnlTaxForm.Enabled = False
                lMaster.ShowDialog()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Reports List")
            End Try
        End If
    End Sub

    Private Sub mnuRecipients_Click(sender As Object, e As EventArgs) Handles mnuRecipients.Click

        CloseForms()

        If (MdiChildren.Where(Function(child) child.Name.ToLower().Contains("datalist")).Select(Function(child) 1).Count() <= 0) Then
            Try
                CurrMdiHostVm.GetData()
                Dim lRecipients As New Reports(CurrMdiHostVm)
                lRecipients.cboReports.Text = CurrMdiHostVm.ReportRecipients
                lRecipients.cboReports_SelectedValueChanged(sender, e)
                ' Like the master report, but sorting and preview are turned on explicitly after
                ' the change handler has run.
                lRecipients.cboSort.Enabled = True
                lRecipients.cmdPreview.Enabled = True
                lRecipients.pnlPayer.Enabled = False
                lRecipients.pnlRecipient.Enabled = False
                lRecipients.cboTaxForms.Items.Clear()
                lRecipients.cboTaxForms.Enabled = False
                lRecipients.pnlTaxForm.Enabled = False
                lRecipients.ShowDialog()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Reports List")
            End Try
        End If
    End Sub

End Class
