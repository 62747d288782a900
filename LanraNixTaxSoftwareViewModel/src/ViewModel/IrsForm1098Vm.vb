' IrsForm1098Vm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class IrsForm1098Vm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm)
        End Sub

        Public Property AcquisitionDate As String

        Public ReadOnly Property F1098Instruction As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property HasSameAddress As Boolean

        Public Function IsEfiled1098(arg1 As String) As String
            Throw New NotImplementedException()
        End Function

        Public Function IsPrinted1098(arg1 As String) As String
            Throw New NotImplementedException()
        End Function

        Public Property Mortage As String

        Public Property MortgagedNum As String

        Public Property MortgageIns As String

        Public Property OriginationDate As String

        Public Property Other1 As String

        Public Property Other2 As String

        Public Property OutStandingMor As String

        Public Property PointPaid As String

        Public Property PropetyDescription1 As String

        Public Property PropetyDescription2 As String

        Public Property PropetyDescription3 As String

        Public Property PropetyDescription4 As String

        Public Property RefundOverpaid As String
    End Class
End Namespace
