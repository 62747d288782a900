Imports System.Data.SQLite
Imports System.IO
Imports System.Windows.Forms
Imports LanraNix.TaxSoftware.View

''' <summary>Backup and restore of the program's database; only this year's backups come back.</summary>
Public Class BackupRestoreTests

    <Fact>
    Public Sub Backup_ThenRestore_BringsThePayersBack()
        ' BackupDb and RestoreDb return a non-empty string on success. Deleting Filer and
        ' BusinessEntity in between proves the payer comes back from the backup.
        Using db = UtilitiesData.CurrentYear(), dialogs As New MessageBoxes()
            UtilitiesData.AddPayer(db, "Acme Supply", "123456789")
            Dim backup = UtilitiesData.TempFile(".bak")
            Dim vm As New BackupRestoreVm()

            Assert.NotEqual(String.Empty, vm.BackupDb(backup))
            db.Execute("DELETE FROM Filer; DELETE FROM BusinessEntity;")
            Assert.NotEqual(String.Empty, vm.RestoreDb(backup))

            Assert.Equal("Acme Supply", db.Query("SELECT EntityName1 FROM Filer INNER JOIN BusinessEntity ON Filer.FilerEntityId = BusinessEntity.Id").Rows(0)(0))
            ' A successful round trip shows no message.
            Assert.Empty(dialogs.Titles)
        End Using
    End Sub

    <Fact>
    Public Sub Restore_OfAnotherYearsBackup_IsRefusedWithAMessage()
        ' Made before CurrentYear because PriorYearCopy opens its own database and then resets
        ' Base.DataConnString.
        Dim prior = UtilitiesData.PriorYearCopy()
        Using db = UtilitiesData.CurrentYear(), dialogs As New MessageBoxes()
            ' A refused restore returns String.Empty and leaves the current database unchanged.
            Assert.Equal(String.Empty, New BackupRestoreVm().RestoreDb(prior))

            Assert.Equal(0, db.Query("SELECT * FROM Filer").Rows.Count)
            Assert.Equal({"Restore Database"}, dialogs.Titles)
        End Using
    End Sub

    <Fact>
    Public Sub IsCurrentYearBackup_ReadsTheYearStamp()
        ' Three files: a backup of this year's database, a copy stamped 23, and a text file. Only
        ' the first passes, and a non-SQLite file gives False.
        Dim prior = UtilitiesData.PriorYearCopy()
        Dim notSqlite = UtilitiesData.TempFile(".bak")
        File.WriteAllText(notSqlite, "not a database")
        Using db = UtilitiesData.CurrentYear()
            Dim sameYear = UtilitiesData.TempFile(".bak")
            Dim vm As New BackupRestoreVm()
            vm.BackupDb(sameYear)

            Assert.True(vm.IsCurrentYearBackup(sameYear))
            Assert.False(vm.IsCurrentYearBackup(prior))
            Assert.False(vm.IsCurrentYearBackup(notSqlite))
        End Using
    End Sub

End Class

''' <summary>Import of payers and recipients from a prior-year database, in the order RollOverData calls the view model.</summary>
Public Class RolloverTests

    ''' <summary>
    ''' Calls follow RollOverData's order. The entity link counts 3 (one payer and two recipients),
    ''' the payers 1 and the recipients 2. Each count comes back as text.
    ''' </summary>
    <Fact>
    Public Sub Rollover_AllPayers_FromAPriorYearCopy()
        Dim prior = UtilitiesData.PriorYearCopy()
        Using db = UtilitiesData.CurrentYear()
            ' Declared as the base type, so every call here goes through BaseFormPopupVm.
            Dim vm As BaseFormPopupVm = New RolloverDataVm()
            Dim dtPayer As New DataTable, dtRecip As New DataTable

            Assert.True(vm.IsSqliteDb(prior))
            Assert.False(New BackupRestoreVm().IsCurrentYearBackup(prior))
            Assert.Equal("3", vm.LinkPreviousBusinessEntity(prior, New DataTable()))
            Assert.Equal("1", vm.LinkPreviousPayers(prior, dtPayer))
            ' TaxIdAndName is the plain tax id, two spaces, then the name.
            Assert.Equal("987654321  Prior Payer Inc", dtPayer.Rows(0)("TaxIdAndName"))
            Assert.Equal("2", vm.LinkPreviousRecipients(prior, dtRecip))
            vm.LinkPreviousStateId(prior, New DataTable())
            vm.CreateBusinessEntityAllPayers()
            vm.CreateBusinessEntityAllRecipients()
            vm.CreateCalvitroAccountforPreparer()

            Dim payers = db.Query("SELECT Filer.Id, EntityName1, TaxId FROM Filer INNER JOIN BusinessEntity ON Filer.FilerEntityId = BusinessEntity.Id")
            Assert.Equal("Prior Payer Inc", payers.Rows(0)("EntityName1"))
            ' The stored TaxId is compared as text with the encrypted value, so it must be copied
            ' without being decrypted.
            Assert.Equal(DataEncryption.Encrypt("987654321"), CStr(db.Query("SELECT CAST(TaxId AS TEXT) FROM BusinessEntity WHERE EntityName1 = 'Prior Payer Inc'").Rows(0)(0)))
            Assert.Equal(2, db.Query("SELECT * FROM Recipient WHERE FilerId = @Id", New SQLiteParameter("@Id", payers.Rows(0)("Id"))).Rows.Count)
            ' Trim removes any padding on the stored state id.
            Assert.Equal("CA-1234", db.Query("SELECT StateID FROM StateCode").Rows(0)(0).ToString().Trim())
            Assert.True(vm.PayerExist(dtPayer.Rows(0)("CompanyId").ToString()))
            ' The prior Preparer's UserId is carried over.
            Assert.Equal("prior-user", db.Query("SELECT UserId FROM Preparer").Rows(0)(0))
        End Using
    End Sub

    <Fact>
    Public Sub Rollover_SinglePayer_OnlyThatPayerAndItsRecipients()
        Dim prior = UtilitiesData.PriorYearCopy()
        Using db = UtilitiesData.CurrentYear()
            ' The current year already holds one payer, so a correct single import ends at 2 Filer
            ' rows.
            UtilitiesData.AddPayer(db, "Current Payer", "111111111")
            Dim vm As New RolloverDataVm()
            Dim dtPayer As New DataTable
            vm.LinkPreviousPayers(prior, dtPayer)
            Dim id = dtPayer.Rows(0)("CompanyId").ToString()

            Assert.True(vm.PayerTableExist())
            Assert.False(vm.PayerExist(id))
            ' The chosen prior payer has 2 recipients.
            Assert.Equal("2", vm.ListOfRecipientsPerPayer(id, New DataTable()))
            vm.ResetBusinessEntityDescription()
            vm.CreateBusinessEntitySinglePayer(id)
            vm.CreateBusinessEntityRecipientsOfOnePayer(id)

            Assert.Equal(2, db.Query("SELECT * FROM Filer").Rows.Count)
            ' The current payer has no recipients, so both Recipient rows come from the import.
            Assert.Equal(2, db.Query("SELECT * FROM Recipient").Rows.Count)
            Assert.True(vm.PayerExist(id))
        End Using
    End Sub

    <Fact>
    Public Sub LinkPreviousBusinessEntity_RejectsAFileWithoutTheTables()
        Dim empty = UtilitiesData.TempFile(".db")
        ' The connection is closed when the Using block ends, so the file holds only the unrelated
        ' table before it is checked.
        Using conn As New SQLiteConnection("data source=" & empty)
            conn.Open()
            Using cmd As New SQLiteCommand("CREATE TABLE Other (Id INT);", conn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Using UtilitiesData.CurrentYear()
            ' The returned message is compared exactly, as text.
            Assert.Equal("This DB file is not a corrrect database.", New RolloverDataVm().LinkPreviousBusinessEntity(empty, New DataTable()))
        End Using
    End Sub

    <Fact>
    Public Sub PriorYearOffer_FollowsTheSettingRow()
        Dim prior = UtilitiesData.PriorYearCopy()
        Using db = UtilitiesData.CurrentYear()
            Dim vm As New RolloverDataVm()
            ' With no prior-year folder set, the answer is "NoAction".
            Assert.Equal("NoAction", vm.CheckLastYearDataImport())

            Dim folder = Directory.CreateDirectory(UtilitiesData.TempFile("")).FullName
            ' The copy must carry the file name in vm.PriorDb to be found.
            Dim found = Path.Combine(folder, vm.PriorDb.ToString())
            File.Copy(prior, found)
            db.Execute("UPDATE Setting SET PriorVersion_DirectoryName = @Dir", New SQLiteParameter("@Dir", folder))
            ' Once the folder is stored in Setting, the full path of the found file is returned.
            Assert.Equal(found, vm.CheckLastYearDataImport())

            ' Answering "No" stops the offer.
            vm.UpdatePriorYearImportWhenExit(prior, "No")
            Assert.Equal("NoAction", vm.CheckLastYearDataImport())
        End Using
    End Sub

End Class

''' <summary>The deadlines window, the notice flags and the link call.</summary>
Public Class HelpWindowTests

    ''' <summary>
    ''' Each title yields its own number of deadline rows and its own first form type.
    ''' </summary>
    <Theory>
    <InlineData("2024 LaserLink Tax Software", 23, "1094-B")>
    <InlineData("2024 TaxRight Software", 13, "1096")>
    <InlineData("2024 ACA Software by LanraNix", 4, "1094-B")>
    Public Sub DeadLinesWindow_ListsTheEditionsRows(title As String, count As Integer, firstForm As String)
        Using db As New ProgramDatabase()
            db.Execute(QueryBuilder.CreateFilingDeadlineTable())
            db.Execute(QueryBuilder.FillUpDeadLines())
            Using window As New DeadLines(New MdiHostVm() With {.TaxSoftware = title})
                window.Show()
                ' IsNewRow skips the grid's blank entry row.
                Dim shown = window.dgvDeadLines.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells("colFormType").Value.ToString()).ToList()

                Assert.Equal(count, shown.Count)
                Assert.Equal(firstForm, shown(0))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub NoticeFlags_AreKeptInThePreparerRow()
        Using db As New ProgramDatabase()
            db.Execute(QueryBuilder.CreatePeparerRecord("2024 LaserLink Tax Software"))
            Dim vm As New PopupMessageVm()
            ' The test-print notice starts switched on for a new Preparer row.
            Assert.True(vm.CheckTestPrint())

            vm.UpdateTestPrintMsg("0")
            vm.UpdateCorrectMsg("0")

            Assert.False(vm.CheckTestPrint())
            Assert.False(vm.CheckCorrection())
        End Using
    End Sub

    <Fact>
    Public Sub OpenSite_MissingLocalFile_ShowsAMessage()
        Using dialogs As New MessageBoxes()
            ' The file does not exist, so a message titled "Open File" is shown instead.
            WebApiCall.OpenSite(Path.Combine(Path.GetTempPath(), "Instructions", "i1099msc.pdf"))
            Assert.Equal({"Open File"}, dialogs.Titles)
        End Using
    End Sub

    <Fact>
    Public Sub OpenSite_WebLinkWithoutABrowser_ShowsAMessage()
        Using dialogs As New MessageBoxes()
            WebApiCall.OpenSite(New MdiHostVm().SupportSite)
            ' With no browser to open the link, the message is titled with the view model
            ' assembly's name.
            Assert.Equal({"LanraNixTaxSoftwareViewModel"}, dialogs.Titles)
        End Using
    End Sub

