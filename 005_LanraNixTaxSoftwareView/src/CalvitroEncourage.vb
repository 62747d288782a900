' Offers the user a way into Calvitro and then closes itself. The Calvitro button first requires
' that Calvitro is available and that the Internet is reachable. It then hides this form, closes
' every MDI child of the host, and opens either a login dialog or an account-creation dialog,
' depending on a flag read from the local SQLite database. Both buttons save the "don't show
' again" choice before closing.
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms
Imports LanraNix.TaxSoftware.ViewModel

Public Class CalvitroEncourage
  Public CurrMdiHostVm As New MdiHostVm
  Public Vm As New CalvitroEncourageVm
  Public Sub New()
    MyBase.New()
    InitializeComponent()
  End Sub

  Private Sub btnCalvitro_Click(sender As Object, e As EventArgs) Handles btnCalvitro.Click
    If Not CurrMdiHostVm.IsAcaCalvitroAvailable Then
      MsgBox(CurrMdiHostVm.CalvitroAcaAvailable, MsgBoxStyle.Information, BaseVm.SoftwareTitle)
      Exit Sub
    End If

    ' The connectivity test runs only when CheckInternetConnection is set.
    If CurrMdiHostVm.CheckInternetConnection AndAlso Not CurrMdiHostVm.IsInternetConnected() Then
      MsgBox("Unable to connect to the Internet." + vbCrLf + "Please check your Internet connection and try again.", MsgBoxStyle.Information, "E-file")
      Exit Sub
    End If

    Me.Hide()

    For Each child As Form In My.Forms.MdiHost.MdiChildren
      child.Close()
    Next


    Dim result As DialogResult

    ' Only the IsUsed column of the first row of the first result table is read, and its text must
    ' equal "True" for the login path.
    If DbUtils.ExecuteSqLiteDataset(Base.DataConnString, QueryBuilder.GetPreparer).Tables(0).Rows(0).Item("IsUsed").ToString() = "True" Then
      Dim loginIn As New LoginIn(CurrMdiHostVm, My.Forms.MdiHost, String.Empty) With {
          .StartPosition = FormStartPosition.CenterScreen
      }
      result = loginIn.ShowDialog()
    Else
      Dim createAcount As New CreateAcount(CurrMdiHostVm) With {
          .GetLoginin = "getLoginin",
          .StartPosition = FormStartPosition.CenterScreen
      }
      result = createAcount.ShowDialog()
    End If

    CheckPopUp()
    Me.Close()
  End Sub

  ''' <summary>
  ''' Persists the opt-out only when the box is ticked, so leaving it clear keeps the prompt
  ''' enabled.
  ''' </summary>
  Private Sub CheckPopUp()
    If Me.cbIsNotShow.Checked Then
      Vm.UpdateCalvitroPopUp()
    End If
  End Sub

  Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
    CheckPopUp()
    Me.Close()
  End Sub

  Private Sub CalvitroEncourage_Load(sender As Object, e As EventArgs) Handles MyBase.Load

  End Sub

End Class
