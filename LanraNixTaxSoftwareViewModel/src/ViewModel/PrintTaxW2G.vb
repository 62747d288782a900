' PrintTaxW2G: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Windows.Forms

Namespace ViewModel
    Public Class PrintTaxW2G
        Private ReadOnly _currentMdiHostVm As MdiHostVm

        Public Sub New(currentMdiHostVm As MdiHostVm)
            _currentMdiHostVm = currentMdiHostVm
        End Sub

        Public Shared Property bPrintError As Boolean

        Public Sub CombinedW2G(compID As String, recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            Throw New NotImplementedException()
        End Sub

        Public Sub PrepareW2G(compID As String, recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub PrintLast4Ssn()
            Throw New NotImplementedException()
        End Sub

        Public Sub PrintOnSecondForm(addPrint As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub PrintTotal(compID As String, trans As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub PrintW2G(output As String, areaTaxType As String, twipUpDown As String, twipLeftRight As String, printType As String, printYear As Integer)
            Throw New NotImplementedException()
        End Sub

        Public Sub PrintW2GInstructions(arg1 As String, arg2 As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub SetNotPrintedW2G(recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub SetPrintedW2G(recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
