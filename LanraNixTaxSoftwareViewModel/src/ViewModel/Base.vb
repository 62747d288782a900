' Base: the connection string of the program's SQLite database.
Imports System

Namespace ViewModel
    Public NotInheritable Class Base
        Public Shared Property DataConnString As String
    End Class
End Namespace
