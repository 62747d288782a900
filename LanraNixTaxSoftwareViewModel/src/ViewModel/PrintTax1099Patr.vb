' PrintTax1099Patr: prints Form 1099-PATR through PrintTaxFormBase from its print view, with its boxes as data.
Imports System
Imports System.Windows.Forms

Namespace ViewModel
    Public Class PrintTax1099Patr
        Inherits PrintTaxFormBase

        Public Sub New(currentMdiHostVm As MdiHostVm)
            MyBase.New(currentMdiHostVm, "1099-PATR", "IrsFormData1099Patr", Nothing, "", 3)
        End Sub

        ''' <summary>
        ''' Shared across every instance of this class.
        ''' </summary>
        Public Shared Property BPrintError As Boolean

        Public Sub Combined1099Patr(compID As String, recipId As String, trans As String)
            ' The first combined row also copies the P_*, Filer*, PayerTin and Phone fields into
            ' the totals.
            Combine(compID, recipId, trans)
        End Sub

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            ' filingMethod 2 shows all forms. Other values filter on IsCalviTro.
            Populate(currFilerId, payees, printed, sort, search, filingMethod)
        End Sub

        Public Sub Prepare1099Patr(compID As String, recipId As String, trans As String)
            ' Queues one form for Print1099Patr.
            Prepare(compID, recipId, trans)
        End Sub

        Public Sub Print1099Patr(output As String, boxNum As String, twipUpDown As String, twipLeftRight As String, printType As String, printYear As Integer)
            ' boxNum is passed as the copy label. printYear of 2 or 4 prints that many trailing
            ' year characters.
            Print(output, boxNum, twipUpDown, twipLeftRight, printType, yearWidth:=printYear)
        End Sub

        Public Sub Print1099PatrInstructions(output As String, copy As String)
            PrintInstructions(output, "i1099patr.pdf")
        End Sub

        Public Sub PrintLast4Ssn()
            MaskLast4()
        End Sub

        Public Sub PrintOnBlankForm(addPrint As String)
            ' Adds VOID forms after the queued ones at the next Print.
            ExtraPrinting(addPrint)
        End Sub

        Public Sub PrintTotal(compID As String, trans As String)
            ' Queues the totals form and clears the running totals.
            AddTotal()
        End Sub

        Public Sub SetNotPrinted1099Patr(recipId As String, trans As String)
            SetPrinted(recipId, False)
        End Sub

        Public Sub SetPrinted1099Patr(recipId As String, trans As String)
            ' "99999" entries are not written.
            SetPrinted(recipId, True)
        End Sub
    End Class
End Namespace
