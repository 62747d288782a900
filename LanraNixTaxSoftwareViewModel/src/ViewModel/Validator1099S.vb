' Validator1099S: the rules a form must pass before it is saved.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    Public Class Validator1099S
        Public Function Valid(vm As IrsForm1099Svm) As Dictionary(Of String, String)
            Dim r As New Validator1099Rules(vm)
            r.Required("ClosingDate", "AmtGrossProceeds")
            r.Dates("ClosingDate")
            r.Amounts("AmtGrossProceeds", "AmtRealEstateTax")
            Return r.Errors
        End Function
    End Class
End Namespace
