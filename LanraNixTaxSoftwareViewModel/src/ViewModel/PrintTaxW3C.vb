' PrintTaxW3C: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Data
Imports System.Windows.Forms

Namespace ViewModel
    Public Class PrintTaxW3C
        Private ReadOnly _currentMdiHostVm As MdiHostVm

        Public Sub New(currentMdiHostVm As MdiHostVm)
            _currentMdiHostVm = currentMdiHostVm
        End Sub

        Public Shared Property BPrintError As Boolean

        Public Shared Property DtTaxStates As DataTable

        Public Shared Property DtYear As DataTable

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, year As String, state3C As String, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            Throw New NotImplementedException()
        End Sub

        Public Sub PrepareW3CByFilerByState(compID As String, tmpStateCodeCorrect As String, tmpStateCodeCorrectID As String, tmpStateCode As String, tmpStateCodeID As String, year As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub PrintW3C(arg1 As String, arg2 As String, twipUpDown As String, twipLeftRight As String, prtOption As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub RetrieveTaxStates(compID As String, getFillingMethod As Integer, year As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub RetrieveYearData(compID As Integer, notCalvitroFiling As Integer)
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
