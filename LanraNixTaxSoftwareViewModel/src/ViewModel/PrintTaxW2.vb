' PrintTaxW2: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Windows.Forms

Namespace ViewModel
    Public Class PrintTaxW2
        Private ReadOnly _currentMdiHostVm As MdiHostVm

        Public Sub New(currentMdiHostVm As MdiHostVm)
            _currentMdiHostVm = currentMdiHostVm
        End Sub

        Public Shared Property BPrintError As Boolean

        Public Sub CombinedW2(compID As String, recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            Throw New NotImplementedException()
        End Sub

        Public Sub PrepareW2(compID As String, recipId As String, trans As String)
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

        Public Sub PrintW2(arg1 As String, arg2 As String, arg3 As String, arg4 As String, arg5 As String, arg6 As String, arg7 As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub PrintW2Instructions(arg1 As String, arg2 As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub SetNotPrintedW2(recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub SetPrintedW2(recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
