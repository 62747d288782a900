' Shows a pricing note whose text depends on TaxTitle, which must be set before the form loads,
' and opens the site given by a new MdiHostVm's CorrectionOnCalvitro when the link is clicked.
Imports LanraNix.TaxSoftware.ViewModel

Public Class CalvitroNote
    Dim _TaxTitle As String

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim vm As New MdiHostVm
        LanraNix.TaxSoftware.ViewModel.WebApiCall.OpenSite(vm.CorrectionOnCalvitro)
    End Sub

    Public Property TaxTitle As String
        Get
            Return _TaxTitle
        End Get
        Set(value As String)
            _TaxTitle = value
        End Set
    End Property

    Private Sub CalvitroNote_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim vm As New MdiHostVm

        ' The comparison is case-sensitive, and a TaxTitle matching none of the three codes leaves
        ' lbPriceNote unchanged.
        If TaxTitle = "LL" Then
            ' The doubled ampersand shows as a single "&" in the label.
            lbPriceNote.Text = "* Starting at $3.25 per form - E-file Only" & vbCrLf & "* Print/Mail && Corrections available for additional fee"
        ElseIf TaxTitle = "TR" Then
            lbPriceNote.Text = "* Starting at $3.25 per form - E-file Only" & vbCrLf & "* Print/Mail && Corrections available for additional fee"
        ElseIf TaxTitle = "ACA" Then
            lbPriceNote.Text = "* Starting at $4.50 per form - E-file Only" & vbCrLf & "* Print/Mail && Corrections available for additional fee"
        End If
    End Sub
End Class
