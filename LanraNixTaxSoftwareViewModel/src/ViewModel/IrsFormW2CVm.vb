' IrsFormW2CVm: the W-2C form over IrsFormDataW2C: each box's previously reported and correct value, keyed by the column.
Imports System
Imports System.Collections.Generic
Imports System.Linq

Namespace ViewModel
    ''' <summary>
    ''' Keeps the W-2C boxes in the Values dictionary, not one property per box. Each entry is keyed
    ''' by one of the Reported or Correct column names listed in BoxPairs. UpdateTaxData walks
    ''' BoxPairs and reads each column from Values. It strips thousands separators from amounts and
    ''' writes the whole row through SaveForm, with IsCorrected set to True.
    ''' </summary>
    Public Class IrsFormW2CVm
        Inherits BaseIrsFormVm

        Public Sub New(currentRecipientVm As RecipientVm)
            MyBase.New(currentRecipientVm, "IrsFormDataW2C")
        End Sub

        ''' <summary>The box pairs as (caption, reported column, correct column).</summary>
        Public Shared ReadOnly Property BoxPairs As Tuple(Of String, String, String)() =
            {Box("1 Wages", "Wages"), Box("2 Federal tax", "FederalTax"), Box("3 SS wages", "SSWages"), Box("4 SS tax", "SStax"),
             Box("5 Medicare wages", "MedicareWages"), Box("6 Medicare tax", "MedicareTax"), Box("7 SS tips", "SStips"), Box("8 Allocated tips", "AllocatedTips"),
             Box("10 Dependent care", "DependentCare"), Box("11 Nonqualified plans", "NonqualifiedPlans")}.
            Concat({"A", "B", "C", "D"}.SelectMany(Function(x) {Tuple.Create("12" & x.ToLower() & " Code", "ReportedCode" & x, "CorrectCode" & x), Tuple.Create("12" & x.ToLower() & " Amount", "ReportedAmt" & x, "CorrectAmt" & x)})).
            Concat({"1", "2"}.SelectMany(Function(n) {"StateCode", "StateId", "AmtStateWages", "AmtStateTax", "AmtLocalWages", "AmtLocalTax"}.
                Select(Function(c) Tuple.Create(c & " " & n, c & n & "Reported", c & n & "Correct")))).ToArray()

        ''' <summary>
        ''' Builds both column names from one stem: for example, Box("1 Wages", "Wages") gives ("1
        ''' Wages", "WagesReported", "WagesCorrect"). The box 12 entries put the side first instead,
        ''' so "12a Code" maps to ReportedCodeA and CorrectCodeA.
        ''' </summary>
        Private Shared Function Box(caption As String, column As String) As Tuple(Of String, String, String)
            Return Tuple.Create(caption, column & "Reported", column & "Correct")
        End Function

        ''' <summary>True for the pairs that hold amounts (not codes, state codes or ids).</summary>
        Public Shared Function IsAmount(column As String) As Boolean
            ' Decides by substring: ReportedCodeA, StateCode1Correct and StateId1Reported keep
            ' their text. WagesCorrect and AmtStateWages1Reported count as amounts.
            Return Not (column.Contains("Code") OrElse column.Contains("StateId"))
        End Function

        ''' <summary>
        ''' Keys are case-insensitive, so "sstaxreported" finds the same entry as "SStaxReported".
        ''' </summary>
        Public ReadOnly Property Values As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        Public Property YearCorrected As String

        Public Function IsPrintedW2C() As String
            Return FormFlag("IsPrinted")
        End Function

        Public Function IsEfiledW2C() As String
            Return FormFlag("IsCalviTro")
        End Function

        Public Overrides Function UpdateTaxData(Optional getFormType As String = Nothing) As Dictionary(Of String, String)
            ' Every saved W-2C starts with YearCorrected and with IsCorrected as True, whatever
            ' the inherited IsCorrected holds.
            Dim columns As New List(Of Object) From {"YearCorrected", YearCorrected, "IsCorrected", True}
            For Each pair In BoxPairs
                For Each column In {pair.Item2, pair.Item3}
                    Dim value As String = Nothing
                    ' A column never entered leaves value as Nothing, and that Nothing is passed
                    ' on to SaveForm.
                    Values.TryGetValue(column, value)
                    columns.Add(column)
                    ' Only amounts lose their commas, so "1,234.50" is saved as "1234.50"; codes
                    ' and ids are kept as typed.
                    columns.Add(If(IsAmount(column) AndAlso value IsNot Nothing, value.Replace(",", ""), value))
                Next
            Next
            SaveForm(columns.ToArray())
            Return New Dictionary(Of String, String)
        End Function
    End Class
End Namespace
