' IrsForm1099DivVm: the form's boxes, kept in its IrsFormData table by BaseIrsFormVm.
Imports System

Namespace ViewModel
    ''' <summary>
    ''' Binds the 1099-DIV boxes to IrsFormData1099Div. Most amounts are listed as Name:AmtName, for
    ''' example TotalDividends:AmtTotalDividends and Ordinary897:AmtSec897Ordinary. The two flags
    ''' map to IsFATCA and IsSecondTaxIdNoted.
    ''' </summary>
    Public Class IrsForm1099DivVm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm, "IrsFormData1099Div",
                       "IsVoid, IsCorrected, AccountNumber, TotalDividends:AmtTotalDividends, QualifiedDividends:AmtQualifiedDividends, TotalCapital:AmtTotalCapital, Sec1250Gain:AmtSec1250Gain, Sec1202Gain:AmtSec1202Gain, Collectibles:AmtCollectibles, Ordinary897:AmtSec897Ordinary, Capital897:AmtSec897Capital, ForeignTax:AmtForeignTax, NonDividend:AmtNonDividend, FederalTax:AmtFederalTax, Section199A:AmtSection199A, Expenses:AmtExpenses, CountryPossession, CashLiquidation:AmtCashLiquidation, NonCashLiquidation:AmtNonCashLiquidation, ExemptInterest:AmtExemptInterest, BondInterest:AmtBondInterest, State1, State2, StateIdNo1:StateIDNo1, StateIdNo2:StateIDNo2, StateTaxWithheld1, StateTaxWithheld2, IsFatcaFilingRequirement:IsFATCA, IsSecondTaxIdNotice:IsSecondTaxIdNoted")
        End Sub

        Public Property BondInterest As String

        Public Property Capital897 As String

        Public Property CashLiquidation As String

        Public Property Collectibles As String

        ''' <summary>
        ''' Free text that, unlike the amounts, keeps its own name in the list.
        ''' </summary>
        Public Property CountryPossession As String

        Public Property ExemptInterest As String

        Public Property Expenses As String

        Public ReadOnly Property F1099DivInstruction As String
            Get
                Return "i1099div.pdf"
            End Get
        End Property

        Public Property FederalTax As String

        Public Property ForeignTax As String

        ''' <summary>
        ''' IsEfiled1099Div reads IsCalviTro and IsPrinted1099Div reads IsPrinted, each through
        ''' FormFlag.
        ''' </summary>
        Public Function IsEfiled1099Div(formType As String) As String
            Return FormFlag("IsCalviTro")
        End Function

        Public Property IsFatcaFilingRequirement As Boolean

        Public Function IsPrinted1099Div(formType As String) As String
            Return FormFlag("IsPrinted")
        End Function

        Public Property IsSecondTaxIdNotice As Boolean

        Public Property NonCashLiquidation As String

        Public Property NonDividend As String

        Public Property Ordinary897 As String

        Public Property QualifiedDividends As String

        Public Property Sec1202Gain As String

        Public Property Sec1250Gain As String

        ''' <summary>
        ''' IrsForm1099BVm and IrsForm1099IntVm return this same text from a read-only property, but
        ''' here it is a method.
        ''' </summary>
        Public Function SecondStateDataMessage() As Object
            Return "The second state line is for a payment reported to a second state. Enter it only if this payment is also reported to that state."
        End Function

        Public Property Section199A As String

        ''' <summary>
        ''' State1 and State2 go with StateIdNo1 and StateIdNo2, which are listed as StateIDNo1 and
        ''' StateIDNo2, and with the StateTaxWithheld entries for the two state lines.
        ''' </summary>
        Public Property State1 As String

        Public Property State2 As String

        Public Property StateIdNo1 As String

        Public Property StateIdNo2 As String

        Public Property TotalCapital As String

        Public Property TotalDividends As String
    End Class
End Namespace
