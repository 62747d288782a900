Partial Class rpt_infow2
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private WithEvents LOCTX_LN2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox40 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Other1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents OtherLine1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents LOCTX_LN1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox41 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Other2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents OtherLine2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox42 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Other3 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents OtherLine3 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox44 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents LOCTX_LN3 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents LOCTX_LN4 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents PERSID As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents ID_CLIENT As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line3 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents Line2 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents txtDate As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents TxtTitle As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line1 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
End Class
