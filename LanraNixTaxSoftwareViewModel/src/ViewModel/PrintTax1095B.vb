' PrintTax1095B: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Windows.Forms

Namespace ViewModel
    Public Class PrintTax1095B
        Private ReadOnly _currentMdiHostVm As MdiHostVm

        Public Sub New(currentMdiHostVm As MdiHostVm)
            _currentMdiHostVm = currentMdiHostVm
        End Sub

        Public Shared Property BPrintError As Boolean

        Public Sub PopulateRecipientsForContinuation(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            Throw New NotImplementedException()
        End Sub

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            Throw New NotImplementedException()
        End Sub

        Public Sub Prepare1095B(compID As String, recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub Print1095B(output As String, port As String, printType As String, backPrint As String, cont As String, twipUpDown As String, twipLeftRight As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub Print1095BInstructions(arg1 As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub PrintLast4Ssn()
            Throw New NotImplementedException()
        End Sub

        Public Sub SetNotPrinted1095B(recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub SetPrinted1095B(recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
