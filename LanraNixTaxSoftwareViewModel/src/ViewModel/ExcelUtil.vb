' ExcelUtil: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public NotInheritable Class ExcelUtil
        Public Shared Function ArrangeCode13Of5498(specialCode As String) As String
            Throw New NotImplementedException()
        End Function

        Public Shared Function ArrangeCode14Of5498(specialCode As String) As String
            Throw New NotImplementedException()
        End Function

        Public Shared Function BlankTinInput(value As String) As String
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
