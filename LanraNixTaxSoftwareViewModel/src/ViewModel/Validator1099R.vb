' Validator1099R: the rules a form must pass before it is saved.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    Public Class Validator1099R
        Public Function Valid(vm As IrsForm1099Rvm) As Dictionary(Of String, String)
            Dim r As New Validator1099Rules(vm)
            ' Runs first, so a blank gross distribution or code puts an error in place, which then
            ' suppresses the Amounts message.
            r.Required("AmtGrossDistribution", "DistributionCode")
            r.Dates("PaymentDate")
            ' The local amounts are checked as numbers only, because no state line covers them.
            r.Amounts("AmtGrossDistribution", "AmtTaxable", "AmtCapitalGain", "AmtFederalTax", "AmtInsurance", "AmtSecurities", "AmtOther", "AmtToIrr", "AmtTotalContribution", "StateTaxWithheld1", "StateTaxWithheld2", "StateDistribution1", "StateDistribution2", "LocalTaxWithheld1", "LocalTaxWithheld2", "LocalDistribution1", "LocalDistribution2")
            ' State distribution alone also makes State1 required.
            r.StateLine("State1", "StateTaxWithheld1", "StateDistribution1")
            r.StateLine("State2", "StateTaxWithheld2", "StateDistribution2")
            Return r.Errors
        End Function
    End Class
End Namespace
