' IrsForm1099Svm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class IrsForm1099Svm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm)
        End Sub

        Public Property AmtGrossProceeds As String

        Public Property AmtRealEstateTax As String

        Public Property ClosingDate As String

        Public Property Description1 As String

        Public Property Description2 As String

        Public Property Description3 As String

        Public ReadOnly Property F1099SInstruction As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property IrsForm As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Function IsEfiled1099S(arg1 As String) As String
            Throw New NotImplementedException()
        End Function

        Public Property IsForeigner As Boolean

        Public Function IsPrinted1099S(arg1 As String) As String
            Throw New NotImplementedException()
        End Function

        Public Property IsServices As Boolean
    End Class
End Namespace
