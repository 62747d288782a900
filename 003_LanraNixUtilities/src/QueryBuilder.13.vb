Partial Public Class QueryBuilder

    ''' <summary>
    ''' Only builds and returns SQL text; nothing is executed here.
    ''' </summary>
    Public Shared Function CreateView1099Nec() As String
        ' The join to lkupCountry selects no columns and only filters. A recipient whose
        ' AddressCountryCode is NULL or has no row in lkupCountry gets no row here, even with a
        ' finished form.
        Dim query As String = "BEGIN TRANSACTION;
            Drop View viewForm1099NecPerRecipientPerFiler;
            CREATE VIEW viewForm1099NecPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID,
           FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone,
           RecipientEntity.TaxId AS R_SSN, RecipientEntity.TaxId AS MaskedTin,
           RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME,
           Recipient.Id AS PERSID, Nec.ClientId AS ID_CLIENT, 
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,           
           Nec.AccountNumber AS ACCT_NO, Nec.IsFATCA AS FATCA,
           Nec.IsSecondTaxIdNoted AS TIN_2,
           Nec.AmtFederalIncomeTaxWithheld AS FEDTX_WH, Nec.AmtNonECompensation AS Non_Emp,
           Nec.AmtTaxWithheldState01 AS STATETX1, Nec.AmtTaxWithheldState02 AS STATETX2,
           Nec.StateCode01 AS P_STATE1, Nec.StateCode02 AS P_STATE2,
           Nec.PayerStateCode01 AS P_STATEID1, Nec.PayerStateCode02 AS P_STATEID2,
           Nec.AmtIncomeState01 AS STATEINC1, Nec.AmtIncomeState02 AS STATEINC2,
           Nec.IsFinished AS FINISHED, Nec.Id, Nec.IsVoid,
           Nec.IsCorrected, Nec.IsCalviTro, Nec.IsStateFiling1, Nec.IsStateFiling2
      FROM BusinessEntity AS RecipientEntity
           INNER JOIN
           Recipient ON RecipientEntity.Id = Recipient.RecipientEntityId
           INNER JOIN
           Filer ON Recipient.FilerId = Filer.Id
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           INNER JOIN
           lkupCountry AS RecipientCountry ON RecipientEntity.AddressCountryCode = RecipientCountry.Code
           INNER JOIN
           IrsFormData1099Nec AS Nec ON Recipient.Id = Nec.RecipientId
     WHERE Nec.IsFinished = 1
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;
    COMMIT;"
        ' The returned script holds four statements (BEGIN, DROP, CREATE and COMMIT), so the
        ' caller needs an execution path that runs all of them, not just the first. DROP VIEW has
        ' no IF EXISTS, so the view must already exist when the script runs. Because the DROP and
        ' CREATE sit inside one transaction, they become visible together at COMMIT. Each finished
        ' 1099-NEC row yields one view row per matching lkupCountry row, so a recipient with two
        ' finished forms appears twice.
        Return query
    End Function

    ''' <summary>
    ''' Builds the script for the per-recipient 1099-PATR view. It joins the recipient's
    ''' BusinessEntity to Recipient, Filer, the filer's BusinessEntity, lkupCountry and
    ''' IrsFormData1099Patr, and keeps only finished forms. Because it uses the same join chain as
    ''' the other per-recipient views, the same country filter applies. The view exposes no form Id
    ''' column, so a reader gets PERSID and ID_CLIENT but not the form row's own key, unlike the
    ''' 1099-NEC, 1099-R, 1099-S and W-2 views.
    ''' </summary>
    Public Shared Function CreateView1099Patr() As String
        ' This script has no BEGIN and COMMIT. Each statement runs in SQLite's autocommit mode, so
        ' the DROP is committed on its own before the CREATE runs.
        Dim query As String = "Drop View viewForm1099PatrPerRecipientPerFiler;
            CREATE VIEW viewForm1099PatrPerRecipientPerFiler AS
            SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME, RecipientEntity.TaxId AS R_SSN,
               RecipientEntity.EntityName2 AS R_NAME2, RecipientEntity.PersNameFirst AS R_FNAME, p99.IsFinished AS FINISHED,
               FilerEntity.EntityName2 AS P_NAME2, FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
               FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
               FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState,
               FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip, FilerEntity.Phone,
               RecipientEntity.PersNameLast AS R_LNAME, Recipient.Id AS PERSID, RecipientEntity.AddressStreetLine1 AS RecAddress1,
               RecipientEntity.AddressStreetLine2 AS RecAddress2, RecipientEntity.AddressCity AS RecCity,
               RecipientEntity.AddressStateOrProvince AS RecState, RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
               RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX, p99.ClientId AS ID_CLIENT,
               p99.AccountNumber AS ACCT_NO, p99.IsSecondTaxIdNoticed AS IsSecondNoticed, p99.AmtPatronage AS Patronage,
               p99.AmtNonPatronage AS NonPatronage, p99.AmtPerUnit AS PerUnit, p99.AmtFederalTax AS FederalTax, p99.AmtRedemption AS Redemption,
               p99.AmtDomestic AS Domestic, p99.AmtQualifiedPayment AS QualifiedPayment, p99.AmtInvestment AS Investment, p99.AmtNonqualified AS AmtNonqualified,
               p99.AmtWorkCredit AS WorkCredit, p99.AmtAdjustment AS Adjustment, p99.AmtOtherCredits AS OtherCredits, p99.OtherCredits AS OtherDesc,
               p99.IsVoid, p99.IsCorrected, p99.IsCoop
          FROM BusinessEntity AS RecipientEntity
               INNER JOIN
               Recipient ON RecipientEntity.Id = Recipient.RecipientEntityId
               INNER JOIN
               Filer ON Recipient.FilerId = Filer.Id
               INNER JOIN
               BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
               INNER JOIN
               lkupCountry AS RecipientCountry ON RecipientEntity.AddressCountryCode = RecipientCountry.Code
               INNER JOIN
               IrsFormData1099Patr AS p99 ON Recipient.Id = p99.RecipientId
         WHERE (p99.IsFinished = 1) 
         ORDER BY P_NAME,
                  R_SSN,
                  R_NAME2,
                  R_FNAME;"
        ' If the CREATE fails, the view stays dropped, because the DROP was already committed. The
        ' zip columns use SQLite's || operator, which yields NULL when either part is NULL. For
        ' example, 'US' and '12345' give 'US,  12345', with two spaces. A filer with a postal code
        ' but a NULL country code gets a NULL FilerZip. RecZip goes NULL only through a NULL
        ' postal code, since a NULL recipient country code never passes the lkupCountry join.
        Return query
    End Function

    ''' <summary>
    ''' Returns the script that replaces the per-filer 1099-PATR totals view. It is built as an
    ''' interpolated string so that DecimalString is inserted before the SQL is returned.
    ''' </summary>
    Public Shared Function ModifyView1099PatrTotals() As String
        ' The LEFT OUTER JOIN keeps recipients with no 1099-PATR row, but HAVING Patr.IsFinished =
        ' 1 then drops every group whose IsFinished is NULL or not 1. As a result, a filer appears
        ' only if it has at least one finished form, and the sums cover finished forms only.
        Dim query As String = $"BEGIN TRANSACTION;
			DROP VIEW IrsForm1099PatrTotals;
            CREATE VIEW IrsForm1099PatrTotals AS
            SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, Patr.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
                    FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, Printf({DecimalString}, SUM(Patr.AmtPatronage)) AS Patronage, 
                    Printf({DecimalString}, SUM(Patr.AmtNonPatronage)) AS NonPatronage, Printf({DecimalString}, SUM(Patr.AmtPerUnit)) AS PerUnit, 
                    Printf({DecimalString}, SUM(Patr.AmtFederalTax)) AS FederalTax, Printf({DecimalString}, SUM(Patr.AmtRedemption)) AS Redemption, 
                    Printf({DecimalString}, SUM(Patr.AmtDomestic)) AS Domestic, Printf({DecimalString}, SUM(Patr.AmtQualifiedPayment)) AS QualifiedPayements, 
                    Printf({DecimalString}, SUM(Patr.AmtInvestment)) AS Investment, Printf({DecimalString}, SUM(Patr.AmtWorkCredit)) AS WorkCredit, 
                    Printf({DecimalString}, SUM(Patr.AmtAdjustment)) AS Adjustment, Printf({DecimalString}, SUM(Patr.AmtOtherCredits)) AS OtherCredits, 
                    Printf({DecimalString}, SUM(Patr.AmtNonqualified)) AS AmtNonqualified, COUNT(Patr.Id) AS CountOfCOMPFEDID
            FROM Filer INNER JOIN
                     Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
                     BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
                     IrsFormData1099Patr AS Patr ON Recipient.Id = Patr.RecipientId
            GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, Patr.IsFinished, Filer.Id
            HAVING Patr.IsFinished = 1;
            COMMIT;"
        ' Worked case: a filer's recipients hold two finished forms and one unfinished form, and
        ' one more recipient has no form. This makes three groups, with IsFinished 1, 0 and NULL.
        ' Only the first survives HAVING, giving CountOfCOMPFEDID 2 and sums over those two forms.
        ' printf returns text, so each total is a formatted string. DecimalString is inserted
        ' unquoted, so its value must itself be a valid SQL expression for printf's format
        ' argument. With no lkupCountry join, these totals can include forms that
        ' viewForm1099PatrPerRecipientPerFiler omits.
        Return query
    End Function

    ''' <summary>
    ''' Builds the per-recipient 1099-R view with the same six-table join chain and finished-only
    ''' filter as the other form views. A recipient appears only with a country code present in
    ''' lkupCountry and a finished IrsFormData1099R row. Amount, state and local columns pass
    ''' through under their table names. The filer and recipient identity columns take the shared
    ''' aliases (COMPFEDID, P_NAME, R_SSN, RecZip and so on), so the same column names hold across
    ''' these views.
    ''' </summary>
    Public Shared Function CreateView1099R() As String
        ' PaymentDate is turned from NULL into an empty string, so readers of this column never
        ' get NULL. Recipients are still limited to country codes found in lkupCountry.
        Dim query As String = "BEGIN TRANSACTION;
            Drop View viewForm1099rPerRecipientPerFiler;
            CREATE VIEW viewForm1099rPerRecipientPerFiler AS
      SELECT Filer.Id AS COMPFEDID,
           FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone,
           RecipientEntity.TaxId AS R_SSN, Recipient.Id AS PERSID,
           r99.ClientId AS ID_CLIENT, r99.IsFinished AS FINISHED,
           RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME,
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
           RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           r99.AccountNumber AS ACCT_NO, r99.IsFATCA AS FATCA, ifnull(r99.PaymentDate, '') AS PaymentDate, 
           r99.AmtGrossDistribution, r99.AmtTaxable, r99.IsNotDetermined, r99.IsTotalDistribution,
           r99.AmtCapitalGain, r99.AmtFederalTax, r99.AmtInsurance, r99.AmtSecurities,
           r99.DistributionCode, r99.IsIRASEPSIMPLE, r99.AmtOther, r99.PercentOther,
           r99.YourPercentage, r99.AmtTotalContribution, r99.AmtToIRR, r99.FirstYearOfRoth,
           r99.StateTaxWithheld1, r99.StateTaxWithheld2, r99.State1, r99.State2, r99.StateIdNo1, r99.StateIdNo2,
           r99.StateDistribution1, r99.StateDistribution2, r99.LocalTaxWithheld1, r99.LocalTaxWithheld2,
           r99.Local1, r99.Local2, r99.LocalDistribution1, r99.LocalDistribution2,
           r99.IsVoid, r99.IsCorrected, r99.IsCalviTro, r99.Id 
      FROM BusinessEntity AS RecipientEntity
           INNER JOIN
           Recipient ON RecipientEntity.Id = Recipient.RecipientEntityId
           INNER JOIN
           Filer ON Recipient.FilerId = Filer.Id
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           INNER JOIN
           lkupCountry AS RecipientCountry ON RecipientEntity.AddressCountryCode = RecipientCountry.Code
           INNER JOIN
           IrsFormData1099R AS r99 ON Recipient.Id = r99.RecipientId
     WHERE r99.IsFinished = 1 
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;
    COMMIT;"
        ' As with the 1099-NEC script, the statements run inside one transaction, and the view
        ' must exist beforehand because DROP VIEW has no IF EXISTS. The sort starts from P_NAME
        ' rather than COMPFEDID, so rows of two filers that share the same EntityName1 can
        ' interleave. Within one filer, recipients sort by TaxId first and fall back to names only
        ' when TaxIds tie.
        Return query
    End Function

    ''' <summary>
    ''' Builds the per-recipient 1099-S view. The recipient side matches the other views, and the
    ''' form side adds three description lines, gross proceeds, real estate tax and the services and
    ''' foreigner flags. Only rows with IsFinished = 1 pass, so a form whose flag is NULL or 0 is
    ''' hidden from the view even though its row exists.
    ''' </summary>
    Public Shared Function CreateView1099S() As String
        ' ClosingDate is turned from NULL into an empty string, like PaymentDate in the 1099-R
        ' view. The lkupCountry join filters recipients here as well.
        Dim query As String = "BEGIN TRANSACTION;
            Drop View viewForm1099sPerRecipientPerFiler;
            CREATE VIEW viewForm1099sPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID,
           FilerEntity.TaxId AS FEDERALID,
           FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone,
           RecipientEntity.TaxId AS R_SSN,
           RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME,
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
           RecipientEntity.EntityName2 AS R_NAME2, Recipient.Id AS PERSID,
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           s99.IsFinished AS FINISHED, s99.ClientId AS ID_CLIENT, s99.AccountNumber AS ACCT_NO,
           ifnull(s99.ClosingDate, '') AS ClosingDate, s99.AmtGrossProceeds,
           s99.Description1, s99.Description2, s99.Description3,
           s99.IsServices, s99.IsForeigner, s99.AmtRealEstateTax,
           s99.IsVoid, s99.IsCorrected, s99.IsCalviTro, s99.Id
      FROM BusinessEntity AS RecipientEntity
           INNER JOIN
           Recipient ON RecipientEntity.Id = Recipient.RecipientEntityId
           INNER JOIN
           Filer ON Recipient.FilerId = Filer.Id
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           INNER JOIN
           lkupCountry AS RecipientCountry ON RecipientEntity.AddressCountryCode = RecipientCountry.Code
           INNER JOIN
           IrsFormData1099S AS s99 ON Recipient.Id = s99.RecipientId
     WHERE s99.IsFinished = 1 
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;
    COMMIT;"
        ' The DROP and CREATE again commit together at COMMIT. A reader of
        ' viewForm1099sPerRecipientPerFiler gets one row per finished form per matching
        ' lkupCountry row. An empty IrsFormData1099S table simply yields an empty view, not an
        ' error.
        Return query
    End Function

    ''' <summary>
    ''' Returns the script that replaces the per-filer 5498-ESA totals view. It is built the same
    ''' way as the 1099-PATR totals, with DecimalString inserted into each printf call.
    ''' </summary>
    Public Shared Function ModifyView5498EsaTotals() As String
        ' This has the same shape as the 1099-PATR totals. HAVING esa98.IsFinished = 1 removes the
        ' NULL rows the LEFT OUTER JOIN adds, and CountOfCOMPFEDID counts the finished forms.
        Dim query As String = $"BEGIN TRANSACTION;
				DROP VIEW IrsForm5498esaTotals;;
                CREATE VIEW IrsForm5498esaTotals AS
                SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, esa98.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2,
                    FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, Printf({DecimalString}, SUM(esa98.AmtESA)) AS AmtESA, 
                    Printf({DecimalString}, SUM(esa98.AmtRollover)) AS Rollover, COUNT(esa98.Id) AS CountOfCOMPFEDID
              FROM Filer
                   INNER JOIN
                   Recipient ON Filer.Id = Recipient.FilerId
                   INNER JOIN
                   BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
                   LEFT OUTER JOIN
                   IrsFormData5498Esa AS esa98 ON Recipient.Id = esa98.RecipientId
             GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, esa98.IsFinished, Filer.Id
             HAVING esa98.IsFinished = 1;
            COMMIT;"
        ' SUM and COUNT run after grouping by esa98.IsFinished, so a filer with no finished
        ' 5498-ESA rows produces no row at all rather than a row of zeros. A missing filer
        ' therefore stands for zero totals. AmtESA and Rollover come back as printf text shaped by
        ' DecimalString, not as numbers. With no RecipientEntity or lkupCountry join, every
        ' finished form of the filer counts, whatever the recipient's country code.
        Return query
    End Function

    ''' <summary>
    ''' Builds the per-recipient W-2G view. Winnings, wager, cashier, window, ID, state and local
    ''' columns pass through mostly under their own names, and only ReportWinnings, WagerWinnings
    ''' and FederalTax are aliased. Like the 1099-PATR view, it selects no form Id and no IsCalviTro
    ''' flag, so no form row key is among its columns.
    ''' </summary>
    Public Shared Function CreateViewW2G() As String
        ' Like the 1099-PATR script, this has no transaction, so the DROP commits on its own
        ' before the CREATE. DateWon is turned from NULL into an empty string.
        Dim query As String = "DROP VIEW viewFormW2gPerRecipientPerFiler;
            CREATE VIEW viewFormW2gPerRecipientPerFiler AS
            SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
            RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,
            RecipientEntity.PersNameFirst AS R_FNAME, w2g.IsFinished AS FINISHED,
            FilerEntity.EntityName2 AS P_NAME2, FilerEntity.CompOfficeCode AS Location,
            FilerEntity.TaxId AS FEDERALID, FilerEntity.AddressStreetLine1 AS P_ADDRLN1,
            FilerEntity.AddressStreetLine2 AS P_ADDRLN2, FilerEntity.AddressCity AS FilerCity,
            FilerEntity.AddressStateOrProvince AS FilerState, 
            FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
            FilerEntity.Phone, RecipientEntity.PersNameLast AS R_LNAME, Recipient.Id AS PERSID,
            RecipientEntity.AddressStreetLine1 AS RecAddress1,
            RecipientEntity.AddressStreetLine2 AS RecAddress2,
            RecipientEntity.AddressCity AS RecCity,
            RecipientEntity.AddressStateOrProvince AS RecState,
            RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
            RecipientEntity.PersNameMiddle AS R_MNAME,
            RecipientEntity.PersNameSuffix AS R_SUFFIX, w2g.ClientId AS ID_CLIENT,
            w2g.AmtReportWinnings AS ReportWinnings,
            ifnull(w2g.DateWon, '') AS DateWon,
            w2g.WagerType, w2g.AmtFederalTax AS FederalTax,
            w2g.TransactionName, w2g.RaceName, w2g.AmtWagerWinnings AS WagerWinnings,
            w2g.CashierNumber, w2g.WindowNumber, w2g.FirstId, w2g.SecondId,
            w2g.StateName, w2g.StateId, w2g.StateWinnings, w2g.StateTaxWithheld,
            w2g.LocalWinnings, w2g.LocalTaxWithheld, w2g.LocalName,
            w2g.IsVoid, w2g.IsCorrected
        FROM BusinessEntity AS RecipientEntity
            INNER JOIN
            Recipient ON RecipientEntity.Id = Recipient.RecipientEntityId
            INNER JOIN
            Filer ON Recipient.FilerId = Filer.Id
            INNER JOIN
            BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
            INNER JOIN
            lkupCountry AS RecipientCountry ON RecipientEntity.AddressCountryCode = RecipientCountry.Code
            INNER JOIN
            IrsFormDataW2g AS w2g ON Recipient.Id = w2g.RecipientId
        WHERE w2g.IsFinished = 1 
        ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
        ' A NULL DateWon reads as an empty string, while a stored value passes through unchanged.
        ' A reader testing for a missing date must therefore compare with '' rather than test for
        ' NULL. If the CREATE fails after the autocommitted DROP, viewFormW2gPerRecipientPerFiler
        ' no longer exists.
        Return query
    End Function
    ''' <summary>
    ''' Builds the per-recipient W-2 view. Besides the shared filer and recipient aliases, it passes
    ''' the filer's CompKindOfPayer and CompKindOfEmployer, code, amount and year columns for slots
    ''' A to D, three Other line and amount pairs, and two state and two local slots. Filerentity in
    ''' lower case still resolves, because SQLite matches identifiers without regard to case.
    ''' </summary>
    Public Shared Function CreateViewW2() As String
        ' ACCT_NO is taken from W2.ControlNo, not from an account number column. The view has no
        ' R_NAME2 column, so the sort uses only P_NAME, R_SSN and R_FNAME.
        Dim query As String = "BEGIN TRANSACTION;
        Drop View viewFormW2PerRecipientPerFiler;
        CREATE VIEW viewFormW2PerRecipientPerFiler AS
        SELECT Filer.Id AS COMPFEDID, 
           FilerEntity.EntityName1 AS P_NAME,FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone, FilerEntity.CompKindOfPayer, Filerentity.CompKindOfEmployer,
           RecipientEntity.TaxId AS R_SSN,
           RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME,
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
           Recipient.Id AS PERSID,
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           W2.IsFinished AS FINISHED, W2.ClientId AS ID_CLIENT, W2.ControlNo AS ACCT_NO,
           W2.AmtWages AS Wages, W2.AmtFedIncomeTWH AS FEDTX_WH, W2.AmtSSWages AS SS_WAGES,
           W2.AmtSSTWH AS SSTX_WH, W2.AmtMedicareWagesTips AS MED_WAGES, W2.AmtMedicareTWH AS MEDTX_WH,
           W2.AmtSSTips AS SS_TIPS, W2.AmtAllocatedTips AS ALLOC_TIPS,
           W2.AmtDependentCareBenefits AS DEP_BENF, W2.AmtNonqualifiedPlans AS NON_PLAN,
           W2.VerificationCode,
           W2.CodeA, W2.CodeB, W2.CodeC, W2.CodeD, W2.AmtA, W2.AmtB, W2.AmtC, W2.AmtD,
           W2.CodeAyear, W2.CodeBYear, W2.CodeCYear, W2.CodeDYear,
           W2.IsStatutoryEmployee, W2.IsRetirementPlan, W2.IsThirdPartySickPay,
           W2.OtherLine1, W2.OtherAmtLine1, W2.OtherLine2, W2.OtherAmtLine2, W2.OtherLine3, W2.OtherAmtLine3,
           W2.StateCode1, W2.StateCode2, W2.StateId1, W2.StateId2,
           W2.AmtStateWages1, W2.AmtStateWages2, W2.AmtStateIncome1, W2.AmtStateIncome2,
           W2.AmtLocalWages1, W2.AmtLocalWages2, W2.AmtLocalIncome1, W2.AmtLocalIncome2,
           W2.LocalityName1, W2.LocalityName2,
           W2.IsVoid, W2.IsCalviTro, W2.Id, W2.IsStateFiling1, W2.IsStateFiling2
      FROM BusinessEntity AS RecipientEntity
           INNER JOIN
           Recipient ON RecipientEntity.Id = Recipient.RecipientEntityId
           INNER JOIN
           Filer ON Recipient.FilerId = Filer.Id
           INNER JOIN
           BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
           INNER JOIN
           lkupCountry AS RecipientCountry ON RecipientEntity.AddressCountryCode = RecipientCountry.Code
           INNER JOIN
           IrsFormDataW2 AS W2 ON Recipient.Id = W2.RecipientId
     WHERE W2.IsFinished = 1
     ORDER BY P_NAME, R_SSN, R_FNAME;
    COMMIT;"
        ' Same transactional pattern as the 1099 views: the DROP and CREATE commit together at
        ' COMMIT, and the view must already exist. Two recipients of one filer with equal TaxId
        ' and first name have no defined order relative to each other.
        Return query
    End Function

    ''' <summary>
    ''' Builds the filer list view from Filer joined to its BusinessEntity. It renames the address
    ''' fields to short lower-case names and keeps CountryCode and zip as separate columns, instead
    ''' of the joined code-and-postal form used in the per-recipient views. CompKindOfPayer and
    ''' CompKindOfEmployer come out as Type and Kind. The lower-case businessEntity prefix resolves
    ''' because SQLite ignores identifier case.
    ''' </summary>
    Public Shared Function CreateViewFilers() As String
        ' No country lookup join is used here, so every Filer with a matching BusinessEntity row
        ' appears, whatever its country code. The script has no transaction, so the DROP commits
        ' before the CREATE runs.
        Dim query As String = "DROP VIEW vwFilers;
        CREATE VIEW vwFilers AS
            SELECT Filer.Id,
           BusinessEntity.TaxId,
           BusinessEntity.EntityName1 AS name1,
           BusinessEntity.EntityName2 AS name2,
           BusinessEntity.AddressStreetLine1 AS address1,
           BusinessEntity.AddressStreetLine2 AS address2,
           BusinessEntity.AddressCity AS city,
           BusinessEntity.AddressStateOrProvince AS state,
           businessEntity.AddressCountryCode AS CountryCode,
           BusinessEntity.AddressPostalCode AS zip,
           BusinessEntity.CompOfficeCode AS location,
           BusinessEntity.CompKindOfPayer AS Type,
           BusinessEntity.CompKindOfEmployer AS Kind,
           BusinessEntity.CompContactName AS contactname,
           BusinessEntity.Phone,
           BusinessEntity.CompContactEmail,
           BusinessEntity.Fax AS EmployerFaxNum
      FROM Filer
           INNER JOIN
           BusinessEntity ON Filer.FilerEntityId = BusinessEntity.Id;"
        ' The script is two statements with no transaction, so a successful DROP followed by a
        ' failed CREATE leaves the database without vwFilers. Each Filer yields one row per
        ' matching BusinessEntity row. A Filer whose FilerEntityId is NULL or matches no
        ' BusinessEntity row is absent from the view.
        Return query
    End Function

End Class
