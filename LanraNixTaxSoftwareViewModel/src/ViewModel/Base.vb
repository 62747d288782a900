' Base: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public NotInheritable Class Base
        Public Shared ReadOnly Property DataConnString As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property
    End Class
End Namespace
