' IrsForm1099CVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class IrsForm1099CVm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm)
        End Sub

        Public Property AmtDebt As String

        Public Property AmtFairMarket As String

        Public Property AmtInterest As String

        Public Property Description1 As String

        Public Property Description2 As String

        Public Property EventCode As String

        Public Property EventDate As String

        Public ReadOnly Property F1099CInstruction As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Function IsEfiled1099C(arg1 As String) As String
            Throw New NotImplementedException()
        End Function

        Public Property IsLiable As Boolean

        Public Function IsPrinted1099C(arg1 As String) As String
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
