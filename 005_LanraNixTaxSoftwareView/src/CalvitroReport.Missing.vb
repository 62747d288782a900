' ViewReport, which cmdPrint_Click calls and the first commit lacks, is the reports issue's job.
Partial Class CalvitroReport

    Private Sub ViewReport()
        Throw New NotImplementedException()
    End Sub

End Class
