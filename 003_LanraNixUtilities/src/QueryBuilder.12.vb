' Builds SQLite statement text for views, temporary tables, flag updates and export lookups; no
' method runs a statement itself, it only returns the SQL. Two flags drive the export and e-file
' paths. BusinessEntity.CompIsSelfComp is set per entity by UpdateBusinessEntityExport, normalised
' from NULL by ResetBusinessEntityExport, and read by the payer and recipient queries. IsCalvitro
' on each form table is set by UpdateFormToCalvitro and read by GetPayerByFormType and
' GetEmployeeCalvitroByFilter. TempExportPayer is dropped, created, read and pruned by its own
' group of methods, and its rows persist until DeleteExportPayer drops the table. Integer ids and
' flags are written into the text as decimal literals.
Imports System.Data.Common
Imports System.Data.SQLite
Imports System.Text.RegularExpressions

Partial Public Class QueryBuilder

#Region "Class Helper Functions"

    ''' <summary>
    ''' Returns a script that drops the view and recreates it inside one transaction, so the
    ''' definition always matches the column list below. All joins are inner joins, so a filer
    ''' appears only when its entity has a matching lkupStateOrProvince code and at least one
    ''' IrsFormData1094C row. A filer with two such rows yields two view rows. FilerZip joins
    ''' country and postal code with a comma and two spaces, so 'US' and '12345' give 'US,  12345'.
    ''' If either part is NULL, the result is NULL.
    ''' </summary>
    Public Shared Function CreateView1094C() As String

        Return "BEGIN TRANSACTION;
				DROP VIEW viewForm1094CPerRecipientPerFiler;
				CREATE VIEW viewForm1094CPerRecipientPerFiler AS
                SELECT Filer.Id AS COMPFEDID,
                       FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2, FilerEntity.TaxId AS FEDERALID,
                       FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
                       FilerEntity.AddressCity AS FilerCity, FilerState.Name AS FilerState,
                       FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip, FilerEntity.Phone,
                       t94c.FilerContactFirstName, t94c.FilerContactMI, t94c.FilerContactLastName, t94c.FilerContactSuffix,
                       t94c.ProviderName, t94c.ProviderEin, t94c.ProviderStreet, t94c.ProviderCity, t94c.ProviderState, t94c.ProviderPostal,
                       t94c.ProviderContactFirstName, t94c.ProviderContactMI, t94c.ProviderContactLastName, t94c.ProviderContactSuffix,
                       t94c.ProviderPhone, t94c.TotalFormCount, t94c.IsAuthoritative, t94c.TotalFormForALE,
                       t94c.IsMemberALEgroup, t94c.IsQualifyingOffer, t94c.Is98percent, t94c.ContactTitle,
                       t94c.P3AllMonthsEssentialOffer, t94c.P3AllMonthsSection4980hCount, t94c.P3AllMonthsALEmemberCount,
                       t94c.P3AllMonthsAggregatedGroup, t94c.P3AllMonthsSection4980hRelief,
                       t94c.P3JanEssentialOffer, t94c.P3JanSection4980hCount, t94c.P3JanALEmemberCount,
                       t94c.P3JanAggregatedGroup, t94c.P3JanSection4980hRelief,
                       t94c.P3FebEssentialOffer, t94c.P3FebSection4980hCount, t94c.P3FebALEmemberCount,
                       t94c.P3FebAggregatedGroup, t94c.P3FebSection4980hRelief,
                       t94c.P3MarEssentialOffer, t94c.P3MarSection4980hCount, t94c.P3MarALEmemberCount,
                       t94c.P3MarAggregatedGroup, t94c.P3MarSection4980hRelief,
                       t94c.P3AprilEssentialOffer, t94c.P3AprilSection4980hCount, t94c.P3AprilALEmemberCount,
                       t94c.P3AprilAggregatedGroup, t94c.P3AprilSection4980hRelief,
                       t94c.P3MayEssentialOffer, t94c.P3MaySection4980hCount, t94c.P3MayALEmemberCount,
                       t94c.P3MayAggregatedGroup, t94c.P3MaySection4980hRelief,
                       t94c.P3JuneEssentialOffer, t94c.P3JuneSection4980hCount, t94c.P3JuneALEmemberCount,
                       t94c.P3JuneAggregatedGroup, t94c.P3JuneSection4980hRelief,
                       t94c.P3JulyEssentialOffer, t94c.P3JulySection4980hCount, t94c.P3JulyALEmemberCount,
                       t94c.P3JulyAggregatedGroup, t94c.P3JulySection4980hRelief,
                       t94c.P3AugEssentialOffer, t94c.P3AugSection4980hCount, t94c.P3AugALEmemberCount,
                       t94c.P3AugAggregatedGroup, t94c.P3AugSection4980hRelief,
                       t94c.P3SepEssentialOffer, t94c.P3SepSection4980hCount, t94c.P3SepALEmemberCount,
                       t94c.P3SepAggregatedGroup, t94c.P3SepSection4980hRelief,
                       t94c.P3OctEssentialOffer, t94c.P3Octsection4980hCount, t94c.P3OctALEmemberCount,
                       t94c.P3OctAggregatedGroup, t94c.P3OctSection4980hRelief,
                       t94c.P3NovEssentialOffer, t94c.P3NovSection4980hCount, t94c.P3NovALEmemberCount,
                       t94c.P3NovAggregatedGroup, t94c.P3NovSection4980hRelief,
                       t94c.P3DecEssentialOffer, t94c.P3DecSection4980hCount, t94c.P3DecALEmemberCount,
                       t94c.P3DecAggregatedGroup, t94c.P3DecSection4980hRelief,
                       t94c.P4L36Name, t94c.P4L36EIN, t94c.P4L37Name, t94c.P4L37EIN, t94c.P4L38Name, t94c.P4L38EIN,
                       t94c.P4L39Name, t94c.P4L39EIN, t94c.P4L40Name, t94c.P4L40EIN, t94c.P4L41Name, t94c.P4L41EIN,
                       t94c.P4L42Name, t94c.P4L42EIN, t94c.P4L43Name, t94c.P4L43EIN, t94c.P4L44Name, t94c.P4L44EIN,
                       t94c.P4L45Name, t94c.P4L45EIN, t94c.P4L46Name, t94c.P4L46EIN, t94c.P4L47Name, t94c.P4L47EIN,
                       t94c.P4L48Name, t94c.P4L48EIN, t94c.P4L49Name, t94c.P4L49EIN, t94c.P4L50Name, t94c.P4L50EIN,
                       t94c.P4L51Name, t94c.P4L51EIN, t94c.P4L52Name, t94c.P4L52EIN, t94c.P4L53Name, t94c.P4L53EIN, 
                       t94c.P4L54Name, t94c.P4L54EIN, t94c.P4L55Name, t94c.P4L55EIN, t94c.P4L56Name, t94c.P4L56EIN,
                       t94c.P4L57Name, t94c.P4L57EIN, t94c.P4L58Name, t94c.P4L58EIN, t94c.P4L59Name, t94c.P4L59EIN,
                       t94c.P4L60Name, t94c.P4L60EIN, t94c.P4L61Name, t94c.P4L61EIN, t94c.P4L62Name, t94c.P4L62EIN,
                       t94c.P4L63Name, t94c.P4L63EIN, t94c.P4L64Name, t94c.P4L64EIN, t94c.P4L65Name, t94c.P4L65EIN,
                       t94c.IsCorrected, t94c.FILING
                  FROM BusinessEntity AS FilerEntity
                       INNER JOIN
                       Filer ON FilerEntity.Id = Filer.FilerEntityId
                       INNER JOIN
                       lkupStateOrProvince AS FilerState ON FilerEntity.AddressStateOrProvince = FilerState.StateOrProvinceCode
                       INNER JOIN
                       IrsFormData1094C AS t94c ON Filer.Id = t94c.FilerId
                 ORDER BY P_NAME;
				 COMMIT;"
    End Function
    ''' <summary>
    ''' Sets PartnerSite on the one key row with this CodeNumber. Running it again leaves the same
    ''' state, and when no row has that code nothing changes.
    ''' </summary>
    Public Shared Function UpdateAcaTestSites() As String
        Return "UPDATE SoftwareProductKey SET PartnerSite = 'qa.partner.example' WHERE CodeNumber = '8496 3241 TEST';"
    End Function
    ''' <summary>
    ''' Same pattern as UpdateAcaTestSites, keyed on a different CodeNumber, so the two never touch
    ''' each other's row.
    ''' </summary>
    Public Shared Function UpdateLaserLinkTestSites() As String
        Return "UPDATE SoftwareProductKey SET PartnerSite = 'qa.partner.example' WHERE CodeNumber = '1762 1395 TEST';"
    End Function
    ''' <summary>
    ''' Same single-row PartnerSite update, keyed on its own CodeNumber.
    ''' </summary>
    Public Shared Function UpdateTrTestSites() As String
        Return "UPDATE SoftwareProductKey SET PartnerSite = 'qa.partner.example' WHERE CodeNumber = '6184 5972 TEST';"
    End Function
    ''' <summary>
    ''' Inserts the row only when no existing row matches on all four of CodeNumber, PartnerName,
    ''' PartnerSite and SoftwareTitle. A row with the same CodeNumber but a different PartnerSite
    ''' therefore does not block the insert. Id is given explicitly as 14 rather than generated.
    ''' </summary>
    Public Shared Function UpdateLaserLinkXlTestSites() As String
        Return "INSERT INTO SoftwareProductKey(Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle) 
            SELECT 14, '3581 7246 TEST', 'Testsite LLXL', 'qa.partner.example', 'LSL' 
            WHERE NOT EXISTS(SELECT 1 FROM SoftwareProductKey 
            WHERE CodeNumber = '3581 7246 TEST' AND PartnerName = 'Testsite LLXL' 
            AND PartnerSite = 'qa.partner.example' AND SoftwareTitle = 'LSL');"
    End Function
    ''' <summary>
    ''' TempExportPayer holds one row per recipient, so grouping on PId leaves one row per payer.
    ''' PName is not aggregated, so SQLite takes it from one row of each group; this is consistent
    ''' only while every row of a payer carries the same PName.
    ''' </summary>
    Public Shared Function GetExportedPayerList() As String
        Return "SELECT PId, PName from TempExportPayer GROUP BY PId;"
    End Function
    ''' <summary>
    ''' Grouping on Id collapses repeated rows for the same recipient to one. The aliases with
    ''' spaces are the column headings the caller receives.
    ''' </summary>
    Public Shared Function GetExportedRecipientList(ByVal payerId As Integer) As String
        Return "SELECT RFIN AS TIN, RName1 AS 'Full Name', RName2 AS 'Alternate Name' from TempExportPayer WHERE PId = " & payerId & " GROUP BY Id;"
    End Function
    ''' <summary>
    ''' Lists filers with their entity name, optionally filtered by the export flag on the filer's
    ''' own entity.
    ''' </summary>
    Public Shared Function GetPayersToExport(ByVal isExport As Integer) As String
        Dim query As String = "Select f.Id, bus.EntityName1 from Filer f "
        query += "INNER JOIN BusinessEntity bus On bus.Id = f.FilerEntityId "

        ' Only 0 and 1 add a filter. Any other value, for example -1, returns every filer
        ' regardless of flag, and entities whose flag is NULL are matched by neither 0 nor 1.
        If (isExport = 0) Then
            query += "WHERE bus.CompIsSelfComp = 0 "
        End If
        If (isExport = 1) Then
            query += "WHERE bus.CompIsSelfComp = 1 "
        End If
        ' The leading space keeps GROUP BY apart from the preceding text whether or not a WHERE
        ' was added. Grouping removes duplicate filer rows.
        query += " GROUP BY f.Id, bus.EntityName1;"

        Return query
    End Function
    ''' <summary>
    ''' Returns each recipient of one filer together with the filer's name. Unlike
    ''' GetPayersToExport, the flag comparison is always applied, so a value of 2 matches only
    ''' entities storing 2, and a NULL flag never matches.
    ''' </summary>
    Public Shared Function GetRecipientsOfPayersToExport(ByVal filerId As Integer, ByVal isExport As Integer) As String
        Return "Select Filer.Id As COMPFEDID, FilerEntity.EntityName1 As P_NAME,  
                RecipientEntity.Id as Id, RecipientEntity.CompIsSelfComp 
                FROM BusinessEntity AS RecipientEntity INNER JOIN 
                Recipient ON RecipientEntity.Id = Recipient.RecipientEntityId INNER JOIN 
                Filer ON Recipient.FilerId = Filer.Id INNER JOIN 
                BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id 
                WHERE Filer.Id = " & filerId & " AND RecipientEntity.CompIsSelfComp = " & isExport
    End Function
    ''' <summary>
    ''' Returns the filer's own entity id only when its CompIsSelfComp equals isExport. Otherwise
    ''' the result is empty, which lets the caller test a single filer's flag with the same query
    ''' shape as the list queries.
    ''' </summary>
    Public Shared Function GetSinglePayerToExport(ByVal filerId As Integer, ByVal isExport As Integer) As String
        Return "SELECT Filer.Id AS COMPFEDID, FilerEntity.Id as Id 
                FROM BusinessEntity AS FilerEntity 
                INNER JOIN Filer ON Filer.FilerEntityId = FilerEntity.Id 
                WHERE Filer.Id = " & filerId & " AND FilerEntity.CompIsSelfComp = " & isExport
    End Function
    ''' <summary>
    ''' formType must be one of the labels below, because the later conditions refer to the
    ''' joined form table as frm. An isCalvitro of 0 or 1 filters on the e-file flag, and any other
    ''' value leaves that filter out.
    ''' </summary>
    Public Shared Function GetPayerByFormType(ByRef formType As String, ByVal isCalvitro As Integer) As String
        ' The join through Recipient produces one row per form, so a filer with three matching
        ' forms gives three rows until the final GROUP BY reduces them to one.
        Dim strQuery As String = "SELECT f.Id, bus.EntityName1 from Filer f INNER JOIN Recipient r ON f.id = r.FilerId "

        If formType = "W-2" Then
            strQuery += "INNER JOIN IrsFormDataW2 frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1099-MISC" Then
            strQuery += "INNER JOIN IrsFormData1099Misc frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1099-NEC" Then
            strQuery += "INNER JOIN IrsFormData1099Nec frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1099-DIV" Then
            strQuery += "INNER JOIN IrsFormData1099Div frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1099-INT" Then
            strQuery += "INNER JOIN IrsFormData1099Int frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1099-B" Then
            strQuery += "INNER JOIN IrsFormData1099B frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1099-C" Then
            strQuery += "INNER JOIN IrsFormData1099C frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1099-R" Then
            strQuery += "INNER JOIN IrsFormData1099R frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1099-S" Then
            strQuery += "INNER JOIN IrsFormData1099S frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1098" Then
            strQuery += "INNER JOIN IrsFormData1098 frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1098-T" Then
            strQuery += "INNER JOIN IrsFormData1098t frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1095-B" Then
            strQuery += "INNER JOIN IrsFormData1095B frm ON r.Id = frm.RecipientId "
        End If
        If formType = "1095-C" Then
            strQuery += "INNER JOIN IrsFormData1095C frm ON r.Id = frm.RecipientId "
        End If

        ' IsVoid carries no table prefix, so SQLite resolves it against whichever joined table has
        ' that column; if two joined tables had it, the name would be ambiguous and the statement
        ' would fail.
        strQuery += " INNER JOIN BusinessEntity bus ON bus.Id=f.FilerEntityId WHERE IsVoid = 0 "

        ' W-2 rows are filtered on having a non-empty AmtWages instead of on IsCorrected. Every
        ' other label keeps only uncorrected forms.
        If formType <> "W-2" Then
            strQuery += " and frm.IsCorrected = 0 "
        Else
            strQuery += " and (frm.AmtWages NOT NULL AND frm.AmtWages <> '') "
        End If

        ' Like IsVoid, IsCalvitro is unqualified and resolves to the joined table that defines it.
        If (isCalvitro = 0) Then
            strQuery += " And IsCalvitro = 0 "
        End If
        If (isCalvitro = 1) Then
            strQuery += " And IsCalvitro = 1 "
        End If

        ' Grouping on both selected columns returns each filer once, however many recipients and
        ' forms matched.
        strQuery += " GROUP BY f.Id,bus.EntityName1"

        Return strQuery
    End Function
    ''' <summary>
    ''' Lists the recipients of one filer whose forms of this type are flagged for e-filing. The
    ''' seven columns match TempCalvitroList by name and order.
    ''' </summary>
    Public Shared Function GetEmployeeCalvitroByFilter(ByRef formType As String, ByVal filerId As Integer) As String
        ' Stays empty only if formType were neither equal nor unequal to "W-2", so in practice one
        ' of the two branches below always assigns it.
        Dim strQuery As String = String.Empty
        ' The W-2 branch filters on IsCalvitro alone and has no IsCorrected condition, unlike the
        ' other form types.
        If formType = "W-2" Then
            ' formType is embedded as a string literal with each single quote doubled, so a label
            ' O'X becomes 'O''X' and cannot end the literal early. bus is the recipient's entity
            ' and bus2 is the filer's.
            strQuery = "select  bus.TaxId As TIN, bus.PersNameFirst As FirstName, bus.PersNameLast As LastName, 
            bus.EntityName2 As CompanyName, bus2.EntityName1, bus2.EntityName2, '" + Replace(formType, "'", "''") + "' as FormType 
            from Recipient r INNER JOIN Filer f on r.FilerId = f.id 
            INNER JOIN IrsFormDataW2 frm ON r.Id = frm.RecipientId 
            INNER JOIN BusinessEntity bus ON bus.Id = r.RecipientEntityId 
            INNER JOIN BusinessEntity bus2 ON  bus2.Id = f.FilerEntityId 
            WHERE f.id = " & filerId & " And frm.IsCalvitro = 1;"
        End If

        ' This branch adds the form join only for the listed labels. Any other label leaves frm
        ' undefined, and the WHERE clause that refers to frm then cannot run.
        If formType <> "W-2" Then
            strQuery = "select  bus.TaxId As TIN, bus.PersNameFirst As FirstName, bus.PersNameLast As LastName, 
            bus.EntityName2 As CompanyName, bus2.EntityName1, bus2.EntityName2, '" + Replace(formType, "'", "''") + "' as FormType 
            from Recipient r INNER JOIN Filer f on r.FilerId = f.id "

            If formType = "1099-MISC" Then
                strQuery += "INNER JOIN IrsFormData1099Misc frm On r.Id = frm.RecipientId "
            End If
            If formType = "1099-NEC" Then
                strQuery += "INNER JOIN IrsFormData1099Nec frm On r.Id = frm.RecipientId "
            End If
            If formType = "1099-DIV" Then
                strQuery += "INNER JOIN IrsFormData1099Div frm On r.Id = frm.RecipientId "
            End If
            If formType = "1099-INT" Then
                strQuery += "INNER JOIN IrsFormData1099Int frm On r.Id = frm.RecipientId "
            End If
            If formType = "1099-B" Then
                strQuery += "INNER JOIN IrsFormData1099B frm On r.Id = frm.RecipientId "
            End If
            If formType = "1099-C" Then
                strQuery += "INNER JOIN IrsFormData1099C frm On r.Id = frm.RecipientId "
            End If
            If formType = "1099-R" Then
                strQuery += "INNER JOIN IrsFormData1099R frm On r.Id = frm.RecipientId "
            End If
            If formType = "1099-S" Then
                strQuery += "INNER JOIN IrsFormData1099S frm On r.Id = frm.RecipientId "
            End If
            If formType = "1098" Then
                strQuery += "INNER JOIN IrsFormData1098 frm On r.Id = frm.RecipientId "
            End If
            If formType = "1098-T" Then
                strQuery += "INNER JOIN IrsFormData1098t frm On r.Id = frm.RecipientId "
            End If
            If formType = "1095-B" Then
                strQuery += "INNER JOIN IrsFormData1095B frm On r.Id = frm.RecipientId "
            End If
            If formType = "1095-C" Then
                strQuery += "INNER JOIN IrsFormData1095C frm On r.Id = frm.RecipientId "
            End If

            ' The recipient and filer entity joins follow the form join, so the alias frm is
            ' already defined when the WHERE clause refers to it.
            strQuery += " INNER JOIN BusinessEntity bus ON bus.Id = r.RecipientEntityId 
                    INNER JOIN BusinessEntity bus2 ON  bus2.Id = f.FilerEntityId 
                    WHERE f.id = " & filerId & " And frm.IsCorrected = 0 and frm.IsCalvitro = 1;"
        End If

        Return strQuery
    End Function
    ''' <summary>
    ''' Builds a pick list of one filer's recipients, returning the recipient id and a display
    ''' label. The parameters are ByRef but are only read here.
    ''' </summary>
    Public Shared Function GetEmployeeToExport(ByRef filerId As Integer, ByRef isExport As Integer, ByRef sort As String) As String
        ' When the last name is NULL or empty, the label is TIN-company; otherwise it is TIN-first
        ' middle last. A NULL middle name becomes '', so TaxId '123', Ann, NULL, Lee gives
        ' '123-Ann  Lee' with two spaces. SQLite's || yields NULL when any operand is NULL, so a
        ' NULL TaxId or first name makes the whole label NULL.
        Dim query As String = "Select r.Id As fid, 
                case when (bus.PersNameLast is Null or bus.PersNameLast = '') 
                then bus.TaxId || '-' || bus.EntityName2 
                else bus.TaxId || '-' || bus.PersNameFirst || ' ' || IFNULL(bus.PersNameMiddle, '') || ' ' || bus.PersNameLast end 
                as TaxIdAndEntityName from Recipient r INNER JOIN Filer f on r.FilerId = f.id "
        query += " INNER JOIN BusinessEntity bus ON bus.Id = r.RecipientEntityId WHERE f.id = " & filerId

        ' As in GetPayersToExport, only 0 and 1 filter on the flag; other values list every
        ' recipient of the filer.
        If (isExport = 0) Then
            query += " And bus.CompIsSelfComp = 0 "
        End If
        If (isExport = 1) Then
            query += " AND bus.CompIsSelfComp = 1 "
        End If

        ' The sort label is matched exactly. Any unlisted value, including an empty string, falls
        ' back to TIN order, so an ORDER BY is always present.
        If sort = "TIN" Then
            query += " ORDER BY bus.TaxId"
        ElseIf sort = "First Name" Then
            query += " ORDER BY bus.PersNameFirst"
        ElseIf sort = "Last Name" Then
            query += " ORDER BY bus.PersNameLast"
        ElseIf sort = "Company Name" Then
            query += " ORDER BY bus.EntityName2"
        Else
            query += " ORDER BY bus.TaxId"
        End If

        Return query
    End Function
    ''' <summary>
    ''' Returns one row per recipient of the filer whose Id equals formId, joining each recipient's
    ''' entity (rbus) with the filer's entity (pbus). FormType is the constant 'Payers_Recipients',
    ''' and the phone extension columns are always empty strings. PName joins both entity names with
    ''' a space, and a NULL EntityName2 makes PName NULL.
    ''' </summary>
    Public Shared Function CollectRecipientsOfPayerToExport(ByVal formId As Integer) As String
        Dim strQuery As String = "SELECT rbus.Id, pbus.Id as PId, 'Payers_Recipients' as FormType, pbus.TaxId as PFIN, 
                pbus.EntityName1 || ' ' || pbus.EntityName2 as PName, 
	            pbus.AddressStreetLine1 as PAddress1, pbus.AddressStreetLine2 as PAddress2, 
	            pbus.AddressCity as PCity, pbus.AddressStateOrProvince as PState, 
	            pbus.AddressPostalCode as PZip, pbus.Phone as PPhone, '' as PPhoneExt, rbus.TaxId as RFIN, 
       	        rbus.PersNameFirst as RName1, rbus.PersNameLast as RName2, rbus.EMail as REmail, 
	            rbus.AddressStreetLine1 as RAddress1, rbus.AddressStreetLine2 as RAddress2, 
	            rbus.AddressCity as RCity, rbus.addressStateOrProvince as RState, 
	            rbus.AddressCountryCode as RCountry, rbus.AddressPostalCode as RZip, rbus.Phone as RPhone, 
       	        '' as RPhoneExt, rbus.ControlId as RAccountNo, rbus.EntityName2 as RcompName  
                FROM BusinessEntity rbus INNER JOIN
                         Recipient r ON r.RecipientEntityId = rbus.id INNER JOIN
                         Filer f ON r.FilerId = f.Id INNER JOIN
                         BusinessEntity pbus ON f.FilerEntityId = pbus.Id    
                         WHERE f.id = " & formId

        Return strQuery
    End Function
    ''' <summary>
    ''' Has the same column list as CollectRecipientsOfPayerToExport, but filters on the Recipient
    ''' id. It therefore returns at most the rows for that one recipient instead of a whole filer's
    ''' list.
    ''' </summary>
    Public Shared Function CollectRecipientsToExport(ByVal formId As Integer) As String
        Dim strQuery As String = "SELECT rbus.Id, pbus.Id as PId, 'Payers_Recipients' as FormType, pbus.TaxId as PFIN, 
                pbus.EntityName1 || ' ' || pbus.EntityName2 as PName, 
	            pbus.AddressStreetLine1 as PAddress1, pbus.AddressStreetLine2 as PAddress2, 
	            pbus.AddressCity as PCity, pbus.AddressStateOrProvince as PState, 
	            pbus.AddressPostalCode as PZip, pbus.Phone as PPhone, '' as PPhoneExt, rbus.TaxId as RFIN, 
       	        rbus.PersNameFirst as RName1, rbus.PersNameLast as RName2, rbus.EMail as REmail, 
	            rbus.AddressStreetLine1 as RAddress1, rbus.AddressStreetLine2 as RAddress2, 
	            rbus.AddressCity as RCity, rbus.addressStateOrProvince as RState, 
	            rbus.AddressCountryCode as RCountry, rbus.AddressPostalCode as RZip, rbus.Phone as RPhone, 
       	        '' as RPhoneExt, rbus.ControlId as RAccountNo, rbus.EntityName2 as RcompName  
                FROM BusinessEntity rbus INNER JOIN
                         Recipient r ON r.RecipientEntityId = rbus.id INNER JOIN
                         Filer f ON r.FilerId = f.Id INNER JOIN
                         BusinessEntity pbus ON f.FilerEntityId = pbus.Id    
                         WHERE r.id = " & formId

        Return strQuery
    End Function
    ''' <summary>
    ''' Maps the label to its form table and sets IsCalvitro on a single form row. id is the form
    ''' row's own Id, not the recipient's.
    ''' </summary>
    Public Shared Function UpdateFormToCalvitro(ByRef formType As String, ByRef id As Integer, ByRef isCalvitro As Integer, ByRef filerId As Integer) As String
        Dim strTable As String = String.Empty

        ' Each table name keeps a trailing space so it stays separated from SET. An unlisted label
        ' leaves strTable empty and produces 'Update  SET ...', which SQLite cannot run.
        If formType = "W-2" Then
            strTable = "IrsFormDataW2 "
        End If
        If formType = "1099-MISC" Then
            strTable = "IrsFormData1099Misc "
        End If
        If formType = "1099-NEC" Then
            strTable = "IrsFormData1099Nec "
        End If
        If formType = "1099-DIV" Then
            strTable = "IrsFormData1099Div "
        End If
        If formType = "1099-INT" Then
            strTable = "IrsFormData1099Int "
        End If
        If formType = "1099-B" Then
            strTable = "IrsFormData1099B "
        End If
        If formType = "1099-C" Then
            strTable = "IrsFormData1099C "
        End If
        If formType = "1099-R" Then
            strTable = "IrsFormData1099R "
        End If
        If formType = "1099-S" Then
            strTable = "IrsFormData1099S "
        End If
        If formType = "1098" Then
            strTable = "IrsFormData1098 "
        End If
        If formType = "1098-T" Then
            strTable = "IrsFormData1098T "
        End If
        If formType = "1095-B" Then
            strTable = "IrsFormData1095B "
        End If
        If formType = "1095-C" Then
            strTable = "IrsFormData1095C "
        End If

        ' isCalvitro is written as given, so any integer, not just 0 or 1, can be stored.
        Return "Update " + strTable + " SET IsCalvitro = " & isCalvitro & " WHERE Id = " & id
    End Function
    ''' <summary>
    ''' Sets the export flag that GetPayersToExport, GetRecipientsOfPayersToExport and
    ''' GetSinglePayerToExport compare against.
    ''' </summary>
    Public Shared Function UpdateBusinessEntityExport(ByRef id As Integer, ByRef isExport As Integer) As String
        Return "Update BusinessEntity SET CompIsSelfComp = " & isExport & " WHERE Id = " & id
    End Function
    ''' <summary>
    ''' TempExportPayer has no unique key on Id, so this removes every row carrying that recipient
    ''' Id, including rows under different payers.
    ''' </summary>
    Public Shared Function DeleteTempExportData(ByRef id As Integer) As String
        Return "DELETE FROM TempExportPayer WHERE Id = " & id
    End Function
    ''' <summary>
    ''' IF NOT EXISTS keeps an existing table with its rows and columns, so a column added here does
    ''' not appear in a database that already has the table.
    ''' </summary>
    Public Shared Function CreateFilingDeadlineTable() As String

        Return "CREATE TABLE IF NOT EXISTS FilingDeadlines (
                Id               INTEGER      PRIMARY KEY AUTOINCREMENT NOT NULL,
                FormType         VARCHAR (20),
                RecipientCopy    VARCHAR (25),
                PaperFiling      VARCHAR (25),
                ElectronicFiling VARCHAR (25),
                SoftwareVersion  VARCHAR (25));"
    End Function

    ''' <summary>
    ''' Drops and recreates the table, so each call discards any previous TempW3 rows. The two
    ''' statements are not wrapped in a transaction. SQLite does not enforce the VARCHAR lengths,
    ''' and the DECIMAL columns get numeric affinity.
    ''' </summary>
    Public Shared Function CreateTempW3() As String

        Return "DROP TABLE IF EXISTS TempW3;
				CREATE TABLE TempW3 (
                Id                       INTEGER         PRIMARY KEY AUTOINCREMENT NOT NULL,
                FilerId                  INT,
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
                IsCalvitro                  BOOLEAN);"
    End Function
    ''' <summary>
    ''' Unlike TempW3, the table is created only when absent, so rows from earlier runs stay until
    ''' removed elsewhere. SQLite stores values longer than the CHAR lengths without truncating
    ''' them.
    ''' </summary>
    Public Shared Function CreateTempCalvitroList() As String
        Return "CREATE TABLE IF NOT EXISTS TempCalvitroList (
                TIN         CHAR (11) NOT NULL,
                FirstName   CHAR (20),
                LastName    CHAR (20),
                CompanyName CHAR (40),
                EntityName1 CHAR (40),
                EntityName2 CHAR (40),
                FormType    CHAR (20));"
    End Function

    ''' <summary>
    ''' Reads from TempExportPayer without creating it, so the statement fails on a database where
    ''' the table has been dropped and not yet recreated.
    ''' </summary>
    Public Shared Function CheckExportTable() As String

        Return "Select Id from TempExportPayer;"
    End Function
    ''' <summary>
    ''' Dropping and then calling CreateExportPayer is the only way shown to get an empty
    ''' TempExportPayer, because the create keeps any existing rows.
    ''' </summary>
    Public Shared Function DeleteExportPayer() As String

        Return "DROP TABLE IF EXISTS TempExportPayer;"
    End Function
    ''' <summary>
    ''' There is no primary key, so duplicate PId and Id pairs are allowed; GetExportedPayerList and
    ''' GetExportedRecipientList collapse them with GROUP BY.
    ''' </summary>
    Public Shared Function CreateExportPayer() As String

        Return "CREATE TABLE IF NOT EXISTS TempExportPayer (
                PId    INTEGER   NOT NULL,
                Id     INTEGER   NOT NULL,
                PFIN   CHAR (11) NOT NULL,
                PName  CHAR (40),
                RFIN   CHAR (11),
                RName1 CHAR (40),
                RName2 CHAR (40)
            );"
    End Function
    ''' <summary>
    ''' Turns NULL flags into 0 so that equality filters such as CompIsSelfComp = 0 include those
    ''' entities; flags that are already 0 or 1 are left unchanged.
    ''' </summary>
    Public Shared Function ResetBusinessEntityExport() As String

        Return "UPDATE BusinessEntity SET CompIsSelfComp = 0 WHERE CompIsSelfComp IS NULL;"
    End Function
    ''' <summary>
    ''' Two DELETE statements share one string, so the caller must run it through a command that
    ''' executes multiple statements. Running it again deletes nothing further.
    ''' </summary>
    Public Shared Function UpdateFedIdList() As String

        Return "DELETE FROM lkupEinValidPrefix WHERE EinPrefix = '69';
                DELETE FROM lkupEinValidPrefix WHERE EinPrefix = '70';"
    End Function

#End Region

End Class
