Imports System.ComponentModel

Namespace Enums

    ''' <summary>
    ''' The edition of the program, from Setting.SoftwareId. The code names each of the three
    ''' editions in several ways, so the aliases share the edition's value.
    ''' </summary>
    Public Enum ApplicationPermissionEnum
        <Description("LaserLink")>
        LaserLink = 1
        eFileLsl = 1
        LiteLatestReleaseBasic = 1
        _1099 = 1

        <Description("TFP")>
        TFP = 2
        eFileTwoo = 2
        TaxFormPremium = 2
        Semiautomatic = 2

        <Description("ACA")>
        ACA = 3
        ACAPremium = 3
        AcaConsumer = 3
        AccessOnlyEmployee = 3
        EssentialAca = 3
        Website = 3
        TWOFORMS = 3
    End Enum

End Namespace
