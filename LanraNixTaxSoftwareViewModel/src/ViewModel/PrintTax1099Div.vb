' PrintTax1099Div: prints Form 1099-DIV through PrintTaxFormBase from its print view, with its boxes as data.
Imports System
Imports System.Windows.Forms

Namespace ViewModel
    Public Class PrintTax1099Div
        Inherits PrintTaxFormBase

        Public Sub New(currentMdiHostVm As MdiHostVm)
            ' Nothing as the source selects the base's join of form, recipient, filer and entity
            ' tables. An empty box spec makes BoxesOf show every Amt* column (label without "Amt")
            ' and Is* column that is not a status flag.
            MyBase.New(currentMdiHostVm, "1099-DIV", "IrsFormData1099Div", Nothing, "", 2)
        End Sub

        ''' <summary>
        ''' Shared across every instance of this class.
        ''' </summary>
        Public Shared Property BPrintError As Boolean

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            ' Fills the two lists from finished forms of this filer, split by IsPrinted.
            Populate(currFilerId, payees, printed, sort, search, filingMethod)
        End Sub

        Public Sub Prepare1099Div(compID As String, recipId As String, trans As String)
            ' Queues one form for the next Print1099Div. A row that does not belong to compID is
            ' skipped.
            Prepare(compID, recipId, trans)
        End Sub

        Public Sub Print1099Div(output As String, copy As String, twipUpDown As String, twipLeftRight As String, printType As String)
            ' Prints without a calendar-year box.
            Print(output, copy, twipUpDown, twipLeftRight, printType)
        End Sub

        Public Sub Print1099DivInstructions(output As String, copy As String)
            PrintInstructions(output, "i1099div.pdf")
        End Sub

        Public Sub PrintLast4Ssn()
            MaskLast4()
        End Sub

        Public Sub PrintOnSecondForm(addPrint As String)
            ' Takes effect at the next Print only, then it is cleared.
            ExtraPrinting(addPrint)
        End Sub

        Public Sub SetNotPrinted99Div(recipId As String, trans As String)
            SetPrinted(recipId, False)
        End Sub

        Public Sub SetPrinted99Div(recipId As String, trans As String)
            ' Special "99999" entries are skipped, since they have no row.
            SetPrinted(recipId, True)
        End Sub
    End Class
End Namespace
