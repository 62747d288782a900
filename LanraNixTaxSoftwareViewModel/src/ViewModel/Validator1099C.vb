' Validator1099C: the rules a form must pass before it is saved.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    Public Class Validator1099C
        Public Function Valid(vm As IrsForm1099CVm) As Dictionary(Of String, String)
            Dim r As New Validator1099Rules(vm)
            r.Required("EventDate", "AmtDebt")
            r.Dates("EventDate")
            r.Amounts("AmtDebt", "AmtInterest", "AmtFairMarket")
            Return r.Errors
        End Function
    End Class
End Namespace
