' PrintTax1098: prints Form 1098 through PrintTaxFormBase from its print view, with its boxes as data.
Imports System
Imports System.Windows.Forms

Namespace ViewModel
    ''' <summary>
    ''' Prints Form 1098 through PrintTaxFormBase. Besides the usual Populate, Prepare, Print and
    ''' SetPrinted wrappers, it exposes the base's Combine, ExtraPrinting and AddTotal. It passes 2
    ''' as the constructor's last argument, where the 1098-E, 1098-T and 1099-A classes pass 3.
    ''' </summary>
    Public Class PrintTax1098
        Inherits PrintTaxFormBase

        Public Sub New(currentMdiHostVm As MdiHostVm)
            ' Box 8 joins the four description columns DESC1 to DESC4 into one property address
            ' entry; every other entry maps a single column.
            MyBase.New(currentMdiHostVm, "1098", "IrsFormData1098", "viewForm1098PerRecipientPerFiler", "1 Mortgage interest received=INTEREST|2 Outstanding mortgage principal=OutstandingMortgage|3 Mortgage origination date=OriginationDate|4 Refund of overpaid interest=OVERPAID|5 Mortgage insurance premiums=INSURANCE|6 Points paid=POINTPAID|7 Address same as payer=SameAddress|8 Address of property=DESC1,DESC2,DESC3,DESC4|9 Number of properties=NUMBERMORTGAGE|11 Acquisition date=AcquisitionDate", 2)
        End Sub

        Public Shared Property BPrintError As Boolean

        ''' <summary>
        ''' Combine receives the same three arguments that Prepare1098 hands to Prepare.
        ''' </summary>
        Public Sub Combined1098(compID As String, recipId As String, trans As String)
            Combine(compID, recipId, trans)
        End Sub

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            Populate(currFilerId, payees, printed, sort, search, filingMethod)
        End Sub

        Public Sub Prepare1098(compID As String, recipId As String, trans As String)
            Prepare(compID, recipId, trans)
        End Sub

        Public Sub Print1098(output As String, type As String, twipUpDown As String, twipLeftRight As String, printType As String, printYear As Integer)
            ' printYear reaches the base as the named argument yearWidth, not as a positional
            ' print option.
            Print(output, type, twipUpDown, twipLeftRight, printType, yearWidth:=printYear)
        End Sub

        Public Sub Print1098Instructions(output As String, copy As String)
            PrintInstructions(output, "i1098.pdf")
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

        Public Sub SetNotPrinted1098(recipId As String, trans As String)
            ' SetNotPrinted1098 and SetPrinted1098 differ only in the flag they pass to
            ' SetPrinted.
            SetPrinted(recipId, False)
        End Sub

        Public Sub SetPrinted1098(recipId As String, trans As String)
            SetPrinted(recipId, True)
        End Sub
    End Class
End Namespace
