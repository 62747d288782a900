' PrintTax1099C: prints Form 1099-C through PrintTaxFormBase from its print view, with its boxes as data.
Imports System
Imports System.Windows.Forms

Namespace ViewModel
    Public Class PrintTax1099C
        Inherits PrintTaxFormBase

        Public Sub New(currentMdiHostVm As MdiHostVm)
            ' Box 5 reads a Boolean column, so it prints "X" when true and blank otherwise. Zero
            ' amounts print blank. The value 3 is the page count handed to TaxFormPdf.
            MyBase.New(currentMdiHostVm, "1099-C", "IrsFormData1099C", "viewForm1099cPerRecipientPerFiler", "1 Date of identifiable event=EventDate|2 Amount of debt discharged=AmtDebt|3 Interest, if included in box 2=Interest|5 Debtor personally liable=IsLiable|7 Fair market value of property=Market", 3)
        End Sub

        Public Shared Property BPrintError As Boolean

        Public Sub Combined1099C(compID As String, recipId As String, trans As String)
            ' Adds this recipient's Decimal and Double columns into one running totals row. The
            ' first call also copies the payer fields into it, so the totals form keeps the payer
            ' block.
            Combine(compID, recipId, trans)
        End Sub

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            Populate(currFilerId, payees, printed, sort, search, filingMethod)
        End Sub

        Public Sub Prepare1099C(compID As String, recipId As String, trans As String)
            Prepare(compID, recipId, trans)
        End Sub

        Public Sub Print1099C(output As String, copy As String, twipUpDown As String, twipLeftRight As String, printType As String, printYear As Integer)
            ' printYear becomes yearWidth, so 2 prints the last two characters of the software tax
            ' year as the first box, "For calendar year". A value of 0 prints no such box.
            Print(output, copy, twipUpDown, twipLeftRight, printType, yearWidth:=printYear)
        End Sub

        Public Sub Print1099CInstructions(output As String, copy As String)
            ' Looked up in the Instructions folder beside the program.
            PrintInstructions(output, "i1099a and 1099c.pdf")
        End Sub

        Public Sub PrintLast4Ssn()
            ' Only the recipient TIN of the next Print is masked, as "***-**-" plus its last four
            ' characters. The payer TIN stays whole.
            MaskLast4()
        End Sub

        Public Sub PrintOnBlankForm(addPrint As String)
            ExtraPrinting(addPrint)
        End Sub

        Public Sub PrintTotal(compID As String, trans As String)
            ' Queues the totals built by Combined1099C and resets them, so the next Combine starts
            ' from zero. Without a prior Combine it adds nothing.
            AddTotal()
        End Sub

        Public Sub SetNotPrinted1099C(recipId As String, trans As String)
            SetPrinted(recipId, False)
        End Sub

        Public Sub SetPrinted1099C(recipId As String, trans As String)
            SetPrinted(recipId, True)
        End Sub
    End Class
End Namespace
