' UpdateCalvitroAccount: records the e-file account in the preparer row.
Imports System
Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel
    Public Class UpdateCalvitroAccount
        Public Sub CreateNewCalvitroAccount(eSend As String, currCalvitroSite As String, arg3 As Boolean, arg4 As String, arg5 As Boolean)
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString,
                "UPDATE Preparer SET PreparerEmail = @email, PartnerWebsite = @site, IsUsed = @used, ErrorLink = @link, IsAccountCreated = @created;",
                {New SQLiteParameter("@email", eSend), New SQLiteParameter("@site", currCalvitroSite), New SQLiteParameter("@used", arg3),
                 New SQLiteParameter("@link", arg4), New SQLiteParameter("@created", arg5)})
        End Sub
    End Class
End Namespace
