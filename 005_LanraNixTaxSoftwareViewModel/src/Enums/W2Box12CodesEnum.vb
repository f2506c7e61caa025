Imports System.ComponentModel

Namespace Enums

    ''' <summary>
    ''' The W-2 box 12 codes. The name is the code that is stored (CodeA..CodeD), the description the
    ''' text shown in the list; it starts with the code, so FindString(code) finds it. The blank entry
    ''' comes first and stands for no code.
    ''' </summary>
    Public Enum W2Box12CodesEnum
        ''' <summary>
        ''' None is the first member with no explicit value, so it is 0. That makes the blank entry
        ''' what an unset W2Box12CodesEnum field holds.
        ''' </summary>
        <Description("")>
        None
        <Description("A - Uncollected social security or RRTA tax on tips")>
        A
        <Description("B - Uncollected Medicare tax on tips")>
        B
        <Description("C - Taxable cost of group-term life insurance over $50,000")>
        C
        <Description("D - Elective deferrals to a section 401(k) plan")>
        D
        <Description("E - Elective deferrals under a section 403(b) plan")>
        E
        <Description("F - Elective deferrals under a section 408(k)(6) SEP")>
        F
        <Description("G - Deferrals and employer contributions to a section 457(b) plan")>
        G
        <Description("H - Elective deferrals to a section 501(c)(18)(D) plan")>
        H
        ''' <summary>
        ''' No member comes between H and J, and O, U and X are also absent. A code's numeric value
        ''' is therefore not its position in the alphabet: J is 9 here, not 10.
        ''' </summary>
        <Description("J - Nontaxable sick pay")>
        J
        <Description("K - 20% excise tax on excess golden parachute payments")>
        K
        <Description("L - Substantiated employee business expense reimbursements")>
        L
        <Description("M - Uncollected social security or RRTA tax on group-term life insurance")>
        M
        <Description("N - Uncollected Medicare tax on group-term life insurance")>
        N
        <Description("P - Excludable moving expense reimbursements (Armed Forces)")>
        P
        <Description("Q - Nontaxable combat pay")>
        Q
        <Description("R - Employer contributions to an Archer MSA")>
        R
        <Description("S - Salary reduction contributions to a section 408(p) SIMPLE plan")>
        S
        <Description("T - Adoption benefits")>
        T
        <Description("V - Income from exercise of nonstatutory stock options")>
        V
        <Description("W - Employer contributions to a health savings account (HSA)")>
        W
        <Description("Y - Deferrals under a section 409A nonqualified plan")>
        Y
        <Description("Z - Income under a section 409A nonqualified plan")>
        Z
        ''' <summary>
        ''' The two-letter codes come after Z. The plain A entry is listed earlier, so a prefix
        ''' search on "A" reaches "A - ..." first. A search on "AA" skips the A entry, whose text
        ''' does not start with "AA", and lands on this one.
        ''' </summary>
        <Description("AA - Designated Roth contributions under a section 401(k) plan")>
        AA
        <Description("BB - Designated Roth contributions under a section 403(b) plan")>
        BB
        ''' <summary>
        ''' No CC member exists, so DD follows BB directly.
        ''' </summary>
        <Description("DD - Cost of employer-sponsored health coverage")>
        DD
        <Description("EE - Designated Roth contributions under a governmental 457(b) plan")>
        EE
        <Description("FF - Permitted benefits under a QSEHRA")>
        FF
        <Description("GG - Income from qualified equity grants under section 83(i)")>
        GG
        ''' <summary>
        ''' HH is the last member. With None at 0, 22 single-letter codes and 7 double-letter codes,
        ''' it has the value 29.
        ''' </summary>
        <Description("HH - Aggregate deferrals under section 83(i) elections")>
        HH
    End Enum
End Namespace
