' TutorialOnScreenVm: whether the on-screen tutorial shows (Preparer.hasTutorials), its header and its links.
Imports System
Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel
    Public Class TutorialOnScreenVm
        Public ReadOnly Property TutorialHeader As String = " - On-Screen Instructions"
        Public ReadOnly Property RegisterSite As Object = "https://www.vendor.example/register"
        Public ReadOnly Property SupportSite As Object = "https://www.vendor.example/support"
        Public ReadOnly Property HowToUseSoftware As String = "https://www.vendor.example/videos/how-to-use"
        Public ReadOnly Property HowToUseAca As String = "https://www.vendor.example/videos/how-to-use-aca"
        Public ReadOnly Property CreateRecipient As String = "https://www.vendor.example/videos/create-recipient"
        Public ReadOnly Property CreateEmployee As String = "https://www.vendor.example/videos/create-employee"

        Public Function CheckTutorial() As Boolean
            ' Reads the flag from the Preparer row with the lowest Id.
            Dim rows = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "SELECT hasTutorials FROM Preparer ORDER BY Id LIMIT 1;").Tables(0).Rows
            ' No row or a NULL value gives False; otherwise the stored value is converted, so 1
            ' gives True and 0 gives False.
            Return rows.Count > 0 AndAlso Not IsDBNull(rows(0)(0)) AndAlso CBool(rows(0)(0))
        End Function

        ''' <summary>"1" keeps the tutorial showing at start, "0" stops it.</summary>
        Public Sub UpdateDisplayTutorial(show As String)
            ' CInt throws on text that is not a number; the update has no WHERE, so every Preparer
            ' row is set while CheckTutorial reads only the first.
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "UPDATE Preparer SET hasTutorials = @show;", {New SQLiteParameter("@show", CInt(show))})
        End Sub
    End Class
End Namespace
