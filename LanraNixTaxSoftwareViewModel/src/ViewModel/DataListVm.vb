' DataListVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Collections.Generic
Imports System.Windows.Forms
Imports LanraNix.TaxSoftware.Enums

Namespace ViewModel
    Public Class DataListVm
        Private ReadOnly _currentMdiHostVm As MdiHostVm

        Private ReadOnly _formType As IrsFormType

        Public Sub New(currentMdiHostVm As MdiHostVm, formType As IrsFormType)
            _currentMdiHostVm = currentMdiHostVm
            _formType = formType
        End Sub

        Public Sub CollectFilledW2RecipientsChange(id As Integer, recipFormsReadyForFiling As DataGridView, statecode As String)
            Throw New NotImplementedException()
        End Sub

        Public ReadOnly Property Filers As List(Of FilerVm)
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Sub PopulateFilledRecipients(selectedFilerId As Integer, recipFormsReadyForFiling As DataGridView, getFillingMethod As Integer, colName As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub PopulateFilledRecipientsChange(selectedFilerId As Integer, recipFormsReadyForFiling As DataGridView, hasText As String, colName As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub PopulateFilledW2CRecipientsChange(selectedFilerId As Integer, recipFormsReadyForFiling As DataGridView, hasText As String, colName As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub PopulateNotFillRecipients(selectedFilerId As Integer, recipFormsNotReadyForFiling As DataGridView, topColIndex As Integer)
            Throw New NotImplementedException()
        End Sub

        Public Sub PopulateNotFillRecipientsChange(selectedFilerId As Integer, recipFormsNotReadyForFiling As DataGridView, hasText As String, topColIndex As Integer)
            Throw New NotImplementedException()
        End Sub

        Public Sub PopulateW2CFilledRecipients(selectedFilerId As Integer, recipFormsReadyForFiling As DataGridView, getFillingMethod As Integer, colName As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub SetRecordCount(recipFormsNotReadyForFiling As DataGridView, lCount As Label, recipFormsReadyForFiling As DataGridView, arg4 As Label)
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
