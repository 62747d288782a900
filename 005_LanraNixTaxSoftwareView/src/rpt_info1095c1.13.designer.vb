Partial Class rpt_info1095c1
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private WithEvents CoverageOct As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents CoverageNov As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents CoverageDec As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Line32 As DevExpress.XtraReports.UI.XRShape

    Private WithEvents Textbox19 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents ContributionAllMonths As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents ContributionJan As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents ContributionFeb As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents ContributionMar As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents ContributionApril As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents ContributionMay As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents ContributionJune As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents ContributionJuly As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents ContributionAug As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents ContributionSep As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents ContributionOct As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents ContributionNov As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents ContributionDec As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Line45 As DevExpress.XtraReports.UI.XRShape

    Private WithEvents Section4980hAllMonths As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Section4980hJan As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Section4980hFeb As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Section4980hMar As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Section4980hApril As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Section4980hMay As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Section4980hJune As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Section4980hJuly As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Section4980hAug As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Section4980hSep As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Section4980hOct As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Section4980hNov As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Section4980hDec As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Textbox46 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Line47 As DevExpress.XtraReports.UI.XRShape

    Private WithEvents Section4980hAllMonths2 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Section4980hJan2 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Section4980hFeb2 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Section4980hMar2 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Section4980hApril2 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Section4980hMay2 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Section4980hJune2 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Section4980hJuly2 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Section4980hAug2 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Section4980hSep2 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Section4980hOct2 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Section4980hNov2 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Section4980hDec2 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Textbox28 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Line30 As DevExpress.XtraReports.UI.XRShape

    Private WithEvents Textbox39 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Textbox157 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Textbox60 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Textbox26 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Textbox24 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Textbox23 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Textbox20 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Line8 As DevExpress.XtraReports.UI.XRShape

    Private WithEvents Line9 As DevExpress.XtraReports.UI.XRShape

    Private WithEvents Line10 As DevExpress.XtraReports.UI.XRShape

    Private WithEvents Line11 As DevExpress.XtraReports.UI.XRShape

    Private WithEvents Textbox25 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Line12 As DevExpress.XtraReports.UI.XRShape

    Private WithEvents Line13 As DevExpress.XtraReports.UI.XRShape

    Private WithEvents Line14 As DevExpress.XtraReports.UI.XRShape

    Private WithEvents Line15 As DevExpress.XtraReports.UI.XRShape

    Private WithEvents Line16 As DevExpress.XtraReports.UI.XRShape

    Private WithEvents Line17 As DevExpress.XtraReports.UI.XRShape

    Private WithEvents Line18 As DevExpress.XtraReports.UI.XRShape

    Private WithEvents Line19 As DevExpress.XtraReports.UI.XRShape

    Private WithEvents Line20 As DevExpress.XtraReports.UI.XRShape

    Private WithEvents Line21 As DevExpress.XtraReports.UI.XRShape

    Private WithEvents Line22 As DevExpress.XtraReports.UI.XRShape

    Private WithEvents Textbox36 As DevExpress.XtraReports.UI.XRLabel

    Private WithEvents Textbox35 As DevExpress.XtraReports.UI.XRLabel
End Class
