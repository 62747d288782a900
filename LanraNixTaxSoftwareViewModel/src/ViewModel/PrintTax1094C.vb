' PrintTax1094C: the 1094-C transmittal of a filer's 1095-C forms, from the 1094-C print view, printed
' through PrintTaxFormBase; its lists are the filer's 1095-C forms.
Imports System
Imports System.Data
Imports System.Data.SQLite
Imports System.Windows.Forms
Imports LanraNix.Utilities

Namespace ViewModel
    ''' <summary>
    ''' Builds and prints the 1094-C transmittal for one filer on top of PrintTaxFormBase. The
    ''' constructor names IrsFormData1095C as the recipient table and gives no print view.
    ''' PopulateRecipientsForPrinting fills the payee lists and then reports whether the filer has
    ''' any 1094-C at all. Prepare1094C loads the filer's summary rows by federal id and sets their
    ''' form count, and Print1094C sends them out. SetPrinted1094C and SetNotPrinted1094C flip one
    ''' recipient's printed mark through the base class.
    ''' </summary>
    Public Class PrintTax1094C
        Inherits PrintTaxFormBase

        Public Sub New(currentMdiHostVm As MdiHostVm)
            ' Each '|'-separated entry pairs a box label with the comma-separated columns that
            ' fill it. Boxes 23 to 35 give the all-months line and then one line per month, each
            ' with the same five column kinds: offer, 4980H count, ALE member count, aggregated
            ' group and relief.
            MyBase.New(currentMdiHostVm, "1094-C", "IrsFormData1095C", Nothing, "18 Total number of Forms 1095-C=TotalFormCount|19 Authoritative transmittal=IsAuthoritative|20 Total Forms 1095-C filed by ALE member=TotalFormForALE|21 Member of aggregated ALE group=IsMemberALEgroup|22 Qualifying offer / 98% offer method=IsQualifyingOffer,Is98percent|Name of person to contact=FilerContactFirstName,FilerContactMI,FilerContactLastName,FilerContactSuffix,ContactTitle|Designated government entity=ProviderName,ProviderEin|23 All 12 Months: offer, FT count, total count, group, relief=P3AllMonthsEssentialOffer,P3AllMonthsSection4980hCount,P3AllMonthsALEmemberCount,P3AllMonthsAggregatedGroup,P3AllMonthsSection4980hRelief|24 Jan: offer, FT count, total count, group, relief=P3JanEssentialOffer,P3JanSection4980hCount,P3JanALEmemberCount,P3JanAggregatedGroup,P3JanSection4980hRelief|25 Feb: offer, FT count, total count, group, relief=P3FebEssentialOffer,P3FebSection4980hCount,P3FebALEmemberCount,P3FebAggregatedGroup,P3FebSection4980hRelief|26 Mar: offer, FT count, total count, group, relief=P3MarEssentialOffer,P3MarSection4980hCount,P3MarALEmemberCount,P3MarAggregatedGroup,P3MarSection4980hRelief|27 April: offer, FT count, total count, group, relief=P3AprilEssentialOffer,P3AprilSection4980hCount,P3AprilALEmemberCount,P3AprilAggregatedGroup,P3AprilSection4980hRelief|28 May: offer, FT count, total count, group, relief=P3MayEssentialOffer,P3MaySection4980hCount,P3MayALEmemberCount,P3MayAggregatedGroup,P3MaySection4980hRelief|29 June: offer, FT count, total count, group, relief=P3JuneEssentialOffer,P3JuneSection4980hCount,P3JuneALEmemberCount,P3JuneAggregatedGroup,P3JuneSection4980hRelief|30 July: offer, FT count, total count, group, relief=P3JulyEssentialOffer,P3JulySection4980hCount,P3JulyALEmemberCount,P3JulyAggregatedGroup,P3JulySection4980hRelief|31 Aug: offer, FT count, total count, group, relief=P3AugEssentialOffer,P3AugSection4980hCount,P3AugALEmemberCount,P3AugAggregatedGroup,P3AugSection4980hRelief|32 Sep: offer, FT count, total count, group, relief=P3SepEssentialOffer,P3SepSection4980hCount,P3SepALEmemberCount,P3SepAggregatedGroup,P3SepSection4980hRelief|33 Oct: offer, FT count, total count, group, relief=P3OctEssentialOffer,P3OctSection4980hCount,P3OctALEmemberCount,P3OctAggregatedGroup,P3OctSection4980hRelief|34 Nov: offer, FT count, total count, group, relief=P3NovEssentialOffer,P3NovSection4980hCount,P3NovALEmemberCount,P3NovAggregatedGroup,P3NovSection4980hRelief|35 Dec: offer, FT count, total count, group, relief=P3DecEssentialOffer,P3DecSection4980hCount,P3DecALEmemberCount,P3DecAggregatedGroup,P3DecSection4980hRelief", 1)
        End Sub

        ''' <summary>
        ''' This flag is Shared, so every PrintTax1094C instance sees the same value.
        ''' </summary>
        Public Shared Property BPrintError As Boolean

        ''' <summary>Fills the lists with the filer's 1095-C forms; returns "Nothing" when the filer has no 1094-C.</summary>
        Public Function PopulateRecipientsForPrinting(currFilerId As Integer, payees As ListBox, printed As ListBox, taxForm As String, sort As String, search As String, isCorrectedChecked As Boolean, filingMethod As Integer, blnOptLeftFrameTopIsChecked As Boolean) As String
            Populate(currFilerId, payees, printed, sort, search, filingMethod)
            ' The lists are filled before this check, so a filer without a 1094-C still gets
            ' populated lists. Only the existence of an IrsFormData1094C row for FilerId is
            ' tested, not its content.
            Dim found = DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "SELECT Id FROM IrsFormData1094C WHERE FilerId = @FilerId", {New SQLiteParameter("@FilerId", currFilerId)}).Tables(0).Rows.Count > 0
            ' The result is the text "Nothing", not a VB Nothing reference. For example, filer 7
            ' with no 1094-C row returns "Nothing", and a filer that has a row returns an empty
            ' string.
            Return If(found, String.Empty, "Nothing")
        End Function

        ''' <summary>The filer's 1094-C with the number of 1095-C forms chosen to go with it (all of them for a correction).</summary>
        Public Sub Prepare1094C(compID As String, items As Integer, isCorrected As Boolean)
            For Each r As DataRow In AddSummary("SELECT * FROM viewForm1094CPerRecipientPerFiler WHERE COMPFEDID = @CompId", New SQLiteParameter("@CompId", compID)).Rows
                ' With items = 12 and no correction, every summary row's TotalFormCount becomes
                ' 12. When isCorrected is set, the count the view supplies is kept.
                If Not isCorrected Then r("TotalFormCount") = items
            Next
        End Sub

        Public Sub Print1094C(output As String, twipUpDown As String, twipLeftRight As String, prtOption As String, opt As String)
            ' The copy is always "A"; only the output, twip offsets and print option come from the
            ' caller.
            Print(output, "A", twipUpDown, twipLeftRight, prtOption)
        End Sub

        Public Sub SetNotPrinted1094C(recipId As String, trans As String)
            SetPrinted(recipId, False)
        End Sub

        Public Sub SetPrinted1094C(recipId As String, trans As String)
            SetPrinted(recipId, True)
        End Sub
    End Class
End Namespace
