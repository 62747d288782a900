Partial Class rpt_PayerList
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

    'Report overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    Private DataSetReports2 As LanraNix.TaxSoftware.View.DataSetReports
    Private DataSetReports1 As LanraNix.TaxSoftware.View.DataSetReports
    Private VwExcelErrorsTableAdapter As LanraNix.TaxSoftware.View.DataSetReportsTableAdapters.vwExcelErrorsTableAdapter
    Private DataSetReports3 As LanraNix.TaxSoftware.View.DataSetReports
    Private VwFilersTableAdapter As LanraNix.TaxSoftware.View.DataSetReportsTableAdapters.vwFilersTableAdapter
End Class
