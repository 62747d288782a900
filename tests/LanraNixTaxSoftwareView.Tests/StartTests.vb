Public Class StartTests

    <Fact>
    Public Sub ShippedSchema_HasNoProductKey()
        Using db As New ProgramDatabase()
            Assert.Equal(0, db.Query("SELECT * FROM SoftwareProductKey").Rows.Count)
        End Using
    End Sub

End Class
