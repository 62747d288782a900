Partial Class rpt_info99r
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private WithEvents Textbox22 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents ACCT_NO As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents R_SSN As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Proceeds As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox21 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox16 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox14 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents ClosingDate As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox20 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents TxtTitle As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtDate As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line2 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Private WithEvents IsStateFiling1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents IsStateFiling2 As DevExpress.XtraReports.UI.XRLabel

End Class
