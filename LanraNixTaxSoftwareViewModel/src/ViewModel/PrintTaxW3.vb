' PrintTaxW3: the W-3 totals of a filer's finished W-2s (all states or one), printed through
' PrintTaxFormBase; the Revert/ConvertList/ConvertAll steps limit it to the listed employees.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.SQLite
Imports System.Windows.Forms
Imports LanraNix.Utilities

Namespace ViewModel
    Public Class PrintTaxW3
        Inherits PrintTaxFormBase

        Private Const Sums As String = "SELECT COUNT(*) AS W2Num, CAST(SUM(w.AmtWages) AS REAL) AS SumWages, CAST(SUM(w.AmtFedIncomeTWH) AS REAL) AS SumFedIncomeTWH,
            CAST(SUM(w.AmtSSWages) AS REAL) AS SumSSWages, CAST(SUM(w.AmtSSTWH) AS REAL) AS SumSSTWH, CAST(SUM(w.AmtMedicareWagesTips) AS REAL) AS SumMedicareWagesTips,
            CAST(SUM(w.AmtMedicareTWH) AS REAL) AS SumMedicareTWH, CAST(SUM(w.AmtSSTips) AS REAL) AS SumSSTips, CAST(SUM(w.AmtAllocatedTips) AS REAL) AS SumAllocatedTips,
            CAST(SUM(w.AmtDependentCareBenefits) AS REAL) AS SumDependentCareBenefits, CAST(SUM(w.AmtNonqualifiedPlans) AS REAL) AS SumNonqualifiedPlans,
            CAST(SUM(CASE WHEN @State IN ('', 'X') OR w.StateCode1 = @State THEN IFNULL(w.AmtStateWages1, 0) ELSE 0 END + CASE WHEN @State IN ('', 'X') OR w.StateCode2 = @State THEN IFNULL(w.AmtStateWages2, 0) ELSE 0 END) AS REAL) AS SumStateWages,
            CAST(SUM(CASE WHEN @State IN ('', 'X') OR w.StateCode1 = @State THEN IFNULL(w.AmtStateIncome1, 0) ELSE 0 END + CASE WHEN @State IN ('', 'X') OR w.StateCode2 = @State THEN IFNULL(w.AmtStateIncome2, 0) ELSE 0 END) AS REAL) AS SumStateIncome,
            @State AS StateCode, @StateId AS StateId,
            fe.EntityName1 AS P_NAME, fe.EntityName2 AS P_NAME2, fe.AddressStreetLine1 AS P_ADDRLN1, fe.AddressStreetLine2 AS P_ADDRLN2, fe.AddressCity AS FilerCity,
            fe.AddressStateOrProvince AS FilerState, fe.AddressPostalCode AS FilerZip, fe.Phone, fe.CompContactName, fe.CompKindOfPayer, fe.CompKindOfEmployer, fe.TaxId AS FEDERALID
            FROM IrsFormDataW2 w JOIN Recipient r ON r.Id = w.RecipientId JOIN Filer f ON f.Id = r.FilerId JOIN BusinessEntity fe ON fe.Id = f.FilerEntityId
            WHERE f.Id = @FilerId AND w.IsFinished = 1 AND (@Method = 2 OR IFNULL(w.IsCalviTro, 0) = @Method)
              AND (@State IN ('', 'X') OR w.StateCode1 = @State OR w.StateCode2 = @State) GROUP BY f.Id"

        ''' <summary>
        ''' Ids recorded by RevertW2ToUnFinished. Each instance holds its own list, so the restore
        ''' must run on the same instance that reverted.
        ''' </summary>
        Private ReadOnly _reverted As New List(Of Object)

        Public Sub New(currentMdiHostVm As MdiHostVm)
            MyBase.New(currentMdiHostVm, "W-3", "IrsFormDataW2", Nothing, "b Kind of payer / employer=CompKindOfPayer,CompKindOfEmployer|c Total number of Forms W-2=W2Num|1 Wages, tips, other compensation=SumWages|2 Federal income tax withheld=SumFedIncomeTWH|3 Social security wages=SumSSWages|4 Social security tax withheld=SumSSTWH|5 Medicare wages and tips=SumMedicareWagesTips|6 Medicare tax withheld=SumMedicareTWH|7 Social security tips=SumSSTips|8 Allocated tips=SumAllocatedTips|10 Dependent care benefits=SumDependentCareBenefits|11 Nonqualified plans=SumNonqualifiedPlans|15 State, employer's state ID number=StateCode,StateId|16 State wages, tips, etc.=SumStateWages|17 State income tax=SumStateIncome|Employer's contact person=CompContactName|Telephone number=Phone", 1)
        End Sub

        Public Shared Property BPrintError As Boolean

        Public Sub ConvertAllW2ToFinished()
            For Each id In _reverted
                ' Runs one UPDATE per recorded Id. If one of them throws, the Clear below is
                ' skipped, so the list keeps every Id and a second call sets the same flags again.
                DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "UPDATE IrsFormDataW2 SET IsFinished = 1 WHERE Id = @Id", {New SQLiteParameter("@Id", id)})
            Next
            _reverted.Clear()
        End Sub

        Public Sub ConvertListOfFinishedW2(recipId As String, trans As String)
            ' The value passed as recipId is matched against IrsFormDataW2.Id, so it must be a
            ' form row Id.
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "UPDATE IrsFormDataW2 SET IsFinished = 1 WHERE Id = @Id", {New SQLiteParameter("@Id", recipId)})
        End Sub

        Public Shared Property DtTax As DataTable

        Public Shared Property DtTaxStates As DataTable

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As String, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            Populate(currFilerId, payees, printed, sort, search, filingMethod)
        End Sub

        Public Sub PrepareW3ByFilerByState(compID As String, state As String, stateId As String)
            ' Passes @Method 2, so the base totals forms whatever their IsCalviTro value.
            AddSummary(Sums, Params(compID, state, stateId, 2))
        End Sub

        Public Sub PrintW3(output As String, copy As String, twipUpDown As String, twipLeftRight As String, prtOption As String)
            Print(output, copy, twipUpDown, twipLeftRight, prtOption)
        End Sub

        Public Sub RetrieveTaxData(compID As Object, notCalvitroFiling As Integer)
            DtTax = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, Sums, Params(compID, "X", "", notCalvitroFiling)).Tables(0)
        End Sub

        Public Sub RetrieveTaxDataByState(compID As String, state As String, stateId As String, getFillingMethod As Integer)
            DtTax = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, Sums, Params(compID, state, stateId, getFillingMethod)).Tables(0)
        End Sub

        ''' <summary>The states of the filer's W-2s, after an "X" row for all states (Id and StateCode the code, StateId).</summary>
        Public Sub RetrieveTaxStates(compID As Object, notCalvitroFiling As Integer)
            ' Unions slot 1 and slot 2 so that a state found only as a second state still appears,
            ' and lists each code once with its lowest StateId. ORDER BY Id <> 'X' puts the X row
            ' (false, 0) before the codes (true, 1), then sorts the codes.
            DtTaxStates = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "SELECT * FROM (SELECT 'X' AS Id, 'X' AS StateCode, '' AS StateId UNION
                SELECT s.Code, s.Code, MIN(s.StateId) FROM (SELECT RecipientId, StateCode1 AS Code, StateId1 AS StateId, IsFinished, IsCalviTro FROM IrsFormDataW2
                    UNION ALL SELECT RecipientId, StateCode2, StateId2, IsFinished, IsCalviTro FROM IrsFormDataW2) s JOIN Recipient r ON r.Id = s.RecipientId
                WHERE r.FilerId = @FilerId AND s.IsFinished = 1 AND IFNULL(s.Code, '') <> '' AND (@Method = 2 OR IFNULL(s.IsCalviTro, 0) = @Method)
                GROUP BY s.Code) ORDER BY Id <> 'X', Id", Params(compID, "", "", notCalvitroFiling)).Tables(0)
        End Sub

        Public Sub RevertW2ToUnFinished()
            ' Records every finished W-2 in the table, across all filers, before clearing the
            ' flags. A second call before the restore records only rows finished since then, so an
            ' Id set back by ConvertListOfFinishedW2 can appear in the list twice.
            For Each r As DataRow In DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "SELECT Id FROM IrsFormDataW2 WHERE IsFinished = 1").Tables(0).Rows
                _reverted.Add(r("Id"))
            Next
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "UPDATE IrsFormDataW2 SET IsFinished = 0 WHERE IsFinished = 1", Nothing)
        End Sub

        Private Shared Function Params(filerId As Object, state As String, stateId As String, method As Integer) As SQLiteParameter()
            ' If() turns Nothing into "". A NULL @State would make both the IN test and the code
            ' comparisons in Sums unknown, so no rows would match.
            Return {New SQLiteParameter("@FilerId", filerId), New SQLiteParameter("@State", If(state, "")), New SQLiteParameter("@StateId", If(stateId, "")), New SQLiteParameter("@Method", method)}
        End Function
    End Class
End Namespace
