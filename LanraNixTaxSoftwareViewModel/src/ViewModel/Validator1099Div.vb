' Validator1099Div: the rules a form must pass before it is saved.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    Public Class Validator1099Div
        Public Function Valid(vm As IrsForm1099DivVm) As Dictionary(Of String, String)
            Dim r As New Validator1099Rules(vm)
            ' The state withholding boxes are in the amount list, so a state amount alone
            ' satisfies the rule that one amount must be present.
            r.Amounts("TotalDividends", "QualifiedDividends", "TotalCapital", "Sec1250Gain", "Sec1202Gain", "Collectibles", "Ordinary897", "Capital897", "NonDividend", "FederalTax", "Section199A", "Expenses", "ForeignTax", "CashLiquidation", "NonCashLiquidation", "ExemptInterest", "BondInterest", "StateTaxWithheld1", "StateTaxWithheld2")
            ' Each state line is checked against its own withholding box only.
            r.StateLine("State1", "StateTaxWithheld1")
            r.StateLine("State2", "StateTaxWithheld2")
            Return r.Errors
        End Function
    End Class
End Namespace
