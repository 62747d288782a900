' Declares an empty public class, with DevExpress reporting and utility namespaces imported.
Imports DevExpress.XtraReports.UI
Imports DevExpress.Utils
Public Class rpt_info99Gtotals
End Class
