' IrsForm1099NecVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class IrsForm1099NecVm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm)
        End Sub

        Public ReadOnly Property F1099MiscInstruction As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property FederalTaxWithheld As String

        Public Property HasPayerMadeDirectSalesGt5000 As Boolean

        Public Function IsEfiled1099Nec(arg1 As String) As String
            Throw New NotImplementedException()
        End Function

        Public Function IsPrinted1099Nec(arg1 As String) As String
            Throw New NotImplementedException()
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
