Imports System.Data.SQLite

''' <summary>
''' Runs SQL text against the SQLite file named by the connection string. Parameter arrays may
''' hold empty slots (Nothing), which are skipped.
''' </summary>
Public Module DbUtils

    Public Function ExecuteSqLiteDataset(connectionString As String, sql As String, Optional parameters As SQLiteParameter() = Nothing) As DataSet
        Using connection As New SQLiteConnection(connectionString), command = CreateCommand(connection, sql, parameters), adapter As New SQLiteDataAdapter(command)
            Dim result As New DataSet()
            adapter.Fill(result)
            Return result
        End Using
    End Function

    Public Sub ExecuteSqLiteNonQuery(connectionString As String, sql As String, parameters As SQLiteParameter())
        Using connection As New SQLiteConnection(connectionString), command = CreateCommand(connection, sql, parameters)
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    Private Function CreateCommand(connection As SQLiteConnection, sql As String, parameters As SQLiteParameter()) As SQLiteCommand
        Dim command As New SQLiteCommand(sql, connection)
        If parameters IsNot Nothing Then
            For Each parameter In parameters.Where(Function(p) p IsNot Nothing)
                command.Parameters.Add(parameter)
            Next
        End If
        Return command
    End Function

End Module
