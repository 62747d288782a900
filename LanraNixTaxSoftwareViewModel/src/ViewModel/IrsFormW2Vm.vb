' IrsFormW2Vm: the W-2 form over IrsFormDataW2 (2024 social security wage base and rates).
Imports System

Namespace ViewModel
    ''' <summary>
    ''' Holds the W-2 boxes as properties and gives the base class the IrsFormDataW2 table and a
    ''' column map, so this class has no UpdateTaxData. It also exposes fixed payroll figures: the
    ''' social security wage base, the social security and Medicare rates, and the largest social
    ''' security tax. The two amounts are given both as numbers and as formatted text.
    ''' </summary>
    Public Class IrsFormW2Vm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            ' In the column list, an entry written as Name:Column has the property name on the
            ' left and the stored column on the right, for example Wages:AmtWages or
            ' FedTax:AmtFedIncomeTWH. A bare entry such as ControlNo or CodeA uses one name for
            ' both.
            MyBase.New(currentRecipientVm, "IrsFormDataW2",
                       "IsVoid, ControlNo, Wages:AmtWages, FedTax:AmtFedIncomeTWH, SsWages:AmtSSWages, SsTax:AmtSSTWH, MedicareWagesTips:AmtMedicareWagesTips, MedicareTax:AmtMedicareTWH, SsTips:AmtSSTips, AllocatedTips:AmtAllocatedTips, VerificationCode, DependentCareBenefits:AmtDependentCareBenefits, NonqualifiedPlans:AmtNonqualifiedPlans, CodeA, CodeB, CodeC, CodeD, AmtA, AmtB, AmtC, AmtD, IsStatutoryEmployee, IsRetirementPlan, IsThirdPartySickPay, OtherLine1, OtherAmtLine1, OtherLine2, OtherAmtLine2, OtherLine3, OtherAmtLine3, StateCode1, StateCode2, StateId1, StateId2, IsStateFiling1, IsStateFiling2, StateWages1:AmtStateWages1, StateWages2:AmtStateWages2, StateIncome1:AmtStateIncome1, StateIncome2:AmtStateIncome2, LocalWages1:AmtLocalWages1, LocalWages2:AmtLocalWages2, LocalIncome1:AmtLocalIncome1, LocalIncome2:AmtLocalIncome2, LocalityName1, LocalityName2")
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

        Public Function IsEfiledW2(formType As String) As String
            Return FormFlag("IsCalviTro")
        End Function

        Public Function IsPrintedW2(formType As String) As String
            Return FormFlag("IsPrinted")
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
                ' The Medicare rate as a fraction: 1.45% is 0.0145, so wages of 50,000 give 725.00
                ' of Medicare tax.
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
                ' Formats with thousands separators and two decimals, so 10453.2 shows as
                ' 10,453.20 using the current culture's separators.
                Return SocialTaxAmount.ToString("#,##0.00")
            End Get
        End Property

        Public ReadOnly Property SocialTaxAmount As Double
            Get
                ' Equals SocialWagesAmount times SocialTaxPercent: 168,600 × 0.062 = 10,453.20.
                ' The three values are separate constants, so a change to the wage base or the
                ' rate means updating this one as well.
                Return 10453.2
            End Get
        End Property

        Public ReadOnly Property SocialTaxPercent As Decimal
            Get
                ' The social security rate as a fraction, 6.2%.
                Return 0.062D
            End Get
        End Property

        Public ReadOnly Property SocialWages As Object
            Get
                ' Shows 168600 as 168,600.00.
                Return SocialWagesAmount.ToString("#,##0.00")
            End Get
        End Property

        Public ReadOnly Property SocialWagesAmount As Double
            Get
                ' The wage base from which SocialTaxAmount is computed; it is a Double, while the
                ' rates are Decimal.
                Return 168600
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
    End Class
End Namespace
