' Validator1095B: every covered individual (lines 17-34) with a TIN, birth date or month has a first and
' last name, and every named one is covered for all 12 months or for at least one month.
Imports System
Imports System.Collections.Generic
Imports System.Linq
Imports Microsoft.VisualBasic

Namespace ViewModel
    Public Class Validator1095B
        Public Function Valid(vm As IrsForm1095BVm) As Dictionary(Of String, String)
            Dim errors As New Dictionary(Of String, String)
            For line = 17 To 34
                Dim n = line
                Dim text = Function(name As String) CStr(CallByName(vm, "l" & n & name, CallType.Get))
                Dim covered = {"AllMonths"}.Concat(AcaFormDb.Months).Any(Function(m) CBool(CallByName(vm, "is" & n & m, CallType.Get)))
                Dim named = Not String.IsNullOrEmpty(text("FirstName")) AndAlso Not String.IsNullOrEmpty(text("LastName"))
                Dim hasData = covered OrElse Not String.IsNullOrEmpty(text("Tin")) OrElse AcaFormDb.Dob(text("Dob")) IsNot Nothing
                If hasData AndAlso Not named Then
                    errors("Line" & line) = "Line " & line & ": the covered individual's first and last name are required."
                ElseIf named AndAlso Not covered Then
                    errors("Line" & line) = "Line " & line & ": check All 12 Months or the months of coverage."
                End If
            Next
            Return errors
        End Function
    End Class
End Namespace
