' IrsFormW2GVm: the W-2G form over IrsFormDataW2G.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    ''' <summary>
    ''' Holds the W-2G boxes as properties and saves them as one IrsFormDataW2G row. The constructor
    ''' gives the base class only the table name, and UpdateTaxData lists each column with its value
    ''' for SaveForm. IsVoid and IsCorrected come from BaseIrsFormVm. The instruction file name and
    ''' the IsPrinted flag are read-only helpers.
    ''' </summary>
    Public Class IrsFormW2GVm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm, "IrsFormDataW2G")
        End Sub

        Public Property AmtFederalTax As String

        Public Property AmtReportWinnings As String

        Public Property AmtWagerWinnings As String

        Public Property CashierNumber As String

        Public Property DateWon As String

        Public Property FirstId As String

        Public ReadOnly Property Fw2GInstruction As String
            Get
                Return "iw2g.pdf"
            End Get
        End Property

        Public Function IsPrintedW2G(formType As String) As String
            Return FormFlag("IsPrinted")
        End Function

        Public Property LocalName As String

        Public Property LocalTaxWithheld As String

        Public Property LocalWinnings As String

        Public Property RaceName As String

        Public Property SecondId As String

        Public Property StateId As String

        Public Property StateName As String

        Public Property StateTaxWithheld As String

        Public Property StateWinnings As String

        Public Property TransactionName As String

        ''' <summary>
        ''' WagerType is the only numeric box, and it is saved as the Integer itself, not as text.
        ''' </summary>
        Public Property WagerType As Integer

        Public Property WindowNumber As String

        Public Property WindowTaxId As String

        Public Overrides Function UpdateTaxData(Optional getFormType As String = Nothing) As Dictionary(Of String, String)
            ' Column names and values alternate in the argument list. DateWon is converted by
            ' RecipientFormData.DateText, and every other value goes in as held.
            SaveForm(
                "IsVoid", IsVoid, "IsCorrected", IsCorrected, "AmtReportWinnings", AmtReportWinnings, "DateWon", RecipientFormData.DateText(DateWon),
                "WagerType", WagerType, "AmtFederalTax", AmtFederalTax, "TransactionName", TransactionName, "RaceName", RaceName,
                "AmtWagerWinnings", AmtWagerWinnings, "CashierNumber", CashierNumber, "WindowNumber", WindowNumber,
                "FirstId", FirstId, "SecondId", SecondId, "StateName", StateName, "StateId", StateId,
                "StateWinnings", StateWinnings, "StateTaxWithheld", StateTaxWithheld, "LocalWinnings", LocalWinnings,
                "LocalTaxWithheld", LocalTaxWithheld, "LocalName", LocalName)
            ' Always returns an empty dictionary.
            Return New Dictionary(Of String, String)
        End Function
    End Class
End Namespace
