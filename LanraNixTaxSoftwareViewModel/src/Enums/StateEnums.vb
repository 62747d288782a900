Imports System.ComponentModel

Namespace Enums

    ''' <summary>States whose state ID the program checks; the description is the state code stored with the payer.</summary>
    Public Enum DirectStateFilingList
        ''' <summary>
        ''' Numbers 1 to 25 match UsaStateEnum entry for entry, so one number gives the code here
        ''' and the name there: 19 is "OR" here and "Oregon" there.
        ''' </summary>
        <Description("AR")> AR = 1
        ''' <summary>
        ''' Colorado is named in full, unlike the members around it, but it still stores the code
        ''' "CO".
        ''' </summary>
        <Description("CO")> Colorado = 2
        <Description("DC")> DC = 3
        <Description("DE")> DE = 4
        <Description("GA")> GA = 5
        <Description("IA")> IA = 6
        <Description("IL")> IL = 7
        <Description("KS")> KS = 8
        <Description("KY")> KY = 9
        <Description("LA")> LA = 10
        <Description("MA")> MA = 11
        <Description("MI")> MI = 12
        <Description("MN")> MN = 13
        <Description("MS")> MS = 14
        <Description("MT")> MT = 15
        <Description("NC")> NC = 16
        <Description("ND")> ND = 17
        <Description("NE")> NE = 18
        ''' <summary>
        ''' Or is a Visual Basic keyword, so the member is written in brackets; its Description is
        ''' still "OR".
        ''' </summary>
        <Description("OR")> [OR] = 19
        <Description("RI")> RI = 20
        <Description("SC")> SC = 21
        <Description("UT")> UT = 22
        <Description("VA")> VA = 23
        <Description("VT")> VT = 24
        <Description("WI")> WI = 25
    End Enum

    ''' <summary>State names shown in the state ID messages.</summary>
    Public Enum UsaStateEnum
        ''' <summary>
        ''' Order and numbers must stay in step with DirectStateFilingList, so a state added to one
        ''' enum needs the same number in the other.
        ''' </summary>
        <Description("Arkansas")> Arkansas = 1
        <Description("Colorado")> Colorado = 2
        ''' <summary>
        ''' WashingtonDc is 3, the same number as DC, and shows as "District of Columbia".
        ''' </summary>
        <Description("District of Columbia")> WashingtonDc = 3
        <Description("Delaware")> Delaware = 4
        <Description("Georgia")> Georgia = 5
        <Description("Iowa")> Iowa = 6
        <Description("Illinois")> Illinois = 7
        <Description("Kansas")> Kansas = 8
        <Description("Kentucky")> Kentucky = 9
        <Description("Louisiana")> Louisiana = 10
        <Description("Massachusetts")> Massachusetts = 11
        <Description("Michigan")> Michigan = 12
        <Description("Minnesota")> Minnesota = 13
        <Description("Mississippi")> Mississippi = 14
        <Description("Montana")> Montana = 15
        ''' <summary>
        ''' Member names drop the space that the Description keeps, as for the other two-word
        ''' states.
        ''' </summary>
        <Description("North Carolina")> NorthCarolina = 16
        <Description("North Dakota")> NorthDakota = 17
        <Description("Nebraska")> Nebraska = 18
        <Description("Oregon")> Oregon = 19
        <Description("Rhode Island")> RhodeIsland = 20
        <Description("South Carolina")> SouthCarolina = 21
        <Description("Utah")> Utah = 22
        <Description("Virginia")> Virginia = 23
        <Description("Vermont")> Vermont = 24
        <Description("Wisconsin")> Wisconsin = 25
    End Enum

End Namespace
