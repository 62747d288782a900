' IrsForm1098Evm: the 1098-E form over IrsFormData1098E.
Imports System
Imports System.Collections.Generic
Imports System.Data

Namespace ViewModel
    Public Class IrsForm1098Evm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm)
        End Sub

        Public Property AmtLoanInterest As String

        Public ReadOnly Property F1098TInstruction As Object
            Get
                Return "i1098e and 1098t.pdf"
            End Get
        End Property

        Public Property IsFeeIncluded As Boolean

        Public Function IsPrinted1098E(arg1 As String) As String
            Return RecipientFormData.Flag(Table, "IsPrinted", TransId)
        End Function

        Private Const Table As String = "IrsFormData1098E"

        Public Overrides Sub RetrievePayerData(filer As Integer)
            RecipientFormData.FillPayer(filer)
        End Sub

        Public Overrides Sub RetrieveRecipientData(currRecipientId As Integer, parentFilerId As Integer)
            RecipientFormData.FillRecipient(currRecipientId)
        End Sub

        Public Overrides Function RetrieveTaxData(filerId As Object, Optional filer As Object = Nothing, Optional trans As Object = Nothing, Optional getFillingMethod As String = Nothing, Optional stateReported As String = Nothing, Optional stateIdReported As String = Nothing, Optional yearCorrect As String = Nothing) As DataTable
            Return RecipientFormData.FillRecipient(CInt(filerId), Table, CStr(trans))
        End Function

        Public Overrides Sub Delete()
            RecipientFormData.Delete(Table, TransId)
        End Sub

        Public Overrides Function UpdateTaxData(Optional getFormType As String = Nothing) As Dictionary(Of String, String)
            TransId = RecipientFormData.Save(Table, RecipientId, TransId,
                "IsVoid", IsVoid, "IsCorrected", IsCorrected, "AccountNumber", AccountNumber, "AmtLoanInterest", AmtLoanInterest,
                "IsFeeIncluded", IsFeeIncluded)
            Return New Dictionary(Of String, String)
        End Function
    End Class
End Namespace
