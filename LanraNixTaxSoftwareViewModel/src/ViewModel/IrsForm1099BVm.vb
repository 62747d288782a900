' IrsForm1099BVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class IrsForm1099BVm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm)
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

        Public ReadOnly Property CodeA As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property CodeB As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property CodeD As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property CodeE As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property CodeX As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property Cusip As String

        Public Property DateAcquired As String

        Public Property DateSold As String

        Public ReadOnly Property F1099BInstruction As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property Form8949Code As String

        Public Property Form8949CodeDescription As String

        Public Property IsCollectibles As Boolean

        Public Function IsEfiled1099B(arg1 As String) As String
            Throw New NotImplementedException()
        End Function

        Public Property IsFatca As Boolean

        Public Property IsGrossProceeds As Boolean

        Public Property IsIrsReported As Boolean

        Public Property IsLongTerm As Boolean

        Public Property IsLossNotAllowed As Boolean

        Public Property IsNetProceeds As Boolean

        Public Property IsNoncovered As Boolean

        Public Property IsOrdinary As Boolean

        Public Function IsPrinted1099B(arg1 As String) As String
            Throw New NotImplementedException()
        End Function

        Public Property IsQof As Boolean

        Public Property IsSecondTaxIdNoted As Boolean

        Public Property IsShortTerm As Boolean

        Public Property PropertyDescription As String

        Public ReadOnly Property SecondStateDataMessage As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property State1 As String

        Public Property State2 As String

        Public Property StateIdNo1 As String

        Public Property StateIdNo2 As String
    End Class
End Namespace
