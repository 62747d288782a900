' PrintTax1099B: prints Form 1099-B through PrintTaxFormBase from its print view, with its boxes as data.
Imports System
Imports System.Windows.Forms

Namespace ViewModel
    Public Class PrintTax1099B
        Inherits PrintTaxFormBase

        Public Sub New(currentMdiHostVm As MdiHostVm)
            ' Each "|"-separated "label=COLUMN[,COLUMN]" entry becomes one box, and a two-column
            ' box joins its columns' texts with a space, dropping empty ones. For example,
            ' StateTax1 = 12.5 and StateTax2 = 0 print "12.50". The named view replaces the base's
            ' default joined query, and 2 goes to TaxFormPdf as the page count.
            MyBase.New(currentMdiHostVm, "1099-B", "IrsFormData1099b", "viewForm1099bPerRecipientPerFiler", "1b Date acquired=DateAcquired|1c Date sold or disposed=DateSold|1d Proceeds=Proceeds|1e Cost or other basis=Costs|1f Accrued market discount=Market|1g Wash sale loss disallowed=WashSales|2 Short-term=ShortTerm|2 Long-term=LongTerm|2 Ordinary=Ordinary|4 Federal income tax withheld=FedTax|5 Noncovered security=Noncovered|6 Gross proceeds=GrossProceeds|6 Net proceeds=NetProceeds|7 Loss not allowed=LossNotAllowed|8 Profit on closed contracts=CurrentClosedContract|9 Unrealized profit prior year=PriorOpenContract|10 Unrealized profit current year=CurrentOpenContract|11 Aggregate profit=AggregateProfit|12 Basis reported to IRS=IrsReported|13 Bartering=Bartering|14-16 State tax withheld=StateTax1,StateTax2", 2)
        End Sub

        ''' <summary>
        ''' Shared, so one value is common to every instance of this class.
        ''' </summary>
        Public Shared Property BPrintError As Boolean

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            ' A filingMethod of 2 lists forms of every filing method. Any other value lists only
            ' forms whose IsCalviTro equals it, with NULL read as 0.
            Populate(currFilerId, payees, printed, sort, search, filingMethod)
        End Sub

        Public Sub Prepare1099B(compID As String, recipId As String, trans As String)
            ' Call once per chosen recipient before Print1099B, because each call queues one form.
            ' The "99999" entries queue a VOID form or nothing.
            Prepare(compID, recipId, trans)
        End Sub

        Public Sub Print1099B(output As String, copy As String, twipUpDown As String, twipLeftRight As String, twip2ndForm As String, printType As String)
            ' No calendar-year box is printed. The copy text becomes the "Copy …" label and part
            ' of the temporary file name, and the queue, masking and extra printing are cleared
            ' afterwards.
            Print(output, copy, twipUpDown, twipLeftRight, printType)
        End Sub

        Public Sub Print1099BInstructions(output As String, copy As String)
            PrintInstructions(output, "i1099b.pdf")
        End Sub

        Public Sub PrintLast4Ssn()
            MaskLast4()
        End Sub

        Public Sub PrintOnSecondForm(addPrint As String)
            ' Only affects the next Print. Text containing "And" adds two VOID forms, and text
            ' starting with "Void" adds one.
            ExtraPrinting(addPrint)
        End Sub

        Public Sub SetNotPrinted99B(recipId As String, trans As String)
            SetPrinted(recipId, False)
        End Sub

        Public Sub SetPrinted99B(recipId As String, trans As String)
            ' Writes IsPrinted for the form row, which moves it to the printed list at the next
            ' Populate.
            SetPrinted(recipId, True)
        End Sub
    End Class
End Namespace
