Imports System.ComponentModel

Namespace Enums

    ''' <summary>W-2 box 12 codes. The member name is the code the form stores; the description starts with it (FindString).</summary>
    Public Enum W2Box12CodesEnum
        ''' <summary>
        ''' Values are implicit, with None = 0 and A = 1 counting up. Only the name is stored, so
        ''' the numbers can shift without changing the stored codes. No member is named I, O, U or
        ''' X.
        ''' </summary>
        <Description("")> None = 0
        <Description("A - Uncollected social security or RRTA tax on tips")> A
        <Description("B - Uncollected Medicare tax on tips")> B
        <Description("C - Taxable cost of group-term life insurance over $50,000")> C
        <Description("D - Elective deferrals to a section 401(k) plan")> D
        <Description("E - Elective deferrals under a section 403(b) plan")> E
        <Description("F - Elective deferrals under a section 408(k)(6) SEP")> F
        <Description("G - Elective and nonelective deferrals to a section 457(b) plan")> G
        <Description("H - Elective deferrals to a section 501(c)(18)(D) plan")> H
        <Description("J - Nontaxable sick pay")> J
        <Description("K - 20% excise tax on excess golden parachute payments")> K
        <Description("L - Substantiated employee business expense reimbursements")> L
        <Description("M - Uncollected social security or RRTA tax on group-term life insurance")> M
        <Description("N - Uncollected Medicare tax on group-term life insurance")> N
        <Description("P - Excludable moving expense reimbursements")> P
        <Description("Q - Nontaxable combat pay")> Q
        <Description("R - Employer contributions to an Archer MSA")> R
        <Description("S - Employee salary reduction contributions under a section 408(p) SIMPLE")> S
        <Description("T - Adoption benefits")> T
        <Description("V - Income from exercise of nonstatutory stock options")> V
        <Description("W - Employer contributions to a health savings account")> W
        <Description("Y - Deferrals under a section 409A nonqualified deferred compensation plan")> Y
        <Description("Z - Income under a nonqualified deferred compensation plan that fails section 409A")> Z
        ''' <summary>
        ''' Two-letter codes follow the single letters. A description that starts with "AA - " also
        ''' starts with "A", so a search must include the " - " to tell AA from A.
        ''' </summary>
        <Description("AA - Designated Roth contributions under a section 401(k) plan")> AA
        <Description("BB - Designated Roth contributions under a section 403(b) plan")> BB
        <Description("DD - Cost of employer-sponsored health coverage")> DD
        <Description("EE - Designated Roth contributions under a governmental section 457(b) plan")> EE
        <Description("FF - Permitted benefits under a qualified small employer HRA")> FF
        <Description("GG - Income from qualified equity grants under section 83(i)")> GG
        <Description("HH - Aggregate deferrals under section 83(i) elections")> HH
        <Description("II - Medicaid waiver payments excluded from gross income")> II
    End Enum

    ''' <summary>W-2G box 3 type of wager; the form stores the list index, which is the value.</summary>
    Public Enum W2GBox3CodesEnum
        ''' <summary>
        ''' Explicit values run from 0 to 9, so the index in a list that starts with None equals the
        ''' value. For example, Keno is 5 and is the sixth entry.
        ''' </summary>
        <Description("")> None = 0
        <Description("1 - Horse race track")> HorseRaceTrack = 1
        <Description("2 - Dog race track")> DogRaceTrack = 2
        <Description("3 - Jai-alai")> JaiAlai = 3
        <Description("4 - State-conducted lottery")> StateLottery = 4
        <Description("5 - Keno")> Keno = 5
        <Description("6 - Bingo")> Bingo = 6
        <Description("7 - Slot machines")> SlotMachines = 7
        <Description("8 - Poker winnings")> Poker = 8
        <Description("9 - Other gambling winnings")> Other = 9
    End Enum

    ''' <summary>1099-C box 6 identifiable event codes; the form stores the first letter of the member name.</summary>
    Public Enum C1099Box6CodesEnum
        ''' <summary>
        ''' Every code is a single letter, so the member name's first letter is the whole code, such
        ''' as A for bankruptcy.
        ''' </summary>
        <Description("")> None = 0
        <Description("A - Bankruptcy")> A
        <Description("B - Other judicial debt relief")> B
        <Description("C - Statute of limitations or expiration of deficiency period")> C
        <Description("D - Foreclosure election")> D
        <Description("E - Debt relief from probate or similar proceeding")> E
        <Description("F - By agreement")> F
        <Description("G - Decision or policy to discontinue collection")> G
        <Description("H - Other actual discharge before identifiable event")> H
    End Enum

    ''' <summary>1099-B "Applicable checkbox on Form 8949"; the form compares the member name (A, B, D, E, X) and 0 for none.</summary>
    Public Enum _99BCodesEnum
        ''' <summary>
        ''' There is no C, so the implicit numbers do not match the letters: A = 1, B = 2, D = 3, E
        ''' = 4 and X = 5. This is why the form compares names rather than numbers.
        ''' </summary>
        <Description("")> None = 0
        <Description("A - Short-term, basis reported to the IRS")> A
        <Description("B - Short-term, basis not reported to the IRS")> B
        <Description("D - Long-term, basis reported to the IRS")> D
        <Description("E - Long-term, basis not reported to the IRS")> E
        <Description("X - Basis and term not reported")> X
    End Enum

End Namespace
