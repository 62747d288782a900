' IrsForm1096Vm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class IrsForm1096Vm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm)
        End Sub

        Public Property ContactEmail As String

        Public Property ContactFaxNum As String

        Public Property ContactName As String

        Public Property ContactNum As String

        Public ReadOnly Property F1096Instruction As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property Federal As String

        Public Property TotalAmout As String
    End Class
End Namespace
