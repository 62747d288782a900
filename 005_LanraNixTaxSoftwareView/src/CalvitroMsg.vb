' Gates entry to online filing: the button handler checks availability, then Internet access,
' closes every MDI child and loads view-model data before reading a preparer row from SQLite. That
' row and the season state decide whether a login or an account-creation dialog opens, after which
' this form closes.
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Public Class CalvitroMsg
    Public CurrMdiHostVm As New MdiHostVm
    Private Sub btnCalvitro_Click(sender As Object, e As EventArgs) Handles btnCalvitro.Click

        ' The host caption picks which availability check and message apply.
        If MdiHost.Text.Contains("ACA") Then
            If Not CurrMdiHostVm.IsAcaCalvitroAvailable Then
                MsgBox(CurrMdiHostVm.CalvitroAcaAvailable, 64, BaseVm.SoftwareTitle)
                Exit Sub
            End If
        Else
            If Not CurrMdiHostVm.IsCalvitroAvailable Then
                MsgBox(CurrMdiHostVm.CalvitroAvailable, 64, "E-File")
                Exit Sub
            End If
        End If
        If Not CurrMdiHostVm.CheckInternetConnection() Then
            MsgBox("Unable to connect to the Internet." + vbCrLf + "Please check your Internet connection and try again.", 64, "E-file")
            Return
        End If
        Me.Hide()

        ' All open MDI child windows close before any dialog appears.
        For Each child As Form In MdiHost.MdiChildren
            child.Close()
        Next
        CurrMdiHostVm.GetData()
        CurrMdiHostVm.DataConnString = LanraNix.TaxSoftware.ViewModel.Base.DataConnString
        Dim ds As DataSet = DbUtils.ExecuteSqLiteDataset(CurrMdiHostVm.DataConnString, QueryBuilder.GetPreparer)
        ' Only the first row is read, compared as text, so any value other than "True" leads to
        ' account creation.
        If (ds.Tables(0).Rows(0).Item("IsUsed").ToString()) = "True" Then
            ' The owner and site key passed to LoginIn differ by season state.
            If CurrMdiHostVm.IsCalvitroSeasonEnding() Then
                CurrMdiHostVm.CalvitroSeasonDuration()
                Dim cfLogin As New LoginIn(CurrMdiHostVm, Me, "CalvitroSite")
                cfLogin.StartPosition = 1
                cfLogin.ShowDialog()
            Else
                Dim cfLogin As New LoginIn(CurrMdiHostVm, MdiHost, "ElectronicFiling")
                cfLogin.StartPosition = 1
                cfLogin.ShowDialog()
            End If

        Else
            Dim cfCreate As New CreateAcount(CurrMdiHostVm)
            cfCreate.GetLoginin = "getLoginin"
            cfCreate.StartPosition = 4
            cfCreate.ShowDialog()
        End If
        ' Runs only after the modal dialog has returned.
        Me.Close()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub CalvitroMsg_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtCalvitroDate.Text = CurrMdiHostVm.CalvitroSeasonMessage
    End Sub

End Class
