' IrsForm1098Tvm: the 1098-T form over IrsFormData1098T.
Imports System

Namespace ViewModel
    ''' <summary>
    ''' Binds the 1098-T boxes to IrsFormData1098T. List entries written A:B pair a property here
    ''' with a differently named counterpart, for example AmtQualifiledReceived with AmtTuition and
    ''' IsBegininJanuary with IsAcademicPeriod.
    ''' </summary>
    Public Class IrsForm1098Tvm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm, "IrsFormData1098T",
                       "IsVoid, IsCorrected, AccountNumber, AmtQualifiledReceived:AmtTuition, AmtAdjustmentsYear:AmtAdjustments, AmtScholarships:AmtGrants, AmtInsrefund:AmtRefund, AmtAdjustCsholarships:AmtAdjustPriorYear, IsGraduate, IsBegininJanuary:IsAcademicPeriod, IsHalfTime, IsSolicitedTin:IsSolicitedTIN")
        End Sub

        Public Property AmtAdjustCsholarships As String

        Public Property AmtAdjustmentsYear As String

        Public Property AmtInsrefund As String

        Public Property AmtQualifiledReceived As String

        Public Property AmtScholarships As String

        ''' <summary>
        ''' Returns the same instructions file as IrsForm1098Evm, which exposes it as Object under
        ''' the same property name.
        ''' </summary>
        Public ReadOnly Property F1098TInstruction As String
            Get
                Return "i1098e and 1098t.pdf"
            End Get
        End Property

        Public Property IsBegininJanuary As Boolean

        ''' <summary>
        ''' Reads the IsCalviTro flag through FormFlag, while the print check below reads IsPrinted.
        ''' </summary>
        Public Function IsEfiled1098T(formType As String) As String
            Return FormFlag("IsCalviTro")
        End Function

        Public Property IsGraduate As Boolean

        Public Property IsHalfTime As Boolean

        Public Function IsPrinted1098T(formType As String) As String
            Return FormFlag("IsPrinted")
        End Function

        Public Property IsSolicitedTin As Boolean
    End Class
End Namespace
