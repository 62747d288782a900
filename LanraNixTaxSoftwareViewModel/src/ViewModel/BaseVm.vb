' BaseVm: the program's folders and the edition's title, read from the Setting row of the database.
Imports System
Imports System.IO
Imports LanraNix.Utilities

Namespace ViewModel
    ''' <summary>
    ''' The folder properties build their paths under the program's base directory, and SettingValue
    ''' reads the first Setting row.
    ''' </summary>
    Public NotInheritable Class BaseVm
        Public Shared Property BRollover As Boolean

        Public Shared ReadOnly Property CalvitroFolderPath As Object
            Get
                ' Directory.CreateDirectory creates the folder when it is missing and returns it
                ' otherwise, so each read leaves the folder in place; the other folder properties
                ' only build paths.
                Return Directory.CreateDirectory(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Calvitro")).FullName
            End Get
        End Property

        Public Shared ReadOnly Property CalvitroSpreadsheet As String
            Get
                ' A file-name pattern with a wildcard, for matching the spreadsheets in that
                ' folder.
                Return "Calvitro*.xlsx"
            End Get
        End Property

        Public Shared ReadOnly Property SoftwareTaxYear As String
            Get
                ' A fixed year, written to each new form row by SaveForm.
                Return "2024"
            End Get
        End Property

        Public Shared Function SoftwareTitle() As String
            Return SettingValue("SoftwareTitle").ToString()
        End Function

        ''' <summary>A column of the first Setting row, or "" when it is NULL or there is no row.</summary>
        Friend Shared Function SettingValue(column As String) As Object
            ' The column name is written into the SQL text, so it must name a Setting column.
            Dim rows = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, $"SELECT {column} FROM Setting ORDER BY Id LIMIT 1;").Tables(0).Rows
            Return If(rows.Count = 0 OrElse IsDBNull(rows(0)(0)), "", rows(0)(0))
        End Function

        Public Shared ReadOnly Property TempFolderPath As Object
            Get
                Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Temp")
            End Get
        End Property

        Public Shared ReadOnly Property UpdateFolderPath As String
            Get
                Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Updates")
            End Get
        End Property

        Public Shared ReadOnly Property UserTempPath As String
            Get
                Return Path.GetTempPath()
            End Get
        End Property
    End Class
End Namespace
