' RegistrationVm: the product-key page; keys are checked against the SoftwareProductKey list and kept in Preparer.
Imports System
Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel
    Public Class RegistrationVm
        Public ReadOnly Property EmailAndKey As String = "Your product key and e-mail address have been applied."
        Public ReadOnly Property ProdKeyOnly As String = "Your product key has been applied."

        ''' <summary>True when a valid key for this edition is already stored.</summary>
        Public Function CheckProductKey() As Boolean
            Return MdiHostVm.HasValidKey()
        End Function

        Public Function SoftwareName() As String
            Return BaseVm.SoftwareTitle()
        End Function

        ''' <summary>
        ''' True only when one SoftwareProductKey row matches both the exact key and the title.
        ''' </summary>
        Public Function ValidateProductKey(key As String, softwareNLicense As String) As Boolean
            Return DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "SELECT 1 FROM SoftwareProductKey WHERE CodeNumber = @key AND SoftwareTitle = @licence;",
                {New SQLiteParameter("@key", key), New SQLiteParameter("@licence", softwareNLicense)}).Tables(0).Rows.Count > 0
        End Function

        Public Function GetPartnerSite(key As String) As String
            Dim rows = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "SELECT PartnerSite FROM SoftwareProductKey WHERE CodeNumber = @key;",
                {New SQLiteParameter("@key", key)}).Tables(0).Rows
            ' Gives an empty string when the key is unknown, and the first match when there are
            ' several.
            Return If(rows.Count = 0, "", rows(0)(0).ToString())
        End Function

        Public Sub UpdateProductKey(productKey As String, softwareName As String, softwareNLicense As String, partnerSite As String, eHistory As String)
            ' With no WHERE clause, every Preparer row gets the key, the names, the site and
            ' eHistory as PreparerEmail.
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString,
                "UPDATE Preparer SET ProductKey = @key, SoftwareTitle = @name, ProductName = @licence, PartnerWebsite = @site, PreparerEmail = @email;",
                {New SQLiteParameter("@key", productKey), New SQLiteParameter("@name", softwareName), New SQLiteParameter("@licence", softwareNLicense),
                 New SQLiteParameter("@site", partnerSite), New SQLiteParameter("@email", eHistory)})
        End Sub

        Public Sub HasRegistered()
            ' Marks every Preparer row. RolloverDataVm.CheckIsRegistration reads IsRegistered back
            ' from the first row by Id.
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "UPDATE Preparer SET IsRegistered = 1;", Nothing)
        End Sub
    End Class
End Namespace
