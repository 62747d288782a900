' PrintTaxForms: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    Public Class PrintTaxForms
        Public ReadOnly Property ACAPrintOrientation As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Shared Property AdditionPrinting As Object

        Public Property bCalvitroHere As Boolean

        Public Property bTestPrint As Boolean

        Public ReadOnly Property CalendarYearFormatSelectToPrint As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property CalvitroMethod As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Shared Property ContinuousForm As Boolean

        Public ReadOnly Property Copy1 As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property Copy2 As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property CopyA As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property CopyB As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property CopyC As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property CopyEmployee As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property CopyEmployer As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property CopyIrs As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property DefaultColumn As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property DefaultLine As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property DefaultThresholdValue As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property DeselectAllRecipients As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Function DisplayAlignment(formType As String) As String
            Throw New NotImplementedException()
        End Function

        Public Sub FormAlignmentList()
            Throw New NotImplementedException()
        End Sub

        Public ReadOnly Property HasToSelectAcaEmployeesToPrint As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property HasToSelectAcaEmployeesToView As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property HasToSelectRecipientsToPrint As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property HasToSelectRecipientsToView As Boolean
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Shared Function IsSameCalendarYear() As Boolean
            Throw New NotImplementedException()
        End Function

        Public Shared Function List1095BToView(items As Integer, arg2 As String) As Object
            Throw New NotImplementedException()
        End Function

        Public Shared Function List1095CToView(items As Integer, arg2 As String) As Object
            Throw New NotImplementedException()
        End Function

        Public Shared Function ListEmployeesToView(items As Integer, arg2 As String) As Object
            Throw New NotImplementedException()
        End Function

        Public Shared Function ListRecipientsToView(items As Integer, arg2 As String) As Object
            Throw New NotImplementedException()
        End Function

        Public Shared ReadOnly Property NoAdditionalPrinting As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Shared ReadOnly Property OneUpPrinting As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property PaperMethod As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Shared Sub PrintAvailable(taxForm As String)
            Throw New NotImplementedException()
        End Sub

        Public Shared Property PrintIndex As Integer

        Public ReadOnly Property PrintingOption As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Sub RemoveTempPdf()
            Throw New NotImplementedException()
        End Sub

        Public ReadOnly Property SearchRecipient As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property SelectAllPayeesToPrint As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property SelectAllPrintedRecipients As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property SelectAllRecipients As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property SelectPayeesToPrint As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property SelectPayer As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property SelectSortOption As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property SelectTaxForm As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property TestPrintTitle As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Shared ReadOnly Property ThreeUpPrinting As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property Title1096 As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property TitleW3 As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Shared ReadOnly Property TwoUpPrinting As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Sub UpdateAlignment(taxFormId As String, lineUpDown As String, leftRight As String, form2Alignment As String)
            Throw New NotImplementedException()
        End Sub

        Public Sub UpdateNullValueW2C()
            Throw New NotImplementedException()
        End Sub

        Public ReadOnly Property ValueOfTransIdForTotals As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public ReadOnly Property ValueOfTransIdForVoid As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property
    End Class
End Namespace
