' cmdPrint_Click, which the form wires to cmdPrint and the first commit lacks, is the reports issue's job.
Partial Class PayeesErr

    Private Sub cmdPrint_Click(sender As Object, e As EventArgs)
        Throw New NotImplementedException()
    End Sub

End Class
