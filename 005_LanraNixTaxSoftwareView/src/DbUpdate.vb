Imports System.ComponentModel
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities.View.WinForms

Public Class DbUpdate 
    Private _update As DbUpdateVm
    Private _finished As Boolean = False
    ''' <summary>The upgrade's exception when it failed; the host throws it once the dialog has closed.</summary>
    Public UpdateError As Exception
    Public Sub New()
        'This is required by the Windows From Designer.
        Me.InitializeComponent()
    End Sub

    Private Function AsyncCallback(ar As IAsyncResult) As System.AsyncCallback
    End Function


    Private Sub ProgressBar_ValueChanged(sender As Object, e As DbUpdateVm.ValueEventArgs)
    End Sub

    ''' <summary>
    ''' Closing is refused until _finished is set, so the user cannot dismiss the dialog mid-update.
    ''' </summary>
    Private Sub DbUpdate_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If _finished Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub

    Private Async Sub DbUpdate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        _update = New DbUpdateVm()
        ProgressBar1.Style = ProgressBarStyle.Marquee
        ProgressBar1.MarqueeAnimationSpeed = 10
        ProgressBar1.Visible = True
        ' Perform your database operations here without freezing the UI
        Try
            Await GetDataAsync()
        Catch ex As Exception
            UpdateError = ex
        End Try
        _finished = True
        ProgressBar1.Visible = False
        ' Hide rather than Close, because hiding does not raise FormClosing and so is not
        ' cancelled.
        Me.Hide()
    End Sub

    Private Async Function GetDataAsync() As Task
        ' Perform long-running tasks here
        Dim updateMessage As String = Await Task.Run(Function() _update.UpdateTask)
        Await Task.Delay(10) ' Make sure the Progress bar starts because the update has finished while starting the bar.
    End Function
End Class
