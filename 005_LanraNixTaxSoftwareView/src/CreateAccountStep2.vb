''' <summary>
''' Filters keyboard input to digits, periods and Backspace; the KeyDown handler stores each key
''' code in a shared field that the KeyPress handler then checks.
''' </summary>
Public Class CreateAccountStep2

    Private _changeCode As Integer

    Private Sub AccoutCreateForm_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' KeyDown fires before KeyPress, so the stored code belongs to the same keystroke.
        If _changeCode = Keys.Back Then Exit Sub
        If System.Char.IsNumber(e.KeyChar) = False Then
            If e.KeyChar <> ControlChars.Back AndAlso e.KeyChar <> "." Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub txtPhone_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        _changeCode = e.KeyCode
    End Sub

    Private Sub CreateAccountStep2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
