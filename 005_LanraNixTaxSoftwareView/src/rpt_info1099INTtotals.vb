' Declares an empty class and imports the DevExpress XtraReports UI namespace.
Imports DevExpress.XtraReports.UI
Public Class rpt_info1099INTtotals


End Class
