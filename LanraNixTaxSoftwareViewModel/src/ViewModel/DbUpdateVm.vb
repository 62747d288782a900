' DbUpdateVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class DbUpdateVm
        Public ReadOnly Property UpdateTask As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Class ValueEventArgs
            Inherits EventArgs
        End Class
    End Class
End Namespace
