' The parameterless constructor that MdiHost, DataList and TaxPrint call; the first commit has only the one taking the host VM.
Partial Class TutorialOnScreen

    Public Sub New()
        Me.New(Nothing)
    End Sub

End Class
