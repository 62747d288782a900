' Builds SQLite statement text for the 1096 summary and for rebuilding the W3 table; no function
' here opens a connection or runs a statement, so each caller must execute the returned string.
' Get1096DataForPrint totals one filer's forms from the per-form table named by taxForm and adds
' the filer's business-entity details for printing. Create1096, Update1096 and DeleteTax1096 write
' IrsFormData1096 rows; the first two copy their totals from a Temp1096 table that must already be
' filled before either string runs. CreateTableW3 returns a single multi-statement script. Every
' argument is pasted straight into the SQL text rather than bound as a parameter.
Imports System.Data.SQLite
Partial Public Class QueryBuilder

#Region "1096"

    ''' <summary>
    ''' Returns a query with at most one row, holding the filer's form count, withheld tax and
    ''' reported amount for one form type, plus name, address and contact fields. Here taxForm is
    ''' used two ways: as a text literal in the FormType column and as the table that is joined. It
    ''' also chooses the Select Case branch that writes the aggregate columns.
    ''' </summary>
    Public Shared Function Get1096DataForPrint(ByRef filerId As Integer, ByRef taxForm As String,
        ByRef isCorrected As Integer, ByRef isEfiled As Integer) As String
        ' The outer SELECT reads only the aliases TotalFormCount, FederalTaxWithheld,
        ' TotalReportedAmount, WithNEC and Id from subquery t1, so every branch below must produce
        ' exactly those names. The address columns are renamed to AddressLine1 and AddressLine2
        ' for whoever reads the result.
        Dim Query As String = "SELECT t1.TotalFormCount, t1.FederalTaxWithheld, t1.TotalReportedAmount, t1.WithNEC,
            t1.Id, b.EntityName1, b.EntityName2, b.AddressStreetLine1 as AddressLine1, b.AddressStreetLine2 as AddressLine2,
            b.AddressCity, b.AddressStateOrProvince, b.AddressCountryCode, b.AddressPostalCode,
            b.TaxId, b.Phone, b.Fax, b.CompContactName, b.CompContactEmail, '" + taxForm + "' AS FormType FROM ("

        ' Each branch writes only the inner SELECT list, and the FROM and WHERE text is appended
        ' afterwards. Where a form type has no withholding or amount column, SUM(IfNull(0, 0)) is
        ' used, which gives 0 for every filer. Multi-field totals add several separate SUMs, and
        ' each field is wrapped in IfNull, so one NULL field never turns the whole total into
        ' NULL.
        Select Case taxForm
            Case "IrsFormData1098"
                ' Worked example: two 1098 forms with mortgage interest 100 and 200, and points 50
                ' and NULL, give TotalFormCount 2 and TotalReportedAmount 300 + 50 = 350.
                ' FederalTaxWithheld is 0.
                Query += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) As FederalTaxWithheld,
                            SUM(IfNull(frm.AmtMortgageInterest, 0)) +
                            SUM(IfNull(frm.AmtPointPaid, 0)) As TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1098E"
                Query += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtLoanInterest, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1098t"
                Query += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(0, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099A"
                Query += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(0, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099b"
                Query += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtProceeds, 0)) + 
                            SUM(IfNull(frm.AmtBartering, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099c"
                Query += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtDebt, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Cap"
                Query += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtAggregate, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Div"
                ' For 1099-DIV, the reported total adds six separate amount fields from every
                ' counted form, and withholding comes from AmtFederalTax.
                Query += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtTotalDividends, 0)) +
                            SUM(IfNull(frm.AmtTotalCapital, 0)) +
                            SUM(IfNull(frm.AmtNonDividend, 0)) +
                            SUM(IfNull(frm.AmtCashLiquidation, 0)) +
                            SUM(IfNull(frm.AmtNonCashLiquidation, 0)) +
                            SUM(IfNull(frm.AmtExemptInterest, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099G"
                Query += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(0, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Int"
                ' For 1099-INT, withholding is read from the FederalIncome column instead of an
                ' AmtFederalTax column, and six income fields are added into the reported total.
                Query += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.FederalIncome, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.InterestIncome, 0)) +
                            SUM(IfNull(frm.USSavingsAndTreas, 0)) +
                            SUM(IfNull(frm.TaxExempt, 0)) +
                            SUM(IfNull(frm.MarketDiscount, 0)) +
                            SUM(IfNull(frm.BondPremium, 0)) +
                            SUM(IfNull(frm.BondPremiumOnTaxExempt, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Ltc"
                Query += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossBenefits, 0)) +
                            SUM(IfNull(frm.AmtDeathBenefits, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Misc"
                Query += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.AmtFederalIncomeTaxWithheld, 0)) As FederalTaxWithheld,
                            SUM(IfNull(frm.AmtRent, 0)) + 
                            SUM(IfNull(frm.AmtRoyalties, 0)) + 
                            SUM(IfNull(frm.AmtOtherIncome, 0)) + 
                            SUM(IfNull(frm.AmtFishingBoatProceeds, 0)) + 
                            SUM(IfNull(frm.AmtMedicalPayments, 0)) + 
                            SUM(IfNull(frm.AmtFishPurchased, 0)) + 
                            SUM(IfNull(frm.AmtSubstitutePayInLieuDivOrInt, 0)) + 
                            SUM(IfNull(frm.AmtCropInsuranceProceeds, 0)) + 
                            SUM(IfNull(frm.AmtExcessGoldParachutePmt, 0)) + 
                            SUM(IfNull(frm.AmtGrossProceedsPaidAttorney, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Nec"
                ' This is the only branch that sets WithNEC to 1, so the printed summary can tell
                ' NEC totals apart from all the other form types.
                Query += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.AmtFederalIncomeTaxWithheld, 0)) As FederalTaxWithheld,
                            SUM(IfNull(frm.AmtNonECompensatiON, 0)) AS TotalReportedAmount,
                            1 AS WithNEC "
            Case "IrsFormData1099Oid"
                Query += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtOriginalIssue, 0)) +
                            SUM(IfNull(frm.AmtPeriodicInterest, 0)) +
                            SUM(IfNull(frm.AmtMaketDiscount, 0)) +
                            SUM(IfNull(frm.AmtAcquisition, 0)) +
                            SUM(IfNull(frm.AmtUsTreasury, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Patr"
                Query += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtPatronage, 0)) +
                            SUM(IfNull(frm.AmtNonPatronage, 0)) +
                            SUM(IfNull(frm.AmtPerUnit, 0)) +
                            SUM(IfNull(frm.AmtDomestic, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Q"
                Query += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossDistribution, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099R"
                Query += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossDistribution, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099S"
                Query += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossProceeds, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Sa"
                Query += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossDistribution, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData3921"
                Query += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtExercisePrice, 0)) +
                            SUM(IfNull(frm.AmtFairMarket, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData3922"
                Query += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtFMVGrant, 0)) +
                            SUM(IfNull(frm.AmtFMVExercise, 0)) +
                            SUM(IfNull(frm.AmtExercisePrice, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData5498"
                Query += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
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
                            SUM(IfNull(frm.AmtRepayments, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData5498Esa"
                Query += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtESA, 0)) +
                            SUM(IfNull(frm.AmtRollover, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData5498Sa"
                Query += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtTotalContributions, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormDataW2g"
                Query += "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtReportWinnings, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
        End Select

        ' The joins go from the filer to its recipients and then to each form row, so COUNT(1)
        ' counts form rows and not recipients. Voided forms (IsVoid other than 0) are dropped
        ' before any counting or summing.
        Query += "FROM Filer f 
                    INNER JOIN Recipient r ON f.Id = r.FilerId 
                    INNER JOIN " + taxForm + " frm ON r.Id = frm.RecipientId
                    WHERE f.Id = " & filerId & " and frm.IsVoid = 0 "

        ' The filter is added only when isCorrected is 1. Any other value adds no filter, so
        ' corrected and uncorrected forms are counted together.
        If isCorrected = 1 Then
            Query = Query & " And frm.IsCorrected = " & isCorrected
        End If

        ' An isEfiled of 2 means both e-filed and paper forms are counted. Any other value must
        ' equal the stored IsCalviTro value exactly.
        If Not isEfiled = 2 Then
            ' For example, isEfiled 1 keeps only rows with IsCalviTro = 1, and isEfiled 0 keeps
            ' only rows with IsCalviTro = 0.
            Query = Query & " And frm.IsCalviTro = " & isEfiled
        End If

        ' Grouping by f.Id gives one aggregate row for the single filer selected above. If no form
        ' passes the filters, there is no group, so the whole query returns no rows instead of a
        ' row of zeros. The join through FilerEntityId then pulls in the filer's business entity
        ' details.
        Query = Query & " GROUP BY f.Id) AS t1 
                    INNER JOIN Filer f2 ON t1.Id = f2.Id
                    INNER JOIN BusinessEntity b ON b.id = f2.FilerEntityId;"

        Return Query
    End Function

    ''' <summary>
    ''' Adds one IrsFormData1096 row per Temp1096 row, copying totalForms, FederalIncomeTaxWithheld,
    ''' TotalAmount and FilerId. Here taxForm is used as a column name on IrsFormData1096, and that
    ''' column is set to 1. Every new row gets FILING 'P' and IsNonEeCompensationOn1099Misc 0.
    ''' </summary>
    Public Shared Function Create1096(ByRef taxForm As String) As String
        Create1096 = "INSERT INTO IrsFormData1096 (TotalFormCount, FederalTaxWithheld, TotalReportedAmount, IsNonEeCompensationOn1099Misc, 
                FilerId, " + taxForm + ", FILING) 
                SELECT totalForms, FederalIncomeTaxWithheld, TotalAmount, 0, FilerId, 1, 'P' FROM TEMP1096;"
    End Function

    Public Shared Function Update1096(ByRef taxForm As String) As String
        ' Updates three totals on existing IrsFormData1096 rows, each read through a correlated
        ' subquery that matches Temp1096 on filerid. SQLite treats Temp1096 and TEMP1096 as the
        ' same table name. The WHERE clause touches only rows whose filer appears in Temp1096,
        ' whose taxForm flag column is 1 and whose FILING is 'P'. If Temp1096 holds more than one
        ' row for a filer, each scalar subquery takes whichever row SQLite returns first.
        Update1096 = "UPDATE IrsFormData1096 SET TotalFormCount = (SELECT t2.totalForms FROM Temp1096 t2 
                WHERE t2.filerid = IrsFormData1096.filerid),
                TotalReportedAmount = (SELECT t2.TotalAmount FROM Temp1096 t2 
                WHERE t2.filerid = IrsFormData1096.filerid),
                FederalTaxWithheld = (SELECT t2.FederalIncomeTaxWithheld FROM Temp1096 t2 
                WHERE t2.filerid = IrsFormData1096.filerid)    
                WHERE FilerId IN (SELECT filerId FROM Temp1096 t2 
                WHERE t2.filerid= IrsFormData1096.Filerid 
                AND irsformdata1096." + taxForm + " = 1 and IrsFormData1096.FILING='P');"
    End Function


    ''' <summary>
    ''' Deletes only this filer's rows that are marked FILING 'P' and have the taxForm flag column
    ''' set to 1. Rows with any other FILING value, or for other form flags, are kept.
    ''' </summary>
    Public Shared Function DeleteTax1096(ByRef filerId As Integer, ByRef taxForm As String) As String
        DeleteTax1096 = "DELETE From IrsFormData1096 WHERE FilerId = " & filerId & " AND FILING = 'P' AND " +
            taxForm + " = 1;"
    End Function
#End Region

    ''' <summary>
    ''' Returns a script, wrapped in one transaction, that rebuilds IrsFormDataW3 with the schema
    ''' shown. The script copies every row into a scratch table, drops and recreates IrsFormDataW3,
    ''' copies the rows back, and then drops the scratch table. The Id values are inserted
    ''' explicitly, so existing rows keep their ids even though the column is AUTOINCREMENT.
    ''' </summary>
    Public Shared Function CreateTableW3() As String
        ' Foreign key enforcement is switched off while the table is dropped and recreated, and
        ' switched back on before COMMIT. The copy-back SELECT names every column, IsCalvitro
        ' included, so the existing IrsFormDataW3 must already have all of them or the script
        ' fails at that statement. The scratch table is dropped at the start in case an earlier
        ' run left it behind.
        CreateTableW3 = "BEGIN TRANSACTION;
				DROP TABLE IF EXISTS sqlitestudio_temp_table;
				PRAGMA foreign_keys = 0;
				CREATE TABLE sqlitestudio_temp_table AS SELECT * FROM IrsFormDataW3;
				DROP TABLE IrsFormDataW3;
				CREATE TABLE IrsFormDataW3 (
					Id                       INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
					FilerId                  INTEGER,
					ControlNo                VARCHAR (11)    COLLATE NOCASE,
					is941                    BOOLEAN         DEFAULT (0),
					isMilitary               BOOLEAN         DEFAULT (0),
					is943                    BOOLEAN         DEFAULT (0),
					is944                    BOOLEAN         DEFAULT (0),
					isCT1                    BOOLEAN         DEFAULT (0),
					isHousehold              BOOLEAN         DEFAULT (0),
					isMedicare               BOOLEAN         DEFAULT (0),
					isNoneApply              BOOLEAN         DEFAULT (0),
					is501c                   BOOLEAN         DEFAULT (0),
					isNon501c                BOOLEAN         DEFAULT (0),
					isStateLocal             BOOLEAN         DEFAULT (0),
					isFederal                BOOLEAN         DEFAULT (0),
					IsSickPay                BIT             DEFAULT (0),
					W2Num                    INTEGER,
					Establishment            VARCHAR (30)    COLLATE NOCASE,
					OtherEIN                 VARCHAR (11)    COLLATE NOCASE,
					OfficeOnly               VARCHAR (30)    COLLATE NOCASE,
					EmployerFaxNum           VARCHAR (30)    COLLATE NOCASE,
					SumWages                 DECIMAL (16, 2),
					SumFedIncomeTWH          DECIMAL (16, 2),
					SumSSWages               DECIMAL (16, 2),
					SumSSTWH                 DECIMAL (16, 2),
					SumMedicareWagesTips     DECIMAL (16, 2),
					SumMedicareTWH           DECIMAL (16, 2),
					SumSSTips                DECIMAL (16, 2),
					SumAllocatedTips         DECIMAL (16, 2),
					SumDependentCareBenefits DECIMAL (16, 2),
					SumNonqualifiedPlans     DECIMAL (16, 2),
					SumDeferred              DECIMAL (16, 2),
					ThirdPartySickPay        VARCHAR (30)    COLLATE NOCASE,
					AmtThirdPartyIncomeTax   DECIMAL (16, 2),
					StateCode                VARCHAR (2),
					StateId                  VARCHAR (20),
					SumStateWages            DECIMAL (16, 2),
					SumStateTax              DECIMAL (16, 2),
					SumLocalWages            DECIMAL (16, 2),
					SumLocalTax              DECIMAL (16, 2),
					IsCalvitro                  BOOLEAN,
				CONSTRAINT FK_IrsFormW3_Filer FOREIGN KEY (FilerId)
				REFERENCES Filer (Id) ON DELETE NO ACTION
									  ON UPDATE NO ACTION);
				INSERT INTO IrsFormDataW3 (Id, FilerId, ControlNo, is941, isMilitary, is943, is944, isCT1, isHousehold, isMedicare,
                    isNoneApply, is501c, isNon501c, isStateLocal, isFederal, IsSickPay, W2Num, Establishment, OtherEIN, OfficeOnly,
                    EmployerFaxNum, SumWages, SumFedIncomeTWH, SumSSWages, SumSSTWH, SumMedicareWagesTips, SumMedicareTWH, SumSSTips,
                    SumAllocatedTips, SumDependentCareBenefits, SumNonqualifiedPlans, SumDeferred, ThirdPartySickPay,
                    AmtThirdPartyIncomeTax, StateCode, StateId, SumStateWages, SumStateTax, SumLocalWages, SumLocalTax, IsCalvitro)
				SELECT Id, FilerId, ControlNo, is941, isMilitary, is943, is944, isCT1, isHousehold, isMedicare,
					isNoneApply, is501c, isNon501c, isStateLocal, isFederal, IsSickPay, W2Num, Establishment, OtherEIN, OfficeOnly,
					EmployerFaxNum, SumWages, SumFedIncomeTWH, SumSSWages, SumSSTWH, SumMedicareWagesTips, SumMedicareTWH, SumSSTips,
					SumAllocatedTips, SumDependentCareBenefits, SumNonqualifiedPlans, SumDeferred, ThirdPartySickPay, AmtThirdPartyIncomeTax,
					StateCode, StateId, SumStateWages, SumStateTax, SumLocalWages, SumLocalTax, IsCalvitro FROM sqlitestudio_temp_table;
				DROP TABLE sqlitestudio_temp_table;
				PRAGMA foreign_keys = 1;
				COMMIT;"
    End Function

End Class
