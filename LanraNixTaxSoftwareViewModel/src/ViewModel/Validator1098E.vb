' Validator1098E: 1098-E: box 1 interest is required and an amount.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    Public Class Validator1098E
        Public Function Valid(vm As IrsForm1098Evm) As Dictionary(Of String, String)
            Dim errors = RecipientFormData.AmountErrors("AmtLoanInterest", vm.AmtLoanInterest)
            ' Runs after AmountErrors, so a blank box 1 gets the required message, replacing any
            ' amount message under the same key.
            If String.IsNullOrWhiteSpace(vm.AmtLoanInterest) Then errors("AmtLoanInterest") = "Box 1 (student loan interest) is required."
            Return errors
        End Function
    End Class
End Namespace
