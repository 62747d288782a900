Partial Public Class QueryBuilder
    ''' <summary>
    ''' Builds the print query that totals one filer's corrected wage statements for the given year,
    ''' for one pair of corrected and reported state codes. The stateid and stateidCorrect arguments
    ''' are not used in the text.
    ''' </summary>
    Public Shared Function GetW3CTaxStatesByFilerForPrint(ByRef filerId As Integer, ByRef statecode As String, ByRef stateid As String, ByRef statecodeCorrect As String, ByRef stateidCorrect As String, ByRef yearCorrect As String) As String
        ' Doubling each single quote keeps a value inside its SQL string literal, so "O'Neil"
        ' becomes 'O''Neil'. filerId is an Integer and is concatenated without quotes.
        Dim safeYearCorrect As String = Replace(yearCorrect, "'", "''")
        ' The corrected and reported code filters sit in the outer query, after the UNION ALL, so
        ' they test each slot row on its own, never the statement as a whole. Because the rows are
        ' not deduplicated, a statement whose two slots carry the same pair counts twice. For
        ' example, slot 1 CA/CA with state wages 1000 and slot 2 CA/CA with 500 give a
        ' StateWagesTotalCorrect of 1500. A statement whose slot 1 is CA and slot 2 is NY adds
        ' only its slot 2 amounts to a call made for NY.
        Dim safeStatecodeCorrect As String = Replace(statecodeCorrect, "'", "''")
        ' The reported code must match in the same slot row as the corrected code. A slot
        ' corrected to NY but reported as NJ counts only when the caller passes NJ here and NY as
        ' statecodeCorrect. A call with NY for both leaves that slot out. The WHERE fixes both
        ' grouped columns to a single value each, so the query yields at most one row. When no
        ' slot of the filer's statements for that year matches, GROUP BY leaves no group, and the
        ' result is an empty set rather than a row of null sums.
        Dim safeStatecode As String = Replace(statecode, "'", "''")
        ' Each statement carries two state slots. The CTE turns slot 1 and slot 2 into separate
        ' rows so that both sum under the same state codes.
        Dim sqlStatement = "with w2cstates as (select w2c.StateCode1Correct as StateCodeCorrect, w2c.StateId1Correct as StateIdCorrect,
            w2c.StateCode1Reported as StateCodeReported, w2c.StateId1Reported as StateIdReported, 
            w2c.AmtStateWages1Reported as StateWagesReported, w2c.AmtStateTax1Reported as StateTaxReported, 
            w2c.AmtLocalWages1Reported as LocalWagesReported, w2c.AmtLocalTax1Reported as LocalTaxReported, 
            w2c.AmtStateWages1Correct as StateWagesCorrect, w2c.AmtStateTax1Correct as StateTaxCorrect, 
            w2c.AmtLocalWages1Correct as LocalWagesCorrect, w2c.AmtLocalTax1Correct as LocalTaxCorrect
            from Filer f inner join Recipient r on r.FilerId = f.Id inner join IrsFormDataw2c w2c 
            on r.Id = w2c.RecipientId where f.Id = " & filerId & " and w2c.YearCorrected = '" & safeYearCorrect & "' 
            union all
            select w2c.StateCode2Correct as StateCodeCorrect, w2c.StateId2Correct as StateIdCorrect, 
            w2c.StateCode2Reported as StateCodeReported, w2c.StateId2Reported as StateIdReported,
            w2c.AmtStateWages2Reported as StateWagesReported, w2c.AmtStateTax2Reported as StateTaxReported, 
            w2c.AmtLocalWages2Reported as LocalWagesReported, w2c.AmtLocalTax2Reported as LocalTaxReported, 
            w2c.AmtStateWages2Correct as StateWagesCorrect, w2c.AmtStateTax2Correct as StateTaxCorrect, 
            w2c.AmtLocalWages2Correct as LocalWagesCorrect, w2c.AmtLocalTax2Correct as LocalTaxCorrect 
            from Filer f inner join Recipient r on r.FilerId = f.Id inner join IrsFormDataw2c w2c 
            on r.Id = w2c.RecipientId where f.Id = " & filerId & " and w2c.YearCorrected = '" & safeYearCorrect & "' 
            ) 		
            select StateCodeCorrect, StateIdCorrect, StateCodeReported, StateIdReported, 
            SUM(StateWagesReported) as StateWagesTotalReported, SUM(StateTaxReported) as StateTaxTotalReported, 
            SUM(LocalWagesReported) as LocalWagesTotalReported, SUM(LocalTaxReported) as LocalTaxTotalReported, 
            SUM(StateWagesCorrect) as StateWagesTotalCorrect, SUM(StateTaxCorrect) as StateTaxTotalCorrect, 
            SUM(LocalWagesCorrect) as LocalWagesTotalCorrect, SUM(LocalTaxCorrect) as LocalTaxTotalCorrect 
            from w2cstates 
            where StateCodeCorrect = '" & safeStatecodeCorrect & "' and StateCodeReported = '" & safeStatecode & "' 
            group by StateCodeCorrect, StateCodeReported;"
        ' Only the SQL text is returned, and running it is up to the caller. None of the ByRef
        ' arguments is assigned in the body, so the caller's variables keep their values. filerId
        ' and the escaped year appear in both halves of the CTE, and the two filters must stay
        ' identical there. If one half changes and the other does not, slot 1 and slot 2 would be
        ' drawn from different statements and summed together under one state pair.
        Return sqlStatement
    End Function

    ''' <summary>
    ''' Recreates the per-recipient 1095-B view from scratch. Its column list has to change whenever
    ''' IrsFormData1095B gains or loses a column that the view reads.
    ''' </summary>
    Public Shared Function CreateView1095B() As String
        ' DROP VIEW has no IF EXISTS, so the view must already exist or the script stops at the
        ' first statement. The transaction makes the drop and the create commit together.
        Return "BEGIN TRANSACTION;
				DROP VIEW viewForm1095BPerRecipientPerFiler;
                CREATE VIEW viewForm1095BPerRecipientPerFiler AS
                SELECT b95.Id, Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
                   FilerEntity.EntityName2 AS P_NAME2, FilerEntity.CompOfficeCode AS Location,
                   FilerEntity.TaxId AS FEDERALID, FilerEntity.AddressStreetLine1 AS P_ADDRLN1,
                   FilerEntity.AddressStreetLine2 AS P_ADDRLN2, FilerEntity.AddressCity AS FilerCity,
                   FilerEntity.AddressStateOrProvince AS FilerState,
                   FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
                   FilerEntity.Phone,
                   RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,
                   RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME,
                   RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
                   Recipient.Id AS PERSID, RecipientEntity.AddressStreetLine1 AS RecAddress1,
                   RecipientEntity.AddressStreetLine2 AS RecAddress2, RecipientEntity.AddressCity AS RecCity,
                   RecipientEntity.AddressStateOrProvince AS RecState,
                   RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
                   IfNull(b95.RecipientDob, '') AS RecipientDob, b95.OriginCoverage,
                   b95.EmployerName, b95.EmployerEin, b95.EmployerStreet, b95.EmployerCity,
                   b95.EmployerState, b95.EmployerPostal,
                   b95.L23_FirstName, b95.L23_MI, b95.L23_LastName, b95.L23_Suffix, b95.L23_TIN, ifnull(b95.L23_Dob, '') AS L23_Dob,
                   b95.Is23AllMonths, b95.Is23Jan, b95.Is23Feb, b95.Is23Mar, b95.Is23April, b95.Is23May, b95.Is23June,
                   b95.Is23July, b95.Is23Aug, b95.Is23Sep, b95.Is23Oct, b95.Is23Nov, b95.Is23Dec,
                   b95.L24_FirstName, b95.L24_MI, b95.L24_LastName, b95.L24_Suffix, b95.L24_TIN, IfNull(b95.L24_Dob, '') AS L24_Dob,
                   b95.Is24AllMonths, b95.Is24Jan, b95.Is24Feb, b95.Is24Mar, b95.Is24April, b95.Is24May, b95.Is24June,
                   b95.Is24July, b95.Is24Aug, b95.Is24Sep, b95.Is24Oct, b95.Is24Nov, b95.Is24Dec,
                   b95.L25_FirstName, b95.L25_MI, b95.L25_LastName, b95.L25_Suffix, b95.L25_TIN, IfNull(b95.L25_Dob, '') AS L25_Dob,
                   b95.Is25AllMonths, b95.Is25Jan, b95.Is25Feb, b95.Is25Mar, b95.Is25April, b95.Is25May, b95.Is25June,
                   b95.Is25July, b95.Is25Aug, b95.Is25Sep, b95.Is25Oct, b95.Is25Nov, b95.Is25Dec,
                   b95.L26_FirstName, b95.L26_MI, b95.L26_LastName, b95.L26_Suffix, b95.L26_TIN, IfNull(b95.L26_Dob, '') AS L26_Dob,
                   b95.Is26AllMonths, b95.Is26Jan, b95.Is26Feb, b95.Is26Mar, b95.Is26April, b95.Is26May, b95.Is26June,
                   b95.Is26July, b95.Is26Aug, b95.Is26Sep, b95.Is26Oct, b95.Is26Nov, b95.Is26Dec,
                   b95.L27_FirstName, b95.L27_MI, b95.L27_LastName, b95.L27_Suffix, b95.L27_TIN, IfNull(b95.L27_Dob, '') AS L27_Dob,
                   b95.Is27AllMonths, b95.Is27Jan, b95.Is27Feb, b95.Is27Mar, b95.Is27April, b95.Is27May, b95.Is27June,
                   b95.Is27July, b95.Is27Aug, b95.Is27Sep, b95.Is27Oct, b95.Is27Nov, b95.Is27Dec,
                   b95.L28_FirstName, b95.L28_MI, b95.L28_LastName, b95.L28_Suffix, b95.L28_TIN, IfNull(b95.L28_Dob, '') AS L28_Dob,
                   b95.Is28AllMonths, b95.Is28Jan, b95.Is28Feb, b95.Is28Mar, b95.Is28April, b95.Is28May, b95.Is28June,
                   b95.Is28July, b95.Is28Aug, b95.Is28Sep, b95.Is28Oct, b95.Is28Nov, b95.Is28Dec,
                   b95.L29_FirstName, b95.L29_MI, b95.L29_LastName, b95.L29_Suffix, b95.L29_TIN, IfNull(b95.L29_Dob, '') AS L29_Dob,
                   b95.Is29AllMonths, b95.Is29Jan, b95.Is29Feb, b95.Is29Mar, b95.Is29April, b95.Is29May, b95.Is29June,
                   b95.Is29July, b95.Is29Aug, b95.Is29Sep, b95.Is29Oct, b95.Is29Nov, b95.Is29Dec,
                   b95.L30_FirstName, b95.L30_MI, b95.L30_LastName, b95.L30_Suffix, b95.L30_TIN, IfNull(b95.L30_Dob, '') AS L30_Dob,
                   b95.Is30AllMonths, b95.Is30Jan, b95.Is30Feb, b95.Is30Mar, b95.Is30April, b95.Is30May, b95.Is30June,
                   b95.Is30July, b95.Is30Aug, b95.Is30Sep, b95.Is30Oct, b95.Is30Nov, b95.Is30Dec,
                   b95.L31_FirstName, b95.L31_MI, b95.L31_LastName, b95.L31_Suffix, b95.L31_TIN, IfNull(b95.L31_Dob, '') AS L31_Dob,
                   b95.Is31AllMonths, b95.Is31Jan, b95.Is31Feb, b95.Is31Mar, b95.Is31April, b95.Is31May, b95.Is31June,
                   b95.Is31July, b95.Is31Aug, b95.Is31Sep, b95.Is31Oct, b95.Is31Nov, b95.Is31Dec,
                   b95.L32_FirstName, b95.L32_MI, b95.L32_LastName, b95.L32_Suffix, b95.L32_TIN, IfNull(b95.L32_Dob, '') AS L32_Dob,
                   b95.Is32AllMonths, b95.Is32Jan, b95.Is32Feb, b95.Is32Mar, b95.Is32April, b95.Is32May, b95.Is32June,
                   b95.Is32July, b95.Is32Aug, b95.Is32Sep, b95.Is32Oct, b95.Is32Nov, b95.Is32Dec,
                   b95.L33_FirstName, b95.L33_MI, b95.L33_LastName, b95.L33_Suffix, b95.L33_TIN, IfNull(b95.L33_Dob, '') AS L33_Dob,
                   b95.Is33AllMonths, b95.Is33Jan, b95.Is33Feb, b95.Is33Mar, b95.Is33April, b95.Is33May, b95.Is33June,
                   b95.Is33July, b95.Is33Aug, b95.Is33Sep, b95.Is33Oct, b95.Is33Nov, b95.Is33Dec,
                   b95.L34_FirstName, b95.L34_MI, b95.L34_LastName, b95.L34_Suffix, b95.L34_TIN, IfNull(b95.L34_Dob, '') AS L34_Dob,
                   b95.Is34AllMonths, b95.Is34Jan, b95.Is34Feb, b95.Is34Mar, b95.Is34April, b95.Is34May, b95.Is34June,
                   b95.Is34July, b95.Is34Aug, b95.Is34Sep, b95.Is34Oct, b95.Is34Nov, b95.Is34Dec,
                   b95.L35_FirstName, b95.L35_MI, b95.L35_LastName, b95.L35_Suffix, b95.L35_TIN, IfNull(b95.L35_Dob, '') AS L35_Dob,
                   b95.Is35AllMonths, b95.Is35Jan, b95.Is35Feb, b95.Is35Mar, b95.Is35April, b95.Is35May, b95.Is35June,
                   b95.Is35July, b95.Is35Aug, b95.Is35Sep, b95.Is35Oct, b95.Is35Nov, b95.Is35Dec,
                   b95.L36_FirstName, b95.L36_MI, b95.L36_LastName, b95.L36_Suffix, b95.L36_TIN, IfNull(b95.L36_Dob, '') AS L36_Dob,
                   b95.Is36AllMonths, b95.Is36Jan, b95.Is36Feb, b95.Is36Mar, b95.Is36April, b95.Is36May, b95.Is36June,
                   b95.Is36July, b95.Is36Aug, b95.Is36Sep, b95.Is36Oct, b95.Is36Nov, b95.Is36Dec,
                   b95.L37_FirstName, b95.L37_MI, b95.L37_LastName, b95.L37_Suffix, b95.L37_TIN, IfNull(b95.L37_Dob, '') AS L37_Dob,
                   b95.Is37AllMonths, b95.Is37Jan, b95.Is37Feb, b95.Is37Mar, b95.Is37April, b95.Is37May, b95.Is37June,
                   b95.Is37July, b95.Is37Aug, b95.Is37Sep, b95.Is37Oct, b95.Is37Nov, b95.Is37Dec,
                   b95.L38_FirstName, b95.L38_MI, b95.L38_LastName, b95.L38_Suffix, b95.L38_TIN, IfNull(b95.L38_Dob, '') AS L38_Dob,
                   b95.Is38AllMonths, b95.Is38Jan, b95.Is38Feb, b95.Is38Mar, b95.Is38April, b95.Is38May, b95.Is38June,
                   b95.Is38July, b95.Is38Aug, b95.Is38Sep, b95.Is38Oct, b95.Is38Nov, b95.Is38Dec,
                   b95.L39_FirstName, b95.L39_MI, b95.L39_LastName, b95.L39_Suffix, b95.L39_TIN, IfNull(b95.L39_Dob, '') AS L39_Dob,
                   b95.Is39AllMonths, b95.Is39Jan, b95.Is39Feb, b95.Is39Mar, b95.Is39April, b95.Is39May, b95.Is39June,
                   b95.Is39July, b95.Is39Aug, b95.Is39Sep, b95.Is39Oct, b95.Is39Nov, b95.Is39Dec,
                   b95.L40_FirstName, b95.L40_MI, b95.L40_LastName, b95.L40_Suffix, b95.L40_TIN, IfNull(b95.L40_Dob, '') AS L40_Dob,
                   b95.Is40AllMonths, b95.Is40Jan, b95.Is40Feb, b95.Is40Mar, b95.Is40April, b95.Is40May, b95.Is40June,
                   b95.Is40July, b95.Is40Aug, b95.Is40Sep, b95.Is40Oct, b95.Is40Nov, b95.Is40Dec,
                   b95.IsVoid, b95.IsCorrected, b95.IsPrinted, b95.ClientId, b95.IsCalviTro, b95.Id AS IdTax, b95.IsFinished
              FROM BusinessEntity AS RecipientEntity
                   INNER JOIN
                   Recipient ON RecipientEntity.Id = Recipient.RecipientEntityId
                   INNER JOIN
                   Filer ON Recipient.FilerId = Filer.Id
                   INNER JOIN
                   BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
                   INNER JOIN
                   IrsFormData1095B AS b95 ON Recipient.Id = b95.RecipientId
             WHERE (b95.IsFinished = 1) 
             ORDER BY P_NAME, R_FNAME, R_SSN;
			COMMIT;"
    End Function

    ''' <summary>
    ''' Recreates the 1094-B summary view. Unlike the 1095-B script, this one has no transaction
    ''' around the drop and create, and it also needs the view to exist already.
    ''' </summary>
    Public Shared Function CreateView1094B() As String
        ' FilerState comes from lkupStateOrProvince and holds the state name, not the code. A
        ' filer whose state code has no row in that table is left out of the view.
        Return "DROP VIEW viewForm1094BPerRecipientPerFiler;
                CREATE VIEW viewForm1094BPerRecipientPerFiler AS
                    SELECT Filer.Id AS COMPFEDID,
                           FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2,
                           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
                           FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
                           FilerEntity.AddressCity AS FilerCity, FilerState.Name AS FilerState,
                           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
                           FilerEntity.Phone, t94b.TotalFormCount, t94b.ContactTitle, FilerEntity.CompContactName, t94b.FILING
                      FROM BusinessEntity AS FilerEntity
                           INNER JOIN
                           Filer ON FilerEntity.Id = Filer.FilerEntityId
                           INNER JOIN
                           lkupStateOrProvince AS FilerState ON FilerEntity.AddressStateOrProvince = FilerState.StateOrProvinceCode
                           INNER JOIN
                           IrsFormData1094B AS t94b ON Filer.Id = t94b.FilerId
                     ORDER BY P_NAME;"
    End Function

    ''' <summary>
    ''' Checks whether IrsFormData1095C has a CurrentAge column.
    ''' </summary>
    Public Shared Function Check1095Ctable() As String
        ' The statement runs without error only when the column exists. An empty table still
        ' succeeds and returns no rows, so the row count does not show whether the column is
        ' there.
        Return "Select CurrentAge from IrsFormData1095C;"
    End Function

End Class
