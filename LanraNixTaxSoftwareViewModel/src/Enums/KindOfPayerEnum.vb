Imports System.ComponentModel

Namespace Enums

    ''' <summary>W-3/W-3c box "Kind of Payer"; the description is the text stored in CompKindOfPayer.</summary>
    Public Enum KindOfPayerEnum
        ''' <summary>
        ''' As in KindOfEmployerEnum, the names of one number are aliases with one Description, so
        ''' each of the values 1 to 7 maps to a single stored text.
        ''' </summary>
        <Description("941")> Form941 = 1
        <Description("941")> _Form941 = 1
        <Description("941")> Ccf941 = 1
        <Description("941")> Form941ssesIsChecked = 1
        <Description("Military")> Military = 2
        <Description("Military")> MilitaryIsChecked = 2
        <Description("Military")> _943PRMilitaryForm = 2
        <Description("943")> Form943 = 3
        <Description("943")> _943Form = 3
        <Description("943")> Ccf943 = 3
        <Description("943")> Form943IsChecked = 3
        <Description("944")> Form944 = 4
        <Description("944")> _944Form = 4
        <Description("944")> Ccf944 = 4
        <Description("944")> Form944IsChecked = 4
        <Description("CT-1")> CT1 = 5
        <Description("CT-1")> FormCt1IsChecked = 5
        ''' <summary>
        ''' _OtherForms is value 5 and so stores "CT-1".
        ''' </summary>
        <Description("CT-1")> _OtherForms = 5
        <Description("Hshld. emp.")> Household = 6
        <Description("Hshld. emp.")> Hsehld = 6
        <Description("Hshld. emp.")> HshldIsChecked = 6
        ''' <summary>
        ''' _Form944SS is value 6 (household) and _Form944 below is value 7 (Medicare), while the
        ''' "944" text itself is value 4. Go by the number, not the name.
        ''' </summary>
        <Description("Hshld. emp.")> _Form944SS = 6
        <Description("Medicare govt. emp.")> Medicare = 7
        <Description("Medicare govt. emp.")> MedicareIsChecked = 7
        <Description("Medicare govt. emp.")> _Form944 = 7
    End Enum

End Namespace
