' The report views no other QueryBuilder script creates: the recipients list, the import error list, and the
' per-recipient 1098-E, 1099-A, 5498 and W-2 totals views (over the typed dataset's queries for them).
Partial Public Class QueryBuilder

    ''' <summary>Every recipient with its payer, for the recipient list and the payer/recipient report.</summary>
    Public Shared Function CreateViewRecipients() As String
        Return "DROP VIEW vwRecipients;
        CREATE VIEW vwRecipients AS
            SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2,
               FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID,
               FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
               FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState,
               FilerEntity.AddressPostalCode AS FilerZip, FilerEntity.Phone, Recipient.Id AS PERSID,
               RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,
               RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME,
               RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
               RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
               RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
               RecipientEntity.AddressPostalCode AS RecZip, FilerEntity.CompContactName,
               FilerEntity.CompKindOfPayer, FilerEntity.CompKindOfEmployer, FilerEntity.EMail
            FROM Recipient
               INNER JOIN BusinessEntity AS RecipientEntity ON Recipient.RecipientEntityId = RecipientEntity.Id
               INNER JOIN Filer ON Recipient.FilerId = Filer.Id
               INNER JOIN BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id;"
    End Function

    ''' <summary>The 1098-E report's view, over the typed dataset's query for it.</summary>
    Public Shared Function CreateView1098E() As String
        Return "DROP VIEW viewForm1098ePerRecipientPerFiler;
        CREATE VIEW viewForm1098ePerRecipientPerFiler AS
            SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME, RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2, RecipientEntity.PersNameFirst AS R_FNAME, t1098e.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, FilerEntity.CompOfficeCode AS Location,                         FilerEntity.TaxId AS FEDERALID, FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2, FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState, FilerEntity.AddressCountryCode + ',  ' + FilerEntity.AddressPostalCode AS FilerZip, FilerEntity.Phone,                          RecipientEntity.PersNameLast AS R_LNAME, Recipient.Id AS PERSID, RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2, RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState, RecipientEntity.AddressCountryCode + ',  ' + RecipientEntity.AddressPostalCode AS RecZip, RecipientEntity.PersNameMiddle AS R_MNAME,                          RecipientEntity.PersNameSuffix AS R_SUFFIX, t1098e.ClientId AS ID_CLIENT, t1098e.AccountNumber AS ACCT_NO, t1098e.AmtLoanInterest AS INTEREST, t1098e.IsFeeIncluded AS FeeIncluded, t1098e.IsVoid, t1098e.IsCorrected
            FROM            BusinessEntity AS RecipientEntity INNER JOIN
                                     Recipient ON RecipientEntity.Id = Recipient.RecipientEntityId INNER JOIN
                                     Filer ON Recipient.FilerId = Filer.Id INNER JOIN
                                     BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id INNER JOIN
                                     lkupCountry AS RecipientCountry ON RecipientEntity.AddressCountryCode = RecipientCountry.Code INNER JOIN
                                     IrsFormData1098E AS t1098e ON Recipient.Id = t1098e.RecipientId
            WHERE        (t1098e.IsFinished = 1)
            ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
    End Function

    ''' <summary>The 1099-A report's view, over the typed dataset's query for it.</summary>
    Public Shared Function CreateView1099A() As String
        Return "DROP VIEW viewForm1099aPerRecipientPerFiler;
        CREATE VIEW viewForm1099aPerRecipientPerFiler AS
            SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME, RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2, RecipientEntity.PersNameFirst AS R_FNAME, a99.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, FilerEntity.CompOfficeCode AS Location,                          FilerEntity.TaxId AS FEDERALID, FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2, FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState, FilerEntity.AddressCountryCode + ',  ' + FilerEntity.AddressPostalCode AS FilerZip, FilerEntity.Phone,                          RecipientEntity.PersNameLast AS R_LNAME, Recipient.Id AS PERSID, RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2, RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState, RecipientEntity.AddressCountryCode + ',  ' + RecipientEntity.AddressPostalCode AS RecZip, RecipientEntity.PersNameMiddle AS R_MNAME,                          RecipientEntity.PersNameSuffix AS R_SUFFIX, a99.ClientId AS ID_CLIENT, a99.AccountNumber AS ACCT_NO, ifnull(a99.AcquisitionDate, '') AS AcquisitionDate, a99.AmtBalance AS Balance, a99.AmtFairMarket AS FairMarket, a99.IsLiabilities AS Liabilities, a99.Desc1, a99.Desc2, a99.Desc3, a99.IsVoid, a99.IsCorrected
            FROM            BusinessEntity AS RecipientEntity INNER JOIN
                                     Recipient ON RecipientEntity.Id = Recipient.RecipientEntityId INNER JOIN
                                     Filer ON Recipient.FilerId = Filer.Id INNER JOIN
                                     BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id INNER JOIN
                                     lkupCountry AS RecipientCountry ON RecipientEntity.AddressCountryCode = RecipientCountry.Code INNER JOIN
                                     IrsFormData1099A AS a99 ON Recipient.Id = a99.RecipientId
            WHERE        (a99.IsFinished = 1)
            ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
    End Function

    ''' <summary>The 5498 report's view, over the typed dataset's query for it.</summary>
    Public Shared Function CreateView5498() As String
        Return "DROP VIEW viewForm5498PerRecipientPerFiler;
        CREATE VIEW viewForm5498PerRecipientPerFiler AS
            SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME, RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2, RecipientEntity.PersNameFirst AS R_FNAME, f98.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2, FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState, FilerEntity.AddressCountryCode + ',  ' + FilerEntity.AddressPostalCode AS FilerZip, FilerEntity.Phone, RecipientEntity.PersNameLast AS R_LNAME, Recipient.Id AS PERSID, RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2, RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState, RecipientEntity.AddressCountryCode + ',  ' + RecipientEntity.AddressPostalCode AS RecZip, RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX, f98.ClientId AS ID_CLIENT, f98.AccountNumber AS ACCT_NO, f98.AmtIraContributions AS IraContributions, f98.AmtRollover AS Rollover, f98.AmtRothIraConversion AS RothIraConversion, f98.AmtRecharacterized AS Recharacterized, f98.AmtFairMarket AS FairMarket, f98.AmtLifeInsurance AS LifeInsurance, f98.IsIRA, f98.IsSEP, f98.IsSIMPLE, f98.IsRothIRA, f98.AmtSEP, f98.AmtSIMPLE, f98.AmtRothIRA, f98.IsRMD, ifnull(f98.DateRMD, '') AS DateRMD, f98.AmtRMD, f98.AmtPostponed AS Postponed, f98.YearPostponed, f98.CodePostponed, f98.AmtRepayments AS Repayments, f98.CodeRepayments, f98.AmtAssetFairMarket AS AssetFairMarket, f98.CodeAsset, f98.IsVoid, f98.IsCorrected
            FROM            BusinessEntity AS RecipientEntity INNER JOIN
                                     Recipient ON RecipientEntity.Id = Recipient.RecipientEntityId INNER JOIN
                                     Filer ON Recipient.FilerId = Filer.Id INNER JOIN
                                     BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id INNER JOIN
                                     lkupCountry AS RecipientCountry ON RecipientEntity.AddressCountryCode = RecipientCountry.Code INNER JOIN
                                     IrsFormData5498 AS f98 ON Recipient.Id = f98.RecipientId
            WHERE        (f98.IsFinished = 1)
            ORDER BY P_NAME, R_SSN, R_NAME2, R_FNAME;"
    End Function

    ''' <summary>The W-2 totals report's view, over the typed dataset's query for it.</summary>
    Public Shared Function CreateViewW2Totals() As String
        Return "DROP VIEW IrsFormW2Totals;
        CREATE VIEW IrsFormW2Totals AS
            SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, W2.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, SUM(W2.AmtWages) AS WAGES, SUM(W2.AmtFedIncomeTWH) AS FEDTX_WH, SUM(W2.AmtSSWages) AS SS_WAGES, SUM(W2.AmtSSTWH) AS SSTX_WH, SUM(W2.AmtMedicareWagesTips) AS MED_WAGES, SUM(W2.AmtMedicareTWH) AS MEDTX_WH, SUM(W2.AmtSSTips) AS SS_TIPS, SUM(W2.AmtAllocatedTips) AS ALLOC_TPS, SUM(W2.AmtDependentCareBenefits) AS DEP_BENF, SUM(W2.AmtNonqualifiedPlans) AS NON_PLAN, SUM(W2.AmtA) AS AmtA, SUM(W2.AmtB) AS AmtB, SUM(W2.AmtC) AS AmtC, SUM(W2.AmtD) AS AmtD, SUM(W2.OtherAmtLine1) AS Other1, SUM(W2.OtherAmtLine2) AS Other2, SUM(W2.OtherAmtLine3) AS Other3, SUM(W2.AmtStateWages1) AS STWGS_LN1, SUM(W2.AmtStateWages2) AS STWGS_LN2, SUM(W2.AmtStateIncome1) AS STTX_LN1, SUM(W2.AmtStateIncome2) AS STTX_LN2, SUM(W2.AmtLocalWages1) AS LOCWG_LN1, SUM(W2.AmtLocalWages2) AS LOCWG_LN2, SUM(W2.AmtLocalIncome1) AS LOCTX_LN2, SUM(W2.AmtLocalIncome2) AS LOCTX_LN1, COUNT(FilerEntity.TaxId) AS CountOfCOMPFEDID
            FROM            Filer INNER JOIN
                                     Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
                                     BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
                                     IrsFormDataW2 AS W2 ON Recipient.Id = W2.RecipientId
            GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, W2.IsFinished, Filer.Id
            HAVING        (W2.IsFinished = 1);"
    End Function
End Class
