' Validator1099A: the rules a form must pass before it is saved.
Imports System

Namespace ViewModel
    Public Class Validator1099A
        Public Function Valid(vm As IrsForm1099Avm) As Object
            Dim r As New Validator1099Rules(vm)
            r.Required("AcquisitionDate", "AmtBalance")
            r.Dates("AcquisitionDate")
            r.Amounts("AmtBalance", "AmtFairMarket")
            Return r.Errors
        End Function
    End Class
End Namespace
