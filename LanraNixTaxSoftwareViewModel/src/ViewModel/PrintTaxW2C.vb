' PrintTaxW2C: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Data
Imports System.Windows.Forms

Namespace ViewModel
    Public Class PrintTaxW2C
        Private ReadOnly _currentMdiHostVm As MdiHostVm

        Public Sub New(currentMdiHostVm As MdiHostVm)
            _currentMdiHostVm = currentMdiHostVm
        End Sub

        Public Shared Property BPrintError As Boolean

        Public Shared Property DtTaxYear As DataTable

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As String, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            Throw New NotImplementedException()
        End Sub

        Public Sub PrepareW2C(compID As String, recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub PrintW2C(output As String, tempForm As String, twipUpDown As String, twipLeftRight As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub RetrieveTaxYear(compID As Object, arg2 As Integer)
            Throw New NotImplementedException()
        End Sub

        Public Sub SetNotPrintedW2C(recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub SetPrintedW2C(recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
