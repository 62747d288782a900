' ValidatorW3C: the W-3C year, its amounts and the return date.
Imports System
Imports System.Collections.Generic
Imports System.Text.RegularExpressions

Namespace ViewModel
    Public Class ValidatorW3C
        ''' <summary>
        ''' Returns field key to message, and an empty result means no errors.
        ''' </summary>
        Public Function Valid(vm As IrsFormW3CVm) As Dictionary(Of String, String)
            ' Every corrected box is sent twice, once as its "Reported" value and once as its
            ' "Correct" value. Each value follows its key, so AmountErrors can store a message
            ' under the exact field name. Both the state and local boxes take the "Amt" prefix.
            Dim errors = RecipientFormData.AmountErrors("ThirdPartyTaxReported", vm.ThirdPartyTaxReported, "ThirdPartyTaxCorrect", vm.ThirdPartyTaxCorrect,
                "WagesReported", vm.WagesReported, "WagesCorrect", vm.WagesCorrect, "FederalTaxReported", vm.FederalTaxReported, "FederalTaxCorrect", vm.FederalTaxCorrect,
                "SSwagesReported", vm.SSwagesReported, "SSwagesCorrect", vm.SSwagesCorrect, "SStaxReported", vm.SStaxReported, "SStaxCorrect", vm.SStaxCorrect,
                "MedicareWagesReported", vm.MedicareWagesReported, "MedicareWagesCorrect", vm.MedicareWagesCorrect, "MedicareTaxReported", vm.MedicareTaxReported,
                "MedicareTaxCorrect", vm.MedicareTaxCorrect, "SStipsReported", vm.SStipsReported, "SStipsCorrect", vm.SStipsCorrect,
                "AllocatedTipsReported", vm.AllocatedTipsReported, "AllocatedTipsCorrect", vm.AllocatedTipsCorrect, "DependentCareReported", vm.DependentCareReported,
                "DependentCareCorrect", vm.DependentCareCorrect, "NonqualifiedPlansReported", vm.NonqualifiedPlansReported, "NonqualifiedPlansCorrect", vm.NonqualifiedPlansCorrect,
                "AmtStateWagesReported", vm.AmtStateWagesReported, "AmtStateWagesCorrect", vm.AmtStateWagesCorrect, "AmtStateTaxReported", vm.AmtStateTaxReported,
                "AmtStateTaxCorrect", vm.AmtStateTaxCorrect, "AmtLocalWagesReported", vm.AmtLocalWagesReported, "AmtLocalWagesCorrect", vm.AmtLocalWagesCorrect,
                "AmtLocalTaxReported", vm.AmtLocalTaxReported, "AmtLocalTaxCorrect", vm.AmtLocalTaxCorrect)
            ' Nothing is tested before the regex because Regex.IsMatch throws on a Nothing input.
            ' The pattern needs exactly four digits, so "24", "2024 " and "20245" all fail.
            If vm.YearCorrected Is Nothing OrElse Not Regex.IsMatch(vm.YearCorrected, "^\d{4}$") Then errors("YearCorrected") = "Box a must contain all 4 digits of the year of the form you are correcting."
            ' The return date is checked last, and whatever DateErrors returns is handed back as
            ' the full result.
            Return RecipientFormData.DateErrors(errors, "ReturnDate", vm.ReturnDate)
        End Function
    End Class
End Namespace
