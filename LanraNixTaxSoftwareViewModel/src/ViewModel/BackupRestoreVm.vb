' BackupRestoreVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class BackupRestoreVm
        Public Function BackupDb(fileName As String) As String
            Throw New NotImplementedException()
        End Function

        Public ReadOnly Property BackupDbName As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property BackupFilter As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property BackupHelpTopic As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property BackupPath As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property BackupRestoreTitle As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Function BackupTitle() As Object
            Throw New NotImplementedException()
        End Function

        Public ReadOnly Property BExit As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Function IsCurrentYearBackup(dbName As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function RestoreDb(sDBFileFullSize As String) As String
            Throw New NotImplementedException()
        End Function

        Public ReadOnly Property SoftwareName As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property
    End Class
End Namespace
