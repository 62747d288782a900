' Validator1099G: the rules a form must pass before it is saved.
Imports System

Namespace ViewModel
    Public Class Validator1099G
        Public Function Valid(vm As IrsForm1099GVm) As Object
            Dim r As New Validator1099Rules(vm)
            r.Amounts("AmtUnemployment", "AmtStateRefunds", "AmtFederalTax", "AmtRtaa", "AmtGrants", "AmtAgriculture", "AmtMarketGain", "StateTaxWithheld1", "StateTaxWithheld2")
            r.StateLine("State1", "StateTaxWithheld1")
            r.StateLine("State2", "StateTaxWithheld2")
            Return r.Errors
        End Function
    End Class
End Namespace
