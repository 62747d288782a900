' PrintTax1095C: prints Form 1095-C through PrintTaxFormBase from its print view, with its boxes as data.
Imports System
Imports System.Windows.Forms

Namespace ViewModel
    Public Class PrintTax1095C
        Inherits PrintTaxFormBase

        Public Sub New(currentMdiHostVm As MdiHostVm)
            MyBase.New(currentMdiHostVm, "1095-C", "IrsFormData1095C", Nothing, "", 1)
        End Sub

        Public Shared Property BPrintError As Boolean

        Public Sub PopulateRecipientsForContinuation(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, portrait As Boolean, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            Populate(currFilerId, payees, printed, sort, search, filingMethod)
        End Sub

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, year As Boolean, state3C As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            Populate(currFilerId, payees, printed, sort, search, filingMethod)
        End Sub

        Public Sub Prepare1095C(compID As String, recipId As String, trans As String)
            Prepare(compID, recipId, trans)
        End Sub

        Public Sub Print1095C(output As String, port As String, printType As String, backPrint As String, cont As String, twipUpDown As String, twipLeftRight As String)
            Print(output, If(backPrint = "", "A", backPrint), twipUpDown, twipLeftRight, printType, port = "Landscape")
        End Sub

        Public Sub Print1095CInstructions(arg1 As String, arg2 As String, arg3 As String)
            PrintInstructions(arg1, "i109495c.pdf")
        End Sub

        Public Sub PrintLast4Ssn()
            MaskLast4()
        End Sub

        Public Sub SetNotPrinted1095C(recipId As String, trans As String)
            SetPrinted(recipId, False)
        End Sub

        Public Sub SetPrinted1095C(recipId As String, trans As String)
            SetPrinted(recipId, True)
        End Sub
    End Class
End Namespace
