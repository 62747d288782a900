' IrsForm1099PatrVm: the form's boxes, kept in its IrsFormData table by BaseIrsFormVm.
Imports System

Namespace ViewModel
    ''' <summary>
    ''' Binds the 1099-PATR boxes to IrsFormData1099Patr. Its second-TIN flag is listed as
    ''' IsSecondTaxIdNoticed, not the IsSecondTaxIdNoted used by the other forms, and AmtQualified
    ''' is listed as AmtQualifiedPayment.
    ''' </summary>
    Public Class IrsForm1099PatrVm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm, "IrsFormData1099Patr",
                       "IsVoid, IsCorrected, IsSecondTaxIdNotice:IsSecondTaxIdNoticed, AmtPatronage, AmtNonPatronage, AmtPerUnit, AmtFederalTax, AmtRedemption, AmtDomestic, AmtQualified:AmtQualifiedPayment, AmtInvestment, AmtWorkCredit, AmtAdjustment, AmtOtherCredits, OtherCredits, IsCoop, AccountNumber, AmtNonqualified")
        End Sub

        Public Property AmtAdjustment As String

        Public Property AmtDomestic As String

        Public Property AmtFederalTax As String

        Public Property AmtInvestment As String

        Public Property AmtNonPatronage As String

        Public Property AmtNonqualified As String

        Public Property AmtOtherCredits As String

        Public Property AmtPatronage As String

        Public Property AmtPerUnit As String

        Public Property AmtQualified As String

        Public Property AmtRedemption As String

        Public Property AmtWorkCredit As String

        Public ReadOnly Property F1099PatrInstruction As Object
            Get
                Return "i1099patr.pdf"
            End Get
        End Property

        Public Property IsCoop As Boolean

        ''' <summary>
        ''' Only a print check exists here, reading IsPrinted through FormFlag.
        ''' </summary>
        Public Function IsPrinted1099Patr(formType As String) As String
            Return FormFlag("IsPrinted")
        End Function

        Public Property IsSecondTaxIdNotice As Boolean

        ''' <summary>
        ''' Text that is saved beside the AmtOtherCredits amount.
        ''' </summary>
        Public Property OtherCredits As String
    End Class
End Namespace
