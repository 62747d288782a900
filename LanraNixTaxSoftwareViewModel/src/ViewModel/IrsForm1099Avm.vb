' IrsForm1099Avm: the form's boxes, kept in its IrsFormData table by BaseIrsFormVm.
Imports System

Namespace ViewModel
    ''' <summary>
    ''' Binds the 1099-A boxes to IrsFormData1099A. Each entry in the list is a single name, with no
    ''' A:B pairs.
    ''' </summary>
    Public Class IrsForm1099Avm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm, "IrsFormData1099A",
                       "IsCorrected, IsVoid, AcquisitionDate, AmtBalance, AmtFairMarket, IsLiabilities, Desc1, Desc2, Desc3, AccountNumber")
        End Sub

        Public Property AcquisitionDate As String

        Public Property AmtBalance As String

        Public Property AmtFairMarket As String

        Public Property Desc1 As String

        Public Property Desc2 As String

        Public Property Desc3 As String

        Public ReadOnly Property F1099AInstruction As String
            Get
                Return "i1099a and 1099c.pdf"
            End Get
        End Property

        Public Property IsLiabilities As Boolean

        ''' <summary>
        ''' Returns FormFlag's IsPrinted value. Unlike most forms here, this class offers no e-file
        ''' check.
        ''' </summary>
        Public Function IsPrinted1099A(formType As String) As String
            Return FormFlag("IsPrinted")
        End Function
    End Class
End Namespace
