Imports System.ComponentModel

Namespace Enums

    ''' <summary>
    ''' W-2/W-3 "Kind of Employer" of a payer. The description is the text shown in the list and stored
    ''' in BusinessEntity.CompKindOfEmployer.
    ''' </summary>
    Public Enum KindOfEmployerEnum
        <Description("None apply")>
        NoneApply
        <Description("501c non-govt.")>
        NonGovt501c
        <Description("State/local non-501c")>
        StateLocalNon501c
        <Description("State/local 501c")>
        StateLocal501c
        <Description("Federal govt.")>
        FederalGovt
    End Enum
End Namespace
