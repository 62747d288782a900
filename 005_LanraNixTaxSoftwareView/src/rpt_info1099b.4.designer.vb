Imports DevExpress.XtraReports.UI
Partial Public Class rpt_info1099b
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private WithEvents Textbox32 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents CurrentOpen As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox33 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents TotalProfitLoss As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox34 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox174 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox46 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents PARACHUTE2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox35 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox178 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox36 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents STATEINC1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox179 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox47 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents STATEINC2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox49 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line3 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Private WithEvents TxtTitle As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtDate As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line2 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Private WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
End Class
