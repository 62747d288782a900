' PrintTax1098: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Windows.Forms

Namespace ViewModel
    Public Class PrintTax1098
        Private ReadOnly _currentMdiHostVm As MdiHostVm

        Public Sub New(currentMdiHostVm As MdiHostVm)
            _currentMdiHostVm = currentMdiHostVm
        End Sub

        Public Shared Property BPrintError As Boolean

        Public Sub Combined1098(compID As String, recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            Throw New NotImplementedException()
        End Sub

        Public Sub Prepare1098(compID As String, recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub Print1098(output As String, type As String, twipUpDown As String, twipLeftRight As String, printType As String, printYear As Integer)
            Throw New NotImplementedException()
        End Sub

        Public Sub Print1098Instructions(arg1 As String, arg2 As String)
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

        Public Sub SetNotPrinted1098(recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub SetPrinted1098(recipId As String, trans As String)
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
