' DbUpdateVm: brings the database up to this version with QueryBuilder's scripts: seeds and table upgrades first, then the views.
Imports System
Imports System.Collections.Generic
Imports System.Data.SQLite
Imports System.Text.RegularExpressions
Imports LanraNix.Utilities

Namespace ViewModel
    Public Class DbUpdateVm
        Public Event ValueChanged(sender As Object, e As ValueEventArgs)

        ''' <summary>Runs every step in order, raising ValueChanged with the percentage done; returns what was run.</summary>
        Public ReadOnly Property UpdateTask As String
            Get
                Dim all = Steps()
                For i = 0 To all.Count - 1
                    all(i)()
                    RaiseEvent ValueChanged(Me, New ValueEventArgs With {.Value = (i + 1) * 100 \ all.Count})
                Next
                Return $"{all.Count} update steps run."
            End Get
        End Property

        Private Shared Sub Run(sql As String)
            DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, sql, Nothing)
        End Sub

        ''' <summary>Runs sql only when check fails (the column or table it adds is not there yet).</summary>
        Private Shared Sub RunIfFails(check As String, sql As String)
            Try
                DbUtils.ExecuteSqLiteDataset(Base.DataConnString, check)
            Catch ex As SQLiteException
                Run(sql)
            End Try
        End Sub

        Private Shared Function IsEmpty(sql As String) As Boolean
            Return DbUtils.ExecuteSqLiteDataset(Base.DataConnString, sql).Tables(0).Rows.Count = 0
        End Function

        ''' <summary>The view scripts drop their view without IF EXISTS, so a stand-in view is made first where it is missing.</summary>
        Private Shared Sub RunView(sql As String)
            For Each dropped As Match In Regex.Matches(sql, "DROP VIEW\s+(?!IF\b)(\w+)", RegexOptions.IgnoreCase)
                Run($"CREATE VIEW IF NOT EXISTS {dropped.Groups(1).Value} AS SELECT 1;")
            Next
            Run(sql)
        End Sub

        Private Shared Function Steps() As List(Of Action)
            Dim list As New List(Of Action) From {
                Sub() RunIfFails("SELECT IsAvailableQA FROM SoftwareProductKey;", QueryBuilder.AddQaColumn()),
                Sub() Run(QueryBuilder.InsertNewProductKeys()),
                Sub() Run(QueryBuilder.UpdateAcaTestSites() & QueryBuilder.UpdateLaserLinkTestSites() & QueryBuilder.UpdateTrTestSites()),
                Sub() If IsEmpty("SELECT Id FROM Preparer;") Then Run(QueryBuilder.CreatePeparerRecord(BaseVm.SoftwareTitle())),
                Sub() RunIfFails(QueryBuilder.IsExistedOptionToCalvitro(), QueryBuilder.CreateOptionToCalvitroPreparer()),
                Sub() Run(QueryBuilder.UpdateCalvitro4Biz()),
                Sub() RunIfFails(QueryBuilder.CheckDeadlineTable(), QueryBuilder.CreateFilingDeadlineTable()),
                Sub() Run(QueryBuilder.FillUpDeadLines()),
                Sub() RunIfFails(QueryBuilder.ChecktopDomainTable(), QueryBuilder.CreateTopDomainListTable() & QueryBuilder.CreateTopDomainList()),
                Sub() Run(QueryBuilder.UpdateCountryList() & QueryBuilder.UpdateFedIdList()),
                Sub() RunIfFails(QueryBuilder.CheckStateIdStatus(), QueryBuilder.CreateNewStateIdTable()),
                Sub() Run(QueryBuilder.UpdateTaxTableWithStateId()),
                Sub() RunIfFails(QueryBuilder.Check1098Table(), QueryBuilder.CreateTable1098()),
                Sub() RunIfFails(QueryBuilder.Check1099Btable(), QueryBuilder.ModifyTable1099B()),
                Sub() RunIfFails(QueryBuilder.Check1099Gtable(), QueryBuilder.CreateTable1099G()),
                Sub() Run(QueryBuilder.ModifyTable1099Int()),
                Sub() RunIfFails(QueryBuilder.Check1099PatrTable(), QueryBuilder.ModifiedTable1099Patr()),
                Sub() Run(QueryBuilder.DeleteDupTransaction1099Patr()),
                Sub() Run(QueryBuilder.CreateTable1099R()),
                Sub() RunIfFails(QueryBuilder.Check1094Ctable(), QueryBuilder.CreateTable1094C()),
                Sub() RunIfFails(QueryBuilder.Check1095Ctable(), QueryBuilder.CreateTable1095C()),
                Sub() Run(QueryBuilder.CreateTableW3() & QueryBuilder.CreateTempW3() & QueryBuilder.CreateTempCalvitroList()),
                Sub() Run(QueryBuilder.DeleteExportPayer() & QueryBuilder.CreateExportPayer() & QueryBuilder.ResetBusinessEntityExport()),
                Sub() If IsEmpty("SELECT Id FROM FormAlignment;") Then Run(QueryBuilder.CreateAlignmentList()),
                Sub() If IsEmpty("SELECT Id FROM FormAlignment WHERE Id = 34;") Then Run(QueryBuilder.Create1099NecAlignment()),
                Sub() Run(QueryBuilder.RemoveDelawareDirectStateFiling())}
            For Each script In {QueryBuilder.CreateViewFilers(), QueryBuilder.CreateView1098(), QueryBuilder.ModifyView1098Totals(),
                    QueryBuilder.ModifyView1098ETotals(), QueryBuilder.CreateView1098T(), QueryBuilder.ModifyView1098TTotals(),
                    QueryBuilder.ModifyView1099ATotals(), QueryBuilder.CreateView1099B(), QueryBuilder.ModifyView1099BTotals(),
                    QueryBuilder.CreateView1099C(), QueryBuilder.ModifyView1099CTotals(), QueryBuilder.CreateView1099Div(),
                    QueryBuilder.ModifyView1099DivTotals(), QueryBuilder.CreateView1099G(), QueryBuilder.ModifyView1099GTotals(),
                    QueryBuilder.CreateView1099Int(), QueryBuilder.ModifyView1099IntTotals(), QueryBuilder.CreateView1099Misc(),
                    QueryBuilder.ModifyView1099MiscTotals(), QueryBuilder.CreateView1099Nec(), QueryBuilder.ModifyView1099NecTotals(),
                    QueryBuilder.CreateView1099Patr(), QueryBuilder.ModifyView1099PatrTotals(), QueryBuilder.CreateView1099R(),
                    QueryBuilder.ModifyView1099RTotals(), QueryBuilder.CreateView1099S(), QueryBuilder.ModifyView1099STotals(),
                    QueryBuilder.ModifyView5498Totals(), QueryBuilder.ModifyView5498EsaTotals(), QueryBuilder.CreateViewW2G(),
                    QueryBuilder.ModifyViewW2GTotals(), QueryBuilder.CreateViewW2(), QueryBuilder.CreateViewW2C(), QueryBuilder.CreateView1094B(),
                    QueryBuilder.CreateView1095B(), QueryBuilder.CreateView1094C(), QueryBuilder.CreateView1095C(),
                    QueryBuilder.CreateViewExcelErrors()}
                Dim sql = script
                list.Add(Sub() RunView(sql))
            Next
            Return list
        End Function

        Public Class ValueEventArgs
            Inherits EventArgs

            Public Property Value As Integer
        End Class
    End Class
End Namespace
