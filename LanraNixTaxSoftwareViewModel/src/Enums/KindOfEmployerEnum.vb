Imports System.ComponentModel

Namespace Enums

    ''' <summary>W-3/W-3c box "Kind of Employer"; the description is the text stored in CompKindOfEmployer.</summary>
    Public Enum KindOfEmployerEnum
        ''' <summary>
        ''' NoneApply, NaN and _Form941None are aliases of 1, and every alias of a value carries the
        ''' same Description. Reading the text by value therefore gives the same result whichever
        ''' name .NET picks when it turns the shared number back into a name.
        ''' </summary>
        <Description("None apply")> NoneApply = 1
        <Description("None apply")> NaN = 1
        <Description("None apply")> _Form941None = 1
        ''' <summary>
        ''' Each later group works the same way, with one stored text for each of the numbers 2 to
        ''' 5.
        ''' </summary>
        <Description("501c non-govt.")> NonGovernmental501c = 2
        <Description("501c non-govt.")> F501c = 2
        <Description("501c non-govt.")> Ccf501c = 2
        <Description("501c non-govt.")> _Form941c = 2
        <Description("State/local non-501c")> StateLocalGovtNon501c = 3
        <Description("State/local non-501c")> StateAndLocalNon501c = 3
        <Description("State/local non-501c")> StateLocalNo501C = 3
        <Description("State/local non-501c")> _Form941StateOrLocal = 3
        <Description("State/local 501c")> StateLocalGovt501c = 4
        <Description("State/local 501c")> StateAndLocal501c = 4
        <Description("State/local 501c")> StateLocal501C = 4
        <Description("State/local 501c")> _Form941cStateOrLocal = 4
        <Description("Federal govt.")> Federal = 5
        <Description("Federal govt.")> _Form941Federal = 5
    End Enum

End Namespace
