' ViewReport, which cmdPreview_Click calls and the first commit lacks: the loaded rows go into reportData, GetReport
' names the report class (found by name, any case), decrypts and sorts them, and the report is previewed over Table1.
Imports System.Runtime.CompilerServices

<Assembly: InternalsVisibleTo("LanraNixTaxSoftwareView.Tests")>

Partial Class Reports

    Private Sub ViewReport()
        For Each table As DataTable In _viewer.ReportData.Tables
            reportData.Tables.Add(table.Copy())
        Next
        GetReport(_viewer.StrReport, _viewer.StrTaxForm, sortOrder:=OrderField)
        clientReport = CType(Activator.CreateInstance(GetType(Reports).Assembly.GetTypes().First(Function(t) t.Name.Equals(Cr1, StringComparison.OrdinalIgnoreCase))), DevExpress.XtraReports.UI.XtraReport)
        clientReport.DataSource = reportData
        clientReport.DataMember = "Table1"
        clientReport.ShowPreviewDialog()
    End Sub

End Class
