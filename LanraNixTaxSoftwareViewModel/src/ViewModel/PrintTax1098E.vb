' PrintTax1098E: prints Form 1098-E through PrintTaxFormBase from its print view, with its boxes as data.
Imports System
Imports System.Windows.Forms

Namespace ViewModel
    ''' <summary>
    ''' Prints Form 1098-E through PrintTaxFormBase. The public methods are one-line wrappers over
    ''' Populate, Prepare, Combine, Print, PrintInstructions, MaskLast4, ExtraPrinting, AddTotal and
    ''' SetPrinted.
    ''' </summary>
    Public Class PrintTax1098E
        Inherits PrintTaxFormBase

        Public Sub New(currentMdiHostVm As MdiHostVm)
            ' Passes Nothing for the view and "" for the spec, unlike PrintTax1098T, which names
            ' its view and boxes; the last argument is 3, as for 1098-T.
            MyBase.New(currentMdiHostVm, "1098-E", "IrsFormData1098E", Nothing, "", 3)
        End Sub

        Public Shared Property BPrintError As Boolean

        Public Sub Combined1098E(compID As String, recipId As String, trans As String)
            Combine(compID, recipId, trans)
        End Sub

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            Populate(currFilerId, payees, printed, sort, search, filingMethod)
        End Sub

        Public Sub Prepare1098E(compID As String, recipId As String, trans As String)
            Prepare(compID, recipId, trans)
        End Sub

        Public Sub Print1098E(output As String, copy As String, twipUpDown As String, twipLeftRight As String, twip2ndForm As String, printType As String)
            ' The copy comes from the caller here, not fixed to "A" as in the 1094-C and 1096
            ' classes.
            Print(output, copy, twipUpDown, twipLeftRight, printType)
        End Sub

        Public Sub Print1098EInstructions(output As String, copy As String)
            ' Shares one instructions PDF with PrintTax1098T.
            PrintInstructions(output, "i1098e and 1098t.pdf")
        End Sub

        Public Sub PrintLast4Ssn()
            MaskLast4()
        End Sub

        Public Sub PrintOnBlankForm(addPrint As String)
            ExtraPrinting(addPrint)
        End Sub

        Public Sub PrintTotal(compID As String, trans As String)
            AddTotal()
        End Sub

        Public Sub SetNotPrinted1098E(recipId As String, trans As String)
            SetPrinted(recipId, False)
        End Sub

        Public Sub SetPrinted1098E(recipId As String, trans As String)
            SetPrinted(recipId, True)
        End Sub
    End Class
End Namespace
