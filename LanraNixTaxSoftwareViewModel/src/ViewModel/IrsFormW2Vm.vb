' IrsFormW2Vm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class IrsFormW2Vm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm)
        End Sub

        Public Property AllocatedTips As String

        Public Property AmtA As String

        Public Property AmtB As String

        Public Property AmtC As String

        Public Property AmtD As String

        Public Property CodeA As String

        Public Property CodeB As String

        Public Property CodeC As String

        Public Property CodeD As String

        Public Property ControlNo As String

        Public Property DependentCareBenefits As String

        Public Property FedTax As String

        Public ReadOnly Property Fw2Instruction As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Function IsEfiledW2(arg1 As String) As String
            Throw New NotImplementedException()
        End Function

        Public Function IsPrintedW2(arg1 As String) As String
            Throw New NotImplementedException()
        End Function

        Public Property IsRetirementPlan As Boolean

        Public Property IsStateFiling1 As Boolean

        Public Property IsStateFiling2 As Boolean

        Public Property IsStatutoryEmployee As Boolean

        Public Property IsThirdPartySickPay As Boolean

        Public Property LocalIncome1 As String

        Public Property LocalIncome2 As String

        Public Property LocalityName1 As String

        Public Property LocalityName2 As String

        Public Property LocalWages1 As String

        Public Property LocalWages2 As String

        Public Property MedicareTax As String

        Public ReadOnly Property MedicareTaxPercent As Decimal
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property MedicareWagesTips As String

        Public Property NonqualifiedPlans As String

        Public Property OtherAmtLine1 As String

        Public Property OtherAmtLine2 As String

        Public Property OtherAmtLine3 As String

        Public Property OtherLine1 As String

        Public Property OtherLine2 As String

        Public Property OtherLine3 As String

        Public ReadOnly Property SocialTax As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property SocialTaxAmount As Double
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property SocialTaxPercent As Decimal
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property SocialWages As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property SocialWagesAmount As Double
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property SsTax As String

        Public Property SsTips As String

        Public Property SsWages As String

        Public Property StateCode1 As String

        Public Property StateCode2 As String

        Public Property StateId1 As String

        Public Property StateId2 As String

        Public Property StateIncome1 As String

        Public Property StateIncome2 As String

        Public Property StateWages1 As String

        Public Property StateWages2 As String

        Public Property VerificationCode As String

        Public Property Wages As String
    End Class
End Namespace
