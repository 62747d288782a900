' IrsForm1094Cvm: the filer's 1094-C transmittal (IrsFormData1094C): Parts I-IV, monthly ALE counts, ALE group members.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Linq
Imports Microsoft.VisualBasic

Namespace ViewModel
    ''' <summary>
    ''' Holds the fields of one filer's 1094-C. UpdateTaxData saves them all in one row keyed by
    ''' CurrFilerId, and Get1095CTotalNumber removes that row once no counted 1095-C remains.
    ''' </summary>
    Public Class IrsForm1094Cvm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm)
        End Sub

        Public Property ALEEINList As List(Of String)

        Public Property ALENameList As List(Of String)

        Public Property CheckEssentialList As List(Of Boolean)

        Public Property CheckEssentialListNo As List(Of Boolean)

        Public Property CheckGroupList As List(Of Boolean)

        Public Property ContactTitle As String

        Public Property Country As Object

        ''' <summary>
        ''' Ein36 to Ein65, along with Name36 to Name65, are read by composed name in
        ''' UpdateTaxData's Part IV loop. Renaming one of them breaks the save only at run time.
        ''' </summary>
        Public Property Ein36 As String

        Public Property Ein37 As String

        Public Property Ein38 As String

        Public Property Ein39 As String

        Public Property Ein40 As String

        Public Property Ein41 As String

        Public Property Ein42 As String

        Public Property Ein43 As String

        Public Property Ein44 As String

        Public Property Ein45 As String

        Public Property Ein46 As String

        Public Property Ein47 As String

        Public Property Ein48 As String

        Public Property Ein49 As String

        Public Property Ein50 As String

        Public Property Ein51 As String

        Public Property Ein52 As String

        Public Property Ein53 As String

        Public Property Ein54 As String

        Public Property Ein55 As String

        Public Property Ein56 As String

        Public Property Ein57 As String

        Public Property Ein58 As String

        Public Property Ein59 As String

        Public Property Ein60 As String

        Public Property Ein61 As String

        Public Property Ein62 As String

        Public Property Ein63 As String

        Public Property Ein64 As String

        Public Property Ein65 As String

        Public ReadOnly Property F1095CInstuction As Object
            Get
                Return "i109495c.pdf"
            End Get
        End Property

        Public Property FilerContactFirstName As String

        Public Property FilerContactLastName As String

        Public Property FilerContactMid As String

        Public Property FilerContactSuffix As String

        ''' <summary>
        ''' Saved to the FILING column as text through CStr.
        ''' </summary>
        Public Property Filing As Integer

        ''' <summary>CountTotal: the filer's finished, non-void 1095-C forms; with none, the filer's 1094-C row is deleted.</summary>
        Public Function Get1095CTotalNumber(filerId As String) As DataTable
            ' filerId arrives as text and goes through CInt, so text that is not a number throws.
            ' Only finished, non-void 1095-C forms of this filer's recipients are counted.
            Dim dt = AcaFormDb.Query("SELECT COUNT(*) AS CountTotal FROM IrsFormData1095C t JOIN Recipient r ON r.Id = t.RecipientId WHERE r.FilerId = @p0 AND t.IsFinished = 1 AND t.IsVoid = 0", CInt(filerId))
            ' When no forms are counted, the filer's 1094-C row is removed; the returned table
            ' still holds CountTotal 0.
            If CInt(dt.Rows(0)("CountTotal")) = 0 Then Delete1094C(CInt(filerId))
            Return dt
        End Function

        ''' <summary>
        ''' Shared by Get1095CTotalNumber and Delete, so both remove the row the same way, keyed by
        ''' filer.
        ''' </summary>
        Private Shared Sub Delete1094C(filerId As Integer)
            LanraNix.Utilities.DbUtils.ExecuteSqLiteNonQuery(Base.DataConnString, LanraNix.Utilities.QueryBuilder.Delete1094C(), {New System.Data.SQLite.SQLiteParameter("@FilerId", filerId)})
        End Sub

        Public Overrides Function RetrieveTaxData(filerId As Object, Optional filer As Object = Nothing, Optional trans As Object = Nothing, Optional getFillingMethod As String = Nothing, Optional stateReported As String = Nothing, Optional stateIdReported As String = Nothing, Optional yearCorrect As String = Nothing) As DataTable
            ' Loads the filer's 1094-C rows into DtTax. UpdateTaxData later reuses the first Id
            ' found for that filer.
            DtTax = AcaFormDb.Query("SELECT * FROM IrsFormData1094C WHERE FilerId = @p0", CInt(filerId))
            Return DtTax
        End Function

        ''' <summary>
        ''' Builds one dictionary of column values and saves it as the filer's 1094-C row. It
        ''' returns an empty dictionary, so this method reports no validation messages.
        ''' </summary>
        Public Overrides Function UpdateTaxData(Optional getFormType As String = Nothing) As Dictionary(Of String, String)
            ' Column names are on the left and properties on the right; FilerContactMid and
            ' ProviderContactMidname fill the MI columns. TotalFormCount falls back to 0 when
            ' Blank gives Nothing, while TotalFormForALE is stored exactly as Blank returns it.
            Dim values As New Dictionary(Of String, Object) From {
                {"FilerId", CurrFilerId}, {"FilerContactFirstName", FilerContactFirstName}, {"FilerContactMI", FilerContactMid},
                {"FilerContactLastName", FilerContactLastName}, {"FilerContactSuffix", FilerContactSuffix}, {"ProviderName", ProviderName},
                {"ProviderEin", ProviderEin}, {"ProviderStreet", ProviderStreet}, {"ProviderCity", ProviderCity}, {"ProviderState", ProviderState},
                {"ProviderPostal", ProviderPostal}, {"ProviderContactFirstName", ProviderContactFirstName}, {"ProviderContactMI", ProviderContactMidname},
                {"ProviderContactLastName", ProviderContactLastName}, {"ProviderContactSuffix", ProviderContactSuffix}, {"ProviderPhone", ProviderPhone},
                {"TotalFormCount", If(AcaFormDb.Blank(TotalFormCount), 0)}, {"IsAuthoritative", IsAuthoritative}, {"TotalFormForALE", AcaFormDb.Blank(TotalFormForALE)},
                {"IsMemberALEgroup", IsMemberALEgroup}, {"IsQualifyingOffer", IsQualifyingOffer}, {"IsSection4980h", IsSection4980H},
                {"Is98percent", Is98Percent}, {"ContactTitle", ContactTitle}, {"IsCorrected", IsCorrected}, {"FILING", CStr(Filing)},
                {"IsReserved", IsReserved}, {"ProviderReserved", ProviderReserved}}
            ' Runs once for "AllMonths" and once per entry of AcaFormDb.Months. Column names use
            ' the month text as given, but the property for "Oct" is spelt "Otc". For m = "Oct",
            ' the column P3OctEssentialOffer is read from P3OtcEssentitalOffer. Each month text
            ' must match a property name exactly, such as "April", "July", "June" or "Jan",
            ' because CallByName is late-bound and an unknown name throws at run time.
            For Each m In {"AllMonths"}.Concat(AcaFormDb.Months)
                Dim p = "P3" & If(m = "Oct", "Otc", m)
                ' The offer and aggregated-group flags are stored as read; the two counts go
                ' through CStr and Blank.
                values("P3" & m & "EssentialOffer") = CallByName(Me, p & "EssentitalOffer", CallType.Get)
                values("P3" & m & "Section4980hCount") = AcaFormDb.Blank(CStr(CallByName(Me, p & "Section4980HCount", CallType.Get)))
                values("P3" & m & "ALEmemberCount") = AcaFormDb.Blank(CStr(CallByName(Me, p & "ALEmemberCount", CallType.Get)))
                values("P3" & m & "AggregatedGroup") = CallByName(Me, p & "AggregatedGroup", CallType.Get)
            Next
            For line = 36 To 65
                values("P4L" & line & "Name") = CallByName(Me, "Name" & line, CallType.Get)
                values("P4L" & line & "EIN") = CallByName(Me, "Ein" & line, CallType.Get)
            Next
            ' With no Id yet, the filer's existing row is reused. So saving a form that was loaded
            ' without its Id updates that row instead of adding a second 1094-C.
            If Id = 0 Then
                Dim row = AcaFormDb.Query("SELECT Id FROM IrsFormData1094C WHERE FilerId = @p0", CurrFilerId)
                If row.Rows.Count > 0 Then Id = CInt(row.Rows(0)(0))
            End If
            ' Id takes Save's result, and the next call passes it back in as the row to save.
            Id = AcaFormDb.Save("IrsFormData1094C", Id, values)
            Return New Dictionary(Of String, String)
        End Function

        ''' <summary>
        ''' Removes by filer rather than by Id, then resets Id to 0. The next UpdateTaxData then
        ''' looks the row up again and, finding none, saves with Id 0.
        ''' </summary>
        Public Overrides Sub Delete()
            Delete1094C(CurrFilerId)
            Id = 0
        End Sub

        ''' <summary>
        ''' 0 until a row for this filer is found or saved.
        ''' </summary>
        Public Property Id As Integer

        Public Property Is98Percent As Boolean

        Public Property IsAuthoritative As Boolean

        Public Property IsMemberALEgroup As Boolean

        Public Property IsQualifyingOffer As Boolean

        Public Property IsReserved As Boolean

        Public Property IsSection4980H As Boolean

        Public Property Name36 As String

        Public Property Name37 As String

        Public Property Name38 As String

        Public Property Name39 As String

        Public Property Name40 As String

        Public Property Name41 As String

        Public Property Name42 As String

        Public Property Name43 As String

        Public Property Name44 As String

        Public Property Name45 As String

        Public Property Name46 As String

        Public Property Name47 As String

        Public Property Name48 As String

        Public Property Name49 As String

        Public Property Name50 As String

        Public Property Name51 As String

        Public Property Name52 As String

        Public Property Name53 As String

        Public Property Name54 As String

        Public Property Name55 As String

        Public Property Name56 As String

        Public Property Name57 As String

        Public Property Name58 As String

        Public Property Name59 As String

        Public Property Name60 As String

        Public Property Name61 As String

        Public Property Name62 As String

        Public Property Name63 As String

        Public Property Name64 As String

        Public Property Name65 As String

        ''' <summary>
        ''' The P3 properties are read by composed name in UpdateTaxData. The October ones are spelt
        ''' "Otc" and the offer ones "EssentitalOffer" to match that loop, so renaming any of them
        ''' breaks the save only at run time.
        ''' </summary>
        Public Property P3AllMonthsAggregatedGroup As Boolean

        Public Property P3AllMonthsALEmemberCount As String

        Public Property P3AllMonthsEssentitalOffer As Boolean

        Public Property P3AllMonthsSection4980HCount As String

        Public Property P3AprilAggregatedGroup As Boolean

        Public Property P3AprilALEmemberCount As String

        Public Property P3AprilEssentitalOffer As Boolean

        Public Property P3AprilSection4980HCount As String

        Public Property P3AugAggregatedGroup As Boolean

        Public Property P3AugALEmemberCount As String

        Public Property P3AugEssentitalOffer As Boolean

        Public Property P3AugSection4980HCount As String

        Public Property P3DecAggregatedGroup As Boolean

        Public Property P3DecALEmemberCount As String

        Public Property P3DecEssentitalOffer As Boolean

        Public Property P3DecSection4980HCount As String

        Public Property P3FebAggregatedGroup As Boolean

        Public Property P3FebALEmemberCount As String

        Public Property P3FebEssentitalOffer As Boolean

        Public Property P3FebSection4980HCount As String

        Public Property P3JanAggregatedGroup As Boolean

        Public Property P3JanALEmemberCount As String

        Public Property P3JanEssentitalOffer As Boolean

        Public Property P3JanSection4980HCount As String

        Public Property P3JulyAggregatedGroup As Boolean

        Public Property P3JulyALEmemberCount As String

        Public Property P3JulyEssentitalOffer As Boolean

        Public Property P3JulySection4980HCount As String

        Public Property P3JuneAggregatedGroup As Boolean

        Public Property P3JuneALEmemberCount As String

        Public Property P3JuneEssentitalOffer As Boolean

        Public Property P3JuneSection4980HCount As String

        Public Property P3MarAggregatedGroup As Boolean

        Public Property P3MarALEmemberCount As String

        Public Property P3MarEssentitalOffer As Boolean

        Public Property P3MarSection4980HCount As String

        Public Property P3MayAggregatedGroup As Boolean

        Public Property P3MayALEmemberCount As String

        Public Property P3MayEssentitalOffer As Boolean

        Public Property P3MaySection4980HCount As String

        Public Property P3NovAggregatedGroup As Boolean

        Public Property P3NovALEmemberCount As String

        Public Property P3NovEssentitalOffer As Boolean

        Public Property P3NovSection4980HCount As String

        Public Property P3OtcAggregatedGroup As Boolean

        Public Property P3OtcALEmemberCount As String

        Public Property P3OtcEssentitalOffer As Boolean

        Public Property P3OtcSection4980HCount As String

        Public Property P3SepAggregatedGroup As Boolean

        Public Property P3SepALEmemberCount As String

        Public Property P3SepEssentitalOffer As Boolean

        Public Property P3SepSection4980HCount As String

        Public Property Postal As String

        Public Property ProviderCity As String

        Public Property ProviderContactFirstName As String

        Public Property ProviderContactLastName As String

        Public Property ProviderContactMidname As String

        Public Property ProviderContactSuffix As String

        Public Property ProviderEin As String

        Public Property ProviderName As String

        Public Property ProviderPhone As String

        Public Property ProviderPostal As Object

        Public Property ProviderReserved As Boolean

        Public Property ProviderState As String

        Public Property ProviderStreet As String

        Public Property Section4980HList As List(Of String)

        Public Property TotalALEList As List(Of String)

        Public Property TotalFormCount As String

        Public Property TotalFormForALE As String
    End Class
End Namespace
