' MdiHostVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Windows.Forms
Imports LanraNix.TaxSoftware.Enums

Namespace ViewModel
    Partial Public Class MdiHostVm
        Public ReadOnly Property AcaMenuDataText As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property AcaReportCompanyList As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property AcaReportTitle As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property AcaRollDataAllCompanies As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property AcaRollDataSingleCompany As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property Avail1098 As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property Avail1098E As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property Avail1098T As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property Avail1099A As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property Avail1099B As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property Avail1099C As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property Avail1099Div As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property Avail1099G As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property Avail1099Int As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property Avail1099Misc As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property Avail1099Nec As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property Avail1099Patr As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property Avail1099R As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property Avail1099S As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property Avail5498 As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property Avail9594B As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property Avail9594C As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property AvailW2 As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property AvailW2c As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property AvailW2g As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Sub BackupDatabasePriorUpdate()
            Throw New NotImplementedException()
        End Sub

        Public ReadOnly Property BaseUrl_QaDev As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property BaseUrlProd As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property BaseUrlQaProd As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property BenefitPopup As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property BExit As Boolean

        Public Property BInitial As Boolean

        Public Property BTutorial As Boolean

        Public Shared Property BUpdate As Boolean

        Public ReadOnly Property CalvitroAcaAvailable As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property CalvitroAcaPrice As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property CalvitroAvailable As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property CalvitroHelpTopic As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property CalvitroInfoPath As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property CalvitroPrice As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Sub CalvitroSeasonDuration()
            Throw New NotImplementedException()
        End Sub

        Public ReadOnly Property CalvitroSeasonMessage As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Sub CheckCalvitroInfoExist()
            Throw New NotImplementedException()
        End Sub

        Public Function CheckCalvitroPopUp() As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function CheckInternetConnection() As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function CheckRegistration() As String
            Throw New NotImplementedException()
        End Function

        Public Sub CleanUpTempFolder()
            Throw New NotImplementedException()
        End Sub

        Public Sub CompactDb()
            Throw New NotImplementedException()
        End Sub

        Public ReadOnly Property CorrectionOnCalvitro As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Sub CreateExportPayerTable()
            Throw New NotImplementedException()
        End Sub

        Public Sub CreateTitleVersionInSetting()
            Throw New NotImplementedException()
        End Sub

        Public Property DataConnString As String

        Public Property DefaultPrinter As String

        Public ReadOnly Property DevQaSite As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property ExcelImportHelpTopic As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property ExtensionRequest As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property FormAvailable As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Function GetApplicationSettings() As String
            Throw New NotImplementedException()
        End Function

        Public Function GetCalviTro1Site(productKey As String) As String
            Throw New NotImplementedException()
        End Function

        Public Sub GoldeMasterMessage(arg1 As String)
            Throw New NotImplementedException()
        End Sub

        Public ReadOnly Property Helpfile As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property HelpFileAca As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property HelpfileTR As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property ImportAvailable As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property InternetConnection As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property IsAcaCalvitroAvailable As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property IsCalvitroAvailable As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Function IsCalvitroSeasonEnding() As Boolean
            Throw New NotImplementedException()
        End Function

        Public Function IsDifferentVersion(currentVersion As String) As Boolean
            Throw New NotImplementedException()
        End Function

        Public ReadOnly Property IsExistedVersion As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property IsImportAvailable As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Function IsInternetConnected() As Boolean
            Throw New NotImplementedException()
        End Function

        Public ReadOnly Property IsPrintingAvailable As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Function IsQAUpdateSite() As Boolean
            Throw New NotImplementedException()
        End Function

        Public ReadOnly Property IsWebServiceExist As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property LoginToExport As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property NoInternetButton As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property PayerHelpTopic As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property PrintAvailable As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property PrintHelpTopic As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property ProductIdAca As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property ProductIdLaserlink As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property ProductIdQaAca As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property ProductIdQaLaserlink As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property ProductIdQaTR As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property ProductIdTR As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property QuickHelp As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property RecipientHelpTopic As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property RegisterSite As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property ReportHelpTopic As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property ReportMaster As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property ReportPayerList As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property ReportRecipients As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property ReportSummary As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property ReportTotals As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property RetrieveCalvitroAccount As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Sub SaveDataPathLocation()
            Throw New NotImplementedException()
        End Sub

        Public ReadOnly Property SoftwareVersion As ApplicationPermissionEnum
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property SupportSite As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property TaxSoftware As String

        Public Sub UpdatePartnerSite()
            Throw New NotImplementedException()
        End Sub

        Public Sub UpdatePreparerEmail(email As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub UpdateTitleVersion(currentVersion As String)
            Throw New NotImplementedException()
        End Sub

        Public ReadOnly Property VideoFile As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property VideoFileAca As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property
    End Class
End Namespace
