Partial Class rpt_info5498
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private WithEvents Textbox155 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Textbox19 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Textbox10 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Line3 As DevExpress.XtraReports.UI.XRShape

End Class
