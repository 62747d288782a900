' BackupRestoreVm: copies the program's database to a backup file and back (SQLite online backup);
' only a backup stamped with this year's TitleVersion is restored.
Imports System
Imports System.Data.SQLite
Imports LanraNix.Utilities

Namespace ViewModel
    ''' <summary>
    ''' Both directions go through CopyDatabase; restore checks the year stamp first, and backup
    ''' does not.
    ''' </summary>
    Public Class BackupRestoreVm
        ''' <summary>Set while the program is closing after the user chose to back up first.</summary>
        Friend Shared Property ExitRequested As Boolean

        Public Function BackupDb(fileName As String) As String
            ' The target is opened without FailIfMissing, so a new backup file is created; an
            ' existing file has its contents replaced.
            CopyDatabase(Base.DataConnString, FileConnString(fileName))
            Return "Database has been backed up to " & fileName & "."
        End Function

        Public ReadOnly Property BackupDbName As Object
            Get
                Return " Database"
            End Get
        End Property

        Public ReadOnly Property BackupFilter As String
            Get
                Return "Backup File (*.bak)|*.bak"
            End Get
        End Property

        Public ReadOnly Property BackupHelpTopic As Object
            Get
                Return "BackupRestore.htm"
            End Get
        End Property

        Public ReadOnly Property BackupPath As String
            Get
                Return Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
            End Get
        End Property

        Public ReadOnly Property BackupRestoreTitle As Object
            Get
                Return "Backup/Restore "
            End Get
        End Property

        Public Function BackupTitle() As Object
            Return BaseVm.SoftwareTitle()
        End Function

        ''' <summary>
        ''' Reads the shared flag, so every instance sees the same value.
        ''' </summary>
        Public ReadOnly Property BExit As Boolean
            Get
                Return ExitRequested
            End Get
        End Property

        Public Function IsCurrentYearBackup(dbName As String) As Boolean
            Dim year = TitleYear(FileConnString(dbName, True))
            ' AndAlso stops at a backup without a stamp, so the live database is queried only when
            ' there is a year to compare.
            Return year IsNot Nothing AndAlso year = TitleYear(Base.DataConnString)
        End Function

        Public Function RestoreDb(sDBFileFullSize As String) As String
            ' A refused file returns empty text, so the caller gets no success text and the live
            ' database is untouched.
            If Not IsCurrentYearBackup(sDBFileFullSize) Then
                MsgBox("This file is not a backup of this year's database and cannot be restored." & vbCrLf &
                       "Use Import Prior Year Data under Utilities to bring in prior-year data.", MsgBoxStyle.Exclamation, "Restore Database")
                Return String.Empty
            End If
            ' The backup's pages overwrite the whole main database of the running program.
            CopyDatabase(FileConnString(sDBFileFullSize, True), Base.DataConnString)
            Return "Database has been restored from " & sDBFileFullSize & "."
        End Function

        Public ReadOnly Property SoftwareName As String
            Get
                Return BaseVm.SoftwareTitle()
            End Get
        End Property

        Private Shared Function FileConnString(fileName As String, Optional existing As Boolean = False) As String
            ' When existing is True, the file is opened read-only and opening fails if it is
            ' absent, which suits reading a backup; False lets SQLite create the file.
            Return New SQLiteConnectionStringBuilder With {.DataSource = fileName, .FailIfMissing = existing, .ReadOnly = existing}.ConnectionString
        End Function

        ''' <summary>The year part of Setting.TitleVersion ("24" of "24.1.0.0"); Nothing for a file without the stamp or not SQLite.</summary>
        Private Shared Function TitleYear(connString As String) As String
            Try
                ' A stamp without a dot yields the whole text as the year.
                Return DbUtils.ExecuteSqLiteDataset(connString, "SELECT TitleVersion FROM Setting ORDER BY Id LIMIT 1;").Tables(0).Rows(0)(0).ToString().Split("."c)(0)
            Catch ex As SQLiteException
                Return Nothing
            End Try
        End Function

        Private Shared Sub CopyDatabase(sourceConnString As String, targetConnString As String)
            Using source As New SQLiteConnection(sourceConnString), target As New SQLiteConnection(targetConnString)
                source.Open()
                target.Open()
                ' A page count of -1 copies all pages in one step, with no progress callback.
                source.BackupDatabase(target, "main", "main", -1, Nothing, 0)
            End Using
        End Sub
    End Class
End Namespace
