' PrintTaxW3: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Data
Imports System.Windows.Forms

Namespace ViewModel
    Public Class PrintTaxW3
        Private ReadOnly _currentMdiHostVm As MdiHostVm

        Public Sub New(currentMdiHostVm As MdiHostVm)
            _currentMdiHostVm = currentMdiHostVm
        End Sub

        Public Shared Property BPrintError As Boolean

        Public Sub ConvertAllW2ToFinished()
            Throw New NotImplementedException()
        End Sub

        Public Sub ConvertListOfFinishedW2(recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub

        Public Shared Property DtTax As DataTable

        Public Shared Property DtTaxStates As DataTable

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As String, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            Throw New NotImplementedException()
        End Sub

        Public Sub PrepareW3ByFilerByState(compID As String, state As String, stateId As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub PrintW3(arg1 As String, arg2 As String, twipUpDown As String, twipLeftRight As String, prtOption As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub RetrieveTaxData(compID As Object, notCalvitroFiling As Integer)
            Throw New NotImplementedException()
        End Sub

        Public Sub RetrieveTaxDataByState(compID As String, state As String, stateId As String, getFillingMethod As Integer)
            Throw New NotImplementedException()
        End Sub

        Public Sub RetrieveTaxStates(compID As Object, notCalvitroFiling As Integer)
            Throw New NotImplementedException()
        End Sub

        Public Sub RevertW2ToUnFinished()
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
