' W3Validator: W-3 amounts and the kind of payer and employer boxes.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    Public Class W3Validator
        Public Function Valid(vm As IrsFormW3Vm) As Dictionary(Of String, String)
            ' Each amount is passed to AmountErrors as a key followed by its value.
            Dim errors = RecipientFormData.AmountErrors("Wages", vm.Wages, "FedTax", vm.FedTax, "SsWages", vm.SsWages, "SsTax", vm.SsTax,
                "MedicareWagesTips", vm.MedicareWagesTips, "MedicareTax", vm.MedicareTax, "SsTips", vm.SsTips, "AllocatedTips", vm.AllocatedTips,
                "DependentCareBenefits", vm.DependentCareBenefits, "NonqualifiedPlans", vm.NonqualifiedPlans, "DeferredCompensation", vm.DeferredCompensation,
                "IncomeBySickPay", vm.IncomeBySickPay, "StateWages", vm.StateWages, "StateIncome", vm.StateIncome, "LocalWages", vm.LocalWages, "LocalIncome", vm.LocalIncome)
            ' Kind of Payer may be left empty only when third-party sick pay is marked.
            ' IsNullOrEmpty lets a whitespace-only value through.
            If String.IsNullOrEmpty(vm.KindOfPayer) AndAlso Not vm.IsThirdPartySickPay Then errors("KindOfPayer") = "Check a Kind of Payer box (b)."
            ' Kind of Employer is required in every case.
            If String.IsNullOrEmpty(vm.KindOfEmployer) Then errors("KindOfEmployer") = "Check a Kind of Employer box (b)."
            Return errors
        End Function
    End Class
End Namespace
