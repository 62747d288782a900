' MdiHostVm: start-up, edition, settings and exit members (the Setting, Preparer and SoftwareProductKey tables).
Imports System
Imports System.Configuration
Imports System.Data
Imports System.Data.SQLite
Imports System.IO
Imports System.Linq
Imports System.Net
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities
Imports Microsoft.Win32

Namespace ViewModel
    Partial Public Class MdiHostVm
        ''' <summary>
        ''' In Windows Forms menu text "&amp;&amp;" shows as one "&amp;", because a single "&amp;"
        ''' marks the access key.
        ''' </summary>
        Public ReadOnly Property AcaMenuDataText As String = "Companies && Employees"
        Public ReadOnly Property FormAvailable As Object = "This form is not available in your edition of the software."
        Public ReadOnly Property PrintAvailable As Object = "Printing is available once the software is registered with a valid product key."
        Public ReadOnly Property ImportAvailable As Object = "Importing is available once the software is registered with a valid product key."
        Public ReadOnly Property NoInternetButton As String = "Continue"
        ''' <summary>
        ''' These messages and the link are fixed per instance and read no database state.
        ''' </summary>
        Public ReadOnly Property RegisterSite As Object = "https://www.vendor.example/register"

        Public Function GetDetails(qry As String) As DataTable
            ' Only the first table of the dataset is returned; the query is not parameterized, so
            ' callers build only trusted SQL into qry.
            Return DbUtils.ExecuteSqLiteDataset(Base.DataConnString, qry).Tables(0)
        End Function

        Public Function GetApplicationSettings() As String
            Return BaseVm.SoftwareTitle()
        End Function

        ''' <summary>The edition: Setting.SoftwareId holds its ApplicationPermissionEnum value.</summary>
        Public ReadOnly Property SoftwareVersion As ApplicationPermissionEnum
            Get
                Dim id = BaseVm.SettingValue("SoftwareId")
                ' An empty setting means None; any other value must be numeric, or CInt throws.
                ' For example, "2" maps to enum value 2.
                Return If(id.Equals(""), ApplicationPermissionEnum.None, CType(CInt(id), ApplicationPermissionEnum))
            End Get
        End Property

        Public ReadOnly Property IsExistedVersion As Boolean
            Get
                Try
                    ' The query result is discarded, and only whether it raises an SQLiteException
                    ' matters; any other exception still propagates.
                    GetDetails(QueryBuilder.IsExistedVersion())
                    Return True
                Catch ex As SQLiteException
                    Return False
                End Try
            End Get
        End Property

        Public Sub CreateTitleVersionInSetting()
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, QueryBuilder.CreateTitleVersionInSetting(), Nothing)
        End Sub

        Public Function IsDifferentVersion(currentVersion As String) As Boolean
            ' The comparison is exact and case-sensitive, so "1.0" and "1.00" count as different
            ' versions.
            Return Not BaseVm.SettingValue("TitleVersion").Equals(currentVersion)
        End Function

        Public Sub UpdateTitleVersion(currentVersion As String)
            ' There is no WHERE clause, so every Setting row is updated.
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "UPDATE Setting SET TitleVersion = @version;", {New SQLiteParameter("@version", currentVersion)})
        End Sub

        ''' <summary>"None" when the database file is missing, "True" when a valid product key is stored and the
        ''' software is registered, else "False".</summary>
        Public Function CheckRegistration() As String
            ' The file check comes before any query, so a missing database gives "None" rather
            ' than a query against an absent file.
            If Not File.Exists(New SQLiteConnectionStringBuilder(Base.DataConnString).DataSource) Then Return "None"
            ' Only the first preparer by Id counts; no row or a NULL IsRegistered counts as not
            ' registered.
            Dim registered = GetDetails("SELECT IsRegistered FROM Preparer ORDER BY Id LIMIT 1;").Rows.Cast(Of DataRow).Any(Function(r) Not IsDBNull(r(0)) AndAlso CBool(r(0)))
            ' A stored valid key without the registered flag still gives "False".
            Return If(HasValidKey() AndAlso registered, "True", "False")
        End Function

        ''' <summary>True when Preparer holds a key that SoftwareProductKey lists for this edition.</summary>
        Friend Shared Function HasValidKey() As Boolean
            ' Any Preparer row whose ProductKey is listed under this edition's licence code is
            ' enough; the licence is bound as a parameter.
            Return DbUtils.ExecuteSqLiteDataset(Base.DataConnString,
                "SELECT 1 FROM Preparer JOIN SoftwareProductKey ON SoftwareProductKey.CodeNumber = Preparer.ProductKey
                 WHERE SoftwareProductKey.SoftwareTitle = @licence;", {New SQLiteParameter("@licence", Licence())}).Tables(0).Rows.Count > 0
        End Function

        ''' <summary>The licence code of the edition's title, as FrmRegistration derives it.</summary>
        Friend Shared Function Licence() As String
            Dim title = BaseVm.SoftwareTitle()
            ' The order of the checks decides mixed titles: a title containing both "ACA" and
            ' "LaserLink" gives "ACA". Contains is case-sensitive, and a title with none of the
            ' three gives "".
            Return If(title.Contains("ACA"), "ACA", If(title.Contains("TaxRight"), "TR", If(title.Contains("LaserLink"), "LSL", "")))
        End Function

        Private Function ForEditions(ParamArray editions As ApplicationPermissionEnum()) As Boolean
            ' SoftwareVersion reads the setting again on every call, so each Avail property costs
            ' one query.
            Return editions.Contains(SoftwareVersion)
        End Function

        ''' <summary>
        ''' LaserLink appears in every Avail property, PR in most, and Aca only in the 9594 ones;
        ''' None (an empty SoftwareId) and any unlisted edition make every form unavailable.
        ''' </summary>
        Public ReadOnly Property Avail1098 As Boolean
            Get
                Return ForEditions(ApplicationPermissionEnum.LaserLink, ApplicationPermissionEnum.PR)
            End Get
        End Property

        Public ReadOnly Property Avail1098E As Boolean
            Get
                Return ForEditions(ApplicationPermissionEnum.LaserLink)
            End Get
        End Property

        Public ReadOnly Property Avail1098T As Boolean
            Get
                Return ForEditions(ApplicationPermissionEnum.LaserLink, ApplicationPermissionEnum.PR)
            End Get
        End Property

        Public ReadOnly Property Avail1099A As Boolean
            Get
                Return ForEditions(ApplicationPermissionEnum.LaserLink)
            End Get
        End Property

        Public ReadOnly Property Avail1099B As Boolean
            Get
                Return ForEditions(ApplicationPermissionEnum.LaserLink, ApplicationPermissionEnum.PR)
            End Get
        End Property

        Public ReadOnly Property Avail1099C As Boolean
            Get
                Return ForEditions(ApplicationPermissionEnum.LaserLink, ApplicationPermissionEnum.PR)
            End Get
        End Property

        Public ReadOnly Property Avail1099Div As Boolean
            Get
                Return ForEditions(ApplicationPermissionEnum.LaserLink, ApplicationPermissionEnum.PR)
            End Get
        End Property

        Public ReadOnly Property Avail1099G As Boolean
            Get
                Return ForEditions(ApplicationPermissionEnum.LaserLink)
            End Get
        End Property

        Public ReadOnly Property Avail1099Int As Boolean
            Get
                Return ForEditions(ApplicationPermissionEnum.LaserLink, ApplicationPermissionEnum.PR)
            End Get
        End Property

        Public ReadOnly Property Avail1099Misc As Boolean
            Get
                Return ForEditions(ApplicationPermissionEnum.LaserLink, ApplicationPermissionEnum.PR)
            End Get
        End Property

        Public ReadOnly Property Avail1099Nec As Boolean
            Get
                Return ForEditions(ApplicationPermissionEnum.LaserLink, ApplicationPermissionEnum.PR)
            End Get
        End Property

        Public ReadOnly Property Avail1099Patr As Boolean
            Get
                Return ForEditions(ApplicationPermissionEnum.LaserLink)
            End Get
        End Property

        Public ReadOnly Property Avail1099R As Boolean
            Get
                Return ForEditions(ApplicationPermissionEnum.LaserLink, ApplicationPermissionEnum.PR)
            End Get
        End Property

        Public ReadOnly Property Avail1099S As Boolean
            Get
                Return ForEditions(ApplicationPermissionEnum.LaserLink, ApplicationPermissionEnum.PR)
            End Get
        End Property

        Public ReadOnly Property Avail5498 As Boolean
            Get
                Return ForEditions(ApplicationPermissionEnum.LaserLink)
            End Get
        End Property

        Public ReadOnly Property Avail9594B As Boolean
            Get
                Return ForEditions(ApplicationPermissionEnum.LaserLink, ApplicationPermissionEnum.Aca)
            End Get
        End Property

        Public ReadOnly Property Avail9594C As Boolean
            Get
                Return ForEditions(ApplicationPermissionEnum.LaserLink, ApplicationPermissionEnum.Aca)
            End Get
        End Property

        Public ReadOnly Property AvailW2 As Boolean
            Get
                Return ForEditions(ApplicationPermissionEnum.LaserLink, ApplicationPermissionEnum.PR)
            End Get
        End Property

        Public ReadOnly Property AvailW2c As Boolean
            Get
                Return ForEditions(ApplicationPermissionEnum.LaserLink)
            End Get
        End Property

        Public ReadOnly Property AvailW2g As Boolean
            Get
                Return ForEditions(ApplicationPermissionEnum.LaserLink)
            End Get
        End Property

        Public ReadOnly Property IsPrintingAvailable As Boolean
            Get
                ' Printing and importing need only a valid key for this edition, not the
                ' IsRegistered flag that CheckRegistration also requires.
                Return HasValidKey()
            End Get
        End Property

        Public ReadOnly Property IsImportAvailable As Boolean
            Get
                Return HasValidKey()
            End Get
        End Property

        ''' <summary>E-file needs a valid key whose partner site Preparer holds.</summary>
        Public ReadOnly Property IsCalvitroAvailable As Boolean
            Get
                ' AndAlso skips the second query when there is no valid key; ifnull makes a NULL
                ' site count as empty, and any one Preparer row with a site is enough.
                Return HasValidKey() AndAlso GetDetails("SELECT 1 FROM Preparer WHERE ifnull(PartnerWebsite, '') <> '';").Rows.Count > 0
            End Get
        End Property

        Public ReadOnly Property IsAcaCalvitroAvailable As Boolean
            Get
                ' The ACA edition check runs first, so other editions never reach the key and site
                ' queries.
                Return SoftwareVersion = ApplicationPermissionEnum.Aca AndAlso IsCalvitroAvailable
            End Get
        End Property

        Public Function CheckInternetConnection() As Boolean
            ' A missing setting compares as an empty string in Visual Basic, so the result is
            ' False unless the value is exactly "True".
            Return ConfigurationManager.AppSettings("CheckInternetConnection") = "True"
        End Function

        ''' <summary>The tax-form menu's message for a form the edition lacks (formName is the box's title).</summary>
        Public Sub GoldeMasterMessage(formName As String)
            ' FormAvailable is the body text and formName the box title; the box is modal.
            MsgBox(FormAvailable, MsgBoxStyle.Information, formName)
        End Sub

        ''' <summary>Whether the web service (InternetCheckUrl) answers.</summary>
        Public ReadOnly Property IsWebServiceExist As Boolean
            Get
                Return IsInternetConnected()
            End Get
        End Property

        ''' <summary>Asks the address in the InternetCheckUrl setting; no answer (or no setting) means offline.</summary>
        Public Function IsInternetConnected() As Boolean
            Try
                Dim request = WebRequest.Create(ConfigurationManager.AppSettings("InternetCheckUrl"))
                ' The 3000 ms limit keeps start-up from hanging; a timeout raises a WebException
                ' with no response and so means offline.
                request.Timeout = 3000
                request.GetResponse().Close()
                Return True
            Catch ex As WebException When ex.Response IsNot Nothing
                Return True
            Catch ex As Exception
                ' Every other failure means offline, including name resolution errors and a
                ' missing setting (WebRequest.Create(Nothing) throws).
                Return False
            End Try
        End Function

        ''' <summary>002's update-source registry value: 1 = the QA update site.</summary>
        Public Function IsQAUpdateSite() As Boolean
            ' A missing value yields the MainURL default; a missing key makes Registry.GetValue
            ' return Nothing, which CInt turns into 0.
            Return CInt(Registry.GetValue("HKEY_CURRENT_USER\Software\Lorvirel\AutoUpdate\31", "AutoUpdateSource", UpdateCheckerURLSource.MainURL)) = UpdateCheckerURLSource.QaURL
        End Function

        ''' <summary>
        ''' Each product id is read from appSettings once, when the instance is built, and is
        ''' Nothing when the key is absent.
        ''' </summary>
        Public ReadOnly Property ProductIdLaserlink As Object = ConfigurationManager.AppSettings("ProductIdLaserlink")
        Public ReadOnly Property ProductIdTR As Object = ConfigurationManager.AppSettings("ProductIdTR")
        Public ReadOnly Property ProductIdAca As Object = ConfigurationManager.AppSettings("ProductIdAca")
        Public ReadOnly Property ProductIdQaLaserlink As Object = ConfigurationManager.AppSettings("ProductIdQaLaserlink")
        Public ReadOnly Property ProductIdQaTR As Object = ConfigurationManager.AppSettings("ProductIdQaTR")
        Public ReadOnly Property ProductIdQaAca As Object = ConfigurationManager.AppSettings("ProductIdQaAca")

        Private Shared Function DatabaseFile() As String
            Return New SQLiteConnectionStringBuilder(Base.DataConnString).DataSource
        End Function

        ''' <summary>Copies the database beside itself as TaxSoftware_2023_yyyyMMddHHmmss.bak before an update installs.</summary>
        Public Sub BackupDatabasePriorUpdate()
            Dim db = DatabaseFile()
            ' Clearing the connection pools closes pooled connections first, so the copy sees the
            ' file with no open handles from this process.
            SQLiteConnection.ClearAllPools()
            ' The copy is named <database name>_yyyyMMddHHmmss.bak in the database's folder.
            ' File.Copy does not overwrite, so a second backup within the same second throws
            ' IOException.
            File.Copy(db, Path.Combine(Path.GetDirectoryName(db), $"{Path.GetFileNameWithoutExtension(db)}_{Date.Now:yyyyMMddHHmmss}.bak"))
        End Sub

        Public Sub CompactDb()
            ' VACUUM rebuilds the database file and fails while another transaction is open on it.
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, "VACUUM;", Nothing)
        End Sub

        ''' <summary>Records where this year's data lives, for next year's rollover, under HKCU\Software\Lorvirel\TaxSoftware\&lt;tax year&gt;.</summary>
        Public Sub SaveDataPathLocation()
            ' Each tax year has its own registry key, and the value stored is the folder that
            ' holds the database, not the file itself.
            Registry.SetValue("HKEY_CURRENT_USER\Software\Lorvirel\TaxSoftware\" & BaseVm.SoftwareTaxYear, "DataPath", Path.GetDirectoryName(DatabaseFile()))
        End Sub

        ''' <summary>Empties the program's Temp folder and removes e-file spreadsheets from the user's temp folder.</summary>
        Public Sub CleanUpTempFolder()
            Dim temp As New DirectoryInfo(CStr(BaseVm.TempFolderPath))
            If temp.Exists Then
                ' Files are deleted first, then each subfolder recursively; a locked file throws
                ' and stops the cleanup.
                For Each file In temp.GetFiles()
                    file.Delete()
                Next
                For Each folder In temp.GetDirectories()
                    folder.Delete(True)
                Next
            End If
            ' CalvitroSpreadsheet is used as a search pattern on the top level of the user's temp
            ' folder only, and Directory.GetFiles throws if that folder does not exist.
            For Each file In Directory.GetFiles(BaseVm.UserTempPath, BaseVm.CalvitroSpreadsheet, SearchOption.TopDirectoryOnly)
                IO.File.Delete(file)
            Next
        End Sub
    End Class
End Namespace
