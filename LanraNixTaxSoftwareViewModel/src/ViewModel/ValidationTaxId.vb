' ValidationTaxId: the SSN/EIN rules the Filer dialog's messages name.
Imports System
Imports System.Data.SQLite
Imports System.Linq
Imports LanraNix.Utilities

Namespace ViewModel
    Public NotInheritable Class ValidationTaxId
        Private Shared ReadOnly InvalidSsns As String() = {"123456789", "219099999", "078051120"}

        ''' <summary>
        ''' SSN: 9 digits; not 666-, 000-, -00-, -0000, the listed numbers or one repeated digit, and
        ''' (W-2 link, formLink) not 900-999. EIN: 9 digits with a prefix listed in lkupEinValidPrefix.
        ''' </summary>
        Public Shared Function IsValidTaxId(taxId As String, ssn As Boolean, formLink As Boolean) As Boolean
            Dim digits = If(taxId, String.Empty).Replace("-", "")
            If digits.Length <> 9 OrElse Not digits.All(AddressOf Char.IsDigit) Then Return False
            If Not ssn Then
                Return DbUtils.ExecuteSqLiteDataset(Base.DataConnString, "SELECT EinPrefix FROM lkupEinValidPrefix WHERE EinPrefix = @Prefix;",
                                                    {New SQLiteParameter("@Prefix", digits.Substring(0, 2))}).Tables(0).Rows.Count > 0
            End If
            If digits.StartsWith("666") OrElse digits.StartsWith("000") OrElse digits.Substring(3, 2) = "00" OrElse digits.EndsWith("0000") Then Return False
            If InvalidSsns.Contains(digits) OrElse digits.Distinct().Count() = 1 Then Return False
            Return Not (formLink AndAlso digits(0) = "9"c)
        End Function
    End Class
End Namespace
