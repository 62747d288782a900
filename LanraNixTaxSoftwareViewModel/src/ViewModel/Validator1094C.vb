' Validator1094C: EINs as 12-3456789, each Part IV EIN with its ALE member's name, counts in whole numbers.
Imports System
Imports System.Collections.Generic
Imports System.Linq
Imports System.Text.RegularExpressions
Imports Microsoft.VisualBasic

Namespace ViewModel
    Public Class Validator1094C
        ''' <summary>
        ''' Returns messages keyed by property name; an empty dictionary means the form passes.
        ''' </summary>
        Public Function Valid(vm As IrsForm1094Cvm) As Dictionary(Of String, String)
            Dim errors As New Dictionary(Of String, String)
            ' Blank or null counts as valid; both 12-3456789 and 123456789 match.
            Dim isEin = Function(v As String) String.IsNullOrEmpty(v) OrElse Regex.IsMatch(v, "^\d{2}-?\d{7}$")
            If Not isEin(vm.ProviderEin) Then errors("ProviderEin") = "Line 10: the EIN must be 9 digits (12-3456789)."
            ' Reads Ein36 to Ein65 and Name36 to Name65 by name through CallByName, so a renamed
            ' property fails at run time with MissingMemberException.
            For line = 36 To 65
                Dim ein = CStr(CallByName(vm, "Ein" & line, CallType.Get))
                If Not isEin(ein) Then errors("Ein" & line) = "Line " & line & ": the EIN must be 9 digits (12-3456789)."
                ' The ALE member name is required only when that line has an EIN.
                If Not String.IsNullOrEmpty(ein) AndAlso String.IsNullOrEmpty(CStr(CallByName(vm, "Name" & line, CallType.Get))) Then errors("Name" & line) = "Line " & line & ": the name of the ALE member is required."
            Next
            ' Null lists become empty, so a missing list adds no values.
            Dim counts = {vm.TotalFormForALE, vm.P3AllMonthsALEmemberCount, vm.P3AllMonthsSection4980HCount}.Concat(If(vm.TotalALEList, New List(Of String))).Concat(If(vm.Section4980HList, New List(Of String)))
            ' Values are trimmed first: " 7 " passes, while "1.5" or "-3" fails; all count errors
            ' share the one key Counts.
            If counts.Any(Function(c) Not String.IsNullOrEmpty(c) AndAlso Not Regex.IsMatch(c.Trim(), "^\d+$")) Then errors("Counts") = "Lines 20-35: counts must be whole numbers."
            Return errors
        End Function
    End Class
End Namespace
