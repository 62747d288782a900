Imports System.Data.SQLite
Imports System.IO

''' <summary>A fresh copy of the program's database in a temp file, which Base.DataConnString points at.</summary>
Public NotInheritable Class ProgramDatabase
    Implements IDisposable

    Public ReadOnly Path As String = IO.Path.Combine(IO.Path.GetTempPath(), "lanranix_view_" & Guid.NewGuid().ToString("N") & ".db")

    Public Sub New()
        Base.DataConnString = "data source=" & Path
        Execute(File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TaxSoftware_2023.sql")))
    End Sub

    Public Sub Execute(sql As String, ParamArray parameters As SQLiteParameter())
        DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, sql, parameters)
    End Sub

    Public Function Query(sql As String, ParamArray parameters As SQLiteParameter()) As DataTable
        Return DbUtils.ExecuteSqLiteDataset(Base.DataConnString, sql, parameters).Tables(0)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        SQLiteConnection.ClearAllPools()
        GC.Collect()
        GC.WaitForPendingFinalizers()
        File.Delete(Path)
    End Sub

End Class
