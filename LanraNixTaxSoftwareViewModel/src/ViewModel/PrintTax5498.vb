' PrintTax5498: prints Form 5498 through PrintTaxFormBase from its print view, with its boxes as data.
Imports System
Imports System.Windows.Forms

Namespace ViewModel
    Public Class PrintTax5498
        Inherits PrintTaxFormBase

        Public Sub New(currentMdiHostVm As MdiHostVm)
            ' With no view and no box spec, boxes are the Amt* and non-flag Is* columns. "Amt" is
            ' dropped from their labels.
            MyBase.New(currentMdiHostVm, "5498", "IrsFormData5498", Nothing, "", 2)
        End Sub

        ''' <summary>
        ''' Shared across every instance of this class.
        ''' </summary>
        Public Shared Property bPrintError As Boolean

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            ' Fills both lists from this filer's finished forms.
            Populate(currFilerId, payees, printed, sort, search, filingMethod)
        End Sub

        Public Sub Prepare5498(compID As String, recipId As String, trans As String)
            ' Queues one form for Print5498.
            Prepare(compID, recipId, trans)
        End Sub

        Public Sub Print5498(output As String, areaTaxType As String, twipUpDown As String, twipLeftRight As String, twip2ndForm As String, printType As String)
            ' areaTaxType is passed as the copy label. No year box is printed.
            Print(output, areaTaxType, twipUpDown, twipLeftRight, printType)
        End Sub

        Public Sub Print5498Instructions(output As String, copy As String)
            ' Uses the same instruction file as Form 1099-R.
            PrintInstructions(output, "i1099r and 5498.pdf")
        End Sub

        Public Sub PrintLast4Ssn()
            ' Only the next Print masks the recipient TIN.
            MaskLast4()
        End Sub

        Public Sub PrintOnSecondForm(addPrint As String)
            ' Text containing "And" adds two VOID forms, and text starting with "Void" adds one.
            ExtraPrinting(addPrint)
        End Sub

        Public Sub SetNotPrinted5498(recipId As String, trans As String)
            SetPrinted(recipId, False)
        End Sub

        Public Sub SetPrinted5498(recipId As String, trans As String)
            ' Marking printed moves the form to the printed list at the next Populate.
            SetPrinted(recipId, True)
        End Sub
    End Class
End Namespace
