' Gives each test its own SQLite database file, built from the schema script copied beside the
' test binaries. The constructor runs that script. Execute, Query and Scalar pass the stored
' connection string to DbUtils. Dispose releases pooled connections before deleting the file.
Imports System.Data.SQLite
Imports System.IO

''' <summary>A fresh SQLite file built from the program's schema file, deleted on Dispose.</summary>
Public NotInheritable Class TestDatabase
    Implements IDisposable

    ''' <summary>
    ''' A Guid in "N" format gives each instance a unique file name, so tests running in parallel
    ''' never share a database. The field initializer runs before the constructor body, so Path is
    ''' already set there.
    ''' </summary>
    Public ReadOnly Path As String = IO.Path.Combine(IO.Path.GetTempPath(), "lanranix_" & Guid.NewGuid().ToString("N") & ".db")
    Public ReadOnly ConnectionString As String

    Public Sub New()
        ConnectionString = "Data Source=" & Path
        ' The script is read from the output folder, so TaxSoftware_2023.sql must be copied there
        ' with the build.
        Execute(File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TaxSoftware_2023.sql")))
    End Sub

    Public Sub Execute(sql As String)
        DbUtils.ExecuteSqLiteNonQuery(ConnectionString, sql, Nothing)
    End Sub

    Public Function Query(sql As String, ParamArray parameters As SQLiteParameter()) As DataTable
        Return DbUtils.ExecuteSqLiteDataset(ConnectionString, sql, parameters).Tables(0)
    End Function

    Public Function Scalar(sql As String) As Object
        ' Returns the first column of the first row and throws when the query returns no rows.
        Return Query(sql).Rows(0)(0)
    End Function

    ''' <summary>Adds one payer (Id 1) with one US recipient (Id 1).</summary>
    Public Sub AddPayerAndRecipient()
        ' Entity 1 is the payer and entity 2 is a person with an empty EntityName1. Tests refer to
        ' these fixed Ids.
        Execute("INSERT INTO BusinessEntity (Id, EntityName1, TaxId, AddressCountryCode, Phone) VALUES (1, 'Payer Co', 'x', 'US', '555');
                 INSERT INTO BusinessEntity (Id, EntityName1, PersNameFirst, PersNameLast, TaxId, AddressCountryCode) VALUES (2, '', 'Ann', 'Lee', 'y', 'US');
                 INSERT INTO Filer (Id, FilerEntityId) VALUES (1, 1);
                 INSERT INTO Recipient (Id, FilerId, RecipientEntityId) VALUES (1, 1, 2);")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Pooled connections can keep the file open, so the pools are cleared and finalizers run
        ' before File.Delete. Otherwise the delete could fail while a handle is still held.
        SQLiteConnection.ClearAllPools()
        GC.Collect()
        GC.WaitForPendingFinalizers()
        If File.Exists(Path) Then File.Delete(Path)
    End Sub

End Class
