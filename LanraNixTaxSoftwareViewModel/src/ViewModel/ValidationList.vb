' ValidationList: amount text helpers of the tax-form controls.
Imports System
Imports System.Globalization
Imports System.Runtime.CompilerServices
Imports LanraNix.Utilities

Namespace ViewModel
    Public Module ValidationList
        ''' <summary>A number as "#,##0.00"; zero gives "" unless keepZero; text that is no number is returned as given.</summary>
        Public Function FormatNumber(value As String, Optional keepZero As Boolean = Nothing) As String
            Dim amount As Decimal
            If Not Decimal.TryParse(If(value, String.Empty).Trim(), NumberStyles.Number, CultureInfo.CurrentCulture, amount) Then Return value
            If amount = 0D AndAlso Not keepZero Then Return String.Empty
            Return amount.ToString("#,##0.00", CultureInfo.CurrentCulture)
        End Function

        ''' <summary>True for an amount, negatives also in parentheses.</summary>
        Public Function IsValid1099BAmount(tempAmt As String) As Boolean
            Dim amount As Decimal
            Return Decimal.TryParse(tempAmt, NumberStyles.Number Or NumberStyles.AllowParentheses, CultureInfo.CurrentCulture, amount)
        End Function

        <Extension>
        Public Function TrimCommaSeparator(value As String) As String
            Return StringUtil.TrimComma(value)
        End Function
    End Module
End Namespace
