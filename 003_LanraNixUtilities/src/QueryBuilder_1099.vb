' Builds SQL text for SQLite tables holding 1099-form data and returns it as strings; nothing here
' opens a connection or runs a command. The *DataForAll functions count one filer's forms and
' total their money columns, leaving @FilerId for the caller to bind. They can append a filter on
' IsCalviTro chosen by a filing-method code. The ModifyView functions return scripts that drop and
' recreate per-filer totals views, formatting each sum with Printf and the class's DecimalString
' format. The Check and table scripts pair up: each Check query selects a column that its script
' adds, so the query fails until that script has run.
Partial Public Class QueryBuilder

    ''' <summary>
    ''' Grouping by IsFinished splits each filer into one group per IsFinished value, and HAVING
    ''' keeps only the group equal to 1. Unfinished forms are therefore left out of every sum.
    ''' Because of the LEFT OUTER JOIN, a recipient with no 1099-B rows gives a NULL IsFinished, and
    ''' HAVING drops that group too. A filer with nothing finished gets no row in the view at all.
    ''' </summary>
    Public Shared Function ModifyView1099BTotals() As String
        ' DROP VIEW has no IF EXISTS, so the view must already exist or the script errors before
        ' CREATE VIEW runs. CountOfCOMPFEDID counts the finished forms.
        Return "BEGIN TRANSACTION;
			DROP VIEW IrsForm1099bTotals;
            CREATE VIEW IrsForm1099bTotals AS
            SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, b99.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
                         FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
                         Printf(" + DecimalString + ", SUM(b99.AmtProceeds)) AS Proceeds, Printf(" + DecimalString + ", SUM(b99.AmtCost)) AS Cost, 
                         Printf(" + DecimalString + ", SUM(b99.AmtMarketDiscount)) AS MarketDiscount, Printf(" + DecimalString + ", SUM(b99.AmtWashSales)) AS WashSales, 
                         Printf(" + DecimalString + ", SUM(b99.AmtFederalTax)) AS FederalTax, 
                         Printf(" + DecimalString + ", SUM(b99.AmtCurrentClosedContract)) AS CurrentClosedContract, 
                         Printf(" + DecimalString + ", SUM(b99.AmtPriorOpenContract)) AS PriorOpenContract, 
                         Printf(" + DecimalString + ", SUM(b99.AmtCurrentOpenContract)) AS CurrentOpenContract, 
                         Printf(" + DecimalString + ", SUM(b99.AmtAggregateProfit)) AS AggregateProfit, 
                         Printf(" + DecimalString + ", SUM(b99.AmtBartering)) AS Bartering, 
                         Printf(" + DecimalString + ", SUM(b99.StateTaxWithheld1)) AS StateTax1, Printf(" + DecimalString + ", SUM(b99.StateTaxWithheld2)) AS StateTax2, 
                         COUNT(b99.Id) AS CountOfCOMPFEDID
            FROM            Filer INNER JOIN
                         Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
                         BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
                         IrsFormData1099b AS b99 ON Recipient.Id = b99.RecipientId
            GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, b99.IsFinished, Filer.Id
            HAVING b99.IsFinished = 1;
            COMMIT;"
    End Function

    ''' <summary>
    ''' Returns one aggregate row for a filer's 1099-C forms, with TotalAmount as the sum of
    ''' AmtDebt. FederalIncomeTaxWithheld is SUM(IfNull(0, 0)), which adds a zero per form, so it
    ''' comes out 0 whenever forms exist. Although filingMethod is passed ByRef, the function only
    ''' reads it and never assigns it.
    ''' </summary>
    Public Shared Function Get1099CDataForAll(ByRef filingMethod As String) As String

        ' Starts empty, so any filingMethod other than "0" or "1" adds no filter. That includes
        ' Nothing or an empty string, and the query then covers forms with both IsCalviTro values.
        Dim calviTroQuery As String = String.Empty
        ' With no GROUP BY, SQLite still returns exactly one row when the filer has no matching
        ' forms. That row has totalForms 0, while Id and the SUM columns are NULL. IfNull only
        ' replaces NULLs inside rows, not an empty set. The inner joins skip recipients that have
        ' no 1099-C row.
        Dim get1099CDataQuery As String =
            "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtDebt, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099C frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "

        ' The mapping is inverted: code "0" keeps rows with IsCalviTro = 1, and code "1" keeps
        ' rows with IsCalviTro = 0. For example, a filer with three forms flagged 1 and two
        ' flagged 0 gets totalForms 3 for "0", 2 for "1", and 5 for any other code.
        If filingMethod = "0" Then
            calviTroQuery = " and frm.IsCalviTro = 1 "
        ElseIf filingMethod = "1" Then
            calviTroQuery = " and frm.IsCalviTro = 0 "
        End If
        ' The base text ends with a space after @FilerId, and the filter starts with " and", so
        ' the clause extends the WHERE condition. Anything appended later must also start with AND
        ' or another clause keyword to stay valid.
        Return get1099CDataQuery & calviTroQuery
    End Function

    ''' <summary>
    ''' Same drop-and-recreate script and finished-only grouping as the 1099-B view, summing Debt,
    ''' Interest and FairMarket. DROP VIEW again lacks IF EXISTS, so IrsForm1099cTotals must exist
    ''' before this runs.
    ''' </summary>
    Public Shared Function ModifyView1099CTotals() As String
        Return "BEGIN TRANSACTION;
				DROP VIEW IrsForm1099cTotals;
                CREATE VIEW IrsForm1099cTotals AS
                SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, c99.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
                    FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
                    Printf(" + DecimalString + ", SUM(c99.AmtDebt)) AS Debt, Printf(" + DecimalString + ", SUM(c99.AmtInterest)) AS Interest, 
                    Printf(" + DecimalString + ", SUM(c99.AmtFairMarket)) AS FairMarket, 
                    COUNT(c99.Id) AS CountOfCOMPFEDID
                FROM Filer INNER JOIN
                         Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
                         BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
                         IrsFormData1099c AS c99 ON Recipient.Id = c99.RecipientId
                GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, c99.IsFinished, Filer.Id
                HAVING c99.IsFinished = 1;
                COMMIT;"
    End Function

    ''' <summary>
    ''' TotalAmount adds six separate sums: total dividends, total capital, non-dividend, cash
    ''' liquidation, non-cash liquidation and exempt interest. For example, 100 + 50 + 0 + 25 + 0 +
    ''' 10 gives 185. Qualified dividends, the section gain columns, foreign tax and bond interest
    ''' are not part of this total.
    ''' </summary>
    Public Shared Function Get1099DivDataForAll(ByRef filingMethod As String) As String

        Dim calviTroQuery As String = String.Empty
        Dim getf1099DivDataQuery As String =
                    "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtTotalDividends, 0)) +
                                            SUM(IfNull(frm.AmtTotalCapital, 0)) +
                                            SUM(IfNull(frm.AmtNonDividend, 0)) +
                                            SUM(IfNull(frm.AmtCashLiquidation, 0)) +
                                            SUM(IfNull(frm.AmtNonCashLiquidation, 0)) +
                                            SUM(IfNull(frm.AmtExemptInterest, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099Div frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "

        ' Same inverted code mapping as the 1099-C query: "0" selects IsCalviTro = 1, "1" selects
        ' IsCalviTro = 0, and any other value applies no filter.
        If filingMethod = "0" Then
            calviTroQuery = " and frm.IsCalviTro = 1 "
        ElseIf filingMethod = "1" Then
            calviTroQuery = " and frm.IsCalviTro = 0 "
        End If
        ' getF1099DivDataQuery and the declared getf1099DivDataQuery are the same variable,
        ' because Visual Basic identifiers ignore case.
        Return getF1099DivDataQuery & calviTroQuery
    End Function

    ''' <summary>
    ''' Rebuilds IrsForm1099DivTotals with one formatted sum per dividend amount column, including
    ''' qualified dividends and section gains. These are not part of the data query's TotalAmount.
    ''' Finished-only filtering works as in the 1099-B view: groups with IsFinished other than 1,
    ''' and recipients without forms, produce no row.
    ''' </summary>
    Public Shared Function ModifyView1099DivTotals() As String
        Return "BEGIN TRANSACTION;
				DROP VIEW IrsForm1099DivTotals;
                CREATE VIEW IrsForm1099DivTotals AS
                SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, div.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
                FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
                Printf(" + DecimalString + ", SUM(div.AmtTotalDividends)) AS TotalDividend, Printf(" + DecimalString + ", SUM(div.AmtQualifiedDividends)) AS QualifiedDividend, 
                Printf(" + DecimalString + ", SUM(div.AmtTotalCapital)) AS TotalCapital, Printf(" + DecimalString + ", SUM(div.AmtSec1250Gain)) AS Sec1250Gain, 
                Printf(" + DecimalString + ", SUM(div.AmtSec1202Gain)) AS Sec1202Gain, Printf(" + DecimalString + ", SUM(div.AmtCollectibles)) AS Collectibles, 
                Printf(" + DecimalString + ", SUM(div.AmtSec897Ordinary)) AS Sec897Ordinary, Printf(" + DecimalString + ", SUM(div.AmtSec897Capital)) AS Sec897Capital, 
                Printf(" + DecimalString + ", SUM(div.AmtNonDividend)) AS NonDividend, Printf(" + DecimalString + ", SUM(div.AmtFederalTax)) AS FederalTax, 
                Printf(" + DecimalString + ", SUM(div.AmtSection199A)) AS Section199A, Printf(" + DecimalString + ", SUM(div.AmtExpenses)) AS Expenses, 
                Printf(" + DecimalString + ", SUM(div.AmtForeignTax)) AS ForeignTax, Printf(" + DecimalString + ", SUM(div.AmtCashLiquidation)) AS Cash, 
                Printf(" + DecimalString + ", SUM(div.AmtNonCashLiquidation)) AS NonCash, Printf(" + DecimalString + ", SUM(div.AmtExemptInterest)) AS ExemptInterest, 
                Printf(" + DecimalString + ", SUM(div.AmtBondInterest)) AS BondInterest, Printf(" + DecimalString + ", SUM(div.StateTaxWithheld1)) AS StateTax1, 
                Printf(" + DecimalString + ", SUM(div.StateTaxWithheld2)) AS StateTax2, 
                COUNT(div.Id) AS CountOfCOMPFEDID 
            FROM Filer INNER JOIN Recipient ON Filer.Id = Recipient.FilerId 
            INNER JOIN BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id 
            LEFT OUTER JOIN IrsFormData1099Div AS div ON Recipient.Id = div.RecipientId 
            GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, div.IsFinished, Filer.Id 
            HAVING div.IsFinished = 1;
            COMMIT;"
    End Function

    ''' <summary>
    ''' Selecting IsSecondTaxIdNoted raises an error when the column is missing. Success therefore
    ''' means the column from CreateTable1099G is already present.
    ''' </summary>
    Public Shared Function Check1099Gtable() As String
        Return "Select IsSecondTaxIdNoted from IrsFormData1099G;"
    End Function

    ''' <summary>
    ''' Despite its name, this only adds a column to an existing IrsFormData1099G table. SQLite
    ''' rejects ADD COLUMN for a column that already exists, so the script can succeed only once per
    ''' database. Existing rows get the default 0.
    ''' </summary>
    Public Shared Function CreateTable1099G() As String
        Return "BEGIN TRANSACTION;
                ALTER TABLE IrsFormData1099G ADD COLUMN IsSecondTaxIdNoted BIT DEFAULT 0;
                COMMIT;"
    End Function

    ''' <summary>
    ''' For 1099-G, FederalIncomeTaxWithheld sums AmtFederalTax. TotalAmount is SUM(IfNull(0, 0)),
    ''' which is 0 whenever forms exist, so no 1099-G amount contributes to the total.
    ''' </summary>
    Public Shared Function Get1099GDataForAll(ByRef filingMethod As String) As String

        Dim calviTroQuery As String = String.Empty
        ' The inner joins count only recipients that have a 1099-G row. With no match, the single
        ' aggregate row has totalForms 0 and NULL sums.
        Dim get1099GDataQuery As String =
               "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(0, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099G frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "

        ' Same inverted mapping as the other data queries: "0" keeps IsCalviTro = 1 rows, "1"
        ' keeps IsCalviTro = 0 rows, and any other code applies no filter.
        If filingMethod = "0" Then
            calviTroQuery = " and frm.IsCalviTro = 1 "
        ElseIf filingMethod = "1" Then
            calviTroQuery = " and frm.IsCalviTro = 0 "
        End If
        Return get1099GDataQuery & calviTroQuery
    End Function

    ''' <summary>
    ''' Recreates IrsForm1099GTotals, naming its state columns StateTaxWithheld1/2 rather than
    ''' StateTax1/2 as the 1099-B view does. Readers of the views must use each view's own aliases.
    ''' </summary>
    Public Shared Function ModifyView1099GTotals() As String
        Return "BEGIN TRANSACTION;
				DROP VIEW IrsForm1099GTotals;
                CREATE VIEW IrsForm1099GTotals AS
                SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, g99.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
                        FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
                        Printf(" + DecimalString + ", SUM(g99.AmtUnemployment)) AS Unemployment, Printf(" + DecimalString + ", SUM(g99.AmtStateRefunds)) AS StateRefunds, 
                        Printf(" + DecimalString + ", SUM(g99.AmtFederalTax)) AS FederalTax, Printf(" + DecimalString + ", SUM(g99.AmtRTAA)) AS RTAA, 
                        Printf(" + DecimalString + ", SUM(g99.AmtGrants)) AS Grants, Printf(" + DecimalString + ", SUM(g99.AmtAgriculture)) AS Agriculture, 
                        Printf(" + DecimalString + ", SUM(g99.AmtMarketGain)) AS MarketGain, Printf(" + DecimalString + ", SUM(g99.StateTaxWithheld1)) AS StateTaxWithheld1, 
                        Printf(" + DecimalString + ", SUM(g99.StateTaxWithheld2)) AS StateTaxWithheld2, 
                        COUNT(g99.Id) AS CountOfCOMPFEDID
                FROM Filer INNER JOIN
                         Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
                         BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
                         IrsFormData1099G AS g99 ON Recipient.Id = g99.RecipientId
                GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, g99.IsFinished, Filer.Id
                HAVING g99.IsFinished = 1;
                COMMIT;"
    End Function

    ''' <summary>
    ''' Rebuilds IrsFormData1099Int by copying rows into a scratch table, dropping the original, and
    ''' recreating it with the new definition. It then copies the rows back and recreates the
    ''' RecipientId index, which was lost with the dropped table. The INSERT lists Id explicitly, so
    ''' existing keys survive and AUTOINCREMENT continues above them. The old table must already
    ''' have every column named in the SELECT, including IsCalviTro and Email, or the copy fails.
    ''' Its NOT NULL columns without defaults must hold no NULLs. The leading DROP TABLE IF EXISTS
    ''' clears a scratch table left by an earlier interrupted run.
    ''' </summary>
    Public Shared Function ModifyTable1099Int() As String
        Return "BEGIN TRANSACTION;
    		DROP TABLE IF EXISTS sqlitestudio_temp_table;
    		PRAGMA foreign_keys = 0;
    		CREATE TABLE sqlitestudio_temp_table AS SELECT * FROM IrsFormData1099Int;
    		DROP TABLE IrsFormData1099Int;
    		CREATE TABLE IrsFormData1099Int (
                    Id                     INTEGER         PRIMARY KEY AUTOINCREMENT
                                                           NOT NULL,
                    RecipientId            INTEGER         NOT NULL,
                    IrsForm1096Id          INT,
                    RecipientIrsFormDataId INT,
                    AccountNumber          NCHAR (20)      COLLATE NOCASE,
                    IsFATCA                BOOLEAN         NOT NULL,
                    IsSecondTaxIdNoted     BOOLEAN         NOT NULL,
                    PayerRTN               NCHAR (30)      COLLATE NOCASE,
                    InterestIncome         DECIMAL (13, 2),
                    EarlyWithdrawal        DECIMAL (13, 2),
                    USSavingsAndTreas      DECIMAL (13, 2),
                    FederalIncome          DECIMAL (13, 2),
                    Investment             DECIMAL (13, 2),
                    ForeignTax             DECIMAL (13, 2),
                    ForeignOrUSpossession  NCHAR (16)      COLLATE NOCASE,
                    TaxExempt              DECIMAL (13, 2),
                    SpecifiedPrivate       DECIMAL (13, 2),
                    MarketDiscount         DECIMAL (13, 2),
                    BondPremium            DECIMAL (13, 2),
                    BondPremiumOnTreasury  DECIMAL (13, 2),
                    BondPremiumOnTaxExempt DECIMAL (13, 2),
                    TaxExemptAndCUSIPNo    NCHAR (20)      COLLATE NOCASE,
                    State1                 NCHAR (10)      COLLATE NOCASE,
                    State2                 NCHAR (10)      COLLATE NOCASE,
                    StateIDNo1             NCHAR (20)      COLLATE NOCASE,
                    StateIDNo2             NCHAR (20)      COLLATE NOCASE,
                    IsStateFiling1         BOOLEAN         NOT NULL
                                                           DEFAULT (FALSE),
                    IsStateFiling2         BOOLEAN         NOT NULL
                                                           DEFAULT (FALSE),
                    StateTaxWithheld1      DECIMAL (13, 2),
                    StateTaxWithheld2      DECIMAL (13, 2),
                    IsVoid                 BOOLEAN         NOT NULL,
                    IsCorrected            BOOLEAN         NOT NULL,
                    TaxYear                INT             NOT NULL,
                    IsPrinted              BOOLEAN         NOT NULL,
                    ClientId               NCHAR (2)       NOT NULL
                                                           COLLATE NOCASE,
                    IsCalviTro                BOOLEAN         NOT NULL,
                    IsFinished             BOOLEAN         NOT NULL,
                    Email                  TEXT (250),
    			CONSTRAINT FK_IrsFormData1099INTRecipient FOREIGN KEY (RecipientId)
    			REFERENCES Recipient (Id) ON DELETE NO ACTION
    									  ON UPDATE NO ACTION);
    		INSERT INTO IrsFormData1099Int (
                                   Id, RecipientId, IrsForm1096Id, RecipientIrsFormDataId, AccountNumber,
                                   IsFATCA, IsSecondTaxIdNoted, PayerRTN, InterestIncome, EarlyWithdrawal,
                                   USSavingsAndTreas, FederalIncome, Investment, ForeignTax, ForeignOrUSpossession,
                                   TaxExempt, SpecifiedPrivate, MarketDiscount, BondPremium,
                                   BondPremiumOnTreasury, BondPremiumOnTaxExempt, TaxExemptAndCUSIPNo,
                                   State1, State2, StateIDNo1, StateIDNo2, IsStateFiling1, IsStateFiling2,
                                   StateTaxWithheld1, StateTaxWithheld2,
                                   IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsCalviTro, IsFinished, Email
                               )
                               SELECT Id, RecipientId, IrsForm1096Id, RecipientIrsFormDataId, AccountNumber,
                                      IsFATCA, IsSecondTaxIdNoted, PayerRTN, InterestIncome, EarlyWithdrawal,
                                      USSavingsAndTreas, FederalIncome, Investment, ForeignTax, ForeignOrUSpossession,
                                      TaxExempt, SpecifiedPrivate, MarketDiscount, BondPremium,
                                      BondPremiumOnTreasury, BondPremiumOnTaxExempt, TaxExemptAndCUSIPNo,
                                      State1, State2, StateIDNo1, StateIDNo2, IsStateFiling1, IsStateFiling2,
                                      StateTaxWithheld1, StateTaxWithheld2,
                                      IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsCalviTro, IsFinished, Email
                                 FROM sqlitestudio_temp_table;
    		DROP TABLE sqlitestudio_temp_table;
    		CREATE INDEX IX_FK_IrsFormData1099INTRecipient ON IrsFormData1099Int (RecipientId);
    		PRAGMA foreign_keys = 1;
    		COMMIT;"
    End Function

    ''' <summary>
    ''' FederalIncomeTaxWithheld comes from the FederalIncome column. TotalAmount sums interest
    ''' income, savings and treasury interest, tax-exempt interest, market discount, bond premium
    ''' and bond premium on tax-exempt bonds. For example, 200 + 30 + 0 + 5 + 0 + 15 gives 250.
    ''' EarlyWithdrawal, Investment, ForeignTax, SpecifiedPrivate and BondPremiumOnTreasury are not
    ''' added.
    ''' </summary>
    Public Shared Function Get1099IntDataForAll(ByRef filingMethod As String) As String

        Dim calviTroQuery As String = String.Empty
        Dim getF1099IntDataQuery As String =
               "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(frm.FederalIncome, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.InterestIncome, 0)) +
                                            SUM(IfNull(frm.USSavingsAndTreas, 0)) +
                                            SUM(IfNull(frm.TaxExempt, 0)) +
                                            SUM(IfNull(frm.MarketDiscount, 0)) +
                                            SUM(IfNull(frm.BondPremium, 0)) +
                                            SUM(IfNull(frm.BondPremiumOnTaxExempt, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1099Int frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "

        ' "0" selects IsCalviTro = 1 and "1" selects IsCalviTro = 0. The IsCalviTro column must be
        ' present, as it is in the table built by ModifyTable1099Int, or the filtered query fails.
        If filingMethod = "0" Then
            calviTroQuery = " and frm.IsCalviTro = 1 "
        ElseIf filingMethod = "1" Then
            calviTroQuery = " and frm.IsCalviTro = 0 "
        End If
        Return getF1099IntDataQuery & calviTroQuery
    End Function

    ''' <summary>
    ''' The view renames several columns: EarlyWithdrawal becomes Penalty, USSavingsAndTreas becomes
    ''' SavingBonds, and FederalIncome becomes FederalTax. Consumers must use these aliases, not the
    ''' table names. The finished-only grouping matches the other totals views.
    ''' </summary>
    Public Shared Function ModifyView1099IntTotals() As String
        Return "BEGIN TRANSACTION;
			DROP VIEW IrsForm1099IntTotals;
            CREATE VIEW IrsForm1099IntTotals AS
            SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, int99.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
                 FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
                 Printf(" + DecimalString + ", SUM(int99.InterestIncome)) AS Interest, Printf(" + DecimalString + ", SUM(int99.EarlyWithdrawal)) AS Penalty, 
                 Printf(" + DecimalString + ", SUM(int99.USSavingsAndTreas)) AS SavingBonds, Printf(" + DecimalString + ", SUM(int99.FederalIncome)) AS FederalTax, 
                 Printf(" + DecimalString + ", SUM(int99.Investment)) AS Investment, Printf(" + DecimalString + ", SUM(int99.ForeignTax)) AS ForeignTax, 
                 Printf(" + DecimalString + ", SUM(int99.TaxExempt)) AS TaxExempt, Printf(" + DecimalString + ", SUM(int99.SpecifiedPrivate)) AS Private, 
                 Printf(" + DecimalString + ", SUM(int99.MarketDiscount)) AS Market, Printf(" + DecimalString + ", SUM(int99.BondPremium)) AS BondPremium, 
                 Printf(" + DecimalString + ", SUM(int99.BondPremiumOnTreasury)) AS Treasury, Printf(" + DecimalString + ", SUM(int99.BondPremiumOnTaxExempt)) AS TaxExemptBond, 
                 Printf(" + DecimalString + ", SUM(int99.StateTaxWithheld1)) AS StateTax1, Printf(" + DecimalString + ", SUM(int99.StateTaxWithheld2)) AS StateTax2, 
                 COUNT(int99.Id) AS CountOfCOMPFEDID
            FROM Filer INNER JOIN
                         Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
                         BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
                         IrsFormData1099Int AS int99 ON Recipient.Id = int99.RecipientId
            GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, int99.IsFinished, Filer.Id
            HAVING int99.IsFinished = 1;
            COMMIT;"
    End Function

    ''' <summary>
    ''' TotalAmount adds ten separate sums: rent, royalties, other income, fishing boat proceeds,
    ''' medical payments, substitute payments, crop insurance, attorney proceeds, fish purchased and
    ''' excess golden parachute. For example, 1000 rent plus 200 royalties with all else 0 gives
    ''' 1200. Section 409A and state amounts are not included.
    ''' </summary>
    Public Shared Function Get1099MiscDataForAll(ByRef filingMethod As String) As String
        Dim calviTroQuery As String = String.Empty
        Dim getF1099MiscDataQuery As String =
                "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                                SUM(IfNull(frm.AmtFederalIncomeTaxWithheld, 0)) AS FederalIncomeTaxWithheld,
                                                SUM(IfNull(frm.AmtRent, 0)) + 
                                                SUM(IfNull(frm.AmtRoyalties, 0)) + 
                                                SUM(IfNull(frm.AmtOtherIncome, 0)) + 
                                                SUM(IfNull(frm.AmtFishingBoatProceeds, 0)) + 
                                                SUM(IfNull(frm.AmtMedicalPayments, 0)) + 
                                                SUM(IfNull(frm.AmtSubstitutePayInLieuDivOrInt, 0)) + 
                                                SUM(IfNull(frm.AmtCropInsuranceProceeds, 0)) + 
                                                SUM(IfNull(frm.AmtGrossProceedsPaidAttorney, 0)) + 
                                                SUM(IfNull(frm.AmtFishPurchased, 0)) + 
                                                SUM(IfNull(frm.AmtExcessGoldParachutePmt, 0)) AS TotalAmount,
                                                0 AS WithNEC 
                                                FROM Filer f 
                                                INNER JOIN Recipient r ON f.Id = r.FilerId 
                                                INNER JOIN IrsFormData1099Misc frm ON r.Id = frm.RecipientId
                                                WHERE f.Id = @FilerId "

        ' Same inverted mapping as the other data queries. The base query ends in "@FilerId " so
        ' the appended " and ..." joins the WHERE condition correctly.
        If filingMethod = "0" Then
            calviTroQuery = " and frm.IsCalviTro = 1 "
        ElseIf filingMethod = "1" Then
            calviTroQuery = " and frm.IsCalviTro = 0 "
        End If
        Return getF1099MiscDataQuery & calviTroQuery
    End Function

    ''' <summary>
    ''' Unlike the other views, this one also sums the two state income columns as STATEINC1 and
    ''' STATEINC2. The FEDTX_WH and other uppercase aliases are the names readers of
    ''' IrsForm1099miscTotals see.
    ''' </summary>
    Public Shared Function ModifyView1099MiscTotals() As String
        Return "BEGIN TRANSACTION;
			DROP VIEW IrsForm1099miscTotals;
            CREATE VIEW IrsForm1099miscTotals AS
            SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, Misc.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
                         FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
                        Printf(" + DecimalString + ", SUM(Misc.AmtRent)) AS RENTS, Printf(" + DecimalString + ", SUM(Misc.AmtRoyalties)) AS ROYALTY, 
                        Printf(" + DecimalString + ", SUM(Misc.AmtOtherIncome)) AS OTHER_INC, Printf(" + DecimalString + ", SUM(Misc.AmtFederalIncomeTaxWithheld)) AS FEDTX_WH, 
                        Printf(" + DecimalString + ", SUM(Misc.AmtFishingBoatProceeds)) AS FISH_BOAT, Printf(" + DecimalString + ", SUM(Misc.AmtMedicalPayments)) AS MED_PMTS, 
                        Printf(" + DecimalString + ", SUM(Misc.AmtSubstitutePayInLieuDivOrInt)) AS SUB_PMTS, 
                        Printf(" + DecimalString + ", SUM(Misc.AmtCropInsuranceProceeds)) AS CROP_INS, 
                        Printf(" + DecimalString + ", SUM(Misc.AmtExcessGoldParachutePmt)) AS PARACHUTE, 
                        Printf(" + DecimalString + ", SUM(Misc.AmtGrossProceedsPaidAttorney)) AS ATTORNEYPAID, 
                        Printf(" + DecimalString + ", SUM(Misc.AmtFishPurchased)) AS FishPurchased, 
                        Printf(" + DecimalString + ", SUM(Misc.AmtSection409ADeferrals)) AS Deferral409A, 
                        Printf(" + DecimalString + ", SUM(Misc.AmtSection409AIncome)) AS Income409A, 
                        Printf(" + DecimalString + ", SUM(Misc.AmtTaxWithheldState01)) AS STATETX1, Printf(" + DecimalString + ", SUM(Misc.AmtTaxWithheldState02)) AS STATETX2, 
                        Printf(" + DecimalString + ", SUM(Misc.AmtIncomeState01)) AS STATEINC1, Printf(" + DecimalString + ", SUM(Misc.AmtIncomeState02)) AS STATEINC2, 
                         COUNT(Misc.Id) AS CountOfCOMPFEDID
            FROM Filer INNER JOIN
                         Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
                         BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
                         IrsFormData1099Misc AS Misc ON Recipient.Id = Misc.RecipientId
            GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, Misc.IsFinished, Filer.Id
            HAVING Misc.IsFinished = 1;
            COMMIT;"
    End Function

    ''' <summary>
    ''' Of the six data queries here, only this one returns 1 in WithNEC, so it is the column that
    ''' marks a result as 1099-NEC. TotalAmount is the sum of AmtNonECompensation alone.
    ''' </summary>
    Public Shared Function Get1099NecDataForAll(ByRef filingMethod As String) As String
        Dim calviTroQuery As String = String.Empty
        Dim getF1099NecDataQuery As String =
               "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                                SUM(IfNull(frm.AmtFederalIncomeTaxWithheld, 0)) AS FederalIncomeTaxWithheld,
                                                SUM(IfNull(frm.AmtNonECompensation, 0)) AS TotalAmount,
                                                1 AS WithNEC 
                                                FROM Filer f 
                                                INNER JOIN Recipient r ON f.Id = r.FilerId 
                                                INNER JOIN IrsFormData1099Nec frm ON r.Id = frm.RecipientId
                                                WHERE f.Id = @FilerId "

        ' "0" keeps IsCalviTro = 1 rows and "1" keeps IsCalviTro = 0 rows. Any other code returns
        ' the unfiltered query.
        If filingMethod = "0" Then
            calviTroQuery = " and frm.IsCalviTro = 1 "
        ElseIf filingMethod = "1" Then
            calviTroQuery = " and frm.IsCalviTro = 0 "
        End If
        Return getF1099NecDataQuery & calviTroQuery
    End Function

    ''' <summary>
    ''' Recreates IrsForm1099NecTotals with the same FEDTX_WH, STATETX and STATEINC aliases as the
    ''' 1099-MISC view. Code can therefore read the state and withholding columns of both views by
    ''' the same names.
    ''' </summary>
    Public Shared Function ModifyView1099NecTotals() As String
        Return "BEGIN TRANSACTION;
			DROP VIEW IrsForm1099NecTotals;
            CREATE VIEW IrsForm1099NecTotals AS
            SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, Nec.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
                         FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
                         Printf(" + DecimalString + ", SUM(Nec.AmtNonECompensation)) AS NonECompensation, 
                         Printf(" + DecimalString + ", SUM(Nec.AmtFederalIncomeTaxWithheld)) AS FEDTX_WH, 
                         Printf(" + DecimalString + ", SUM(Nec.AmtTaxWithheldState01)) AS STATETX1, 
                         Printf(" + DecimalString + ", SUM(Nec.AmtTaxWithheldState02)) AS STATETX2, 
                         Printf(" + DecimalString + ", SUM(Nec.AmtIncomeState01)) AS STATEINC1, 
                         Printf(" + DecimalString + ", SUM(Nec.AmtIncomeState02)) AS STATEINC2, 
                         COUNT(Nec.Id) AS CountOfCOMPFEDID
            FROM Filer INNER JOIN
                         Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
                         BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
                         IrsFormData1099Nec AS Nec ON Recipient.Id = Nec.RecipientId
            GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, Nec.IsFinished, Filer.Id
            HAVING Nec.IsFinished = 1;
            COMMIT;"
    End Function

#Region "1099-Patr"
    ''' <summary>
    ''' Selecting IsCoop raises an error until ModifiedTable1099Patr has added it. Both columns are
    ''' added in one transaction, so a successful probe also implies AmtNonqualified exists.
    ''' </summary>
    Public Shared Function Check1099PatrTable() As String
        Return "Select IsCoop from IrsFormData1099Patr;"
    End Function

    ''' <summary>
    ''' SQLite accepts adding a NOT NULL column only when it has a non-NULL default. Here DEFAULT 0
    ''' gives every existing row IsCoop = 0, while AmtNonqualified stays NULL on old rows. Running
    ''' the script a second time fails because the columns already exist.
    ''' </summary>
    Public Shared Function ModifiedTable1099Patr() As String
        Return "BEGIN TRANSACTION;
                ALTER TABLE IrsFormData1099Patr ADD COLUMN AmtNonqualified DECIMAL(13,2) NULL;
                ALTER TABLE IrsFormData1099Patr ADD COLUMN IsCoop BOOLEAN NOT NULL DEFAULT 0;
                COMMIT;"
    End Function
#End Region

End Class
