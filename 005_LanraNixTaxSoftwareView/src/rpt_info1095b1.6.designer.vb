Partial Class rpt_info1095b1
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private WithEvents L23_FirstName11 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents L23_TIN11 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents L23_Dob11 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23AllMonths11 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Jan11 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Feb11 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Mar11 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23April11 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23May11 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23June11 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23July11 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Aug11 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Sep11 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Oct11 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Nov11 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Dec11 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line34 As DevExpress.XtraReports.UI.XRShape
    Private WithEvents Textbox51 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents L23_FirstName12 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents L23_TIN12 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents L23_Dob12 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23AllMonths12 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Jan12 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Feb12 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Mar12 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23April12 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23May12 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23June12 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23July12 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Aug12 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Sep12 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Oct12 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Nov12 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Is23Dec12 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents Line35 As DevExpress.XtraReports.UI.XRShape
End Class
