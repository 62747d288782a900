' Shared string helpers for tax, phone, date and product-key text. The helpers fall into a few
' groups: strict formatters that reshape complete values, keystroke-style formatters that append a
' separator once the input reaches a set length, character filters that each drop a different
' symbol set, and small conversions for SQL values and quoting. GetFormattedTaxId relies on
' GetLeft, which in turn relies on GetLeft2 for clamping. IncString walks the string right to left
' through IncChr, carrying a rollover flag between them. Most helpers call members on their
' argument, so a Nothing string raises an exception unless a helper guards against it.
Imports System.Text
Imports System.Text.RegularExpressions

Public Module StringUtil

	Public Const DoubleQuotes As String = """"
	Public Const SingleQuotes As String = "'"
	''' <summary>
	''' Holds the same value as SingleQuotes.
	''' </summary>
	Public Const Apostrophe As String = "'"

	Public Function GetFormattedTaxId(taxId As String, isTaxIdSsn As Boolean) As String

		Dim strNewTaxIdRtn As String = String.Empty
		Dim strOldTaxId As String = String.Empty

		' Dashes are stripped and the result is cut to at most 9 characters before any check. For
		' example, "12-3456789" becomes "123456789".
		strOldTaxId = GetLeft(If(taxId, String.Empty).Replace("-", ""), 9)

		Dim convertedValue As Integer

		' Any 9-digit value fits in an Integer, so TryParse succeeds for all-digit input of this
		' length. SSN-style output inserts at 3 and then 6, because the first dash shifts the
		' index: "123456789" becomes "123-45-6789". EIN-style output becomes "12-3456789". Numeric
		' input shorter than 9 characters comes back undashed.
		If (Integer.TryParse(strOldTaxId, convertedValue)) Then
			If (strOldTaxId.Length < 9) Then
				strNewTaxIdRtn = strOldTaxId
			ElseIf (isTaxIdSsn) Then
				strNewTaxIdRtn = strOldTaxId.Insert(3, "-").Insert(6, "-")
			Else
				strNewTaxIdRtn = strOldTaxId.Insert(2, "-")
			End If
		ElseIf (Not String.IsNullOrEmpty(taxId) AndAlso Not IsNumeric(strOldTaxId)) Then
			strNewTaxIdRtn = taxId
		End If

		Return strNewTaxIdRtn
	End Function

	Public Function FormatStringToFormattedNumberString(numberToFormat As String, stringFormat As String) As String

		Dim validatedDecimalNumber As Decimal

		Dim formattedNumberString As String

		' Parsing uses the current culture. Unparsable input, including Nothing, passes through
		' unchanged, so the result is not guaranteed to be a number.
		If (Decimal.TryParse(numberToFormat, validatedDecimalNumber)) Then
			formattedNumberString = validatedDecimalNumber.ToString(stringFormat)
		Else
			formattedNumberString = numberToFormat
		End If

		Return formattedNumberString

	End Function

	''' <summary>
	''' length must not exceed value.Length, or Substring receives a negative start.
	''' </summary>
	Public Function GetRight(ByVal value As String, ByVal length As Integer) As String
		Dim strReturn As String = ""
		If length > 1 Then
			strReturn = value.Substring(value.Length - length)
		End If
		Return strReturn
	End Function

	Public Function GetLeft2(ByVal value As String, ByVal length As Integer) As String
		' A length larger than the string is clamped, so GetLeft2("abc", 9) returns "abc". A
		' negative length still throws.
		If length > value.Length Then length = value.Length
		Return value.Substring(0, length)
	End Function

	Public Function GetLeft(value As Object, length As Integer) As String

		Dim convertedValue As String

		' Only Double and String inputs produce text. Any other type, including Integer and
		' Nothing, gives String.Empty.
		If TypeOf value Is Double Then
			convertedValue = value.ToString
		Else
			convertedValue = TryCast(value, String)
		End If

		If IsNothing(convertedValue) Then
			Return String.Empty
		Else
			Return GetLeft2(convertedValue, length)
		End If

	End Function

	Public Function ConvertPhoneFormat(strIn As String) As String
		Dim returnPhone As String = String.Empty
		Dim disallowedChars() As Char = "-()".ToCharArray()
		Dim newStr As New System.Text.StringBuilder()
		' Only "-", "(" and ")" are removed, so spaces remain and count toward the length checks.
		' For example, "555-123-4567" becomes "5551234567" and is then reformatted as
		' "555-123-4567". Any digits after the tenth become an " x " extension. Results shorter
		' than 10 characters return empty.
		For Each c As Char In strIn
			If Array.IndexOf(disallowedChars, c) = -1 Then
				newStr.Append(c)
			End If
		Next c
		strIn = newStr.ToString()
		If strIn.Length = 10 Then
			returnPhone = strIn.Substring(0, 3) & "-" & strIn.Substring(3, 3) & "-" & strIn.Substring(6, 4)
		ElseIf strIn.Length > 10 Then
			returnPhone = strIn.Substring(0, 3) & "-" & strIn.Substring(3, 3) & "-" & strIn.Substring(6, 4) & " x " & strIn.Substring(10)
		End If
		Return returnPhone
	End Function

	''' <summary>
	''' This helper and the four that follow append a separator only at exact lengths, which suits
	''' text being typed. For example, "555" becomes "555-" and "555-123" becomes "555-123-".
	''' Calling one again on its own output does not add another separator, because the length has
	''' moved past the trigger.
	''' </summary>
	Public Function FormatPhone(strIn As String) As String
		If strIn.Length = 3 Then
			strIn = strIn & "-"
		ElseIf strIn.Length = 7 Then
			strIn = strIn & "-"
		End If
		Return strIn
	End Function

	Public Function FormatZipCode(strIn As String) As String
		If strIn.Length = 5 Then
			strIn = strIn & "-"
		End If
		Return strIn
	End Function

	Public Function FormatDate(strIn As String) As String
		If strIn.Length = 2 Then
			strIn = strIn & "/"
		ElseIf strIn.Length = 5 Then
			strIn = strIn & "/"
		End If

		Return strIn
	End Function

	Public Function FormatSsn(strIn As String) As String
		If strIn.Length = 3 Then
			strIn = strIn & "-"
		ElseIf strIn.Length = 6 Then
			strIn = strIn & "-"
		End If
		Return strIn
	End Function

	Public Function CorrectFormatSsn(strIn As String) As String
		Dim strTmp As String = strIn
		Dim sNewchar As String = "-"
		' Only one separator kind is replaced, and "/" wins over ".". As a result, "123/45.6789"
		' becomes "123-45.6789".
		Dim sOldchar As String = If(InStr(strIn, "/") > 0, "/", If(InStr(strIn, ".") > 0, ".", ""))
		CorrectFormatSsn = strIn
		If Len(strIn) = 0 Then Exit Function

		If sOldchar = "/" Then
			strTmp = Replace(strIn, sOldchar, sNewchar)
		ElseIf sOldchar = "." Then
			strTmp = Replace(strIn, sOldchar, sNewchar)
		End If

		Return strTmp
	End Function

	Public Function FormatFedId(strIn As String) As String
		If strIn.Length = 2 Then
			strIn = strIn & "-"
		End If
		Return strIn
	End Function


	Public Function FormatIrsAmount(strIn As String) As String

		strIn = Format(strIn, "#########0.00")

		Return strIn
	End Function

	Public Function AlphaNumericOnly(strIn As String) As String
		Dim pattern = "[^0-9a-zA-Z]"
		Return Regex.Replace(strIn, pattern, "")
	End Function

	Public Function NumericOnly(strIn As String) As String
		Dim pattern = "[^0-9]"
		Return Regex.Replace(strIn, pattern, "")
	End Function

	''' <summary>
	''' strIn is ByRef but is never assigned, so the caller's variable is left unchanged. For
	''' example, "ABCD1234XYZ" becomes "ABCD 1234 XYZ" and "ABCDE" becomes "ABCD E".
	''' </summary>
	Public Function FormatProductKey(ByRef strIn As String) As String
		Dim strTmp As String = String.Empty
		If Not String.IsNullOrWhiteSpace(strIn) Then
			If strIn.Length >= 9 Then
				strTmp = strIn.Substring(0, 4) & " " & strIn.Substring(4, 4) & " " & strIn.Substring(8, strIn.Length - 8)
			ElseIf strIn.Length >= 5 Then
				strTmp = strIn.Substring(0, 4) & " " & strIn.Substring(4, strIn.Length - 4)
			Else
				strTmp = strIn.Substring(0, strIn.Length)
			End If
		End If
		Return strTmp
	End Function

	Public RetVar As MsgBoxResult

	Public Function ShowFedId(strIn As String) As String
		' Requires at least 9 characters. It takes the first 2 and the last 7, so any characters
		' in between are dropped.
		Return strIn.Substring(0, 2) & "-" & strIn.Substring(strIn.Length - 7, 7)
	End Function

	Public Function ShowSsn(strIn As String) As String
		' Requires at least 5 characters. For "123456789" it takes 3, then 2, then the last 4,
		' giving "123-45-6789".
		Return strIn.Substring(0, 3) & "-" & strIn.Substring(3, 2) & "-" & strIn.Substring(strIn.Length - 4, 4)
	End Function

	Public Function TrimCharIrs(text As String) As String
		' trim characters not supported by IRS
		Dim disallowedChars() As Char = "\/:*?""<>|@!$%^=+~`[]{};()_".ToCharArray()
		Dim newText As New System.Text.StringBuilder()
		For Each c As Char In text
			If Array.IndexOf(disallowedChars, c) = -1 Then
				newText.Append(c)
			End If
		Next c
		text = newText.ToString()
		Return text
	End Function

	Public Function TrimCharSsa(text As String) As String
		' Uses the same set as TrimCharIrs, plus "&".
		Dim disallowedChars() As Char = "\/:*?""<>|@!$%^=+~`[]{};&()_".ToCharArray()
		Dim newText As New System.Text.StringBuilder()
		For Each c As Char In text
			If Array.IndexOf(disallowedChars, c) = -1 Then
				newText.Append(c)
			End If
		Next c
		text = newText.ToString()
		Return text
	End Function

	Public Function TrimChar(text As String) As String
		' trim characters not supported by IRS
		Dim disallowedChars() As Char = "$<>?|*:~`!@%^({[)}]+=;#_".ToCharArray()
		Dim newText As New System.Text.StringBuilder()
		For Each c As Char In text
			If Array.IndexOf(disallowedChars, c) = -1 Then
				newText.Append(c)
			End If
		Next c
		text = newText.ToString()
		Return text
	End Function

	Public Function TrimCalviTro(text As String) As String
		' Unlike the other filters, this set also removes spaces, commas, apostrophes and hyphens.
		Dim disallowedChars() As Char = "$< >?|'*:,~`!@%^({[)}]-+=;".ToCharArray()
		Dim newText As New System.Text.StringBuilder()
		For Each c As Char In text
			If Array.IndexOf(disallowedChars, c) = -1 Then
				newText.Append(c)
			End If
		Next c
		text = newText.ToString()
		Return text
	End Function

	Public Function TrimComma(text As String) As String
		Dim strOldchar As String = ","
		Dim strNewchar As String = ""
		Return Replace(text, strOldchar, strNewchar)
	End Function

	Public Function TrimSymbol(text As String) As String
		' trim characters not supported by IRS
		Dim disallowedChars() As Char = "$<>?|'*:,~`!@%^({[)}]-+=;#&_\/.".ToCharArray()
		Dim newText As New System.Text.StringBuilder()
		For Each c As Char In text
			If Array.IndexOf(disallowedChars, c) = -1 Then
				newText.Append(c)
			End If
		Next c
		text = newText.ToString()
		Return text
	End Function

	Public Function TrimSymbolKeepAmpersand(text As String) As String
		' trim characters not supported by IRS
		Dim disallowedChars() As Char = "$<>?|*:,~`!@%^({[)}]-+=;#_\/.".ToCharArray()
		Dim newText As New System.Text.StringBuilder()
		For Each c As Char In text
			If Array.IndexOf(disallowedChars, c) = -1 Then
				newText.Append(c)
			End If
		Next c
		text = newText.ToString()
		Return text
	End Function

	Public Function TrimSymbolKeepHyphen(text As String) As String
		' trim characters not supported by IRS
		Dim disallowedChars() As Char = "$<>?|'*:,~`!@%^({[)}]+=;#&_\/.".ToCharArray()
		Dim newText As New System.Text.StringBuilder()
		For Each c As Char In text
			If Array.IndexOf(disallowedChars, c) = -1 Then
				newText.Append(c)
			End If
		Next c
		text = newText.ToString()
		Return text
	End Function

	Public Function DoubleQuote(text As String) As String
		Const DoubleQuotes = """"
		Const SingleQuotes = "'"
		Dim newText = text
		If Len(text) <> 0 Then
			' Each apostrophe is swapped for one double-quote character rather than doubled, so
			' "O'Neil" becomes O"Neil. Because Len treats Nothing as zero, a Nothing input is
			' returned as Nothing.
			newText = Replace(text, SingleQuotes, DoubleQuotes)
		End If
		Return newText
	End Function

	Public Function SingleQuote(text As String) As String
		Const DoubleQuotes = """"
		Const SingleQuotes = "'"
		Dim newText = text
		If Len(text) <> 0 Then
			newText = Replace(text, DoubleQuotes, SingleQuotes)
		End If
		Return newText
	End Function

	Public Function ResetSsn(text As String) As String
		Dim strOldchar As String = "-"
		Dim strNewchar As String = ""
		Dim newText = text
		If Len(text) <> 0 Then
			newText = Replace(text, strOldchar, strNewchar)
		End If
		Return newText
	End Function

	Public Function IncString(ByRef inString As String) As String ' increment a string
		Dim rollOver As Boolean, ch As String, newString As String = ""
		rollOver = True
		' The loop consumes inString from the right until a character increments without rolling
		' over. Because the parameter is ByRef, the caller's variable ends holding only the
		' unconsumed prefix. For example, "A9" becomes "B0", and "zz" rolls all the way over to
		' "1aa". An empty string returns "1".
		Do While rollOver And Len(inString) > 0
			ch = Right(inString, 1)
			inString = Left(inString, Len(inString) - 1)
			newString = IncChr(ch, rollOver) & newString
		Loop
		If rollOver Then
			newString = "1" & newString
		Else
			newString = inString & newString
		End If

		Return newString
	End Function

	''' <summary>
	''' Digits, lowercase and uppercase letters each wrap within their own range, and bRollOver
	''' reports the wrap. Any other character returns "" with no rollover, which stops IncString and
	''' drops that character: "A-" becomes "A".
	''' </summary>
	Private Function IncChr(ByRef inChr As String, ByRef bRollOver As Boolean) As String ' increment a character
		bRollOver = False
		If "0" <= inChr And inChr <= "9" Then
			If inChr < "9" Then
				Return Chr(Asc(inChr) + 1)
			Else
				bRollOver = True
				Return "0"
			End If
		ElseIf "a" <= inChr And inChr <= "z" Then
			If inChr < "z" Then
				Return Chr(Asc(inChr) + 1)
			Else
				bRollOver = True
				Return "a"
			End If
		ElseIf "A" <= inChr And inChr <= "Z" Then
			If inChr < "Z" Then
				Return Chr(Asc(inChr) + 1)
			Else
				bRollOver = True
				Return "A"
			End If
		Else
			Return ""
		End If
	End Function

	Public Function Parse(param1 As String, param2 As String) As String
		Return String.Empty
	End Function

	Public Function ParseDecimal(ByVal s As String) As Decimal?
		Dim d As Decimal
		' An unparsable value, including Nothing, gives a Decimal? with no value rather than zero.
		If Decimal.TryParse(s, d) Then
			Return d
		Else
			Return Nothing
		End If
	End Function

	Public Function ValueOrNull(ByVal strIn As String) As String
		Dim tmp As String
		' Returns the literal text Null, for building SQL, only for "", "0" and "0.00". Other zero
		' forms such as "0.0" pass through. Every other value has its commas removed, so
		' "1,234.50" becomes "1234.50".
		Select Case strIn
			Case ""
				tmp = "Null"
			Case "0"
				tmp = "Null"
			Case "0.00"
				tmp = "Null"
			Case Else
				tmp = Replace(strIn, ",", "")
		End Select
		Return tmp
	End Function

	Public Function RemoveDupSpaces(ByVal text As String) As String
		' \s also matches tabs and newlines, so any run of two or more whitespace characters
		' becomes one space. A single tab is left unchanged.
		Return Regex.Replace(text, "\s{2,}", " ")
	End Function

End Module
