' Validator1099Patr: the rules a form must pass before it is saved.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    Public Class Validator1099Patr
        Public Function Valid(vm As IrsForm1099PatrVm) As Dictionary(Of String, String)
            Dim r As New Validator1099Rules(vm)
            ' With no Required or Dates calls before it, an all-blank form always gets the Amounts
            ' message.
            r.Amounts("AmtPatronage", "AmtNonPatronage", "AmtPerUnit", "AmtFederalTax", "AmtRedemption", "AmtDomestic", "AmtInvestment", "AmtWorkCredit", "AmtOtherCredits", "AmtAdjustment", "AmtQualified", "AmtNonqualified")
            Return r.Errors
        End Function
    End Class
End Namespace
