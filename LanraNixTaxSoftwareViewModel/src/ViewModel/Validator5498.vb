' Validator5498: 5498 amounts.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    Public Class Validator5498
        Public Function Valid(vm As IrsForm5498Vm) As Dictionary(Of String, String)
            ' The thirteen amounts are name and value pairs for AmountErrors, and its result goes
            ' with DateRmd into DateErrors, which gives the dictionary returned.
            Return RecipientFormData.DateErrors(RecipientFormData.AmountErrors("AmtIraContributions", vm.AmtIraContributions, "AmtRollover", vm.AmtRollover,
                "AmtRothIraConversion", vm.AmtRothIraConversion, "AmtRecharacterized", vm.AmtRecharacterized, "AmtFairMarket", vm.AmtFairMarket,
                "AmtLifeInsurance", vm.AmtLifeInsurance, "AmtSep", vm.AmtSep, "AmtSimple", vm.AmtSimple, "AmtRothIra", vm.AmtRothIra,
                "AmtRmd", vm.AmtRmd, "AmtPostponed", vm.AmtPostponed, "AmtRepayments", vm.AmtRepayments, "AmtAssetFairMarket", vm.AmtAssetFairMarket),
                "DateRmd", vm.DateRmd)
        End Function
    End Class
End Namespace
