' RecipientVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Data

Namespace ViewModel
    Public Class RecipientVm
        Inherits BaseBusinessEntityVm

        Public Sub New()
        End Sub

        Public Sub New(currentMdiHostVm As MdiHostVm, parentFilerVm As FilerVm, recipientId As Integer)
            Throw New NotImplementedException()
        End Sub

        Public ReadOnly Property AvailableCompanyName As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property ControlId As String

        Public Property Description As String

        Public Function GetRecipientByTaxId(taxId As String, businessId As Integer) As DataTable
            Throw New NotImplementedException()
        End Function

        Public Property ParentCompany As String

        Public Property ParentFilerVm As FilerVm

        Public Property PersonNameFirst As String

        Public Property PersonNameLast As String

        Public Property PersonNameMiddle As String

        Public Property PersonNameSuffix As String

        Public ReadOnly Property TaxIdAndEntityName As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property
    End Class
End Namespace
