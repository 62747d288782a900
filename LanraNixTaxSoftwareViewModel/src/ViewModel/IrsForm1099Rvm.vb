' IrsForm1099Rvm: the form's boxes, kept in its IrsFormData table by BaseIrsFormVm.
Imports System

Namespace ViewModel
    ''' <summary>
    ''' Binds the 1099-R boxes to IrsFormData1099R. Only AmtToIrr, IsIraSepSimple and IsFatca are
    ''' listed under other spellings, and each state and local box comes as a pair numbered 1 and 2.
    ''' </summary>
    Public Class IrsForm1099Rvm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm, "IrsFormData1099R",
                       "IsCorrected, AmtGrossDistribution, AmtTaxable, AmtCapitalGain, AmtFederalTax, AmtInsurance, AmtSecurities, DistributionCode, AmtOther, PercentOther, YourPercentage, AmtToIrr:AmtToIRR, AmtTotalContribution, FirstYearOfRoth, StateTaxWithheld1, StateTaxWithheld2, StateIdNo1, StateIdNo2, StateDistribution1, StateDistribution2, LocalTaxWithheld1, LocalTaxWithheld2, LocalDistribution1, LocalDistribution2, Local1, Local2, State1, State2, AccountNumber, IsNotDetermined, IsTotalDistribution, IsIraSepSimple:IsIRASEPSIMPLE, IsFatca:IsFATCA, IsVoid, PaymentDate, IsStateFiling1, IsStateFiling2")
        End Sub

        ''' <summary>
        ''' Shared, so the limit of 16 characters on amount entries can be read without an instance
        ''' and is the same for every form.
        ''' </summary>
        Public Shared ReadOnly Property AmountMaxLength As Integer
            Get
                Return 16
            End Get
        End Property

        Public Property AmtCapitalGain As String

        Public Property AmtFederalTax As String

        Public Property AmtGrossDistribution As String

        Public Property AmtInsurance As String

        Public Property AmtOther As String

        Public Property AmtSecurities As String

        Public Property AmtTaxable As String

        Public Property AmtToIrr As String

        Public Property AmtTotalContribution As String

        Public Property DistributionCode As String

        Public ReadOnly Property F1099RInstruction As String
            Get
                Return "i1099r and 5498.pdf"
            End Get
        End Property

        Public Property FirstYearOfRoth As String

        ''' <summary>
        ''' Reads the IsCalviTro flag through FormFlag, and IsPrinted1099R reads IsPrinted.
        ''' </summary>
        Public Function IsEfiled1099R(formType As String) As String
            Return FormFlag("IsCalviTro")
        End Function

        Public Property IsFatca As Boolean

        Public Property IsIraSepSimple As Boolean

        Public Property IsNotDetermined As Boolean

        Public Function IsPrinted1099R(formType As String) As String
            Return FormFlag("IsPrinted")
        End Function

        Public Property IsStateFiling1 As Boolean

        Public Property IsStateFiling2 As Boolean

        Public Property IsTotalDistribution As Boolean

        ''' <summary>
        ''' Local1 and Local2 pair with the LocalTaxWithheld and LocalDistribution entries of the
        ''' same number.
        ''' </summary>
        Public Property Local1 As String

        Public Property Local2 As String

        Public Property LocalDistribution1 As String

        Public Property LocalDistribution2 As String

        Public Property LocalTaxWithheld1 As String

        Public Property LocalTaxWithheld2 As String

        ''' <summary>
        ''' PaymentDate is kept as a string, and this class converts it nowhere.
        ''' </summary>
        Public Property PaymentDate As String

        ''' <summary>
        ''' PercentOther and YourPercentage are strings like the amounts and are not converted in
        ''' this class.
        ''' </summary>
        Public Property PercentOther As String

        Public Property State1 As String

        Public Property State2 As String

        Public Property StateDistribution1 As String

        Public Property StateDistribution2 As String

        Public Property StateIdNo1 As String

        Public Property StateIdNo2 As String

        Public Property YourPercentage As String
    End Class
End Namespace
