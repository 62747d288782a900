' PrintTax1099R: prints Form 1099-R through PrintTaxFormBase from its print view, with its boxes as data.
Imports System
Imports System.Windows.Forms

Namespace ViewModel
    Public Class PrintTax1099R
        Inherits PrintTaxFormBase

        Public Sub New(currentMdiHostVm As MdiHostVm)
            ' Is* columns print "X" when true, as with box 2b. The last entry has no box number,
            ' so its label is just "Date of payment". The value 2 is the page count.
            MyBase.New(currentMdiHostVm, "1099-R", "IrsFormData1099R", "viewForm1099rPerRecipientPerFiler", "1 Gross distribution=AmtGrossDistribution|2a Taxable amount=AmtTaxable|2b Taxable amount not determined=IsNotDetermined|2b Total distribution=IsTotalDistribution|3 Capital gain=AmtCapitalGain|4 Federal income tax withheld=AmtFederalTax|5 Employee contributions/insurance premiums=AmtInsurance|6 Net unrealized appreciation=AmtSecurities|7 IRA/SEP/SIMPLE=IsIRASEPSIMPLE|8 Other=AmtOther|9b Total employee contributions=AmtTotalContribution|10 Amount allocable to IRR=AmtToIRR|Date of payment=PaymentDate", 2)
        End Sub

        ''' <summary>
        ''' Shared across every instance of this class.
        ''' </summary>
        Public Shared Property BPrintError As Boolean

        Public Sub Combined1099R(compID As String, recipId As String, trans As String)
            ' Sums Decimal and Double columns. For example, AmtTaxable values 100 and 250.5 give
            ' 350.50 on the totals form.
            Combine(compID, recipId, trans)
        End Sub

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            ' Lists finished forms of the filer, not printed and printed apart.
            Populate(currFilerId, payees, printed, sort, search, filingMethod)
        End Sub

        Public Sub Prepare1099R(compID As String, recipId As String, trans As String)
            ' Queues one form. An unmatched row is skipped without error.
            Prepare(compID, recipId, trans)
        End Sub

        Public Sub Print1099R(output As String, boxNum As String, twipUpDown As String, twipLeftRight As String, twip2ndForm As String, printType As String)
            ' No calendar-year box is printed. The queue is cleared even if printing fails.
            Print(output, boxNum, twipUpDown, twipLeftRight, printType)
        End Sub

        Public Sub Print1099RInstructions(output As String, copy As String)
            ' Uses the same instruction file as Form 5498.
            PrintInstructions(output, "i1099r and 5498.pdf")
        End Sub

        Public Sub PrintLast4Ssn()
            MaskLast4()
        End Sub

        Public Sub PrintOnSecondForm(addPrint As String)
            ' A VOID form added this way has only the form name, copy label and "VOID".
            ExtraPrinting(addPrint)
        End Sub

        Public Sub PrintTotal(compID As String, trans As String)
            ' Queues the totals built by Combined1099R and resets them.
            AddTotal()
        End Sub

        Public Sub SetNotPrinted99R(recipId As String, trans As String)
            SetPrinted(recipId, False)
        End Sub

        Public Sub SetPrinted99R(recipId As String, trans As String)
            SetPrinted(recipId, True)
        End Sub
    End Class
End Namespace
