''' <summary>
''' On load, the form makes itself a child of MdiHost and places itself two pixels from the left,
''' with its bottom edge at the working area's bottom.
''' </summary>
Public Class QuickHelp

    Private Sub QuickHelp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MdiHost
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        ' Pins the button to the working-area bottom, e.g. 1040 - 55 = 985.
        Me.Location = New System.Drawing.Point(2, (System.Windows.Forms.SystemInformation.WorkingArea.Bottom - Me.Size.Height))
    End Sub
End Class
