''' <summary>
''' Holds one flat record with no logic of its own: filer fields, then recipient name, address and
''' identifier fields, then employer fields, then eighteen identical groups, L23 through L40. Each
''' group has four name parts, a TIN, an AllMonths flag and twelve month flags. Nothing here links a
''' group's AllMonths flag to its month flags, so callers decide whether setting one means anything
''' for the others. The record ends with the IsVoid, IsCorrected, IsPrinted, IsEFile and IsFinished
''' flags and ClientId. Unset strings stay Nothing, Booleans stay False and the Long fields stay 0,
''' so readers should not treat an empty value as confirmed data.
''' </summary>
Public Class viewForm1095BPerRecipientPerFiler


    Public Property [COMPFEDID] As Long
    Public Property [P_NAME] As String
    Public Property [P_NAME2] As String
    Public Property [Location] As String
    Public Property [FEDERALID] As String
    Public Property [P_ADDRLN1] As String
    Public Property [P_ADDRLN2] As String
    Public Property [FilerCity] As String
    Public Property [FilerState] As String
    Public Property [Phone] As String

    'Recipient
    Public Property [R_SSN] As String
    Public Property [R_NAME2] As String

    Public Property [R_FNAME] As String
    Public Property [R_LNAME] As String
    Public Property [R_MNAME] As String
    Public Property [R_SUFFIX] As String
    Public Property [PERSID] As Long

    Public Property RecAddress1 As String
    Public Property RecAddress2 As String
    Public Property RecCity As String
    Public Property RecState As String

    Public Property OriginCoverage As String


    Public Property [EmployerName] As String
    Public Property [EmployerEin] As String
    Public Property [EmployerStreet] As String
    Public Property [EmployerCity] As String
    Public Property [EmployerState] As String
    Public Property [EmployerPostal] As String


    Public Property [L23_FirstName] As String
    Public Property [L23_MI] As String
    Public Property [L23_LastName] As String
    Public Property [L23_Suffix] As String
    Public Property [L23_TIN] As String
    Public Property [Is23AllMonths] As Boolean
    Public Property [Is23Jan] As Boolean
    Public Property [Is23Feb] As Boolean
    Public Property [Is23Mar] As Boolean
    Public Property [Is23April] As Boolean
    Public Property [Is23May] As Boolean
    Public Property [Is23June] As Boolean
    Public Property [Is23July] As Boolean
    Public Property [Is23Aug] As Boolean
    Public Property [Is23Sep] As Boolean
    Public Property [Is23Oct] As Boolean
    Public Property [Is23Nov] As Boolean
    Public Property [Is23Dec] As Boolean

    Public Property [L24_FirstName] As String
    Public Property [L24_MI] As String
    Public Property [L24_LastName] As String
    Public Property [L24_Suffix] As String
    Public Property [L24_TIN] As String
    Public Property [Is24AllMonths] As Boolean
    Public Property [Is24Jan] As Boolean
    Public Property [Is24Feb] As Boolean
    Public Property [Is24Mar] As Boolean
    Public Property [Is24April] As Boolean
    Public Property [Is24May] As Boolean
    Public Property [Is24June] As Boolean
    Public Property [Is24July] As Boolean
    Public Property [Is24Aug] As Boolean
    Public Property [Is24Sep] As Boolean
    Public Property [Is24Oct] As Boolean
    Public Property [Is24Nov] As Boolean
    Public Property [Is24Dec] As Boolean

    Public Property [L25_FirstName] As String
    Public Property [L25_MI] As String
    Public Property [L25_LastName] As String
    Public Property [L25_Suffix] As String
    Public Property [L25_TIN] As String
    Public Property [Is25AllMonths] As Boolean
    Public Property [Is25Jan] As Boolean
    Public Property [Is25Feb] As Boolean
    Public Property [Is25Mar] As Boolean
    Public Property [Is25April] As Boolean
    Public Property [Is25May] As Boolean
    Public Property [Is25June] As Boolean
    Public Property [Is25July] As Boolean
    Public Property [Is25Aug] As Boolean
    Public Property [Is25Sep] As Boolean
    Public Property [Is25Oct] As Boolean
    Public Property [Is25Nov] As Boolean
    Public Property [Is25Dec] As Boolean

    Public Property [L26_FirstName] As String
    Public Property [L26_MI] As String
    Public Property [L26_LastName] As String
    Public Property [L26_Suffix] As String
    Public Property [L26_TIN] As String
    Public Property [Is26AllMonths] As Boolean
    Public Property [Is26Jan] As Boolean
    Public Property [Is26Feb] As Boolean
    Public Property [Is26Mar] As Boolean
    Public Property [Is26April] As Boolean
    Public Property [Is26May] As Boolean
    Public Property [Is26June] As Boolean
    Public Property [Is26July] As Boolean
    Public Property [Is26Aug] As Boolean
    Public Property [Is26Sep] As Boolean
    Public Property [Is26Oct] As Boolean
    Public Property [Is26Nov] As Boolean
    Public Property [Is26Dec] As Boolean

    Public Property [L27_FirstName] As String
    Public Property [L27_MI] As String
    Public Property [L27_LastName] As String
    Public Property [L27_Suffix] As String
    Public Property [L27_TIN] As String
    Public Property [Is27AllMonths] As Boolean
    Public Property [Is27Jan] As Boolean
    Public Property [Is27Feb] As Boolean
    Public Property [Is27Mar] As Boolean
    Public Property [Is27April] As Boolean
    Public Property [Is27May] As Boolean
    Public Property [Is27June] As Boolean
    Public Property [Is27July] As Boolean
    Public Property [Is27Aug] As Boolean
    Public Property [Is27Sep] As Boolean
    Public Property [Is27Oct] As Boolean
    Public Property [Is27Nov] As Boolean
    Public Property [Is27Dec] As Boolean

    Public Property [L28_FirstName] As String
    Public Property [L28_MI] As String
    Public Property [L28_LastName] As String
    Public Property [L28_Suffix] As String
    Public Property [L28_TIN] As String
    Public Property [Is28AllMonths] As Boolean
    Public Property [Is28Jan] As Boolean
    Public Property [Is28Feb] As Boolean
    Public Property [Is28Mar] As Boolean
    Public Property [Is28April] As Boolean
    Public Property [Is28May] As Boolean
    Public Property [Is28June] As Boolean
    Public Property [Is28July] As Boolean
    Public Property [Is28Aug] As Boolean
    Public Property [Is28Sep] As Boolean
    Public Property [Is28Oct] As Boolean
    Public Property [Is28Nov] As Boolean
    Public Property [Is28Dec] As Boolean

    Public Property [L29_FirstName] As String
    Public Property [L29_MI] As String
    Public Property [L29_LastName] As String
    Public Property [L29_Suffix] As String
    Public Property [L29_TIN] As String
    Public Property [Is29AllMonths] As Boolean
    Public Property [Is29Jan] As Boolean
    Public Property [Is29Feb] As Boolean
    Public Property [Is29Mar] As Boolean
    Public Property [Is29April] As Boolean
    Public Property [Is29May] As Boolean
    Public Property [Is29June] As Boolean
    Public Property [Is29July] As Boolean
    Public Property [Is29Aug] As Boolean
    Public Property [Is29Sep] As Boolean
    Public Property [Is29Oct] As Boolean
    Public Property [Is29Nov] As Boolean
    Public Property [Is29Dec] As Boolean

    Public Property [L30_FirstName] As String
    Public Property [L30_MI] As String
    Public Property [L30_LastName] As String
    Public Property [L30_Suffix] As String
    Public Property [L30_TIN] As String
    Public Property [Is30AllMonths] As Boolean
    Public Property [Is30Jan] As Boolean
    Public Property [Is30Feb] As Boolean
    Public Property [Is30Mar] As Boolean
    Public Property [Is30April] As Boolean
    Public Property [Is30May] As Boolean
    Public Property [Is30June] As Boolean
    Public Property [Is30July] As Boolean
    Public Property [Is30Aug] As Boolean
    Public Property [Is30Sep] As Boolean
    Public Property [Is30Oct] As Boolean
    Public Property [Is30Nov] As Boolean
    Public Property [Is30Dec] As Boolean

    Public Property [L31_FirstName] As String
    Public Property [L31_MI] As String
    Public Property [L31_LastName] As String
    Public Property [L31_Suffix] As String
    Public Property [L31_TIN] As String
    Public Property [Is31AllMonths] As Boolean
    Public Property [Is31Jan] As Boolean
    Public Property [Is31Feb] As Boolean
    Public Property [Is31Mar] As Boolean
    Public Property [Is31April] As Boolean
    Public Property [Is31May] As Boolean
    Public Property [Is31June] As Boolean
    Public Property [Is31July] As Boolean
    Public Property [Is31Aug] As Boolean
    Public Property [Is31Sep] As Boolean
    Public Property [Is31Oct] As Boolean
    Public Property [Is31Nov] As Boolean
    Public Property [Is31Dec] As Boolean

    Public Property [L32_FirstName] As String
    Public Property [L32_MI] As String
    Public Property [L32_LastName] As String
    Public Property [L32_Suffix] As String
    Public Property [L32_TIN] As String
    Public Property [Is32AllMonths] As Boolean
    Public Property [Is32Jan] As Boolean
    Public Property [Is32Feb] As Boolean
    Public Property [Is32Mar] As Boolean
    Public Property [Is32April] As Boolean
    Public Property [Is32May] As Boolean
    Public Property [Is32June] As Boolean
    Public Property [Is32July] As Boolean
    Public Property [Is32Aug] As Boolean
    Public Property [Is32Sep] As Boolean
    Public Property [Is32Oct] As Boolean
    Public Property [Is32Nov] As Boolean
    Public Property [Is32Dec] As Boolean

    Public Property [L33_FirstName] As String
    Public Property [L33_MI] As String
    Public Property [L33_LastName] As String
    Public Property [L33_Suffix] As String
    Public Property [L33_TIN] As String
    Public Property [Is33AllMonths] As Boolean
    Public Property [Is33Jan] As Boolean
    Public Property [Is33Feb] As Boolean
    Public Property [Is33Mar] As Boolean
    Public Property [Is33April] As Boolean
    Public Property [Is33May] As Boolean
    Public Property [Is33June] As Boolean
    Public Property [Is33July] As Boolean
    Public Property [Is33Aug] As Boolean
    Public Property [Is33Sep] As Boolean
    Public Property [Is33Oct] As Boolean
    Public Property [Is33Nov] As Boolean
    Public Property [Is33Dec] As Boolean

    Public Property [L34_FirstName] As String
    Public Property [L34_MI] As String
    Public Property [L34_LastName] As String
    Public Property [L34_Suffix] As String
    Public Property [L34_TIN] As String
    Public Property [Is34AllMonths] As Boolean
    Public Property [Is34Jan] As Boolean
    Public Property [Is34Feb] As Boolean
    Public Property [Is34Mar] As Boolean
    Public Property [Is34April] As Boolean
    Public Property [Is34May] As Boolean
    Public Property [Is34June] As Boolean
    Public Property [Is34July] As Boolean
    Public Property [Is34Aug] As Boolean
    Public Property [Is34Sep] As Boolean
    Public Property [Is34Oct] As Boolean
    Public Property [Is34Nov] As Boolean
    Public Property [Is34Dec] As Boolean

    Public Property [L35_FirstName] As String
    Public Property [L35_MI] As String
    Public Property [L35_LastName] As String
    Public Property [L35_Suffix] As String
    Public Property [L35_TIN] As String
    Public Property [Is35AllMonths] As Boolean
    Public Property [Is35Jan] As Boolean
    Public Property [Is35Feb] As Boolean
    Public Property [Is35Mar] As Boolean
    Public Property [Is35April] As Boolean
    Public Property [Is35May] As Boolean
    Public Property [Is35June] As Boolean
    Public Property [Is35July] As Boolean
    Public Property [Is35Aug] As Boolean
    Public Property [Is35Sep] As Boolean
    Public Property [Is35Oct] As Boolean
    Public Property [Is35Nov] As Boolean
    Public Property [Is35Dec] As Boolean

    Public Property [L36_FirstName] As String
    Public Property [L36_MI] As String
    Public Property [L36_LastName] As String
    Public Property [L36_Suffix] As String
    Public Property [L36_TIN] As String
    Public Property [Is36AllMonths] As Boolean
    Public Property [Is36Jan] As Boolean
    Public Property [Is36Feb] As Boolean
    Public Property [Is36Mar] As Boolean
    Public Property [Is36April] As Boolean
    Public Property [Is36May] As Boolean
    Public Property [Is36June] As Boolean
    Public Property [Is36July] As Boolean
    Public Property [Is36Aug] As Boolean
    Public Property [Is36Sep] As Boolean
    Public Property [Is36Oct] As Boolean
    Public Property [Is36Nov] As Boolean
    Public Property [Is36Dec] As Boolean

    Public Property [L37_FirstName] As String
    Public Property [L37_MI] As String
    Public Property [L37_LastName] As String
    Public Property [L37_Suffix] As String
    Public Property [L37_TIN] As String
    Public Property [Is37AllMonths] As Boolean
    Public Property [Is37Jan] As Boolean
    Public Property [Is37Feb] As Boolean
    Public Property [Is37Mar] As Boolean
    Public Property [Is37April] As Boolean
    Public Property [Is37May] As Boolean
    Public Property [Is37June] As Boolean
    Public Property [Is37July] As Boolean
    Public Property [Is37Aug] As Boolean
    Public Property [Is37Sep] As Boolean
    Public Property [Is37Oct] As Boolean
    Public Property [Is37Nov] As Boolean
    Public Property [Is37Dec] As Boolean

    Public Property [L38_FirstName] As String
    Public Property [L38_MI] As String
    Public Property [L38_LastName] As String
    Public Property [L38_Suffix] As String
    Public Property [L38_TIN] As String
    Public Property [Is38AllMonths] As Boolean
    Public Property [Is38Jan] As Boolean
    Public Property [Is38Feb] As Boolean
    Public Property [Is38Mar] As Boolean
    Public Property [Is38April] As Boolean
    Public Property [Is38May] As Boolean
    Public Property [Is38June] As Boolean
    Public Property [Is38July] As Boolean
    Public Property [Is38Aug] As Boolean
    Public Property [Is38Sep] As Boolean
    Public Property [Is38Oct] As Boolean
    Public Property [Is38Nov] As Boolean
    Public Property [Is38Dec] As Boolean

    Public Property [L39_FirstName] As String
    Public Property [L39_MI] As String
    Public Property [L39_LastName] As String
    Public Property [L39_Suffix] As String
    Public Property [L39_TIN] As String
    Public Property [Is39AllMonths] As Boolean
    Public Property [Is39Jan] As Boolean
    Public Property [Is39Feb] As Boolean
    Public Property [Is39Mar] As Boolean
    Public Property [Is39April] As Boolean
    Public Property [Is39May] As Boolean
    Public Property [Is39June] As Boolean
    Public Property [Is39July] As Boolean
    Public Property [Is39Aug] As Boolean
    Public Property [Is39Sep] As Boolean
    Public Property [Is39Oct] As Boolean
    Public Property [Is39Nov] As Boolean
    Public Property [Is39Dec] As Boolean

    Public Property [L40_FirstName] As String
    Public Property [L40_MI] As String
    Public Property [L40_LastName] As String
    Public Property [L40_Suffix] As String
    Public Property [L40_TIN] As String
    Public Property [Is40AllMonths] As Boolean
    Public Property [Is40Jan] As Boolean
    Public Property [Is40Feb] As Boolean
    Public Property [Is40Mar] As Boolean
    Public Property [Is40April] As Boolean
    Public Property [Is40May] As Boolean
    Public Property [Is40June] As Boolean
    Public Property [Is40July] As Boolean
    Public Property [Is40Aug] As Boolean
    Public Property [Is40Sep] As Boolean
    Public Property [Is40Oct] As Boolean
    Public Property [Is40Nov] As Boolean
    Public Property [Is40Dec] As Boolean

    Public Property [IsVoid] As Boolean
    Public Property [IsCorrected] As Boolean

    Public Property [IsPrinted] As Boolean
    Public Property [ClientId] As String
    Public Property [IsEFile] As Boolean

    Public Property [IsFinished] As Boolean
End Class
