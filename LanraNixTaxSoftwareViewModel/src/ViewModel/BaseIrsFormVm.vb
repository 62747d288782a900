' BaseIrsFormVm: declared from the View's call sites; bodies of later issues throw NotImplementedException.
Imports System
Imports System.Collections.Generic
Imports System.Data

Namespace ViewModel
    Public Class BaseIrsFormVm
        Protected Sub New()
        End Sub

        Protected Sub New(currentRecipientVm As RecipientVm)
            CurrRecipientVm = currentRecipientVm
        End Sub

        Public Shared Property DtFiler As DataTable

        Public Shared Property DtRecip As DataTable

        Public Shared Property DtTax As DataTable

        Public Shared Function GetCountryName(countryCode As String) As String
            Throw New NotImplementedException()
        End Function

        Public Shared Function GetNumEmpty(arg1 As String) As String
            Throw New NotImplementedException()
        End Function

        Public Shared Function GetStateName(stateOrProvince As String) As String
            Throw New NotImplementedException()
        End Function

        Public Shared ReadOnly Property NoticeActOne As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Shared ReadOnly Property NoticeGeneral As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Shared ReadOnly Property VoidCorrectedForm As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Shared ReadOnly Property VoidEfiledForm As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Shared ReadOnly Property VoidPrintedForm As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Shared ReadOnly Property VoidPrintedW2 As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Shared ReadOnly Property VoidRegularForm As Object
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property CurrFilerId As Integer

        Public Property CurrRecipientVm As RecipientVm

        Public Overridable Sub Delete()
            Throw New NotImplementedException()
        End Sub

        Public Property IsCorrected As Boolean

        Public Property IsVoid As Boolean

        Public Property RecipientId As Integer

        Public Overridable Sub RetrievePayerData(filer As Integer)
            Throw New NotImplementedException()
        End Sub

        Public Overridable Sub RetrieveRecipientData(currRecipientId As Integer, parentFilerId As Integer)
            Throw New NotImplementedException()
        End Sub

        Public Overridable Function RetrieveTaxData(filerId As Object, Optional filer As Object = Nothing, Optional trans As Object = Nothing, Optional getFillingMethod As String = Nothing, Optional stateReported As String = Nothing, Optional stateIdReported As String = Nothing, Optional yearCorrect As String = Nothing) As DataTable
            Throw New NotImplementedException()
        End Function

        Public Overridable ReadOnly Property StrFolder As String
            Get
                Throw New NotImplementedException()
            End Get
        End Property

        Public Property TransId As String

        Public Overridable Function UpdateTaxData(Optional getFormType As String = Nothing) As Dictionary(Of String, String)
            Throw New NotImplementedException()
        End Function

        Public Property AccountNumber As String

        Public Property StateTaxWithheld1 As String

        Public Property StateTaxWithheld2 As String
    End Class
End Namespace
