' PrintTax1094B: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Windows.Forms

Namespace ViewModel
    Public Class PrintTax1094B
        Private ReadOnly _currentMdiHostVm As MdiHostVm

        Public Sub New(currentMdiHostVm As MdiHostVm)
            _currentMdiHostVm = currentMdiHostVm
        End Sub

        Public Shared Property BPrintError As Boolean

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            Throw New NotImplementedException()
        End Sub

        Public Sub Prepare1094B(compID As String, items As Integer)
            Throw New NotImplementedException()
        End Sub

        Public Sub Print1094B(arg1 As String, arg2 As String, twipUpDown As String, twipLeftRight As String, prtOption As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub SetNotPrinted1094B(recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub SetPrinted1094B(recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
