' W2Validator: W-2 amounts, the box 12 code/amount pairs and the social security limits.
Imports System
Imports System.Collections.Generic

Namespace ViewModel
    Public Class W2Validator
        ''' <summary>
        ''' Returns field key to message. Amount format checks come first, then the box 12 pairs,
        ''' then the social security limits. The limit checks depend on the keys the format checks
        ''' left.
        ''' </summary>
        Public Function Valid(vm As IrsFormW2Vm) As Dictionary(Of String, String)
            Dim errors = RecipientFormData.AmountErrors("Wages", vm.Wages, "FedTax", vm.FedTax, "SsWages", vm.SsWages, "SsTax", vm.SsTax,
                "MedicareWagesTips", vm.MedicareWagesTips, "MedicareTax", vm.MedicareTax, "SsTips", vm.SsTips, "AllocatedTips", vm.AllocatedTips,
                "DependentCareBenefits", vm.DependentCareBenefits, "NonqualifiedPlans", vm.NonqualifiedPlans,
                "AmtA", vm.AmtA, "AmtB", vm.AmtB, "AmtC", vm.AmtC, "AmtD", vm.AmtD,
                "StateWages1", vm.StateWages1, "StateWages2", vm.StateWages2, "StateIncome1", vm.StateIncome1, "StateIncome2", vm.StateIncome2,
                "LocalWages1", vm.LocalWages1, "LocalWages2", vm.LocalWages2, "LocalIncome1", vm.LocalIncome1, "LocalIncome2", vm.LocalIncome2)
            ' Both arrays are indexed together, so index i is box 12a to 12d, in that order.
            Dim codes = {vm.CodeA, vm.CodeB, vm.CodeC, vm.CodeD}
            Dim amounts = {vm.AmtA, vm.AmtB, vm.AmtC, vm.AmtD}
            Dim seen As New HashSet(Of String)
            For i = 0 To 3
                ' The letter comes from "a" plus i, so i = 0 gives "Box 12a" and i = 3 gives "Box
                ' 12d". The text doubles as the error key.
                Dim box = "Box 12" & ChrW(AscW("a"c) + i)
                Dim hasCode = Not String.IsNullOrWhiteSpace(codes(i))
                Dim hasAmount = Not String.IsNullOrWhiteSpace(amounts(i))
                ' The three checks can hit the same box, and a later message overwrites an earlier
                ' one under that key.
                If hasCode AndAlso Not hasAmount Then errors(box) = box & ": code " & codes(i) & " needs an amount."
                If hasAmount AndAlso Not hasCode Then errors(box) = box & ": the amount needs a code."
                ' Codes are trimmed and upper-cased before going into the set, so "dd" and "DD "
                ' collide. Only the second occurrence is flagged, because the first Add succeeds.
                If hasCode AndAlso Not seen.Add(codes(i).Trim().ToUpperInvariant()) Then errors(box) = box & ": code " & codes(i) & " is entered twice."
            Next
            ' The sum is taken only when neither field has a format error, so Num parses only text
            ' that AmountErrors accepted. For example, "150,000" plus "20,000" is 170000, which is
            ' then compared with SocialWagesAmount.
            If Not errors.ContainsKey("SsWages") AndAlso Not errors.ContainsKey("SsTips") AndAlso Num(vm.SsWages) + Num(vm.SsTips) > vm.SocialWagesAmount Then
                errors("SsWages") = "The sum of Box 3 and Box 7 must not be greater than " & vm.SocialWages.ToString() & "."
            End If
            If Not errors.ContainsKey("SsTax") AndAlso Num(vm.SsTax) > vm.SocialTaxAmount Then
                errors("SsTax") = "Social Security Tax withheld (Box 4) cannot exceed " & vm.SocialTax.ToString() & "."
            End If
            Return errors
        End Function

        ''' <summary>
        ''' A blank value counts as 0. Commas are removed and the invariant culture is used, so
        ''' "1,234.50" parses as 1234.5.
        ''' </summary>
        Private Shared Function Num(text As String) As Double
            Return If(String.IsNullOrWhiteSpace(text), 0, Double.Parse(text.Replace(",", ""), Globalization.CultureInfo.InvariantCulture))
        End Function
    End Class
End Namespace