End Class

''' <summary>Databases for the tests above: the current year's (stamped 24) and a prior-year copy (stamped 23) with one payer.</summary>
Friend Module UtilitiesData

    ''' <summary>
    ''' Stamps the current title version and creates the Preparer row that the utilities read.
    ''' </summary>
    Function CurrentYear() As ProgramDatabase
        Dim db As New ProgramDatabase()
        db.Execute(QueryBuilder.CreateTitleVersionInSetting())
        db.Execute(QueryBuilder.CreatePeparerRecord("2024 LaserLink Tax Software"))
        Return db
    End Function

    ''' <summary>A prior-year file: Base.DataConnString is set back to whatever it was.</summary>
    Function PriorYearCopy() As String
        Dim current = Base.DataConnString
        Dim db As New ProgramDatabase()
        db.Execute(QueryBuilder.CreateTitleVersionInSetting())
        ' A version starting with 23 is what IsCurrentYearBackup refuses.
        db.Execute("UPDATE Setting SET TitleVersion = '23.1.0.0'")
        db.Execute(QueryBuilder.CreatePeparerRecord("2023 LaserLink Tax Software"))
        db.Execute("UPDATE Preparer SET UserId = 'prior-user', IsUsed = 1")
        Dim filerId = AddPayer(db, "Prior Payer Inc", "987654321")
        db.Execute("INSERT INTO StateCode (StateCode, StateID, FilerID) VALUES ('CA', 'CA-1234', @F)", New SQLiteParameter("@F", filerId))
        For Each name In {"Ann", "Bob"}
            ' The tax id is "55500" plus the name's length; "Ann" and "Bob" both have 3 letters,
            ' so both recipients get "555003".
            db.Execute("INSERT INTO BusinessEntity (PersNameFirst, PersNameLast, TaxId) VALUES (@N, 'Prior', @T);
                        INSERT INTO Recipient (FilerId, RecipientEntityId) VALUES (@F, last_insert_rowid());",
                       New SQLiteParameter("@N", name), New SQLiteParameter("@T", DataEncryption.Encrypt("55500" & name.Length)), New SQLiteParameter("@F", filerId))
        Next
        ' Restoring the connection string and clearing the pools releases pooled connections to
        ' the prior file before its path is handed to the caller.
        Base.DataConnString = current
        SQLiteConnection.ClearAllPools()
        Return db.Path
    End Function

    ''' <summary>
    ''' Same insert pattern as the reports data, without a country code. Returns the Filer id.
    ''' </summary>
    Function AddPayer(db As ProgramDatabase, name As String, taxId As String) As Long
        Return CLng(db.Query("INSERT INTO BusinessEntity (EntityName1, TaxId) VALUES (@N, @T);
                              INSERT INTO Filer (FilerEntityId) VALUES (last_insert_rowid());
                              SELECT last_insert_rowid();", New SQLiteParameter("@N", name), New SQLiteParameter("@T", DataEncryption.Encrypt(taxId))).Rows(0)(0))
    End Function

    ''' <summary>
    ''' Only a unique name is built; nothing is created on disk. With "" it is also used as a folder
    ''' name.
    ''' </summary>
    Function TempFile(extension As String) As String
        Return Path.Combine(Path.GetTempPath(), "lanranix_utilities_" & Guid.NewGuid().ToString("N") & extension)
    End Function

End Module

''' <summary>Closes every modal dialog a job opens while it is alive and keeps the dialogs' titles.</summary>
Friend NotInheritable Class MessageBoxes
    Implements IDisposable

    ''' <summary>
    ''' Titles are kept in the order the dialogs were closed.
    ''' </summary>
    Public ReadOnly Titles As New List(Of String)
    Private ReadOnly _timer As New Timer With {.Interval = 100}

    Public Sub New()
        AddHandler _timer.Tick, Sub()
                                    ' ToList takes a copy because closing a form changes
                                    ' OpenForms. Only modal forms are closed, so shown, non-modal
                                    ' windows stay open.
                                    For Each dialog In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
                                        Titles.Add(dialog.Text)
                                        dialog.Close()
                                    Next
                                End Sub
        _timer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' After disposal, dialogs that open are no longer closed or recorded.
        _timer.Dispose()
    End Sub

End Class
