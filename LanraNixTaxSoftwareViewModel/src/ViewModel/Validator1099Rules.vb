' Validator1099Rules: the box rules the 1099 validators share. Boxes are named by their VM property; a message is keyed by its box.
Imports System.Collections.Generic
Imports System.Globalization
Imports System.Linq
Imports System.Text.RegularExpressions

Namespace ViewModel
    ''' <summary>
    ''' Each validation uses one new instance; every call adds to Errors, and a later message for
    ''' the same box replaces the earlier one.
    ''' </summary>
    Friend NotInheritable Class Validator1099Rules
        Public ReadOnly Errors As New Dictionary(Of String, String)
        Private ReadOnly _vm As BaseIrsFormVm

        Public Sub New(vm As BaseIrsFormVm)
            _vm = vm
        End Sub

        Private Function Value(box As String) As String
            ' Reads the VM property by name; null becomes an empty string and the text is trimmed,
            ' so whitespace-only counts as blank.
            Return If(CStr(CallByName(_vm, box, CallType.Get)), String.Empty).Trim()
        End Function

        Private Shared Function Label(box As String) As String
            ' Puts a space where a lowercase letter meets an uppercase letter or digit:
            ' StateTaxWithheld1 becomes "State Tax Withheld 1".
            Return Regex.Replace(box, "(?<=[a-z])(?=[A-Z0-9])", " ")
        End Function

        Private Shared Function Amount(text As String, ByRef result As Decimal) As Boolean
            ' Uses the invariant culture with no parentheses allowed: "1,234.50" parses, "(5)"
            ' does not.
            Return Decimal.TryParse(text, NumberStyles.Number, CultureInfo.InvariantCulture, result)
        End Function

        Public Sub Required(ParamArray boxes As String())
            ' Blank boxes get "<label> is required."
            For Each box In boxes.Where(Function(b) Value(b) = String.Empty)
                Errors(box) = Label(box) & " is required."
            Next
        End Sub

        ''' <summary>Each amount must be a number; an original form needs one amount above zero, a corrected one may report zeros.</summary>
        Public Sub Amounts(ParamArray boxes As String())
            Dim any As Boolean
            For Each box In boxes.Where(Function(b) Value(b) <> String.Empty)
                Dim result As Decimal
                If Not Amount(Value(box), result) Then
                    Errors(box) = Label(box) & " must be a number."
                ElseIf result <> 0 OrElse _vm.IsCorrected Then
                    any = True
                End If
            Next
            ' Errors.Count covers errors from earlier calls too, so the message appears only on an
            ' otherwise clean form: all boxes blank or zero on an original form gives "Enter at
            ' least one amount greater than zero."
            If Not any AndAlso Errors.Count = 0 Then Errors("Amounts") = If(_vm.IsCorrected, "Enter at least one amount.", "Enter at least one amount greater than zero.")
        End Sub

        ''' <summary>A state line with amounts needs its state, given as a two-letter code.</summary>
        Public Sub StateLine(state As String, ParamArray amounts As String())
            ' A blank state with all of its amounts blank is accepted.
            If Value(state) = String.Empty Then
                If amounts.Any(Function(a) Value(a) <> String.Empty) Then Errors(state) = Label(state) & ": enter the state of the state amounts."
            ElseIf Not Regex.IsMatch(Value(state), "^[A-Za-z]{2}$") Then
                Errors(state) = Label(state) & " must be a two-letter state code."
            End If
        End Sub

        Public Sub Dates(ParamArray boxes As String())
            Dim result As Date
            ' Only the exact two-digit month and day pass, so a month written without its leading
            ' zero is rejected; blank boxes are skipped.
            For Each box In boxes.Where(Function(b) Value(b) <> String.Empty AndAlso Not Date.TryParseExact(Value(b), "MM/dd/yyyy", CultureInfo.InvariantCulture, DateTimeStyles.None, result))
                Errors(box) = Label(box) & " must be a date (MM/DD/YYYY)."
            Next
        End Sub
    End Class
End Namespace
