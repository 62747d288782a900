' IrsForm1099Avm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class IrsForm1099Avm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm)
        End Sub

        Public Property AcquisitionDate As String

        Public Property AmtBalance As String

        Public Property AmtFairMarket As String

        Public Property Desc1 As String

        Public Property Desc2 As String

        Public Property Desc3 As String

        Public ReadOnly Property F1099AInstruction As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property IsLiabilities As Boolean

        Public Function IsPrinted1099A(arg1 As String) As String
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
