' Shows a progress window while an UpdateChecker downloads a program update on another thread. The
' constructor starts the asynchronous check and subscribes to the checker's started, progress and
' completed events. Each event arrives off the UI thread and re-enters its handler through Invoke
' with a matching private delegate. The form appears when the download starts, tracks its
' percentage, and closes itself on completion. The _finished flag links the handlers: FormClosing
' refuses to close until completion sets it, and progress events are ignored once it is set.
Imports System.ComponentModel
Imports System.Net
Imports LanraNix.TaxSoftware.UpdateCheck
Imports LanraNix.TaxSoftware.ViewModel


Public Class Downloading

#Region "Constructor"
    Public Sub New(version As String, productId As Integer)
        InitializeComponent()
        ' The handle ties the form to the thread that makes it, so the download's events (raised on other threads) are invoked there.
        CreateHandle()
        checker = New UpdateChecker(version, productId)

        AddHandler checker.DownloadFileStarted, AddressOf FileDownloadStarted
        AddHandler checker.DownloadProgressChanged, AddressOf DownloadProgressChanged
        AddHandler checker.DownloadFileCompleted, AddressOf DownloadFileCompleted
        Try
            checker.PerformCheckAsynch()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "Public"
    Public ByUser As Boolean = True
#End Region

#Region "Privite"
    Private checker As UpdateChecker
    Private _finished As Boolean = False
    Public CurrMdiHostVm As New MdiHostVm
#End Region

#Region "Events"
    Private Sub Downloading_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "Program update is currently downloading ..."
    End Sub

    ''' <summary>
    ''' The window stays hidden until this event fires.
    ''' </summary>
    Private Sub FileDownloadStarted(sender As Object)

        If Me.InvokeRequired Then
            Dim d As DownloadStarted = AddressOf FileDownloadStarted
            Me.Invoke(d, sender)
        Else
            Show()
        End If
    End Sub

    Private Sub DownloadProgressChanged(sender As Object, e As DownloadProgressChangedEventArgs)
        ' Invoke on a disposed form throws, so late progress events are dropped once the form is
        ' gone or the download is done.
        If Not IsDisposed And Not _finished Then
            If Me.InvokeRequired Or ProgressBar1.InvokeRequired Then
                Dim d As ProgressChanged = AddressOf DownloadProgressChanged
                If Not IsDisposed And Not _finished Then
                    Try
                        ' The form can still be disposed between the check and the call, so any
                        ' exception is swallowed to keep the download thread running.
                        Me.Invoke(d, sender, e)
                    Catch ex As Exception
                    End Try
                End If
            Else
                ProgressBar1.Minimum = 0
                ProgressBar1.Maximum = 100
                ' BytesReceived / TotalBytesToReceive is floating-point division, so 512 of 2048
                ' bytes gives 0.25 × 100 = 25.
                ProgressBar1.Value = CInt((e.BytesReceived / e.TotalBytesToReceive * 100))
                MdiHostVm.BUpdate = True
            End If
        End If
    End Sub

    Private Sub DownloadFileCompleted(ByVal sender As Object, ByVal e As AsyncCompletedEventArgs)
        ' This is set before anything else so that the Close below passes FormClosing.
        _finished = True
        ByUser = False
        'We have now done with this checker so unbind from its events:
        If checker IsNot Nothing Then
            RemoveHandler checker.DownloadFileStarted, AddressOf FileDownloadStarted
            RemoveHandler checker.DownloadProgressChanged, AddressOf DownloadProgressChanged
            RemoveHandler checker.DownloadFileCompleted, AddressOf DownloadFileCompleted
        End If
        ' When the handler re-enters on the UI thread, checker is already Nothing, so
        ' unsubscribing is skipped and only Close runs.
        checker = Nothing
        If Me.InvokeRequired Then
            Dim d As FileCompleted = AddressOf DownloadFileCompleted
            Me.Invoke(d, sender, e)
        Else
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Blocks the user from closing the window mid-download; only completion allows it.
    ''' </summary>
    Private Sub Downloading_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If _finished Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub Downloading_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed

    End Sub
#End Region

#Region "delegates to actions from different thread"
    ''' <summary>
    ''' These delegates mirror the handler signatures so that Invoke can call the handlers back on
    ''' the UI thread.
    ''' </summary>
    Private Delegate Sub ProgressChanged(ByVal sender As Object, ByVal e As DownloadProgressChangedEventArgs)
    Private Delegate Sub DownloadStarted(ByVal sender As Object)
    Private Delegate Sub FileCompleted(ByVal sender As Object, ByVal e As AsyncCompletedEventArgs)
#End Region

End Class
