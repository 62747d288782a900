' Runs QueryBuilder's SQL against a real database built by TestDatabase and checks the rows each
' statement reads or leaves behind. Each test opens its own TestDatabase in a Using block and
' seeds only the rows it needs through Execute or AddPayerAndRecipient. It then runs the builder's
' statements through Query, Scalar or DbUtils, passing SQLiteParameter values made by P. Counts
' and integer columns come back as Long, so the expectations use 2L, 1L and 0L. The last test
' needs no database and only checks the message texts.
Imports System.Data.SQLite
Imports Xunit

''' <summary>The SQL and texts 005 takes from QueryBuilder directly, with its parameters.</summary>
Public Class QueryBuilderViewTests

    ''' <summary>
    ''' Parameter names carry the "@" prefix exactly as it is written in the SQL text.
    ''' </summary>
    Private Shared Function P(name As String, value As Object) As SQLiteParameter
        Return New SQLiteParameter(name, value)
    End Function

    <Fact>
    Public Sub GetPreparer_GivesThePreparerWithoutAPartnerSiteBeforeAKeyIsStored()
        Using db As New TestDatabase()
            db.Execute(QueryBuilder.CreatePeparerRecord("LSL"))
            ' Rows(0) throws if no preparer row came back, so the test also fails when
            ' CreatePeparerRecord inserts nothing.
            Dim row = db.Query(QueryBuilder.GetPreparer()).Rows(0)
            Assert.True(IsDBNull(row("PartnerSite")))
            Assert.Equal("LSL", row("SoftwareTitle"))
        End Using
    End Sub

    <Fact>
    Public Sub CountryQueries_ListAndFindCountriesAndKeepTerritoriesOutOfAca()
        Using db As New TestDatabase()
            ' The country rows come from the schema script, so this threshold depends on what that
            ' script seeds.
            Assert.True(db.Query(QueryBuilder.GetCountryList()).Rows.Count > 200)
            Assert.Equal("US", db.Query(QueryBuilder.GetCountryName(), P("@CountryCode", "US")).Rows(0)("Code"))
            Assert.Equal(1, db.Query(QueryBuilder.GetAcaCountryName(), P("@CountryCode", "US")).Rows.Count)
            ' US matches the ACA lookup but PR returns no row, so this pair shows that territories
            ' are filtered out rather than the lookup simply failing.
            Assert.Equal(0, db.Query(QueryBuilder.GetAcaCountryName(), P("@CountryCode", "PR")).Rows.Count)
            Assert.Equal(0, db.Query(QueryBuilder.GetAcaSelfCountryName(), P("@CountryCode", "GU")).Rows.Count)
            ' GetAcaCountryCode takes no parameters and lists all ACA codes at once.
            Assert.DoesNotContain("PR", db.Query(QueryBuilder.GetAcaCountryCode()).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Code"))))
        End Using
    End Sub

    <Fact>
    Public Sub StateQueries_ListUsStatesAndFindOneByCode()
        Using db As New TestDatabase()
            Dim codes = db.Query(QueryBuilder.GetUsStateCodeList()).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("StateOrProvinceCode"))).ToList()
            Assert.Contains("DE", codes)
            ' ON is a Canadian province code, so its absence shows that the list holds US states
            ' only.
            Assert.DoesNotContain("ON", codes)
            Assert.Equal("Delaware", db.Query(QueryBuilder.GetUSstateRecordByCode(), P("@StateCode", "DE")).Rows(0)("Name"))
        End Using
    End Sub

    <Fact>
    Public Sub GetW298TFormByRecipient_CountsW2And1098TForms()
        Using db As New TestDatabase()
            db.AddPayerAndRecipient()
            ' One form of each of three kinds is added for recipient 1. The expected count is 2
            ' because the 1099-MISC row is not counted.
            db.Execute("INSERT INTO IrsFormDataW2 (RecipientId) VALUES (1); INSERT INTO IrsFormData1098T (RecipientId) VALUES (1); INSERT INTO IrsFormData1099Misc (RecipientId) VALUES (1);")
            Assert.Equal(2L, db.Query(QueryBuilder.GetW298TFormByRecipient(), P("@RecipientId", 1)).Rows(0)("W298tcount"))
        End Using
    End Sub

    <Fact>
    Public Sub ResetPayer_DeletesFormsAndRecipientsOfThatPayerOnly()
        Using db As New TestDatabase()
            db.AddPayerAndRecipient()
            ' A second filer (Id 2) with recipient 2 reuses the same entities, so filer 2's rows
            ' act as a control that must survive the reset of filer 1.
            db.Execute("INSERT INTO Filer (Id, FilerEntityId) VALUES (2, 1); INSERT INTO Recipient (Id, FilerId, RecipientEntityId) VALUES (2, 2, 2);
                        INSERT INTO IrsFormDataW2 (RecipientId) VALUES (1); INSERT INTO IrsFormDataW2 (RecipientId) VALUES (2);
                        INSERT INTO IrsFormData1094B (FilerId) VALUES (1); UPDATE BusinessEntity SET CompIsSelfComp = 1;")
            Dim parameters = {P("@FilerId", 1), P("@IsDelete", "0")}
            ' All three statements receive the same parameter array. Forms are deleted first and
            ' recipients last.
            For Each statement In {QueryBuilder.DeleteAllFormsByFiler(), QueryBuilder.UpdateRecipientEntity(), QueryBuilder.DeleteRecipientsOfFiler()}
                DbUtils.ExecuteSqLiteNonQuery(db.ConnectionString, statement, parameters)
            Next
            ' Only recipient 2's W-2 remains. Scalar reads just the first row, so the Recipient
            ' check below shows that the surviving recipient is Id 2.
            Assert.Equal(1L, db.Scalar("SELECT COUNT(*) FROM IrsFormDataW2;"))
            Assert.Equal(0L, db.Scalar("SELECT COUNT(*) FROM IrsFormData1094B;"))
            Assert.Equal(2L, db.Scalar("SELECT Id FROM Recipient;"))
            ' Entity 2 started with CompIsSelfComp = 1 and is expected at 0, even though it is
            ' still the recipient entity of filer 2.
            Assert.Equal(0L, db.Scalar("SELECT CompIsSelfComp FROM BusinessEntity WHERE Id = 2;"))
        End Using
    End Sub

    <Fact>
    Public Sub Delete1094_RemovesTheTransmittalOfThePayer()
        Using db As New TestDatabase()
            ' A one-column stub view named viewForm1094CPerRecipientPerFiler is created in the
            ' same batch, ahead of the CreateTable1094C script.
            db.Execute("CREATE VIEW viewForm1094CPerRecipientPerFiler AS SELECT 1;" & QueryBuilder.CreateTable1094C())
            db.Execute("INSERT INTO IrsFormData1094B (FilerId) VALUES (1); INSERT INTO IrsFormData1094B (FilerId) VALUES (2);")
            DbUtils.ExecuteSqLiteNonQuery(db.ConnectionString, QueryBuilder.Delete1094B(), {Nothing, P("@FilerId", 1)})
            DbUtils.ExecuteSqLiteNonQuery(db.ConnectionString, QueryBuilder.Delete1094C(), {Nothing, P("@FilerId", 1)})
            ' Scalar reads only the first row, so this checks that the remaining 1094-B row
            ' belongs to filer 2.
            Assert.Equal(2L, db.Scalar("SELECT FilerId FROM IrsFormData1094B;"))
        End Using
    End Sub

    <Fact>
    Public Sub RolloverCleanup_NullsBlankFieldsAndClearsPlaceholderDescriptions()
        Using db As New TestDatabase()
            ' EntityName2 holds only spaces and Description holds '???'. These are the two inputs
            ' the cleanup statements are expected to rewrite.
            db.Execute("INSERT INTO BusinessEntity (Id, EntityName2, Description) VALUES (1, '  ', '???');")
            db.Execute(QueryBuilder.UpdateNullValueBusinessEntity())
            db.Execute(QueryBuilder.UpdateRecipientDescription())
            Dim row = db.Query("SELECT EntityName2, Description FROM BusinessEntity;").Rows(0)
            Assert.True(IsDBNull(row("EntityName2")))
            ' The whitespace-only name becomes NULL, while the placeholder description becomes an
            ' empty string rather than NULL.
            Assert.Equal("", row("Description"))
        End Using
    End Sub

    <Fact>
    Public Sub EditedDataTexts_NameTheForm()
        ' StrDataEditedNew is used as a format string whose placeholder takes the form name.
        Assert.Contains("1099-MISC", String.Format(QueryBuilder.StrDataEditedNew(), "1099-MISC"))
        Assert.False(String.IsNullOrEmpty(QueryBuilder.StrDataEditedUpdate()))
    End Sub

End Class
