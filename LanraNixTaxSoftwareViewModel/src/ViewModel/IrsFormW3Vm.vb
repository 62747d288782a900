' IrsFormW3Vm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Data

Namespace ViewModel
    Public Class IrsFormW3Vm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm)
        End Sub

        Public Property AllocatedTips As String

        Public Property ContactPerson As String

        Public Property ControlNo As String

        Public Property DeferredCompensation As String

        Public Property DependentCareBenefits As String

        Public ReadOnly Property DtTaxStates As DataTable
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property Email As String

        Public Property Establishment As String

        Public Property FaxNum As String

        Public Property FedTax As String

        Public ReadOnly Property Fw2Instruction As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property Id As String

        Public Property IncomeBySickPay As String

        Public Property IsThirdPartySickPay As Boolean

        Public Property KindOfEmployer As String

        Public Property KindOfPayer As String

        Public Property LocalIncome As String

        Public Property LocalWages As String

        Public Property MedicareTax As String

        Public Property MedicareWagesTips As String

        Public Property NonqualifiedPlans As String

        Public Property OfficeOnly As String

        Public Property OtherEin As String

        Public Property PhoneNum As String

        Public Sub RetrieveTaxStates(compID As Integer, notCalvitroFiling As Integer)
            Throw New NotImplementedException()
        End Sub

        Public Property SsTax As String

        Public Property SsTips As String

        Public Property SsWages As String

        Public Property StateCode As String

        Public Property StateIncome As String

        Public Property StateWages As String

        Public Property TotalW2 As String

        Public Property Wages As String
    End Class
End Namespace
