' PrintTaxW2C: prints Form W-2c (previously reported and correct amounts) through PrintTaxFormBase, and
' lists the corrected years of a filer's W-2c forms.
Imports System
Imports System.Data
Imports System.Data.SQLite
Imports System.Windows.Forms
Imports LanraNix.Utilities

Namespace ViewModel
    ''' <summary>
    ''' Links Form W-2c printing to PrintTaxFormBase in the same way as the W-2 class. Here no print
    ''' view is given, and Print always receives "PrePrinted" as its last argument. The box map
    ''' pairs each amount with a reported column and a correct column. RetrieveTaxYear fills the
    ''' shared DtTaxYear with one row for each corrected year of a filer.
    ''' </summary>
    Public Class PrintTaxW2C
        Inherits PrintTaxFormBase

        Public Sub New(currentMdiHostVm As MdiHostVm)
            ' In the box map, reported columns come before correct columns in every box. For
            ' example, 12a reads ReportedCodeA, ReportedAmtA, CorrectCodeA, CorrectAmtA, so box 12
            ' entries carry four columns each.
            MyBase.New(currentMdiHostVm, "W-2c", "IrsFormDataW2C", Nothing, "c Tax year corrected=YearCorrected|1 Wages: reported / correct=WagesReported,WagesCorrect|2 Federal income tax withheld=FederalTaxReported,FederalTaxCorrect|3 Social security wages=SSWagesReported,SSWagesCorrect|4 Social security tax withheld=SStaxReported,SStaxCorrect|5 Medicare wages and tips=MedicareWagesReported,MedicareWagesCorrect|6 Medicare tax withheld=MedicareTaxReported,MedicareTaxCorrect|7 Social security tips=SStipsReported,SSTipsCorrect|8 Allocated tips=AllocatedTipsReported,AllocatedTipsCorrect|10 Dependent care benefits=DependentCareReported,DependentCareCorrect|11 Nonqualified plans=NonqualifiedPlansReported,NonqualifiedPlansCorrect|12a=ReportedCodeA,ReportedAmtA,CorrectCodeA,CorrectAmtA|12b=ReportedCodeB,ReportedAmtB,CorrectCodeB,CorrectAmtB|12c=ReportedCodeC,ReportedAmtC,CorrectCodeC,CorrectAmtC|12d=ReportedCodeD,ReportedAmtD,CorrectCodeD,CorrectAmtD|15 State, state ID: reported / correct=StateCode1Reported,StateId1Reported,StateCode1Correct,StateId1Correct|16 State wages=AmtStateWages1Reported,AmtStateWages1Correct|17 State income tax=AmtStateTax1Reported,AmtStateTax1Correct|18 Local wages=AmtLocalWages1Reported,AmtLocalWages1Correct|19 Local income tax=AmtLocalTax1Reported,AmtLocalTax1Correct", 2)
        End Sub

        Public Shared Property BPrintError As Boolean

        ''' <summary>
        ''' Shared, so the last RetrieveTaxYear result is visible through every instance until the
        ''' next call replaces it.
        ''' </summary>
        Public Shared Property DtTaxYear As DataTable

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As String, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            Populate(currFilerId, payees, printed, sort, search, filingMethod)
        End Sub

        Public Sub PrepareW2C(compID As String, recipId As String, trans As String)
            Prepare(compID, recipId, trans)
        End Sub

        Public Sub PrintW2C(output As String, tempForm As String, twipUpDown As String, twipLeftRight As String)
            ' tempForm fills the copy slot of the base Print, and the print type is fixed to
            ' "PrePrinted" whatever the screen chose.
            Print(output, tempForm, twipUpDown, twipLeftRight, "PrePrinted")
        End Sub

        ''' <summary>The corrected years of the filer's W-2c forms (Id, YearCorrected).</summary>
        Public Sub RetrieveTaxYear(compID As Object, arg2 As Integer)
            ' Joins through Recipient to keep one filer's forms and groups them by YearCorrected.
            ' Each year gets the lowest W-2c Id among its forms, so Ids 7 and 4 for one year give
            ' one row with Id 4. Rows come out in ascending year order, and a filer without W-2c
            ' forms gets an empty table.
            DtTaxYear = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "SELECT MIN(w.Id) AS Id, w.YearCorrected FROM IrsFormDataW2C w
                JOIN Recipient r ON r.Id = w.RecipientId WHERE r.FilerId = @FilerId GROUP BY w.YearCorrected ORDER BY w.YearCorrected",
                {New SQLiteParameter("@FilerId", compID)}).Tables(0)
        End Sub

        Public Sub SetNotPrintedW2C(recipId As String, trans As String)
            SetPrinted(recipId, False)
        End Sub

        Public Sub SetPrintedW2C(recipId As String, trans As String)
            SetPrinted(recipId, True)
        End Sub
    End Class
End Namespace
