' ValidatorW2C: the W-2C year, its amounts, and that at least one box is corrected.
Imports System
Imports System.Collections.Generic
Imports System.Linq
Imports System.Text.RegularExpressions

Namespace ViewModel
    Public Class ValidatorW2C
        ''' <summary>
        ''' Returns a map from field key to message, and an empty map means the form passes. Amount
        ''' checks run first, then the year check, and the no-change check runs only when both found
        ''' nothing.
        ''' </summary>
        Public Function Valid(vm As IrsFormW2CVm) As Dictionary(Of String, String)
            ' Reads a column from vm.Values. A missing key and a Nothing value both give an empty
            ' string, and commas are stripped and the text trimmed, so " 1,200.00 " is compared as
            ' "1200.00".
            Dim value = Function(column As String) If(vm.Values.ContainsKey(column), If(vm.Values(column), ""), "").Replace(",", "").Trim()
            ' The second and third items of each BoxPairs entry are flattened into one list of
            ' column names. Only the names that IsAmount accepts go to AmountErrors, as
            ' alternating name/value arguments.
            Dim errors = RecipientFormData.AmountErrors(IrsFormW2CVm.BoxPairs.SelectMany(Function(p) {p.Item2, p.Item3}).
                Where(AddressOf IrsFormW2CVm.IsAmount).SelectMany(Function(c) {c, value(c)}).ToArray())
            If vm.YearCorrected Is Nothing OrElse Not Regex.IsMatch(vm.YearCorrected, "^\d{4}$") Then errors("YearCorrected") = "Box a must contain all 4 digits of the year of the form you are correcting."
            ' When both sides parse as Decimal they are compared as numbers, so "100" equals
            ' "100.00". Otherwise they are compared as text, ignoring case, and two empty strings
            ' count as equal.
            Dim same = Function(a As String, b As String) As Boolean
                           Dim x, y As Decimal
                           If Decimal.TryParse(a, x) AndAlso Decimal.TryParse(b, y) Then Return x = y
                           Return String.Equals(a, b, StringComparison.OrdinalIgnoreCase)
                       End Function
            ' Every pair must be equal for this error to appear, and a pair left blank on both
            ' sides counts as equal.
            If errors.Count = 0 AndAlso IrsFormW2CVm.BoxPairs.All(Function(p) same(value(p.Item2), value(p.Item3))) Then
                errors("NoChange") = "Nothing is corrected: every correct value equals the previously reported one."
            End If
            Return errors
        End Function
    End Class
End Namespace
