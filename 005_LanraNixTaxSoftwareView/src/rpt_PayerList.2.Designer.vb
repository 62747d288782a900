Partial Public Class rpt_PayerList
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Private WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Private WithEvents DetailBand1 As DevExpress.XtraReports.UI.DetailBand
    Private WithEvents PageHeaderBand1 As DevExpress.XtraReports.UI.PageHeaderBand
    Private WithEvents TxtTitle As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents txtDate As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line2 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents PageFooterBand1 As DevExpress.XtraReports.UI.PageFooterBand
    Private WithEvents DataSetReports As DevExpress.DataAccess.Sql.SqlDataSource
    Private WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Private WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Private WithEvents Details_table As DevExpress.XtraReports.UI.XRTable
    Private WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents Rectangle1 As DevExpress.XtraReports.UI.XRPanel
    Private WithEvents Textbox3 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox6 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents TaxId As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents location As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox8 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents name1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Type As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox4 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents name2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Kind As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents address1 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox5 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox7 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents contactname As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents city As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Phone As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents CompContactEmail As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line3 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Private WithEvents Textbox12 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents XrShape1 As DevExpress.XtraReports.UI.XRShape
End Class
