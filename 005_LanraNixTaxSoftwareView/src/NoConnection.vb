''' <summary>
''' Tells the user that registration could not finish because the PC has no Internet connection. The
''' notice is built and shown in the label when the form loads, and the close button dismisses the
''' form.
''' </summary>
Friend Class NoConnection

    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click

        Me.Close()
    End Sub

    Private Sub frmNoConnection_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim sTemp As String
        sTemp = "The Registration process is not complete since your PC is not connected to the Internet. "
        sTemp = sTemp & "Click ""Continue"" to use your software NORMALLY."
        lbRegister.Text = sTemp
    End Sub


    Private Sub NoConnection_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

    End Sub
End Class
