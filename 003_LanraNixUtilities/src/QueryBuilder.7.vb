' Builds SQL text that reads a filer's W-2 data and summarises it for printing a W-3, returning
' the text for the caller to run. GetW3DataForPrint produces one row of employer-level totals,
' coded-box totals and the filer's TempW3 row. GetW3TaxStatesForPrinting produces one row of state
' and local totals for a single state, or for every state when the code is "X". Both builders
' insert the numeric filer id directly and pass state text through EscapeSqlLiteral before placing
' it inside quotes. No state is shared between calls, so they can run in any order.
Partial Public Class QueryBuilder
#Region "W2Reports"



#End Region 'W2Reports

#Region "FormW-3c"


#End Region 'FormW-3c

    ''' <summary>
    ''' Doubles every single quote so the value can sit between the quotes the callers write around
    ''' it; for example O'Neil becomes O''Neil. Nothing becomes an empty string rather than an
    ''' exception. No surrounding quotes are added here.
    ''' </summary>
    Private Shared Function EscapeSqlLiteral(ByVal value As String) As String
        If value Is Nothing Then
            Return ""
        End If
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Joins two per-filer subqueries on filer id: sw2 holds the box totals and sw2codes holds the
    ''' coded-amount totals. It then left-joins TempW3, so a filer without a TempW3 row still
    ''' returns a row with null w3 columns. Both subqueries inner-join the W-2 rows, so a filer with
    ''' no matching W-2 returns no row at all. The ByRef arguments are only read. statecode must not
    ''' be Nothing, because its Length is read.
    ''' </summary>
    Public Shared Function GetW3DataForPrint(ByRef filerId As Integer, ByRef statecode As String, ByRef stateid As String) As String
        Dim BaseQuery As String = "select sw2.*, w3.*, sw2codes.SumCodeAmt, sw2codes.W2Num AS W2number, sw2codes.HasCode 
            from (select f.Id, f.TaxId, f.name1, f.name2, f.address1, f.address2, 
            f.city, f.state, f.CountryCode, f.zip, f.Type, f.Kind, f.Phone, f.contactname, f.CompContactEmail, f.EmployerFaxNum, "
        ' A state filter applies only when the code is exactly two characters. Any other length,
        ' such as "X" or an empty code, gives all-state totals, and sw2 then has no StateCode or
        ' StateId columns.
        If statecode.Length = 2 Then
            BaseQuery += "'" & EscapeSqlLiteral(statecode) & "' as StateCode, '" & EscapeSqlLiteral(stateid) & "' as StateId, "
        End If
        ' Each state and local figure adds the sums of the two per-W-2 slots. For example, slot-1
        ' wages totalling 5000 and slot-2 wages totalling 1200 give SumStateWages 6200. In SQL, if
        ' either slot's SUM is NULL because the slot has no values, the added result is NULL.
        BaseQuery += "SUM(w2.Wages) as SumWages, 
                SUM(w2.FEDTX_WH) as SumFedIncomeTWH, 
                SUM(w2.SS_WAGES) as SumSSWages, 
                SUM(w2.SSTX_WH) as SumSSTWH, 
                SUM(w2.MED_WAGES) as SumMedicareWagesTips, 
                SUM(w2.MEDTX_WH) as SumMedicareTWH, 
                SUM(w2.SS_TIPS) as SumSSTips, 
                SUM(w2.ALLOC_TIPS) as SumAllocatedTips, 
                SUM(w2.DEP_BENF) as SumDependentCareBenefits, 
                SUM(w2.NON_PLAN) as SumNonqualifiedPlans, 
                SUM(w2.AmtStateIncome1) + SUM(w2.AmtStateIncome2) as SumStateIncome, 
                SUM(w2.AmtStateWages1) + SUM(w2.AmtStateWages2) as SumStateWages, 
                SUM(w2.AmtLocalWages1) + SUM(w2.AmtLocalWages2) as SumLocalWages, 
                SUM(w2.AmtLocalIncome1) + SUM(w2.AmtLocalIncome2) as SumLocalincome     
                from vwFilers f inner join Recipient r on f.Id = r.FilerId 
                inner join viewFormW2PerRecipientPerFiler w2 on r.Id = w2.PERSID where f.Id = " & filerId
        ' A W-2 row passes the filter when either of its two state slots holds the code. The same
        ' condition is repeated in the code subquery below, so both parts cover the same rows.
        If statecode.Length = 2 Then
            BaseQuery += " And (w2.StateCode1 = '" & EscapeSqlLiteral(statecode) & "' or w2.StateCode2 = '" & EscapeSqlLiteral(statecode) & "') "
        End If
        ' Closes sw2 and starts subquery c, which has one row per recipient W-2 group (filer,
        ' PERSID, ID_CLIENT). c turns the four code/amount slot pairs (A to D) into one column per
        ' tracked code letter. For each slot, the CASE yields that slot's amount, formatted with
        ' the DecimalString pattern, when the slot's code matches; otherwise it yields 0. MAX then
        ' picks the value within the group, and the four slots are added together. For example,
        ' CodeA 'D' with AmtA 100 and CodeC 'D' with AmtC 50 give D 150 and HasD 2. The outer
        ' select adds all code columns into SumCodeAmt and all Has flags into HasCode. It also
        ' counts the c rows as W2Num.
        BaseQuery += " group by f.Id, f.TaxId, f.name1, f.name2, f.address1, f.address2, f.city, f.state, f.zip, f.Type, f.Kind, 
                f.Phone, f.contactname, f.CompContactEmail, f.EmployerFaxNum) sw2 
                inner join (select f.Id, SUM(c.D) + SUM(c.E) + SUM(c.F) + SUM(c.G) + SUM(c.H) + SUM(c.S) + SUM(c.Y) + SUM(c.AA) + SUM(c.BB) + SUM(c.EE) as SumCodeAmt, 
                SUM(c.HasD) + SUM(c.HasE) + SUM(c.HasF) + SUM(c.HasG) + SUM(c.HasH) + SUM(c.HasS) + SUM(c.HasY) + SUM(c.HasAA) + SUM(c.HasBB) + SUM(c.HasEE) as HasCode, 
                Count(*) as W2Num from Filer f inner join (select f.Id as fId, w2.PersId, 
                MAX(case w2.CodeA when 'D' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'D' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'D' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'D' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'D',
                MAX(case w2.CodeA when 'E' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'E' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'E' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'E' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'E',
                MAX(case w2.CodeA when 'F' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'F' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'F' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'F' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'F',
                MAX(case w2.CodeA when 'G' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'G' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'G' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'G' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'G',
                MAX(case w2.CodeA when 'H' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'H' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'H' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'H' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'H',
                MAX(case w2.CodeA when 'S' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'S' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'S' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'S' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'S',
                MAX(case w2.CodeA when 'Y' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'Y' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'Y' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'Y' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'Y',
                MAX(case w2.CodeA when 'AA' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'AA' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'AA' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'AA' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'AA',
                MAX(case w2.CodeA when 'BB' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'BB' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'BB' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'BB' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'BB',
                MAX(case w2.CodeA when 'EE' then Printf(" & DecimalString & ", W2.AmtA) else 0 end) + 
                MAX(case w2.CodeB when 'EE' then Printf(" & DecimalString & ", W2.AmtB) else 0 end) +
                MAX(case w2.CodeC when 'EE' then Printf(" & DecimalString & ", W2.AmtC) else 0 end) +
                MAX(case w2.CodeD when 'EE' then Printf(" & DecimalString & ", W2.AmtD) else 0 end) as 'EE',
                MAX(case w2.CodeA when 'D' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'D' then 1 else 0 end) +
                MAX(case w2.CodeC when 'D' then 1 else 0 end) +
                MAX(case w2.CodeD when 'D' then 1 else 0 end) as 'HasD',
                MAX(case w2.CodeA when 'E' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'E' then 1 else 0 end) +
                MAX(case w2.CodeC when 'E' then 1 else 0 end) +
                MAX(case w2.CodeD when 'E' then 1 else 0 end) as 'HasE',
                MAX(case w2.CodeA when 'F' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'F' then 1 else 0 end) +
                MAX(case w2.CodeC when 'F' then 1 else 0 end) +
                MAX(case w2.CodeD when 'F' then 1 else 0 end) as 'HasF',
                MAX(case w2.CodeA when 'G' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'G' then 1 else 0 end) +
                MAX(case w2.CodeC when 'G' then 1 else 0 end) +
                MAX(case w2.CodeD when 'G' then 1 else 0 end) as 'HasG',
                MAX(case w2.CodeA when 'H' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'H' then 1 else 0 end) +
                MAX(case w2.CodeC when 'H' then 1 else 0 end) +
                MAX(case w2.CodeD when 'H' then 1 else 0 end) as 'HasH',
                MAX(case w2.CodeA when 'S' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'S' then 1 else 0 end) +
                MAX(case w2.CodeC when 'S' then 1 else 0 end) +
                MAX(case w2.CodeD when 'S' then 1 else 0 end) as 'HasS',
                MAX(case w2.CodeA when 'Y' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'Y' then 1 else 0 end) +
                MAX(case w2.CodeC when 'Y' then 1 else 0 end) +
                MAX(case w2.CodeD when 'Y' then 1 else 0 end) as 'HasY',
                MAX(case w2.CodeA when 'AA' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'AA' then 1 else 0 end) +
                MAX(case w2.CodeC when 'AA' then 1 else 0 end) +
                MAX(case w2.CodeD when 'AA' then 1 else 0 end) as 'HasAA',
                MAX(case w2.CodeA when 'BB' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'BB' then 1 else 0 end) +
                MAX(case w2.CodeC when 'BB' then 1 else 0 end) +
                MAX(case w2.CodeD when 'BB' then 1 else 0 end) as 'HasBB',
                MAX(case w2.CodeA when 'EE' then 1 else 0 end) + 
                MAX(case w2.CodeB when 'EE' then 1 else 0 end) +
                MAX(case w2.CodeC when 'EE' then 1 else 0 end) +
                MAX(case w2.CodeD when 'EE' then 1 else 0 end) as 'HasEE'
                from vwFilers f inner join Recipient r on f.Id = r.FilerId 
                inner join viewFormW2PerRecipientPerFiler w2 on r.Id = w2.PERSID where f.Id = " & filerId
        ' c is a separate select from sw2, so it needs its own copy of the filter. Without it, the
        ' coded amounts would cover every state while the wage totals covered only one.
        If statecode.Length = 2 Then
            BaseQuery += " And (w2.StateCode1 = '" & EscapeSqlLiteral(statecode) & "' or w2.StateCode2 = '" & EscapeSqlLiteral(statecode) & "') "
        End If
        ' Closes c and groups it per filer so that sw2codes has one row to join to sw2 on Id. The
        ' left join to TempW3 comes last so the W-3 fields are added without dropping filers.
        BaseQuery += " group by f.Id, w2.PERSID, w2.ID_CLIENT) c on f.Id = c.fId group by f.Id) sw2codes on sw2.Id = sw2codes.Id 
                    left join TempW3 w3 on sw2.Id = w3.FilerId;"
        Return BaseQuery
    End Function

    ''' <summary>
    ''' The CTE w2states unpivots the two state slots of each W-2 into separate rows with UNION ALL.
    ''' Each slot is therefore summed once, under its own StateCode. The final select has aggregates
    ''' and no GROUP BY, so it always yields exactly one row. When nothing matches, the totals are
    ''' NULL, but Id, StateCode and StateId are still returned. stateid is never used for filtering;
    ''' it is only echoed back as a column.
    ''' </summary>
    Public Shared Function GetW3TaxStatesForPrinting(ByRef filerId As Integer, ByRef statecode As String, ByRef stateid As String) As String
        Dim BaseQuery As String
        If statecode <> "X" Then
            ' Slot 1 is read from the view, and slot 2 is read from the Filer and IrsFormDataW2
            ' tables, counting only rows with IsFinished = 1. Each half keeps only slots whose
            ' code equals statecode. For example, a W-2 with StateCode1 'CA' and wages 3000, plus
            ' StateCode2 'CA' and wages 500, adds 3500 to StateWagesTotal for 'CA'.
            BaseQuery = "with w2states as (select w2.StateCode1 as StateCode, w2.StateId1 as StateId, w2.AmtStateWages1 as StateWages, 
            w2.AmtStateIncome1 as StateIncome, w2.AmtLocalWages1 as LocalWages, w2.AmtLocalIncome1 as LocalIncome 
            from vwFilers f inner join Recipient r on r.FilerId = f.Id inner join viewFormW2PerRecipientPerFiler w2 on r.Id = w2.PERSID 
            where f.Id = " & filerId & " and w2.StateCode1 = '" & EscapeSqlLiteral(statecode) & "' 
            union all
            select w2.StateCode2 as StateCode, w2.StateId2 as StateId, w2.AmtStateWages2 as StateWages, 
            w2.AmtStateIncome2 as StateIncome, w2.AmtLocalWages2 as LocalWages, w2.AmtLocalIncome2 as LocalIncome 
            from Filer f inner join Recipient r on r.FilerId = f.Id inner join IrsFormDataW2 w2 on r.Id = w2.RecipientId 
            where f.Id = " & filerId & " and w2.StateCode2 = '" & EscapeSqlLiteral(statecode) & "' and w2.IsFinished = 1) 
            select " & filerId & " as Id, '" & EscapeSqlLiteral(statecode) & "' as StateCode, '" & EscapeSqlLiteral(stateid) & "' as StateId, SUM(StateWages) as StateWagesTotal, 
            SUM(StateIncome) as StateIncomeTotal, SUM(LocalWages) as LocalWagesTotal, SUM(LocalIncome) as LocalIncomeTotal from w2states
            where StateCode = '" & EscapeSqlLiteral(statecode) & "';"
        Else
            ' The "X" branch has no state condition, so both slots of every W-2 of the filer are
            ' summed, whatever code each slot holds. In this branch both halves read from the
            ' view. The result is labelled 'X' with a blank StateId, so callers can recognise the
            ' all-states row.
            BaseQuery = "with w2states as (select w2.StateCode1 as StateCode, w2.StateId1 as StateId, w2.AmtStateWages1 as StateWages, 
            w2.AmtStateIncome1 as StateIncome, w2.AmtLocalWages1 as LocalWages, w2.AmtLocalIncome1 as LocalIncome 
            from vwFilers f inner join Recipient r on r.FilerId = f.Id inner join viewFormW2PerRecipientPerFiler w2 on r.Id = w2.PERSID 
            where f.Id = " & filerId & "  
            union all
            select w2.StateCode2 as StateCode, w2.StateId2 as StateId, w2.AmtStateWages2 as StateWages, 
            w2.AmtStateIncome2 as StateIncome, w2.AmtLocalWages2 as LocalWages, w2.AmtLocalIncome2 as LocalIncome 
            from Filer f inner join Recipient r on r.FilerId = f.Id inner join viewFormW2PerRecipientPerFiler w2 on r.Id = w2.PERSID 
            where f.Id = " & filerId & ") 
            select " & filerId & " as Id, 'X' as StateCode, '' as StateId, SUM(StateWages) as StateWagesTotal, 
            SUM(StateIncome) as StateIncomeTotal, SUM(LocalWages) as LocalWagesTotal, SUM(LocalIncome) as LocalIncomeTotal from w2states;"
        End If
        Return BaseQuery
    End Function
End Class
