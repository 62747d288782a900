' ExcelUtil: the text rules the form boxes share with the import: a blank TIN box and the 5498 box 13c/14b codes.
Imports System
Imports System.Linq

Namespace ViewModel
    Public NotInheritable Class ExcelUtil
        ''' <summary>Box 13c codes (federally designated disaster, public law, executive order, special combat zone); a code typed the other way round is turned.</summary>
        Public Shared Function ArrangeCode13Of5498(specialCode As String) As String
            Return Arrange(specialCode, "FD", "PL", "EO", "SC")
        End Function

        ''' <summary>Box 14b codes (qualified reservist, birth or adoption, disaster).</summary>
        Public Shared Function ArrangeCode14Of5498(specialCode As String) As String
            Return Arrange(specialCode, "QR", "BA", "DD")
        End Function

        ''' <summary>A TIN box holding no digit (only its mask, "-" or spaces) is empty.</summary>
        Public Shared Function BlankTinInput(value As String) As String
            Return If(value IsNot Nothing AndAlso value.Any(AddressOf Char.IsDigit), value, String.Empty)
        End Function

        Private Shared Function Arrange(code As String, ParamArray codes As String()) As String
            Dim upper = code.ToUpperInvariant()
            Dim turned = New String(upper.Reverse().ToArray())
            Return If(Not codes.Contains(upper) AndAlso codes.Contains(turned), turned, upper)
        End Function
    End Class
End Namespace
