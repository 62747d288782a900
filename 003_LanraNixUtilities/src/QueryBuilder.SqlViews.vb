' Builds SQL scripts, returned as strings for a caller to run, that rebuild per-recipient,
' per-payer views of finished IRS form data, plus one per-payer totals view for 1098 forms. Each
' per-recipient script drops its view and recreates it. It joins the recipient's BusinessEntity
' row through Recipient and Filer to the payer's BusinessEntity row, filters through lkupCountry,
' and attaches one form-data table. Every script except the 1099-G one wraps the drop and the
' create in a single transaction. No method touches the database or shares state, so the methods
' can be called in any order. The only outside value used is DecimalString, which is spliced into
' the totals script.
Partial Public Class QueryBuilder

	''' <summary>
	''' Creates the view for 1098 Mortgage forms and sets the
	''' sorting allowing Block import for the calviTro
	''' </summary>
	Public Shared Function CreateView1098() As String

		' The result has one row per finished 1098 form, not one per recipient, so a recipient
		' with three finished forms appears three times. The lkupCountry join adds no columns. It
		' only removes recipients whose AddressCountryCode matches no Code, and it would repeat
		' rows if two lkupCountry rows shared a code. FilerZip and RecZip join country and postal
		' code with a comma and two spaces, so 'US' and '12345' give 'US,  12345'. Under SQLite's
		' || a NULL in either part makes the whole column NULL. The ifnull calls turn missing
		' dates into '' rather than NULL.
		Dim result As String =
		"BEGIN TRANSACTION;
            Drop View viewForm1098PerRecipientPerFiler;
            CREATE VIEW viewForm1098PerRecipientPerFiler AS
            SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
               FilerEntity.EntityName2 AS P_NAME2, FilerEntity.CompOfficeCode AS Location,
               FilerEntity.TaxId AS FEDERALID, FilerEntity.AddressStreetLine1 AS P_ADDRLN1,
               FilerEntity.AddressStreetLine2 AS P_ADDRLN2, FilerEntity.AddressCity AS FilerCity,
               FilerEntity.AddressStateOrProvince AS FilerState,
               FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
               FilerEntity.Phone,
               RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,
               RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME, 
               RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
               t1098.IsFinished AS FINISHED, Recipient.Id AS PERSID,
               RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
               RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
               RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
               t1098.ClientId AS ID_CLIENT, t1098.AccountNumber AS ACCT_NO,
               t1098.AmtMortgageInterest AS INTEREST, t1098.AmtOutstanding AS OutstandingMortgage,
               ifnull(t1098.OriginationDate, '') AS OriginationDate,
               t1098.AmtOverPaid AS OVERPAID, t1098.AmtInsurance AS INSURANCE,
               t1098.AmtPointPaid AS POINTPAID, t1098.IsSameAddress AS SameAddress,
               t1098.PropertyAddress1, t1098.PropertyAddress2, t1098.PropertyAddress3,
               t1098.PropertyDesc1 AS DESC1, t1098.PropertyDesc2 AS DESC2,
               t1098.PropertyDesc3 AS DESC3, t1098.PropertyDesc4 AS DESC4,
               t1098.NumberOfMortgage AS NUMBERMORTGAGE,
               t1098.Other1, t1098.Other2, ifnull(t1098.AcquisitionDate, '') AS AcquisitionDate, 
               t1098.IsVoid, t1098.IsCorrected, t1098.Id, t1098.IsCalviTro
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
           IrsFormData1098 AS t1098 ON Recipient.Id = t1098.RecipientId
         WHERE t1098.IsFinished = 1 
         ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;
        COMMIT;"

		' The returned text holds four semicolon-separated statements. The view is rebuilt only if
		' the caller runs it in a way that executes every statement, not just the first. The DROP
		' has no IF EXISTS, so against a database that lacks this view the first statement fails.
		Return result

	End Function

	''' <summary>
	''' Returns a script that rebuilds IrsForm1098Totals with one row per payer instead of one per
	''' form. Despite the Modify prefix, it drops and recreates the view exactly as the Create
	''' scripts do. Payers with no Recipient rows never appear, because Filer is joined to Recipient
	''' with an INNER JOIN before the outer join to the form table.
	''' </summary>
	Public Shared Function ModifyView1098Totals() As String

		' The LEFT OUTER JOIN keeps recipients without a 1098, but HAVING t1098.IsFinished = 1
		' then drops every group whose IsFinished is NULL or 0. So only finished forms are
		' totalled. IsFinished is in the GROUP BY, so a payer's finished and unfinished forms
		' fall into separate groups instead of being summed together. NumberMortgage counts a
		' form with a NULL NumberOfMortgage as one mortgage, so forms holding 2, NULL and 3
		' give 6. CountOfCOMPFEDID counts the finished forms in the group.
		' Printf returns text, so the amount columns compare and
		' sort as strings. With a format such as '%.2f', amounts of 1000 and 234.5 sum to the
		' text '1234.50'. A SUM over only NULL amounts stays NULL. This script joins neither
		' lkupCountry nor the recipient BusinessEntity, so it also counts forms whose
		' recipients the per-recipient view leaves out for an unmatched country code.
		Dim result As String =
		"BEGIN TRANSACTION;
			DROP VIEW IrsForm1098Totals;
            CREATE VIEW IrsForm1098Totals AS
            SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, t1098.IsFinished AS FINISHED,
               FilerEntity.EntityName2 AS P_NAME2, FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
               Printf(" & DecimalString & ", SUM(t1098.AmtMortgageInterest)) AS INTEREST,
               Printf(" & DecimalString & ",  SUM(t1098.AmtOutstanding)) AS OutstandingMortgage,
               Printf(" & DecimalString & ", SUM(t1098.AmtOverPaid)) AS OVERPAID,
               Printf(" & DecimalString & ", SUM(t1098.AmtInsurance)) AS INSURANCE,
               Printf(" & DecimalString & ", SUM(t1098.AmtPointPaid)) AS POINTPAID,
               SUM(IfNull(t1098.NumberOfMortgage, 1)) AS NumberMortgage,
               COUNT(t1098.Id) AS CountOfCOMPFEDID
            FROM Filer
               INNER JOIN
               Recipient ON Filer.Id = Recipient.FilerId
               INNER JOIN
               BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
               LEFT OUTER JOIN
               IrsFormData1098 AS t1098 ON Recipient.Id = t1098.RecipientId
            GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode,
                  FilerEntity.TaxId, t1098.IsFinished, Filer.Id
            HAVING t1098.IsFinished = 1;
            COMMIT;"

		' DecimalString is concatenated in raw when this method runs. Its text therefore has to be
		' a complete SQL string literal, quotes included, because nothing here adds them. The
		' stored view keeps whichever format it held at that moment until this script runs again.
		' Filer.Id is part of the GROUP BY, so two payers with identical names, office code and
		' tax id still get separate total rows.
		Return result

	End Function

	''' <summary>
	''' Returns the script that rebuilds viewForm1098tPerRecipientPerFiler, with one row per
	''' finished IrsFormData1098t form. It uses the same join chain, country filter and sort order
	''' as the 1098 view.
	''' </summary>
	Public Shared Function CreateView1098T() As String

		' Go by the select list, not the aliases. The column exposed as IsValidSsn carries
		' IsSolicitedTIN, and AmtAdjustments appears as Adjusted. AmtAdjustPriorYear and AmtRefund
		' keep their table names. This form table has no date columns, so unlike the 1098 script
		' nothing here needs ifnull. Two forms for the same payer and recipient tie on every sort
		' key, and their relative order is left to the database.
		Dim result As String =
		"BEGIN TRANSACTION;
            Drop View viewForm1098tPerRecipientPerFiler;
            CREATE VIEW viewForm1098tPerRecipientPerFiler AS
           SELECT Filer.Id AS COMPFEDID,
           FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone,
           RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME, 
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX, 
            RecipientEntity.EntityName2 AS R_NAME2, Recipient.Id AS PERSID,
           RecipientEntity.TaxId AS R_SSN, t1098t.IsFinished AS FINISHED,
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           t1098t.ClientId AS ID_CLIENT, t1098t.AccountNumber AS ACCT_NO,
           t1098t.IsSolicitedTIN AS IsValidSsn, t1098t.ServiceProvider,
           t1098t.AmtTuition AS Tuition, t1098t.AmtRelatedExpenses AS RelatedExpenses,
           t1098t.IsReportMethod, t1098t.AmtAdjustments AS Adjusted,
           t1098t.AmtGrants AS Grants, t1098t.AmtAdjustPriorYear,
           t1098t.IsAcademicPeriod, t1098t.IsHalfTime, t1098t.IsGraduate,
           t1098t.AmtRefund, t1098t.IsVoid, t1098t.IsCorrected, t1098t.Id, t1098t.IsCalviTro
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
           IrsFormData1098t AS t1098t ON Recipient.Id = t1098t.RecipientId
     WHERE t1098t.IsFinished = 1 
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;
    COMMIT;"

		' The DROP lacks IF EXISTS, so the script expects viewForm1098tPerRecipientPerFiler to
		' exist already.
		Return result

	End Function

	''' <summary>
	''' Returns the script that rebuilds viewForm1099bPerRecipientPerFiler, with one row per
	''' finished IrsFormData1099b record. A recipient with many sale records therefore gets many
	''' rows under the same payer.
	''' </summary>
	Public Shared Function CreateView1099B() As String

		' DateAcquired and DateSold become '' when NULL, so a reader sees an empty string for a
		' missing date rather than NULL. Among these views, this is the only one that exposes an
		' Email column. The b99 alias is used for every form column, and the WHERE on
		' b99.IsFinished keeps only finished records. The ORDER BY sorts by payer name first, so
		' all rows for payer Acme come before those for Birch, and within Acme they are ordered by
		' recipient tax id.
		Dim result As String =
		"BEGIN TRANSACTION;
            Drop View viewForm1099bPerRecipientPerFiler;
            CREATE VIEW viewForm1099bPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID,
           FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone,
           RecipientEntity.PersNameLast AS R_LNAME, RecipientEntity.PersNameFirst AS R_FNAME, 
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
           RecipientEntity.EntityName2 AS R_NAME2, Recipient.Id AS PERSID,
           RecipientEntity.TaxId AS R_SSN, b99.IsFinished AS FINISHED,
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           b99.ClientId AS ID_CLIENT, b99.AccountNumber AS ACCT_NO,
           b99.IsFATCA AS FATCA, b99.IsSecondTaxIdNoted AS TIN_2,
           b99.CUSIP, b99.FORM8949Code, b99.FORM8949CodeDescription, b99.PropertyDescription,
           ifnull(b99.DateAcquired, '') AS DateAcquired, ifnull(b99.DateSold, '') AS DateSold,
           b99.AmtProceeds AS Proceeds, b99.AmtCost AS Costs,
           b99.AmtMarketDiscount AS Market, b99.AmtWashSales AS WashSales,
           b99.IsShortTerm AS ShortTerm, b99.IsLongTerm AS LongTerm,
           b99.IsOrdinary AS Ordinary, b99.IsIrsReported AS IrsReported,
           b99.AmtFederalTax AS FedTax, b99.IsNoncovered AS Noncovered,
           b99.IsGrossProceeds AS GrossProceeds, b99.IsNetProceeds AS NetProceeds,
           b99.IsLossNotAllowed AS LossNotAllowed, b99.AmtCurrentClosedContract AS CurrentClosedContract,
           b99.AmtPriorOpenContract AS PriorOpenContract, b99.AmtCurrentOpenContract AS CurrentOpenContract,
           b99.AmtAggregateProfit AS AggregateProfit, b99.IsCollectibles AS Collectibles, b99.IsQOF AS QOF, 
           b99.AmtBartering AS Bartering,
           b99.State1, b99.State2, b99.StateIdNo1, b99.StateIdNo2,
           b99.StateTaxWithheld1 AS StateTax1, b99.StateTaxWithheld2 AS StateTax2,
           b99.IsVoid, b99.IsCorrected, b99.Id, b99.IsCalviTro, b99.Email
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
           IrsFormData1099b AS b99 ON Recipient.Id = b99.RecipientId
     WHERE b99.IsFinished = 1 
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;
    COMMIT;"

		' The returned script runs the drop and the create inside one transaction. It needs
		' viewForm1099bPerRecipientPerFiler to exist before it runs.
		Return result

	End Function

	''' <summary>
	''' Returns the script that rebuilds viewForm1099cPerRecipientPerFiler from finished
	''' IrsFormData1099c rows, using the same joins, country filter and ordering as the other
	''' per-recipient views.
	''' </summary>
	Public Shared Function CreateView1099C() As String

		' EventDate becomes '' when NULL. AmtInterest is renamed Interest, and AmtFairMarket is
		' renamed Market, the same alias the 1099-B view uses for its market discount. AmtDebt,
		' IsLiable and EventCode pass through under their own names. A recipient whose
		' AddressCountryCode has no lkupCountry match is left out even when the form is finished.
		Dim result As String =
		"BEGIN TRANSACTION;
            Drop View viewForm1099cPerRecipientPerFiler;
            CREATE VIEW viewForm1099cPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID,
           FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone,
           RecipientEntity.TaxId AS R_SSN, c99.IsFinished AS FINISHED,
           RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME, 
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
           RecipientEntity.EntityName2 AS R_NAME2, Recipient.Id AS PERSID,
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           c99.ClientId AS ID_CLIENT, c99.AccountNumber AS ACCT_NO,
           ifnull(c99.EventDate, '') AS EventDate, c99.AmtDebt,
           c99.AmtInterest AS Interest, c99.Description1, c99.Description2, c99.IsLiable, c99.EventCode,
           c99.AmtFairMarket AS Market, c99.IsVoid, c99.IsCorrected, c99.Id, c99.IsCalviTro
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
           IrsFormData1099c AS c99 ON Recipient.Id = c99.RecipientId
     WHERE c99.IsFinished = 1 
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;
    COMMIT;"

		' The script text is fixed; nothing in it varies between calls.
		Return result

	End Function

	''' <summary>
	''' Returns the script that rebuilds viewForm1099divPerRecipientPerFiler, with one row per
	''' finished IrsFormData1099Div form.
	''' </summary>
	Public Shared Function CreateView1099Div() As String

		' Apart from FATCA and TIN_2, the dividend, gain, tax and liquidation columns keep their
		' Amt-prefixed table names, so readers of this view use names such as AmtTotalDividends
		' rather than short aliases. The state columns are exposed as StateIDNo1 and StateIDNo2
		' here, while the 1099-B view uses StateIdNo1 and StateIdNo2.
		Dim result As String =
"BEGIN TRANSACTION;
            Drop View viewForm1099divPerRecipientPerFiler;
            CREATE VIEW viewForm1099divPerRecipientPerFiler AS
           SELECT Filer.Id AS COMPFEDID,
           FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone,
           RecipientEntity.TaxId AS R_SSN,
           RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME, 
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
           RecipientEntity.EntityName2 AS R_NAME2, d99.IsFinished AS FINISHED, Recipient.Id AS PERSID,
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           d99.ClientId AS ID_CLIENT, d99.AccountNumber AS ACCT_NO,
           d99.IsFATCA AS FATCA, d99.IsSecondTaxIdNoted AS TIN_2,
           d99.AmtTotalDividends, d99.AmtQualifiedDividends,
           d99.AmtTotalCapital, d99.AmtSec1250Gain, d99.AmtSec1202Gain, d99.AmtCollectibles,
           d99.AmtNonDividend, d99.AmtFederalTax, d99.AmtSection199A, d99.AmtExpenses,
           d99.AmtForeignTax, d99.CountryPossession,
           d99.AmtCashLiquidation, d99.AmtNonCashLiquidation,
           d99.AmtExemptInterest, d99.AmtBondInterest,
           d99.State1, d99.State2, d99.StateIDNo1, d99.StateIDNo2,
           d99.StateTaxWithheld1, d99.StateTaxWithheld2, d99.IsVoid, d99.IsCorrected, d99.Id, d99.IsCalviTro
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
           IrsFormData1099Div AS d99 ON Recipient.Id = d99.RecipientId
     WHERE d99.IsFinished = 1 
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;
    COMMIT;"

		' As with the other transactional scripts, the DROP and CREATE are committed together once
		' both succeed.
		Return result

	End Function

	''' <summary>
	''' Returns the script that rebuilds viewForm1099gPerRecipientPerFiler from finished
	''' IrsFormData1099G rows.
	''' </summary>
	Public Shared Function CreateView1099G() As String
		' Unlike the other scripts, this one has no BEGIN TRANSACTION or COMMIT, so the DROP
		' takes effect on its own before the CREATE runs. The view has no Id or IsCalviTro
		' column. Like the others, it needs the view to exist already and leaves out
		' recipients without a matching lkupCountry row.
		Dim result As String =
"Drop View viewForm1099gPerRecipientPerFiler;
            CREATE VIEW viewForm1099gPerRecipientPerFiler AS
            SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME, RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2, 
             FilerEntity.EntityName2 AS P_NAME2, FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
             FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2, FilerEntity.AddressCity AS FilerCity, 
             FilerEntity.AddressStateOrProvince AS FilerState, FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip, FilerEntity.Phone,
             RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX, 
             RecipientEntity.PersNameMiddle AS R_MNAME, Recipient.Id AS PERSID, g99.ClientId AS ID_CLIENT, 
             RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2, RecipientEntity.AddressCity AS RecCity, 
             RecipientEntity.AddressStateOrProvince AS RecState, RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip, 
             g99.AccountNumber AS ACCT_NO, g99.AmtUnemployment AS Unemployment, 
             g99.AmtStateRefunds AS StateRefunds, g99.Box2TaxYear, g99.AmtFederalTax AS FederalTax, g99.AmtRTAA AS RTAA, g99.AmtGrants AS Grants, 
             g99.AmtAgriculture AS Agriculture, g99.IsTradeIncome, g99.IsSecondTaxIdNoted AS TIN_2, g99.AmtMarketGain AS MarketGain, g99.State1, g99.State2, 
             g99.StateIDNo1, g99.StateIDNo2, g99.StateTaxWithheld1, g99.StateTaxWithheld2, g99.IsVoid, g99.IsCorrected, g99.IsFinished AS FINISHED
            FROM BusinessEntity AS RecipientEntity INNER JOIN
             Recipient ON RecipientEntity.Id = Recipient.RecipientEntityId INNER JOIN
             Filer ON Recipient.FilerId = Filer.Id INNER JOIN
             BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id INNER JOIN
             lkupCountry AS RecipientCountry ON RecipientEntity.AddressCountryCode = RecipientCountry.Code INNER JOIN
             IrsFormData1099G AS g99 ON Recipient.Id = g99.RecipientId
            WHERE (g99.IsFinished = 1)
            ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
		' The select list here is laid out differently from the other views. ID_CLIENT comes
		' before the recipient address columns and FINISHED is last, so anything that reads
		' columns by position rather than by name sees a different layout. Box2TaxYear and
		' IsTradeIncome pass through under their table names, and the amount columns drop their
		' Amt prefix.
		Return result

	End Function

	''' <summary>
	''' Returns the script that rebuilds viewForm1099intPerRecipientPerFiler, with one row per
	''' finished IrsFormData1099Int form.
	''' </summary>
	Public Shared Function CreateView1099Int() As String

		' Unlike the other form tables, the interest columns here carry no Amt prefix and are
		' selected without aliases. Names such as InterestIncome, EarlyWithdrawal and
		' TaxExemptAndCUSIPNo reach the view unchanged. FINISHED, Id and IsCalviTro come last. The
		' WHERE keeps only rows with IsFinished equal to 1, so both 0 and NULL are excluded.
		Dim result As String =
		"BEGIN TRANSACTION;
            Drop View viewForm1099intPerRecipientPerFiler;
            CREATE VIEW viewForm1099intPerRecipientPerFiler AS
            SELECT Filer.Id AS COMPFEDID,
           FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2,
           FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone,
           RecipientEntity.TaxId AS R_SSN,
           RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameMiddle AS R_MNAME,
           RecipientEntity.PersNameLast AS R_LNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
           RecipientEntity.EntityName2 AS R_NAME2,
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           Recipient.Id AS PERSID, i99.ClientId AS ID_CLIENT,
           i99.AccountNumber AS ACCT_NO, i99.IsFATCA AS FATCA,
           i99.IsSecondTaxIdNoted AS TIN_2, i99.PayerRTN,
           i99.InterestIncome, i99.EarlyWithdrawal, i99.USSavingsAndTreas,
           i99.FederalIncome, i99.Investment, i99.ForeignTax, i99.ForeignOrUSpossession,
           i99.TaxExempt, i99.SpecifiedPrivate, i99.MarketDiscount, i99.BondPremium,
           i99.BondPremiumOnTreasury, i99.BondPremiumOnTaxExempt, i99.TaxExemptAndCUSIPNo,
           i99.State1, i99.State2, i99.StateIDNo1, i99.StateIDNo2, i99.StateTaxWithheld1, i99.StateTaxWithheld2,
           i99.IsVoid, i99.IsCorrected, i99.IsFinished AS FINISHED, i99.Id, i99.IsCalviTro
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
           IrsFormData1099Int AS i99 ON Recipient.Id = i99.RecipientId
     WHERE i99.IsFinished = 1 
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;
    COMMIT;"

		' The returned script expects viewForm1099intPerRecipientPerFiler to exist, since its DROP
		' has no IF EXISTS.
		Return result

	End Function

	''' <summary>
	''' Returns the script that rebuilds viewForm1099miscPerRecipientPerFiler, with one row per
	''' finished IrsFormData1099Misc form, sorted by payer name, recipient tax id, second name and
	''' first name.
	''' </summary>
	Public Shared Function CreateView1099Misc() As String

		' MaskedTin is the same RecipientEntity.TaxId as R_SSN, unaltered, so both columns hold
		' identical text. StateCode01 and 02 are exposed as P_STATE1 and 2, PayerStateCode01 and
		' 02 as P_STATEID1 and 2, and the state income and withholding amounts as STATEINC and
		' STATETX. IsStateFiling1 and IsStateFiling2 appear only in this view.
		Dim result As String =
		"BEGIN TRANSACTION;
            Drop View viewForm1099miscPerRecipientPerFiler;
            CREATE VIEW viewForm1099miscPerRecipientPerFiler AS
    SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
           FilerEntity.EntityName2 AS P_NAME2, FilerEntity.CompOfficeCode AS Location,
           FilerEntity.TaxId AS FEDERALID,
           FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
           FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState,
           FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
           FilerEntity.Phone,
           RecipientEntity.TaxId AS R_SSN, RecipientEntity.TaxId AS MaskedTin,
           RecipientEntity.EntityName2 AS R_NAME2, RecipientEntity.PersNameFirst AS R_FNAME,
           RecipientEntity.PersNameLast AS R_LNAME, Recipient.Id AS PERSID,
           RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
           RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
           RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
           RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
           Misc.IsFinished AS FINISHED, Misc.Id, Misc.ClientId AS ID_CLIENT,
           Misc.AccountNumber AS ACCT_NO, Misc.IsFATCA AS FATCA, Misc.IsSecondTaxIdNoted AS TIN_2,
           Misc.AmtRent AS RENTS, Misc.AmtRoyalties AS ROYALTY, Misc.AmtOtherIncome AS OTHER_INC,
           Misc.AmtFederalIncomeTaxWithheld AS FEDTX_WH, Misc.AmtFishingBoatProceeds AS FISH_BOAT,
           Misc.AmtMedicalPayments AS MED_PMTS, Misc.AmtSubstitutePayInLieuDivOrInt AS SUB_PMTS,
           Misc.IsSoldResaleProducts5000Plus AS DIR_SALES, Misc.AmtCropInsuranceProceeds AS CROP_INS,
           Misc.AmtExcessGoldParachutePmt AS PARACHUTE, Misc.AmtGrossProceedsPaidAttorney AS ATTORNEYPAID,
           Misc.AmtSection409ADeferrals AS Deferral409A, Misc.AmtSection409AIncome AS Income409A,
           Misc.AmtTaxWithheldState01 AS STATETX1, Misc.AmtTaxWithheldState02 AS STATETX2,
           Misc.StateCode01 AS P_STATE1, Misc.StateCode02 AS P_STATE2,
           Misc.PayerStateCode01 AS P_STATEID1, Misc.PayerStateCode02 AS P_STATEID2,
           Misc.AmtIncomeState01 AS STATEINC1, Misc.AmtIncomeState02 AS STATEINC2,
           Misc.IsVoid, Misc.IsCorrected, Misc.IsCalviTro, Misc.IsStateFiling1, Misc.IsStateFiling2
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
           IrsFormData1099Misc AS Misc ON Recipient.Id = Misc.RecipientId
     WHERE Misc.IsFinished = 1
     ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;
    COMMIT;"

		' As with the other scripts, a caller has to run every statement in the returned text, not
		' only the first, for the view to be replaced.
		Return result

	End Function

End Class
