' OpenFileDialogUtil: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public NotInheritable Class OpenFileDialogUtil
        Public Shared Function OpenFileDialogBackupDb() As String
            Throw New NotImplementedException()
        End Function

        Public Shared Function OpenFileDialogExcel(arg1 As String, arg2 As String) As String
            Throw New NotImplementedException()
        End Function

        Public Shared Function SaveFileDialogExcel(targetImportText As String, targetText As String, arg3 As String, arg4 As String) As String
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
