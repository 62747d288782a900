' PrintTax5498: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Windows.Forms

Namespace ViewModel
    Public Class PrintTax5498
        Private ReadOnly _currentMdiHostVm As MdiHostVm

        Public Sub New(currentMdiHostVm As MdiHostVm)
            _currentMdiHostVm = currentMdiHostVm
        End Sub

        Public Shared Property bPrintError As Boolean

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            Throw New NotImplementedException()
        End Sub

        Public Sub Prepare5498(compID As String, recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub Print5498(output As String, areaTaxType As String, twipUpDown As String, twipLeftRight As String, twip2ndForm As String, printType As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub Print5498Instructions(arg1 As String, arg2 As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub PrintLast4Ssn()
            Throw New NotImplementedException()
        End Sub

        Public Sub PrintOnSecondForm(addPrint As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub SetNotPrinted5498(recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub SetPrinted5498(recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
