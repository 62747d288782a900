' OpenFileDialogUtil: the file dialogs of the backup restore and the Excel import and template.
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

        ''' <summary>The workbook the user picks to import; empty when cancelled.</summary>
        Public Shared Function OpenFileDialogExcel(arg1 As String, arg2 As String) As String
            Using dialog As New OpenFileDialog With {.Title = "Import Excel Data", .Filter = ExcelFilter,
                                                     .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)}
                Return If(dialog.ShowDialog() = DialogResult.OK, dialog.FileName, String.Empty)
            End Using
        End Function

        ''' <summary>Saves the import template of the form named targetImportText where the user chooses; its path, or empty when cancelled.</summary>
        Public Shared Function SaveFileDialogExcel(targetImportText As String, targetText As String, arg3 As String, arg4 As String) As String
            Using dialog As New SaveFileDialog With {.Title = "Recipient Data Template", .Filter = ExcelFilter,
                                                     .FileName = String.Join(" ", {targetText, targetImportText, "Template.xlsx"}).Trim(),
                                                     .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)}
                If dialog.ShowDialog() <> DialogResult.OK Then Return String.Empty
                BaseExcelImport.CreateTemplate(targetImportText, dialog.FileName)
                Return dialog.FileName
            End Using
        End Function

        Private Const ExcelFilter As String = "Excel Workbook (*.xlsx)|*.xlsx"
    End Class
End Namespace
