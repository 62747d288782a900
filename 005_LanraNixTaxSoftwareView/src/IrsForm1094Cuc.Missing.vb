' Members IrsForm1094Cuc calls that the first commit lacks; their bodies are the ACA forms issue's job.
Partial Class IrsForm1094Cuc

    Private Sub ResetTaxData()
        Throw New NotImplementedException()
    End Sub

    Private Sub ResetTaxDataForCorrection()
        Throw New NotImplementedException()
    End Sub

    Private Sub ClearLine23()
        Throw New NotImplementedException()
    End Sub

End Class
