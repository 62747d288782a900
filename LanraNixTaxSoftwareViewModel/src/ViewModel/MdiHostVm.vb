' MdiHostVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Windows.Forms
Imports LanraNix.TaxSoftware.Enums

Namespace ViewModel
    Partial Public Class MdiHostVm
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

        Public Property BExit As Boolean

        Public Property BInitial As Boolean

        Public Property BTutorial As Boolean

        Public Shared Property BUpdate As Boolean

        Public Property DataConnString As String

        Public Property DefaultPrinter As String

        Public Sub GetData()
            Throw New NotImplementedException()
        End Sub

        Public Sub GoldeMasterMessage(arg1 As String)
            Throw New NotImplementedException()
        End Sub

        Public ReadOnly Property IsWebServiceExist As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property ListOfStatesOrProvinces As IEnumerable(Of Object)
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property PayerHelpTopic As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property PrintHelpTopic As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property RecipientHelpTopic As Object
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

        Public Property TaxSoftware As String

        Public Property TopColIndex As Integer

        Public Sub UpdateDetails(qy As String)
            Throw New NotImplementedException()
        End Sub
    End Class
End Namespace
