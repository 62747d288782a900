' IrsFormW2GVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class IrsFormW2GVm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm)
        End Sub

        Public Property AmtFederalTax As String

        Public Property AmtReportWinnings As String

        Public Property AmtWagerWinnings As String

        Public Property CashierNumber As String

        Public Property DateWon As String

        Public Property FirstId As String

        Public ReadOnly Property Fw2GInstruction As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Function IsPrintedW2G(arg1 As String) As String
            Throw New NotImplementedException()
        End Function

        Public Property LocalName As String

        Public Property LocalTaxWithheld As String

        Public Property LocalWinnings As String

        Public Property RaceName As String

        Public Property SecondId As String

        Public Property StateId As String

        Public Property StateName As String

        Public Property StateTaxWithheld As String

        Public Property StateWinnings As String

        Public Property TransactionName As String

        Public Property WagerType As Integer

        Public Property WindowNumber As String

        Public Property WindowTaxId As String
    End Class
End Namespace
