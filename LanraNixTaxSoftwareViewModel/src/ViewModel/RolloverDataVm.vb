' RolloverDataVm: where the prior-year database is and whether its import was offered (Setting row).
Imports System
Imports System.Data
Imports System.Data.SQLite
Imports System.IO
Imports System.Text.RegularExpressions
Imports LanraNix.Utilities

Namespace ViewModel
    Public Class RolloverDataVm
        Inherits BaseFormPopupVm

        Public Function CheckIsRegistration() As String
            ' Reads the first Preparer row by Id. No row, or any value other than "True", gives
            ' "False".
            Dim preparer = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "SELECT IsRegistered FROM Preparer ORDER BY Id LIMIT 1;").Tables(0)
            Return If(preparer.Rows.Count > 0 AndAlso preparer.Rows(0)(0).ToString() = "True", "True", "False")
        End Function

        Public Function CheckLastYearDataImport() As String
            ' Any non-empty Status means the import was already answered, so only an unset Status
            ' can lead to a path.
            If Not String.IsNullOrEmpty(SettingRow()("Status").ToString()) Then Return "NoAction"
            Dim found = DisplayPriorYearLocation()
            Return If(found = "Not Found", "NoAction", found)
        End Function

        Public Function DisplayPriorYearLocation() As String
            Dim directory = SettingRow()("PriorVersion_DirectoryName").ToString()
            ' An empty directory yields "Not Found".
            If directory = String.Empty Then Return "Not Found"
            ' Combines the stored directory with the current database's file name. For a database
            ' file "data.db" and a stored folder "Old", the result is "Old" plus separator plus
            ' "data.db", returned only if that file exists.
            Dim file = Path.Combine(directory, PriorDb)
            Return If(IO.File.Exists(file), file, "Not Found")
        End Function

        Public Function GetPriorYearVersion() As Object
            ' Only four digits at the start of the title are lowered by one, e.g. a title starting
            ' "N ..." becomes "N-1 ...". A title without them comes back unchanged.
            Return Regex.Replace(BaseVm.SoftwareTitle(), "^\d{4}", Function(m) (CInt(m.Value) - 1).ToString())
        End Function

        Public ReadOnly Property LocalDirectory As String
            Get
                Dim directory = SettingRow()("PriorVersion_DirectoryName").ToString()
                ' Falls back to the folder of the current database file when no prior directory is
                ' stored.
                Return If(directory <> String.Empty, directory, Path.GetDirectoryName(Path.GetFullPath(CurrentDbFile)))
            End Get
        End Property

        Public Function PayerTableExist() As Boolean
            Return DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "SELECT 1 FROM Filer LIMIT 1;").Tables(0).Rows.Count > 0
        End Function

        Public ReadOnly Property PriorDb As Object
            Get
                Return Path.GetFileName(CurrentDbFile)
            End Get
        End Property

        Public Sub UpdatePriorYearImportWhenExit(path As String, status As String)
            ' An empty path keeps the stored directory. Otherwise the folder of the given file is
            ' kept. Every Setting row is updated.
            Dim directory = If(path = String.Empty, SettingRow()("PriorVersion_DirectoryName").ToString(), IO.Path.GetDirectoryName(path))
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "UPDATE Setting SET PriorVersion_DirectoryName = @Directory, Status = @Status;",
                                          {New SQLiteParameter("@Directory", directory), New SQLiteParameter("@Status", status)})
        End Sub

        Private Shared ReadOnly Property CurrentDbFile As String
            Get
                ' Takes Data Source from the connection string and turns backslashes into the
                ' platform's separator before Path calls use it.
                Return New SQLiteConnectionStringBuilder(Base.DataConnString).DataSource.Replace("\"c, Path.DirectorySeparatorChar)
            End Get
        End Property

        Private Shared Function SettingRow() As DataRow
            ' Rows(0) requires at least one Setting row. The lowest Id is used.
            Return DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "SELECT PriorVersion_DirectoryName, Status FROM Setting ORDER BY Id LIMIT 1;").Tables(0).Rows(0)
        End Function
    End Class
End Namespace
