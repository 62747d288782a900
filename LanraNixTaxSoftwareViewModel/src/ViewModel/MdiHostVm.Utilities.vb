' MdiHostVm: the help files (in the program folder), the quick-help file and the web pages the Help menu opens.
Imports System

Namespace ViewModel
    Partial Public Class MdiHostVm
        ''' <summary>
        ''' The three help file names are bare names with no folder; callers resolve them against
        ''' the program folder.
        ''' </summary>
        Public ReadOnly Property Helpfile As String
            Get
                Return "LaserLink.chm"
            End Get
        End Property

        Public ReadOnly Property HelpfileTR As String
            Get
                Return "TaxRight.chm"
            End Get
        End Property

        Public ReadOnly Property HelpFileAca As String
            Get
                Return "ACA.chm"
            End Get
        End Property

        ''' <summary>
        ''' QuickHelp is a file name, while SupportSite and the video pages are full web addresses
        ''' opened as they are.
        ''' </summary>
        Public ReadOnly Property QuickHelp As Object
            Get
                Return "QuickHelp.pdf"
            End Get
        End Property

        Public ReadOnly Property SupportSite As Object
            Get
                Return "https://support.helpdesk.example/hc/en-us"
            End Get
        End Property

        Public ReadOnly Property VideoFile As Object
            Get
                Return "https://support.helpdesk.example/hc/en-us/sections/how-to-videos"
            End Get
        End Property

        Public ReadOnly Property VideoFileAca As Object
            Get
                Return "https://support.helpdesk.example/hc/en-us/sections/aca-how-to-videos"
            End Get
        End Property

        ''' <summary>
        ''' This links to the public IRS page for Form 8809, the request for more time to file
        ''' information returns.
        ''' </summary>
        Public ReadOnly Property ExtensionRequest As Object
            Get
                Return "https://www.irs.gov/forms-pubs/about-form-8809"
            End Get
        End Property

        Public ReadOnly Property BenefitPopup As String
            Get
                Return "Benefits of E-file"
            End Get
        End Property

        ''' <summary>
        ''' These are display labels for the two ACA roll-data choices; the choice itself is made
        ''' elsewhere.
        ''' </summary>
        Public ReadOnly Property AcaRollDataAllCompanies As String
            Get
                Return "All Companies"
            End Get
        End Property

        Public ReadOnly Property AcaRollDataSingleCompany As String
            Get
                Return "Single Company"
            End Get
        End Property

        Public ReadOnly Property PrintHelpTopic As Object
            Get
                ' Unlike the other help topics, which are file-name strings, this returns the
                ' number 1 boxed as Object.
                Return 1
            End Get
        End Property
    End Class
End Namespace
