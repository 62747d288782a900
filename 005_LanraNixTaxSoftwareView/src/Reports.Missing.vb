' ViewReport, which cmdPreview_Click calls and the first commit lacks, is the reports issue's job.
Partial Class Reports

    Private Sub ViewReport()
        Throw New NotImplementedException()
    End Sub

End Class
