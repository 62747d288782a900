Partial Class rpt_info1095c1
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private WithEvents Is23June13 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23July13 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Aug13 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Sep13 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Oct13 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Nov13 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Dec13 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line53 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents Textbox69 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents L23_FirstName14 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents L23_TIN14 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents L23_Dob14 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23AllMonths14 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Jan14 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Feb14 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Mar14 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23April14 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23May14 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23June14 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23July14 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Aug14 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Sep14 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Oct14 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Nov14 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Dec14 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line54 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents Textbox155 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Textbox18 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line3 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents SqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
End Class
