' PrintTax1095C: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Windows.Forms

Namespace ViewModel
    Public Class PrintTax1095C
        Private ReadOnly _currentMdiHostVm As MdiHostVm

        Public Sub New(currentMdiHostVm As MdiHostVm)
            _currentMdiHostVm = currentMdiHostVm
        End Sub

        Public Shared Property BPrintError As Boolean

        Public Sub PopulateRecipientsForContinuation(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, portrait As Boolean, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            Throw New NotImplementedException()
        End Sub

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, year As Boolean, state3C As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            Throw New NotImplementedException()
        End Sub

        Public Sub Prepare1095C(compID As String, recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub Print1095C(output As String, port As String, printType As String, backPrint As String, cont As String, twipUpDown As String, twipLeftRight As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub Print1095CInstructions(arg1 As String, arg2 As String, arg3 As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub PrintLast4Ssn()
            Throw New NotImplementedException()
        End Sub

        Public Sub SetNotPrinted1095C(recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub SetPrinted1095C(recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
