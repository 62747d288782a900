' IrsForm1099MiscVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class IrsForm1099MiscVm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm)
        End Sub

        Public Property CropInsuranceProceeds As String

        Public ReadOnly Property F1099MiscInstruction As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property FederalTaxWithheld As String

        Public Property FishingBoatProceeds As String

        Public Property FishPurchased As String

        Public Property HasPayerMadeDirectSalesGt5000 As Boolean

        Public Function IsEfiled1099Misc(arg1 As String) As String
            Throw New NotImplementedException()
        End Function

        Public Property IsFatcaFilingRequirement As Boolean

        Public Function IsPrinted1099Misc(arg1 As String) As String
            Throw New NotImplementedException()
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

        Public Property StateId1 As String

        Public Property StateId2 As String

        Public Property StateIncome1 As String

        Public Property StateIncome2 As String
    End Class
End Namespace
