' IrsForm1098Evm: the 1098-E form over IrsFormData1098E.
Imports System

Namespace ViewModel
    ''' <summary>
    ''' Binds the 1098-E boxes to IrsFormData1098E. The second constructor argument lists the
    ''' properties it covers; IsVoid, IsCorrected and AccountNumber are inherited members.
    ''' </summary>
    Public Class IrsForm1098Evm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm, "IrsFormData1098E",
                       "IsVoid, IsCorrected, AccountNumber, AmtLoanInterest, IsFeeIncluded")
        End Sub

        Public Property AmtLoanInterest As String

        Public ReadOnly Property F1098TInstruction As Object
            Get
                Return "i1098e and 1098t.pdf"
            End Get
        End Property

        Public Property IsFeeIncluded As Boolean

        ''' <summary>
        ''' Hands back what FormFlag gives for the IsPrinted flag, as a String.
        ''' </summary>
        Public Function IsPrinted1098E(formType As String) As String
            Return FormFlag("IsPrinted")
        End Function
    End Class
End Namespace
