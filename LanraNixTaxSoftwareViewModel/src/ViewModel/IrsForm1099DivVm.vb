' IrsForm1099DivVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class IrsForm1099DivVm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm)
        End Sub

        Public Property BondInterest As String

        Public Property Capital897 As String

        Public Property CashLiquidation As String

        Public Property Collectibles As String

        Public Property CountryPossession As String

        Public Property ExemptInterest As String

        Public Property Expenses As String

        Public ReadOnly Property F1099DivInstruction As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property FederalTax As String

        Public Property ForeignTax As String

        Public Function IsEfiled1099Div(arg1 As String) As String
            Throw New NotImplementedException()
        End Function

        Public Property IsFatcaFilingRequirement As Boolean

        Public Function IsPrinted1099Div(arg1 As String) As String
            Throw New NotImplementedException()
        End Function

        Public Property IsSecondTaxIdNotice As Boolean

        Public Property NonCashLiquidation As String

        Public Property NonDividend As String

        Public Property Ordinary897 As String

        Public Property QualifiedDividends As String

        Public Property Sec1202Gain As String

        Public Property Sec1250Gain As String

        Public Function SecondStateDataMessage() As Object
            Throw New NotImplementedException()
        End Function

        Public Property Section199A As String

        Public Property State1 As String

        Public Property State2 As String

        Public Property StateIdNo1 As String

        Public Property StateIdNo2 As String

        Public Property TotalCapital As String

        Public Property TotalDividends As String
    End Class
End Namespace
