' OpenFileDialogUtil: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Windows.Forms

Namespace ViewModel
    Public NotInheritable Class OpenFileDialogUtil
        ''' <summary>The backup file the user picks to restore; empty when cancelled.</summary>
        Public Shared Function OpenFileDialogBackupDb() As String
            Using dialog As New OpenFileDialog With {.Title = "Restore Database", .Filter = "Backup File (*.bak)|*.bak|Data File (*.db)|*.db",
                                                     .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)}
                Return If(dialog.ShowDialog() = DialogResult.OK, dialog.FileName, String.Empty)
            End Using
        End Function

        Public Shared Function OpenFileDialogExcel(arg1 As String, arg2 As String) As String
            Throw New NotImplementedException()
        End Function

        Public Shared Function SaveFileDialogExcel(targetImportText As String, targetText As String, arg3 As String, arg4 As String) As String
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
