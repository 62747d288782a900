' FilerVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace ViewModel
    Public Class FilerVm
        Inherits BaseBusinessEntityVm

        Public Sub New()
        End Sub

        Public Sub New(currentMdiHostVm As MdiHostVm, filerId As Integer, Optional arg3 As String = Nothing)
            Throw New NotImplementedException()
        End Sub

        Public ReadOnly Property AddressLines1And2 As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Sub AutoCompleteCombo_KeyUp(country As ComboBox, arg2 As KeyEventArgs)
            Throw New NotImplementedException()
        End Sub

        Public Sub AutoCompleteCombo_Leave(country As ComboBox)
            Throw New NotImplementedException()
        End Sub

        Public ReadOnly Property CityProvincePostal As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property CountOfRecipients As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Sub DeleteTempStateCode()
            Throw New NotImplementedException()
        End Sub

        Public Property Fax As String

        Public ReadOnly Property FullPayerName As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Function GetData(currentFilerId As Integer) As FilerVm
            Throw New NotImplementedException()
        End Function

        Public Sub GetPayerRecipientData(currFilerId As Integer)
            Throw New NotImplementedException()
        End Sub

        Public Sub GetTaxPayerData(selectedFilerId As Integer)
            Throw New NotImplementedException()
        End Sub

        Public Property KindOfEmployer As String

        Public Property KindOfPayer As String

        Public ReadOnly Property LocationAndName As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property Recipients As BindingList(Of RecipientVm)

        Public Sub SaveTempStateCode(tempID As Integer)
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
