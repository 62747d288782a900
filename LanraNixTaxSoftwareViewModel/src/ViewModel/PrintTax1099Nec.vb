' PrintTax1099Nec: prints Form 1099-NEC through PrintTaxFormBase from its print view, with its boxes as data.
Imports System
Imports System.Windows.Forms

Namespace ViewModel
    Public Class PrintTax1099Nec
        Inherits PrintTaxFormBase

        Public Sub New(currentMdiHostVm As MdiHostVm)
            ' Box 6 joins four columns, so two states print on one line, for example "state id
            ' state id". The value 3 is passed as the page count.
            MyBase.New(currentMdiHostVm, "1099-NEC", "IrsFormData1099Nec", "viewForm1099NecPerRecipientPerFiler", "1 Nonemployee compensation=Non_Emp|4 Federal income tax withheld=FEDTX_WH|5 State tax withheld=STATETX1,STATETX2|6 State/Payer's state no.=P_STATE1,P_STATEID1,P_STATE2,P_STATEID2|7 State income=STATEINC1,STATEINC2", 3)
        End Sub

        ''' <summary>
        ''' Shared across every instance of this class.
        ''' </summary>
        Public Shared Property BPrintError As Boolean

        Public Sub Combined1099Nec(compId As String, recipId As String, transId As String)
            ' Numeric columns of this recipient are added into the totals. Non-numeric ones other
            ' than payer fields stay blank on the totals form.
            Combine(compId, recipId, transId)
        End Sub

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            ' Binds the lists with Id as the value member, which is the form row Id later passed
            ' as recipId.
            Populate(currFilerId, payees, printed, sort, search, filingMethod)
        End Sub

        Public Sub Prepare1099Nec(compId As String, recipId As String, transId As String)
            ' Fetches the row only when both the payer and the Id match. Otherwise nothing is
            ' queued.
            Prepare(compId, recipId, transId)
        End Sub

        Public Sub Print1099Nec(output As String, formType As String, twipUpDown As String, twipLeftRight As String, printType As String)
            ' formType is the copy label. No year box is printed.
            Print(output, formType, twipUpDown, twipLeftRight, printType)
        End Sub

        Public Sub Print1099NecInstructions(output As String, copy As String)
            ' Uses the same instruction file as 1099-MISC.
            PrintInstructions(output, "i1099msc.pdf")
        End Sub

        Public Sub PrintLast4Ssn()
            MaskLast4()
        End Sub

        Public Sub PrintOnBlankForm(addPrint As String)
            ExtraPrinting(addPrint)
        End Sub

        Public Sub PrintTotal(compID As String, trans As String)
            ' Adds the totals only if Combined1099Nec ran since the last PrintTotal.
            AddTotal()
        End Sub

        Public Sub SetNotPrinted99Nec(recipId As String, trans As String)
            SetPrinted(recipId, False)
        End Sub

        Public Sub SetPrinted99Nec(recipId As String, transId As String)
            ' Writes IsPrinted directly, so the list split changes at the next Populate.
            SetPrinted(recipId, True)
        End Sub
    End Class
End Namespace
