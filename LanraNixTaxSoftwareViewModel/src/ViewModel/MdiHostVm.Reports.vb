' MdiHostVm: the report names the Reports menu preselects in the Reports dialog, and its help topic.
Imports System

Namespace ViewModel
    Partial Public Class MdiHostVm
        ''' <summary>
        ''' These getters return constant strings and read no state, so any MdiHostVm instance gives
        ''' the same names.
        ''' </summary>
        Public ReadOnly Property ReportMaster As String
            Get
                Return "List of Payers Report"
            End Get
        End Property

        Public ReadOnly Property ReportRecipients As String
            Get
                Return "List of Recipients Report"
            End Get
        End Property

        Public ReadOnly Property ReportPayerList As String
            Get
                Return "Payer/Recipient Report"
            End Get
        End Property

        Public ReadOnly Property AcaReportCompanyList As String
            Get
                Return "Company/Employee Report"
            End Get
        End Property

        ''' <summary>
        ''' This is a window title, not a report name like the others.
        ''' </summary>
        Public ReadOnly Property AcaReportTitle As String
            Get
                Return "Companies & Employees Reports"
            End Get
        End Property

        Public ReadOnly Property ReportSummary As String
            Get
                Return "Summary Report"
            End Get
        End Property

        Public ReadOnly Property ReportTotals As String
            Get
                Return "Totals Report"
            End Get
        End Property

        ''' <summary>
        ''' This returns only a topic file name; the help file it belongs to is chosen elsewhere.
        ''' </summary>
        Public ReadOnly Property ReportHelpTopic As Object
            Get
                Return "Reports.htm"
            End Get
        End Property
    End Class
End Namespace
