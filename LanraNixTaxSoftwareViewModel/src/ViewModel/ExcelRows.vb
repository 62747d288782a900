' ExcelRows: one workbook row per form, as 001 (ImportExport.Calvitro) writes the template tab and reads it back.
' The tab is named by ImportExportTitle (the form's text); the columns are the recipient's and the form boxes the import saves.
Imports System

Namespace ViewModel
    ''' <summary>
    ''' A marker with no members, so its presence on an interface is all it conveys. AttributeUsage
    ''' restricts it to interfaces, and AllowMultiple keeps its default of False, so an interface
    ''' can carry it at most once. Every row interface in this file carries it alongside
    ''' ImportExportTitle.
    ''' </summary>
    <AttributeUsage(AttributeTargets.Interface)> Public NotInheritable Class DataInterfaceAttribute
        Inherits Attribute
    End Class

    ''' <summary>
    ''' Like DataInterfaceAttribute, it applies only to interfaces and at most once per interface.
    ''' Each row interface below carries exactly one, and all twenty-one titles are different
    ''' strings.
    ''' </summary>
    <AttributeUsage(AttributeTargets.Interface)> Public NotInheritable Class ImportExportTitleAttribute
        Inherits Attribute
        ''' <summary>
        ''' This is the only constructor, so every use must pass a title. As an attribute argument,
        ''' the title has to be a constant string expression.
        ''' </summary>
        Public Sub New(title As String)
        End Sub
    End Class

    ''' <summary>
    ''' Every property is String, amounts and dates included, so a row holds cell text with no
    ''' conversion; nothing in these types parses or checks a value. The nine properties from TaxId
    ''' to Zip open every row interface in this order and with these names. ExcelImportRecipient
    ''' calls the BaseExcelImport constructor with no row type, while each form import passes
    ''' GetType of one of the interfaces below.
    ''' </summary>
    <DataInterface, ImportExportTitle("Recipients List")> Public Interface IExcelRowRecipient
        Property TaxId As String
        Property FirstName As String
        Property LastName As String
        Property CompanyName As String
        Property Address1 As String
        Property Address2 As String
        Property City As String
        Property State As String
        Property Zip As String
    End Interface

    ''' <summary>
    ''' ExcelImport1099NecVm pairs this type with IrsForm1099NecVm and Validator1099Nec. Its state
    ''' columns use StateCode1, which ExcelRow shares only with 1099-MISC and W-2; they do not use
    ''' State1.
    ''' </summary>
    <DataInterface, ImportExportTitle("1099-NEC")> Public Interface IExcelRow1099Nec
        Property TaxId As String
        Property FirstName As String
        Property LastName As String
        Property CompanyName As String
        Property Address1 As String
        Property Address2 As String
        Property City As String
        Property State As String
        Property Zip As String
        ''' <summary>
        ''' In ExcelRow, this property implements a member of this interface alone.
        ''' </summary>
        Property NonEmployeeCompensation As String
        Property FederalTaxWithheld As String
        Property StateCode1 As String
        Property StateTaxWithheld1 As String
        Property StateIncome1 As String
        Property AccountNumber As String
    End Interface

    ''' <summary>
    ''' FederalTaxWithheld, StateCode1, StateTaxWithheld1 and StateIncome1 map to the same ExcelRow
    ''' properties as in IExcelRow1099Nec, so both tabs use the same names for them. Rents,
    ''' Royalties and OtherIncome belong to this interface only.
    ''' </summary>
    <DataInterface, ImportExportTitle("1099-MISC")> Public Interface IExcelRow1099Misc
        Property TaxId As String
        Property FirstName As String
        Property LastName As String
        Property CompanyName As String
        Property Address1 As String
        Property Address2 As String
        Property City As String
        Property State As String
        Property Zip As String
        Property Rents As String
        Property Royalties As String
        Property OtherIncome As String
        Property FederalTaxWithheld As String
        Property StateCode1 As String
        Property StateTaxWithheld1 As String
        Property StateIncome1 As String
        Property AccountNumber As String
    End Interface

    ''' <summary>
    ''' Here the federal amount is FederalIncome, a name no other interface declares, and the state
    ''' is State1 rather than StateCode1. So this tab's columns differ in name from the 1099-NEC
    ''' tab's. Unlike 1099-NEC and 1099-MISC, it has no StateIncome1.
    ''' </summary>
    <DataInterface, ImportExportTitle("1099-INT")> Public Interface IExcelRow1099Int
        Property TaxId As String
        Property FirstName As String
        Property LastName As String
        Property CompanyName As String
        Property Address1 As String
        Property Address2 As String
        Property City As String
        Property State As String
        Property Zip As String
        Property InterestIncome As String
        Property EarlyWithdrawal As String
        Property FederalIncome As String
        Property State1 As String
        Property StateTaxWithheld1 As String
        Property AccountNumber As String
    End Interface

    ''' <summary>
    ''' FederalTax is declared only here. State1 and StateTaxWithheld1 are shared through ExcelRow
    ''' with 1099-INT, 1099-G and 1099-R.
    ''' </summary>
    <DataInterface, ImportExportTitle("1099-DIV")> Public Interface IExcelRow1099Div
        Property TaxId As String
        Property FirstName As String
        Property LastName As String
        Property CompanyName As String
        Property Address1 As String
        Property Address2 As String
        Property City As String
        Property State As String
        Property Zip As String
        Property TotalDividends As String
        Property QualifiedDividends As String
        Property TotalCapital As String
        Property FederalTax As String
        Property State1 As String
        Property StateTaxWithheld1 As String
        Property AccountNumber As String
    End Interface

    ''' <summary>
    ''' AmtFederalTax is the one ExcelRow property behind this interface, 1099-B, 1099-PATR, 1099-R
    ''' and W-2G. AmtUnemployment and AmtStateRefunds are its own.
    ''' </summary>
    <DataInterface, ImportExportTitle("1099-G")> Public Interface IExcelRow1099G
        Property TaxId As String
        Property FirstName As String
        Property LastName As String
        Property CompanyName As String
        Property Address1 As String
        Property Address2 As String
        Property City As String
        Property State As String
        Property Zip As String
        Property AmtUnemployment As String
        Property AmtStateRefunds As String
        Property AmtFederalTax As String
        Property State1 As String
        Property StateTaxWithheld1 As String
        Property AccountNumber As String
    End Interface

    ''' <summary>
    ''' AcquisitionDate is a String like every amount, so the date arrives as the cell's text. There
    ''' are no state columns. AmtFairMarket maps to the property shared with 1099-C and 5498.
    ''' </summary>
    <DataInterface, ImportExportTitle("1099-A")> Public Interface IExcelRow1099A
        Property TaxId As String
        Property FirstName As String
        Property LastName As String
        Property CompanyName As String
        Property Address1 As String
        Property Address2 As String
        Property City As String
        Property State As String
        Property Zip As String
        Property AcquisitionDate As String
        Property AmtBalance As String
        Property AmtFairMarket As String
        Property AccountNumber As String
    End Interface

    ''' <summary>
    ''' DateSold, AmtProceeds and AmtCost are its own. AmtFederalTax is shared with four other
    ''' interfaces, and there are no state columns.
    ''' </summary>
    <DataInterface, ImportExportTitle("1099-B")> Public Interface IExcelRow1099B
        Property TaxId As String
        Property FirstName As String
        Property LastName As String
        Property CompanyName As String
        Property Address1 As String
        Property Address2 As String
        Property City As String
        Property State As String
        Property Zip As String
        Property DateSold As String
        Property AmtProceeds As String
        Property AmtCost As String
        Property AmtFederalTax As String
        Property AccountNumber As String
    End Interface

    ''' <summary>
    ''' EventDate, AmtDebt and AmtInterest appear only here. AmtFairMarket is the same ExcelRow
    ''' property that 1099-A and 5498 use.
    ''' </summary>
    <DataInterface, ImportExportTitle("1099-C")> Public Interface IExcelRow1099C
        Property TaxId As String
        Property FirstName As String
        Property LastName As String
        Property CompanyName As String
        Property Address1 As String
        Property Address2 As String
        Property City As String
        Property State As String
        Property Zip As String
        Property EventDate As String
        Property AmtDebt As String
        Property AmtInterest As String
        Property AmtFairMarket As String
        Property AccountNumber As String
    End Interface

    ''' <summary>
    ''' AmtPatronage and AmtNonPatronage are its own. The federal amount uses the shared
    ''' AmtFederalTax name.
    ''' </summary>
    <DataInterface, ImportExportTitle("1099-PATR")> Public Interface IExcelRow1099Patr
        Property TaxId As String
        Property FirstName As String
        Property LastName As String
        Property CompanyName As String
        Property Address1 As String
        Property Address2 As String
        Property City As String
        Property State As String
        Property Zip As String
        Property AmtPatronage As String
        Property AmtNonPatronage As String
        Property AmtFederalTax As String
        Property AccountNumber As String
    End Interface

    ''' <summary>
    ''' This is the only interface with DistributionCode. It combines the shared AmtFederalTax with
    ''' the State1 and StateTaxWithheld1 pair also used by 1099-INT, 1099-DIV and 1099-G.
    ''' </summary>
    <DataInterface, ImportExportTitle("1099-R")> Public Interface IExcelRow1099R
        Property TaxId As String
        Property FirstName As String
        Property LastName As String
        Property CompanyName As String
        Property Address1 As String
        Property Address2 As String
        Property City As String
        Property State As String
        Property Zip As String
        Property AmtGrossDistribution As String
        Property AmtTaxable As String
        Property AmtFederalTax As String
        Property DistributionCode As String
        Property State1 As String
        Property StateTaxWithheld1 As String
        Property AccountNumber As String
    End Interface

    ''' <summary>
    ''' ClosingDate, AmtGrossProceeds and AmtRealEstateTax are declared nowhere else. Like 1099-A,
    ''' 1099-B, 1099-C and 1099-PATR, it has no state columns.
    ''' </summary>
    <DataInterface, ImportExportTitle("1099-S")> Public Interface IExcelRow1099S
        Property TaxId As String
        Property FirstName As String
        Property LastName As String
        Property CompanyName As String
        Property Address1 As String
        Property Address2 As String
        Property City As String
        Property State As String
        Property Zip As String
        Property ClosingDate As String
        Property AmtGrossProceeds As String
        Property AmtRealEstateTax As String
        Property AccountNumber As String
    End Interface

    ''' <summary>
    ''' Mortage and OutStandingMor are the identifiers ExcelRow implements under the same names.
    ''' Renaming one here also means changing its ExcelRow property and Implements clause. All six
    ''' form properties are used by this interface alone.
    ''' </summary>
    <DataInterface, ImportExportTitle("1098")> Public Interface IExcelRow1098
        Property TaxId As String
        Property FirstName As String
        Property LastName As String
        Property CompanyName As String
        Property Address1 As String
        Property Address2 As String
        Property City As String
        Property State As String
        Property Zip As String
        Property Mortage As String
        Property OutStandingMor As String
        Property OriginationDate As String
        Property RefundOverpaid As String
        Property MortgageIns As String
        Property PointPaid As String
        Property AccountNumber As String
    End Interface

    ''' <summary>
    ''' This interface has the fewest form properties: AmtLoanInterest, which is its own, plus the
    ''' shared AccountNumber.
    ''' </summary>
    <DataInterface, ImportExportTitle("1098-E")> Public Interface IExcelRow1098E
        Property TaxId As String
        Property FirstName As String
        Property LastName As String
        Property CompanyName As String
        Property Address1 As String
        Property Address2 As String
        Property City As String
        Property State As String
        Property Zip As String
        Property AmtLoanInterest As String
        Property AccountNumber As String
    End Interface

    ''' <summary>
    ''' AmtQualifiledReceived is kept in exactly this spelling by ExcelRow. The three amounts are
    ''' declared only here.
    ''' </summary>
    <DataInterface, ImportExportTitle("1098-T")> Public Interface IExcelRow1098T
        Property TaxId As String
        Property FirstName As String
        Property LastName As String
        Property CompanyName As String
        Property Address1 As String
        Property Address2 As String
        Property City As String
        Property State As String
        Property Zip As String
        Property AmtQualifiledReceived As String
        Property AmtAdjustmentsYear As String
        Property AmtScholarships As String
        Property AccountNumber As String
    End Interface

    ''' <summary>
    ''' AmtIraContributions, AmtRollover and AmtRothIraConversion are its own. AmtFairMarket maps to
    ''' the property shared with 1099-A and 1099-C.
    ''' </summary>
    <DataInterface, ImportExportTitle("5498")> Public Interface IExcelRow5498
        Property TaxId As String
        Property FirstName As String
        Property LastName As String
        Property CompanyName As String
        Property Address1 As String
        Property Address2 As String
        Property City As String
        Property State As String
        Property Zip As String
        Property AmtIraContributions As String
        Property AmtRollover As String
        Property AmtRothIraConversion As String
        Property AmtFairMarket As String
        Property AccountNumber As String
    End Interface

    ''' <summary>
    ''' This interface has no AccountNumber; ControlNo, declared only here, is the last column
    ''' instead. FedTax is a separate name from every other form's federal amount.
    ''' </summary>
    <DataInterface, ImportExportTitle("W-2")> Public Interface IExcelRowW2
        Property TaxId As String
        Property FirstName As String
        Property LastName As String
        Property CompanyName As String
        Property Address1 As String
        Property Address2 As String
        Property City As String
        Property State As String
        Property Zip As String
        Property Wages As String
        Property FedTax As String
        Property SsWages As String
        Property SsTax As String
        Property MedicareWagesTips As String
        Property MedicareTax As String
        ''' <summary>
        ''' StateCode1 and StateIncome1 are the ExcelRow properties shared with 1099-NEC and
        ''' 1099-MISC. StateId1 and StateWages1, declared between them, belong to W-2 alone.
        ''' </summary>
        Property StateCode1 As String
        Property StateId1 As String
        Property StateWages1 As String
        Property StateIncome1 As String
        Property ControlNo As String
    End Interface

    ''' <summary>
    ''' Like W-2, this interface has no AccountNumber. DateWon is a String holding the cell text.
    ''' AmtFederalTax is shared with 1099-G, 1099-B, 1099-PATR and 1099-R.
    ''' </summary>
    <DataInterface, ImportExportTitle("W-2G")> Public Interface IExcelRowW2G
        Property TaxId As String
        Property FirstName As String
        Property LastName As String
        Property CompanyName As String
        Property Address1 As String
        Property Address2 As String
        Property City As String
        Property State As String
        Property Zip As String
        Property AmtReportWinnings As String
        Property DateWon As String
        Property AmtFederalTax As String
        Property AmtWagerWinnings As String
    End Interface

    ''' <summary>
    ''' No column holds the year being corrected; ExcelImportW2CVm.Fill sets YearCorrected from
    ''' CorrectedYear instead of reading the row. For each name in boxes, that Fill copies row(name)
    ''' into vm.Values(name), so the DataRow needs a column with each name it is given.
    ''' </summary>
    <DataInterface, ImportExportTitle("W-2C")> Public Interface IExcelRowW2C
        Property TaxId As String
        Property FirstName As String
        Property LastName As String
        Property CompanyName As String
        Property Address1 As String
        Property Address2 As String
        Property City As String
        Property State As String
        Property Zip As String
        ''' <summary>
        ''' The four properties come in reported/correct pairs and are declared only here.
        ''' </summary>
        Property WagesReported As String
        Property WagesCorrect As String
        Property FederalTaxReported As String
        Property FederalTaxCorrect As String
    End Interface

    ''' <summary>
    ''' ExcelImport1095Bvm pairs this type with IrsForm1095BVm and Validator1095B. None of its form
    ''' properties is shared with another interface.
    ''' </summary>
    <DataInterface, ImportExportTitle("1095-B")> Public Interface IExcelRow1095B
        Property TaxId As String
        Property FirstName As String
        Property LastName As String
        Property CompanyName As String
        Property Address1 As String
        Property Address2 As String
        Property City As String
        Property State As String
        Property Zip As String
        Property OriginCoverage As String
        ''' <summary>
        ''' The l17 and is17 names keep their lowercase first letter as declared. VB identifiers are
        ''' case-insensitive, so a second ExcelRow property spelled L17FirstName would clash with
        ''' this one.
        ''' </summary>
        Property l17FirstName As String
        Property l17LastName As String
        Property l17Tin As String
        Property l17Dob As String
        ''' <summary>
        ''' is17AllMonths is a String, not a Boolean, so it carries whatever text the cell held.
        ''' </summary>
        Property is17AllMonths As String
    End Interface

    ''' <summary>
    ''' ExcelImport1095Cvm passes Nothing for the validator, unlike every other form import here. It
    ''' overrides Fill to read row("StartMonth"), row("CoverageAllMonths") and
    ''' row("ContributionAllMonths") by literal name. A DataRow indexer given a column name its
    ''' table lacks throws ArgumentException, so renaming any of these three properties without
    ''' updating Fill breaks that import.
    ''' </summary>
    <DataInterface, ImportExportTitle("1095-C")> Public Interface IExcelRow1095C
        Property TaxId As String
        Property FirstName As String
        Property LastName As String
        Property CompanyName As String
        Property Address1 As String
        Property Address2 As String
        Property City As String
        Property State As String
        Property Zip As String
        ''' <summary>
        ''' Fill assigns these three cell values straight onto the late-bound vm: StartMonth to
        ''' StartMonth, and the other two to index 0 of Coverage and Contribution. The row has one
        ''' column for each, not one per month.
        ''' </summary>
        Property StartMonth As String
        Property CoverageAllMonths As String
        Property ContributionAllMonths As String
    End Interface

    ' The row 001 fills for any of the interfaces; a template tab has only its interface's columns.
    Public Class ExcelRow
        Implements IExcelRowRecipient, IExcelRow1099Nec, IExcelRow1099Misc, IExcelRow1099Int, IExcelRow1099Div, IExcelRow1099G, IExcelRow1099A, IExcelRow1099B, IExcelRow1099C, IExcelRow1099Patr, IExcelRow1099R, IExcelRow1099S, IExcelRow1098, IExcelRow1098E, IExcelRow1098T, IExcelRow5498, IExcelRowW2, IExcelRowW2G, IExcelRowW2C, IExcelRow1095B, IExcelRow1095C
        ''' <summary>
        ''' TaxId through Zip each list all twenty-one interfaces in one Implements clause. One
        ''' auto-property therefore backs IExcelRow1099Nec.TaxId, IExcelRowW2.TaxId and the rest,
        ''' and a value set through any of these interfaces reads back through all the others.
        ''' Adding another row interface means adding it to the class's Implements list and to each
        ''' of these nine clauses; otherwise the class does not compile.
        ''' </summary>
        Public Property TaxId As String Implements IExcelRowRecipient.TaxId, IExcelRow1099Nec.TaxId, IExcelRow1099Misc.TaxId, IExcelRow1099Int.TaxId, IExcelRow1099Div.TaxId, IExcelRow1099G.TaxId, IExcelRow1099A.TaxId, IExcelRow1099B.TaxId, IExcelRow1099C.TaxId, IExcelRow1099Patr.TaxId, IExcelRow1099R.TaxId, IExcelRow1099S.TaxId, IExcelRow1098.TaxId, IExcelRow1098E.TaxId, IExcelRow1098T.TaxId, IExcelRow5498.TaxId, IExcelRowW2.TaxId, IExcelRowW2G.TaxId, IExcelRowW2C.TaxId, IExcelRow1095B.TaxId, IExcelRow1095C.TaxId
        Public Property FirstName As String Implements IExcelRowRecipient.FirstName, IExcelRow1099Nec.FirstName, IExcelRow1099Misc.FirstName, IExcelRow1099Int.FirstName, IExcelRow1099Div.FirstName, IExcelRow1099G.FirstName, IExcelRow1099A.FirstName, IExcelRow1099B.FirstName, IExcelRow1099C.FirstName, IExcelRow1099Patr.FirstName, IExcelRow1099R.FirstName, IExcelRow1099S.FirstName, IExcelRow1098.FirstName, IExcelRow1098E.FirstName, IExcelRow1098T.FirstName, IExcelRow5498.FirstName, IExcelRowW2.FirstName, IExcelRowW2G.FirstName, IExcelRowW2C.FirstName, IExcelRow1095B.FirstName, IExcelRow1095C.FirstName
        Public Property LastName As String Implements IExcelRowRecipient.LastName, IExcelRow1099Nec.LastName, IExcelRow1099Misc.LastName, IExcelRow1099Int.LastName, IExcelRow1099Div.LastName, IExcelRow1099G.LastName, IExcelRow1099A.LastName, IExcelRow1099B.LastName, IExcelRow1099C.LastName, IExcelRow1099Patr.LastName, IExcelRow1099R.LastName, IExcelRow1099S.LastName, IExcelRow1098.LastName, IExcelRow1098E.LastName, IExcelRow1098T.LastName, IExcelRow5498.LastName, IExcelRowW2.LastName, IExcelRowW2G.LastName, IExcelRowW2C.LastName, IExcelRow1095B.LastName, IExcelRow1095C.LastName
        Public Property CompanyName As String Implements IExcelRowRecipient.CompanyName, IExcelRow1099Nec.CompanyName, IExcelRow1099Misc.CompanyName, IExcelRow1099Int.CompanyName, IExcelRow1099Div.CompanyName, IExcelRow1099G.CompanyName, IExcelRow1099A.CompanyName, IExcelRow1099B.CompanyName, IExcelRow1099C.CompanyName, IExcelRow1099Patr.CompanyName, IExcelRow1099R.CompanyName, IExcelRow1099S.CompanyName, IExcelRow1098.CompanyName, IExcelRow1098E.CompanyName, IExcelRow1098T.CompanyName, IExcelRow5498.CompanyName, IExcelRowW2.CompanyName, IExcelRowW2G.CompanyName, IExcelRowW2C.CompanyName, IExcelRow1095B.CompanyName, IExcelRow1095C.CompanyName
        Public Property Address1 As String Implements IExcelRowRecipient.Address1, IExcelRow1099Nec.Address1, IExcelRow1099Misc.Address1, IExcelRow1099Int.Address1, IExcelRow1099Div.Address1, IExcelRow1099G.Address1, IExcelRow1099A.Address1, IExcelRow1099B.Address1, IExcelRow1099C.Address1, IExcelRow1099Patr.Address1, IExcelRow1099R.Address1, IExcelRow1099S.Address1, IExcelRow1098.Address1, IExcelRow1098E.Address1, IExcelRow1098T.Address1, IExcelRow5498.Address1, IExcelRowW2.Address1, IExcelRowW2G.Address1, IExcelRowW2C.Address1, IExcelRow1095B.Address1, IExcelRow1095C.Address1
        Public Property Address2 As String Implements IExcelRowRecipient.Address2, IExcelRow1099Nec.Address2, IExcelRow1099Misc.Address2, IExcelRow1099Int.Address2, IExcelRow1099Div.Address2, IExcelRow1099G.Address2, IExcelRow1099A.Address2, IExcelRow1099B.Address2, IExcelRow1099C.Address2, IExcelRow1099Patr.Address2, IExcelRow1099R.Address2, IExcelRow1099S.Address2, IExcelRow1098.Address2, IExcelRow1098E.Address2, IExcelRow1098T.Address2, IExcelRow5498.Address2, IExcelRowW2.Address2, IExcelRowW2G.Address2, IExcelRowW2C.Address2, IExcelRow1095B.Address2, IExcelRow1095C.Address2
        Public Property City As String Implements IExcelRowRecipient.City, IExcelRow1099Nec.City, IExcelRow1099Misc.City, IExcelRow1099Int.City, IExcelRow1099Div.City, IExcelRow1099G.City, IExcelRow1099A.City, IExcelRow1099B.City, IExcelRow1099C.City, IExcelRow1099Patr.City, IExcelRow1099R.City, IExcelRow1099S.City, IExcelRow1098.City, IExcelRow1098E.City, IExcelRow1098T.City, IExcelRow5498.City, IExcelRowW2.City, IExcelRowW2G.City, IExcelRowW2C.City, IExcelRow1095B.City, IExcelRow1095C.City
        Public Property State As String Implements IExcelRowRecipient.State, IExcelRow1099Nec.State, IExcelRow1099Misc.State, IExcelRow1099Int.State, IExcelRow1099Div.State, IExcelRow1099G.State, IExcelRow1099A.State, IExcelRow1099B.State, IExcelRow1099C.State, IExcelRow1099Patr.State, IExcelRow1099R.State, IExcelRow1099S.State, IExcelRow1098.State, IExcelRow1098E.State, IExcelRow1098T.State, IExcelRow5498.State, IExcelRowW2.State, IExcelRowW2G.State, IExcelRowW2C.State, IExcelRow1095B.State, IExcelRow1095C.State
        Public Property Zip As String Implements IExcelRowRecipient.Zip, IExcelRow1099Nec.Zip, IExcelRow1099Misc.Zip, IExcelRow1099Int.Zip, IExcelRow1099Div.Zip, IExcelRow1099G.Zip, IExcelRow1099A.Zip, IExcelRow1099B.Zip, IExcelRow1099C.Zip, IExcelRow1099Patr.Zip, IExcelRow1099R.Zip, IExcelRow1099S.Zip, IExcelRow1098.Zip, IExcelRow1098E.Zip, IExcelRow1098T.Zip, IExcelRow5498.Zip, IExcelRowW2.Zip, IExcelRowW2G.Zip, IExcelRowW2C.Zip, IExcelRow1095B.Zip, IExcelRow1095C.Zip
        ''' <summary>
        ''' From here on, each property lists only the interfaces that declare a member of its name.
        ''' Every new interface member needs a matching Implements entry here, or ExcelRow no longer
        ''' compiles.
        ''' </summary>
        Public Property NonEmployeeCompensation As String Implements IExcelRow1099Nec.NonEmployeeCompensation
        ''' <summary>
        ''' This one property backs both 1099-NEC and 1099-MISC. FederalIncome, FederalTax,
        ''' AmtFederalTax and FedTax are separate properties, so one ExcelRow instance can hold
        ''' different values under each name.
        ''' </summary>
        Public Property FederalTaxWithheld As String Implements IExcelRow1099Nec.FederalTaxWithheld, IExcelRow1099Misc.FederalTaxWithheld
        ''' <summary>
        ''' StateCode1 serves 1099-NEC, 1099-MISC and W-2. It is a different property from State1,
        ''' which serves 1099-INT, 1099-DIV, 1099-G and 1099-R.
        ''' </summary>
        Public Property StateCode1 As String Implements IExcelRow1099Nec.StateCode1, IExcelRow1099Misc.StateCode1, IExcelRowW2.StateCode1
        ''' <summary>
        ''' StateTaxWithheld1 is the widest-shared state property, with six interfaces: both the
        ''' StateCode1 group except W-2 and the State1 group.
        ''' </summary>
        Public Property StateTaxWithheld1 As String Implements IExcelRow1099Nec.StateTaxWithheld1, IExcelRow1099Misc.StateTaxWithheld1, IExcelRow1099Int.StateTaxWithheld1, IExcelRow1099Div.StateTaxWithheld1, IExcelRow1099G.StateTaxWithheld1, IExcelRow1099R.StateTaxWithheld1
        Public Property StateIncome1 As String Implements IExcelRow1099Nec.StateIncome1, IExcelRow1099Misc.StateIncome1, IExcelRowW2.StateIncome1
        ''' <summary>
        ''' AccountNumber is implemented for fifteen interfaces. Recipient, W-2, W-2G, W-2C, 1095-B
        ''' and 1095-C do not declare it, and a W-2 row uses ControlNo instead.
        ''' </summary>
        Public Property AccountNumber As String Implements IExcelRow1099Nec.AccountNumber, IExcelRow1099Misc.AccountNumber, IExcelRow1099Int.AccountNumber, IExcelRow1099Div.AccountNumber, IExcelRow1099G.AccountNumber, IExcelRow1099A.AccountNumber, IExcelRow1099B.AccountNumber, IExcelRow1099C.AccountNumber, IExcelRow1099Patr.AccountNumber, IExcelRow1099R.AccountNumber, IExcelRow1099S.AccountNumber, IExcelRow1098.AccountNumber, IExcelRow1098E.AccountNumber, IExcelRow1098T.AccountNumber, IExcelRow5498.AccountNumber
        Public Property Rents As String Implements IExcelRow1099Misc.Rents
        Public Property Royalties As String Implements IExcelRow1099Misc.Royalties
        Public Property OtherIncome As String Implements IExcelRow1099Misc.OtherIncome
        Public Property InterestIncome As String Implements IExcelRow1099Int.InterestIncome
        Public Property EarlyWithdrawal As String Implements IExcelRow1099Int.EarlyWithdrawal
        Public Property FederalIncome As String Implements IExcelRow1099Int.FederalIncome
        ''' <summary>
        ''' State1 backs 1099-INT, 1099-DIV, 1099-G and 1099-R. StateCode1 is a separate property,
        ''' so each of these tabs names its state column State1.
        ''' </summary>
        Public Property State1 As String Implements IExcelRow1099Int.State1, IExcelRow1099Div.State1, IExcelRow1099G.State1, IExcelRow1099R.State1
        Public Property TotalDividends As String Implements IExcelRow1099Div.TotalDividends
        Public Property QualifiedDividends As String Implements IExcelRow1099Div.QualifiedDividends
        Public Property TotalCapital As String Implements IExcelRow1099Div.TotalCapital
        Public Property FederalTax As String Implements IExcelRow1099Div.FederalTax
        Public Property AmtUnemployment As String Implements IExcelRow1099G.AmtUnemployment
        Public Property AmtStateRefunds As String Implements IExcelRow1099G.AmtStateRefunds
        ''' <summary>
        ''' AmtFederalTax backs five interfaces: 1099-G, 1099-B, 1099-PATR, 1099-R and W-2G.
        ''' </summary>
        Public Property AmtFederalTax As String Implements IExcelRow1099G.AmtFederalTax, IExcelRow1099B.AmtFederalTax, IExcelRow1099Patr.AmtFederalTax, IExcelRow1099R.AmtFederalTax, IExcelRowW2G.AmtFederalTax
        Public Property AcquisitionDate As String Implements IExcelRow1099A.AcquisitionDate
        Public Property AmtBalance As String Implements IExcelRow1099A.AmtBalance
        ''' <summary>
        ''' AmtFairMarket backs 1099-A, 1099-C and 5498.
        ''' </summary>
        Public Property AmtFairMarket As String Implements IExcelRow1099A.AmtFairMarket, IExcelRow1099C.AmtFairMarket, IExcelRow5498.AmtFairMarket
        Public Property DateSold As String Implements IExcelRow1099B.DateSold
        Public Property AmtProceeds As String Implements IExcelRow1099B.AmtProceeds
        Public Property AmtCost As String Implements IExcelRow1099B.AmtCost
        Public Property EventDate As String Implements IExcelRow1099C.EventDate
        Public Property AmtDebt As String Implements IExcelRow1099C.AmtDebt
        Public Property AmtInterest As String Implements IExcelRow1099C.AmtInterest
        Public Property AmtPatronage As String Implements IExcelRow1099Patr.AmtPatronage
        Public Property AmtNonPatronage As String Implements IExcelRow1099Patr.AmtNonPatronage
        Public Property AmtGrossDistribution As String Implements IExcelRow1099R.AmtGrossDistribution
        Public Property AmtTaxable As String Implements IExcelRow1099R.AmtTaxable
        Public Property DistributionCode As String Implements IExcelRow1099R.DistributionCode
        Public Property ClosingDate As String Implements IExcelRow1099S.ClosingDate
        Public Property AmtGrossProceeds As String Implements IExcelRow1099S.AmtGrossProceeds
        Public Property AmtRealEstateTax As String Implements IExcelRow1099S.AmtRealEstateTax
        ''' <summary>
        ''' The property names follow the interface spelling exactly. Implements only has to name
        ''' the interface member, but matching names keep one identifier across interface and class.
        ''' </summary>
        Public Property Mortage As String Implements IExcelRow1098.Mortage
        Public Property OutStandingMor As String Implements IExcelRow1098.OutStandingMor
        Public Property OriginationDate As String Implements IExcelRow1098.OriginationDate
        Public Property RefundOverpaid As String Implements IExcelRow1098.RefundOverpaid
        Public Property MortgageIns As String Implements IExcelRow1098.MortgageIns
        Public Property PointPaid As String Implements IExcelRow1098.PointPaid
        Public Property AmtLoanInterest As String Implements IExcelRow1098E.AmtLoanInterest
        Public Property AmtQualifiledReceived As String Implements IExcelRow1098T.AmtQualifiledReceived
        Public Property AmtAdjustmentsYear As String Implements IExcelRow1098T.AmtAdjustmentsYear
        Public Property AmtScholarships As String Implements IExcelRow1098T.AmtScholarships
        Public Property AmtIraContributions As String Implements IExcelRow5498.AmtIraContributions
        Public Property AmtRollover As String Implements IExcelRow5498.AmtRollover
        Public Property AmtRothIraConversion As String Implements IExcelRow5498.AmtRothIraConversion
        Public Property Wages As String Implements IExcelRowW2.Wages
        Public Property FedTax As String Implements IExcelRowW2.FedTax
        Public Property SsWages As String Implements IExcelRowW2.SsWages
        Public Property SsTax As String Implements IExcelRowW2.SsTax
        Public Property MedicareWagesTips As String Implements IExcelRowW2.MedicareWagesTips
        Public Property MedicareTax As String Implements IExcelRowW2.MedicareTax
        ''' <summary>
        ''' StateId1 and StateWages1 are implemented for W-2 only, though W-2's StateCode1 and
        ''' StateIncome1 are shared with the 1099-NEC and 1099-MISC interfaces.
        ''' </summary>
        Public Property StateId1 As String Implements IExcelRowW2.StateId1
        Public Property StateWages1 As String Implements IExcelRowW2.StateWages1
        Public Property ControlNo As String Implements IExcelRowW2.ControlNo
        Public Property AmtReportWinnings As String Implements IExcelRowW2G.AmtReportWinnings
        Public Property DateWon As String Implements IExcelRowW2G.DateWon
        Public Property AmtWagerWinnings As String Implements IExcelRowW2G.AmtWagerWinnings
        ''' <summary>
        ''' The four W-2C properties belong to that interface alone. None of them stands for the
        ''' corrected year, which the W-2C import supplies separately.
        ''' </summary>
        Public Property WagesReported As String Implements IExcelRowW2C.WagesReported
        Public Property WagesCorrect As String Implements IExcelRowW2C.WagesCorrect
        Public Property FederalTaxReported As String Implements IExcelRowW2C.FederalTaxReported
        Public Property FederalTaxCorrect As String Implements IExcelRowW2C.FederalTaxCorrect
        ''' <summary>
        ''' Like the interface members, these keep their lowercase l and is prefixes. A differently
        ''' cased duplicate name in this class would be a compile error.
        ''' </summary>
        Public Property OriginCoverage As String Implements IExcelRow1095B.OriginCoverage
        Public Property l17FirstName As String Implements IExcelRow1095B.l17FirstName
        Public Property l17LastName As String Implements IExcelRow1095B.l17LastName
        Public Property l17Tin As String Implements IExcelRow1095B.l17Tin
        Public Property l17Dob As String Implements IExcelRow1095B.l17Dob
        Public Property is17AllMonths As String Implements IExcelRow1095B.is17AllMonths
        ''' <summary>
        ''' These three are the properties ExcelImport1095Cvm.Fill reads by literal column name.
        ''' Renaming one here, or in IExcelRow1095C, must be matched in that Fill.
        ''' </summary>
        Public Property StartMonth As String Implements IExcelRow1095C.StartMonth
        Public Property CoverageAllMonths As String Implements IExcelRow1095C.CoverageAllMonths
        Public Property ContributionAllMonths As String Implements IExcelRow1095C.ContributionAllMonths
    End Class
End Namespace
