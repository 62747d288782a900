' MdiHostVm, e-file part: the partner site and API address, availability, season, account file, export table.
Imports System
Imports System.Configuration
Imports System.Data
Imports System.Data.SQLite
Imports System.IO
Imports System.Net
Imports LanraNix.Utilities

Namespace ViewModel
    Partial Public Class MdiHostVm
        ''' <summary>The partner API's address: the program's appSettings value CalvitroApiUrl (a run or test may set it).</summary>
        Public Shared Property CalvitroApiUrl As String = ConfigurationManager.AppSettings("CalvitroApiUrl")

        ''' <summary>Last day of the e-file season of this tax year's software.</summary>
        Public Shared Property CalvitroSeasonEnd As Date = #10/31/2025#

        Private Const QaSiteName As String = "qa.partner.example"

        ''' <summary>
        ''' BaseUrl_QaDev, BaseUrlProd and BaseUrlQaProd all return CalvitroApiUrl, so the one
        ''' appSettings value (or a value set at run time) drives all three.
        ''' </summary>
        Public ReadOnly Property BaseUrl_QaDev As String
            Get
                Return CalvitroApiUrl
            End Get
        End Property

        Public ReadOnly Property BaseUrlProd As String
            Get
                Return CalvitroApiUrl
            End Get
        End Property

        Public ReadOnly Property BaseUrlQaProd As String
            Get
                Return CalvitroApiUrl
            End Get
        End Property

        Public ReadOnly Property DevQaSite As String
            Get
                Return "https://" & QaSiteName
            End Get
        End Property

        ''' <summary>The test site of a TEST product key, "" for any other key (its Preparer partner site is used then).</summary>
        Public Function GetCalviTro1Site(productKey As String) As String
            Dim rows = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "SELECT PartnerSite FROM SoftwareProductKey WHERE CodeNumber = @key AND CodeNumber LIKE '% TEST';",
                                                    {New SQLiteParameter("@key", productKey)}).Tables(0).Rows
            ' An empty result means "not a test key"; LogInVm.CanUpdateEmail relies on exactly
            ' this empty-string test.
            Return If(rows.Count = 0, String.Empty, "https://" & rows(0)("PartnerSite").ToString())
        End Function

        Public Sub UpdatePartnerSite()
            ' Only runs QueryBuilder.UpdateCalvitro4Biz on the data database; the statement's
            ' effect lives in that query.
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, QueryBuilder.UpdateCalvitro4Biz, Nothing)
        End Sub

        ''' <summary>
        ''' Each call queries the database again, and Rows(0) throws IndexOutOfRangeException when
        ''' the Preparer query returns no rows, so every member built on it needs at least one
        ''' preparer.
        ''' </summary>
        Private Function PreparerRow() As DataRow
            Return DbUtils.ExecuteSqLiteDataset(Base.DataConnString, QueryBuilder.GetPreparer).Tables(0).Rows(0)
        End Function

        Public ReadOnly Property CalvitroAvailable As Object
            Get
                Return "E-file is not available for this software. Please register your product key to e-file."
            End Get
        End Property

        Public ReadOnly Property CalvitroAcaAvailable As Object
            Get
                Return "E-file of ACA forms is not available for this software. Please register your ACA product key to e-file."
            End Get
        End Property

        Public ReadOnly Property CalvitroPrice As Object
            Get
                Return "$3.25"
            End Get
        End Property

        Public ReadOnly Property CalvitroAcaPrice As Object
            Get
                Return "$4.50"
            End Get
        End Property

        Public ReadOnly Property CalvitroHelpTopic As Object
            Get
                Return "E-file.htm"
            End Get
        End Property

        Public ReadOnly Property CorrectionOnCalvitro As Object
            Get
                ' The link is built from PreparerRow's PartnerSite column plus "/corrections",
                ' read fresh on each get.
                Return "https://" & PreparerRow()("PartnerSite").ToString() & "/corrections"
            End Get
        End Property

        Public Function IsCalvitroSeasonEnding() As Boolean
            ' The comparison is strict, so the function is False on the season-end day itself and
            ' True from the next day on.
            Return Date.Today > CalvitroSeasonEnd
        End Function

        Public ReadOnly Property CalvitroSeasonMessage As String
            Get
                If IsCalvitroSeasonEnding() Then
                    ' The format "MMMM d, yyyy" gives the full month name, the day without a
                    ' leading zero and a four-digit year, in the current culture.
                    Return $"The e-file season ended on {CalvitroSeasonEnd:MMMM d, yyyy}. Forms can no longer be e-filed with this software."
                End If
                Return $"E-file is open through {CalvitroSeasonEnd:MMMM d, yyyy}."
            End Get
        End Property

        Public Sub CalvitroSeasonDuration()
            ' Shows a modal information box, so the caller waits until the user closes it.
            MsgBox(CalvitroSeasonMessage, MsgBoxStyle.Information, "E-file")
        End Sub

        Public ReadOnly Property InternetConnection As Object
            Get
                Return "Unable to connect to the Internet." & vbCrLf & "Please check your Internet connection and try again."
            End Get
        End Property

        Public ReadOnly Property CalvitroInfoPath As String
            Get
                ' The path is under the current user's roaming ApplicationData folder, in a fixed
                ' subfolder, and is rebuilt on every get.
                Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "LanraNix", "CalvitroInfo.txt")
            End Get
        End Property

        ''' <summary>Writes the account file (email and partner site of the preparer) when it is missing.</summary>
        Public Sub CheckCalvitroInfoExist()
            ' An existing file is never rewritten, so later changes to the preparer's e-mail or
            ' site do not reach it until the file is deleted.
            If File.Exists(CalvitroInfoPath) Then Return
            Dim row = PreparerRow()
            ' Nothing is written unless the first preparer row's IsUsed reads "True".
            If row("IsUsed").ToString() <> "True" Then Return
            ' CreateDirectory does nothing if the folder already exists, and it is needed the
            ' first time because WriteAllText does not create folders.
            Directory.CreateDirectory(Path.GetDirectoryName(CalvitroInfoPath))
            File.WriteAllText(CalvitroInfoPath, $"E-file account: {row("PreparerEmail")}{vbCrLf}E-file site: {row("PartnerWebsite")}")
        End Sub

        Public ReadOnly Property RetrieveCalvitroAccount As Object
            Get
                ' File.ReadAllText throws when the file is absent, and CheckCalvitroInfoExist
                ' creates it only for a used preparer.
                Return File.ReadAllText(CalvitroInfoPath)
            End Get
        End Property

        Public Sub UpdatePreparerEmail(email As String)
            ' There is no WHERE clause, so every Preparer row gets the new address.
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "UPDATE Preparer SET PreparerEmail = @email;", {New SQLiteParameter("@email", email)})
        End Sub

        Public Function CheckCalvitroPopUp() As Boolean
            ' DBNull reads as "", so a missing flag or "False" both mean the pop-up should show
            ' (True).
            Return PreparerRow()("IsCalvitroPopUp").ToString() <> "True"
        End Function

        Public ReadOnly Property LoginToExport As String
            Get
                Return "In order to export your payers and recipients you must log in to your e-file account."
            End Get
        End Property

        Public Sub CreateExportPayerTable()
            ' The two QueryBuilder statements run in this order as separate non-query calls, not
            ' in one transaction.
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, QueryBuilder.CreateExportPayer, Nothing)
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, QueryBuilder.ResetBusinessEntityExport, Nothing)
        End Sub
    End Class
End Namespace
