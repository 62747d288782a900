' Validator1099Misc: the rules a form must pass before it is saved.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    Public Class Validator1099Misc
        Public Function Valid(vm As IrsForm1099MiscVm) As Dictionary(Of String, String)
            Dim r As New Validator1099Rules(vm)
            ' State income and withholding are both in the amount list, so either one can be the
            ' single nonzero amount.
            r.Amounts("Rents", "Royalties", "OtherIncome", "FederalTaxWithheld", "FishingBoatProceeds", "PmtMedicalAndHealthCare", "PmtSubstituteInLieuOfDivOrInt", "CropInsuranceProceeds", "PmtGrossProceedsToAttorney", "FishPurchased", "Section409ADeferrals", "PmtExcessGoldenParachute", "Section409AIncome", "StateTaxWithheld1", "StateTaxWithheld2", "StateIncome1", "StateIncome2")
            ' The state code becomes required when either the withholding or the state income of
            ' that line is filled.
            r.StateLine("StateCode1", "StateTaxWithheld1", "StateIncome1")
            r.StateLine("StateCode2", "StateTaxWithheld2", "StateIncome2")
            Return r.Errors
        End Function
    End Class
End Namespace
