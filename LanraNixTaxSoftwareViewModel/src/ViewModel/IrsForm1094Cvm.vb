' IrsForm1094Cvm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Collections.Generic
Imports System.Data

Namespace ViewModel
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
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property FilerContactFirstName As String

        Public Property FilerContactLastName As String

        Public Property FilerContactMid As String

        Public Property FilerContactSuffix As String

        Public Property Filing As Integer

        Public Function Get1095CTotalNumber(filerId As String) As DataTable
            Throw New NotImplementedException()
        End Function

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
