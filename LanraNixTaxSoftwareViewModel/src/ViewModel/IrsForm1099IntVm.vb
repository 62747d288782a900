' IrsForm1099IntVm: the form's boxes, kept in its IrsFormData table by BaseIrsFormVm.
Imports System

Namespace ViewModel
    ''' <summary>
    ''' Binds the 1099-INT boxes to IrsFormData1099Int. Unlike most forms, its amounts carry no Amt
    ''' prefix. Only PayerRtn, UsSavingsAndTreas, TaxExemptAndCusipNo, StateIdNo1, StateIdNo2 and
    ''' the two flags are listed under other spellings.
    ''' </summary>
    Public Class IrsForm1099IntVm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm, "IrsFormData1099Int",
                       "IsVoid, IsCorrected, IsStateFiling1, IsStateFiling2, AccountNumber, PayerRtn:PayerRTN, InterestIncome, EarlyWithdrawal, UsSavingsAndTreas:USSavingsAndTreas, FederalIncome, Investment, ForeignTax, ForeignOrUSpossession, TaxExempt, SpecifiedPrivate, MarketDiscount, BondPremium, BondPremiumOnTreasury, BondPremiumOnTaxExempt, TaxExemptAndCusipNo:TaxExemptAndCUSIPNo, State1, State2, StateIdNo1:StateIDNo1, StateIdNo2:StateIDNo2, StateTaxWithheld1, StateTaxWithheld2, IsFatcaFilingRequirement:IsFATCA, IsSecondTaxIdNotice:IsSecondTaxIdNoted")
        End Sub

        Public Property BondPremium As String

        Public Property BondPremiumOnTaxExempt As String

        Public Property BondPremiumOnTreasury As String

        Public Property EarlyWithdrawal As String

        Public ReadOnly Property F1099IntInstruction As Object
            Get
                Return "i1099int.pdf"
            End Get
        End Property

        Public Property FederalIncome As String

        Public Property ForeignOrUSpossession As String

        Public Property ForeignTax As String

        Public Property InterestIncome As String

        Public Property Investment As String

        ''' <summary>
        ''' Reads the IsCalviTro flag through FormFlag, and IsPrinted1099Int below reads IsPrinted
        ''' the same way.
        ''' </summary>
        Public Function IsEfiled1099Int(formType As String) As String
            Return FormFlag("IsCalviTro")
        End Function

        Public Property IsFatcaFilingRequirement As Boolean

        Public Function IsPrinted1099Int(formType As String) As String
            Return FormFlag("IsPrinted")
        End Function

        Public Property IsSecondTaxIdNotice As Boolean

        Public Property IsStateFiling1 As Boolean

        Public Property IsStateFiling2 As Boolean

        Public Property MarketDiscount As String

        Public Property PayerRtn As String

        ''' <summary>
        ''' Same text as on the 1099-B and 1099-DIV forms; here it is a read-only property, whereas
        ''' IrsForm1099DivVm has a method.
        ''' </summary>
        Public ReadOnly Property SecondStateDataMessage As Object
            Get
                Return "The second state line is for a payment reported to a second state. Enter it only if this payment is also reported to that state."
            End Get
        End Property

        Public Property SpecifiedPrivate As String

        Public Property State1 As String

        Public Property State2 As String

        Public Property StateIdNo1 As String

        Public Property StateIdNo2 As String

        Public Property TaxExempt As String

        Public Property TaxExemptAndCusipNo As String

        Public Property UsSavingsAndTreas As String
    End Class
End Namespace
