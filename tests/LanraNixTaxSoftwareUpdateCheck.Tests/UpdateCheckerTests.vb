Imports System.IO
Imports System.Threading
Imports Xunit

''' <summary>
''' The class fixture starts one update service for all three tests and disposes it after them.
''' </summary>
Public Class UpdateCheckerTests
    Implements IClassFixture(Of UpdateServiceFixture)

    Private ReadOnly _service As UpdateServiceFixture

    Public Sub New(service As UpdateServiceFixture)
        _service = service
    End Sub

    <Fact>
    Public Sub NewerVersionIsDownloadedIntoNewUpdatesFolder()
        ' The download folder sits next to the UpdateChecker assembly. Deleting it first means
        ' Assert.Single below sees only this run's file.
        Dim updates As String = Path.Combine(Path.GetDirectoryName(GetType(UpdateChecker).Assembly.Location), "Updates")
        If Directory.Exists(updates) Then Directory.Delete(updates, True)
        Dim checker As New UpdateChecker("1.0.0.0", 31)
        ' The event may fire on another thread, so the handler stores the arguments and signals,
        ' and the test waits up to 30 seconds.
        Dim done As New ManualResetEventSlim
        Dim result As ComponentModel.AsyncCompletedEventArgs = Nothing
        AddHandler checker.DownloadFileCompleted, Sub(sender, e)
                                                      result = e
                                                      done.Set()
                                                  End Sub

        checker.PerformCheckAsynch()

        Assert.True(done.Wait(TimeSpan.FromSeconds(30)))
        Assert.Null(result.Error)
        Dim download As FileInfo = Assert.Single(New DirectoryInfo(updates).GetFiles())
        Assert.StartsWith("LanraNixSetup_" & UpdateServiceFixture.NewestVersion & "_", download.Name)
        ' The downloaded bytes must match the installer file the fixture gave the service.
        Assert.Equal(File.ReadAllBytes(_service.Installer), File.ReadAllBytes(download.FullName))
    End Sub

    <Fact>
    Public Sub NewerVersionNamesItsInstaller()
        Dim checker As New UpdateChecker("1.9.9.9", 31)
        checker.CheckNewVersion()
        ' The name is the prefix, the version, 32 lowercase hex characters and ".msi".
        Assert.Matches("^LanraNixSetup_2\.0\.0\.0_[0-9a-f]{32}\.msi$", checker.NewVersionFile)
    End Sub

    <Fact>
    Public Sub SameVersionGivesNoUpdate()
        ' An installed version equal to the newest one leaves NewVersionFile empty.
        Dim checker As New UpdateChecker(UpdateServiceFixture.NewestVersion, 31)
        checker.CheckNewVersion()
        Assert.Equal(String.Empty, checker.NewVersionFile)
    End Sub

End Class
