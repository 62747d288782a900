' PopupMessageVm: the Preparer flags that keep showing the test-print and correction notices.
Imports System
Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel
    ''' <summary>
    ''' Reads and writes the two notice flags kept on the Preparer table. The Check methods ask
    ''' IsFlagOn about the Preparer row with the lowest Id. The Update methods convert their string
    ''' with CInt and write it to every Preparer row, because their UPDATE has no WHERE clause.
    ''' </summary>
    Public Class PopupMessageVm
        Public Function CheckCorrection() As Boolean
            Return IsFlagOn("isCorrectMessage")
        End Function

        Public Function CheckTestPrint() As Boolean
            Return IsFlagOn("IsTestPrint")
        End Function

        Public Sub UpdateCorrectMsg(isShowCorrection As String)
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "UPDATE Preparer SET isCorrectMessage = @Flag;", {New SQLiteParameter("@Flag", CInt(isShowCorrection))})
        End Sub

        Public Sub UpdateTestPrintMsg(isShowTestPrint As String)
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "UPDATE Preparer SET IsTestPrint = @Flag;", {New SQLiteParameter("@Flag", CInt(isShowTestPrint))})
        End Sub

        ''' <summary>A notice shows unless the first Preparer row has switched it off.</summary>
        Private Shared Function IsFlagOn(column As String) As Boolean
            Dim preparer = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "SELECT " & column & " FROM Preparer ORDER BY Id LIMIT 1;").Tables(0)
            ' The notice stays on when there is no row, or when the stored text is anything but
            ' exactly "False"; a DBNull reads as "" and so also keeps it on.
            Return preparer.Rows.Count = 0 OrElse preparer.Rows(0)(0).ToString() <> "False"
        End Function
    End Class
End Namespace
