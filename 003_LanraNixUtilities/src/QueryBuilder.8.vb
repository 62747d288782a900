' Builds, as a single SQL string, the query that gathers one filer's W-2c totals for a corrected
' year and joins them with that filer's W-3c form record. An inner subquery aliased sw2c sums the
' reported and corrected money fields over the filer's W-2c rows. A second subquery aliased
' sw2ccodes turns the coded amounts in slots A to D into per-code totals and counts for each
' recipient, then sums those per filer. Both subqueries take the same filer, year and optional
' state filter, and the outer select joins them on the filer Id before left-joining the W-3c data.
' Every string argument passes through EscapeSqlText before it is placed inside a quoted literal.
Partial Public Class QueryBuilder

#Region "SQL for W-2c extract"

    ''' <summary>
    ''' The function only reads its arguments: none of the ByRef parameters is assigned, so the
    ''' caller's variables come back unchanged. statecodeCorrected must not be Nothing, because its
    ''' Length is read to decide whether the state filter applies; an empty string turns the filter
    ''' off. filerId is an Integer and is concatenated as digits, while the string arguments are
    ''' escaped and quoted. yearCorrected is also emitted as a literal YearCorrected column, so the
    ''' value is in the result even when no W-3c row joins. The opening text ends partway through
    ''' the sw2c select list, and the later steps keep appending to it.
    ''' </summary>
    Public Shared Function GetW3CTaxDataForPrinting(ByRef filerId As Integer, ByRef statecode As String, ByRef stateid As String, ByRef statecodeCorrected As String, ByRef stateidCorrected As String, ByRef yearCorrected As String) As String

        'The names for the tax fields for reported and corrected fields are the same as those in the Create Tax form viewFormW3cPerFiler.
        'State code and stateId for corrected tax data are dependent on the correct state code. If the corrected state code is not there then we should not filter based 
        'on state code.

        Dim sSQL As String = "select sw2c.*, w3c.FilerId, w3c.IsSickPay, '" & EscapeSqlText(yearCorrected) & "' as YearCorrected, w3c.EinCorrect, w3c.EinReported, 
            w3c.StateCodeReported, w3c.EstablishmentReported, w3c.EstablishmentCorrect, w3c.StateIdReported, 
            w3c.StateCodeCorrect, w3c.StateIdCorrect,
            w3c.Explanation1, w3c.Explanation2, w3c.IsYes, w3c.IsNo, w3c.ReturnDate, w3c.EmployerFaxNum, w3c.FILING, 
            w3c.ThirdPartyTaxReported, w3c.ThirdPartyTaxCorrect,  
            sw2ccodes.SumCodeAmtReported, sw2ccodes.SumCodeAmtCorrect, sw2ccodes.w2cNum, sw2ccodes.HasCodeReported, 
            sw2ccodes.HasCodeCorrect from (select f.Id, f.TaxId, f.name1, f.name2, f.address1, f.address2, f.city, 
            f.CountryCode, f.state, f.zip, f.Type, f.Kind, f.Phone, f.contactname, f.CompContactEmail,	f.EmployerFaxNum, "

        ' A bare 1 is always true in the CASE tests below. So with no state filter, the amount in
        ' each slot goes into its state and local total for every row that passes the filer and
        ' year conditions.
        Dim stateSlot1 As String = "1"
        ' This is kept separate from stateSlot1 because, with a filter on, slot 2 is tested
        ' against the second pair of state code columns instead of the first.
        Dim stateSlot2 As String = "1"
        ' A non-empty corrected state code alone switches the state filter on. statecode may still
        ' be empty, and it is compared anyway, so a slot then matches only where its reported code
        ' equals the empty string.
        If statecodeCorrected.Length > 0 Then
            ' A slot counts only when both its corrected and its reported code match. Example:
            ' with statecodeCorrected 'NY' and statecode 'NJ', a row whose slot 1 holds 'NY'
            ' corrected and 'NJ' reported adds its slot 1 amounts. A slot 1 holding 'NY' in both
            ' columns adds nothing.
            stateSlot1 = "(w2c.StateCode1Correct = '" & EscapeSqlText(statecodeCorrected) & "' and w2c.StateCode1Reported = '" & EscapeSqlText(statecode) & "')"
            ' This is the same test on the second pair of columns. A row can count in both slots
            ' if both pairs match, and each slot's amount is then added once.
            stateSlot2 = "(w2c.StateCode2Correct = '" & EscapeSqlText(statecodeCorrected) & "' and w2c.StateCode2Reported = '" & EscapeSqlText(statecode) & "')"
            ' These literal columns come before the SUM expressions and are constants, so they
            ' need no place in the group by. They are produced only when the filter is on, and
            ' then the result holds these names twice, once through sw2c.* and once from w3c.
            ' Without the filter, the names come only from w3c.
            sSQL &= "'" & EscapeSqlText(statecodeCorrected) & "' as StateCodeCorrect, '" & EscapeSqlText(stateidCorrected) & "' as StateIdCorrect, "
            ' The reported pair echoes statecode and stateid as given. stateid and
            ' stateidCorrected appear only in this output and in no filter.
            sSQL &= "'" & EscapeSqlText(statecode) & "' as StateCodeReported, '" & EscapeSqlText(stateid) & "' as StateIdReported, "
        End If

        ' Each state and local total adds slot 1 and slot 2; with a state filter, a slot counts
        ' only when its state codes match the filter.
        ' A slot whose sum is NULL in every row counts as 0 in the total.
        ' Example: a StateTax1 sum of 500 and a StateTax2 sum of 300 give SumStateTaxReported 800,
        ' and if every AmtStateTax2Reported is NULL the total is 500.
        sSQL &= "SUM(w2c.WagesReported) as SumWagesReported, 
                SUM(w2c.FederalTaxReported) as SumFedTaxTWHReported, 
                SUM(w2c.SSWagesReported) as SumSSWagesReported, 
                SUM(w2c.SStaxReported) as SumSSTWHReported, 
                SUM(w2c.MedicareWagesReported) as SumMedicareWagesTipsReported, 
                SUM(w2c.MedicareTaxReported) as SumMedicareTWHReported, 
                SUM(w2c.SStipsReported) as SumSSTipsReported, 
                SUM(w2c.AllocatedTipsReported) as SumAllocatedTipsReported, 
                SUM(w2c.DependentCareReported) as SumDependentCareBenefitsReported, 
                SUM(w2c.NonqualifiedPlansReported) as SumNonqualifiedPlansReported, 
                IFNULL(SUM(case when " & stateSlot1 & " then w2c.AmtStateTax1Reported end), 0) + IFNULL(SUM(case when " & stateSlot2 & " then w2c.AmtStateTax2Reported end), 0) as SumStateTaxReported, 
                IFNULL(SUM(case when " & stateSlot1 & " then w2c.AmtStateWages1Reported end), 0) + IFNULL(SUM(case when " & stateSlot2 & " then w2c.AmtStateWages2Reported end), 0) as SumStateWagesReported, 
                IFNULL(SUM(case when " & stateSlot1 & " then w2c.AmtLocalWages1Reported end), 0) + IFNULL(SUM(case when " & stateSlot2 & " then w2c.AmtLocalWages2Reported end), 0) as SumLocalWagesReported, 
                IFNULL(SUM(case when " & stateSlot1 & " then w2c.AmtLocalTax1Reported end), 0) + IFNULL(SUM(case when " & stateSlot2 & " then w2c.AmtLocalTax2Reported end), 0) as SumLocalTaxReported,  
                SUM(w2c.WagesCorrect) as SumWagesCorrect, 
                SUM(w2c.FederalTaxCorrect) as SumFedTaxTWHCorrect, 
                SUM(w2c.SSWagesCorrect) as SumSSWagesCorrect, 
                SUM(w2c.SStaxCorrect) as SumSSTWHCorrect, 
                SUM(w2c.MedicareWagesCorrect) as SumMedicareWagesTipsCorrect, 
                SUM(w2c.MedicareTaxCorrect) as SumMedicareTWHCorrect, 
                SUM(w2c.SSTipsCorrect) as SumSSTipsCorrect, 
                SUM(w2c.AllocatedTipsCorrect) as SumAllocatedTipsCorrect, 
                SUM(w2c.DependentCareCorrect) as SumDependentCareBenefitsCorrect, 
                SUM(w2c.NonqualifiedPlansCorrect) as SumNonqualifiedPlansCorrect, 
                IFNULL(SUM(case when " & stateSlot1 & " then w2c.AmtStateTax1Correct end), 0) + IFNULL(SUM(case when " & stateSlot2 & " then w2c.AmtStateTax2Correct end), 0) as SumStateTaxCorrect, 
                IFNULL(SUM(case when " & stateSlot1 & " then w2c.AmtStateWages1Correct end), 0) + IFNULL(SUM(case when " & stateSlot2 & " then w2c.AmtStateWages2Correct end), 0) as SumStateWagesCorrect, 
                IFNULL(SUM(case when " & stateSlot1 & " then w2c.AmtLocalWages1Correct end), 0) + IFNULL(SUM(case when " & stateSlot2 & " then w2c.AmtLocalWages2Correct end), 0) as SumLocalWagesCorrect, 
                IFNULL(SUM(case when " & stateSlot1 & " then w2c.AmtLocalTax1Correct end), 0) + IFNULL(SUM(case when " & stateSlot2 & " then w2c.AmtLocalTax2Correct end), 0) as SumLocalTaxCorrect  
                
                from vwFilers f inner join Recipient r on f.Id = r.FilerId 
                inner join viewFormW2CPerRecipientPerFiler w2c on r.Id = w2c.PERSID 
                where f.Id = " & filerId & " and w2c.YearCorrected= '" & EscapeSqlText(yearCorrected) & "' "

        ' This is the row filter: a W-2c row stays only if at least one of its slots matches both
        ' codes. It limits every total, not only the state ones, so federal wages and taxes then
        ' cover only rows with a matching state slot. If no row passes, or the filer has no W-2c
        ' rows for that year, the grouped subquery has no row and the inner join leaves the whole
        ' result empty.
        If statecodeCorrected.Length > 0 Then
            sSQL &= " And ((w2c.StateCode1Correct = '" & EscapeSqlText(statecodeCorrected) & "' and w2c.StateCode1Reported = '" & EscapeSqlText(statecode) & "') or (w2c.StateCode2Correct = '" & EscapeSqlText(statecodeCorrected) & "' and w2c.StateCode2Reported = '" & EscapeSqlText(statecode) & "'))"
        End If

        ' Grouping by the filer columns, all taken from the one filer fixed by f.Id, yields at
        ' most one sw2c row. The codes subquery starts here. Its inner part c has one row per
        ' recipient, and the outer part adds these across recipients. As a result,
        ' SumCodeAmtReported is the total of codes D, E, F, G, H, S, Y, AA, BB and EE together,
        ' and HasCodeReported counts slots carrying those codes. w2cNum, a Count(*) over c, is the
        ' number of recipients, not of W-2c rows.
        sSQL &= " group by f.Id, f.TaxId, f.name1, f.name2, f.address1, f.address2, f.city, f.CountryCode, f.state, 
                f.zip, f.Type, f.Kind, f.Phone, f.contactname, f.CompContactEmail, f.EmployerFaxNum ) sw2c 
                inner join (select f.Id, SUM(c.ReportedD) + SUM(c.ReportedE) + SUM(c.ReportedF) + SUM(c.ReportedG) + 
                SUM(c.ReportedH) + SUM(c.ReportedS) + SUM(c.ReportedY) + SUM(c.ReportedAA) + SUM(c.ReportedBB) + 
                SUM(c.ReportedEE) as SumCodeAmtReported, 
                SUM(c.CorrectD) + SUM(c.CorrectE) + SUM(c.CorrectF) + SUM(c.CorrectG) + 
                SUM(c.CorrectH) + SUM(c.CorrectS) + SUM(c.CorrectY) + SUM(c.CorrectAA) + 
                SUM(c.CorrectBB) + SUM(c.CorrectEE) as SumCodeAmtCorrect, 
                SUM(c.ReportedHasD) + SUM(c.ReportedHasE) + 
                SUM(c.ReportedHasF) + SUM(c.ReportedHasG) + SUM(c.ReportedHasH) + SUM(c.ReportedHasS) + 
                SUM(c.ReportedHasY) + SUM(c.ReportedHasAA) + SUM(c.ReportedHasBB) + SUM(c.ReportedHasEE) as HasCodeReported, 
                SUM(c.CorrectHasD) + SUM(c.CorrectHasE) + SUM(c.CorrectHasF) + SUM(c.CorrectHasG) + 
                SUM(c.CorrectHasH) + SUM(c.CorrectHasS) + SUM(c.CorrectHasY) + SUM(c.CorrectHasAA) + 
                SUM(c.CorrectHasBB) + SUM(c.CorrectHasEE) as HasCodeCorrect, 
                Count(*) as w2cNum from Filer f inner join (select f.Id as fId, w2c.PERSID,
                MAX(case w2c.ReportedCodeA when 'D' then Printf(" & DecimalString & ", w2c.ReportedAmtA) else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'D' then Printf(" & DecimalString & ", w2c.ReportedAmtB) else 0 end) +
                MAX(case w2c.ReportedCodeC when 'D' then Printf(" & DecimalString & ", w2c.ReportedAmtC) else 0 end) +
                MAX(case w2c.ReportedCodeD when 'D' then Printf(" & DecimalString & ", w2c.ReportedAmtD) else 0 end) as 'ReportedD',
                MAX(case w2c.ReportedCodeA when 'E' then Printf(" & DecimalString & ", w2c.ReportedAmtA) else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'E' then Printf(" & DecimalString & ", w2c.ReportedAmtB) else 0 end) +
                MAX(case w2c.ReportedCodeC when 'E' then Printf(" & DecimalString & ", w2c.ReportedAmtC) else 0 end) +
                MAX(case w2c.ReportedCodeD when 'E' then Printf(" & DecimalString & ", w2c.ReportedAmtD) else 0 end) as 'ReportedE',
                MAX(case w2c.ReportedCodeA when 'F' then Printf(" & DecimalString & ", w2c.ReportedAmtA) else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'F' then Printf(" & DecimalString & ", w2c.ReportedAmtB) else 0 end) +
                MAX(case w2c.ReportedCodeC when 'F' then Printf(" & DecimalString & ", w2c.ReportedAmtC) else 0 end) +
                MAX(case w2c.ReportedCodeD when 'F' then Printf(" & DecimalString & ", w2c.ReportedAmtD) else 0 end) as 'ReportedF',
                MAX(case w2c.ReportedCodeA when 'G' then Printf(" & DecimalString & ", w2c.ReportedAmtA) else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'G' then Printf(" & DecimalString & ", w2c.ReportedAmtB) else 0 end) +
                MAX(case w2c.ReportedCodeC when 'G' then Printf(" & DecimalString & ", w2c.ReportedAmtC) else 0 end) +
                MAX(case w2c.ReportedCodeD when 'G' then Printf(" & DecimalString & ", w2c.ReportedAmtD) else 0 end) as 'ReportedG',
                MAX(case w2c.ReportedCodeA when 'H' then Printf(" & DecimalString & ", w2c.ReportedAmtA) else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'H' then Printf(" & DecimalString & ", w2c.ReportedAmtB) else 0 end) +
                MAX(case w2c.ReportedCodeC when 'H' then Printf(" & DecimalString & ", w2c.ReportedAmtC) else 0 end) +
                MAX(case w2c.ReportedCodeD when 'H' then Printf(" & DecimalString & ", w2c.ReportedAmtD) else 0 end) as 'ReportedH',
                MAX(case w2c.ReportedCodeA when 'S' then Printf(" & DecimalString & ", w2c.ReportedAmtA) else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'S' then Printf(" & DecimalString & ", w2c.ReportedAmtB) else 0 end) +
                MAX(case w2c.ReportedCodeC when 'S' then Printf(" & DecimalString & ", w2c.ReportedAmtC) else 0 end) +
                MAX(case w2c.ReportedCodeD when 'S' then Printf(" & DecimalString & ", w2c.ReportedAmtD) else 0 end) as 'ReportedS',
                MAX(case w2c.ReportedCodeA when 'Y' then Printf(" & DecimalString & ", w2c.ReportedAmtA) else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'Y' then Printf(" & DecimalString & ", w2c.ReportedAmtB) else 0 end) +
                MAX(case w2c.ReportedCodeC when 'Y' then Printf(" & DecimalString & ", w2c.ReportedAmtC) else 0 end) +
                MAX(case w2c.ReportedCodeD when 'Y' then Printf(" & DecimalString & ", w2c.ReportedAmtD) else 0 end) as 'ReportedY',
                MAX(case w2c.ReportedCodeA when 'AA' then Printf(" & DecimalString & ", w2c.ReportedAmtA) else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'AA' then Printf(" & DecimalString & ", w2c.ReportedAmtB) else 0 end) +
                MAX(case w2c.ReportedCodeC when 'AA' then Printf(" & DecimalString & ", w2c.ReportedAmtC) else 0 end) +
                MAX(case w2c.ReportedCodeD when 'AA' then Printf(" & DecimalString & ", w2c.ReportedAmtD) else 0 end) as 'ReportedAA',
                MAX(case w2c.ReportedCodeA when 'BB' then Printf(" & DecimalString & ", w2c.ReportedAmtA) else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'BB' then Printf(" & DecimalString & ", w2c.ReportedAmtB) else 0 end) +
                MAX(case w2c.ReportedCodeC when 'BB' then Printf(" & DecimalString & ", w2c.ReportedAmtC) else 0 end) +
                MAX(case w2c.ReportedCodeD when 'BB' then Printf(" & DecimalString & ", w2c.ReportedAmtD) else 0 end) as 'ReportedBB',
                MAX(case w2c.ReportedCodeA when 'EE' then Printf(" & DecimalString & ", w2c.ReportedAmtA) else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'EE' then Printf(" & DecimalString & ", w2c.ReportedAmtB) else 0 end) +
                MAX(case w2c.ReportedCodeC when 'EE' then Printf(" & DecimalString & ", w2c.ReportedAmtC) else 0 end) +
                MAX(case w2c.ReportedCodeD when 'EE' then Printf(" & DecimalString & ", w2c.ReportedAmtD) else 0 end) as 'ReportedEE',
                MAX(case w2c.ReportedCodeA when 'D' then 1 else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'D' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeC when 'D' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeD when 'D' then 1 else 0 end) as 'ReportedHasD',
                MAX(case w2c.ReportedCodeA when 'E' then 1 else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'E' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeC when 'E' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeD when 'E' then 1 else 0 end) as 'ReportedHasE',
                MAX(case w2c.ReportedCodeA when 'F' then 1 else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'F' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeC when 'F' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeD when 'F' then 1 else 0 end) as 'ReportedHasF',
                MAX(case w2c.ReportedCodeA when 'G' then 1 else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'G' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeC when 'G' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeD when 'G' then 1 else 0 end) as 'ReportedHasG',
                MAX(case w2c.ReportedCodeA when 'H' then 1 else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'H' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeC when 'H' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeD when 'H' then 1 else 0 end) as 'ReportedHasH',
                MAX(case w2c.ReportedCodeA when 'S' then 1 else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'S' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeC when 'S' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeD when 'S' then 1 else 0 end) as 'ReportedHasS',
                MAX(case w2c.ReportedCodeA when 'Y' then 1 else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'Y' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeC when 'Y' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeD when 'Y' then 1 else 0 end) as 'ReportedHasY',
                MAX(case w2c.ReportedCodeA when 'AA' then 1 else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'AA' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeC when 'AA' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeD when 'AA' then 1 else 0 end) as 'ReportedHasAA',
                MAX(case w2c.ReportedCodeA when 'BB' then 1 else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'BB' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeC when 'BB' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeD when 'BB' then 1 else 0 end) as 'ReportedHasBB',
                MAX(case w2c.ReportedCodeA when 'EE' then 1 else 0 end) + 
                MAX(case w2c.ReportedCodeB when 'EE' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeC when 'EE' then 1 else 0 end) +
                MAX(case w2c.ReportedCodeD when 'EE' then 1 else 0 end) as 'ReportedHasEE',

                MAX(case w2c.CorrectCodeA when 'D' then Printf(" & DecimalString & ", w2c.CorrectAmtA) else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'D' then Printf(" & DecimalString & ", w2c.CorrectAmtB) else 0 end) +
                MAX(case w2c.CorrectCodeC when 'D' then Printf(" & DecimalString & ", w2c.CorrectAmtC) else 0 end) +
                MAX(case w2c.CorrectCodeD when 'D' then Printf(" & DecimalString & ", w2c.CorrectAmtD) else 0 end) as 'CorrectD',
                MAX(case w2c.CorrectCodeA when 'E' then Printf(" & DecimalString & ", w2c.CorrectAmtA) else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'E' then Printf(" & DecimalString & ", w2c.CorrectAmtB) else 0 end) +
                MAX(case w2c.CorrectCodeC when 'E' then Printf(" & DecimalString & ", w2c.CorrectAmtC) else 0 end) +
                MAX(case w2c.CorrectCodeD when 'E' then Printf(" & DecimalString & ", w2c.CorrectAmtD) else 0 end) as 'CorrectE',
                MAX(case w2c.CorrectCodeA when 'F' then Printf(" & DecimalString & ", w2c.CorrectAmtA) else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'F' then Printf(" & DecimalString & ", w2c.CorrectAmtB) else 0 end) +
                MAX(case w2c.CorrectCodeC when 'F' then Printf(" & DecimalString & ", w2c.CorrectAmtC) else 0 end) +
                MAX(case w2c.CorrectCodeD when 'F' then Printf(" & DecimalString & ", w2c.CorrectAmtD) else 0 end) as 'CorrectF',
                MAX(case w2c.CorrectCodeA when 'G' then Printf(" & DecimalString & ", w2c.CorrectAmtA) else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'G' then Printf(" & DecimalString & ", w2c.CorrectAmtB) else 0 end) +
                MAX(case w2c.CorrectCodeC when 'G' then Printf(" & DecimalString & ", w2c.CorrectAmtC) else 0 end) +
                MAX(case w2c.CorrectCodeD when 'G' then Printf(" & DecimalString & ", w2c.CorrectAmtD) else 0 end) as 'CorrectG',
                MAX(case w2c.CorrectCodeA when 'H' then Printf(" & DecimalString & ", w2c.CorrectAmtA) else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'H' then Printf(" & DecimalString & ", w2c.CorrectAmtB) else 0 end) +
                MAX(case w2c.CorrectCodeC when 'H' then Printf(" & DecimalString & ", w2c.CorrectAmtC) else 0 end) +
                MAX(case w2c.CorrectCodeD when 'H' then Printf(" & DecimalString & ", w2c.CorrectAmtD) else 0 end) as 'CorrectH',
                MAX(case w2c.CorrectCodeA when 'S' then Printf(" & DecimalString & ", w2c.CorrectAmtA) else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'S' then Printf(" & DecimalString & ", w2c.CorrectAmtB) else 0 end) +
                MAX(case w2c.CorrectCodeC when 'S' then Printf(" & DecimalString & ", w2c.CorrectAmtC) else 0 end) +
                MAX(case w2c.CorrectCodeD when 'S' then Printf(" & DecimalString & ", w2c.CorrectAmtD) else 0 end) as 'CorrectS',
                MAX(case w2c.CorrectCodeA when 'Y' then Printf(" & DecimalString & ", w2c.CorrectAmtA) else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'Y' then Printf(" & DecimalString & ", w2c.CorrectAmtB) else 0 end) +
                MAX(case w2c.CorrectCodeC when 'Y' then Printf(" & DecimalString & ", w2c.CorrectAmtC) else 0 end) +
                MAX(case w2c.CorrectCodeD when 'Y' then Printf(" & DecimalString & ", w2c.CorrectAmtD) else 0 end) as 'CorrectY',
                MAX(case w2c.CorrectCodeA when 'AA' then Printf(" & DecimalString & ", w2c.CorrectAmtA) else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'AA' then Printf(" & DecimalString & ", w2c.CorrectAmtB) else 0 end) +
                MAX(case w2c.CorrectCodeC when 'AA' then Printf(" & DecimalString & ", w2c.CorrectAmtC) else 0 end) +
                MAX(case w2c.CorrectCodeD when 'AA' then Printf(" & DecimalString & ", w2c.CorrectAmtD) else 0 end) as 'CorrectAA',
                MAX(case w2c.CorrectCodeA when 'BB' then Printf(" & DecimalString & ", w2c.CorrectAmtA) else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'BB' then Printf(" & DecimalString & ", w2c.CorrectAmtB) else 0 end) +
                MAX(case w2c.CorrectCodeC when 'BB' then Printf(" & DecimalString & ", w2c.CorrectAmtC) else 0 end) +
                MAX(case w2c.CorrectCodeD when 'BB' then Printf(" & DecimalString & ", w2c.CorrectAmtD) else 0 end) as 'CorrectBB',
                MAX(case w2c.CorrectCodeA when 'EE' then Printf(" & DecimalString & ", w2c.CorrectAmtA) else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'EE' then Printf(" & DecimalString & ", w2c.CorrectAmtB) else 0 end) +
                MAX(case w2c.CorrectCodeC when 'EE' then Printf(" & DecimalString & ", w2c.CorrectAmtC) else 0 end) +
                MAX(case w2c.CorrectCodeD when 'EE' then Printf(" & DecimalString & ", w2c.CorrectAmtD) else 0 end) as 'CorrectEE',
                MAX(case w2c.CorrectCodeA when 'D' then 1 else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'D' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeC when 'D' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeD when 'D' then 1 else 0 end) as 'CorrectHasD',
                MAX(case w2c.CorrectCodeA when 'E' then 1 else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'E' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeC when 'E' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeD when 'E' then 1 else 0 end) as 'CorrectHasE',
                MAX(case w2c.CorrectCodeA when 'F' then 1 else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'F' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeC when 'F' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeD when 'F' then 1 else 0 end) as 'CorrectHasF',
                MAX(case w2c.CorrectCodeA when 'G' then 1 else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'G' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeC when 'G' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeD when 'G' then 1 else 0 end) as 'CorrectHasG',
                MAX(case w2c.CorrectCodeA when 'H' then 1 else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'H' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeC when 'H' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeD when 'H' then 1 else 0 end) as 'CorrectHasH',
                MAX(case w2c.CorrectCodeA when 'S' then 1 else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'S' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeC when 'S' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeD when 'S' then 1 else 0 end) as 'CorrectHasS',
                MAX(case w2c.CorrectCodeA when 'Y' then 1 else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'Y' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeC when 'Y' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeD when 'Y' then 1 else 0 end) as 'CorrectHasY',
                MAX(case w2c.CorrectCodeA when 'AA' then 1 else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'AA' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeC when 'AA' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeD when 'AA' then 1 else 0 end) as 'CorrectHasAA',
                MAX(case w2c.CorrectCodeA when 'BB' then 1 else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'BB' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeC when 'BB' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeD when 'BB' then 1 else 0 end) as 'CorrectHasBB',
                MAX(case w2c.CorrectCodeA when 'EE' then 1 else 0 end) + 
                MAX(case w2c.CorrectCodeB when 'EE' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeC when 'EE' then 1 else 0 end) +
                MAX(case w2c.CorrectCodeD when 'EE' then 1 else 0 end) as 'CorrectHasEE' 
                from vwFilers f inner join Recipient r on f.Id = r.FilerId 
                inner join viewFormW2CPerRecipientPerFiler w2c on r.Id = w2c.PERSID 
                where f.Id = " & filerId & " and w2c.YearCorrected = '" & EscapeSqlText(yearCorrected) & "' "

        ' This is the same state filter as the totals, so the code sums and w2cNum cover the same
        ' rows. In c, each code column adds, over slots A to D, the slot amount formatted by
        ' Printf with DecimalString when that slot holds the code, and 0 otherwise. Each Has
        ' column adds 1 per slot holding the code, so it ranges from 0 to 4. Example: slot A coded
        ' 'D' with 100 and slot C coded 'D' with 50 give ReportedD as 100 plus 50 and ReportedHasD
        ' 2. Each slot term is a MAX over the recipient's rows, so several rows for one recipient
        ' are not added together.
        If statecodeCorrected.Length > 0 Then
            sSQL &= " And ((w2c.StateCode1Correct = '" & EscapeSqlText(statecodeCorrected) & "' and w2c.StateCode1Reported = '" & EscapeSqlText(statecode) & "') or (w2c.StateCode2Correct = '" & EscapeSqlText(statecodeCorrected) & "' and w2c.StateCode2Reported = '" & EscapeSqlText(statecode) & "')) "
        End If
        ' This closes c, grouped by filer and recipient, then sums it per filer to make sw2ccodes,
        ' which is inner-joined to sw2c on the filer Id. The W-3c record is left-joined on filer
        ' and corrected year, so the totals come back even without one, with every w3c column then
        ' NULL. If several W-3c rows share that filer and year, the totals row repeats once per
        ' W-3c row.
        sSQL &= " group by f.Id, w2c.PERSID) c on f.Id = c.fId group by f.Id) sw2ccodes 
                on sw2c.Id = sw2ccodes.Id  left join IrsFormDataW3C w3c on sw2c.Id = w3c.FilerId and w3c.YearCorrected = '" & EscapeSqlText(yearCorrected) & "';"
        ' The finished statement ends in a semicolon and is returned as text; nothing in this
        ' method runs it.
        Return sSQL

    End Function

    ''' <summary>
    ''' Doubles each single quote so the value stays inside the surrounding quoted literal; every
    ''' string argument above goes through here before it is concatenated. Example: ab'c becomes
    ''' ab''c, which the database reads back as ab'c.
    ''' </summary>
    Private Shared Function EscapeSqlText(ByVal value As String) As String
        ' Nothing is passed back as Nothing. Concatenating it with & in Visual Basic adds an empty
        ' string, so the literal becomes two adjacent quotes.
        If value Is Nothing Then Return value
        ' Only the single quote is changed; every other character, backslashes included, passes
        ' through as it is.
        Return value.Replace("'", "''")
    End Function

#End Region

End Class
