' UpgradeVersionVm: changes the stored product key to another key of the SoftwareProductKey list.
Imports System
Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel
    Public Class UpgradeVersionVm
        ''' <summary>"current key,licence" when SoftwareProductKey holds the key for that licence, else "".</summary>
        Public Function ValidateProductKey(key As String, softwareNLicense As String) As String
            If Not New RegistrationVm().ValidateProductKey(key, softwareNLicense) Then Return String.Empty
            Dim rows = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "SELECT ProductKey FROM Preparer ORDER BY Id LIMIT 1;").Tables(0).Rows
            Return $"{If(rows.Count = 0, "", rows(0)(0).ToString())},{softwareNLicense}"
        End Function

        ''' <summary>Replaces the stored key lastKnownPKform with the new one; returns "" when done.</summary>
        Public Function UpdateProductKey(newProductKey As String, pType As String, lastKnownPKform As String, emailAddress As String) As String
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString,
                "UPDATE Preparer SET ProductKey = @key, ProductName = @licence, PreparerEmail = @email,
                 PartnerWebsite = (SELECT PartnerSite FROM SoftwareProductKey WHERE CodeNumber = @key) WHERE ProductKey = @last;",
                {New SQLiteParameter("@key", newProductKey), New SQLiteParameter("@licence", pType),
                 New SQLiteParameter("@email", emailAddress), New SQLiteParameter("@last", lastKnownPKform)})
            Return String.Empty
        End Function
    End Class
End Namespace
