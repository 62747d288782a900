' IrsForm1099GVm: the form's boxes, kept in its IrsFormData table by BaseIrsFormVm.
Imports System

Namespace ViewModel
    ''' <summary>
    ''' Binds the 1099-G boxes to IrsFormData1099G. AmtRtaa, StateIdNo1, StateIdNo2 and
    ''' IsSecondTaxIdNotice are listed under other spellings, and the rest under their own names.
    ''' </summary>
    Public Class IrsForm1099GVm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm, "IrsFormData1099G",
                       "IsVoid, IsCorrected, AccountNumber, AmtUnemployment, AmtStateRefunds, Box2TaxYear, AmtFederalTax, AmtRtaa:AmtRTAA, AmtGrants, AmtAgriculture, AmtMarketGain, State1, State2, StateIdNo1:StateIDNo1, StateIdNo2:StateIDNo2, StateTaxWithheld1, StateTaxWithheld2, IsTradeIncome, IsSecondTaxIdNotice:IsSecondTaxIdNoted")
        End Sub

        Public Property AmtAgriculture As String

        Public Property AmtFederalTax As String

        Public Property AmtGrants As String

        Public Property AmtMarketGain As String

        Public Property AmtRtaa As String

        Public Property AmtStateRefunds As String

        Public Property AmtUnemployment As String

        ''' <summary>
        ''' Box2TaxYear is a string and is listed for saving like the amounts.
        ''' </summary>
        Public Property Box2TaxYear As String

        Public ReadOnly Property F1099GInstruction As Object
            Get
                Return "i1099g.pdf"
            End Get
        End Property

        ''' <summary>
        ''' Only a print check exists here, reading the IsPrinted flag through FormFlag; this form
        ''' has no e-file check.
        ''' </summary>
        Public Function IsPrinted1099G(formType As String) As String
            Return FormFlag("IsPrinted")
        End Function

        Public Property IsSecondTaxIdNotice As Boolean

        Public Property IsTradeIncome As Boolean

        Public Property State1 As String

        Public Property State2 As String

        Public Property StateIdNo1 As String

        Public Property StateIdNo2 As String
    End Class
End Namespace
