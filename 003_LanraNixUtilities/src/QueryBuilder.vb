' Builds SQLite script text as shared String functions on QueryBuilder; nothing here opens a
' connection or runs a command, so the caller executes each string. The plain Select queries read
' a column or table that a matching script creates: TitleVersion, OptionToCalvitro,
' FilingDeadlines and TopDomainList. Some scripts depend on each other's schema.
' InsertNewProductKeys names IsAvailableQA, so that column must exist first, as AddQaColumn adds
' it. UpdateCalvitro4Biz reads PartnerSite and CodeNumber from the rows InsertNewProductKeys
' writes. Each multi-statement script is wrapped in BEGIN TRANSACTION and COMMIT.
Imports System.Data.SQLite
Partial Public Class QueryBuilder

    ''' <summary>
    ''' SQLite's ADD COLUMN with a DEFAULT fills every existing row with 'No'. Running it a second
    ''' time fails, because the column already exists. SQLite does not enforce the NCHAR(3) length,
    ''' but 'Yes' and 'No' both fit it.
    ''' </summary>
    Public Shared Function AddQaColumn() As String
        Return "BEGIN TRANSACTION;
                ALTER TABLE SoftwareProductKey ADD COLUMN IsAvailableQA NCHAR(3) DEFAULT 'No';
                COMMIT;"

    End Function

    ''' <summary>
    ''' Replaces the whole key list instead of merging it: every existing row is deleted, and then
    ''' 13 rows are written with explicit Ids 1 to 13. Deleting the sqlite_sequence row resets the
    ''' AUTOINCREMENT counter; the explicit Ids then move it to 13, so a later insert without an Id
    ''' gets 14. Every row gets IsAvailableQA 'Yes', so AddQaColumn's column must already be there.
    ''' Each CodeNumber is 14 characters, for example 4+1+4+1+4 in '1467 2439 DM24', which matches
    ''' Preparer.ProductKey VARCHAR (14).
    ''' </summary>
    Public Shared Function InsertNewProductKeys() As String
        Return "BEGIN TRANSACTION;
               DELETE FROM SoftwareProductKey;
               DELETE from sqlite_sequence where name='SoftwareProductKey';
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (1, '1467 2439 DM24', 'Retail Partner A', 'main.efiling.example', 'LSL', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (2, '1467 2439 DX24', 'Partner B', 'partner-b.efiling.example', 'LSL', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (3, '1467 2439 CD24', 'Direct Store', 'main.efiling.example', 'LSL', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (4, '1467 2439 DD24', 'Reseller D Digital Download', 'main.efiling.example', 'LSL', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (5, '1467 2439 TEST', 'Testsite LSL', 'test.efiling.example', 'LSL', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (6, '9452 6837 DM24', 'Retail Partner A', 'main.efiling.example', 'TR', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (7, '9452 6837 DX24', 'Partner B', 'partner-b.efiling.example', 'TR', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (8, '9452 6837 CD24', 'Direct Store', 'main.efiling.example', 'TR', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (9, '9452 6837 BS24', 'Partner E Supplies', 'partner-e.efiling.example', 'TR', 'Yes');     
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (10, '9452 6837 DL24', 'Reseller D Digital Download', 'main.efiling.example', 'TR', 'Yes');  
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (11, '9452 6837 TEST', 'Testsite TR', 'test.efiling.example', 'TR', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (12, '8546 2156 AC24', 'Direct Store', 'main.efiling.example', 'ACA', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (13, '8546 2156 TEST', 'Testsite ACA', 'test.efiling.example', 'ACA', 'Yes');
               COMMIT;"
    End Function

    ''' <summary>
    ''' Returns the same text as GetTitleVersion. When Setting lacks TitleVersion, SQLite rejects
    ''' the statement with a no-such-column error. An existing but empty Setting instead returns
    ''' zero rows without error.
    ''' </summary>
    Public Shared Function IsExistedVersion() As String
        Return "Select TitleVersion from Setting;"

    End Function

    ''' <summary>
    ''' Rebuilds Setting through a temp copy so that TitleVersion is added with the same literal
    ''' version in every copied row. The SELECT names five old columns, so the old Setting must have
    ''' all of them. No DROP IF EXISTS comes before CREATE TABLE ... AS, so a
    ''' sqlitestudio_temp_table already present makes that statement fail. Id values are copied
    ''' unchanged.
    ''' </summary>
    Public Shared Function CreateTitleVersionInSetting() As String
        Return "BEGIN TRANSACTION;
			PRAGMA foreign_keys = 0;
			CREATE TABLE sqlitestudio_temp_table AS SELECT * FROM Setting;
			DROP TABLE Setting;
			CREATE TABLE Setting (
				Id                         INTEGER       PRIMARY KEY NOT NULL,
				SoftwareId                 INT,
				SoftwareTitle              VARCHAR (50)  COLLATE NOCASE,
				PriorVersion_DirectoryName VARCHAR (300) COLLATE NOCASE,
				Status                     VARCHAR (20)  COLLATE NOCASE,
				TitleVersion               VARCHAR (10)  COLLATE NOCASE);
			INSERT INTO Setting (Id, SoftwareId, SoftwareTitle, PriorVersion_DirectoryName, Status, TitleVersion)
								SELECT Id, SoftwareId, SoftwareTitle, PriorVersion_DirectoryName, Status, '24.1.0.0'
								  FROM sqlitestudio_temp_table;
			DROP TABLE sqlitestudio_temp_table;
			PRAGMA foreign_keys = 1;
			COMMIT;"

    End Function

    ''' <summary>
    ''' Yields one TitleVersion per Setting row. After CreateTitleVersionInSetting, each migrated
    ''' row holds the literal version that script wrote.
    ''' </summary>
    Public Shared Function GetTitleVersion() As String
        Return "Select TitleVersion from Setting;"

    End Function

    ''' <summary>
    ''' Clears only the state-filing flag for each of the two state slots in four form tables; the
    ''' state code itself is kept. Each table names its slot columns differently (StateCode1, State1
    ''' or StateCode01), so each UPDATE uses its own table's column. Setting 0 again is harmless, so
    ''' a rerun changes nothing further.
    ''' </summary>
    Public Shared Function RemoveDelawareDirectStateFiling() As String
        Return "BEGIN TRANSACTION;
                UPDATE IrsFormDataW2 SET IsStateFiling1 = 0 WHERE StateCode1 = 'DE';
                UPDATE IrsFormDataW2 SET IsStateFiling2 = 0 WHERE StateCode2 = 'DE';
                UPDATE IrsFormData1099Int SET IsStateFiling1 = 0 WHERE State1 = 'DE';
                UPDATE IrsFormData1099Int SET IsStateFiling2 = 0 WHERE State2 = 'DE';
                UPDATE IrsFormData1099Misc SET IsStateFiling1 = 0 WHERE StateCode01 = 'DE';
                UPDATE IrsFormData1099Misc SET IsStateFiling2 = 0 WHERE StateCode02 = 'DE';
                UPDATE IrsFormData1099Nec SET IsStateFiling1 = 0 WHERE StateCode01 = 'DE';
                UPDATE IrsFormData1099Nec SET IsStateFiling2 = 0 WHERE StateCode02 = 'DE';
                COMMIT;"
    End Function

    ''' <summary>
    ''' The 15 listed columns pair by position with the 15 values. PreparerEntityId is fixed at 1.
    ''' SQLite reads False and True as 0 and 1, so IsAccountCreated and IsRegistered start at 0 and
    ''' the six flags between them start at 1.
    ''' </summary>
    Public Shared Function CreatePeparerRecord(ByVal title As String) As String
        ' Single quotes in title are doubled so the title stays inside its SQL literal, for
        ' example A'B is written as A''B. Id is left out so the table assigns it. ProductKey is an
        ' empty string, not NULL, so it passes the NOT NULL rule. OptionToCalvitro is not set, so
        ' this record holds NULL there, unlike migrated rows, which hold 'NotNow'.
        Return "INSERT INTO Preparer (PreparerEntityId, ProductKey, SoftwareTitle, ProductName, PreparerEmail, 
                UserId, PartnerWebsite, IsAccountCreated, hasTutorials, IsCalvitroGuide, IsTestPrint, showCalviTroMessage,
                isCorrectMessage, IsCalvitroPromoted, IsRegistered)
                VALUES (1, '', '" & Replace(title, "'", "''") & "', '', '', '', '', False, True, True, True, True, True, True, False)"

    End Function

    ''' <summary>
    ''' The correlated subquery copies PartnerSite from the SoftwareProductKey row whose CodeNumber
    ''' equals the Preparer row's ProductKey. The EXISTS guard keeps rows with no match from being
    ''' overwritten with NULL. For example, the empty ProductKey written by CreatePeparerRecord
    ''' matches no CodeNumber, so that row's PartnerWebsite is left as it was. If several keys
    ''' shared a CodeNumber, the scalar subquery would take only the first row SQLite returns.
    ''' </summary>
    Public Shared Function UpdateCalvitro4Biz() As String
        Return "UPDATE Preparer SET PartnerWebsite = (SELECT PartnerSite FROM SoftwareProductKey WHERE CodeNumber = Preparer.ProductKey)
                WHERE EXISTS (SELECT 1 FROM SoftwareProductKey WHERE CodeNumber = Preparer.ProductKey);"
    End Function

    ''' <summary>
    ''' Success does not depend on row count: an empty Preparer that has the column still succeeds
    ''' with zero rows. Only the error shows that the column is missing.
    ''' </summary>
    Public Shared Function IsExistedOptionToCalvitro() As String
        ' This errors while Preparer has no OptionToCalvitro column.
        Return "Select OptionToCalvitro from Preparer;"

    End Function

    ''' <summary>
    ''' Columns after PartnerWebsite keep the old table's order, and OptionToCalvitro is appended
    ''' last. The SELECT lists the same 32 names in the same positions as the INSERT, ending with
    ''' the 'NotNow' literal in place of OptionToCalvitro. SQLite does not enforce the VARCHAR
    ''' lengths, so longer existing values are copied as they are.
    ''' </summary>
    Public Shared Function CreateOptionToCalvitroPreparer() As String
        ' Rebuilds Preparer through a temp copy to add OptionToCalvitro, and every copied row gets
        ' 'NotNow'. The copy names each old column, so the old Preparer must already have
        ' InstallGuid, IsUsed, ErrorLink and IsCalvitroPopUp. A row with a NULL ProductKey makes the
        ' insert fail under the new NOT NULL rule. Ids are copied unchanged, so the next
        ' AUTOINCREMENT value follows the highest copied Id. The leading DROP clears a temp table
        ' left by a run that stopped partway.
        Return "BEGIN TRANSACTION;
				DROP TABLE IF EXISTS sqlitestudio_temp_table;
                PRAGMA foreign_keys = 0;
                CREATE TABLE sqlitestudio_temp_table AS SELECT * FROM Preparer;
                DROP TABLE Preparer;
                CREATE TABLE Preparer (
                    Id                INTEGER       PRIMARY KEY AUTOINCREMENT NOT NULL,
                    PreparerEntityId  INT,
                    ProductKey        VARCHAR (14)  NOT NULL COLLATE NOCASE,
                    SoftwareTitle     VARCHAR (50)  COLLATE NOCASE,
                    ProductName       VARCHAR (4)   COLLATE NOCASE,
                    PreparerFirstName VARCHAR (50)  COLLATE NOCASE,
                    PreparerLastName  VARCHAR (50)  COLLATE NOCASE,
                    PreparerName2     VARCHAR (50)  COLLATE NOCASE,
                    PreparerAddress1  VARCHAR (50)  COLLATE NOCASE,
                    PreparerAddress2  VARCHAR (50)  COLLATE NOCASE,
                    PreparerCity      VARCHAR (50)  COLLATE NOCASE,
                    PreparerState     VARCHAR (2)   COLLATE NOCASE,
                    PreparerZipCode   VARCHAR (10)  COLLATE NOCASE,
                    PreparerPhone     VARCHAR (15)  COLLATE NOCASE,
                    PreparerPhoneExt  VARCHAR (10)  COLLATE NOCASE,
                    PreparerFax       VARCHAR (15)  COLLATE NOCASE,
                    PreparerEmail     VARCHAR (50)  COLLATE NOCASE,
                    UserId            VARCHAR (40)  COLLATE NOCASE,
                    PartnerWebsite    VARCHAR (200) COLLATE NOCASE,
                    IsAccountCreated  BIT,
                    hasTutorials      BIT,
                    IsCalvitroGuide      BIT,
                    IsTestPrint       BIT,
                    showCalviTroMessage  BIT,
                    isCorrectMessage  BIT,
                    IsCalvitroPromoted   BIT,
                    IsRegistered      BIT,
                    InstallGuid       VARCHAR (50)  COLLATE NOCASE,
                    IsUsed            BIT,
                    ErrorLink         VARCHAR (200) COLLATE NOCASE,
                    IsCalvitroPopUp      BIT,
                    OptionToCalvitro     VARCHAR (10)  COLLATE NOCASE);

            INSERT INTO Preparer (Id, PreparerEntityId, ProductKey, SoftwareTitle, ProductName,
                         PreparerFirstName, PreparerLastName, PreparerName2, PreparerAddress1, PreparerAddress2,
                         PreparerCity, PreparerState, PreparerZipCode, PreparerPhone, PreparerPhoneExt, PreparerFax, PreparerEmail,
                         UserId, PartnerWebsite, IsAccountCreated, hasTutorials, IsCalvitroGuide, IsTestPrint, showCalviTroMessage,
                         isCorrectMessage, IsCalvitroPromoted, IsRegistered, InstallGuid, IsUsed, ErrorLink, IsCalvitroPopUp, OptionToCalvitro)
            SELECT Id, PreparerEntityId, ProductKey, SoftwareTitle, ProductName, PreparerFirstName, PreparerLastName, PreparerName2,
                            PreparerAddress1, PreparerAddress2, PreparerCity, PreparerState, PreparerZipCode, PreparerPhone,
                            PreparerPhoneExt, PreparerFax, PreparerEmail, UserId, PartnerWebsite, IsAccountCreated, hasTutorials,
                            IsCalvitroGuide, IsTestPrint, showCalviTroMessage, isCorrectMessage, IsCalvitroPromoted, IsRegistered,
                            InstallGuid, IsUsed, ErrorLink, IsCalvitroPopUp, 'NotNow' FROM sqlitestudio_temp_table;
            DROP TABLE IF EXISTS sqlitestudio_temp_table;
            PRAGMA foreign_keys = 1;
			COMMIT;"
    End Function

    ''' <summary>
    ''' A missing FilingDeadlines table makes this statement fail, while an existing empty one
    ''' returns zero rows. The two cases can therefore be told apart.
    ''' </summary>
    Public Shared Function CheckDeadlineTable() As String
        Return "Select * from FilingDeadlines;"

    End Function


    ''' <summary>
    ''' Wipes FilingDeadlines and writes 23 fixed rows. The Id is left out of each insert, and the
    ''' sqlite_sequence row is deleted first, so on the emptied table the Ids come out as 1 to 23 in
    ''' the listed order. Every value, SoftwareVersion included, is written as a quoted text
    ''' literal. The asterisks inside some RecipientCopy values are stored as part of the text.
    ''' </summary>
    Public Shared Function FillUpDeadLines() As String
        Return "BEGIN TRANSACTION;
               DELETE FROM FilingDeadlines;
               DELETE from sqlite_sequence where name='FilingDeadlines';
			   INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1094-B', 'N/A', 'February 28', 'March 31', '13');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1094-C', 'N/A', 'February 28', 'March 31', '13');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1095-B', 'March 3', 'February 28', 'March 31', '13');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1095-C', 'March 3', 'February 28', 'March 31', '13');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1096', 'N/A', 'February 28', 'March 31', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1098', 'January 31', 'February 28', 'March 31', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1098-E', 'January 31', 'February 28', 'March 31', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1098-T', 'January 31', 'February 28', 'March 31', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-A', 'January 31', 'February 28', 'March 31', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-B', 'February 15', 'February 28', 'March 31', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-C', 'January 31', 'February 28', 'March 31', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-DIV', 'January 31', 'February 28', 'March 31', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-G', 'January 31', 'February 28', 'March 31', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-INT', 'January 31', 'February 28', 'March 31', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-MISC', 'January 31*', 'February 28', 'March 31', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-NEC', 'January 31', 'January 31', 'January 31', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-PATR', 'January 31', 'February 28', 'March 31', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-R', 'January 31', 'February 28', 'March 31', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-S', 'February 15*', 'February 28', 'March 31', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('5498', 'May 31**', 'May 31', 'June 2', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('W-2G', 'January 31', 'February 28', 'March 31', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('W-2', 'January 31', 'January 31', 'January 31', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('W-3', 'N/A', 'January 31', 'January 31', '12');
			   COMMIT;"

    End Function

    ''' <summary>
    ''' Same pattern as CheckDeadlineTable: it errors when TopDomainList is absent and returns zero
    ''' rows when the table is present but empty.
    ''' </summary>
    Public Shared Function ChecktopDomainTable() As String
        Return "Select * from TopDomainList;"

    End Function

    ''' <summary>
    ''' Drops any existing TopDomainList, so its rows are lost, and creates it empty; no rows are
    ''' inserted here. When an AUTOINCREMENT table is dropped, SQLite removes its sqlite_sequence
    ''' entry, so the recreated table's Ids start again at 1. The leading DROP also clears a temp
    ''' table left by a stopped rebuild script.
    ''' </summary>
    Public Shared Function CreateTopDomainListTable() As String
        Return "BEGIN TRANSACTION;
				DROP TABLE IF EXISTS sqlitestudio_temp_table;
                PRAGMA foreign_keys = 0;
                DROP TABLE IF EXISTS TopDomainList;
				CREATE TABLE TopDomainList (
					Id        INTEGER      PRIMARY KEY AUTOINCREMENT NOT NULL,
					Domain    VARCHAR (25),
					Other     VARCHAR (20));
				COMMIT;"

    End Function

End Class
