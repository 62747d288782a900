Partial Class rpt_info1095c1
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ShapeLine1 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Dim ShapeLine2 As DevExpress.XtraPrinting.Shape.ShapeLine = New DevExpress.XtraPrinting.Shape.ShapeLine()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.Rectangle6 = New DevExpress.XtraReports.UI.XRPanel()
        Me.Textbox16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PERSID = New DevExpress.XtraReports.UI.XRLabel()
        Me.ID_CLIENT = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line5 = New DevExpress.XtraReports.UI.XRShape()
        Me.Textbox38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.R_SSN = New DevExpress.XtraReports.UI.XRLabel()
        Me.EmployerEin = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox151 = New DevExpress.XtraReports.UI.XRLabel()
        Me.EmployerName = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox153 = New DevExpress.XtraReports.UI.XRLabel()
        Me.EmployerStreet = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox154 = New DevExpress.XtraReports.UI.XRLabel()
        Me.EmployerCity = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line6 = New DevExpress.XtraReports.UI.XRShape()
        Me.Textbox156 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox158 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox61 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line7 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line33 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line34 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line35 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line36 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line37 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line38 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line39 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line40 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line41 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line42 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line43 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line44 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line46 = New DevExpress.XtraReports.UI.XRShape()
        Me.Textbox14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox47 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox49 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox50 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox51 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox52 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox53 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox54 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox55 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox56 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox57 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox58 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox59 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line31 = New DevExpress.XtraReports.UI.XRShape()
        Me.CoverageAllMonths = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.CoverageJan = New DevExpress.XtraReports.UI.XRLabel()
        Me.CoverageFeb = New DevExpress.XtraReports.UI.XRLabel()
        Me.CoverageMar = New DevExpress.XtraReports.UI.XRLabel()
        Me.CoverageApril = New DevExpress.XtraReports.UI.XRLabel()
        Me.CoverageMay = New DevExpress.XtraReports.UI.XRLabel()
        Me.CoverageJune = New DevExpress.XtraReports.UI.XRLabel()
        Me.CoverageJuly = New DevExpress.XtraReports.UI.XRLabel()
        Me.CoverageAug = New DevExpress.XtraReports.UI.XRLabel()
        Me.CoverageSep = New DevExpress.XtraReports.UI.XRLabel()
        Me.CoverageOct = New DevExpress.XtraReports.UI.XRLabel()
        Me.CoverageNov = New DevExpress.XtraReports.UI.XRLabel()
        Me.CoverageDec = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line32 = New DevExpress.XtraReports.UI.XRShape()
        Me.Textbox19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ContributionAllMonths = New DevExpress.XtraReports.UI.XRLabel()
        Me.ContributionJan = New DevExpress.XtraReports.UI.XRLabel()
        Me.ContributionFeb = New DevExpress.XtraReports.UI.XRLabel()
        Me.ContributionMar = New DevExpress.XtraReports.UI.XRLabel()
        Me.ContributionApril = New DevExpress.XtraReports.UI.XRLabel()
        Me.ContributionMay = New DevExpress.XtraReports.UI.XRLabel()
        Me.ContributionJune = New DevExpress.XtraReports.UI.XRLabel()
        Me.ContributionJuly = New DevExpress.XtraReports.UI.XRLabel()
        Me.ContributionAug = New DevExpress.XtraReports.UI.XRLabel()
        Me.ContributionSep = New DevExpress.XtraReports.UI.XRLabel()
        Me.ContributionOct = New DevExpress.XtraReports.UI.XRLabel()
        Me.ContributionNov = New DevExpress.XtraReports.UI.XRLabel()
        Me.ContributionDec = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line45 = New DevExpress.XtraReports.UI.XRShape()
        Me.Section4980hAllMonths = New DevExpress.XtraReports.UI.XRLabel()
        Me.Section4980hJan = New DevExpress.XtraReports.UI.XRLabel()
        Me.Section4980hFeb = New DevExpress.XtraReports.UI.XRLabel()
        Me.Section4980hMar = New DevExpress.XtraReports.UI.XRLabel()
        Me.Section4980hApril = New DevExpress.XtraReports.UI.XRLabel()
        Me.Section4980hMay = New DevExpress.XtraReports.UI.XRLabel()
        Me.Section4980hJune = New DevExpress.XtraReports.UI.XRLabel()
        Me.Section4980hJuly = New DevExpress.XtraReports.UI.XRLabel()
        Me.Section4980hAug = New DevExpress.XtraReports.UI.XRLabel()
        Me.Section4980hSep = New DevExpress.XtraReports.UI.XRLabel()
        Me.Section4980hOct = New DevExpress.XtraReports.UI.XRLabel()
        Me.Section4980hNov = New DevExpress.XtraReports.UI.XRLabel()
        Me.Section4980hDec = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox46 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line47 = New DevExpress.XtraReports.UI.XRShape()
        Me.Section4980hAllMonths2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Section4980hJan2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Section4980hFeb2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Section4980hMar2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Section4980hApril2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Section4980hMay2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Section4980hJune2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Section4980hJuly2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Section4980hAug2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Section4980hSep2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Section4980hOct2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Section4980hNov2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Section4980hDec2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line30 = New DevExpress.XtraReports.UI.XRShape()
        Me.Textbox39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox157 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox60 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line8 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line9 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line10 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line11 = New DevExpress.XtraReports.UI.XRShape()
        Me.Textbox25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line12 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line13 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line14 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line15 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line16 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line17 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line18 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line19 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line20 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line21 = New DevExpress.XtraReports.UI.XRShape()
        Me.Line22 = New DevExpress.XtraReports.UI.XRShape()
        Me.Textbox36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line23 = New DevExpress.XtraReports.UI.XRShape()
        Me.Textbox40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_FirstName2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_TIN2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_Dob2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23AllMonths2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Jan2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Feb2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Mar2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23April2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23May2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23June2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23July2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Aug2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Sep2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Oct2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Nov2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Dec2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line24 = New DevExpress.XtraReports.UI.XRShape()
        Me.Textbox41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_FirstName3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_TIN3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_Dob3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23AllMonths3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Jan3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Feb3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Dec3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Nov3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Oct3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Sep3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Aug3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23July3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23June3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23May3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23April3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Mar3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line25 = New DevExpress.XtraReports.UI.XRShape()
        Me.Textbox42 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_FirstName4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_TIN4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_Dob4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23AllMonths4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Jan4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Feb4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Mar4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23April4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23May4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23June4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23July4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Aug4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Sep4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Oct4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Nov4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Dec4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line26 = New DevExpress.XtraReports.UI.XRShape()
        Me.Textbox43 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_FirstName5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_TIN5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_Dob5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23AllMonths5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Jan5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Feb5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Mar5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23April5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23May5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23June5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23July5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Aug5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Sep5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Oct5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Nov5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Dec5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line27 = New DevExpress.XtraReports.UI.XRShape()
        Me.Textbox44 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_FirstName6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_TIN6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_Dob6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23AllMonths6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Jan6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Feb6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Mar6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23April6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23May6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23June6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23July6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Aug6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Sep6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Oct6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Nov6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Dec6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line28 = New DevExpress.XtraReports.UI.XRShape()
        Me.Textbox62 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_FirstName7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_TIN7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_Dob7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23AllMonths7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Jan7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Feb7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Mar7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23April7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23May7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23June7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23July7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Aug7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Sep7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Oct7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Nov7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Dec7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line29 = New DevExpress.XtraReports.UI.XRShape()
        Me.Textbox63 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_FirstName8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_TIN8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_Dob8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23AllMonths8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Jan8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Feb8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Mar8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23April8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23May8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23June8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23July8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Aug8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Sep8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Oct8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Nov8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Dec8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line48 = New DevExpress.XtraReports.UI.XRShape()
        Me.Textbox64 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_FirstName9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_TIN9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_Dob9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23AllMonths9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Jan9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Feb9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Mar9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23April9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23May9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23June9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23July9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Aug9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Sep9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Oct9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Nov9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Dec9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line49 = New DevExpress.XtraReports.UI.XRShape()
        Me.Textbox65 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_FirstName10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_TIN10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_Dob10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23AllMonths10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Jan10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Feb10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Mar10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23April10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23May10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23June10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23July10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Aug10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Sep10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Oct10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Nov10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Dec10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line50 = New DevExpress.XtraReports.UI.XRShape()
        Me.Textbox66 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_FirstName11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_TIN11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_Dob11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23AllMonths11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Jan11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Feb11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Mar11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23April11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23May11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23June11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23July11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Aug11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Sep11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Oct11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Nov11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Dec11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line51 = New DevExpress.XtraReports.UI.XRShape()
        Me.Textbox67 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_FirstName12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_TIN12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_Dob12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23AllMonths12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Jan12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Feb12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Mar12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23April12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23May12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23June12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23July12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Aug12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Sep12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Oct12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Nov12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Dec12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line52 = New DevExpress.XtraReports.UI.XRShape()
        Me.Textbox68 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_FirstName13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_TIN13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_Dob13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23AllMonths13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Jan13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Feb13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Mar13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23April13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23May13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23June13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23July13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Aug13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Sep13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Oct13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Nov13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Dec13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line53 = New DevExpress.XtraReports.UI.XRShape()
        Me.Textbox69 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_FirstName14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_TIN14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.L23_Dob14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23AllMonths14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Jan14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Feb14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Mar14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23April14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23May14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23June14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23July14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Aug14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Sep14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Oct14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Nov14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Is23Dec14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line54 = New DevExpress.XtraReports.UI.XRShape()
        Me.Textbox155 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Textbox18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line3 = New DevExpress.XtraReports.UI.XRShape()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.TxtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line2 = New DevExpress.XtraReports.UI.XRShape()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TxtTitle2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.P_NAME = New DevExpress.XtraReports.UI.XRLabel()
        Me.FEDERALID = New DevExpress.XtraReports.UI.XRLabel()
        Me.Line4 = New DevExpress.XtraReports.UI.XRShape()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.SqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Rectangle6})
        Me.Detail.HeightF = 795.3505!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Rectangle6
        '
        Me.Rectangle6.BorderColor = System.Drawing.Color.Black
        Me.Rectangle6.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Rectangle6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Rectangle6.BorderWidth = 1.0!
        Me.Rectangle6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Textbox16, Me.PERSID, Me.ID_CLIENT, Me.Line5, Me.Textbox38, Me.R_SSN, Me.EmployerEin, Me.Textbox151, Me.EmployerName, Me.Textbox153, Me.EmployerStreet, Me.Textbox154, Me.EmployerCity, Me.Line6, Me.Textbox156, Me.Textbox158, Me.Textbox13, Me.Textbox37, Me.Textbox61, Me.Line7, Me.Line33, Me.Line34, Me.Line35, Me.Line36, Me.Line37, Me.Line38, Me.Line39, Me.Line40, Me.Line41, Me.Line42, Me.Line43, Me.Line44, Me.Line46, Me.Textbox14, Me.Textbox47, Me.Textbox49, Me.Textbox50, Me.Textbox51, Me.Textbox52, Me.Textbox53, Me.Textbox54, Me.Textbox55, Me.Textbox56, Me.Textbox57, Me.Textbox58, Me.Textbox59, Me.Line31, Me.CoverageAllMonths, Me.Textbox15, Me.CoverageJan, Me.CoverageFeb, Me.CoverageMar, Me.CoverageApril, Me.CoverageMay, Me.CoverageJune, Me.CoverageJuly, Me.CoverageAug, Me.CoverageSep, Me.CoverageOct, Me.CoverageNov, Me.CoverageDec, Me.Line32, Me.Textbox19, Me.ContributionAllMonths, Me.ContributionJan, Me.ContributionFeb, Me.ContributionMar, Me.ContributionApril, Me.ContributionMay, Me.ContributionJune, Me.ContributionJuly, Me.ContributionAug, Me.ContributionSep, Me.ContributionOct, Me.ContributionNov, Me.ContributionDec, Me.Line45, Me.Section4980hAllMonths, Me.Section4980hJan, Me.Section4980hFeb, Me.Section4980hMar, Me.Section4980hApril, Me.Section4980hMay, Me.Section4980hJune, Me.Section4980hJuly, Me.Section4980hAug, Me.Section4980hSep, Me.Section4980hOct, Me.Section4980hNov, Me.Section4980hDec, Me.Textbox46, Me.Line47, Me.Section4980hAllMonths2, Me.Section4980hJan2, Me.Section4980hFeb2, Me.Section4980hMar2, Me.Section4980hApril2, Me.Section4980hMay2, Me.Section4980hJune2, Me.Section4980hJuly2, Me.Section4980hAug2, Me.Section4980hSep2, Me.Section4980hOct2, Me.Section4980hNov2, Me.Section4980hDec2, Me.Textbox28, Me.Line30, Me.Textbox39, Me.Textbox157, Me.Textbox60, Me.Textbox26, Me.Textbox24, Me.Textbox23, Me.Textbox20, Me.Line8, Me.Line9, Me.Line10, Me.Line11, Me.Textbox25, Me.Line12, Me.Line13, Me.Line14, Me.Line15, Me.Line16, Me.Line17, Me.Line18, Me.Line19, Me.Line20, Me.Line21, Me.Line22, Me.Textbox36, Me.Textbox35, Me.Textbox34, Me.Textbox33, Me.Textbox32, Me.Textbox31, Me.Textbox29, Me.Textbox30, Me.Textbox27, Me.Textbox22, Me.Textbox21, Me.Textbox17, Me.Line23, Me.Textbox40, Me.L23_FirstName2, Me.L23_TIN2, Me.L23_Dob2, Me.Is23AllMonths2, Me.Is23Jan2, Me.Is23Feb2, Me.Is23Mar2, Me.Is23April2, Me.Is23May2, Me.Is23June2, Me.Is23July2, Me.Is23Aug2, Me.Is23Sep2, Me.Is23Oct2, Me.Is23Nov2, Me.Is23Dec2, Me.Line24, Me.Textbox41, Me.L23_FirstName3, Me.L23_TIN3, Me.L23_Dob3, Me.Is23AllMonths3, Me.Is23Jan3, Me.Is23Feb3, Me.Is23Dec3, Me.Is23Nov3, Me.Is23Oct3, Me.Is23Sep3, Me.Is23Aug3, Me.Is23July3, Me.Is23June3, Me.Is23May3, Me.Is23April3, Me.Is23Mar3, Me.Line25, Me.Textbox42, Me.L23_FirstName4, Me.L23_TIN4, Me.L23_Dob4, Me.Is23AllMonths4, Me.Is23Jan4, Me.Is23Feb4, Me.Is23Mar4, Me.Is23April4, Me.Is23May4, Me.Is23June4, Me.Is23July4, Me.Is23Aug4, Me.Is23Sep4, Me.Is23Oct4, Me.Is23Nov4, Me.Is23Dec4, Me.Line26, Me.Textbox43, Me.L23_FirstName5, Me.L23_TIN5, Me.L23_Dob5, Me.Is23AllMonths5, Me.Is23Jan5, Me.Is23Feb5, Me.Is23Mar5, Me.Is23April5, Me.Is23May5, Me.Is23June5, Me.Is23July5, Me.Is23Aug5, Me.Is23Sep5, Me.Is23Oct5, Me.Is23Nov5, Me.Is23Dec5, Me.Line27, Me.Textbox44, Me.L23_FirstName6, Me.L23_TIN6, Me.L23_Dob6, Me.Is23AllMonths6, Me.Is23Jan6, Me.Is23Feb6, Me.Is23Mar6, Me.Is23April6, Me.Is23May6, Me.Is23June6, Me.Is23July6, Me.Is23Aug6, Me.Is23Sep6, Me.Is23Oct6, Me.Is23Nov6, Me.Is23Dec6, Me.Line28, Me.Textbox62, Me.L23_FirstName7, Me.L23_TIN7, Me.L23_Dob7, Me.Is23AllMonths7, Me.Is23Jan7, Me.Is23Feb7, Me.Is23Mar7, Me.Is23April7, Me.Is23May7, Me.Is23June7, Me.Is23July7, Me.Is23Aug7, Me.Is23Sep7, Me.Is23Oct7, Me.Is23Nov7, Me.Is23Dec7, Me.Line29, Me.Textbox63, Me.L23_FirstName8, Me.L23_TIN8, Me.L23_Dob8, Me.Is23AllMonths8, Me.Is23Jan8, Me.Is23Feb8, Me.Is23Mar8, Me.Is23April8, Me.Is23May8, Me.Is23June8, Me.Is23July8, Me.Is23Aug8, Me.Is23Sep8, Me.Is23Oct8, Me.Is23Nov8, Me.Is23Dec8, Me.Line48, Me.Textbox64, Me.L23_FirstName9, Me.L23_TIN9, Me.L23_Dob9, Me.Is23AllMonths9, Me.Is23Jan9, Me.Is23Feb9, Me.Is23Mar9, Me.Is23April9, Me.Is23May9, Me.Is23June9, Me.Is23July9, Me.Is23Aug9, Me.Is23Sep9, Me.Is23Oct9, Me.Is23Nov9, Me.Is23Dec9, Me.Line49, Me.Textbox65, Me.L23_FirstName10, Me.L23_TIN10, Me.L23_Dob10, Me.Is23AllMonths10, Me.Is23Jan10, Me.Is23Feb10, Me.Is23Mar10, Me.Is23April10, Me.Is23May10, Me.Is23June10, Me.Is23July10, Me.Is23Aug10, Me.Is23Sep10, Me.Is23Oct10, Me.Is23Nov10, Me.Is23Dec10, Me.Line50, Me.Textbox66, Me.L23_FirstName11, Me.L23_TIN11, Me.L23_Dob11, Me.Is23AllMonths11, Me.Is23Jan11, Me.Is23Feb11, Me.Is23Mar11, Me.Is23April11, Me.Is23May11, Me.Is23June11, Me.Is23July11, Me.Is23Aug11, Me.Is23Sep11, Me.Is23Oct11, Me.Is23Nov11, Me.Is23Dec11, Me.Line51, Me.Textbox67, Me.L23_FirstName12, Me.L23_TIN12, Me.L23_Dob12, Me.Is23AllMonths12, Me.Is23Jan12, Me.Is23Feb12, Me.Is23Mar12, Me.Is23April12, Me.Is23May12, Me.Is23June12, Me.Is23July12, Me.Is23Aug12, Me.Is23Sep12, Me.Is23Oct12, Me.Is23Nov12, Me.Is23Dec12, Me.Line52, Me.Textbox68, Me.L23_FirstName13, Me.L23_TIN13, Me.L23_Dob13, Me.Is23AllMonths13, Me.Is23Jan13, Me.Is23Feb13, Me.Is23Mar13, Me.Is23April13, Me.Is23May13, Me.Is23June13, Me.Is23July13, Me.Is23Aug13, Me.Is23Sep13, Me.Is23Oct13, Me.Is23Nov13, Me.Is23Dec13, Me.Line53, Me.Textbox69, Me.L23_FirstName14, Me.L23_TIN14, Me.L23_Dob14, Me.Is23AllMonths14, Me.Is23Jan14, Me.Is23Feb14, Me.Is23Mar14, Me.Is23April14, Me.Is23May14, Me.Is23June14, Me.Is23July14, Me.Is23Aug14, Me.Is23Sep14, Me.Is23Oct14, Me.Is23Nov14, Me.Is23Dec14, Me.Line54, Me.Textbox155, Me.Textbox18, Me.Line3})
        Me.Rectangle6.LocationFloat = New DevExpress.Utils.PointFloat(15.0!, 2.0!)
        Me.Rectangle6.Name = "Rectangle6"
        Me.Rectangle6.SizeF = New System.Drawing.SizeF(723.12!, 784.17!)
        '
        'Textbox16
        '
        Me.Textbox16.BorderColor = System.Drawing.Color.Black
        Me.Textbox16.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox16.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox16.BorderWidth = 1.0!
        Me.Textbox16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox16.KeepTogether = True
        Me.Textbox16.LocationFloat = New DevExpress.Utils.PointFloat(9.67!, 8.55!)
        Me.Textbox16.Multiline = True
        Me.Textbox16.Name = "Textbox16"
        Me.Textbox16.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox16.SizeF = New System.Drawing.SizeF(157.07!, 21.0!)
        Me.Textbox16.StylePriority.UseFont = False
        Me.Textbox16.Text = "Part I:  Employee"
        Me.Textbox16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PERSID
        '
        Me.PERSID.BorderColor = System.Drawing.Color.Black
        Me.PERSID.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.PERSID.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PERSID.BorderWidth = 1.0!
        Me.PERSID.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[PERSID]")})
        Me.PERSID.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.PERSID.KeepTogether = True
        Me.PERSID.LocationFloat = New DevExpress.Utils.PointFloat(212.0!, 8.55!)
        Me.PERSID.Multiline = True
        Me.PERSID.Name = "PERSID"
        Me.PERSID.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.PERSID.SizeF = New System.Drawing.SizeF(55.0!, 17.0!)
        Me.PERSID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.PERSID.Visible = False
        '
        'ID_CLIENT
        '
        Me.ID_CLIENT.BorderColor = System.Drawing.Color.Black
        Me.ID_CLIENT.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.ID_CLIENT.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.ID_CLIENT.BorderWidth = 1.0!
        Me.ID_CLIENT.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[ClientId]")})
        Me.ID_CLIENT.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.ID_CLIENT.KeepTogether = True
        Me.ID_CLIENT.LocationFloat = New DevExpress.Utils.PointFloat(269.78!, 8.55!)
        Me.ID_CLIENT.Multiline = True
        Me.ID_CLIENT.Name = "ID_CLIENT"
        Me.ID_CLIENT.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.ID_CLIENT.SizeF = New System.Drawing.SizeF(55.0!, 17.0!)
        Me.ID_CLIENT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.ID_CLIENT.Visible = False
        '
        'Line5
        '
        Me.Line5.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line5.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Line5.ForeColor = System.Drawing.Color.Black
        Me.Line5.LocationFloat = New DevExpress.Utils.PointFloat(337.67!, 8.55!)
        Me.Line5.Name = "Line5"
        Me.Line5.Shape = ShapeLine1
        Me.Line5.SizeF = New System.Drawing.SizeF(2.0!, 112.0!)
        Me.Line5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox38
        '
        Me.Textbox38.BorderColor = System.Drawing.Color.Black
        Me.Textbox38.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox38.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox38.BorderWidth = 1.0!
        Me.Textbox38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Textbox38.KeepTogether = True
        Me.Textbox38.LocationFloat = New DevExpress.Utils.PointFloat(351.67!, 8.55!)
        Me.Textbox38.Multiline = True
        Me.Textbox38.Name = "Textbox38"
        Me.Textbox38.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox38.SizeF = New System.Drawing.SizeF(346.44!, 21.0!)
        Me.Textbox38.StylePriority.UseFont = False
        Me.Textbox38.Text = "Applicable Large Employer Member (Employer) "
        Me.Textbox38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'R_SSN
        '
        Me.R_SSN.BorderColor = System.Drawing.Color.Black
        Me.R_SSN.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.R_SSN.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.R_SSN.BorderWidth = 1.0!
        Me.R_SSN.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[R_SSN]")})
        Me.R_SSN.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.R_SSN.KeepTogether = True
        Me.R_SSN.LocationFloat = New DevExpress.Utils.PointFloat(16.36!, 34.0!)
        Me.R_SSN.Multiline = True
        Me.R_SSN.Name = "R_SSN"
        Me.R_SSN.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.R_SSN.SizeF = New System.Drawing.SizeF(113.02!, 17.0!)
        Me.R_SSN.StylePriority.UseFont = False
        Me.R_SSN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'EmployerEin
        '
        Me.EmployerEin.BorderColor = System.Drawing.Color.Black
        Me.EmployerEin.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.EmployerEin.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.EmployerEin.BorderWidth = 1.0!
        Me.EmployerEin.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[FEDERALID]")})
        Me.EmployerEin.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EmployerEin.KeepTogether = True
        Me.EmployerEin.LocationFloat = New DevExpress.Utils.PointFloat(360.37!, 34.0!)
        Me.EmployerEin.Multiline = True
        Me.EmployerEin.Name = "EmployerEin"
        Me.EmployerEin.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.EmployerEin.SizeF = New System.Drawing.SizeF(100.0!, 17.0!)
        Me.EmployerEin.StylePriority.UseFont = False
        Me.EmployerEin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox151
        '
        Me.Textbox151.BorderColor = System.Drawing.Color.Black
        Me.Textbox151.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox151.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox151.BorderWidth = 1.0!
        Me.Textbox151.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[R_FNAME] + ' ' + [R_MNAME] + ' ' + [R_LNAME]")})
        Me.Textbox151.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox151.KeepTogether = True
        Me.Textbox151.LocationFloat = New DevExpress.Utils.PointFloat(16.36!, 52.0!)
        Me.Textbox151.Multiline = True
        Me.Textbox151.Name = "Textbox151"
        Me.Textbox151.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox151.SizeF = New System.Drawing.SizeF(309.37!, 17.0!)
        Me.Textbox151.StylePriority.UseFont = False
        Me.Textbox151.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'EmployerName
        '
        Me.EmployerName.BorderColor = System.Drawing.Color.Black
        Me.EmployerName.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.EmployerName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.EmployerName.BorderWidth = 1.0!
        Me.EmployerName.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[P_NAME] + ' ' + [P_NAME2]")})
        Me.EmployerName.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EmployerName.KeepTogether = True
        Me.EmployerName.LocationFloat = New DevExpress.Utils.PointFloat(360.37!, 52.0!)
        Me.EmployerName.Multiline = True
        Me.EmployerName.Name = "EmployerName"
        Me.EmployerName.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.EmployerName.SizeF = New System.Drawing.SizeF(322.44!, 17.0!)
        Me.EmployerName.StylePriority.UseFont = False
        Me.EmployerName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox153
        '
        Me.Textbox153.BorderColor = System.Drawing.Color.Black
        Me.Textbox153.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox153.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox153.BorderWidth = 1.0!
        Me.Textbox153.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[RecAddress1] + ' ' + [RecAddress2]")})
        Me.Textbox153.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox153.KeepTogether = True
        Me.Textbox153.LocationFloat = New DevExpress.Utils.PointFloat(16.36!, 69.5!)
        Me.Textbox153.Multiline = True
        Me.Textbox153.Name = "Textbox153"
        Me.Textbox153.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox153.SizeF = New System.Drawing.SizeF(309.37!, 17.0!)
        Me.Textbox153.StylePriority.UseFont = False
        Me.Textbox153.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'EmployerStreet
        '
        Me.EmployerStreet.BorderColor = System.Drawing.Color.Black
        Me.EmployerStreet.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.EmployerStreet.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.EmployerStreet.BorderWidth = 1.0!
        Me.EmployerStreet.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[P_ADDRLN1] + ' ' + [P_ADDRLN2]")})
        Me.EmployerStreet.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EmployerStreet.KeepTogether = True
        Me.EmployerStreet.LocationFloat = New DevExpress.Utils.PointFloat(360.37!, 69.5!)
        Me.EmployerStreet.Multiline = True
        Me.EmployerStreet.Name = "EmployerStreet"
        Me.EmployerStreet.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.EmployerStreet.SizeF = New System.Drawing.SizeF(322.44!, 17.0!)
        Me.EmployerStreet.StylePriority.UseFont = False
        Me.EmployerStreet.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox154
        '
        Me.Textbox154.BorderColor = System.Drawing.Color.Black
        Me.Textbox154.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox154.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Textbox154.BorderWidth = 1.0!
        Me.Textbox154.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[RecCity] + ', ' + [RecState] + ' ' + replace([RecZip], 'US,  ', '')")})
        Me.Textbox154.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox154.KeepTogether = True
        Me.Textbox154.LocationFloat = New DevExpress.Utils.PointFloat(16.36!, 87.5!)
        Me.Textbox154.Multiline = True
        Me.Textbox154.Name = "Textbox154"
        Me.Textbox154.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox154.SizeF = New System.Drawing.SizeF(309.37!, 17.0!)
        Me.Textbox154.StylePriority.UseFont = False
        Me.Textbox154.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'EmployerCity
        '
        Me.EmployerCity.BorderColor = System.Drawing.Color.Black
        Me.EmployerCity.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.EmployerCity.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.EmployerCity.BorderWidth = 1.0!
        Me.EmployerCity.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[FilerCity] + ', ' + [FilerState] + ' ' + replace([FilerZip], 'US,  ', '')" & Global.Microsoft.VisualBasic.ChrW(10))})
        Me.EmployerCity.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.EmployerCity.KeepTogether = True
        Me.EmployerCity.LocationFloat = New DevExpress.Utils.PointFloat(360.37!, 87.5!)
        Me.EmployerCity.Multiline = True
        Me.EmployerCity.Name = "EmployerCity"
        Me.EmployerCity.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.EmployerCity.SizeF = New System.Drawing.SizeF(322.44!, 17.0!)
        Me.EmployerCity.StylePriority.UseFont = False
        Me.EmployerCity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Line6
        '
        Me.Line6.Angle = 90
        Me.Line6.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Line6.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Line6.ForeColor = System.Drawing.Color.Black
        Me.Line6.LineWidth = 2
        Me.Line6.LocationFloat = New DevExpress.Utils.PointFloat(12.81!, 114.0!)
        Me.Line6.Name = "Line6"
        Me.Line6.Shape = ShapeLine2
        Me.Line6.SizeF = New System.Drawing.SizeF(682.19!, 2.0!)
        Me.Line6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Textbox156
        '
        Me.Textbox156.BorderColor = System.Drawing.Color.Black
        Me.Textbox156.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Solid
        Me.Textbox156.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Textbox156.BorderWidth = 0.35!
        Me.Textbox156.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif(Len([StartMonth]) < 2, '0' + ToStr([StartMonth]), [StartMonth])")})
        Me.Textbox156.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Textbox156.KeepTogether = True
        Me.Textbox156.LocationFloat = New DevExpress.Utils.PointFloat(640.0!, 129.0!)
        Me.Textbox156.Multiline = True
        Me.Textbox156.Name = "Textbox156"
        Me.Textbox156.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 3, 3, 100.0!)
        Me.Textbox156.SizeF = New System.Drawing.SizeF(33.34!, 16.0!)
        Me.Textbox156.StylePriority.UseFont = False
        Me.Textbox156.StylePriority.UseTextAlignment = False
        Me.Textbox156.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.Textbox156.TextFormatString = "{0:00}"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
        InitializeComponentPart12()

    End Sub
End Class
