' PrintTax1096: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Data

Namespace ViewModel
    Public Class PrintTax1096
        Private ReadOnly _currentMdiHostVm As MdiHostVm

        Public Sub New(currentMdiHostVm As MdiHostVm)
            _currentMdiHostVm = currentMdiHostVm
        End Sub

        Public Shared Property BPrintError As Boolean

        Public Sub ConvertAllToFinished(taxFormTable As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub ConvertListOfFinishedTaxForm(taxFormTable As String, recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub

        Public Shared Property DtTax As DataTable

        Public Sub Prepare1096ByMethod(compID As String, taxFormTable As String, getFillingMethod As Integer, corrected As Integer)
            Throw New NotImplementedException()
        End Sub

        Public Sub Print1096(arg1 As String, twipUpDown As String, twipLeftRight As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub RetrieveTaxData(filer As String, notCalvitroFiling As Integer, isCorrected As Boolean, getFillingMethod As Integer)
            Throw New NotImplementedException()
        End Sub

        Public Sub RevertTaxFormToUnFinished(taxFormTable As String)
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
