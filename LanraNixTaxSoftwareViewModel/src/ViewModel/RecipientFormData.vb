' RecipientFormData: the date and amount box checks the W-2/W-2G/W-2C/W-3/W-3C/1098/5498 validators and form VMs share.
Imports System
Imports System.Collections.Generic
Imports System.Linq

Namespace ViewModel
    Friend Module RecipientFormData

        ''' <summary>A date box's text when it is a date; the empty mask ("  /  /") and blanks give Nothing.</summary>
        Friend Function DateText(text As String) As String
            Return If(Microsoft.VisualBasic.IsDate(text), text, Nothing)
        End Function

        ''' <summary>Errors for date boxes holding digits that make no date; pairs of field name and text.</summary>
        Friend Function DateErrors(errors As Dictionary(Of String, String), ParamArray fields As String()) As Dictionary(Of String, String)
            For i = 0 To fields.Length - 1 Step 2
                If fields(i + 1) IsNot Nothing AndAlso fields(i + 1).Any(AddressOf Char.IsDigit) AndAlso Not Microsoft.VisualBasic.IsDate(fields(i + 1)) Then
                    errors(fields(i)) = fields(i) & " is not a valid date (MM/DD/YYYY)."
                End If
            Next
            Return errors
        End Function

        ''' <summary>Errors for amount boxes whose text is not a non-negative number; pairs of field name and text.</summary>
        Friend Function AmountErrors(ParamArray fields As String()) As Dictionary(Of String, String)
            Dim errors As New Dictionary(Of String, String)
            For i = 0 To fields.Length - 1 Step 2
                Dim d As Decimal
                If Not String.IsNullOrWhiteSpace(fields(i + 1)) AndAlso
                    (Not Decimal.TryParse(fields(i + 1).Replace(",", ""), Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, d) OrElse d < 0) Then
                    errors(fields(i)) = fields(i) & " must be an amount of zero or more."
                End If
            Next
            Return errors
        End Function
    End Module
End Namespace
