' IrsForm1099Svm: the form's boxes, kept in its IrsFormData table by BaseIrsFormVm.
Imports System

Namespace ViewModel
    ''' <summary>
    ''' Holds the 1099-S boxes as plain properties and gives the base class the IrsFormData1099S
    ''' table name and a comma-separated column list, so this class has no UpdateTaxData of its own.
    ''' The other members only read flags through FormFlag or return a fixed instruction file name.
    ''' </summary>
    Public Class IrsForm1099Svm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            ' IsVoid, IsCorrected and AccountNumber appear in the column list without a property
            ' here; the 5498 and W-2G classes use them too, as base-class members.
            MyBase.New(currentRecipientVm, "IrsFormData1099S",
                       "IsVoid, ClosingDate, IsCorrected, AmtGrossProceeds, Description1, Description2, Description3, AmtRealEstateTax, IsServices, IsForeigner, AccountNumber")
        End Sub

        Public Property AmtGrossProceeds As String

        Public Property AmtRealEstateTax As String

        Public Property ClosingDate As String

        Public Property Description1 As String

        Public Property Description2 As String

        Public Property Description3 As String

        Public ReadOnly Property F1099SInstruction As String
            Get
                Return "i1099s.pdf"
            End Get
        End Property

        Public ReadOnly Property IrsForm As Object
            Get
                ' Wraps the single IsCorrected flag in an anonymous object, so a caller reads it
                ' as IrsForm.IsCorrected.
                Return New With {.IsCorrected = FormFlag("IsCorrected")}
            End Get
        End Property

        Public Function IsEfiled1099S(formType As String) As String
            Return FormFlag("IsCalviTro")
        End Function

        Public Property IsForeigner As Boolean

        Public Function IsPrinted1099S(formType As String) As String
            Return FormFlag("IsPrinted")
        End Function

        Public Property IsServices As Boolean
    End Class
End Namespace
