' AboutThisSoftwareVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports LanraNix.TaxSoftware.Enums

Namespace ViewModel
    Public Class AboutThisSoftwareVm
        Private ReadOnly _softwareVersion As ApplicationPermissionEnum

        Public Sub New(softwareVersion As ApplicationPermissionEnum)
            _softwareVersion = softwareVersion
        End Sub

        Public ReadOnly Property About As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property AcaTitle As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Function GetSoftwareProductKey() As String
            Throw New NotImplementedException()
        End Function

        Public ReadOnly Property KeyTestEntry As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property KeyUpdate As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property SoftwareName As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property
    End Class
End Namespace
