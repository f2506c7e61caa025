Imports System.ComponentModel

Namespace Enums

    ''' <summary>
    ''' W-2/W-3 "Kind of Payer" of a payer. The description is the text shown in the list and stored
    ''' in BusinessEntity.CompKindOfPayer.
    ''' </summary>
    Public Enum KindOfPayerEnum
        <Description("941")>
        Form941
        <Description("Military")>
        Military
        <Description("943")>
        Form943
        <Description("944")>
        Form944
        <Description("CT-1")>
        CT1
        <Description("Hshld. emp.")>
        Household
        <Description("Medicare govt. emp.")>
        MedicareGovt
    End Enum
End Namespace
