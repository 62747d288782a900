' IrsForm1094Bvm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class IrsForm1094Bvm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm)
        End Sub

        Public Property ContactTitle As String

        Public ReadOnly Property F1095BInstruction As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Sub RetrieveTotalFormCount(filer As Integer)
            Throw New NotImplementedException()
        End Sub

        Public Property StrMsg As String

        Public Property TotalFormCount As String
    End Class
End Namespace
