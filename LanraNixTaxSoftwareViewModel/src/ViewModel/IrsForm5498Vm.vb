' IrsForm5498Vm: the 5498 form over IrsFormData5498.
Imports System
Imports System.Collections.Generic
Imports System.Data

Namespace ViewModel
    Public Class IrsForm5498Vm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm)
        End Sub

        Public Property AmtAssetFairMarket As String

        Public Property AmtFairMarket As String

        Public Property AmtIraContributions As String

        Public Property AmtLifeInsurance As String

        Public Property AmtPostponed As String

        Public Property AmtRecharacterized As String

        Public Property AmtRepayments As String

        Public Property AmtRmd As String

        Public Property AmtRollover As String

        Public Property AmtRothIra As String

        Public Property AmtRothIraConversion As String

        Public Property AmtSep As String

        Public Property AmtSimple As String

        Public Property CodeAsset As String

        Public Property CodePostponed As String

        Public Property CodeRepayments As String

        Public Property DateRmd As String

        Public ReadOnly Property F1099RInstruction As Object
            Get
                Return "i1099r and 5498.pdf"
            End Get
        End Property

        Public Property IsIra As Boolean

        Public Function IsPrinted5498(arg1 As String) As String
            Return RecipientFormData.Flag(Table, "IsPrinted", TransId)
        End Function

        Public Property IsRmd As Boolean

        Public Property IsRothIra As Boolean

        Public Property IsSep As Boolean

        Public Property IsSimple As Boolean

        Public Property YearPostponed As String

        Private Const Table As String = "IrsFormData5498"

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
                "IsVoid", IsVoid, "IsCorrected", IsCorrected, "AccountNumber", AccountNumber,
                "AmtIraContributions", AmtIraContributions, "AmtRollover", AmtRollover,
                "AmtRothIraConversion", AmtRothIraConversion, "AmtRecharacterized", AmtRecharacterized,
                "AmtFairMarket", AmtFairMarket, "AmtLifeInsurance", AmtLifeInsurance, "IsIRA", IsIra, "IsSEP", IsSep,
                "IsSIMPLE", IsSimple, "IsRothIRA", IsRothIra, "AmtSEP", AmtSep, "AmtSIMPLE", AmtSimple, "AmtRothIRA", AmtRothIra,
                "IsRMD", IsRmd, "DateRMD", RecipientFormData.DateText(DateRmd), "AmtRMD", AmtRmd, "AmtPostponed", AmtPostponed,
                "YearPostponed", YearPostponed, "CodePostponed", CodePostponed, "AmtRepayments", AmtRepayments,
                "CodeRepayments", CodeRepayments, "AmtAssetFairMarket", AmtAssetFairMarket, "CodeAsset", CodeAsset)
            Return New Dictionary(Of String, String)
        End Function
    End Class
End Namespace
