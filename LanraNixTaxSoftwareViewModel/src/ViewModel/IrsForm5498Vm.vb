' IrsForm5498Vm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class IrsForm5498Vm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm)
        End Sub

        Public Property AmtAssetFairMarket As String

        Public Property AmtFairMarket As String

        Public Property AmtIraContributions As String

        Public Property AmtLifeInsurance As String

        Public Property AmtPostponed As String

        Public Property AmtRecharacterized As String

        Public Property AmtRepayments As String

        Public Property AmtRmd As String

        Public Property AmtRollover As String

        Public Property AmtRothIra As String

        Public Property AmtRothIraConversion As String

        Public Property AmtSep As String

        Public Property AmtSimple As String

        Public Property CodeAsset As String

        Public Property CodePostponed As String

        Public Property CodeRepayments As String

        Public Property DateRmd As String

        Public ReadOnly Property F1099RInstruction As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property IsIra As Boolean

        Public Function IsPrinted5498(arg1 As String) As String
            Throw New NotImplementedException()
        End Function

        Public Property IsRmd As Boolean

        Public Property IsRothIra As Boolean

        Public Property IsSep As Boolean

        Public Property IsSimple As Boolean

        Public Property YearPostponed As String
    End Class
End Namespace
