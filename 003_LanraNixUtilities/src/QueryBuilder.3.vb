' Builds SQL text for a SQLite database: probe queries that select one column, paired with batches
' that add or rebuild that column's table or view, a pass that copies state IDs into the form
' tables, record lookups, and per-filer summary queries. Every method here is Shared and only
' returns a string; the caller runs it and binds any @-parameters. CheckStateIdStatus,
' Check1098Table and Check1099Btable select the column that CreateNewStateIdTable, CreateTable1098
' and ModifyTable1099B create. UpdateTaxTableWithStateId reads the StateCode table that
' CreateNewStateIdTable builds. The DataForAll queries share one output shape and one filter rule,
' and the view builders splice in DecimalString.
Partial Public Class QueryBuilder
    ''' <summary>
    ''' A printf format already wrapped in SQL quotes, so it can be concatenated straight into
    ''' Printf(...) calls in the view definitions. The SUMs then come out as text with two decimals,
    ''' so 1234.5 shows as 1234.50.
    ''' </summary>
    Private Shared ReadOnly DecimalString As String = "'%.2f'"

    ''' <summary>
    ''' Returns three statements that run in order. NULL IsDelete flags first become empty strings,
    ''' then rows flagged '1' are deleted, then one country name is shortened. Running the batch
    ''' again changes nothing, because no NULL flags, '1' rows or old names are left.
    ''' </summary>
    Public Shared Function UpdateCountryList() As String
        Dim query As String = "UPDATE lkupCountry SET IsDelete = '' WHERE IsDelete is null;
                Delete From lkupCountry where IsDelete = '1';
                UPDATE lkupCountry SET Name = 'CHRISTMAS ISLAND' WHERE Name = 'CHRISTMAS ISLAND (INDIAN OCEAN)';"

        Return query
    End Function

    ''' <summary>
    ''' Fails if StateCode or its Status column is missing; otherwise it returns one row per stored
    ''' state entry. CreateNewStateIdTable creates that column.
    ''' </summary>
    Public Shared Function CheckStateIdStatus() As String
        Return $"Select Status from StateCode;"
    End Function

    ''' <summary>
    ''' Drops and recreates StateCode, so every stored state ID is lost. A missing table is
    ''' created. FilerID carries no foreign key.
    ''' </summary>
    Public Shared Function CreateNewStateIdTable() As String
        ' Foreign key enforcement is switched off for the drop and recreate and back on at the
        ' end. The trailing DROP of the temporary copy table removes any leftover from a table
        ' rebuild such as ModifyTable1099B. The StateCode and StateID columns compare
        ' case-insensitively.
        Dim command As String = $"PRAGMA foreign_keys = 0;
				DROP TABLE IF EXISTS StateCode;
				CREATE TABLE StateCode (
					Id        INTEGER    PRIMARY KEY AUTOINCREMENT NOT NULL,
					StateCode NCHAR (2)  COLLATE NOCASE,
					StateID   NCHAR (20) COLLATE NOCASE,
					FilerID   INT,
					Status   NCHAR (10) COLLATE NOCASE);
				DROP TABLE IF EXISTS sqlitestudio_temp_table;
				PRAGMA foreign_keys = 1;"
        Return command
    End Function

    ''' <summary>
    ''' Copies state IDs from StateCode into every form table's state-ID slots. Most forms have two
    ''' slots, and W-2G has one, keyed on StateName.
    ''' </summary>
    Public Shared Function UpdateTaxTableWithStateId() As String
        ' Each UPDATE matches a form row to StateCode by FilerId = RecipientIrsFormDataId and by
        ' state code. The WHERE EXISTS guard leaves rows with no match untouched instead of
        ' setting the slot to NULL. StateCode.StateCode is the left operand with NOCASE, so a W-2
        ' row with RecipientIrsFormDataId 7 and StateCode1 'ca' takes StateID from a StateCode row
        ' (FilerID 7, 'CA'). If several rows match, the scalar subquery uses the first one
        ' returned. Misc and Nec write into PayerStateCode01/02, not StateIdNo columns.
        Dim command As String = $"UPDATE IrsFormData1099b SET StateIdNo1 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099b.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099b.State1)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099b.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099b.State1);
 
			  UPDATE IrsFormData1099b SET StateIdNo2 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099b.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099b.State2)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099b.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099b.State2);


			  UPDATE IrsFormData1099Div SET StateIdNo1 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099Div.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099Div.State1)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099Div.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099Div.State1);
 
			  UPDATE IrsFormData1099Div SET StateIdNo2 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099Div.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099Div.State2)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099Div.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099Div.State2);


			  UPDATE IrsFormData1099G SET StateIdNo1 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099G.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099G.State1)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099G.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099G.State1);
 
			  UPDATE IrsFormData1099G SET StateIdNo2 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099G.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099G.State2)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099G.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099G.State2);


			  UPDATE IrsFormData1099INT SET StateIdNo1 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099INT.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099INT.State1)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099INT.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099INT.State1);
 
			  UPDATE IrsFormData1099INT SET StateIdNo2 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099INT.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099INT.State2)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099INT.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099INT.State2);


			  UPDATE IrsFormData1099Misc SET PayerStateCode01 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099Misc.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099Misc.StateCode01)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099Misc.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099Misc.StateCode01);
 
			  UPDATE IrsFormData1099Misc SET PayerStateCode02 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099Misc.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099Misc.StateCode02)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099Misc.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099Misc.StateCode02);


			  UPDATE IrsFormData1099Nec SET PayerStateCode01 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099Nec.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099Nec.StateCode01)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099Nec.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099Nec.StateCode01);
 
			  UPDATE IrsFormData1099Nec SET PayerStateCode02 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099Nec.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099Nec.StateCode02)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099Nec.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099Nec.StateCode02);


			  UPDATE IrsFormData1099OID SET StateIdNo1 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099OID.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099OID.State1)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099OID.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099OID.State1);
 
			  UPDATE IrsFormData1099OID SET StateIdNo2 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099OID.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099OID.State2)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099OID.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099OID.State2);


			  UPDATE IrsFormData1099R SET StateIdNo1 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099R.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099R.State1)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099R.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099R.State1);
 
			  UPDATE IrsFormData1099R SET StateIdNo2 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormData1099R.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormData1099R.State2)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormData1099R.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormData1099R.State2);

			   
			  UPDATE IrsFormDataW2 SET StateId1 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormDataW2.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormDataW2.StateCode1)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormDataW2.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormDataW2.StateCode1);
 
			  UPDATE IrsFormDataW2 SET StateId2 = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormDataW2.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormDataW2.StateCode2)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormDataW2.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormDataW2.StateCode2);


			  UPDATE IrsFormDataW2g SET StateId = (SELECT StateCode.StateId FROM StateCode WHERE StateCode.FilerId = IrsFormDataW2g.RecipientIrsFormDataId 
				AND StateCode.StateCode = IrsFormDataW2g.StateName)
				WHERE EXISTS (SELECT * FROM StateCode
					WHERE StateCode.FilerId = IrsFormDataW2g.RecipientIrsFormDataId AND StateCode.StateCode = IrsFormDataW2g.StateName);"
        Return command
    End Function

    Public Shared Function RetrieveRecipientAccountNumberByFormType(ByRef transid As String, ByRef formTable As String) As String
        Dim query As String
        ' VB string comparison treats Nothing as empty, so a Nothing transid takes the Else
        ' branch. A non-empty transid adds ClientId <> @transid, which keeps the row with that
        ' ClientId out of the matches.
        If transid <> String.Empty Then
            query = "select * FROM " + formTable +
                " WHERE RecipientId = @tempRecipId AND RecipientIrsFormDataId = @tempFilerId AND AccountNumber = @tempAcct AND ClientId <> @transid;"
        Else
            query = "select * FROM " + formTable +
                " WHERE RecipientId = @tempRecipId AND RecipientIrsFormDataId = @tempFilerId AND AccountNumber = @tempAcct;"
        End If
        Return query
    End Function

    ''' <summary>
    ''' Maps a form type to its data table and inlines the integer recipient ID, so no parameter
    ''' binding is needed. For example, "1095-C" with 42 gives select * FROM IrsFormData1095C WHERE
    ''' RecipientId = 42.
    ''' </summary>
    Public Shared Function GetFormTypeByRecipient(ByRef recipientId As Integer, ByRef formType As String) As String
        Dim formTable As String = String.Empty
        ' Only the three listed form types are mapped, and the match is exact and case-sensitive.
        Select Case formType
            Case "1099-G"
                formTable = "IrsFormData1099G"
            Case "1095-B"
                formTable = "IrsFormData1095B"
            Case "1095-C"
                formTable = "IrsFormData1095C"
        End Select
        Return "select * FROM " + formTable + " WHERE RecipientId = " & recipientId
    End Function

    ''' <summary>
    ''' Fails unless IrsFormData1098 has an AcquisitionDate column, which CreateTable1098 adds.
    ''' </summary>
    Public Shared Function Check1098Table() As String
        Return $"Select AcquisitionDate from IrsFormData1098;"
    End Function

    ''' <summary>
    ''' ADD COLUMN raises an error if AcquisitionDate already exists, so the batch is not
    ''' repeatable. Check1098Table can tell whether the column is already there. Existing rows get
    ''' NULL in the new column.
    ''' </summary>
    Public Shared Function CreateTable1098() As String
        Dim command As String = $"BEGIN TRANSACTION;
                ALTER TABLE IrsFormData1098 ADD COLUMN AcquisitionDate DATE;
                COMMIT;"
        Return command
    End Function

    Public Shared Function Get1098DataForAll(ByRef filingMethod As String) As String
        Dim strFilterByFilingMethod As String = String.Empty
        ' Without GROUP BY this is one aggregate row. With no matching forms it still returns a
        ' row, with totalForms 0, NULL Id and NULL sums. The withheld column is always 0 when
        ' forms exist. TotalAmount adds interest and points with NULLs as 0. For example, forms
        ' (1000, 50) and (NULL, 20) give 1070.
        Dim qry As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtMortgageInterest, 0)) +
                                            SUM(IfNull(frm.AmtPointPaid, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1098 frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        ' filingMethod "0" keeps forms with IsCalviTro = 1, "1" keeps IsCalviTro = 0, and any
        ' other value applies no filter. The base query ends in a space, so the appended "and"
        ' clause joins the WHERE cleanly.
        If filingMethod = "0" Then : strFilterByFilingMethod = " and frm.IsCalviTro = 1 "
        ElseIf filingMethod = "1" Then : strFilterByFilingMethod = " and frm.IsCalviTro = 0 "
        End If
        Return qry + strFilterByFilingMethod
    End Function

    ''' <summary>
    ''' Same shape and filingMethod rule as Get1098DataForAll, over 1098-E forms.
    ''' </summary>
    Public Shared Function Get1098EDataForAll(ByRef filingMethod As String) As String
        Dim strFilterByFilingMethod As String = String.Empty
        ' TotalAmount is the sum of loan interest only, with NULL amounts counted as 0.
        ' FederalIncomeTaxWithheld and WithNEC are constant zeros.
        Dim qry As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtLoanInterest, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1098E frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If filingMethod = "0" Then : strFilterByFilingMethod = " and frm.IsCalviTro = 1 "
        ElseIf filingMethod = "1" Then : strFilterByFilingMethod = " and frm.IsCalviTro = 0 "
        End If
        Return qry + strFilterByFilingMethod
    End Function

    ''' <summary>
    ''' Replaces the 1098-E totals view inside a transaction. DROP VIEW has no IF EXISTS, so the
    ''' view must already exist or the batch stops with an error.
    ''' </summary>
    Public Shared Function ModifyView1098ETotals() As String
        ' Recipients with no 1098-E have a NULL IsFinished after the LEFT JOIN, so HAVING drops
        ' them along with unfinished forms. CountOfCOMPFEDID counts the finished forms.
        Dim query As String = "BEGIN TRANSACTION;
		    DROP VIEW IrsForm1098eTotals;
            CREATE VIEW IrsForm1098eTotals AS
            SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, t1098e.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
                        FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
                        Printf(" + DecimalString + ", SUM(t1098e.AmtLoanInterest)) AS INTEREST, COUNT(t1098e.Id) AS CountOfCOMPFEDID
            FROM Filer INNER JOIN
                         Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
                         BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
                         IrsFormData1098E AS t1098e ON Recipient.Id = t1098e.RecipientId
            GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, t1098e.IsFinished, Filer.Id
            HAVING t1098e.IsFinished = 1;
            COMMIT;"
        Return query
    End Function

    ''' <summary>
    ''' Same shape and filingMethod rule as Get1098DataForAll, over 1098-T forms.
    ''' </summary>
    Public Shared Function Get1098TDataForAll(ByRef filingMethod As String) As String
        Dim strFilterByFilingMethod As String = String.Empty
        ' Only the form count carries data here. The withheld amount and TotalAmount both sum
        ' constant zeros, so they come out as 0 for any filer with forms.
        Dim qry As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(0, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData1098T frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId "
        If filingMethod = "0" Then : strFilterByFilingMethod = " and frm.IsCalviTro = 1 "
        ElseIf filingMethod = "1" Then : strFilterByFilingMethod = " and frm.IsCalviTro = 0 "
        End If
        Return qry + strFilterByFilingMethod
    End Function

    ''' <summary>
    ''' Replaces the 1098-T totals view. As with the 1098-E view, the view must already exist for
    ''' the unguarded DROP.
    ''' </summary>
    Public Shared Function ModifyView1098TTotals() As String
        ' Grouping includes IsFinished, so HAVING keeps only each filer's finished-form group. Six
        ' amount columns are each summed and formatted through DecimalString. CountOfCOMPFEDID
        ' counts grouped rows with a non-NULL EntityName1, and after the HAVING filter each of
        ' those rows carries a finished 1098-T.
        Dim query As String = "BEGIN TRANSACTION;
		    DROP VIEW IrsForm1098tTotals;
            CREATE VIEW IrsForm1098tTotals AS
            SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, t1098t.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
            FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
            Printf(" + DecimalString + ", SUM(t1098t.AmtTuition)) AS Tuition, Printf(" + DecimalString + ", SUM(t1098t.AmtRelatedExpenses)) AS RelatedExpenses, 
            Printf(" + DecimalString + ", SUM(t1098t.AmtAdjustments)) AS Adjustments, Printf(" + DecimalString + ", SUM(t1098t.AmtGrants)) AS Grants, 
            Printf(" + DecimalString + ", SUM(t1098t.AmtAdjustPriorYear)) AS AdjustPriorYear, Printf(" + DecimalString + ", SUM(t1098t.AmtRefund)) AS Refunds, 
            COUNT(FilerEntity.EntityName1) AS CountOfCOMPFEDID
            FROM Filer INNER JOIN
                Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
                BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
                IrsFormData1098t AS t1098t ON Recipient.Id = t1098t.RecipientId
            GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, t1098t.IsFinished, Filer.Id
            HAVING t1098t.IsFinished = 1;
            COMMIT;"
        Return query
    End Function

    ''' <summary>
    ''' Same shape and filingMethod rule as Get1098DataForAll, over 1099-A forms, with TotalAmount
    ''' and the withheld column fixed at 0.
    ''' </summary>
    Public Shared Function Get1099ADataForAll(ByRef filingMethod As String) As String
        Dim strFilterByFilingMethod As String = String.Empty
        ' COUNT(1) counts joined form rows. Since the joins are INNER, a recipient without a
        ' 1099-A adds nothing.
        Dim qry As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                    SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                    SUM(IfNull(0, 0)) AS TotalAmount,
                                    0 AS WithNEC
                                    FROM Filer f 
                                    INNER JOIN Recipient r ON f.Id = r.FilerId 
                                    INNER JOIN IrsFormData1099A frm ON r.Id = frm.RecipientId
                                    WHERE f.Id = @FilerId "
        If filingMethod = "0" Then : strFilterByFilingMethod = " and frm.IsCalviTro = 1 "
        ElseIf filingMethod = "1" Then : strFilterByFilingMethod = " and frm.IsCalviTro = 0 "
        End If
        Return qry + strFilterByFilingMethod
    End Function

    ''' <summary>
    ''' Replaces the 1099-A totals view and needs it to exist already. It reports the summed balance
    ''' and fair market value as two-decimal text.
    ''' </summary>
    Public Shared Function ModifyView1099ATotals() As String
        ' Like the other totals views, grouping on a99.IsFinished plus HAVING keeps only finished
        ' forms. CountOfCOMPFEDID uses COUNT(a99.Id), so it counts 1099-A rows, not recipients.
        Dim query As String = "BEGIN TRANSACTION;
			DROP VIEW IrsForm1099aTotals;
            CREATE VIEW IrsForm1099aTotals AS
            SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, a99.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
                 FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
                 Printf(" + DecimalString + ", SUM(a99.AmtBalance)) AS Balance, Printf(" + DecimalString + ", SUM(a99.AmtFairMarket)) AS FairMarket, 
                 COUNT(a99.Id) AS CountOfCOMPFEDID
            FROM Filer INNER JOIN
                 Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
                 BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
                 IrsFormData1099A AS a99 ON Recipient.Id = a99.RecipientId
            GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, a99.IsFinished, Filer.Id
            HAVING a99.IsFinished = 1;
            COMMIT;"
        Return query
    End Function

    ''' <summary>
    ''' Fails unless IrsFormData1099b has an IsQOF column; ModifyTable1099B's rebuild includes it.
    ''' </summary>
    Public Shared Function Check1099Btable() As String
        Return $"Select IsQOF from IrsFormData1099b;"
    End Function

    ''' <summary>
    ''' Rebuilds IrsFormData1099b with an IsQOF column by copying the rows aside, dropping and
    ''' recreating the table, copying the rows back and dropping the copy, all in one transaction.
    ''' </summary>
    Public Shared Function ModifyTable1099B() As String
        ' The copy-back keeps every Id, so AUTOINCREMENT keys and the links to them stay the same.
        ' IsQOF is filled with the literal 0 rather than read from the copy, so every copied row
        ' ends with IsQOF 0. Later inserts that omit IsQOF get 0 from its DEFAULT. Each other
        ' listed column must exist in the old table, or the INSERT fails inside the transaction.
        Dim command As String = $"BEGIN TRANSACTION;
                PRAGMA foreign_keys=off;
                CREATE TABLE sqlitestudio_temp_table AS SELECT * FROM IrsFormData1099b;
                DROP TABLE IrsFormData1099b;

				CREATE TABLE IrsFormData1099b (
                        Id                       INTEGER         PRIMARY KEY AUTOINCREMENT
                                                                 NOT NULL,
                        RecipientId              INTEGER         NOT NULL,
                        IrsForm1096Id            INT,
                        RecipientIrsFormDataId   INT,
                        AccountNumber            NCHAR (20)      COLLATE NOCASE,
                        CUSIP                    NCHAR (20)      COLLATE NOCASE,
                        IsFATCA                  BIT             NOT NULL,
                        IsSecondTaxIdNoted       BIT             NOT NULL,
                        FORM8949Code             TEXT (1)        COLLATE NOCASE,
                        FORM8949CodeDescription  NCHAR (370)     COLLATE NOCASE,
                        PropertyDescription      NCHAR (40)      COLLATE NOCASE,
                        DateAcquired             TEXT (10)       COLLATE NOCASE,
                        DateSold                 TEXT (10)       COLLATE NOCASE,
                        AmtProceeds              DECIMAL (13, 2),
                        AmtCost                  DECIMAL (13, 2),
                        AmtMarketDiscount        DECIMAL (13, 2),
                        AmtWashSales             DECIMAL (13, 2),
                        IsShortTerm              BIT             NOT NULL,
                        IsLongTerm               BIT             NOT NULL,
                        IsOrdinary               BIT             NOT NULL,
                        IsIrsReported            BIT             NOT NULL,
                        AmtFederalTax            DECIMAL (13, 2),
                        IsNoncovered             BIT             NOT NULL,
                        IsGrossProceeds          BIT             NOT NULL,
                        IsNetProceeds            BIT             NOT NULL,
                        IsLossNotAllowed         BIT             NOT NULL,
                        AmtCurrentClosedContract DECIMAL (13, 2),
                        AmtPriorOpenContract     DECIMAL (13, 2),
                        AmtCurrentOpenContract   DECIMAL (13, 2),
                        AmtAggregateProfit       DECIMAL (13, 2),
                        IsCollectibles           BIT             NOT NULL,
                        IsQOF                    BIT             DEFAULT 0,
                        AmtBartering             DECIMAL (13, 2),
                        State1                   NCHAR (2)       COLLATE NOCASE,
                        State2                   NCHAR (2)       COLLATE NOCASE,
                        StateIdNo1               NCHAR (20)      COLLATE NOCASE,
                        StateIdNo2               NCHAR (20)      COLLATE NOCASE,
                        StateTaxWithheld1        DECIMAL (13, 2),
                        StateTaxWithheld2        DECIMAL (13, 2),
                        IsVoid                   BIT             NOT NULL,
                        IsCorrected              BIT             NOT NULL,
                        TaxYear                  INT             NOT NULL,
                        IsPrinted                BIT             NOT NULL,
                        ClientId                 NCHAR (2)       NOT NULL
                                                                 COLLATE NOCASE,
                        IsCalviTro                  BIT             NOT NULL,
                        IsFinished               BIT             NOT NULL,
                        CONSTRAINT FK_IrsFormData1099BRecipient FOREIGN KEY (
                            RecipientId
                        )
                        REFERENCES Recipient (Id) ON DELETE NO ACTION
                                                  ON UPDATE NO ACTION
                    );
				INSERT INTO IrsFormData1099b (
                                 Id, RecipientId, IrsForm1096Id, RecipientIrsFormDataId, AccountNumber, CUSIP, IsFATCA, IsSecondTaxIdNoted,
                                 FORM8949Code, FORM8949CodeDescription, PropertyDescription, DateAcquired, DateSold,
                                 AmtProceeds, AmtCost, AmtMarketDiscount, AmtWashSales, IsShortTerm, IsLongTerm, IsOrdinary,
                                 IsIrsReported, AmtFederalTax, IsNoncovered, IsGrossProceeds, IsNetProceeds, IsLossNotAllowed,
                                 AmtCurrentClosedContract, AmtPriorOpenContract, AmtCurrentOpenContract, AmtAggregateProfit,
                                 IsCollectibles, IsQOF, AmtBartering,
                                 State1, State2, StateIdNo1, StateIdNo2, StateTaxWithheld1, StateTaxWithheld2,
                                 IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsCalviTro, IsFinished
                             )
                             SELECT Id,
                                    RecipientId, IrsForm1096Id, RecipientIrsFormDataId, AccountNumber, CUSIP, IsFATCA, IsSecondTaxIdNoted,
                                    FORM8949Code, FORM8949CodeDescription, PropertyDescription, DateAcquired, DateSold,
                                    AmtProceeds, AmtCost, AmtMarketDiscount, AmtWashSales, IsShortTerm, IsLongTerm, IsOrdinary,
                                    IsIrsReported, AmtFederalTax, IsNoncovered, IsGrossProceeds, IsNetProceeds, IsLossNotAllowed,
                                    AmtCurrentClosedContract, AmtPriorOpenContract, AmtCurrentOpenContract, AmtAggregateProfit,
                                    IsCollectibles, 0, AmtBartering,
                                    State1, State2, StateIdNo1, StateIdNo2, StateTaxWithheld1, StateTaxWithheld2,
                                    IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsCalviTro, IsFinished
                               FROM sqlitestudio_temp_table;
                DROP TABLE sqlitestudio_temp_table;
				PRAGMA foreign_keys=on;
				COMMIT;"

        Return command
    End Function
    Public Shared Function Get1099BDataForAll(ByRef filingMethod As String) As String
        Dim strFilterByFilingMethod As String = String.Empty
        ' Unlike the other forms, both amounts carry data. Withheld is the summed federal tax, and
        ' TotalAmount is proceeds plus bartering. Each SUM wraps its values in IfNull, so a form
        ' with NULL bartering still counts its proceeds; for example, (500, NULL) and (300, 40)
        ' give 840.
        Dim qry As String = "SELECT f.Id As Id, COUNT(1) AS totalForms,
                                SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalIncomeTaxWithheld,
                                SUM(IfNull(frm.AmtProceeds, 0)) + 
                                SUM(IfNull(frm.AmtBartering, 0)) AS TotalAmount,
                                0 AS WithNEC
                                FROM Filer f 
                                INNER JOIN Recipient r ON f.Id = r.FilerId 
                                INNER JOIN IrsFormData1099B frm ON r.Id = frm.RecipientId
                                WHERE f.Id = @FilerId "
        ' Same mapping as the other DataForAll queries: "0" gives IsCalviTro = 1, "1" gives 0, and
        ' anything else, including empty, leaves the forms unfiltered.
        If filingMethod = "0" Then : strFilterByFilingMethod = " and frm.IsCalviTro = 1 "
        ElseIf filingMethod = "1" Then : strFilterByFilingMethod = " and frm.IsCalviTro = 0 "
        End If
        Return qry + strFilterByFilingMethod
    End Function

End Class
