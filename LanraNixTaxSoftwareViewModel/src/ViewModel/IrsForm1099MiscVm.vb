' IrsForm1099MiscVm: the form's boxes, kept in its IrsFormData table by BaseIrsFormVm.
Imports System

Namespace ViewModel
    ''' <summary>
    ''' Binds the 1099-MISC boxes to IrsFormData1099Misc. Nearly every entry is renamed, for example
    ''' Rents:AmtRent, FederalTaxWithheld:AmtFederalIncomeTaxWithheld and
    ''' HasPayerMadeDirectSalesGt5000:IsSoldResaleProducts5000Plus. The state-line entries use 01
    ''' and 02 suffixes.
    ''' </summary>
    Public Class IrsForm1099MiscVm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm, "IrsFormData1099Misc",
                       "HasPayerMadeDirectSalesGt5000:IsSoldResaleProducts5000Plus, IsCorrected, IsFatcaFilingRequirement:IsFATCA, IsSecondTaxIdNotice:IsSecondTaxIdNoted, IsStateFiling1, IsStateFiling2, Rents:AmtRent, Royalties:AmtRoyalties, OtherIncome:AmtOtherIncome, CropInsuranceProceeds:AmtCropInsuranceProceeds, FederalTaxWithheld:AmtFederalIncomeTaxWithheld, FishingBoatProceeds:AmtFishingBoatProceeds, PmtExcessGoldenParachute:AmtExcessGoldParachutePmt, PmtGrossProceedsToAttorney:AmtGrossProceedsPaidAttorney, FishPurchased:AmtFishPurchased, PmtMedicalAndHealthCare:AmtMedicalPayments, PmtSubstituteInLieuOfDivOrInt:AmtSubstitutePayInLieuDivOrInt, Section409ADeferrals:AmtSection409ADeferrals, Section409AIncome:AmtSection409AIncome, StateCode2:StateCode02, StateId1:PayerStateCode01, StateId2:PayerStateCode02, StateIncome1:AmtIncomeState01, StateIncome2:AmtIncomeState02, StateTaxWithheld1:AmtTaxWithheldState01, StateTaxWithheld2:AmtTaxWithheldState02, AccountNumber, StateCode1:StateCode01, IsVoid")
        End Sub

        Public Property CropInsuranceProceeds As String

        ''' <summary>
        ''' Same file name that IrsForm1099NecVm returns from its property of the same name.
        ''' </summary>
        Public ReadOnly Property F1099MiscInstruction As Object
            Get
                Return "i1099msc.pdf"
            End Get
        End Property

        Public Property FederalTaxWithheld As String

        Public Property FishingBoatProceeds As String

        Public Property FishPurchased As String

        Public Property HasPayerMadeDirectSalesGt5000 As Boolean

        ''' <summary>
        ''' Reads the IsCalviTro flag through FormFlag, and the print check below reads IsPrinted.
        ''' </summary>
        Public Function IsEfiled1099Misc(formType As String) As String
            Return FormFlag("IsCalviTro")
        End Function

        Public Property IsFatcaFilingRequirement As Boolean

        Public Function IsPrinted1099Misc(formType As String) As String
            Return FormFlag("IsPrinted")
        End Function

        Public Property IsSecondTaxIdNotice As Boolean

        Public Property IsStateFiling1 As Boolean

        Public Property IsStateFiling2 As Boolean

        Public Property OtherIncome As String

        Public Property PmtExcessGoldenParachute As String

        Public Property PmtGrossProceedsToAttorney As String

        Public Property PmtMedicalAndHealthCare As String

        Public Property PmtSubstituteInLieuOfDivOrInt As String

        Public Property Rents As String

        Public Property Royalties As String

        Public Property Section409ADeferrals As String

        Public Property Section409AIncome As String

        Public Property StateCode1 As String

        Public Property StateCode2 As String

        ''' <summary>
        ''' StateId1 and StateId2 are listed as PayerStateCode01 and PayerStateCode02, while
        ''' StateCode1 and StateCode2 are listed as StateCode01 and StateCode02, so the two pairs
        ''' are easy to swap by mistake.
        ''' </summary>
        Public Property StateId1 As String

        Public Property StateId2 As String

        ''' <summary>
        ''' StateIncome1 and StateIncome2 are listed as AmtIncomeState01 and AmtIncomeState02.
        ''' </summary>
        Public Property StateIncome1 As String

        Public Property StateIncome2 As String
    End Class
End Namespace
