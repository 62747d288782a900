' PrintTaxW2G: prints Form W-2G through PrintTaxFormBase from its print view, with its boxes as data.
Imports System
Imports System.Windows.Forms

Namespace ViewModel
    ''' <summary>
    ''' Links Form W-2G printing to PrintTaxFormBase, each public method passing its work to one
    ''' base method. Unlike the W-2 class, the constructor gives the base no view and an empty box
    ''' map.
    ''' </summary>
    Public Class PrintTaxW2G
        Inherits PrintTaxFormBase

        Public Sub New(currentMdiHostVm As MdiHostVm)
            MyBase.New(currentMdiHostVm, "W-2G", "IrsFormDataW2G", Nothing, "", 2)
        End Sub

        Public Shared Property bPrintError As Boolean

        Public Sub CombinedW2G(compID As String, recipId As String, trans As String)
            Combine(compID, recipId, trans)
        End Sub

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            Populate(currFilerId, payees, printed, sort, search, filingMethod)
        End Sub

        Public Sub PrepareW2G(compID As String, recipId As String, trans As String)
            Prepare(compID, recipId, trans)
        End Sub

        Public Sub PrintLast4Ssn()
            MaskLast4()
        End Sub

        Public Sub PrintOnSecondForm(addPrint As String)
            ExtraPrinting(addPrint)
        End Sub

        Public Sub PrintTotal(compID As String, trans As String)
            AddTotal()
        End Sub

        Public Sub PrintW2G(output As String, areaTaxType As String, twipUpDown As String, twipLeftRight As String, printType As String, printYear As Integer)
            ' printYear reaches the base as the named argument yearWidth, which no other Print
            ' call in this class sets, and areaTaxType fills the copy slot.
            Print(output, areaTaxType, twipUpDown, twipLeftRight, printType, yearWidth:=printYear)
        End Sub

        Public Sub PrintW2GInstructions(output As String, copy As String)
            PrintInstructions(output, "iw2g.pdf")
        End Sub

        Public Sub SetNotPrintedW2G(recipId As String, trans As String)
            SetPrinted(recipId, False)
        End Sub

        Public Sub SetPrintedW2G(recipId As String, trans As String)
            SetPrinted(recipId, True)
        End Sub
    End Class
End Namespace
