' BaseBusinessEntityVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class BaseBusinessEntityVm
        Public Property AddressLine1 As String

        Public Property AddressLine2 As String

        Public Property CheckSave As String

        Public Property City As String

        Public Property ContactEmail As String

        Public Property ContactPerson As String

        Public Property CountryCode As String

        Public Sub Delete()
            Throw New NotImplementedException()
        End Sub

        Public Property Email As String

        Public Property EntityName1 As String

        Public Property EntityName2 As String

        Public Property Id As Integer

        Public ReadOnly Property IsDirty As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property IsFormLink As Boolean

        Public Property IsTaxIdSsn As Boolean

        Public Property OfficeLocationCode As String

        Public Property Phone As PhoneNumberVm

        Public Property PostalCode As String

        Public Property Reload As Integer

        Public Property StateOrProvince As String

        Public Property TaxId As String

        Public ReadOnly Property TaxIdFormatted As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Function Update() As Object
            Throw New NotImplementedException()
        End Function

        Public Property BusinessEntityId As Integer
    End Class
End Namespace
