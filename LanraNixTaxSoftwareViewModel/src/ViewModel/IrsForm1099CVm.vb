' IrsForm1099CVm: the form's boxes, kept in its IrsFormData table by BaseIrsFormVm.
Imports System

Namespace ViewModel
    ''' <summary>
    ''' Binds the 1099-C boxes to IrsFormData1099C. Each list entry is a single name, with no A:B
    ''' pairs.
    ''' </summary>
    Public Class IrsForm1099CVm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm, "IrsFormData1099C",
                       "IsVoid, IsCorrected, EventDate, AmtDebt, AmtInterest, Description1, Description2, IsLiable, EventCode, AmtFairMarket, AccountNumber")
        End Sub

        Public Property AmtDebt As String

        Public Property AmtFairMarket As String

        Public Property AmtInterest As String

        Public Property Description1 As String

        Public Property Description2 As String

        ''' <summary>
        ''' EventCode and EventDate are plain strings, and this class checks neither the code nor
        ''' the date format.
        ''' </summary>
        Public Property EventCode As String

        Public Property EventDate As String

        Public ReadOnly Property F1099CInstruction As Object
            Get
                Return "i1099a and 1099c.pdf"
            End Get
        End Property

        ''' <summary>
        ''' IsEfiled1099C reads the IsCalviTro flag and IsPrinted1099C reads the IsPrinted flag,
        ''' each through FormFlag.
        ''' </summary>
        Public Function IsEfiled1099C(formType As String) As String
            Return FormFlag("IsCalviTro")
        End Function

        Public Property IsLiable As Boolean

        Public Function IsPrinted1099C(formType As String) As String
            Return FormFlag("IsPrinted")
        End Function
    End Class
End Namespace
