Imports System.ComponentModel

Namespace ViewModel

    ''' <summary>1095-B box 8 origin of the health coverage; the form stores the first letter of the shown text.</summary>
    Public Enum Form95Box8Code
        <Description("")> None = 0
        <Description("A - Small Business Health Options Program (SHOP)")> A
        <Description("B - Employer-sponsored coverage")> B
        <Description("C - Government-sponsored program")> C
        <Description("D - Individual market insurance")> D
        <Description("E - Multiemployer plan")> E
        <Description("F - Other designated minimum essential coverage")> F
        <Description("G - Individual coverage HRA")> G
    End Enum

    ''' <summary>2-up stock, one recipient: what goes on the unused second form. Index 0 is no extra printing; the name is passed on.</summary>
    Public Enum _2UpExtraPrinting
        <Description("None")> None = 0
        <Description("VOID on second form")> VoidSecond
    End Enum

    ''' <summary>3-up stock, one recipient: what goes on the unused middle and bottom forms.</summary>
    Public Enum _3Up1Printing
        <Description("None")> None = 0
        <Description("VOID on middle form")> VoidMiddle
        <Description("VOID on bottom form")> VoidBottom
        <Description("VOID on middle and bottom forms")> VoidMiddleAndBottom
    End Enum

    ''' <summary>3-up stock, two recipients: what goes on the unused bottom form.</summary>
    Public Enum _3Up2Printing
        <Description("None")> None = 0
        <Description("VOID on bottom form")> VoidBottom
    End Enum

End Namespace
