' IrsForm1099BVm: the form's boxes, kept in its IrsFormData table by BaseIrsFormVm.
Imports System

Namespace ViewModel
    ''' <summary>
    ''' Binds the 1099-B boxes to IrsFormData1099b. SQLite matches table names without regard to
    ''' case, so the lower-case b still reaches a table spelled IrsFormData1099B. Every A:B entry,
    ''' such as Cusip:CUSIP or IsQof:IsQOF, differs from its property only in capitals.
    ''' </summary>
    Public Class IrsForm1099BVm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm, "IrsFormData1099b",
                       "IsCorrected, IsVoid, Form8949Code:FORM8949Code, PropertyDescription, Form8949CodeDescription:FORM8949CodeDescription, Cusip:CUSIP, DateAcquired, DateSold, AmtProceeds, AmtCost, AmtMarketDiscount, AmtWashSales, AmtFederalTax, AmtCurrentClosedContract, AmtPriorOpenContract, AmtCurrentOpenContract, AmtAggregateProfit, AmtBartering, State2, StateIdNo1, StateIdNo2, StateTaxWithheld1, StateTaxWithheld2, IsSecondTaxIdNoted, IsIrsReported, IsLongTerm, IsOrdinary, IsShortTerm, IsNoncovered, IsLossNotAllowed, IsGrossProceeds, IsNetProceeds, IsCollectibles, IsQof:IsQOF, IsFatca:IsFATCA, AccountNumber, State1")
        End Sub

        Public Property AmtAggregateProfit As String

        Public Property AmtBartering As String

        Public Property AmtCost As String

        Public Property AmtCurrentClosedContract As String

        Public Property AmtCurrentOpenContract As String

        Public Property AmtFederalTax As String

        Public Property AmtMarketDiscount As String

        Public Property AmtPriorOpenContract As String

        Public Property AmtProceeds As String

        Public Property AmtWashSales As String

        ''' <summary>
        ''' CodeA, CodeB, CodeD, CodeE and CodeX hold fixed text for the Form 8949 codes. They are
        ''' not in the saved list; only Form8949Code and Form8949CodeDescription are stored.
        ''' </summary>
        Public ReadOnly Property CodeA As String
            Get
                Return "Short-term transactions for which basis is reported to the IRS"
            End Get
        End Property

        Public ReadOnly Property CodeB As String
            Get
                Return "Short-term transactions for which basis is not reported to the IRS"
            End Get
        End Property

        Public ReadOnly Property CodeD As String
            Get
                Return "Long-term transactions for which basis is reported to the IRS"
            End Get
        End Property

        Public ReadOnly Property CodeE As String
            Get
                Return "Long-term transactions for which basis is not reported to the IRS"
            End Get
        End Property

        Public ReadOnly Property CodeX As String
            Get
                Return "Transactions for which you cannot determine whether the term is short or long, and basis is not reported to the IRS"
            End Get
        End Property

        Public Property Cusip As String

        ''' <summary>
        ''' DateAcquired and DateSold are kept as strings, and this class converts neither.
        ''' </summary>
        Public Property DateAcquired As String

        Public Property DateSold As String

        Public ReadOnly Property F1099BInstruction As Object
            Get
                Return "i1099b.pdf"
            End Get
        End Property

        Public Property Form8949Code As String

        Public Property Form8949CodeDescription As String

        Public Property IsCollectibles As Boolean

        ''' <summary>
        ''' IsEfiled1099B reads the IsCalviTro flag and IsPrinted1099B reads the IsPrinted flag,
        ''' both through FormFlag.
        ''' </summary>
        Public Function IsEfiled1099B(formType As String) As String
            Return FormFlag("IsCalviTro")
        End Function

        Public Property IsFatca As Boolean

        Public Property IsGrossProceeds As Boolean

        Public Property IsIrsReported As Boolean

        ''' <summary>
        ''' IsLongTerm, IsShortTerm and IsOrdinary are independent Booleans, and nothing in this
        ''' class keeps them exclusive of each other.
        ''' </summary>
        Public Property IsLongTerm As Boolean

        Public Property IsLossNotAllowed As Boolean

        Public Property IsNetProceeds As Boolean

        Public Property IsNoncovered As Boolean

        Public Property IsOrdinary As Boolean

        Public Function IsPrinted1099B(formType As String) As String
            Return FormFlag("IsPrinted")
        End Function

        Public Property IsQof As Boolean

        Public Property IsSecondTaxIdNoted As Boolean

        Public Property IsShortTerm As Boolean

        Public Property PropertyDescription As String

        ''' <summary>
        ''' Fixed help text for the second state line, whose values are the State2, StateIdNo2 and
        ''' StateTaxWithheld2 entries in the list.
        ''' </summary>
        Public ReadOnly Property SecondStateDataMessage As Object
            Get
                Return "The second state line is for a payment reported to a second state. Enter it only if this payment is also reported to that state."
            End Get
        End Property

        Public Property State1 As String

        Public Property State2 As String

        Public Property StateIdNo1 As String

        Public Property StateIdNo2 As String
    End Class
End Namespace
