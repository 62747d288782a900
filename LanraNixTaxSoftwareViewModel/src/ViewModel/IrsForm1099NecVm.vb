' IrsForm1099NecVm: the form's boxes, kept in its IrsFormData table by BaseIrsFormVm.
Imports System

Namespace ViewModel
    ''' <summary>
    ''' Binds the 1099-NEC boxes to IrsFormData1099Nec. The boxes it shares with IrsForm1099MiscVm
    ''' use the same renames, for example StateId1:PayerStateCode01. It adds
    ''' NonEmployeeCompensation:AmtNonECompensation.
    ''' </summary>
    Public Class IrsForm1099NecVm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm, "IrsFormData1099Nec",
                       "IsCorrected, HasPayerMadeDirectSalesGt5000:IsSoldResaleProducts5000Plus, IsSecondTaxIdNotice:IsSecondTaxIdNoted, IsStateFiling1, IsStateFiling2, AccountNumber, FederalTaxWithheld:AmtFederalIncomeTaxWithheld, NonEmployeeCompensation:AmtNonECompensation, StateCode1:StateCode01, StateCode2:StateCode02, StateId1:PayerStateCode01, StateId2:PayerStateCode02, StateIncome1:AmtIncomeState01, StateIncome2:AmtIncomeState02, StateTaxWithheld1:AmtTaxWithheldState01, StateTaxWithheld2:AmtTaxWithheldState02, IsVoid")
        End Sub

        ''' <summary>
        ''' Named F1099MiscInstruction and returns the 1099-MISC instructions file, so the name
        ''' matches the property in IrsForm1099MiscVm.
        ''' </summary>
        Public ReadOnly Property F1099MiscInstruction As Object
            Get
                Return "i1099msc.pdf"
            End Get
        End Property

        Public Property FederalTaxWithheld As String

        Public Property HasPayerMadeDirectSalesGt5000 As Boolean

        ''' <summary>
        ''' Reads the IsCalviTro flag through FormFlag, and IsPrinted1099Nec reads IsPrinted.
        ''' </summary>
        Public Function IsEfiled1099Nec(formType As String) As String
            Return FormFlag("IsCalviTro")
        End Function

        Public Function IsPrinted1099Nec(formType As String) As String
            Return FormFlag("IsPrinted")
        End Function

        Public Property IsSecondTaxIdNotice As Boolean

        Public Property IsStateFiling1 As Boolean

        Public Property IsStateFiling2 As Boolean

        Public Property NonEmployeeCompensation As String

        Public Property StateCode1 As String

        Public Property StateCode2 As String

        Public Property StateId1 As String

        Public Property StateId2 As String

        Public Property StateIncome1 As String

        Public Property StateIncome2 As String
    End Class
End Namespace
