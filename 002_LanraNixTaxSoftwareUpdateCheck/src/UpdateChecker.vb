Imports System.IO
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Asks the update service whether a newer version exists. CheckNewVersion does this blocking and
''' only records the file name. PerformCheckAsynch does it asynchronously and then downloads the
''' installer into an Updates folder beside the application, passing the WebClient's events on to
''' its own subscribers.
''' </summary>
Public Class UpdateChecker

    Private webService As WebService
    Private _productId As Integer
    Private _version As String
    Private serviceUrl As String
    ''' <summary>
    ''' Progress events are passed on at most once per this interval, and waitUntil holds the
    ''' earliest time the next one may go out.
    ''' </summary>
    Private refreshWait As TimeSpan = New TimeSpan(0, 0, 2)
    Private waitUntil As DateTime = DateTime.Now
    Private client As WebClient

    Event DownloadFileStarted(sender As Object)
    Event DownloadProgressChanged(sender As Object, e As System.Net.DownloadProgressChangedEventArgs)
    Event DownloadFileCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' Raises the <see cref="E:DownloadProgressChanged" /> event.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.Net.DownloadProgressChangedEventArgs" /> instance containing the event data.</param>
    Protected Sub OnDownloadProgressChanged(sender As Object, e As System.Net.DownloadProgressChangedEventArgs)

        ' With the 2 second refreshWait, a report at t=0.5 s when waitUntil is t=0 is raised and
        ' moves waitUntil to t=2.5 s, so reports before then are dropped.
        If DateTime.Now > waitUntil Then
            waitUntil = DateTime.Now + refreshWait
            RaiseEvent DownloadProgressChanged(Me, e)
        End If

    End Sub

    ''' <summary>
    ''' Raises the <see cref="E:DownloadFileCompleted" /> event.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.ComponentModel.AsyncCompletedEventArgs" /> instance containing the event data.</param>
    Protected Sub OnDownloadFileCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs)
        ' Completion is forwarded without throttling, with this checker as sender.
        RaiseEvent DownloadFileCompleted(Me, e)
    End Sub

    ''' <summary>
    ''' The file name taken from the update URL by CheckNewVersion; it is empty when no update was
    ''' reported or the check was skipped or failed.
    ''' </summary>
    Public Property NewVersionFile As String

    ''' <summary>
    ''' The service URL is read from settings once, so the web service object keeps the source that
    ''' was stored at construction.
    ''' </summary>
    Public Sub New(version As String, productId As Integer)
        _productId = productId
        _version = version
        NewVersionFile = String.Empty

        Dim settings As New UpdateCheckerSettings
        settings.LoadSettings()
        serviceUrl = settings.AutoUpdateUrl

        webService = New WebService(serviceUrl)
    End Sub

    ''' <summary>
    ''' Reloads the settings on every call and compares DoNotCheckUntil, as LoadSettings leaves it,
    ''' with today's date.
    ''' </summary>
    Public Function CanPerformCheck() As Boolean

        Dim settings As New UpdateCheckerSettings
        settings.LoadSettings()

        CanPerformCheck = settings.DoNotCheckUntil < System.DateTime.Today
    End Function

    Public Sub PerformCheckAsynch()

        If CanPerformCheck() Then
            Try
                ' Removing the handler before adding it keeps a single subscription when this
                ' method is called repeatedly, so each reply is handled once.
                RemoveHandler webService.CheckForInvokeCompleted, AddressOf webservice_CheckForUpdateCompleted
                AddHandler webService.CheckForInvokeCompleted, AddressOf webservice_CheckForUpdateCompleted
                ' Returns at once, and the answer arrives through
                ' webservice_CheckForUpdateCompleted.
                webService.InvokeAsync(_productId, _version)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Handles the async reply. If an update exists and the URL's last segment names an .exe or
    ''' .msi, it empties the Updates folder and starts the download from a worker task.
    ''' </summary>
    Public Sub webservice_CheckForUpdateCompleted(sender As Object, e As ReturnInformation)
        Dim Information As ReturnInformation = e

        Try
            If Information.NEW_VERSION_AVAILABLE Then

                Dim path As String = "Updates"
                Dim fileName As Object = GetUpdateFileName(Information.PAGE_URL)
                ' An empty name means no installer was recognised, so nothing is downloaded.
                If Not String.IsNullOrEmpty(fileName) Then
                    Dim startPath As String = My.Application.Info.DirectoryPath & "\" & path
                    ' Creates the folder if needed and removes everything in it, so only the new
                    ' installer is left afterwards.
                    ClearFolder(startPath)
                    Dim downloadPath As Object = startPath & "\" & fileName

                    ' Resets the throttle, so the first progress report is passed on only once
                    ' refreshWait has elapsed after the download starts.
                    waitUntil = DateTime.Now + refreshWait
                    ' The task only creates the WebClient and starts DownloadFileAsync, which
                    ' returns at once; progress and completion then arrive through the handlers.
                    _download = Task.Run(Function()
                                             client = New WebClient
                                             AddHandler client.DownloadProgressChanged, AddressOf OnDownloadProgressChanged
                                             AddHandler client.DownloadFileCompleted, AddressOf OnDownloadFileCompleted

                                             ' Raised on the worker thread, so subscribers that
                                             ' touch the UI must marshal back to it themselves.
                                             RaiseEvent DownloadFileStarted(Me)
                                             client.DownloadFileAsync(New Uri(Information.PAGE_URL), downloadPath)
                                         End Function)
                End If
            End If

        Catch ex As Exception
            'In this case, there is nothing else to do but return no version.
        End Try

    End Sub

    ''' <summary>
    ''' Blocking variant: nothing is downloaded, and only the file part of the URL path is kept; for
    ''' example, a URL ending in /files/setup.msi gives setup.msi.
    ''' </summary>
    Public Sub CheckNewVersion()
        ' Cleared first, so a skipped or failed check leaves it empty.
        NewVersionFile = String.Empty
        If CanPerformCheck() Then
            Try
                Dim information As ReturnInformation = webService.Invoke(_productId, _version)
                If information.NEW_VERSION_AVAILABLE Then
                    Dim uri As New Uri(information.PAGE_URL)
                    NewVersionFile = Path.GetFileName(uri.LocalPath)
                End If

            Catch ex As System.Exception
                Console.WriteLine(ex.Message)
                Console.WriteLine(ex.StackTrace)
                'In this case, there is nothing else to do but return no version.
            End Try
        End If

    End Sub

    Dim _download As Task

    ''' <summary>
    ''' Returns the text after the last '/' if it contains .exe or .msi, and an empty string
    ''' otherwise; for example, a/b/Setup.exe gives Setup.exe and a/b/ gives an empty string.
    ''' </summary>
    Private Function GetUpdateFileName(ByRef fileUrl As String) As Object
        Dim result As String = String.Empty

        If Not String.IsNullOrWhiteSpace(fileUrl) Then
            Dim parts As String() = fileUrl.Split("/")
            If parts.Any Then
                Dim fileName As String = parts(parts.Count - 1)
                If fileName.Contains(".exe") OrElse fileName.Contains(".msi") Then
                    result = fileName
                End If
            End If
        End If

        Return result
    End Function

    ''' <summary>
    ''' DirectoryInfo.Create does nothing if the folder already exists. The files are then deleted,
    ''' and the subfolders are deleted recursively.
    ''' </summary>
    Private Sub ClearFolder(ByRef folderPath As String)
        Dim dir As DirectoryInfo = New DirectoryInfo(folderPath)
        dir.Create()

        For Each fi As FileInfo In dir.GetFiles()
            fi.Delete()
        Next
        For Each di As DirectoryInfo In dir.GetDirectories()
            di.Delete(True)
        Next
    End Sub

End Class
