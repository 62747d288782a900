' Validator1099B: the rules a form must pass before it is saved.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    Public Class Validator1099B
        Public Function Valid(vm As IrsForm1099BVm) As Dictionary(Of String, String)
            ' All rules write into one shared Errors dictionary; Dates runs before Amounts, so a
            ' bad date suppresses the at-least-one-amount message.
            Dim r As New Validator1099Rules(vm)
            r.Dates("DateSold")
            r.Amounts("AmtProceeds", "AmtCost", "AmtMarketDiscount", "AmtWashSales", "AmtFederalTax", "AmtCurrentClosedContract", "AmtPriorOpenContract", "AmtCurrentOpenContract", "AmtAggregateProfit", "AmtBartering", "StateTaxWithheld1", "StateTaxWithheld2")
            ' A state code is required only when that line's withholding is filled, and it must be
            ' two letters.
            r.StateLine("State1", "StateTaxWithheld1")
            r.StateLine("State2", "StateTaxWithheld2")
            Return r.Errors
        End Function
    End Class
End Namespace
