Imports System.Configuration
Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Security.Cryptography
Imports System.Windows.Forms
Imports LanraNix.TaxSoftware.View
Imports Microsoft.Win32

''' <summary>MdiHost's update check (daily timer, Check for Updates, start check, install offer) against the update service stand-in.</summary>
Public Class UpdateTests

    ''' <summary>
    ''' The version of the assembly that holds DbUpdate. A service offering this version means there
    ''' is nothing newer.
    ''' </summary>
    Private Shared ReadOnly ProgramVersion As String = GetType(DbUpdate).Assembly.GetName().Version.ToString()

    <Fact>
    Public Sub NewerVersion_TheDailyCheckDownloadsTheInstallerIntoUpdates_ThenOffersIt()
        ' The Timer_Tick handler starts the check. The test pumps messages for up to 30 seconds
        ' until the found message appears, then checks the state of the downloaded file.
        Using db As New ProgramDatabase(), service As New UpdateServiceStandIn("2.0.0.0"), dialogs As New MessageBoxes(), host = UpdateHost.Create()
            UpdateHost.Run(host, "Timer_Tick", Nothing, EventArgs.Empty)
            UpdateHost.WaitFor(Function() dialogs.Titles.Contains("New version found"), 30)

            Assert.Equal("Downloaded", UpdateHost.Run(host, "CheckUpdater").ToString())
            Dim installer As FileInfo = UpdateHost.Run(host, "GetUpdater")
            ' 32 lowercase hex digits is the MD5 format that Md5Of produces.
            Assert.Matches("^LanraNixSetup_2\.0\.0\.0_[0-9a-f]{32}\.msi$", installer.Name)
            ' The saved installer must match the served file byte for byte.
            Assert.Equal(File.ReadAllBytes(service.Installer), File.ReadAllBytes(installer.FullName))
            Assert.Equal(installer.FullName, UpdateHost.Run(host, "CheckUpdaterOnStart").FullName)
        End Using
    End Sub

    <Fact>
    Public Sub NewerVersion_TheStartCheckOnItsOwnThreadUninstallsTheOldEditions_DownloadsTheInstaller_ThenOffersIt()
        Dim log = Path.GetTempFileName(), oldPath = Environment.GetEnvironmentVariable("PATH")
        ' An msiexec folder beside the tests is put first on PATH, so the program's msiexec calls
        ' resolve there. MSIEXEC_LOG names the log file the test reads back.
        Environment.SetEnvironmentVariable("PATH", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "msiexec") & Path.PathSeparator & oldPath)
        Environment.SetEnvironmentVariable("MSIEXEC_LOG", log)
        Try
            Using db As New ProgramDatabase(), service As New UpdateServiceStandIn("2.0.0.0"), dialogs As New MessageBoxes(), host = UpdateHost.Create()
                ' Reading Handle creates the window handle on this thread before StartUpdating
                ' runs on another one; cross-thread Invoke on a form needs that handle.
                Dim handle = host.Handle
                ' Runs on its own thread so this thread is free to pump messages in WaitFor.
                Call New Threading.Thread(Sub() UpdateHost.Run(host, "StartUpdating")).Start()
                UpdateHost.WaitFor(Function() dialogs.Titles.Contains("New version found"), 30)

                Assert.Equal("Downloaded", UpdateHost.Run(host, "CheckUpdater").ToString())
                ' Three uninstall calls are expected, each with a braced product code.
                Assert.Equal(3, File.ReadAllLines(log).Count(Function(line) line Like "/x {*} /q"))
            End Using
        Finally
            ' Restored in Finally, so a failed assertion does not leave PATH or the log variable
            ' changed.
            Environment.SetEnvironmentVariable("PATH", oldPath)
            Environment.SetEnvironmentVariable("MSIEXEC_LOG", Nothing)
            File.Delete(log)
        End Try
    End Sub

    <Fact>
    Public Sub SameVersion_NothingIsDownloaded_AndCheckForUpdatesSaysThisIsTheLatestVersion()
        Using db As New ProgramDatabase(), service As New UpdateServiceStandIn(ProgramVersion), dialogs As New MessageBoxes(), host = UpdateHost.Create()
            UpdateHost.Run(host, "Timer_Tick", Nothing, EventArgs.Empty)
            ' A condition that is never true makes WaitFor simply pump messages for 3 seconds,
            ' giving the check time to finish.
            UpdateHost.WaitFor(Function() False, 3)
            Assert.Equal("NoFileToInstall", UpdateHost.Run(host, "CheckUpdater").ToString())

            UpdateHost.Run(host, "mnuUpdate_Click", Nothing, EventArgs.Empty)
            ' Check for Updates shows one message, titled with the window's text.
            Assert.Equal({host.Text}, dialogs.Titles)
            ' The Updates folder stays empty.
            Assert.Empty(Directory.GetFiles(BaseVm.UpdateFolderPath))
        End Using
    End Sub

    ''' <summary>
    ''' No service is started here. The file name carries the MD5 of the original content, and one
    ''' byte is changed afterwards, so the file no longer matches its name. CheckUpdater then
    ''' reports Downloading, and CheckUpdaterOnStart returns Nothing and deletes the file.
    ''' </summary>
    <Fact>
    Public Sub CorruptDownload_IsNotDownloaded_AndTheStartCheckDeletesIt()
        Using db As New ProgramDatabase(), host = UpdateHost.Create()
            Dim content = Text.Encoding.ASCII.GetBytes(New String("x"c, 1000))
            Dim file = Path.Combine(BaseVm.UpdateFolderPath, $"LanraNixSetup_2.0.0.0_{UpdateHost.Md5Of(content)}.msi")
            content(500) = AscW("y"c)
            IO.File.WriteAllBytes(file, content)

            Assert.Equal("Downloading", UpdateHost.Run(host, "CheckUpdater").ToString())
            Assert.Null(UpdateHost.Run(host, "CheckUpdaterOnStart"))
            Assert.False(IO.File.Exists(file))
        End Using
    End Sub

    <Fact>
    Public Sub RunUpdater_BacksUpTheDatabaseFirst_AndWithoutMsiexecTheProgramStaysOpen()
        Using db As New ProgramDatabase(), dialogs As New MessageBoxes(), host = UpdateHost.Create()
            ' Backups lie beside the database file, named with its base name, an underscore suffix
            ' and .bak.
            Dim backups = Function() Directory.GetFiles(Path.GetDirectoryName(db.Path), Path.GetFileNameWithoutExtension(db.Path) & "_*.bak")
            ' The named installer file does not exist.
            UpdateHost.Run(host, "RunUpdater", New FileInfo(Path.Combine(BaseVm.UpdateFolderPath, "LanraNixSetup.msi")))

            Dim backup = Assert.Single(backups())
            File.Delete(backup)
            ' One message, titled with the software title, and the window is not closed.
            Assert.Equal({BaseVm.SoftwareTitle()}, dialogs.Titles)
        End Using
    End Sub

