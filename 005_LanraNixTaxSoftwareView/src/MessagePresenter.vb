Public Class MessagePresenter
    Private _Messages As Dictionary(Of String, String)

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub New(ByVal messages As Dictionary(Of String, String))

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _Messages = messages
        PopulateUi()
    End Sub

    Private Sub PopulateUi()
        ' Binds a snapshot of the values, but the copy button reads the live dictionary.
        lstMessages.DataSource = _Messages.Values.ToList
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Close()
    End Sub

    Private Sub btnCopyToClipboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopyToClipboard.Click
        Try
            Dim sb As New Text.StringBuilder
            ' Keys are dropped and values go one per line in dictionary order.
            For Each key As KeyValuePair(Of String, String) In _Messages
                sb.AppendLine(key.Value)
            Next
            ' Clipboard errors are swallowed, including SetText rejecting the empty text an empty
            ' dictionary produces.
            Clipboard.SetText(sb.ToString)
        Catch ex As Exception
            'Ignore
        End Try
    End Sub

    Private Sub MessagePresenter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Binding a data source selects the first item, so the selection is cleared here.
        lstMessages.SelectedIndex = -1 'Disable Initial selection
    End Sub

    Private Sub MessagePresenter_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub
End Class
