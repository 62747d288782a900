' Builds SQLite statement text for IRS information-return tables; every member is a Shared
' function that only returns a string, and the caller runs it. The Get…DataForAll functions return
' one summary query per form table. That query needs a @FilerId parameter bound by the caller, and
' its filingMethod argument may add a filter on IsCalviTro. The ModifyView…Totals functions return
' scripts that drop and recreate a per-filer totals view inside one transaction, splicing the
' class's DecimalString text into each Printf call as its format argument. CreateTable1099R and
' DeleteDupTransaction1099Patr change stored rows directly, so they should run only when that
' reshaping or pruning is intended.
Partial Public Class QueryBuilder

    '*****************************************************************************
    'Delete dublicate record

    Public Shared Function DeleteDupTransaction1099Patr() As String
        ' Keeps only the highest Id in each (RecipientId, RecipientIrsFormDataId, ClientId) group
        ' and deletes the rest. For example, rows 4 and 9 sharing all three values leave 9 and
        ' delete 4, while a row alone in its group is its own max and stays. SQLite groups NULLs
        ' together, so rows whose grouping columns are NULL in the same places also count as
        ' duplicates.
        Return "DELETE from IrsFormData1099Patr 
                WHERE ID NOT IN 
                (SELECT max(Id) as MaxRecordId 
                FROM IrsFormData1099Patr 
                GROUP BY RecipientId, RecipientIrsFormDataId, ClientId)"

    End Function
    '*****************************************************************************
    Public Shared Function Get1099PatrDataForAll(ByRef filingMethod As String) As String
        ' Starts empty, so any filingMethod other than "0" or "1", including Nothing, adds no
        ' IsCalviTro filter and counts every form.
        Dim strFilterByFilingMethod As String = String.Empty
        ' No GROUP BY is needed because the WHERE clause pins one filer, so the aggregates always
        ' yield exactly one row. With no matching forms, totalForms is 0 while Id and the sums
        ' come back NULL. IfNull inside each SUM stops a column that is NULL in every row from
        ' turning the whole TotalAmount addition NULL. For example, with AmtPerUnit NULL
        ' throughout, the total still adds the other three sums.
        Dim strSql As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtPatronage, 0)) +
                                            SUM(IfNull(frm.AmtNonPatronage, 0)) +
                                            SUM(IfNull(frm.AmtPerUnit, 0)) +
                                            SUM(IfNull(frm.AmtNonqualified, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099PATR frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        ' "0" selects rows with IsCalviTro = 1 and "1" selects rows with IsCalviTro = 0, so the
        ' argument value is the reverse of the flag value. The parameter is ByRef but is only
        ' read.
        If filingMethod = "0" Then
            strFilterByFilingMethod = " and frm.IsCalviTro = 1 "
        ElseIf filingMethod = "1" Then
            strFilterByFilingMethod = " and frm.IsCalviTro = 0 "
        End If
        ' The filter begins with " and", which fits only because the base text ends in an open
        ' WHERE clause. Any clause added to strSql later must stay before this append.
        Return strSql & strFilterByFilingMethod

    End Function
    ''' <summary>
    ''' Script to rebuild table IrsFormData1099R, keeping its rows.
    ''' </summary>
    Public Shared Function CreateTable1099R() As String

        ' Rebuilds the table by copying it, dropping it and recreating it. All rows are copied
        ' into a scratch table, the table is recreated with an explicit schema, and the rows are
        ' reinserted with their Id values so existing references still match. The leading DROP
        ' TABLE IF EXISTS clears a scratch table left by an earlier run. The INSERT and SELECT
        ' lists pair columns by position, so any column added to the schema must go into both
        ' lists in the same place. A copied row with NULL in a NOT NULL column makes the INSERT
        ' fail. The index is created again because dropping a table drops its indexes.
        Return "BEGIN TRANSACTION;
				DROP TABLE IF EXISTS sqlitestudio_temp_table;
				PRAGMA foreign_keys = 0;
				CREATE TABLE sqlitestudio_temp_table AS SELECT * FROM IrsFormData1099R;
				DROP TABLE IrsFormData1099R;
				CREATE TABLE IrsFormData1099R (
					Id                     INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
					RecipientId            INTEGER         NOT NULL,
					IrsForm1096Id          INT,
					RecipientIrsFormDataId INT,
					AccountNumber          NCHAR (20)      COLLATE NOCASE,
					IsFATCA                BIT             NOT NULL,
					PaymentDate            DATE            COLLATE NOCASE,
					AmtGrossDistribution   DECIMAL (13, 2),
					AmtTaxable             DECIMAL (13, 2),
					IsNotDetermined        BIT             NOT NULL,
					IsTotalDistribution    BIT             NOT NULL,
					AmtCapitalGain         DECIMAL (13, 2),
					AmtFederalTax          DECIMAL (13, 2),
					AmtInsurance           DECIMAL (13, 2),
					AmtSecurities          DECIMAL (13, 2),
					DistributionCode       NCHAR (2)       COLLATE NOCASE,
					IsIRASEPSIMPLE         BIT             NOT NULL,
					AmtOther               DECIMAL (13, 2),
					PercentOther           INT,
					YourPercentage         INT,
					AmtTotalContribution   DECIMAL (13, 2),
					AmtToIRR               DECIMAL (13, 2),
					FirstYearOfRoth        INT,
					StateTaxWithheld1      DECIMAL (13, 2),
					StateTaxWithheld2      DECIMAL (13, 2),
					State1                 NCHAR (2)       COLLATE NOCASE,
					State2                 NCHAR (2)       COLLATE NOCASE,
					StateIdNo1             NCHAR (20)      COLLATE NOCASE,
					StateIdNo2             NCHAR (20)      COLLATE NOCASE,
					StateDistribution1     DECIMAL (13, 2),
					StateDistribution2     DECIMAL (13, 2),
					LocalTaxWithheld1      DECIMAL (13, 2),
					LocalTaxWithheld2      DECIMAL (13, 2),
					Local1                 NCHAR (15)      COLLATE NOCASE,
					Local2                 NCHAR (15)      COLLATE NOCASE,
					LocalDistribution1     DECIMAL (13, 2),
					LocalDistribution2     DECIMAL (13, 2),
					IsVoid                 BIT             NOT NULL,
					IsCorrected            BIT             NOT NULL,
					TaxYear                INT             NOT NULL,
					IsPrinted              BIT             NOT NULL,
					ClientId               NCHAR (2)       NOT NULL COLLATE NOCASE,
					IsCalviTro                BIT             NOT NULL,
					IsFinished             BIT             NOT NULL,
					CONSTRAINT FK_IrsFormData1099rRecipient FOREIGN KEY (RecipientId)
					REFERENCES Recipient (Id) ON DELETE NO ACTION
											  ON UPDATE NO ACTION);
				INSERT INTO IrsFormData1099R (Id, RecipientId, IrsForm1096Id, RecipientIrsFormDataId, AccountNumber, IsFATCA,
                    PaymentDate, AmtGrossDistribution, AmtTaxable, IsNotDetermined, IsTotalDistribution, AmtCapitalGain,
                    AmtFederalTax, AmtInsurance, AmtSecurities, DistributionCode, IsIRASEPSIMPLE, AmtOther, PercentOther,
                    YourPercentage, AmtTotalContribution, AmtToIRR, FirstYearOfRoth, StateTaxWithheld1, StateTaxWithheld2,
                    State1, State2, StateIdNo1, StateIdNo2, StateDistribution1, StateDistribution2, LocalTaxWithheld1,
                    LocalTaxWithheld2, Local1, Local2, LocalDistribution1, LocalDistribution2,
                    IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsCalviTro, IsFinished)
                SELECT Id, RecipientId, IrsForm1096Id, RecipientIrsFormDataId, AccountNumber, IsFATCA, PaymentDate, AmtGrossDistribution,
                    AmtTaxable, IsNotDetermined, IsTotalDistribution, AmtCapitalGain, AmtFederalTax, AmtInsurance, AmtSecurities,
                    DistributionCode, IsIRASEPSIMPLE, AmtOther, PercentOther, YourPercentage, AmtTotalContribution, AmtToIRR,
                    FirstYearOfRoth, StateTaxWithheld1, StateTaxWithheld2, State1, State2, StateIdNo1, StateIdNo2,
                    StateDistribution1, StateDistribution2, LocalTaxWithheld1, LocalTaxWithheld2, Local1, Local2,
                    LocalDistribution1, LocalDistribution2, IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsCalviTro, IsFinished
                FROM sqlitestudio_temp_table;
				DROP TABLE sqlitestudio_temp_table;
				CREATE INDEX IX_FK_IrsFormData1099RRecipient ON IrsFormData1099R (RecipientId);
				PRAGMA foreign_keys = 1;
				COMMIT;"
    End Function


#Region "Get1099R Form"

    ''' <summary>
    ''' Uses the same shape as the 1099-PATR query, but TotalAmount is AmtGrossDistribution alone,
    ''' and IfNull keeps an all-NULL column at 0 when forms exist.
    ''' </summary>
    Public Shared Function Get1099RDataForAll(ByRef filingMethod As String) As String
        Dim strFilterByFilingMethod As String = String.Empty
        Dim strSql As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtGrossDistribution, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099R frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        ' Uses the same mapping as the other form queries: "0" selects IsCalviTro = 1, "1" selects
        ' IsCalviTro = 0, and any other value applies no filter.
        If filingMethod = "0" Then
            strFilterByFilingMethod = " and frm.IsCalviTro = 1 "
        ElseIf filingMethod = "1" Then
            strFilterByFilingMethod = " and frm.IsCalviTro = 0 "
        End If
        Return strSql & strFilterByFilingMethod
    End Function
    ''' <summary>
    ''' DROP VIEW has no IF EXISTS, so the view must already exist before this runs. Grouping on
    ''' IsFinished and keeping only IsFinished = 1 leaves out unfinished forms. It also leaves out
    ''' recipients with no form, whose LEFT JOIN row has a NULL IsFinished. Printf returns text, so
    ''' the amount columns sort and compare as strings. FormCount counts the finished forms.
    ''' </summary>
    Public Shared Function ModifyView1099RTotals() As String
        ' The DecimalString text goes into the script verbatim as the first Printf argument, so it
        ' must already be a valid SQL format literal. Because IsFinished is a grouping column and
        ' HAVING keeps only 1, the FINISHED column is 1 on every row. Filer.Id is also grouped, so
        ' each filer yields one row. Its name columns come from the joined BusinessEntity row.
        Return "BEGIN TRANSACTION;
				DROP VIEW IrsForm1099rTotals;
                CREATE VIEW IrsForm1099rTotals AS
                SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, r99.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
                        FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
                        Printf(" + DecimalString + ", SUM(r99.AmtGrossDistribution)) AS GrossDistribution, 
                        Printf(" + DecimalString + ", SUM(r99.AmtTaxable)) AS TaxableNotDetermined, 
                        Printf(" + DecimalString + ", SUM(r99.AmtCapitalGain)) AS CapitalGain, Printf(" + DecimalString + ", SUM(r99.AmtFederalTax)) AS FederalTax, 
                        Printf(" + DecimalString + ", SUM(r99.AmtInsurance)) AS Insurance, Printf(" + DecimalString + ", SUM(r99.AmtSecurities)) AS Securities, 
                        Printf(" + DecimalString + ", SUM(r99.AmtOther)) AS AmtOther, Printf(" + DecimalString + ", SUM(r99.AmtTotalContribution)) AS TotalContribution, 
                        Printf(" + DecimalString + ", SUM(r99.AmtToIRR)) AS AmtToIRR, Printf(" + DecimalString + ", SUM(r99.StateTaxWithheld1)) AS StateTax1, 
                        Printf(" + DecimalString + ", SUM(r99.StateTaxWithheld2)) AS StateTax2, 
                        Printf(" + DecimalString + ", SUM(r99.StateDistribution1)) AS StateDistrib1, 
                        Printf(" + DecimalString + ", SUM(r99.StateDistribution2)) AS StateDistrib2, 
                        Printf(" + DecimalString + ", SUM(r99.LocalTaxWithheld1)) AS LocalTax1, 
                        Printf(" + DecimalString + ", SUM(r99.LocalTaxWithheld2)) AS LocalTax2, 
                        Printf(" + DecimalString + ", SUM(r99.LocalDistribution1)) AS LocalDistrib1, 
                        Printf(" + DecimalString + ", SUM(r99.LocalDistribution2)) AS LocalDistrib2, 
                        COUNT(r99.Id) AS FormCount
                FROM Filer INNER JOIN
                         Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
                         BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
                         IrsFormData1099R AS r99 ON Recipient.Id = r99.RecipientId
                GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, r99.IsFinished, Filer.Id
                HAVING r99.IsFinished = 1;
                COMMIT;"
    End Function
#End Region
#Region "Get1099S Form"
    ''' <summary>
    ''' FederalIncomeTaxWithheld sums the constant IfNull(0, 0). It is therefore 0 whenever forms
    ''' match and NULL when none match, because SUM over zero rows gives NULL.
    ''' </summary>
    Public Shared Function Get1099SDataForAll(ByRef filingMethod As String) As String
        Dim strFilterByFilingMethod As String = String.Empty
        ' TotalAmount is AmtGrossProceeds alone, and as in the other form queries the @FilerId
        ' parameter must be bound before this text runs.
        Dim strSql As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtGrossProceeds, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099S frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        ' Applies the same IsCalviTro mapping as the other form queries: "0" keeps flag 1, "1"
        ' keeps flag 0, and any other value applies no filter.
        If filingMethod = "0" Then
            strFilterByFilingMethod = " and frm.IsCalviTro = 1 "
        ElseIf filingMethod = "1" Then
            strFilterByFilingMethod = " and frm.IsCalviTro = 0 "
        End If
        Return strSql & strFilterByFilingMethod
    End Function
    ''' <summary>
    ''' Follows the 1099-R view pattern for IrsFormData1099S. It gives one row per filer with
    ''' Proceeds and RealEstate as Printf text and FormCount counting finished forms. Because HAVING
    ''' keeps only IsFinished = 1, unfinished forms and recipients with no form are left out. The
    ''' plain DROP VIEW means the view must already exist.
    ''' </summary>
    Public Shared Function ModifyView1099STotals() As String
        Return "BEGIN TRANSACTION;
				DROP VIEW IrsForm1099sTotals;
                CREATE VIEW IrsForm1099sTotals AS
                SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, s99.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
                         FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
                        Printf(" + DecimalString + ", SUM(s99.AmtGrossProceeds)) AS Proceeds, Printf(" + DecimalString + ", SUM(s99.AmtRealEstateTax)) AS RealEstate, 
                         COUNT(s99.Id) AS FormCount
                FROM Filer INNER JOIN
                         Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
                         BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
                         IrsFormData1099S AS s99 ON Recipient.Id = s99.RecipientId
                GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, s99.IsFinished, Filer.Id
                HAVING s99.IsFinished = 1;
                COMMIT;"
    End Function
#End Region
#Region "Get5498 Form"


    ''' <summary>
    ''' TotalAmount adds eleven per-column sums. AmtLifeInsurance and AmtAssetFairMarket, which the
    ''' 5498 view does format, are not part of it. Each term is wrapped in IfNull, so a column that
    ''' is NULL on every form adds 0 instead of making the total NULL.
    ''' </summary>
    Public Shared Function Get5498DataForAll(ByRef filingMethod As String) As String
        Dim strFilterByFilingMethod As String = String.Empty
        Dim strSql As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtIraContributions, 0)) +
                                            SUM(IfNull(frm.AmtRollover, 0)) +
                                            SUM(IfNull(frm.AmtRothIraConversion, 0)) +
                                            SUM(IfNull(frm.AmtRecharacterized, 0)) +
                                            SUM(IfNull(frm.AmtFairMarket, 0)) +
                                            SUM(IfNull(frm.AmtSEP, 0)) +
                                            SUM(IfNull(frm.AmtSIMPLE, 0)) +
                                            SUM(IfNull(frm.AmtRothIRA, 0)) +
                                            SUM(IfNull(frm.AmtRMD, 0)) +
                                            SUM(IfNull(frm.AmtPostponed, 0)) +
                                            SUM(IfNull(frm.AmtRepayments, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData5498 frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        ' Applies the same mapping as the other form queries: "0" keeps IsCalviTro = 1, "1" keeps
        ' 0, and any other value applies no filter.
        If filingMethod = "0" Then
            strFilterByFilingMethod = " and frm.IsCalviTro = 1 "
        ElseIf filingMethod = "1" Then
            strFilterByFilingMethod = " and frm.IsCalviTro = 0 "
        End If
        Return strSql & strFilterByFilingMethod
    End Function

    ''' <summary>
    ''' Same pattern as the 1099-R view. The count column is named CountOfCOMPFEDID and counts the
    ''' finished forms.
    ''' </summary>
    Public Shared Function ModifyView5498Totals() As String
        ' Formats thirteen sums, two more than the eleven that Get5498DataForAll adds into
        ' TotalAmount, so the view totals and that TotalAmount cover different columns.
        Return "BEGIN TRANSACTION;
				DROP VIEW IrsForm5498Totals;
                CREATE VIEW IrsForm5498Totals AS
                SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, f5498.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
                         FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
                        Printf(" + DecimalString + ", SUM(f5498.AmtIraContributions)) AS IraContributions, 
                        Printf(" + DecimalString + ", SUM(f5498.AmtRollover)) AS Rollover, 
                        Printf(" + DecimalString + ", SUM(f5498.AmtRothIraConversion)) AS RothIraConversion, 
                        Printf(" + DecimalString + ", SUM(f5498.AmtRecharacterized)) AS Recharacterized, 
                        Printf(" + DecimalString + ", SUM(f5498.AmtFairMarket)) AS FairMarket, 
                        Printf(" + DecimalString + ", SUM(f5498.AmtLifeInsurance)) AS LifeInsurance, Printf(" + DecimalString + ", SUM(f5498.AmtSEP)) AS SEP, 
                        Printf(" + DecimalString + ", SUM(f5498.AmtSIMPLE)) AS AmtSIMPLE, Printf(" + DecimalString + ", SUM(f5498.AmtRothIRA)) AS RothIRA, 
                        Printf(" + DecimalString + ", SUM(f5498.AmtRMD)) AS AmtRMD, Printf(" + DecimalString + ", SUM(f5498.AmtPostponed)) AS Postponed, 
                        Printf(" + DecimalString + ", SUM(f5498.AmtRepayments)) AS Repayments, 
                        Printf(" + DecimalString + ", SUM(f5498.AmtAssetFairMarket)) AS AssetFairMarket, COUNT(f5498.Id) AS CountOfCOMPFEDID
                FROM Filer INNER JOIN
                         Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
                         BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
                         IrsFormData5498 AS f5498 ON Recipient.Id = f5498.RecipientId
                GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, f5498.IsFinished, Filer.Id
                HAVING f5498.IsFinished = 1;
                COMMIT;"
    End Function

#End Region
#Region "GetW2G Form"

    ''' <summary>
    ''' TotalAmount is AmtReportWinnings alone and FederalIncomeTaxWithheld sums AmtFederalTax.
    ''' Other winnings columns, such as AmtWagerWinnings, appear only in the W-2G view.
    ''' </summary>
    Public Shared Function GetW2GDataForAll(ByRef filingMethod As String) As String
        Dim strFilterByFilingMethod As String = String.Empty
        Dim strSql As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtReportWinnings, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormDataW2G frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        ' Applies the same mapping as the other form queries: "0" keeps IsCalviTro = 1, "1" keeps
        ' 0, and any other value applies no filter.
        If filingMethod = "0" Then
            strFilterByFilingMethod = " and frm.IsCalviTro = 1 "
        ElseIf filingMethod = "1" Then
            strFilterByFilingMethod = " and frm.IsCalviTro = 0 "
        End If
        Return strSql & strFilterByFilingMethod
    End Function

    ''' <summary>
    ''' Builds the W-2G totals view on the same pattern as the other views, with a plain DROP VIEW
    ''' that needs the view to exist. The count column is named CountOfCOMPFEDID and counts finished
    ''' forms. Recipients with no W-2G row drop out, because their NULL IsFinished fails the HAVING
    ''' test.
    ''' </summary>
    Public Shared Function ModifyViewW2GTotals() As String
        Return "BEGIN TRANSACTION;
				DROP VIEW IrsFormW2gTotals;
                CREATE VIEW IrsFormW2gTotals AS
                SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, w2g.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
                        FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
                        Printf(" + DecimalString + ", SUM(w2g.AmtReportWinnings)) AS ReportWinnings, 
                        Printf(" + DecimalString + ", SUM(w2g.AmtFederalTax)) AS FederalTax, 
                        Printf(" + DecimalString + ", SUM(w2g.AmtWagerWinnings)) AS WagerWinnings, 
                        Printf(" + DecimalString + ", SUM(w2g.StateWinnings)) AS StateWinnings, 
                        Printf(" + DecimalString + ", SUM(w2g.StateTaxWithheld)) AS StateTaxWithheld, 
                        Printf(" + DecimalString + ", SUM(w2g.LocalWinnings)) AS LocalWinnings, 
                        Printf(" + DecimalString + ", SUM(w2g.LocalTaxWithheld)) AS LocalTaxWithheld, 
                        COUNT(w2g.Id) AS CountOfCOMPFEDID
                FROM Filer INNER JOIN
                         Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
                         BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
                         IrsFormDataW2g AS w2g ON Recipient.Id = w2g.RecipientId
                GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, w2g.IsFinished, Filer.Id
                HAVING w2g.IsFinished = 1;
                COMMIT;"
    End Function
#End Region
End Class
