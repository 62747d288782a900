' PrintTax1099Misc: prints Form 1099-MISC through PrintTaxFormBase from its print view, with its boxes as data.
Imports System
Imports System.Windows.Forms

Namespace ViewModel
    Public Class PrintTax1099Misc
        Inherits PrintTaxFormBase

        Public Sub New(currentMdiHostVm As MdiHostVm)
            ' Only the text after "=" is split on commas, so a comma in a label such as "$5,000"
            ' is harmless. Box 17, for example, joins P_STATE1, P_STATEID1, P_STATE2 and
            ' P_STATEID2 with spaces. A label must not contain "=" or "|". A column missing from
            ' the view prints blank.
            MyBase.New(currentMdiHostVm, "1099-MISC", "IrsFormData1099Misc", "viewForm1099miscPerRecipientPerFiler", "1 Rents=RENTS|2 Royalties=ROYALTY|3 Other income=OTHER_INC|4 Federal income tax withheld=FEDTX_WH|5 Fishing boat proceeds=FISH_BOAT|6 Medical and health care payments=MED_PMTS|7 Direct sales of $5,000 or more=DIR_SALES|8 Substitute payments in lieu of dividends=SUB_PMTS|9 Crop insurance proceeds=CROP_INS|10 Gross proceeds paid to an attorney=ATTORNEYPAID|12 Section 409A deferrals=Deferral409A|13 FATCA filing requirement=FATCA|14 Excess golden parachute payments=PARACHUTE|15 Nonqualified deferred compensation=Income409A|16 State tax withheld=STATETX1,STATETX2|17 State/Payer's state no.=P_STATE1,P_STATEID1,P_STATE2,P_STATEID2|18 State income=STATEINC1,STATEINC2", 2)
        End Sub

        ''' <summary>
        ''' Shared across every instance of this class.
        ''' </summary>
        Public Shared Property BPrintError As Boolean

        Public Sub Combined1099Misc(compId As String, recipId As String, transId As String)
            ' Call for each recipient to total, then PrintTotal queues the totals form. Payer
            ' columns come from the first combined row.
            Combine(compId, recipId, transId)
        End Sub

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            ' Rows are sorted by the chosen key. A sort other than first, last or company name
            ' orders them by the decrypted TIN as text.
            Populate(currFilerId, payees, printed, sort, search, filingMethod)
        End Sub

        Public Sub Prepare1099Misc(compId As String, recipId As String, transId As String)
            ' Queues one form. Forms print in the order they were queued.
            Prepare(compId, recipId, transId)
        End Sub

        Public Sub Print1099Misc(output As String, formType As String, twipUpDown As String, twipLeftRight As String, printType As String)
            ' Print all queued forms into one temporary PDF, then view or print it.
            Print(output, formType, twipUpDown, twipLeftRight, printType)
        End Sub

        Public Sub Print1099MiscInstructions(output As String, copy As String)
            PrintInstructions(output, "i1099msc.pdf")
        End Sub

        Public Sub PrintLast4Ssn()
            MaskLast4()
        End Sub

        Public Sub PrintOnSecondForm(addPrint As String)
            ExtraPrinting(addPrint)
        End Sub

        Public Sub PrintTotal(compID As String, trans As String)
            ' Queues the Combine totals after the forms already queued, then resets them.
            AddTotal()
        End Sub

        Public Sub SetNotPrinted99Misc(recipId As String, trans As String)
            SetPrinted(recipId, False)
        End Sub

        Public Sub SetPrinted99Misc(recipId As String, transId As String)
            ' Marks the row printed. "99999" is ignored.
            SetPrinted(recipId, True)
        End Sub
    End Class
End Namespace
