' RolloverDataVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System

Namespace ViewModel
    Public Class RolloverDataVm
        Inherits BaseFormPopupVm

        Public Function CheckIsRegistration() As String
            Throw New NotImplementedException()
        End Function

        Public Function CheckLastYearDataImport() As String
            Throw New NotImplementedException()
        End Function

        Public Function DisplayPriorYearLocation() As String
            Throw New NotImplementedException()
        End Function

        Public Function GetPriorYearVersion() As Object
            Throw New NotImplementedException()
        End Function

        Public ReadOnly Property LocalDirectory As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Function PayerTableExist() As Boolean
            Throw New NotImplementedException()
        End Function

        Public ReadOnly Property PriorDb As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Sub UpdatePriorYearImportWhenExit(path As String, arg2 As String)
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
