' UpdateCalvitroAccount: records the e-file account in the preparer row.
Imports System
Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel
    Public Class UpdateCalvitroAccount
        Public Sub CreateNewCalvitroAccount(eSend As String, currCalvitroSite As String, isUsed As Boolean, errorLink As String, isAccountCreated As Boolean)
            ' The statement has no WHERE, so every Preparer row gets the same e-mail, site, used
            ' flag, error link and account-created flag.
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString,
                "UPDATE Preparer SET PreparerEmail = @email, PartnerWebsite = @site, IsUsed = @used, ErrorLink = @link, IsAccountCreated = @created;",
                {New SQLiteParameter("@email", eSend), New SQLiteParameter("@site", currCalvitroSite), New SQLiteParameter("@used", isUsed),
                 New SQLiteParameter("@link", errorLink), New SQLiteParameter("@created", isAccountCreated)})
        End Sub
    End Class
End Namespace
