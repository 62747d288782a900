''' <summary>
''' An about dialog fills its labels at load from two view models: title, tax year, version, product
''' key and partner site. When application settings are present, it hides the phone row and moves
''' the email and support rows up into the gap. In that case it also picks the title and logo from
''' the host's permission. Clicks on the email, partner and support labels open mail or browser
''' targets through OpenSite. A right-click on the logo opens the key-update dialog modally and then
''' closes this form.
''' </summary>
Friend Class AboutSoftware

    Private Property CurrMdiHostVm As New ViewModel.MdiHostVm
    ''' <summary>
    ''' Vm is built with NotSet, so the title and logo choice below reads the permission from
    ''' CurrMdiHostVm.SoftwareVersion, not from this view model.
    ''' </summary>
    Private Property Vm As New ViewModel.AboutThisSoftwareVm(Enums.ApplicationPermissionEnum.NotSet)

    Private Sub frmAboutSoftware_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.Text = Vm.About & Vm.SoftwareName
        Me.lblTaxYear.Text = ViewModel.BaseVm.SoftwareTaxYear.ToString

        ' Layout changes only when GetApplicationSettings returns non-empty text; otherwise the
        ' designer positions and the default title and logo stay.
        If CurrMdiHostVm.GetApplicationSettings <> String.Empty Then
            lbPhoneLabel.Visible = False
            lbPhoneNumber.Visible = False
            ' Fixed tops put the email row at 124–125 and the support row at 144–145, 20 pixels
            ' apart, taking the space left by the phone row.
            Label6.Top = 125
            lblEmail.Top = 124
            Label8.Top = 145
            lbSupportSite.Top = 144

            ' A permission other than Lsl, Tr or Aca leaves the title and logo unchanged, and only
            ' Aca takes AcaTitle instead of SoftwareName.
            If CurrMdiHostVm.SoftwareVersion = Enums.ApplicationPermissionEnum.Lsl Then
                lblTitle.Text = Vm.SoftwareName
                Me.PicLogo.Image = My.Resources.Resources.LSL_App.ToBitmap
            ElseIf CurrMdiHostVm.SoftwareVersion = Enums.ApplicationPermissionEnum.Tr Then
                lblTitle.Text = Vm.SoftwareName
                Me.PicLogo.Image = My.Resources.Resources.TR_App.ToBitmap
            ElseIf CurrMdiHostVm.SoftwareVersion = Enums.ApplicationPermissionEnum.Aca Then
                lblTitle.Text = Vm.AcaTitle
                Me.PicLogo.Image = My.Resources.Resources.ACA_App.ToBitmap
            End If

        End If

        Dim v As String = My.Application.Info.Version.ToString()
        lblVersion.Text = v
        ' The stored key holds two fields split on "|": the product key, then the e-file site. For
        ' example, "K-100|calvitro.example" shows "K-100" and "calvitro.example". A value without "|"
        ' makes index 1 throw.
        lbProductKey.Text = Vm.GetSoftwareProductKey().Split("|")(0).ToString()
        lbPartnerSite.Text = Vm.GetSoftwareProductKey().Split("|")(1).ToString()


    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub PicLogo_MouseUp(sender As Object, e As MouseEventArgs) Handles PicLogo.MouseUp
        ' Both conditions must hold, so a left click or a host without the web service does
        ' nothing here.
        If CurrMdiHostVm.IsWebServiceExist AndAlso e.Button = MouseButtons.Right Then
            Dim fXlKey As New UpgradeVersion(CurrMdiHostVm, Me) With {
                .Text = Vm.KeyUpdate,
                .Height = 275,
                .Left = Me.Left - 20,
                .Top = Me.Top + 125
            }
            fXlKey.lbXLkey.Text = Vm.KeyTestEntry
            fXlKey.ShowDialog()
            ' ShowDialog blocks until the key dialog closes, so the dispose and close run
            ' afterwards, whatever the dialog's outcome.
            fXlKey.Dispose()
            Me.Close()
        End If
    End Sub

    Private Sub lblEmail_Click(sender As Object, e As EventArgs) Handles lblEmail.Click
        ' The label's shown text becomes the mailto target, so it must be a bare address.
        ViewModel.WebApiCall.OpenSite("Mailto:" & lblEmail.Text)
    End Sub

    Private Sub lbPartnerSite_Click(sender As Object, e As EventArgs) Handles lbPartnerSite.Click
        ViewModel.WebApiCall.OpenSite("https://" & lbPartnerSite.Text)
    End Sub

    Private Sub lblEmail_MouseHover(sender As Object, e As EventArgs) Handles lblEmail.MouseHover
        ' Hover sets the cursor of the whole form, not only the label, and the matching MouseLeave
        ' handler puts back the default.
        Me.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub lblEmail_MouseLeave(sender As Object, e As EventArgs) Handles lblEmail.MouseLeave
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub lbPartnerSite_MouseHover(sender As Object, e As EventArgs) Handles lbPartnerSite.MouseHover
        Me.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub lbPartnerSite_MouseLeave(sender As Object, e As EventArgs) Handles lbPartnerSite.MouseLeave
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub lbSupportSite_Click(sender As Object, e As EventArgs) Handles lbSupportSite.Click
        ViewModel.WebApiCall.OpenSite(CurrMdiHostVm.SupportSite)
    End Sub

    Private Sub lbSupportSite_MouseHover(sender As Object, e As EventArgs) Handles lbSupportSite.MouseHover
        Me.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

    Private Sub lbSupportSite_MouseLeave(sender As Object, e As EventArgs) Handles lbSupportSite.MouseLeave
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub PicLogo_Click(sender As Object, e As EventArgs) Handles PicLogo.Click

    End Sub

    Private Sub lbSupportSite_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lbSupportSite.LinkClicked

    End Sub
End Class
