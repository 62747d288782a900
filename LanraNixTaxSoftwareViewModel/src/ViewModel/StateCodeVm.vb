' StateCodeVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Data

Namespace ViewModel
    Public Class StateCodeVm
        Public Sub Delete()
            Throw New NotImplementedException()
        End Sub

        Public Property FilerEin As String

        Public Property Filerld As Integer

        Public Function GetStateByStateCode(state As String, payerId As Object) As DataTable
            Throw New NotImplementedException()
        End Function

        Public Function GetStateCode() As DataTable
            Throw New NotImplementedException()
        End Function

        Public Function GetStateTaxData() As Object
            Throw New NotImplementedException()
        End Function

        Public Sub SaveStateCode()
            Throw New NotImplementedException()
        End Sub

        Public Property SId As Integer

        Public Property StateCode As String

        Public Property StateId As String

        Public ReadOnly Property StateIdErrorMsg As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property StateIdErrorTitle As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Sub UpdateStateCode()
            Throw New NotImplementedException()
        End Sub

        Public Sub UpdateStateIdTaxForms()
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
