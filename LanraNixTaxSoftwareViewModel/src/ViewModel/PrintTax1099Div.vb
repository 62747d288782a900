' PrintTax1099Div: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Windows.Forms

Namespace ViewModel
    Public Class PrintTax1099Div
        Private ReadOnly _currentMdiHostVm As MdiHostVm

        Public Sub New(currentMdiHostVm As MdiHostVm)
            _currentMdiHostVm = currentMdiHostVm
        End Sub

        Public Shared Property BPrintError As Boolean

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            Throw New NotImplementedException()
        End Sub

        Public Sub Prepare1099Div(compID As String, recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub Print1099Div(output As String, copy As String, twipUpDown As String, twipLeftRight As String, printType As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub Print1099DivInstructions(arg1 As String, arg2 As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub PrintLast4Ssn()
            Throw New NotImplementedException()
        End Sub

        Public Sub PrintOnSecondForm(addPrint As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub SetNotPrinted99Div(recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub SetPrinted99Div(recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
