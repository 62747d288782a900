' PrintTaxW3C: the W-3c totals of a filer's W-2c forms for one corrected year (all states or one),
' previously reported and correct, printed through PrintTaxFormBase.
Imports System
Imports System.Data
Imports System.Data.SQLite
Imports System.Linq
Imports System.Windows.Forms
Imports LanraNix.Utilities

Namespace ViewModel
    Public Class PrintTaxW3C
        Inherits PrintTaxFormBase

        Private Const FromW2C As String = " FROM IrsFormDataW2C w JOIN Recipient r ON r.Id = w.RecipientId JOIN Filer f ON f.Id = r.FilerId
            JOIN BusinessEntity fe ON fe.Id = f.FilerEntityId WHERE f.Id = @FilerId AND IFNULL(w.YearCorrected, '') = @Year"

        Public Sub New(currentMdiHostVm As MdiHostVm)
            ' Each "|" part of the layout string pairs a box label with the columns that fill it
            ' after "=". Those names, such as W2cNum, YearCorrected or WagesReported, are the
            ' aliases that PrepareW3CByFilerByState gives its summary row.
            MyBase.New(currentMdiHostVm, "W-3c", "IrsFormDataW2C", Nothing, "c Tax year corrected=YearCorrected|d Number of Forms W-2c=W2cNum|1 Wages: reported / correct=WagesReported,WagesCorrect|2 Federal income tax withheld=FederalTaxReported,FederalTaxCorrect|3 Social security wages=SSWagesReported,SSWagesCorrect|4 Social security tax withheld=SStaxReported,SStaxCorrect|5 Medicare wages and tips=MedicareWagesReported,MedicareWagesCorrect|6 Medicare tax withheld=MedicareTaxReported,MedicareTaxCorrect|7 Social security tips=SStipsReported,SSTipsCorrect|8 Allocated tips=AllocatedTipsReported,AllocatedTipsCorrect|11 Nonqualified plans=NonqualifiedPlansReported,NonqualifiedPlansCorrect|16 State, state ID: reported / correct=StateCode,StateId,StateCodeCorrect,StateIdCorrect|Employer's contact person=CompContactName|Telephone number=Phone", 1)
        End Sub

        Public Shared Property BPrintError As Boolean

        ''' <summary>
        ''' Shared, so every instance sees the state list that RetrieveTaxStates loaded last.
        ''' </summary>
        Public Shared Property DtTaxStates As DataTable

        ''' <summary>
        ''' Shared, so every instance sees the year list that RetrieveYearData loaded last.
        ''' </summary>
        Public Shared Property DtYear As DataTable

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, year As String, state3C As String, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            ' Passes only the filer, the two lists, the sort, the search and the filing method to
            ' Populate.
            Populate(currFilerId, payees, printed, sort, search, filingMethod)
        End Sub

        Public Sub PrepareW3CByFilerByState(compID As String, tmpStateCodeCorrect As String, tmpStateCodeCorrectID As String, tmpStateCode As String, tmpStateCodeID As String, year As String)
            ' Builds one summing expression per amount column and keeps the column name as the
            ' alias, e.g. "CAST(SUM(w.WagesReported) AS REAL) AS WagesReported". A column that is
            ' null on every form sums to NULL and stays NULL after the cast.
            Dim sums = String.Join(", ", {"WagesReported", "WagesCorrect", "FederalTaxReported", "FederalTaxCorrect", "SSWagesReported", "SSWagesCorrect", "SStaxReported", "SStaxCorrect",
                "MedicareWagesReported", "MedicareWagesCorrect", "MedicareTaxReported", "MedicareTaxCorrect", "SStipsReported", "SSTipsCorrect",
                "AllocatedTipsReported", "AllocatedTipsCorrect", "NonqualifiedPlansReported", "NonqualifiedPlansCorrect"}.Select(Function(c) "CAST(SUM(w." & c & ") AS REAL) AS " & c))
            ' WHERE fixes f.Id, so GROUP BY f.Id gives at most one row, and no row when the filer
            ' has no forms for the year. An empty state code totals every state. The state codes
            ' and ids are echoed from the arguments, with Nothing becoming "", and are not read
            ' from the forms.
            AddSummary("SELECT COUNT(*) AS W2cNum, @Year AS YearCorrected, " & sums & ", @StateCorrect AS StateCodeCorrect, @StateIdCorrect AS StateIdCorrect, @State AS StateCode, @StateId AS StateId,
                fe.EntityName1 AS P_NAME, fe.EntityName2 AS P_NAME2, fe.AddressStreetLine1 AS P_ADDRLN1, fe.AddressStreetLine2 AS P_ADDRLN2, fe.AddressCity AS FilerCity,
                fe.AddressStateOrProvince AS FilerState, fe.AddressPostalCode AS FilerZip, fe.Phone, fe.CompContactName, fe.TaxId AS FEDERALID" & FromW2C &
                " AND (@StateCorrect = '' OR w.StateCode1Correct = @StateCorrect) GROUP BY f.Id",
                New SQLiteParameter("@FilerId", compID), New SQLiteParameter("@Year", If(year, "")), New SQLiteParameter("@StateCorrect", If(tmpStateCodeCorrect, "")),
                New SQLiteParameter("@StateIdCorrect", If(tmpStateCodeCorrectID, "")), New SQLiteParameter("@State", If(tmpStateCode, "")), New SQLiteParameter("@StateId", If(tmpStateCodeID, "")))
        End Sub

        Public Sub PrintW3C(output As String, copy As String, twipUpDown As String, twipLeftRight As String, prtOption As String)
            Print(output, copy, twipUpDown, twipLeftRight, prtOption)
        End Sub

        ''' <summary>The states of the filer's W-2c forms for the year (Id, StateCodeCorrect, StateIdCorrect, StateCode, StateId).</summary>
        Public Sub RetrieveTaxStates(compID As String, getFillingMethod As Integer, year As String)
            ' Gives one row per non-empty corrected state code. MIN picks the lowest form Id and
            ' the smallest state ids within each state, so one state appears once even if its
            ' forms carry different ids. @Method 2 keeps every form. Any other value must equal
            ' IsCalviTro, with null counted as 0: method 0 keeps forms where it is 0 or null.
            DtTaxStates = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "SELECT MIN(w.Id) AS Id, w.StateCode1Correct AS StateCodeCorrect, MIN(w.StateId1Correct) AS StateIdCorrect,
                MIN(w.StateCode1Reported) AS StateCode, MIN(w.StateId1Reported) AS StateId" & FromW2C &
                " AND IFNULL(w.StateCode1Correct, '') <> '' AND (@Method = 2 OR IFNULL(w.IsCalviTro, 0) = @Method) GROUP BY w.StateCode1Correct",
                {New SQLiteParameter("@FilerId", compID), New SQLiteParameter("@Year", If(year, "")), New SQLiteParameter("@Method", getFillingMethod)}).Tables(0)
        End Sub

        ''' <summary>The corrected years of the filer's W-2c forms (Id, YearCorrected).</summary>
        Public Sub RetrieveYearData(compID As Integer, notCalvitroFiling As Integer)
            ' Filters on the recipient's FilerId and not on a joined Filer row. Gives one row per
            ' distinct YearCorrected, and forms with no year form a single group. Id is the lowest
            ' form Id in each group. The filing-method filter works as in RetrieveTaxStates.
            DtYear = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "SELECT MIN(w.Id) AS Id, w.YearCorrected FROM IrsFormDataW2C w JOIN Recipient r ON r.Id = w.RecipientId
                WHERE r.FilerId = @FilerId AND (@Method = 2 OR IFNULL(w.IsCalviTro, 0) = @Method) GROUP BY w.YearCorrected ORDER BY w.YearCorrected",
                {New SQLiteParameter("@FilerId", compID), New SQLiteParameter("@Method", notCalvitroFiling)}).Tables(0)
        End Sub
    End Class
End Namespace
