' ValidatorW2G: W-2G amounts; box 1 winnings are required.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    Public Class ValidatorW2G
        Public Function Valid(vm As IrsFormW2GVm) As Dictionary(Of String, String)
            ' Each amount goes to AmountErrors as a key followed by its value.
            Dim errors = RecipientFormData.AmountErrors("AmtReportWinnings", vm.AmtReportWinnings, "AmtFederalTax", vm.AmtFederalTax,
                "AmtWagerWinnings", vm.AmtWagerWinnings, "StateWinnings", vm.StateWinnings, "StateTaxWithheld", vm.StateTaxWithheld,
                "LocalWinnings", vm.LocalWinnings, "LocalTaxWithheld", vm.LocalTaxWithheld)
            ' Setting the key replaces any message AmountErrors already stored under
            ' "AmtReportWinnings".
            If String.IsNullOrWhiteSpace(vm.AmtReportWinnings) Then errors("AmtReportWinnings") = "Box 1 (reportable winnings) is required."
            ' DateErrors receives the dictionary built so far. Its result, not the local variable,
            ' is what the caller gets.
            Return RecipientFormData.DateErrors(errors, "DateWon", vm.DateWon)
        End Function
    End Class
End Namespace
