' Declares a DevExpress XtraReport subclass whose constructor initializes its report components.
Imports DevExpress.XtraReports.UI
Partial Public Class rpt_PayeeList
    Inherits XtraReport
    Public Sub New()
        InitializeComponent()

    End Sub
End Class
