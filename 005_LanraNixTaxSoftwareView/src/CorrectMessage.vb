''' <summary>
''' Clicking the link opens CorrectionOnCalvitro from a newly constructed MdiHostVm through
''' WebApiCall.OpenSite; the load handler does nothing.
''' </summary>
Public Class CorrectMessage
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ViewModel.WebApiCall.OpenSite(New ViewModel.MdiHostVm().CorrectionOnCalvitro)

    End Sub
    Private Sub CorrectMessage_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
