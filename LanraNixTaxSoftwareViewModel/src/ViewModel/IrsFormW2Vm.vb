' IrsFormW2Vm: the W-2 form over IrsFormDataW2 (2023 social security wage base and rates).
Imports System
Imports System.Collections.Generic
Imports System.Data

Namespace ViewModel
    Public Class IrsFormW2Vm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm)
        End Sub

        Public Property AllocatedTips As String

        Public Property AmtA As String

        Public Property AmtB As String

        Public Property AmtC As String

        Public Property AmtD As String

        Public Property CodeA As String

        Public Property CodeB As String

        Public Property CodeC As String

        Public Property CodeD As String

        Public Property ControlNo As String

        Public Property DependentCareBenefits As String

        Public Property FedTax As String

        Public ReadOnly Property Fw2Instruction As Object
            Get
                Return "iw2-w3-w2c-w3c.pdf"
            End Get
        End Property

        Public Function IsEfiledW2(arg1 As String) As String
            Return RecipientFormData.Flag(Table, "IsCalviTro", TransId)
        End Function

        Public Function IsPrintedW2(arg1 As String) As String
            Return RecipientFormData.Flag(Table, "IsPrinted", TransId)
        End Function

        Public Property IsRetirementPlan As Boolean

        Public Property IsStateFiling1 As Boolean

        Public Property IsStateFiling2 As Boolean

        Public Property IsStatutoryEmployee As Boolean

        Public Property IsThirdPartySickPay As Boolean

        Public Property LocalIncome1 As String

        Public Property LocalIncome2 As String

        Public Property LocalityName1 As String

        Public Property LocalityName2 As String

        Public Property LocalWages1 As String

        Public Property LocalWages2 As String

        Public Property MedicareTax As String

        Public ReadOnly Property MedicareTaxPercent As Decimal
            Get
                Return 0.0145D
            End Get
        End Property

        Public Property MedicareWagesTips As String

        Public Property NonqualifiedPlans As String

        Public Property OtherAmtLine1 As String

        Public Property OtherAmtLine2 As String

        Public Property OtherAmtLine3 As String

        Public Property OtherLine1 As String

        Public Property OtherLine2 As String

        Public Property OtherLine3 As String

        Public ReadOnly Property SocialTax As Object
            Get
                Return SocialTaxAmount.ToString("#,##0.00")
            End Get
        End Property

        Public ReadOnly Property SocialTaxAmount As Double
            Get
                Return 9932.4
            End Get
        End Property

        Public ReadOnly Property SocialTaxPercent As Decimal
            Get
                Return 0.062D
            End Get
        End Property

        Public ReadOnly Property SocialWages As Object
            Get
                Return SocialWagesAmount.ToString("#,##0.00")
            End Get
        End Property

        Public ReadOnly Property SocialWagesAmount As Double
            Get
                Return 160200
            End Get
        End Property

        Public Property SsTax As String

        Public Property SsTips As String

        Public Property SsWages As String

        Public Property StateCode1 As String

        Public Property StateCode2 As String

        Public Property StateId1 As String

        Public Property StateId2 As String

        Public Property StateIncome1 As String

        Public Property StateIncome2 As String

        Public Property StateWages1 As String

        Public Property StateWages2 As String

        Public Property VerificationCode As String

        Public Property Wages As String

        Private Const Table As String = "IrsFormDataW2"

        Public Overrides Sub RetrievePayerData(filer As Integer)
            RecipientFormData.FillPayer(filer)
        End Sub

        Public Overrides Sub RetrieveRecipientData(currRecipientId As Integer, parentFilerId As Integer)
            RecipientFormData.FillRecipient(currRecipientId)
        End Sub

        Public Overrides Function RetrieveTaxData(filerId As Object, Optional filer As Object = Nothing, Optional trans As Object = Nothing, Optional getFillingMethod As String = Nothing, Optional stateReported As String = Nothing, Optional stateIdReported As String = Nothing, Optional yearCorrect As String = Nothing) As DataTable
            Return RecipientFormData.FillRecipient(CInt(filerId), Table, CStr(trans))
        End Function

        Public Overrides Sub Delete()
            RecipientFormData.Delete(Table, TransId)
        End Sub

        Public Overrides Function UpdateTaxData(Optional getFormType As String = Nothing) As Dictionary(Of String, String)
            TransId = RecipientFormData.Save(Table, RecipientId, TransId, "IsVoid", IsVoid, "ControlNo", ControlNo,
                "AmtWages", Wages, "AmtFedIncomeTWH", FedTax, "AmtSSWages", SsWages, "AmtSSTWH", SsTax,
                "AmtMedicareWagesTips", MedicareWagesTips, "AmtMedicareTWH", MedicareTax, "AmtSSTips", SsTips,
                "AmtAllocatedTips", AllocatedTips, "VerificationCode", VerificationCode,
                "AmtDependentCareBenefits", DependentCareBenefits, "AmtNonqualifiedPlans", NonqualifiedPlans,
                "CodeA", CodeA, "CodeB", CodeB, "CodeC", CodeC, "CodeD", CodeD, "AmtA", AmtA, "AmtB", AmtB, "AmtC", AmtC, "AmtD", AmtD,
                "IsStatutoryEmployee", IsStatutoryEmployee, "IsRetirementPlan", IsRetirementPlan, "IsThirdPartySickPay", IsThirdPartySickPay,
                "OtherLine1", OtherLine1, "OtherAmtLine1", OtherAmtLine1, "OtherLine2", OtherLine2, "OtherAmtLine2", OtherAmtLine2,
                "OtherLine3", OtherLine3, "OtherAmtLine3", OtherAmtLine3,
                "StateCode1", StateCode1, "StateCode2", StateCode2, "StateId1", StateId1, "StateId2", StateId2,
                "IsStateFiling1", IsStateFiling1, "IsStateFiling2", IsStateFiling2,
                "AmtStateWages1", StateWages1, "AmtStateWages2", StateWages2, "AmtStateIncome1", StateIncome1, "AmtStateIncome2", StateIncome2,
                "AmtLocalWages1", LocalWages1, "AmtLocalWages2", LocalWages2, "AmtLocalIncome1", LocalIncome1, "AmtLocalIncome2", LocalIncome2,
                "LocalityName1", LocalityName1, "LocalityName2", LocalityName2)
            Return New Dictionary(Of String, String)
        End Function
    End Class
End Namespace
