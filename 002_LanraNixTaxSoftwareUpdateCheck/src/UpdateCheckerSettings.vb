Imports Microsoft.Win32
Imports LanraNix.TaxSoftware.Enums

''' <summary>
''' Per-user update settings, kept under a registry key built from the root, base path and product
''' number constants.
''' </summary>
Public Class UpdateCheckerSettings
    Private Const CsUserRoot As String = "HKEY_CURRENT_USER"
    Private Const CsKeybase As String = "\\Software\\Lorvirel\\AutoUpdate\\"
    Private Const CsDoNotCheckUntil As String = "DoNotCheckUntil"
    Private Const CsAutoUpdateSource As String = "AutoUpdateSource"
    Private Const CsProductId = 31
    ''' <summary>
    ''' Indexed by UpdateCheckerURLSource values; the constructor fills the MainURL and QaURL slots.
    ''' </summary>
    Private AutoUpdateURLs(3) As String

    Dim _autoupdatesource As UpdateCheckerURLSource = UpdateCheckerURLSource.MainURL

    Public Property DoNotCheckUntil As Date

    Public Property AutoUpdateUrl As String

    Public Property UrlSource As UpdateCheckerURLSource

    Public Sub New()
        AutoUpdateURLs(UpdateCheckerURLSource.MainURL) = "https://updates.vendor.example/Service.asmx"
        AutoUpdateURLs(UpdateCheckerURLSource.QaURL) = My.MySettings.Default.LanraNix_TaxSoftware_UpdateCheck_UpdatesService_Service
        DoNotCheckUntil = System.DateTime.Today.AddDays(-1)
    End Sub

    Public Sub LoadSettings()
        ' Reset to yesterday on each load.
        DoNotCheckUntil = Date.Today.AddDays(-1)
        ' When the value is absent from the key, MainURL is used; the result picks the URL by its
        ' integer index.
        _autoupdatesource = Registry.GetValue(CsUserRoot & CsKeybase & CsProductId, CsAutoUpdateSource, UpdateCheckerURLSource.MainURL)
        AutoUpdateUrl = AutoUpdateURLs(Convert.ToInt32(_autoupdatesource))
    End Sub

    ''' <summary>
    ''' Writes only DoNotCheckUntil, under the same per-product key that LoadSettings reads.
    ''' </summary>
    Public Sub SaveSettings()
        Dim key As String = CsUserRoot & CsKeybase & CsProductId
        Registry.SetValue(key, CsDoNotCheckUntil, DoNotCheckUntil)
    End Sub

End Class
