' BaseFormPopupVm: prior-year import. Reads a copy of a prior-year database and copies its payers, their
' recipients and state IDs, and the e-file account into the program's database.
Imports System
Imports System.Data
Imports System.Data.SQLite
Imports System.IO
Imports System.Text
Imports LanraNix.Utilities

Namespace ViewModel
    ''' <summary>
    ''' Reads a prior-year SQLite file in two phases: the LinkPrevious and list methods fill
    ''' DataTables from it for the user to choose from, and the Create methods copy the chosen rows
    ''' into the program's database. Each LinkPrevious method stores the file path, so one of them
    ''' must run before ListOfRecipientsPerPayer, PayerExist or any Create method.
    ''' </summary>
    Public Class BaseFormPopupVm
        ''' <summary>
        ''' One column list serves as both the insert list and the select list of every entity copy,
        ''' so a copy carries only these columns and the new row gets its own Id.
        ''' </summary>
        Private Const EntityColumns As String = "EntityName1, EntityName2, PersNameFirst, PersNameMiddle, PersNameLast, PersNameSuffix, TaxId, IsTaxIdSsn, AddressStreetLine1, AddressStreetLine2, AddressCity, AddressStateOrProvince, AddressPostalCode, AddressCountryCode, Phone, Fax, EMail, CompContactName, CompContactEmail, CompKindOfPayer, CompKindOfEmployer, CompOfficeCode, CompIsSelfComp, ControlId, Description"
        ''' <summary>
        ''' Path of the prior-year file; PriorQuery opens it read only and RunOnPriorAttached
        ''' attaches it as "prior".
        ''' </summary>
        Private _priorDb As String
        ''' <summary>
        ''' Maps each prior Filer Id to the Id its copy got in the program's database;
        ''' CreateBusinessEntitySinglePayer fills it and the recipient copy reads it, so payers must
        ''' be copied before their recipients.
        ''' </summary>
        Private ReadOnly _newFilerIds As New Dictionary(Of Long, Long)

        ''' <summary>
        ''' Compares the first 16 bytes of the file with the header that every SQLite 3 database
        ''' starts with; a file shorter than 16 bytes returns False.
        ''' </summary>
        Public Function IsSqliteDb(dbName As String) As Boolean
            Dim header(15) As Byte
            Using stream = File.OpenRead(dbName)
                If stream.Read(header, 0, 16) < 16 Then Return False
            End Using
            Return Encoding.ASCII.GetString(header) = "SQLite format 3" & ChrW(0)
        End Function

        Public Function LinkPreviousBusinessEntity(dbName As String, dt As DataTable) As String
            _priorDb = dbName
            Try
                ' A file that is not an SQLite database, or has no BusinessEntity table, raises
                ' SQLiteException, and the caller gets the message text instead of a count.
                dt.Load(PriorQuery("SELECT Id, EntityName1, AddressCity, AddressStateOrProvince FROM BusinessEntity;").CreateDataReader())
            Catch ex As SQLiteException
                Return "This DB file is not a corrrect database."
            End Try
            ' The result is the row count as text, or an empty string when there are no rows, so
            ' an empty database differs from the error message.
            Return If(dt.Rows.Count = 0, String.Empty, dt.Rows.Count.ToString())
        End Function

        Public Function LinkPreviousPayers(dbName As String, dtPayer As DataTable) As String
            _priorDb = dbName
            ' TaxId is cast to text because it is stored encrypted; it is decrypted below and then
            ' dropped.
            dtPayer.Load(PriorQuery("SELECT Filer.Id AS CompanyId, CAST(BusinessEntity.TaxId AS TEXT) AS TaxId, BusinessEntity.EntityName1 AS Name, BusinessEntity.AddressCity AS City, BusinessEntity.AddressStateOrProvince AS State
                                     FROM Filer INNER JOIN BusinessEntity ON Filer.FilerEntityId = BusinessEntity.Id ORDER BY BusinessEntity.EntityName1;").CreateDataReader())
            dtPayer.Columns.Add("TaxIdAndName", GetType(String))
            For Each row As DataRow In dtPayer.Rows
                ' Each entry reads as the decrypted TIN, two spaces, then the payer name.
                row("TaxIdAndName") = DataEncryption.Decrypt(row("TaxId")) & "  " & row("Name").ToString()
            Next
            ' Only the combined text is kept; the encrypted TaxId column is removed once every row
            ' has its entry.
            dtPayer.Columns.Remove("TaxId")
            Return If(dtPayer.Rows.Count = 0, String.Empty, dtPayer.Rows.Count.ToString())
        End Function

        Public Function LinkPreviousRecipients(dbName As String, dtRecip As DataTable) As String
            _priorDb = dbName
            dtRecip.Load(PriorQuery(RecipientsSql("")).CreateDataReader())
            Return If(dtRecip.Rows.Count = 0, String.Empty, dtRecip.Rows.Count.ToString())
        End Function

        Public Sub LinkPreviousCalvitro(dbName As String, dtCalvitro As DataTable)
            _priorDb = dbName
            dtCalvitro.Load(PriorQuery("SELECT UserId, PreparerEmail, PartnerWebsite, IsUsed FROM Preparer;").CreateDataReader())
        End Sub

        Public Sub LinkPreviousStateId(dbName As String, dtState As DataTable)
            _priorDb = dbName
            dtState.Load(PriorQuery("SELECT FilerID, StateCode, StateID FROM StateCode;").CreateDataReader())
        End Sub

        ''' <summary>
        ''' Reuses the path stored by a LinkPrevious call; pVal must be a prior Filer Id that
        ''' converts to Long, and the recipients come back in Recipient.Id order.
        ''' </summary>
        Public Function ListOfRecipientsPerPayer(pVal As String, dt As DataTable) As Object
            dt.Load(PriorQuery(RecipientsSql("WHERE Recipient.FilerId = @FilerId"), New SQLiteParameter("@FilerId", CLng(pVal))).CreateDataReader())
            Return If(dt.Rows.Count = 0, String.Empty, dt.Rows.Count.ToString())
        End Function

        Public Function PayerExist(selectedId As String) As Boolean
            ' Reads the chosen prior payer's TaxId text and name; the id must exist in the prior
            ' Filer table, because row 0 is read without a check.
            Dim payer = PriorQuery("SELECT CAST(BusinessEntity.TaxId AS TEXT) AS TaxId, BusinessEntity.EntityName1 FROM Filer INNER JOIN BusinessEntity ON Filer.FilerEntityId = BusinessEntity.Id WHERE Filer.Id = @Id;",
                                   New SQLiteParameter("@Id", CLng(selectedId)))
            ' True when the program's database already holds a payer whose stored TaxId and
            ' EntityName1 both equal those of the prior payer.
            Dim found = DbUtils.ExecuteSqLiteDataset(Base.DataConnString,
                "SELECT 1 FROM Filer INNER JOIN BusinessEntity ON Filer.FilerEntityId = BusinessEntity.Id WHERE BusinessEntity.TaxId = @TaxId AND BusinessEntity.EntityName1 = @Name;",
                {New SQLiteParameter("@TaxId", payer.Rows(0)("TaxId")), New SQLiteParameter("@Name", payer.Rows(0)("EntityName1"))})
            Return found.Tables(0).Rows.Count > 0
        End Function

        Public Sub CreateBusinessEntityAllPayers()
            ' Copies every prior payer in Id order; each call adds its entry to _newFilerIds.
            For Each row As DataRow In PriorQuery("SELECT Id FROM Filer ORDER BY Id;").Rows
                CreateBusinessEntitySinglePayer(row("Id").ToString())
            Next
        End Sub

        Public Sub CreateBusinessEntityAllRecipients()
            ' Walks only the payers already copied in this import, so it copies nothing until
            ' CreateBusinessEntityAllPayers or CreateBusinessEntitySinglePayer has run.
            For Each oldFilerId In _newFilerIds.Keys
                CreateBusinessEntityRecipientsOfOnePayer(oldFilerId.ToString())
            Next
        End Sub

        Public Sub CreateBusinessEntitySinglePayer(id As String)
            ' One batch copies the payer's entity, adds a Filer row pointing at that new entity
            ' through last_insert_rowid(), returns the new Filer Id with the SELECT, then copies
            ' the prior payer's state IDs onto the Filer with the highest Id, which is the one
            ' just added. Calling it twice for the same id copies the payer twice, and the map
            ' keeps the second copy.
            Dim result = RunOnPriorAttached($"INSERT INTO main.BusinessEntity ({EntityColumns}) SELECT {EntityColumns} FROM prior.BusinessEntity WHERE Id = (SELECT FilerEntityId FROM prior.Filer WHERE Id = @Id);
                                              INSERT INTO main.Filer (FilerEntityId) VALUES (last_insert_rowid());
                                              SELECT last_insert_rowid();
                                              INSERT INTO main.StateCode (StateCode, StateID, FilerID) SELECT StateCode, StateID, (SELECT MAX(Id) FROM main.Filer) FROM prior.StateCode WHERE FilerID = @Id;",
                                             New SQLiteParameter("@Id", CLng(id)))
            ' The SELECT is the only statement that returns rows, so row 0 of the first table
            ' holds the new Filer Id.
            _newFilerIds(CLng(id)) = CLng(result.Rows(0)(0))
        End Sub

        Public Sub CreateBusinessEntityRecipientsOfOnePayer(id As String)
            ' Each recipient's entity is copied and linked to the new Filer Id found in
            ' _newFilerIds; a payer missing from the map raises KeyNotFoundException on its first
            ' recipient.
            For Each row As DataRow In PriorQuery("SELECT RecipientEntityId FROM Recipient WHERE FilerId = @FilerId ORDER BY Id;", New SQLiteParameter("@FilerId", CLng(id))).Rows
                RunOnPriorAttached($"INSERT INTO main.BusinessEntity ({EntityColumns}) SELECT {EntityColumns} FROM prior.BusinessEntity WHERE Id = @EntityId;
                                    INSERT INTO main.Recipient (FilerId, RecipientEntityId) VALUES (@NewFilerId, last_insert_rowid());",
                                   New SQLiteParameter("@EntityId", row("RecipientEntityId")), New SQLiteParameter("@NewFilerId", _newFilerIds(CLng(id))))
            Next
        End Sub

        Public Sub CreateCalvitroAccountforPreparer()
            ' Copies the first prior Preparer row marked IsUsed = 1 onto every Preparer row of the
            ' program's database whose IsUsed is not 1, with NULL counting as 0; when no prior row
            ' is in use, the FROM yields nothing and no row changes.
            RunOnPriorAttached("UPDATE main.Preparer SET UserId = p.UserId, PreparerEmail = p.PreparerEmail, IsAccountCreated = p.IsAccountCreated, IsUsed = p.IsUsed
                                FROM (SELECT UserId, PreparerEmail, IsAccountCreated, IsUsed FROM prior.Preparer WHERE IsUsed = 1 LIMIT 1) AS p
                                WHERE IFNULL(main.Preparer.IsUsed, 0) <> 1;")
        End Sub

        Public Sub ResetBusinessEntityDescription()
            ' Empties the old-to-new Filer map so that a later import does not copy recipients of
            ' payers copied earlier.
            _newFilerIds.Clear()
        End Sub

        Private Shared Function RecipientsSql(where As String) As String
            ' The name joins EntityName1, first name and last name, with blanks for NULLs, and
            ' trims the ends, so NULL, "Ann", "Lee" gives "Ann Lee". The where text goes before
            ' ORDER BY, and an empty one lists all recipients.
            Return "SELECT Recipient.FilerId AS PayerId, TRIM(IFNULL(BusinessEntity.EntityName1, '') || ' ' || IFNULL(BusinessEntity.PersNameFirst, '') || ' ' || IFNULL(BusinessEntity.PersNameLast, '')) AS Name,
                           BusinessEntity.AddressCity AS City, BusinessEntity.AddressStateOrProvince AS State
                    FROM Recipient INNER JOIN BusinessEntity ON Recipient.RecipientEntityId = BusinessEntity.Id " & where & " ORDER BY Recipient.Id;"
        End Function

        Private Function PriorQuery(sql As String, ParamArray parameters As SQLiteParameter()) As DataTable
            ' Opens the prior file read only, so the list queries cannot change it.
            Return DbUtils.ExecuteSqLiteDataset("data source=" & _priorDb & ";read only=true", sql, parameters).Tables(0)
        End Function

        Private Function RunOnPriorAttached(sql As String, ParamArray parameters As SQLiteParameter()) As DataTable
            ' The prior path is bound as a parameter of the ATTACH statement rather than written
            ' into the SQL.
            Dim all = New List(Of SQLiteParameter)(parameters) From {New SQLiteParameter("@PriorDb", _priorDb)}
            ' After the attach, the statements run between BEGIN and COMMIT in one batch, so the
            ' copies they make land together.
            Dim ds = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "ATTACH DATABASE @PriorDb AS prior; BEGIN; " & sql & " COMMIT;", all.ToArray())
            ' A batch without a SELECT yields no table and returns Nothing.
            Return If(ds.Tables.Count = 0, Nothing, ds.Tables(0))
        End Function
    End Class
End Namespace
