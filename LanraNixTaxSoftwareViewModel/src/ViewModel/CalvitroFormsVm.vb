' CalvitroFormsVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Collections.Generic
Imports System.Data

Namespace ViewModel
    Public Class CalvitroFormsVm
        Public Property BaseUrl As String

        Public Property CalvitroResult As String

        Public ReadOnly Property CalvitroStatus As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property CdSoftware As String

        Public Sub CollectRecipientsOfPayerToExport(arg1 As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub CollectRecipientsToExport(arg1 As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub Get1094CByFiler(arg1 As String, payer As String, arg3 As Integer)
            Throw New NotImplementedException()
        End Sub

        Public Function GetEmployeeByFormType(form As String, arg2 As Integer, payer As String, text As String) As Object
            Throw New NotImplementedException()
        End Function

        Public Function GetEmployeeToExport(arg1 As Integer, payer As String, arg3 As String) As Object
            Throw New NotImplementedException()
        End Function

        Public Function GetFilerByFormType(form As String, arg2 As Integer) As DataTable
            Throw New NotImplementedException()
        End Function

        Public Function GetPayersToExport(arg1 As Integer) As DataTable
            Throw New NotImplementedException()
        End Function

        Public Sub GetRecipientsOfPayersToExport(arg1 As String, arg2 As Integer)
            Throw New NotImplementedException()
        End Sub

        Public Sub GetRecipientToExport(arg1 As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub GetSinglePayerToExport(payer As String, arg2 As Integer)
            Throw New NotImplementedException()
        End Sub

        Public Sub GetTaxDataByFiler(form As String, arg2 As String, arg3 As Integer)
            Throw New NotImplementedException()
        End Sub

        Public Sub GetTaxDataByRecipient(form As String, arg2 As String)
            Throw New NotImplementedException()
        End Sub

        Public Property Is1095C As Boolean

        Public Property Oldpayer As String

        Public Property PartnerSite As String

        Public Sub PrepareTaxData(form As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub Reset(tableList As List(Of DataTable), form As String, payer As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub ResetDataTable(form As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub ResetExport(tableList As List(Of DataTable))
            Throw New NotImplementedException()
        End Sub

        Public Shared Property Result1094C As List(Of Object)

        Public Shared Property Result1095C As List(Of Object)

        Public Property SelectedItem As String

        Public Property SelectedValue As String

        Public ReadOnly Property SessionExpired As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property TableList As List(Of DataTable)

        Public Property TableListFor94C As List(Of DataTable)

        Public Function Update() As Object
            Throw New NotImplementedException()
        End Function

        Public Sub UpdateOptionToCalvitro(arg1 As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub Wait(arg1 As Integer)
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
