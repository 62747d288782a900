Imports System.ComponentModel
Imports Xunit

Public Class EnumUtilTests

    Public Enum Sample
        <Description("1099-MISC")> F1099Misc = 1
        Form1099Misc = 1
        NoText = 2
    End Enum

    <Fact>
    Public Sub GetEnumDescription_ReadsAttributeOfAnyAlias()
        Assert.Equal("1099-MISC", EnumUtil.GetEnumDescription(Sample.Form1099Misc))
        Assert.Equal("NoText", EnumUtil.GetEnumDescription(Sample.NoText))
    End Sub

    <Fact>
    Public Sub GetListEnumDescriptions_OnePairPerValue()
        Dim list = EnumUtil.GetListEnumDescriptions(Of Sample)()
        Assert.Equal({"1099-MISC", "NoText"}, list.Select(Function(p) p.Value))
        Assert.Equal(Sample.NoText, list(1).Key)
    End Sub

End Class
