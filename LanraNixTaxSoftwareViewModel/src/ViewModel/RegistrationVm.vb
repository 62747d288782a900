' RegistrationVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class RegistrationVm
        Public Function CheckProductKey() As Boolean
            Throw New NotImplementedException()
        End Function

        Public ReadOnly Property EmailAndKey As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Function GetPartnerSite(key As String) As String
            Throw New NotImplementedException()
        End Function

        Public Sub HasRegistered()
            Throw New NotImplementedException()
        End Sub

        Public ReadOnly Property ProdKeyOnly As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Function SoftwareName() As String
            Throw New NotImplementedException()
        End Function

        Public Sub UpdateProductKey(productKey As String, softwareName As String, softwareNLicense As String, partnerSite As String, eHistory As String)
            Throw New NotImplementedException()
        End Sub

        Public Function ValidateProductKey(key As String, softwareNLicense As String) As Boolean
            Throw New NotImplementedException()
        End Function
    End Class
End Namespace
