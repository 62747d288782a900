' A form that offers to export payers and recipients. OK checks connectivity when required, closes
' every MDI child and prepares the export payer table. It then opens either a login dialog or an
' account-creation dialog, depending on the preparer row's IsUsed value. No records a denial
' before disposing, while Later only disposes.
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.ViewModel

Public Class OptionToCalvitro

    Public CurrMdiHostVm As New MdiHostVm
    Public Vm As New OptionToCalvitroVm
    Private Sub btnLater_Click(sender As Object, e As EventArgs) Handles btnLater.Click
        Me.Dispose()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' The Internet check runs only when the host view model's CheckInternetConnection flag is
        ' set; if it fails, the form stays visible and nothing is closed.
        If CurrMdiHostVm.CheckInternetConnection Then
            If Not CurrMdiHostVm.IsInternetConnected() Then
                MsgBox("Unable to connect to the Internet." + vbCrLf + "Please check your Internet connection and try again.", MsgBoxStyle.Information, "E-file")
                Exit Sub
            End If
        End If
        Me.Hide()

        ' Every open child of MdiHost is closed before either dialog is shown.
        For Each cf As Form In MdiHost.MdiChildren
            cf.Close()
        Next

        Dim connString As String = Base.DataConnString
        Dim dsELFY As DataSet = DbUtils.ExecuteSqLiteDataset(connString, QueryBuilder.GetPreparer)
        CurrMdiHostVm.CreateExportPayerTable()
        ' Only the first row of the first table is read; the exact text "True" leads to login, and
        ' any other value leads to account creation.
        If dsELFY.Tables(0).Rows(0)("IsUsed").ToString = "True" Then
            If Not String.IsNullOrEmpty(dsELFY.Tables(0).Rows(0)("IsUsed").ToString) Then
                Dim dialog As New LoginIn(CurrMdiHostVm, MdiHost, "ExportPayerList")
                dialog.StartPosition = FormStartPosition.CenterScreen
                dialog.lblLogin.Text = "In order to export your payers and recipients you must log in to your e-file account."
                dialog.ShowDialog()
                Exit Sub
            Else
                Dim dialog As New CreateAcount(CurrMdiHostVm)
                dialog.GetLoginin = "getexport"
                dialog.StartPosition = FormStartPosition.CenterScreen
                dialog.ShowDialog()
            End If
        Else
            Dim dialog As New CreateAcount(CurrMdiHostVm)
            dialog.GetLoginin = "getexport"
            dialog.StartPosition = FormStartPosition.CenterScreen
            dialog.ShowDialog()
        End If
    End Sub

    Private Sub btnNo_Click(sender As Object, e As EventArgs) Handles btnNo.Click
        ' Unlike Later, No records the choice through the view model before disposing.
        Vm.UpdateOptionToCalvitro("Denied")
        Me.Dispose()
    End Sub

    Private Sub OptionToCalvitro_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.lbNew.Text = "New for " & ViewModel.BaseVm.SoftwareTaxYear.ToString
    End Sub
End Class
