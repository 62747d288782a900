' IrsForm1098Evm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class IrsForm1098Evm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm)
        End Sub

        Public Property AmtLoanInterest As String

        Public ReadOnly Property F1098TInstruction As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property IsFeeIncluded As Boolean

        Public Function IsPrinted1098E(arg1 As String) As String
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
