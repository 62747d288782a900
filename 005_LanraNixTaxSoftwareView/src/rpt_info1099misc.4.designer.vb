Partial Class rpt_info1099misc
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private WithEvents txtDate As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents TxtTitle As DevExpress.XtraReports.UI.XRLabel
End Class
