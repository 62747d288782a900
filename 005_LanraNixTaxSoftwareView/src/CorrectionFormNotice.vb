Public Class CorrectionFormNotice
    ReadOnly _currMdiHostVm As ViewModel.MdiHostVm

    ''' <summary>
    ''' The link handler reads CorrectionOnCalvitro from this view model, so passing Nothing fails only
    ''' when the link is clicked.
    ''' </summary>
    Public Sub New(currentMdiHostVm As ViewModel.MdiHostVm)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _currMdiHostVm = currentMdiHostVm

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ViewModel.WebApiCall.OpenSite(_currMdiHostVm.CorrectionOnCalvitro)

    End Sub
    Private Sub CorrectionFormNotice_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
