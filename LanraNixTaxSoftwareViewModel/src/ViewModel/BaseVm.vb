' BaseVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public NotInheritable Class BaseVm
        Public Shared Property BRollover As Boolean

        Public Shared ReadOnly Property CalvitroFolderPath As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Shared ReadOnly Property CalvitroSpreadsheet As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Shared ReadOnly Property SoftwareTaxYear As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Shared Function SoftwareTitle() As String
            Throw New NotImplementedException()
        End Function

        Public Shared ReadOnly Property TempFolderPath As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Shared ReadOnly Property UpdateFolderPath As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Shared ReadOnly Property UserTempPath As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property
    End Class
End Namespace
