' PrintTax1094C: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Windows.Forms

Namespace ViewModel
    Public Class PrintTax1094C
        Private ReadOnly _currentMdiHostVm As MdiHostVm

        Public Sub New(currentMdiHostVm As MdiHostVm)
            _currentMdiHostVm = currentMdiHostVm
        End Sub

        Public Shared Property BPrintError As Boolean

        Public Function PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean) As String
            Throw New NotImplementedException()
        End Function

        Public Sub Prepare1094C(compID As String, items As Integer, arg3 As Boolean)
            Throw New NotImplementedException()
        End Sub

        Public Sub Print1094C(arg1 As String, twipUpDown As String, twipLeftRight As String, prtOption As String, opt As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub SetNotPrinted1094C(recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub SetPrinted1094C(recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
