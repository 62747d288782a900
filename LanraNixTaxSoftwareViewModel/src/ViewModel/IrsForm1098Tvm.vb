' IrsForm1098Tvm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class IrsForm1098Tvm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm)
        End Sub

        Public Property AmtAdjustCsholarships As String

        Public Property AmtAdjustmentsYear As String

        Public Property AmtInsrefund As String

        Public Property AmtQualifiledReceived As String

        Public Property AmtScholarships As String

        Public ReadOnly Property F1098TInstruction As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property IsBegininJanuary As Boolean

        Public Function IsEfiled1098T(arg1 As String) As String
            Throw New NotImplementedException()
        End Function

        Public Property IsGraduate As Boolean

        Public Property IsHalfTime As Boolean

        Public Function IsPrinted1098T(arg1 As String) As String
            Throw New NotImplementedException()
        End Function

        Public Property IsSolicitedTin As Boolean
    End Class
End Namespace
