' PrintTaxW2: prints Form W-2 through PrintTaxFormBase from its print view, with its boxes as data.
Imports System
Imports System.Windows.Forms

Namespace ViewModel
    ''' <summary>
    ''' Links Form W-2 printing to PrintTaxFormBase. The constructor gives the base the form name,
    ''' the IrsFormDataW2 table, the viewFormW2PerRecipientPerFiler view and a box map. Each public
    ''' method passes its work to exactly one base method under a W-2-specific name, so the printing
    ''' logic stays in the base.
    ''' </summary>
    Public Class PrintTaxW2
        Inherits PrintTaxFormBase

        Public Sub New(currentMdiHostVm As MdiHostVm)
            ' In the box map, entries are separated by "|", each entry is "box label=columns", and
            ' a box with more than one value lists its columns with commas. For example, 12a reads
            ' CodeA then AmtA, and box 14 takes two label and amount pairs. The names must match
            ' the columns of the form's data source.
            MyBase.New(currentMdiHostVm, "W-2", "IrsFormDataW2", "viewFormW2PerRecipientPerFiler", "1 Wages, tips, other compensation=Wages|2 Federal income tax withheld=FEDTX_WH|3 Social security wages=SS_WAGES|4 Social security tax withheld=SSTX_WH|5 Medicare wages and tips=MED_WAGES|6 Medicare tax withheld=MEDTX_WH|7 Social security tips=SS_TIPS|8 Allocated tips=ALLOC_TIPS|9 Verification code=VerificationCode|10 Dependent care benefits=DEP_BENF|11 Nonqualified plans=NON_PLAN|12a=CodeA,AmtA|12b=CodeB,AmtB|12c=CodeC,AmtC|12d=CodeD,AmtD|13 Statutory employee=IsStatutoryEmployee|13 Retirement plan=IsRetirementPlan|13 Third-party sick pay=IsThirdPartySickPay|14 Other=OtherLine1,OtherAmtLine1,OtherLine2,OtherAmtLine2|15 State, employer's state ID no.=StateCode1,StateId1,StateCode2,StateId2|16 State wages, tips, etc.=AmtStateWages1,AmtStateWages2|17 State income tax=AmtStateIncome1,AmtStateIncome2|18 Local wages, tips, etc.=AmtLocalWages1,AmtLocalWages2|19 Local income tax=AmtLocalIncome1,AmtLocalIncome2|20 Locality name=LocalityName1,LocalityName2", 2)
        End Sub

        Public Shared Property BPrintError As Boolean

        Public Sub CombinedW2(compID As String, recipId As String, trans As String)
            Combine(compID, recipId, trans)
        End Sub

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            Populate(currFilerId, payees, printed, sort, search, filingMethod)
        End Sub

        Public Sub PrepareW2(compID As String, recipId As String, trans As String)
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

        Public Sub PrintW2(format As String, output As String, copy As String, twipUpDown As String, twipLeftRight As String, twip2ndForm As String, printType As String)
            Print(output, copy, twipUpDown, twipLeftRight, printType)
        End Sub

        Public Sub PrintW2Instructions(output As String, copy As String)
            PrintInstructions(output, "iw2-w3-w2c-w3c.pdf")
        End Sub

        Public Sub SetNotPrintedW2(recipId As String, trans As String)
            ' Both setters call SetPrinted with the same recipId; they differ only in the flag.
            SetPrinted(recipId, False)
        End Sub

        Public Sub SetPrintedW2(recipId As String, trans As String)
            SetPrinted(recipId, True)
        End Sub
    End Class
End Namespace
