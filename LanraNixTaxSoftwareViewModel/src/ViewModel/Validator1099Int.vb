' Validator1099Int: the rules a form must pass before it is saved.
Imports System

Namespace ViewModel
    Public Class Validator1099Int
        ''' <summary>
        ''' Returns the shared Errors dictionary typed as Object.
        ''' </summary>
        Public Function Valid(vm As IrsForm1099IntVm) As Object
            Dim r As New Validator1099Rules(vm)
            ' The two state withholding boxes count toward the one-amount rule like the federal
            ' boxes.
            r.Amounts("InterestIncome", "EarlyWithdrawal", "UsSavingsAndTreas", "FederalIncome", "Investment", "ForeignTax", "TaxExempt", "SpecifiedPrivate", "MarketDiscount", "BondPremium", "BondPremiumOnTreasury", "BondPremiumOnTaxExempt", "StateTaxWithheld1", "StateTaxWithheld2")
            r.StateLine("State1", "StateTaxWithheld1")
            r.StateLine("State2", "StateTaxWithheld2")
            Return r.Errors
        End Function
    End Class
End Namespace
