Imports System.Configuration
Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports Microsoft.Win32

''' <summary>
''' Starts the update service stand-in (stubs/UpdateService) on a free loopback port with version 2.0.0.0 and an
''' installer file, and points UpdateCheckerSettings at it: registry AutoUpdateSource = QaURL, whose address is
''' 002's My.Settings value LanraNix_TaxSoftware_UpdateCheck_UpdatesService_Service, set here in memory
''' (Mono does not read a test assembly's config file for a library's settings).
''' </summary>
Public Class UpdateServiceFixture
    Implements IDisposable

    Public Const NewestVersion As String = "2.0.0.0"
    Private Const Key As String = "HKEY_CURRENT_USER\\Software\\Lorvirel\\AutoUpdate\\31"
    Private ReadOnly _service As Process
    Public ReadOnly Property Installer As String

    Public Sub New()
        Dim free As New TcpListener(IPAddress.Loopback, 0)
        free.Start()
        Dim port As Integer = CType(free.LocalEndpoint, IPEndPoint).Port
        free.Stop()

        Installer = Path.Combine(Path.GetTempPath(), "LanraNixSetup.msi")
        File.WriteAllBytes(Installer, Text.Encoding.ASCII.GetBytes(New String("x"c, 100000)))

        Dim settings = GetType(UpdateChecker).Assembly.GetType("LanraNix.TaxSoftware.UpdateCheck.My.MySettings").GetProperty("Default").GetValue(Nothing)
        CType(settings, ApplicationSettingsBase)("LanraNix_TaxSoftware_UpdateCheck_UpdatesService_Service") = $"http://127.0.0.1:{port}/Service.asmx"
        Registry.SetValue(Key, "AutoUpdateSource", CInt(Enums.UpdateCheckerURLSource.QaURL))

        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "UpdateService.exe")
        _service = Process.Start(New ProcessStartInfo("mono", $"""{exe}"" {port} {NewestVersion} ""{Installer}""") With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
        _service.StandardOutput.ReadLine()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _service.Kill()
        Registry.CurrentUser.OpenSubKey("Software\Lorvirel\AutoUpdate\31", True).DeleteValue("AutoUpdateSource")
        File.Delete(Installer)
    End Sub

End Class
