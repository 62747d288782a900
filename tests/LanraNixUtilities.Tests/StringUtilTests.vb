' Checks StringUtil's text helpers on fixed inputs: tax id hyphenation, grouping of product keys,
' cutting string ends and cleaning names. Each theory pairs an input with its expected output, so
' new cases can be added as InlineData rows.
Imports Xunit

Public Class StringUtilTests

    ''' <summary>
    ''' With isSsn True, nine digits split 3-2-4, so "123456789" becomes "123-45-6789". An already
    ''' hyphenated EIN, a four-digit id and an empty string come back unchanged.
    ''' </summary>
    <Theory>
    <InlineData("123456789", True, "123-45-6789")>
    <InlineData("12-3456789", False, "12-3456789")>
    <InlineData("1234", True, "1234")>
    <InlineData("", True, "")>
    Public Sub GetFormattedTaxId_HyphenatesSsnAndEinOnlyWhenComplete(taxId As String, isSsn As Boolean, expected As String)
        Assert.Equal(expected, StringUtil.GetFormattedTaxId(taxId, isSsn))
    End Sub

    ''' <summary>
    ''' Groups of four are separated by single spaces and a short last group is kept, so "146724"
    ''' gives "1467 24". A blank key gives "".
    ''' </summary>
    <Theory>
    <InlineData("14672439DM24", "1467 2439 DM24")>
    <InlineData("146724", "1467 24")>
    <InlineData(" ", "")>
    Public Sub FormatProductKey_GroupsByFour(key As String, expected As String)
        Assert.Equal(expected, StringUtil.FormatProductKey(key))
    End Sub

    <Fact>
    Public Sub GetLeftAndGetRight_CutTheEnds()
        Assert.Equal("123", StringUtil.GetLeft("123456789", 3))
        ' A count past the end returns the whole string, and Nothing returns "".
        Assert.Equal("12", StringUtil.GetLeft("12", 9))
        Assert.Equal("", StringUtil.GetLeft(Nothing, 3))
        Assert.Equal("6789", StringUtil.GetRight("123456789", 4))
    End Sub

    <Fact>
    Public Sub RemoveDupSpacesAndAlphaNumericOnly_CleanNames()
        ' Runs of spaces and tabs collapse to a single space.
        Assert.Equal("Ann Lee Jr", StringUtil.RemoveDupSpaces("Ann   Lee" & vbTab & vbTab & "Jr"))
        Assert.Equal("AB12", StringUtil.AlphaNumericOnly("A-B 1.2"))
    End Sub

End Class
