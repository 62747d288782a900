' PrintTax1095C: prints Form 1095-C through PrintTaxFormBase from its print view, with its boxes as data.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Linq
Imports System.Windows.Forms

Namespace ViewModel
    ''' <summary>
    ''' Prints Form 1095-C through PrintTaxFormBase in the same pattern as PrintTax1095B. The
    ''' constructor hands the base the form name, IrsFormData1095C, the 1095-C print view and the
    ''' box spec. BoxesOf adds the covered individuals of Part III, and the public methods forward
    ''' to Populate, Prepare, Print, PrintInstructions, MaskLast4 and SetPrinted.
    ''' </summary>
    Public Class PrintTax1095C
        Inherits PrintTaxFormBase

        Public Sub New(currentMdiHostVm As MdiHostVm)
            ' The spec has one "14-17" entry for all 12 months and one entry per month, each
            ' listing offer code, employee share, safe-harbor code and ZIP columns in that order.
            ' The month spelling in the column names varies (Jan, April, June, ZipCodeApr), and
            ' each name must match the view's columns exactly.
            MyBase.New(currentMdiHostVm, "1095-C", "IrsFormData1095C", "viewForm1095CPerRecipientPerFiler", "7 Employee's age on January 1=CurrentAge|8 Plan start month=StartMonth|14-17 All 12 Months: offer, employee share, safe harbor, ZIP=CoverageAllMonths,ContributionAllMonths,Section4980hAllMonths,ZipCodeAllMonths|14-17 Jan: offer, employee share, safe harbor, ZIP=CoverageJan,ContributionJan,Section4980hJan,ZipCodeJan|14-17 Feb: offer, employee share, safe harbor, ZIP=CoverageFeb,ContributionFeb,Section4980hFeb,ZipCodeFeb|14-17 Mar: offer, employee share, safe harbor, ZIP=CoverageMar,ContributionMar,Section4980hMar,ZipCodeMar|14-17 April: offer, employee share, safe harbor, ZIP=CoverageApril,ContributionApril,Section4980hApril,ZipCodeApr|14-17 May: offer, employee share, safe harbor, ZIP=CoverageMay,ContributionMay,Section4980hMay,ZipCodeMay|14-17 June: offer, employee share, safe harbor, ZIP=CoverageJune,ContributionJune,Section4980hJune,ZipCodeJune|14-17 July: offer, employee share, safe harbor, ZIP=CoverageJuly,ContributionJuly,Section4980hJuly,ZipCodeJuly|14-17 Aug: offer, employee share, safe harbor, ZIP=CoverageAug,ContributionAug,Section4980hAug,ZipCodeAug|14-17 Sep: offer, employee share, safe harbor, ZIP=CoverageSep,ContributionSep,Section4980hSep,ZipCodeSep|14-17 Oct: offer, employee share, safe harbor, ZIP=CoverageOct,ContributionOct,Section4980hOct,ZipCodeOct|14-17 Nov: offer, employee share, safe harbor, ZIP=CoverageNov,ContributionNov,Section4980hNov,ZipCodeNov|14-17 Dec: offer, employee share, safe harbor, ZIP=CoverageDec,ContributionDec,Section4980hDec,ZipCodeDec|Part III Employer provided self-insured coverage=IsCOVERAGE", 1)
        End Sub

        ''' <summary>
        ''' This flag is Shared, so one value serves all PrintTax1095C instances.
        ''' </summary>
        Public Shared Property BPrintError As Boolean

        ''' <summary>Part III: one line per covered individual, with "All 12 months" or the months covered.</summary>
        Protected Overrides Function BoxesOf(row As DataRow) As List(Of KeyValuePair(Of String, String))
            ' Passes 18 and 30 where PrintTax1095B passes 23 and 40; the base boxes are built
            ' first and handed in.
            Return WithCoveredIndividuals(MyBase.BoxesOf(row), row, 18, 30)
        End Function

        Public Sub PopulateRecipientsForContinuation(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, portrait As Boolean, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            ' Both entry points fill the lists through one Populate call with the same sort,
            ' search and filing method.
            Populate(currFilerId, payees, printed, sort, search, filingMethod)
        End Sub

        Public Sub PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, year As Boolean, state3C As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean)
            Populate(currFilerId, payees, printed, sort, search, filingMethod)
        End Sub

        Public Sub Prepare1095C(compID As String, recipId As String, trans As String)
            Prepare(compID, recipId, trans)
        End Sub

        Public Sub Print1095C(output As String, port As String, printType As String, backPrint As String, cont As String, twipUpDown As String, twipLeftRight As String)
            ' For example, backPrint "" with port "Landscape" prints copy "A" in landscape, and
            ' backPrint "B" with port "Portrait" prints copy "B" in portrait.
            Print(output, If(backPrint = "", "A", backPrint), twipUpDown, twipLeftRight, printType, port = "Landscape")
        End Sub

        Public Sub Print1095CInstructions(output As String, copy As String, orientation As String)
            ' Unlike PrintTax1095B, this passes the caller's output on, so the instructions PDF
            ' can go to a destination other than "View".
            PrintInstructions(output, "i109495c.pdf")
        End Sub

        Public Sub PrintLast4Ssn()
            MaskLast4()
        End Sub

        Public Sub SetNotPrinted1095C(recipId As String, trans As String)
            ' Clears the recipient's printed mark through the base; SetPrinted1095C sets it.
            SetPrinted(recipId, False)
        End Sub

        Public Sub SetPrinted1095C(recipId As String, trans As String)
            SetPrinted(recipId, True)
        End Sub
    End Class
End Namespace