End Class

''' <summary>The program's main window (Friend) made as Main makes it, its members reached by reflection, and an empty Updates folder.</summary>
Friend Module UpdateHost

    ''' <summary>
    ''' Empties the Updates folder so that files from earlier tests do not count. MdiHost is Friend,
    ''' so it is created through Activator with nonPublic set to True.
    ''' </summary>
    Function Create() As Form
        If Directory.Exists(BaseVm.UpdateFolderPath) Then Directory.Delete(BaseVm.UpdateFolderPath, True)
        Directory.CreateDirectory(BaseVm.UpdateFolderPath)
        Return Activator.CreateInstance(GetType(DbUpdate).Assembly.GetType("LanraNix.TaxSoftware.View.MdiHost"), True)
    End Function

    ''' <summary>
    ''' Finds the member by name alone, so an overloaded name raises AmbiguousMatchException. A Sub
    ''' returns Nothing.
    ''' </summary>
    Function Run(host As Form, member As String, ParamArray args As Object()) As Object
        Return host.GetType().GetMethod(member, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic).Invoke(host, args)
    End Function

    ''' <summary>
    ''' Pumps messages with DoEvents so that timers such as MessageBoxes and calls marshaled to this
    ''' thread can run. At the deadline it returns without failing, and the caller's asserts decide.
    ''' </summary>
    Sub WaitFor(done As Func(Of Boolean), seconds As Integer)
        Dim until = Date.Now.AddSeconds(seconds)
        While Not done() AndAlso Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        End While
    End Sub

    ''' <summary>
    ''' Two lowercase hex digits per byte give 32 characters for MD5.
    ''' </summary>
    Function Md5Of(content As Byte()) As String
        Using hasher = MD5.Create()
            Return String.Concat(hasher.ComputeHash(content).Select(Function(b) b.ToString("x2")))
        End Using
    End Function

End Module

''' <summary>
''' The update service stand-in (stubs/UpdateService) on a free loopback port offering a version and an installer, with
''' UpdateCheckerSettings pointed at it: AutoUpdateSource = QaURL and 002's QA address set in memory.
''' </summary>
Friend NotInheritable Class UpdateServiceStandIn
    Implements IDisposable

    ''' <summary>
    ''' The value written under this key is removed again in Dispose.
    ''' </summary>
    Private Const Key As String = "HKEY_CURRENT_USER\Software\Lorvirel\AutoUpdate\31"
    Private ReadOnly _service As Process
    ''' <summary>
    ''' Each instance gets its own temp folder, and Dispose deletes it together with the file.
    ''' </summary>
    Public ReadOnly Installer As String = Path.Combine(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName, "LanraNixSetup.msi")

    Public Sub New(version As String)
        ' Port 0 lets the OS pick a free port. The listener is stopped so the service can bind
        ' that port.
        Dim free As New TcpListener(IPAddress.Loopback, 0)
        free.Start()
        Dim port = CType(free.LocalEndpoint, IPEndPoint).Port
        free.Stop()
        ' The installer is 100,000 ASCII 'x' bytes.
        File.WriteAllBytes(Installer, Text.Encoding.ASCII.GetBytes(New String("x"c, 100000)))

        ' Changes the UpdateCheck assembly's settings in memory only, pointing its service address
        ' at the chosen loopback port.
        Dim settings = GetType(LanraNix.TaxSoftware.UpdateCheck.UpdateChecker).Assembly.GetType("LanraNix.TaxSoftware.UpdateCheck.My.MySettings").GetProperty("Default").GetValue(Nothing)
        CType(settings, ApplicationSettingsBase)("LanraNix_TaxSoftware_UpdateCheck_UpdatesService_Service") = $"http://127.0.0.1:{port}/Service.asmx"
        Registry.SetValue(Key, "AutoUpdateSource", CInt(UpdateCheckerURLSource.QaURL))

        ' Starts UpdateService.exe under mono with the port, the offered version and the installer
        ' path as arguments.
        _service = Process.Start(New ProcessStartInfo("mono", $"""{Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "UpdateService.exe")}"" {port} {version} ""{Installer}""") With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
        ' Waits for the service's first line of output before the constructor returns.
        _service.StandardOutput.ReadLine()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The service is killed rather than stopped in an orderly way.
        _service.Kill()
        Registry.CurrentUser.OpenSubKey("Software\Lorvirel\AutoUpdate\31", True).DeleteValue("AutoUpdateSource")
        Directory.Delete(Path.GetDirectoryName(Installer), True)
    End Sub

End Class
