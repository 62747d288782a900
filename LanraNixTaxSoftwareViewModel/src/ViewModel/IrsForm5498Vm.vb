' IrsForm5498Vm: the 5498 form over IrsFormData5498.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    ''' <summary>
    ''' Holds the 5498 boxes as properties and writes them as one IrsFormData5498 row through
    ''' SaveForm when UpdateTaxData runs. The constructor gives the base class only the table name,
    ''' so the column names come from the name and value pairs in UpdateTaxData and not from a
    ''' constructor list. IsVoid, IsCorrected and AccountNumber are inherited from BaseIrsFormVm.
    ''' </summary>
    Public Class IrsForm5498Vm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm, "IrsFormData5498")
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

        Public Function IsPrinted5498(formType As String) As String
            Return FormFlag("IsPrinted")
        End Function

        Public Property IsRmd As Boolean

        Public Property IsRothIra As Boolean

        Public Property IsSep As Boolean

        Public Property IsSimple As Boolean

        Public Property YearPostponed As String

        Public Overrides Function UpdateTaxData(Optional getFormType As String = Nothing) As Dictionary(Of String, String)
            ' The arguments are laid out as column name, then value, so each name must be followed
            ' by its own value. Some column spellings differ from the property names (IsIRA,
            ' AmtSEP, DateRMD), and these strings must match the table, not the properties.
            ' DateRmd is converted by RecipientFormData.DateText before it is stored, while
            ' amounts go in as the typed strings.
            SaveForm(
                "IsVoid", IsVoid, "IsCorrected", IsCorrected, "AccountNumber", AccountNumber,
                "AmtIraContributions", AmtIraContributions, "AmtRollover", AmtRollover,
                "AmtRothIraConversion", AmtRothIraConversion, "AmtRecharacterized", AmtRecharacterized,
                "AmtFairMarket", AmtFairMarket, "AmtLifeInsurance", AmtLifeInsurance, "IsIRA", IsIra, "IsSEP", IsSep,
                "IsSIMPLE", IsSimple, "IsRothIRA", IsRothIra, "AmtSEP", AmtSep, "AmtSIMPLE", AmtSimple, "AmtRothIRA", AmtRothIra,
                "IsRMD", IsRmd, "DateRMD", RecipientFormData.DateText(DateRmd), "AmtRMD", AmtRmd, "AmtPostponed", AmtPostponed,
                "YearPostponed", YearPostponed, "CodePostponed", CodePostponed, "AmtRepayments", AmtRepayments,
                "CodeRepayments", CodeRepayments, "AmtAssetFairMarket", AmtAssetFairMarket, "CodeAsset", CodeAsset)
            ' Always returns an empty dictionary, so the save is the only effect of this method.
            Return New Dictionary(Of String, String)
        End Function
    End Class
End Namespace
