' Builds, but does not run, a SQL query that summarizes one filer's returns of a single form type.
' The result gives a row count, a printed count, summed federal withholding, a form-specific
' reported total and a WithNEC flag. The taxForm string does two jobs: it picks which column
' expressions go into the select list, and it names the table joined as frm. The WHERE clause
' always limits rows to the given filer id. Optional filters on correction and e-file status are
' appended after it, and the finished text is returned for the caller to execute.
Partial Public Class QueryBuilder
#Region "Data Fetching"
    ''' <summary>
    ''' The text is built in a fixed order: shared aggregates, then the form-specific columns, then
    ''' FROM/JOIN/WHERE, then the optional filters. Although the parameters are ByRef, none is
    ''' assigned here, so the caller's variables come back unchanged.
    ''' </summary>
    Public Shared Function Get1096Data(ByRef filerId As Integer, ByRef taxForm As String, ByRef isCorrected As Integer, ByRef isEfiled As Integer) As String
        ' COUNT(1) counts every joined form row, and TotalPrinted counts only rows whose IsPrinted
        ' is 1; a zero or null IsPrinted adds 0. For example, five rows with three printed give
        ' TotalFormCount 5 and TotalPrinted 3. The trailing comma and space let the form-specific
        ' columns follow directly.
        Dim sql As String = "SELECT f.Id As Id, COUNT(1) AS TotalFormCount, 
                SUM(CASE when frm.IsPrinted = 1 then 1 else 0 end) TotalPrinted, "

        'IrsFormData1098
        'IrsFormData1098E
        'IrsFormData1098t
        'IrsFormData1099A
        'IrsFormData1099b
        'IrsFormData1099c
        'IrsFormData1099Cap
        'IrsFormData1099Div
        'IrsFormData1099G
        'IrsFormData1099Int
        'IrsFormData1099Ltc
        'IrsFormData1099Misc
        'IrsFormData1099Nec
        'IrsFormData1099Patr
        'IrsFormData1099Q
        'IrsFormData1099R
        'IrsFormData1099S
        'IrsFormData1099Sa

        Select Case taxForm
            ' Each case appends the same three columns, FederalTaxWithheld, TotalReportedAmount
            ' and WithNEC, so the result has the same shape for every form. Forms without a
            ' withholding field use SUM(IfNull(0, 0)), which is 0 whenever at least one row
            ' matched.
            Case "IrsFormData1098"
                ' Each field is summed separately and the sums are added, so a null in one field
                ' only drops that field's value for that row. For example, interest of 100 and 200
                ' plus points of 50 and null gives 300 + 50 = 350.
                sql += "SUM(IfNull(0, 0)) As FederalTaxWithheld,
                            SUM(IfNull(frm.AmtMortgageInterest, 0)) +
                            SUM(IfNull(frm.AmtPointPaid, 0)) As TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1098E"
                sql += "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtLoanInterest, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' Neither this form nor 1099A sums any amount field, so both withholding and reported
            ' total come out as 0.
            Case "IrsFormData1098t"
                sql += "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(0, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099A"
                sql += "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(0, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099b"
                ' The total adds proceeds and bartering, and withholding comes from AmtFederalTax.
                sql += "SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtProceeds, 0)) + 
                            SUM(IfNull(frm.AmtBartering, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099c"
                sql += "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtDebt, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Cap"
                sql += "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtAggregate, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Div"
                ' Six dividend and distribution fields are added into one total, including exempt
                ' interest.
                sql += "SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtTotalDividends, 0)) +
                            SUM(IfNull(frm.AmtTotalCapital, 0)) +
                            SUM(IfNull(frm.AmtNonDividend, 0)) +
                            SUM(IfNull(frm.AmtCashLiquidation, 0)) +
                            SUM(IfNull(frm.AmtNonCashLiquidation, 0)) +
                            SUM(IfNull(frm.AmtExemptInterest, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' Withholding is summed here, but the reported total is fixed at 0.
            Case "IrsFormData1099G"
                sql += "SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(0, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Int"
                ' This table stores withholding in FederalIncome rather than AmtFederalTax. Column
                ' names differ per form table, so each case must use its own table's names.
                sql += "SUM(IfNull(frm.FederalIncome, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.InterestIncome, 0)) +
                            SUM(IfNull(frm.USSavingsAndTreas, 0)) +
                            SUM(IfNull(frm.TaxExempt, 0)) +
                            SUM(IfNull(frm.MarketDiscount, 0)) +
                            SUM(IfNull(frm.BondPremium, 0)) +
                            SUM(IfNull(frm.BondPremiumOnTaxExempt, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Ltc"
                sql += "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossBenefits, 0)) +
                            SUM(IfNull(frm.AmtDeathBenefits, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Misc"
                sql += "SUM(IfNull(frm.AmtFederalIncomeTaxWithheld, 0)) As FederalTaxWithheld,
                            SUM(IfNull(frm.AmtRent, 0)) + 
                            SUM(IfNull(frm.AmtRoyalties, 0)) + 
                            SUM(IfNull(frm.AmtOtherIncome, 0)) + 
                            SUM(IfNull(frm.AmtFishingBoatProceeds, 0)) + 
                            SUM(IfNull(frm.AmtMedicalPayments, 0)) + 
                            SUM(IfNull(frm.AmtSubstitutePayInLieuDivOrInt, 0)) + 
                            SUM(IfNull(frm.AmtCropInsuranceProceeds, 0)) + 
                            SUM(IfNull(frm.AmtExcessGoldParachutePmt, 0)) + 
                            SUM(IfNull(frm.AmtFishPurchased, 0)) + 
                            SUM(IfNull(frm.AmtGrossProceedsPaidAttorney, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Nec"
                ' This is the only case that sets WithNEC to 1, which lets a caller tell
                ' nonemployee compensation summaries apart from every other form.
                sql += "SUM(IfNull(frm.AmtFederalIncomeTaxWithheld, 0)) As FederalTaxWithheld,
                            SUM(IfNull(frm.AmtNonECompensation, 0)) AS TotalReportedAmount,
                            1 AS WithNEC "
            ' The total adds five interest and discount fields, and withholding comes from
            ' AmtFederalTax.
            Case "IrsFormData1099Oid"
                sql += "SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtOriginalIssue, 0)) +
                            SUM(IfNull(frm.AmtPeriodicInterest, 0)) +
                            SUM(IfNull(frm.AmtMaketDiscount, 0)) +
                            SUM(IfNull(frm.AmtAcquisition, 0)) +
                            SUM(IfNull(frm.AmtUsTreasury, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Patr"
                sql += "SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtPatronage, 0)) +
                            SUM(IfNull(frm.AmtNonPatronage, 0)) +
                            SUM(IfNull(frm.AmtPerUnit, 0)) +
                            SUM(IfNull(frm.AmtDomestic, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "

            Case "IrsFormData1099Q"
                sql += "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossDistribution, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099R"
                sql += "SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossDistribution, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099S"
                sql += "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossProceeds, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData1099Sa"
                sql += "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtGrossDistribution, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' The exercise price and fair market value are added together as the reported total.
            Case "IrsFormData3921"
                sql += "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtExercisePrice, 0)) +
                            SUM(IfNull(frm.AmtFairMarket, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData3922"
                sql += "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtFMVGrant, 0)) +
                            SUM(IfNull(frm.AmtFMVExercise, 0)) +
                            SUM(IfNull(frm.AmtExercisePrice, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' Eleven contribution, rollover and value fields make up the total.
            Case "IrsFormData5498"
                sql += "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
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
                sql += "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtESA, 0)) +
                            SUM(IfNull(frm.AmtRollover, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            Case "IrsFormData5498Sa"
                sql += "SUM(IfNull(0, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtTotalContributions, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
            ' Reported winnings form the total, and AmtFederalTax supplies the withholding.
            Case "IrsFormDataW2g"
                sql += "SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalTaxWithheld,
                            SUM(IfNull(frm.AmtReportWinnings, 0)) AS TotalReportedAmount,
                            0 AS WithNEC "
        End Select


        ' The alias frm must stay as written, because every case expression refers to it. The
        ' inner joins keep only recipients that have rows in the form table. The table name is
        ' wrapped in double quotes with any embedded quote doubled, so a"b becomes "a""b" and
        ' stays a single identifier. filerId is an Integer, so only a number is concatenated.
        sql += "FROM Filer f 
                    INNER JOIN Recipient r ON f.Id = r.FilerId 
                    INNER JOIN """ & Replace(taxForm, """", """""") & """ frm ON r.Id = frm.RecipientId
                    WHERE f.Id = " & filerId

        ' The correction filter is added only when the value is exactly 1. A value of 0, or any
        ' other value, adds nothing, so corrected and uncorrected rows are both counted.
        If isCorrected = 1 Then
            sql += " And frm.IsCorrected = " & isCorrected
        End If

        ' The value 2 means no e-file filter, so both e-filed and paper returns are included. Any
        ' other value is matched against frm.IsCalviTro exactly as it was passed.
        If isEfiled <> 2 Then
            ' Because isEfiled is an Integer, concatenation yields a numeric literal; for example,
            ' 1 becomes " And frm.IsCalviTro = 1".
            sql += " And frm.IsCalviTro = " & isEfiled
        End If

        ' Only the SQL text is returned. Running it, and reading columns such as WithNEC by name,
        ' is left to the caller.
        Return sql
    End Function
#End Region

End Class
