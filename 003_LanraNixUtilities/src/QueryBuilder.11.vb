Partial Public Class QueryBuilder

#Region "1095C tables and views"
    ''' <summary>
    ''' Builds the script that rebuilds the per-recipient 1095C view. No statement runs here; the
    ''' caller executes the returned text. The view holds no data of its own, so rebuilding it loses
    ''' nothing stored in IrsFormData1095C.
    ''' </summary>
    Public Shared Function CreateView1095C() As String
        ' The view inner-joins BusinessEntity (as recipient and as filer), Recipient, Filer and
        ' IrsFormData1095C, so a form row shows up only when its recipient, the recipient's
        ' entity, the filer and the filer's entity all exist, and only when IsFinished is 1. In
        ' SQLite, || yields NULL if either side is NULL, so RecZip and FilerZip are NULL when
        ' either the country code or the postal code is missing; 'US' and '12345' give 'US,
        ' 12345' with two spaces. Only the thirteen L18 to L30 Dob columns pass through IfNull and
        ' become '' rather than NULL; every other column keeps its NULLs. c95.Id is exposed twice,
        ' as Id and as IdTax.
        Dim Qry As String
        ' DROP VIEW has no IF EXISTS, so viewForm1095CPerRecipientPerFiler must already exist; on
        ' a database without it the script stops at its first statement. The BEGIN/COMMIT pair
        ' makes the drop and the new definition take effect together.
        Qry = "BEGIN TRANSACTION;
			DROP VIEW viewForm1095CPerRecipientPerFiler;
            CREATE VIEW viewForm1095CPerRecipientPerFiler AS
            SELECT c95.Id, Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME,
                FilerEntity.EntityName2 AS P_NAME2, FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
                FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
                FilerEntity.AddressCity AS FilerCity, FilerEntity.AddressStateOrProvince AS FilerState,
                FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
                FilerEntity.Phone, RecipientEntity.TaxId AS R_SSN, RecipientEntity.EntityName2 AS R_NAME2,
                RecipientEntity.PersNameFirst AS R_FNAME, RecipientEntity.PersNameLast AS R_LNAME,
                RecipientEntity.PersNameMiddle AS R_MNAME, RecipientEntity.PersNameSuffix AS R_SUFFIX,
                RecipientEntity.AddressStreetLine1 AS RecAddress1, RecipientEntity.AddressStreetLine2 AS RecAddress2,
                RecipientEntity.AddressCity AS RecCity, RecipientEntity.AddressStateOrProvince AS RecState,
                RecipientEntity.AddressCountryCode || ',  ' || RecipientEntity.AddressPostalCode AS RecZip,
                Recipient.Id AS PERSID, c95.IsCOVERAGE, c95.CurrentAge, c95.StartMonth,
               c95.CoverageAllMonths, c95.CoverageJan, c95.CoverageFeb, c95.CoverageMar, c95.CoverageApril, c95.CoverageMay, c95.CoverageJune,
               c95.CoverageJuly, c95.CoverageAug, c95.CoverageSep, c95.CoverageOct, c95.CoverageNov, c95.CoverageDec,
               c95.ContributionAllMonths, c95.ContributionJan, c95.ContributionFeb, c95.ContributionMar, c95.ContributionApril, c95.ContributionMay, c95.ContributionJune,
               c95.ContributionJuly, c95.ContributionAug, c95.ContributionSep, c95.ContributionOct, c95.ContributionNov, c95.ContributionDec,
               c95.Section4980hAllMonths, c95.Section4980hJan, c95.Section4980hFeb, c95.Section4980hMar, c95.Section4980hApril, c95.Section4980hMay, c95.Section4980hJune,
               c95.Section4980hJuly, c95.Section4980hAug, c95.Section4980hSep, c95.Section4980hOct, c95.Section4980hNov, c95.Section4980hDec,
               c95.ZipCodeAllMonths, c95.ZipCodeJan, c95.ZipCodeFeb, c95.ZipCodeMar, c95.ZipCodeApr, c95.ZipCodeMay, c95.ZipCodeJune, 
               c95.ZipCodeJuly, c95.ZipCodeAug, c95.ZipCodeSep, c95.ZipCodeOct, c95.ZipCodeNov, c95.ZipCodeDec,                
               c95.L18_FirstName, c95.L18_MI, c95.L18_LastName, c95.L18_Suffix, c95.L18_TIN, IfNull(c95.L18_Dob, '') AS L18_Dob,
               c95.Is18AllMonths, c95.Is18Jan, c95.Is18Feb, c95.Is18Mar, c95.Is18April, c95.Is18May, c95.Is18June,
               c95.Is18July, c95.Is18Aug, c95.Is18Sep, c95.Is18Oct, c95.Is18Nov, c95.Is18Dec,
               c95.L19_FirstName, c95.L19_MI, c95.L19_LastName, c95.L19_Suffix, c95.L19_TIN, IfNull(c95.L19_Dob, '') AS L19_Dob,
               c95.Is19AllMonths, c95.Is19Jan, c95.Is19Feb, c95.Is19Mar, c95.Is19April, c95.Is19May, c95.Is19June,
               c95.Is19July, c95.Is19Aug, c95.Is19Sep, c95.Is19Oct, c95.Is19Nov, c95.Is19Dec,
               c95.L20_FirstName, c95.L20_MI, c95.L20_LastName, c95.L20_Suffix, c95.L20_TIN, IfNull(c95.L20_Dob, '') AS L20_Dob,
               c95.Is20AllMonths, c95.Is20Jan, c95.Is20Feb, c95.Is20Mar, c95.Is20April, c95.Is20May, c95.Is20June,
               c95.Is20July, c95.Is20Aug, c95.Is20Sep, c95.Is20Oct, c95.Is20Nov, c95.Is20Dec,
               c95.L21_FirstName, c95.L21_MI, c95.L21_LastName, c95.L21_Suffix, c95.L21_TIN, IfNull(c95.L21_Dob, '') AS L21_Dob,
               c95.Is21AllMonths, c95.Is21Jan, c95.Is21Feb, c95.Is21Mar, c95.Is21April, c95.Is21May, c95.Is21June,
               c95.Is21July, c95.Is21Aug, c95.Is21Sep, c95.Is21Oct, c95.Is21Nov, c95.Is21Dec,
               c95.L22_FirstName, c95.L22_MI, c95.L22_LastName, c95.L22_Suffix, c95.L22_TIN, IfNull(c95.L22_Dob, '') AS L22_Dob,
               c95.Is22AllMonths, c95.Is22Jan, c95.Is22Feb, c95.Is22Mar, c95.Is22April, c95.Is22May, c95.Is22June,
               c95.Is22July, c95.Is22Aug, c95.Is22Sep, c95.Is22Oct, c95.Is22Nov, c95.Is22Dec,
               c95.L23_FirstName, c95.L23_MI, c95.L23_LastName, c95.L23_Suffix, c95.L23_TIN, IfNull(c95.L23_Dob, '') AS L23_Dob,
               c95.Is23AllMonths, c95.Is23Jan, c95.Is23Feb, c95.Is23Mar, c95.Is23April, c95.Is23May, c95.Is23June,
               c95.Is23July, c95.Is23Aug, c95.Is23Sep, c95.Is23Oct, c95.Is23Nov, c95.Is23Dec,
               c95.L24_FirstName, c95.L24_MI, c95.L24_LastName, c95.L24_Suffix, c95.L24_TIN, IfNull(c95.L24_Dob, '') AS L24_Dob,
               c95.Is24AllMonths, c95.Is24Jan, c95.Is24Feb, c95.Is24Mar, c95.Is24April, c95.Is24May, c95.Is24June,
               c95.Is24July, c95.Is24Aug, c95.Is24Sep, c95.Is24Oct, c95.Is24Nov, c95.Is24Dec,
               c95.L25_FirstName, c95.L25_MI, c95.L25_LastName, c95.L25_Suffix, c95.L25_TIN, IfNull(c95.L25_Dob, '') AS L25_Dob,
               c95.Is25AllMonths, c95.Is25Jan, c95.Is25Feb, c95.Is25Mar, c95.Is25April, c95.Is25May, c95.Is25June,
               c95.Is25July, c95.Is25Aug, c95.Is25Sep, c95.Is25Oct, c95.Is25Nov, c95.Is25Dec,
               c95.L26_FirstName, c95.L26_MI, c95.L26_LastName, c95.L26_Suffix, c95.L26_TIN, IfNull(c95.L26_Dob, '') AS L26_Dob,
               c95.Is26AllMonths, c95.Is26Jan, c95.Is26Feb, c95.Is26Mar, c95.Is26April, c95.Is26May, c95.Is26June,
               c95.Is26July, c95.Is26Aug, c95.Is26Sep, c95.Is26Oct, c95.Is26Nov, c95.Is26Dec,
               c95.L27_FirstName, c95.L27_MI, c95.L27_LastName, c95.L27_Suffix, c95.L27_TIN, IfNull(c95.L27_Dob, '') AS L27_Dob,
               c95.Is27AllMonths, c95.Is27Jan, c95.Is27Feb, c95.Is27Mar, c95.Is27April, c95.Is27May, c95.Is27June,
               c95.Is27July, c95.Is27Aug, c95.Is27Sep, c95.Is27Oct, c95.Is27Nov, c95.Is27Dec,
               c95.L28_FirstName, c95.L28_MI, c95.L28_LastName, c95.L28_Suffix, c95.L28_TIN, IfNull(c95.L28_Dob, '') AS L28_Dob,
               c95.Is28AllMonths, c95.Is28Jan, c95.Is28Feb, c95.Is28Mar, c95.Is28April, c95.Is28May, c95.Is28June,
               c95.Is28July, c95.Is28Aug, c95.Is28Sep, c95.Is28Oct, c95.Is28Nov, c95.Is28Dec,
               c95.L29_FirstName, c95.L29_MI, c95.L29_LastName, c95.L29_Suffix, c95.L29_TIN, IfNull(c95.L29_Dob, '') AS L29_Dob,
               c95.Is29AllMonths, c95.Is29Jan, c95.Is29Feb, c95.Is29Mar, c95.Is29April, c95.Is29May, c95.Is29June,
               c95.Is29July, c95.Is29Aug, c95.Is29Sep, c95.Is29Oct, c95.Is29Nov, c95.Is29Dec,
               c95.L30_FirstName, c95.L30_MI, c95.L30_LastName, c95.L30_Suffix, c95.L30_TIN, IfNull(c95.L30_Dob, '') AS L30_Dob,
               c95.Is30AllMonths, c95.Is30Jan, c95.Is30Feb, c95.Is30Mar, c95.Is30April, c95.Is30May, c95.Is30June,
               c95.Is30July, c95.Is30Aug, c95.Is30Sep, c95.Is30Oct, c95.Is30Nov, c95.Is30Dec,
               c95.IsVoid, c95.IsCorrected, c95.IsPrinted, c95.ClientId, c95.IsCalviTro, c95.Id AS IdTax, c95.IsFinished
          FROM BusinessEntity AS RecipientEntity
               INNER JOIN
               Recipient ON RecipientEntity.Id = Recipient.RecipientEntityId
               INNER JOIN
               Filer ON Recipient.FilerId = Filer.Id
               INNER JOIN
               BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id
               INNER JOIN
               IrsFormData1095C AS c95 ON Recipient.Id = c95.RecipientId
         WHERE c95.IsFinished = 1 
         ORDER BY P_NAME, R_SSN, R_FNAME;
		COMMIT;"
        ' The returned text holds several semicolon-separated statements, including BEGIN and
        ' COMMIT, so whatever runs it must execute each statement in turn; a single SQLite prepare
        ' compiles only the first statement. The tabs and spaces inside the literal become part of
        ' the SQL and are ignored as whitespace. Rows come out ordered by P_NAME, then R_SSN, then
        ' R_FNAME, because the view carries that ORDER BY and the query does not set its own.
        Return Qry
    End Function
#End Region
#Region "1094C tables and views"
    ''' <summary>
    ''' Returns a probe query, not a result. Preparing it fails with a no-such-column error when
    ''' IrsFormData1094C has the older layout, and succeeds on the newer one. An empty table still
    ''' runs without error and returns no rows, so only success or failure tells the two layouts
    ''' apart, never the row count.
    ''' </summary>
    Public Shared Function Check1094Ctable() As String
        'This is a query to check if the IrsFormData1094C table had the columns added to push the Form 94C information 

        Return "Select FilerContactFirstName from IrsFormData1094C;"
    End Function
    ''' <summary>
    ''' Builds the script that replaces IrsFormData1094C with the layout carrying the filer contact
    ''' and provider columns, then rebuilds its per-filer view. Only text is returned; the caller
    ''' runs it.
    ''' </summary>
    Public Shared Function CreateTable1094C() As String


        ' DROP TABLE IrsFormData1094C and DROP VIEW viewForm1094CPerRecipientPerFiler have no IF
        ' EXISTS, so the script needs both to be present already; only the first drop is guarded.
        ' SQLite ignores the lengths in NCHAR(n) and VARCHAR(n), so a longer value is stored
        ' whole, and COLLATE NOCASE makes comparisons on those columns ignore ASCII case. Any
        ' insert must supply FilerId, TotalFormCount, IsAuthoritative, IsQualifyingOffer,
        ' IsSection4980h, Is98percent, IsCorrected and FILING, because those are NOT NULL with no
        ' default. In the rebuilt view, the inner join to lkupStateOrProvince drops any filer
        ' whose AddressStateOrProvince has no matching StateOrProvinceCode, and FilerState there
        ' is the lookup's Name, not the stored code.
        Dim createTableQry As String
        ' The script drops IrsFormData1094C outright, so every stored transmittal row is lost.
        ' Nothing is copied into the new table.
        createTableQry = "BEGIN TRANSACTION;
			   DROP TABLE IF EXISTS sqlitestudio_temp_table;
                PRAGMA foreign_keys = 0;
                DROP TABLE IrsFormData1094C;
                CREATE TABLE IrsFormData1094C (
                    Id                            INTEGER      PRIMARY KEY AUTOINCREMENT NOT NULL,
                    FilerId                       INTEGER      NOT NULL,
                    FilerContactFirstName         NCHAR (20)   COLLATE NOCASE,
                    FilerContactMI                NCHAR (1)    COLLATE NOCASE,
                    FilerContactLastName          NCHAR (20)   COLLATE NOCASE,
                    FilerContactSuffix            NCHAR (3)    COLLATE NOCASE,
                    ProviderName                  NCHAR (75)   COLLATE NOCASE,
                    ProviderEin                   NCHAR (10)   COLLATE NOCASE,
                    ProviderStreet                NCHAR (75)   COLLATE NOCASE,
                    ProviderCity                  NCHAR (29)   COLLATE NOCASE,
                    ProviderState                 NCHAR (25)   COLLATE NOCASE,
                    ProviderPostal                NCHAR (50)   COLLATE NOCASE,
                    ProviderContactFirstName      NCHAR (20)   COLLATE NOCASE,
                    ProviderContactMI             NCHAR (1)    COLLATE NOCASE,
                    ProviderContactLastName       NCHAR (20)   COLLATE NOCASE,
                    ProviderContactSuffix         NCHAR (3)    COLLATE NOCASE,
                    ProviderPhone                 NCHAR (30)   COLLATE NOCASE,
                    TotalFormCount                INT          NOT NULL,
                    IsAuthoritative               BIT          NOT NULL,
                    TotalFormForALE               INT,
                    IsMemberALEgroup              BIT,
                    IsQualifyingOffer             BIT          NOT NULL,
                    IsSection4980h                BIT          NOT NULL,
                    Is98percent                   BIT          NOT NULL,
                    ContactTitle                  VARCHAR (40) COLLATE NOCASE,
                    P3AllMonthsEssentialOffer     BIT,
                    P3AllMonthsSection4980hCount  INT,
                    P3AllMonthsALEmemberCount     INT,
                    P3AllMonthsAggregatedGroup    BIT,
                    P3AllMonthsSection4980hRelief BIT,
                    P3JanEssentialOffer           BIT,
                    P3JanSection4980hCount        INT,
                    P3JanALEmemberCount           INT,
                    P3JanAggregatedGroup          BIT,
                    P3JanSection4980hRelief       BIT,
                    P3FebEssentialOffer           BIT,
                    P3FebSection4980hCount        INT,
                    P3FebALEmemberCount           INT,
                    P3FebAggregatedGroup          BIT,
                    P3FebSection4980hRelief       BIT,
                    P3MarEssentialOffer           BIT,
                    P3MarSection4980hCount        INT,
                    P3MarALEmemberCount           INT,
                    P3MarAggregatedGroup          BIT,
                    P3MarSection4980hRelief       BIT,
                    P3AprilEssentialOffer         BIT,
                    P3AprilSection4980hCount      INT,
                    P3AprilALEmemberCount         INT,
                    P3AprilAggregatedGroup        BIT,
                    P3AprilSection4980hRelief     BIT,
                    P3MayEssentialOffer           BIT,
                    P3MaySection4980hCount        INT,
                    P3MayALEmemberCount           INT,
                    P3MayAggregatedGroup          BIT,
                    P3MaySection4980hRelief       BIT,
                    P3JuneEssentialOffer          BIT,
                    P3JuneSection4980hCount       INT,
                    P3JuneALEmemberCount          INT,
                    P3JuneAggregatedGroup         BIT,
                    P3JuneSection4980hRelief      BIT,
                    P3JulyEssentialOffer          BIT,
                    P3JulySection4980hCount       INT,
                    P3JulyALEmemberCount          INT,
                    P3JulyAggregatedGroup         BIT,
                    P3JulySection4980hRelief      BIT,
                    P3AugEssentialOffer           BIT,
                    P3AugSection4980hCount        INT,
                    P3AugALEmemberCount           INT,
                    P3AugAggregatedGroup          BIT,
                    P3AugSection4980hRelief       BIT,
                    P3SepEssentialOffer           BIT,
                    P3SepSection4980hCount        INT,
                    P3SepALEmemberCount           INT,
                    P3SepAggregatedGroup          BIT,
                    P3SepSection4980hRelief       BIT,
                    P3OctEssentialOffer           BIT,
                    P3Octsection4980hCount        INT,
                    P3OctALEmemberCount           INT,
                    P3OctAggregatedGroup          BIT,
                    P3OctSection4980hRelief       BIT,
                    P3NovEssentialOffer           BIT,
                    P3NovSection4980hCount        INT,
                    P3NovALEmemberCount           INT,
                    P3NovAggregatedGroup          BIT,
                    P3NovSection4980hRelief       BIT,
                    P3DecEssentialOffer           BIT,
                    P3DecSection4980hCount        INT,
                    P3DecALEmemberCount           INT,
                    P3DecAggregatedGroup          BIT,
                    P3DecSection4980hRelief       BIT,
                    P4L36Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L36EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L37Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L37EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L38Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L38EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L39Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L39EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L40Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L40EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L41Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L41EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L42Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L42EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L43Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L43EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L44Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L44EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L45Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L45EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L46Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L46EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L47Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L47EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L48Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L48EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L49Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L49EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L50Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L50EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L51Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L51EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L52Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L52EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L53Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L53EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L54Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L54EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L55Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L55EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L56Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L56EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L57Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L57EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L58Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L58EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L59Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L59EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L60Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L60EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L61Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L61EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L62Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L62EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L63Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L63EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L64Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L64EIN                      NCHAR (10)   COLLATE NOCASE,
                    P4L65Name                     NCHAR (40)   COLLATE NOCASE,
                    P4L65EIN                      NCHAR (10)   COLLATE NOCASE,
                    IsCorrected                   BIT          NOT NULL,
                    FILING                        VARCHAR (1)  NOT NULL  COLLATE NOCASE,
                    IsReserved                    BIT,
                    ProviderReserved              NCHAR (40)   COLLATE NOCASE);  
            PRAGMA foreign_keys = 1;
                DROP VIEW viewForm1094CPerRecipientPerFiler;
                CREATE VIEW viewForm1094CPerRecipientPerFiler AS
                    SELECT Filer.Id AS COMPFEDID, FilerEntity.EntityName1 AS P_NAME, FilerEntity.EntityName2 AS P_NAME2,
                       FilerEntity.TaxId AS FEDERALID, FilerEntity.AddressStreetLine1 AS P_ADDRLN1, FilerEntity.AddressStreetLine2 AS P_ADDRLN2,
                       FilerEntity.AddressCity AS FilerCity, FilerState.Name AS FilerState,
                       FilerEntity.AddressCountryCode || ',  ' || FilerEntity.AddressPostalCode AS FilerZip,
                       FilerEntity.Phone, t94c.FilerContactFirstName, t94c.FilerContactMI, t94c.FilerContactLastName,
                       t94c.FilerContactSuffix, t94c.ProviderName, t94c.ProviderEin, t94c.ProviderStreet,
                       t94c.ProviderCity, t94c.ProviderState, t94c.ProviderPostal, t94c.ProviderContactFirstName,
                       t94c.ProviderContactMI, t94c.ProviderContactLastName, t94c.ProviderContactSuffix,
                       t94c.ProviderPhone, t94c.TotalFormCount, t94c.IsAuthoritative, t94c.TotalFormForALE,
                       t94c.IsMemberALEgroup, t94c.IsQualifyingOffer, t94c.Is98percent, t94c.ContactTitle,
                       t94c.P3AllMonthsEssentialOffer, t94c.P3AllMonthsSection4980hCount,
                       t94c.P3AllMonthsALEmemberCount, t94c.P3AllMonthsAggregatedGroup, t94c.P3AllMonthsSection4980hRelief,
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

        ' After this script has run, FilerContactFirstName exists, so the query from
        ' Check1094Ctable then prepares without error; that probe is how a caller can tell whether
        ' this rebuild is still needed before losing data to it. The view does not expose Id,
        ' IsSection4980h, IsReserved or ProviderReserved, so readers of the view cannot see those
        ' columns even though the table stores them. Dropping an AUTOINCREMENT table also removes
        ' its sqlite_sequence entry, so Id values in the new table start again from 1.
        Return createTableQry
    End Function


#End Region

End Class
