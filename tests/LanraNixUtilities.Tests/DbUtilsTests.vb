Imports System.Data.SQLite
Imports Xunit

Public Class DbUtilsTests

    <Fact>
    Public Sub NonQueryAndDataset_BindParametersAndSkipEmptySlots()
        Using db As New TestDatabase()
            Dim parameters(2) As SQLiteParameter
            parameters(1) = New SQLiteParameter("@Code", "ZZ")
            DbUtils.ExecuteSqLiteNonQuery(db.ConnectionString, "INSERT INTO lkupCountry (Code, Name) VALUES (@Code, 'TEST LAND');", parameters)
            Dim ds = DbUtils.ExecuteSqLiteDataset(db.ConnectionString, "SELECT Name FROM lkupCountry WHERE Code = @Code;", parameters)
            Assert.Equal("TEST LAND", ds.Tables(0).Rows(0)("Name"))
        End Using
    End Sub

    <Fact>
    Public Sub Dataset_ReturnsOneTablePerStatementAndFailsOnBadSql()
        Using db As New TestDatabase()
            Assert.Equal(2, DbUtils.ExecuteSqLiteDataset(db.ConnectionString, "SELECT 1; SELECT 2;").Tables.Count)
            Assert.Throws(Of SQLiteException)(Function() DbUtils.ExecuteSqLiteDataset(db.ConnectionString, "SELECT Nope FROM Setting;"))
        End Using
    End Sub

End Class
