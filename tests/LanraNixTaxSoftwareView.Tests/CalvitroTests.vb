Imports System.Data.SQLite
Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Windows.Forms

''' <summary>Starts the e-file partner API stand-in (stubs/CalvitroApi) on a free loopback port and points the program at it.</summary>
Public Class CalvitroApiFixture
    Implements IDisposable

    ''' <summary>
    ''' Kept so Dispose can kill the process.
    ''' </summary>
    Private ReadOnly _service As Process

    Public Sub New()
        ' Port 0 makes the system pick a free loopback port. The listener is stopped at once so
        ' the started process can bind that port.
        Dim free As New TcpListener(IPAddress.Loopback, 0)
        free.Start()
        Dim port As Integer = CType(free.LocalEndpoint, IPEndPoint).Port
        free.Stop()
        ' Climbs five directories from the test output folder to the repository root, then goes
        ' into the stub's build output.
        Dim exe As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "stubs", "CalvitroApi", "bin", "Debug", "net48", "CalvitroApi.exe"))
        _service = Process.Start(New ProcessStartInfo("mono", $"""{exe}"" {port}") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' The first line of output is awaited before any test runs, so the service is listening
        ' before requests are made.
        _service.StandardOutput.ReadLine()
        ' CalvitroApiUrl is shared, and every test and SignIn read the address from it.
        MdiHostVm.CalvitroApiUrl = $"http://127.0.0.1:{port}/"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _service.Kill()
    End Sub

End Class

''' <summary>A preparer without a product key, and a payer with two recipients who each have a saved 1099-NEC.</summary>
Public Module CalvitroData

    Public Function SeedTwoForms(db As ProgramDatabase) As Integer
        ' The preparer gets an email and IsUsed = 0, which is how the seed leaves it without a
        ' product key.
        db.Execute("UPDATE Preparer SET PreparerEmail = 'ann@example.com', IsUsed = 0;")
        ' The payer is entity 1, so the recipients take entity ids 2 and 3.
        db.Execute("INSERT INTO BusinessEntity (Id, EntityName1, TaxId) VALUES (1, 'Acme Tools', @tin);", New SQLiteParameter("@tin", DataEncryption.Encrypt("12-3456789")))
        db.Execute("INSERT INTO Filer (Id, FilerEntityId) VALUES (1, 1);")
        For recipient As Integer = 1 To 2
            db.Execute("INSERT INTO BusinessEntity (Id, PersNameFirst, PersNameLast, TaxId) VALUES (@id, @first, 'Lee', @tin);",
                       New SQLiteParameter("@id", recipient + 1), New SQLiteParameter("@first", If(recipient = 1, "Bo", "Cy")),
                       New SQLiteParameter("@tin", DataEncryption.Encrypt("00000000" & recipient)))
            db.Execute("INSERT INTO Recipient (Id, FilerId, RecipientEntityId) VALUES (@id, 1, @entity);", New SQLiteParameter("@id", recipient), New SQLiteParameter("@entity", recipient + 1))
            ' Each recipient gets one 2024 1099-NEC of 1500. The function returns filer id 1.
            db.Execute("INSERT INTO IrsFormData1099Nec (RecipientId, TaxYear, AmtNonECompensation) VALUES (@id, '2024', 1500);", New SQLiteParameter("@id", recipient))
        Next
        Return 1
    End Function

    ''' <summary>A row with the given values; the other NOT NULL columns get 0.</summary>
    Public Sub InsertRow(db As ProgramDatabase, table As String, values As Dictionary(Of String, Object))
        For Each column As DataRow In db.Query($"PRAGMA table_info({table});").Rows
            ' The caller's dictionary is changed in place.
            If CInt(column("notnull")) = 1 AndAlso CInt(column("pk")) = 0 AndAlso Not values.ContainsKey(column("name").ToString()) Then values(column("name").ToString()) = 0
        Next
        ' Table and column names are written into the SQL text, while values go in as @name
        ' parameters.
        db.Execute($"INSERT INTO {table} ({String.Join(", ", values.Keys)}) VALUES ({String.Join(", ", values.Keys.Select(Function(k) "@" & k))});",
                   values.Select(Function(v) New SQLiteParameter("@" & v.Key, v.Value)).ToArray())
    End Sub

    ''' <summary>
    ''' Set by SignIn and shared, so later calls such as LandingPage can use the same client token.
    ''' </summary>
    Public ClientToken As String

    ''' <summary>Behind the refused product-key check: an account on the stand-in, a client token and a log-in session.</summary>
    Public Function SignIn(password As String) As String
        Dim api = MdiHostVm.CalvitroApiUrl
        ' GetToken also stores the token inside WebApiCall for the later refresh and filing calls.
        ClientToken = WebApiCall.GetToken(New WebApiCall.AuthorizationRequest With {.ClientId = "<client-id>", .Secret = "<client-secret>", .Scope = "connect_software"}, api, "https://qa.partner.example")
        ' The registration answer is not checked, so SignIn still goes on to Login when later
        ' tests call it again.
        WebApiCall.RegisterNewUser(api, "https://qa.partner.example", ClientToken, "ann@example.com", "", "Secret#1", "Ann", "Lee", "Acme Tools")
        ' Returns Login's message, which starts with "Error:" on refusal. A session is stored only
        ' on success.
        Return WebApiCall.Login(api, "https://qa.partner.example", ClientToken, "ann@example.com", password, "")
    End Function

End Module

''' <summary>
''' The fixture starts the service once for the whole class.
''' </summary>
Public Class CalvitroTests
    Implements IClassFixture(Of CalvitroApiFixture)

    ''' <summary>
    ''' Taking the fixture as a parameter is what makes xUnit create it, even though the body does
    ''' nothing.
    ''' </summary>
    Public Sub New(api As CalvitroApiFixture)
    End Sub

    <Fact>
    Public Sub LogIn_InactiveProductKey_ShowsInactiveMessage()
        Using db As New ProgramDatabase(), host As New Form()
            SeedTwoForms(db)
            Dim login As New LoginIn(New MdiHostVm(), host, "ElectronicFiling")
            login.txtPassword.Text = "Secret#1"
            Dim shown As String = String.Empty
            ' The log-in flow opens modal message boxes. The timer records each new form's title
            ' and private string fields, then closes it so the click handler can continue.
            Dim timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f IsNot login AndAlso f IsNot host).ToList()
                                           shown &= box.Text & ": " & String.Join(" ", box.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).
                                               Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) f.GetValue(box)))
                                           box.Close()
                                       Next
                                   End Sub
            timer.Start()
            ' The handler is invoked through reflection and returns only after every box it showed
            ' has been closed.
            GetType(LoginIn).GetMethod("btLogIn_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(login, {Nothing, EventArgs.Empty})
            timer.Stop()
            Assert.Contains("E-file Access is denied.  Your product key is inactive.", shown)
            ' A refused product key closes and disposes the log-in form.
            Assert.True(login.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub ProductKeyCheck_AlwaysRefused_ButSignInBehindItGivesSession()
        ' The product-key check is refused even for an account that can sign in.
        Assert.Equal("InactivePartnerProductKey", WebApiCall.VerifyUserAccount(MdiHostVm.CalvitroApiUrl, "https://qa.partner.example", "ann@example.com", ""))
        Assert.DoesNotContain("Error:", SignIn("Secret#1"))
        Assert.False(String.IsNullOrEmpty(CStr(WebApiCall.SessionToken)))
        ' The landing address is the partner site plus the requested path, followed by "?code=".
        Assert.StartsWith("https://qa.partner.example/filings/inprogress?code=", CStr(WebApiCall.LandingPage("https://qa.partner.example", ClientToken, "filings/inprogress", WebApiCall.SessionToken)))
        ' A wrong password returns a message starting with "Error:".
        Assert.StartsWith("Error:", SignIn("wrong"))
    End Sub

    <Fact>
    Public Sub EfileMyForms_TwoSavedForms_TransmittedAndStatusReadBack()
        Using db As New ProgramDatabase()
            Dim payer = SeedTwoForms(db).ToString()
            SignIn("Secret#1")
            Dim vm As New CalvitroFormsVm With {.BaseUrl = MdiHostVm.CalvitroApiUrl, .PartnerSite = "https://qa.partner.example", .SelectedItem = "1099-NEC"}
            ' Pending recipients are listed as "TIN-First Last".
            Dim pending = CType(vm.GetEmployeeByFormType("1099-NEC", 0, payer, "TIN"), DataTable)
            Assert.Equal({"000000001-Bo Lee", "000000002-Cy Lee"}, pending.Rows.Cast(Of DataRow).Select(Function(r) r("TaxIdAndEntityName").ToString()))
            ' The order matters: reset the table, add each recipient's data, prepare, then Update.
            vm.ResetDataTable("1099-NEC")
            For Each row As DataRow In pending.Rows
                vm.GetTaxDataByRecipient("1099-NEC", row("fid").ToString())
            Next
            vm.PrepareTaxData("1099-NEC")

            Assert.Equal("Completed", vm.Update())

            Assert.Equal("Received", vm.CalvitroStatus)
            ' After a successful send, no recipient of the payer remains pending.
            Assert.Equal(0, CType(vm.GetEmployeeByFormType("1099-NEC", 0, payer, "TIN"), DataTable).Rows.Count)
            Assert.Equal("Acme Tools", Assert.Single(vm.GetFilerByFormType("1099-NEC", 1).Rows.Cast(Of DataRow))("EntityName1"))
            ' The e-filed report now lists both recipients by TIN.
            Dim efiled = CType(New CalvitroReportVm().GetEmployeeCalvitroByFilter("1099-NEC", payer), DataTable)
            Assert.Equal({"000000001", "000000002"}, efiled.Rows.Cast(Of DataRow).Select(Function(r) r("TIN").ToString()))
        End Using
    End Sub

    <Fact>
    Public Sub EfileWindow_SinglePayer_ListsBothAndKeepsPayerAfterSend()
        Using db As New ProgramDatabase(), host As New Form With {.IsMdiContainer = True}
            SeedTwoForms(db)
            SignIn("Secret#1")
            ' The window reads these shared properties, so they are set before it is created.
            CalvitroForms.BaseUrl = MdiHostVm.CalvitroApiUrl
            CalvitroForms.PartnerSite = "https://qa.partner.example"
            host.Show()
            Dim efile As New CalvitroForms(New MdiHostVm(), host) With {.MdiParent = host}
            efile.Show()
            efile.SinglePayer.Checked = True
            efile.cboForm.SelectedItem = "1099-NEC"
            Assert.Equal({"000000001-Bo Lee", "000000002-Cy Lee"}, efile.RecipientsToCalvitro.Items.Cast(Of DataRowView).Select(Function(r) r("TaxIdAndEntityName").ToString()))

            ' Selects every pending recipient, then sends. The loop pumps messages until the
            ' progress window closes, for at most 30 seconds.
            efile.btnSelectNoCalvitro.PerformClick()
            efile.btnCalvitro.PerformClick()
            Dim until = Date.Now.AddSeconds(30)
            While Application.OpenForms.OfType(Of CalvitroProgress).Any() AndAlso Date.Now < until
                Application.DoEvents()
            End While

            Assert.Equal("Completed", efile.Vm.CalvitroResult)
            Assert.Equal("Received", efile.Vm.CalvitroStatus)
            ' The payer selection must survive the list refresh after sending.
            Assert.Equal("Acme Tools", efile.cboPayer.Text)
            Assert.Equal(0, efile.RecipientsToCalvitro.Items.Count)
            Assert.Equal({"000000001-Bo Lee", "000000002-Cy Lee"}, efile.RecipientsEfiled.Items.Cast(Of DataRowView).Select(Function(r) r("TaxIdAndEntityName").ToString()))
            efile.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ExportWindow_SinglePayer_ListsTheRecipientsWithTheirTins()
        Using db As New ProgramDatabase(), host As New Form With {.IsMdiContainer = True}
            SeedTwoForms(db)
            Dim vm As New MdiHostVm()
            vm.CreateExportPayerTable()
            host.Show()
            Dim export As New CalvitroForms(vm, host) With {.MdiParent = host, .Text = "Export Payers & Recipients to E-file Site"}
            export.Show()
            export.SinglePayer.Checked = True
            Assert.Equal("Acme Tools", export.cboPayer.Text)
            ' The export list joins first and last name with two spaces, unlike the e-file list.
            Assert.Equal({"000000001-Bo  Lee", "000000002-Cy  Lee"}, export.RecipientsToCalvitro.Items.Cast(Of DataRowView).Select(Function(r) r("TaxIdAndEntityName").ToString()))
            export.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ExportWindow_SinglePayer_ExportsTheSelectedRecipients()
        Using db As New ProgramDatabase(), host As New Form With {.IsMdiContainer = True}, answer As New DialogAnswer("OK")
            SeedTwoForms(db)
            SignIn("Secret#1")
            CalvitroForms.BaseUrl = MdiHostVm.CalvitroApiUrl
            Dim vm As New MdiHostVm()
            vm.CreateExportPayerTable()
            host.Show()
            Dim export As New CalvitroForms(vm, host) With {.MdiParent = host, .Text = "Export Payers & Recipients to E-file Site"}
            export.Show()
            export.SinglePayer.Checked = True
            export.btnSelectNoCalvitro.PerformClick()
            export.btnCalvitro.PerformClick()
            Dim until = Date.Now.AddSeconds(30)
            While Application.OpenForms.OfType(Of CalvitroProgress).Any() AndAlso Date.Now < until
                Application.DoEvents()
            End While

            ' No text recorded by the dialog answerer means the export showed no message.
            Assert.Empty(answer.Texts)
            Assert.Equal("Completed", export.Vm.CalvitroResult)
            ' The export writes one row per recipient into TempExportPayer.
            Assert.Equal(2, db.Query("SELECT Id FROM TempExportPayer").Rows.Count)
            export.Close()
        End Using
    End Sub

    <Fact>
    Public Sub Efile1095C_SendsTheAutomatic1094C()
        Using db As New ProgramDatabase()
            Dim payer = SeedTwoForms(db).ToString()
            For recipient As Integer = 1 To 2
                ' InsertRow fills the other NOT NULL columns with 0.
                InsertRow(db, "IrsFormData1095C", New Dictionary(Of String, Object) From {{"RecipientId", recipient}, {"TaxYear", 2024}})
            Next
            InsertRow(db, "IrsFormData1094C", New Dictionary(Of String, Object) From {{"FilerId", 1}, {"TotalFormCount", 2}, {"FILING", "O"}})
            SignIn("Secret#1")
            Dim vm As New CalvitroFormsVm With {.BaseUrl = MdiHostVm.CalvitroApiUrl, .SelectedItem = "1095-C", .Is1095C = True}
            vm.ResetDataTable("1095-C")
            ' The result lists are shared, so they are reset to keep other tests' sends out of the
            ' counts.
            CalvitroFormsVm.Result1095C = New List(Of Object)
            CalvitroFormsVm.Result1094C = New List(Of Object)
            ' The 1094-C is loaded and prepared next to the 1095-C forms, so Update sends both.
            vm.Get1094CByFiler("1094-C", payer, 0)
            vm.GetTaxDataByFiler("1095-C", payer, 0)
            vm.PrepareTaxData("1095-C")
            vm.PrepareTaxData("1094-C")

            Assert.Equal("Completed", vm.Update())

            Assert.Equal(2, CalvitroFormsVm.Result1095C.Count)
            ' The single 1094-C sent must carry the total of two forms.
            Assert.Equal(2, CInt(CType(Assert.Single(CalvitroFormsVm.Result1094C), Dictionary(Of String, Object))("TotalFormCount")))
            Assert.Equal("Received", vm.CalvitroStatus)
            ' Both 1095-C rows are flagged as e-filed after the send.
            Assert.Equal(2, db.Query("SELECT Id FROM IrsFormData1095C WHERE IsCalviTro = 1;").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub EfiledList_ShowsEfiledRecipientsAndTheirReport()
        Using db As New ProgramDatabase()
            SeedTwoForms(db)
            ' Marking both forms e-filed puts the payer in the report's list.
            db.Execute("UPDATE IrsFormData1099Nec SET IsCalviTro = 1;")
            Using report As New CalvitroReport("1099-NEC")
                Assert.Equal(1, report.cboPayer.Items.Count)
                report.cboPayer.SelectedIndex = 0
                ' The grid is not public, so it is read through reflection.
                Dim grid = CType(GetType(CalvitroReport).GetProperty("dgvCalvitro", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(report), DataGridView)
                Assert.Equal({"000000001", "000000002"}, CType(grid.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r("TIN").ToString()))

                report.reportData = New DataSetReports()
                Dim preview As String = String.Empty
                ' The timer captures the print preview's text and closes the preview so ViewReport
                ' can return.
                Dim timer As New Timer With {.Interval = 200}
                AddHandler timer.Tick, Sub()
                                           For Each shown As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Text.StartsWith("Print Preview")).ToList()
                                               preview = String.Join(vbLf, shown.Controls.OfType(Of TextBox).Single().Lines)
                                               shown.Close()
                                           Next
                                       End Sub
                timer.Start()
                GetType(CalvitroReport).GetMethod("ViewReport", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(report, Nothing)
                timer.Stop()
                Assert.Contains("000000002", preview)
                Assert.Contains("Acme Tools", preview)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub EfiledList_OfAFormNoPayerEfiled_PrintShowsNothing()
        Using db As New ProgramDatabase(), dialogs As New MessageBoxes()
            SeedTwoForms(db)
            Using report As New CalvitroReport("1099-NEC")
                Assert.Equal(0, report.cboPayer.Items.Count)

                ' With no payer in the list, clicking Print must create no report.
                GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(report.cmdPrint, {EventArgs.Empty})

                Assert.Null(report.clientReport)
                ' No message box titles were recorded, so nothing was shown.
                Assert.Empty(dialogs.Titles)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub SessionRefresh_RefusedSessionExpires_LiveSessionRenews()
        SignIn("Secret#1")
        Dim vm As New CalvitroFormsVm()
        ' A session the service does not know is refused. The refresh returns the error message
        ' and the VM then reports the session as expired.
        Assert.StartsWith("Error:", WebApiCall.RefreshToken(New WebApiCall.TokenRequestBody With {.SessionToken = "unknown"}, MdiHostVm.CalvitroApiUrl, ""))
        Assert.True(vm.SessionExpired)
        Dim before = WebApiCall.SessionToken
        ' A default body carries the current session. Renewing it returns an empty string and a
        ' new token.
        Assert.Equal(String.Empty, WebApiCall.RefreshToken(New WebApiCall.TokenRequestBody(), MdiHostVm.CalvitroApiUrl, ""))
        Assert.False(vm.SessionExpired)
        Assert.NotEqual(before, WebApiCall.SessionToken)
    End Sub

    <Fact>
    Public Sub EfileMyForms_PartnerUnreachable_EndsInErrorAndMarksNothing()
        Using db As New ProgramDatabase()
            Dim payer = SeedTwoForms(db).ToString()
            ' Nothing listens on loopback port 1, so the connection fails before any answer
            ' arrives.
            Dim vm As New CalvitroFormsVm With {.BaseUrl = "http://127.0.0.1:1/", .SelectedItem = "1099-NEC"}
            vm.ResetDataTable("1099-NEC")
            vm.GetTaxDataByFiler("1099-NEC", payer, 0)
            vm.PrepareTaxData("1099-NEC")

            ' The failed send ends in "Error", the status reads "False", and both recipients stay
            ' pending.
            Assert.Equal("Error", vm.Update())
            Assert.Equal("False", vm.CalvitroStatus)
            Assert.Equal(2, CType(vm.GetEmployeeByFormType("1099-NEC", 0, payer, "TIN"), DataTable).Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Season_EndedOrOpen_DecidesEfile()
        ' The season end is shared, so it is saved here and restored in Finally for the other
        ' tests.
        Dim saved = MdiHostVm.CalvitroSeasonEnd
        Try
            Dim host As New MdiHostVm()
            MdiHostVm.CalvitroSeasonEnd = Date.Today.AddDays(-1)
            Assert.True(host.IsCalvitroSeasonEnding())
            Assert.StartsWith("The e-file season ended on", host.CalvitroSeasonMessage)
            ' When the season ends today, e-file still counts as open, so the end date itself is
            ' included.
            MdiHostVm.CalvitroSeasonEnd = Date.Today
            Assert.False(host.IsCalvitroSeasonEnding())
            Assert.StartsWith("E-file is open through", host.CalvitroSeasonMessage)
        Finally
            MdiHostVm.CalvitroSeasonEnd = saved
        End Try
    End Sub

End Class
