Imports System.Data.SQLite
Imports System.IO

' Base.DataConnString is one shared value, so the tests of this assembly run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A temp copy of the shipped database, which Base.DataConnString points at. By default the copy has been through the
''' program's first start (stamp and upgrade, as FrmMain_Load and the DbUpdate dialog run them), done once per test run.
''' </summary>
Public NotInheritable Class ProgramDatabase
    Implements IDisposable

    Public Shared ReadOnly ShippedPath As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "TaxSoftware_2023.db")
    Public Shared ReadOnly CurrentVersion As String = "v" & GetType(LanraNix.TaxSoftware.View.DbUpdate).Assembly.GetName().Version.ToString()
    Private Shared ReadOnly FirstStarted As New Lazy(Of String)(AddressOf MakeFirstStarted)

    Public ReadOnly Path As String = IO.Path.Combine(IO.Path.GetTempPath(), "lanranix_view_" & Guid.NewGuid().ToString("N") & ".db")

    Public Sub New(Optional firstStart As Boolean = True)
        File.Copy(If(firstStart, FirstStarted.Value, ShippedPath), Path)
        Base.DataConnString = "data source=" & Path
    End Sub

    ''' <summary>What FrmMain_Load runs on the database before the registration gate.</summary>
    Public Shared Sub RunFirstStart()
        Dim host As New MdiHostVm()
        If Not host.IsExistedVersion Then host.CreateTitleVersionInSetting()
        If host.IsDifferentVersion(CurrentVersion) Then
            Dim message = New DbUpdateVm().UpdateTask
        End If
    End Sub

    Private Shared Function MakeFirstStarted() As String
        Dim template = IO.Path.Combine(IO.Path.GetTempPath(), "lanranix_view_first_" & Guid.NewGuid().ToString("N") & ".db")
        File.Copy(ShippedPath, template)
        Base.DataConnString = "data source=" & template
        RunFirstStart()
        SQLiteConnection.ClearAllPools()
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() File.Delete(template)
        Return template
    End Function

    Public Sub Execute(sql As String, ParamArray parameters As SQLiteParameter())
        DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, sql, parameters)
    End Sub

    Public Function Query(sql As String, ParamArray parameters As SQLiteParameter()) As DataTable
        Return DbUtils.ExecuteSqLiteDataset(Base.DataConnString, sql, parameters).Tables(0)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        SQLiteConnection.ClearAllPools()
        GC.Collect()
        GC.WaitForPendingFinalizers()
        File.Delete(Path)
    End Sub

End Class
