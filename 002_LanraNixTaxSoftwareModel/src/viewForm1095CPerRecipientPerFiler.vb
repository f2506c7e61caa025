''' <summary>
''' Holds one flat record per recipient per filer, with no behaviour of its own, so outside code
''' sets and reads every value. The record has filer identity and address, recipient identity and
''' address, and three thirteen-slot groups (an all-months slot plus one per month) for coverage,
''' contribution and Section 4980H values. It also has eighteen covered-individual rows, L17 through
''' L34, each with name parts, a TIN and thirteen month flags, followed by status flags. Each row
''' and each monthly group repeats one fixed naming pattern, so code that walks them by name can
''' rely on that pattern.
''' </summary>
Public Class viewForm1095CPerRecipientPerFiler

    ''' <summary>
    ''' A Long that reads 0 until assigned, so a fresh instance cannot be told apart from a record
    ''' whose key really is 0.
    ''' </summary>
    Public Property Id As Long
    ''' <summary>
    ''' Typed Long, unlike the String FEDERALID below, so leading zeros or punctuation in an
    ''' identifier are not kept here. A value such as 012345678 comes back as 12345678.
    ''' </summary>
    Public Property COMPFEDID As Long

    ''' <summary>
    ''' Filer name, location and federal ID are plain Strings with no length or format checks. Any
    ''' trimming or validation must happen where they are filled or printed.
    ''' </summary>
    Public Property P_NAME As String
    Public Property P_NAME2 As String
    Public Property Location As String
    Public Property FEDERALID As String

    ''' <summary>
    ''' The filer address lines, city, state and phone are separate Strings. They read Nothing until
    ''' assigned, so formatting code must handle Nothing as well as empty text.
    ''' </summary>
    Public Property P_ADDRLN1 As String
    Public Property P_ADDRLN2 As String
    Public Property FilerCity As String
    Public Property FilerState As String
    Public Property Phone As String

    ''' <summary>
    ''' Held as a String, so leading zeros and any dashes survive exactly as supplied. Nothing here
    ''' checks the digit count.
    ''' </summary>
    Public Property R_SSN As String

    ''' <summary>
    ''' The recipient name is split into first, last, middle and suffix parts, plus a second name
    ''' line. Each part is independent and may be Nothing.
    ''' </summary>
    Public Property R_NAME2 As String
    Public Property R_FNAME As String
    Public Property R_LNAME As String
    Public Property R_MNAME As String
    Public Property R_SUFFIX As String
    Public Property RecAddress1 As String
    Public Property RecAddress2 As String
    Public Property RecCity As String
    Public Property RecState As String
    ''' <summary>
    ''' A Long identifier for the person, separate from Id. It reads 0 when not set.
    ''' </summary>
    Public Property PERSID As Long


    ''' <summary>
    ''' Nullable, so it has three states: Nothing (not set), True and False. The Boolean month flags
    ''' in the L17–L34 rows cannot express this, because they default to False.
    ''' </summary>
    Public Property IsCOVERAGE As Nullable(Of Boolean)
    ''' <summary>
    ''' Accepts any Integer or Nothing. No range is enforced, so 0 or 13 are stored as given, and
    ''' nothing in this class links it to the monthly columns.
    ''' </summary>
    Public Property StartMonth As Nullable(Of Integer)

    ''' <summary>
    ''' First of three thirteen-slot groups: one all-months value, then one value per month. The
    ''' class does not keep the all-months slot consistent with the twelve monthly slots, so readers
    ''' must decide which one wins when both are filled.
    ''' </summary>
    Public Property CoverageAllMonths As String
    ''' <summary>
    ''' The month suffixes mix short and full names (Jan, Feb, Mar, April, May, June, July, Aug,
    ''' Sep, Oct, Nov, Dec). Code that builds property names from month text must use these exact
    ''' spellings in every group.
    ''' </summary>
    Public Property CoverageJan As String
    Public Property CoverageFeb As String
    Public Property CoverageMar As String
    Public Property CoverageApril As String
    Public Property CoverageMay As String
    Public Property CoverageJune As String
    Public Property CoverageJuly As String
    Public Property CoverageAug As String
    Public Property CoverageSep As String
    Public Property CoverageOct As String
    Public Property CoverageNov As String
    Public Property CoverageDec As String

    ''' <summary>
    ''' Nullable Decimal separates "not entered" from an entered zero. ContributionJan = 0D means
    ''' zero was supplied, while Nothing means no amount was given. Summing code has to treat
    ''' Nothing explicitly.
    ''' </summary>
    Public Property ContributionAllMonths As Nullable(Of Decimal)
    ''' <summary>
    ''' Each monthly amount is independent of ContributionAllMonths. If both ContributionAllMonths
    ''' and ContributionJan are set, this class holds both values unchanged.
    ''' </summary>
    Public Property ContributionJan As Nullable(Of Decimal)
    Public Property ContributionFeb As Nullable(Of Decimal)
    Public Property ContributionMar As Nullable(Of Decimal)
    Public Property ContributionApril As Nullable(Of Decimal)
    Public Property ContributionMay As Nullable(Of Decimal)
    Public Property ContributionJune As Nullable(Of Decimal)
    Public Property ContributionJuly As Nullable(Of Decimal)
    Public Property ContributionAug As Nullable(Of Decimal)
    Public Property ContributionSep As Nullable(Of Decimal)
    Public Property ContributionOct As Nullable(Of Decimal)
    Public Property ContributionNov As Nullable(Of Decimal)
    Public Property ContributionDec As Nullable(Of Decimal)

    ''' <summary>
    ''' Section 4980H values are Strings per slot, following the same all-months-plus-twelve layout
    ''' and month spellings as the coverage group.
    ''' </summary>
    Public Property Section4980hAllMonths As String
    Public Property Section4980hJan As String
    Public Property Section4980hFeb As String
    Public Property Section4980hMar As String
    Public Property Section4980hApril As String
    Public Property Section4980hMay As String
    Public Property Section4980hJune As String
    Public Property Section4980hJuly As String
    Public Property Section4980hAug As String
    Public Property Section4980hSep As String
    Public Property Section4980hOct As String
    Public Property Section4980hNov As String
    Public Property Section4980hDec As String

    ''' <summary>
    ''' First of eighteen identically shaped rows, L17 to L34. Each row has first name, middle
    ''' initial, last name, suffix, a String TIN, and thirteen Boolean flags named
    ''' Is&lt;n&gt;AllMonths and Is&lt;n&gt;&lt;Month&gt;. For row n = 17, the TIN is L17_TIN and
    ''' the January flag is Is17Jan.
    ''' </summary>
    Public Property L17_FirstName As String
    Public Property L17_MI As String
    Public Property L17_LastName As String
    Public Property L17_Suffix As String
    ''' <summary>
    ''' The TIN is a String, so leading zeros are kept. As with R_SSN, no format is enforced.
    ''' </summary>
    Public Property L17_TIN As String
    ''' <summary>
    ''' A plain Boolean, so an unset flag and an explicit False both read False. A row with all
    ''' thirteen flags False is indistinguishable from an empty row unless the name or TIN fields
    ''' are checked.
    ''' </summary>
    Public Property Is17AllMonths As Boolean
    ''' <summary>
    ''' The monthly flags are stored independently of Is17AllMonths. Setting the all-months flag
    ''' does not set any month, and setting all twelve months does not set the all-months flag.
    ''' </summary>
    Public Property Is17Jan As Boolean
    Public Property Is17Feb As Boolean
    Public Property Is17Mar As Boolean
    Public Property Is17April As Boolean
    Public Property Is17May As Boolean
    Public Property Is17June As Boolean
    Public Property Is17July As Boolean
    Public Property Is17Aug As Boolean
    Public Property Is17Sep As Boolean
    Public Property Is17Oct As Boolean
    Public Property Is17Nov As Boolean
    Public Property Is17Dec As Boolean

    ''' <summary>
    ''' The second row repeats the pattern with prefix L18_ and flags Is18…. Row n maps to
    ''' L&lt;n&gt;_ and Is&lt;n&gt; for every n from 17 through 34.
    ''' </summary>
    Public Property L18_FirstName As String
    Public Property L18_MI As String
    Public Property L18_LastName As String
    Public Property L18_Suffix As String
    Public Property L18_TIN As String
    Public Property Is18AllMonths As Boolean
    Public Property Is18Jan As Boolean
    Public Property Is18Feb As Boolean
    Public Property Is18Mar As Boolean
    Public Property Is18April As Boolean
    Public Property Is18May As Boolean
    Public Property Is18June As Boolean
    Public Property Is18July As Boolean
    Public Property Is18Aug As Boolean
    Public Property Is18Sep As Boolean
    Public Property Is18Oct As Boolean
    Public Property Is18Nov As Boolean
    Public Property Is18Dec As Boolean

    Public Property L19_FirstName As String
    Public Property L19_MI As String
    Public Property L19_LastName As String
    Public Property L19_Suffix As String
    Public Property L19_TIN As String
    Public Property Is19AllMonths As Boolean
    Public Property Is19Jan As Boolean
    Public Property Is19Feb As Boolean
    Public Property Is19Mar As Boolean
    Public Property Is19April As Boolean
    Public Property Is19May As Boolean
    Public Property Is19June As Boolean
    Public Property Is19July As Boolean
    Public Property Is19Aug As Boolean
    Public Property Is19Sep As Boolean
    Public Property Is19Oct As Boolean
    Public Property Is19Nov As Boolean
    Public Property Is19Dec As Boolean

    Public Property L20_FirstName As String
    Public Property L20_MI As String
    Public Property L20_LastName As String
    Public Property L20_Suffix As String
    Public Property L20_TIN As String
    Public Property Is20AllMonths As Boolean
    Public Property Is20Jan As Boolean
    Public Property Is20Feb As Boolean
    Public Property Is20Mar As Boolean
    Public Property Is20April As Boolean
    Public Property Is20May As Boolean
    Public Property Is20June As Boolean
    Public Property Is20July As Boolean
    Public Property Is20Aug As Boolean
    Public Property Is20Sep As Boolean
    Public Property Is20Oct As Boolean
    Public Property Is20Nov As Boolean
    Public Property Is20Dec As Boolean

    ''' <summary>
    ''' Row L21 has the same thirteen-flag layout. Empty rows are legal here, since nothing requires
    ''' rows to be filled in order.
    ''' </summary>
    Public Property L21_FirstName As String
    Public Property L21_MI As String
    Public Property L21_LastName As String
    Public Property L21_Suffix As String
    Public Property L21_TIN As String
    Public Property Is21AllMonths As Boolean
    Public Property Is21Jan As Boolean
    Public Property Is21Feb As Boolean
    Public Property Is21Mar As Boolean
    Public Property Is21April As Boolean
    Public Property Is21May As Boolean
    Public Property Is21June As Boolean
    Public Property Is21July As Boolean
    Public Property Is21Aug As Boolean
    Public Property Is21Sep As Boolean
    Public Property Is21Oct As Boolean
    Public Property Is21Nov As Boolean
    Public Property Is21Dec As Boolean

    Public Property L22_FirstName As String
    Public Property L22_MI As String
    Public Property L22_LastName As String
    Public Property L22_Suffix As String
    Public Property L22_TIN As String
    Public Property Is22AllMonths As Boolean
    Public Property Is22Jan As Boolean
    Public Property Is22Feb As Boolean
    Public Property Is22Mar As Boolean
    Public Property Is22April As Boolean
    Public Property Is22May As Boolean
    Public Property Is22June As Boolean
    Public Property Is22July As Boolean
    Public Property Is22Aug As Boolean
    Public Property Is22Sep As Boolean
    Public Property Is22Oct As Boolean
    Public Property Is22Nov As Boolean
    Public Property Is22Dec As Boolean

    Public Property L23_FirstName As String
    Public Property L23_MI As String
    Public Property L23_LastName As String
    Public Property L23_Suffix As String
    Public Property L23_TIN As String
    Public Property Is23AllMonths As Boolean
    Public Property Is23Jan As Boolean
    Public Property Is23Feb As Boolean
    Public Property Is23Mar As Boolean
    Public Property Is23April As Boolean
    Public Property Is23May As Boolean
    Public Property Is23June As Boolean
    Public Property Is23July As Boolean
    Public Property Is23Aug As Boolean
    Public Property Is23Sep As Boolean
    Public Property Is23Oct As Boolean
    Public Property Is23Nov As Boolean
    Public Property Is23Dec As Boolean

    ''' <summary>
    ''' Row L24 follows the same pattern. A renamed property in one row breaks any code that locates
    ''' rows by building names from the row number.
    ''' </summary>
    Public Property L24_FirstName As String
    Public Property L24_MI As String
    Public Property L24_LastName As String
    Public Property L24_Suffix As String
    Public Property L24_TIN As String
    Public Property Is24AllMonths As Boolean
    Public Property Is24Jan As Boolean
    Public Property Is24Feb As Boolean
    Public Property Is24Mar As Boolean
    Public Property Is24April As Boolean
    Public Property Is24May As Boolean
    Public Property Is24June As Boolean
    Public Property Is24July As Boolean
    Public Property Is24Aug As Boolean
    Public Property Is24Sep As Boolean
    Public Property Is24Oct As Boolean
    Public Property Is24Nov As Boolean
    Public Property Is24Dec As Boolean

    Public Property L25_FirstName As String
    Public Property L25_MI As String
    Public Property L25_LastName As String
    Public Property L25_Suffix As String
    Public Property L25_TIN As String
    Public Property Is25AllMonths As Boolean
    Public Property Is25Jan As Boolean
    Public Property Is25Feb As Boolean
    Public Property Is25Mar As Boolean
    Public Property Is25April As Boolean
    Public Property Is25May As Boolean
    Public Property Is25June As Boolean
    Public Property Is25July As Boolean
    Public Property Is25Aug As Boolean
    Public Property Is25Sep As Boolean
    Public Property Is25Oct As Boolean
    Public Property Is25Nov As Boolean
    Public Property Is25Dec As Boolean

    Public Property L26_FirstName As String
    Public Property L26_MI As String
    Public Property L26_LastName As String
    Public Property L26_Suffix As String
    Public Property L26_TIN As String
    Public Property Is26AllMonths As Boolean
    Public Property Is26Jan As Boolean
    Public Property Is26Feb As Boolean
    Public Property Is26Mar As Boolean
    Public Property Is26April As Boolean
    Public Property Is26May As Boolean
    Public Property Is26June As Boolean
    Public Property Is26July As Boolean
    Public Property Is26Aug As Boolean
    Public Property Is26Sep As Boolean
    Public Property Is26Oct As Boolean
    Public Property Is26Nov As Boolean
    Public Property Is26Dec As Boolean

    Public Property L27_FirstName As String
    Public Property L27_MI As String
    Public Property L27_LastName As String
    Public Property L27_Suffix As String
    Public Property L27_TIN As String
    Public Property Is27AllMonths As Boolean
    Public Property Is27Jan As Boolean
    Public Property Is27Feb As Boolean
    Public Property Is27Mar As Boolean
    Public Property Is27April As Boolean
    Public Property Is27May As Boolean
    Public Property Is27June As Boolean
    Public Property Is27July As Boolean
    Public Property Is27Aug As Boolean
    Public Property Is27Sep As Boolean
    Public Property Is27Oct As Boolean
    Public Property Is27Nov As Boolean
    Public Property Is27Dec As Boolean

    ''' <summary>
    ''' Row L28 repeats the name, TIN and thirteen-flag layout unchanged.
    ''' </summary>
    Public Property L28_FirstName As String
    Public Property L28_MI As String
    Public Property L28_LastName As String
    Public Property L28_Suffix As String
    Public Property L28_TIN As String
    Public Property Is28AllMonths As Boolean
    Public Property Is28Jan As Boolean
    Public Property Is28Feb As Boolean
    Public Property Is28Mar As Boolean
    Public Property Is28April As Boolean
    Public Property Is28May As Boolean
    Public Property Is28June As Boolean
    Public Property Is28July As Boolean
    Public Property Is28Aug As Boolean
    Public Property Is28Sep As Boolean
    Public Property Is28Oct As Boolean
    Public Property Is28Nov As Boolean
    Public Property Is28Dec As Boolean

    Public Property L29_FirstName As String
    Public Property L29_MI As String
    Public Property L29_LastName As String
    Public Property L29_Suffix As String
    Public Property L29_TIN As String
    Public Property Is29AllMonths As Boolean
    Public Property Is29Jan As Boolean
    Public Property Is29Feb As Boolean
    Public Property Is29Mar As Boolean
    Public Property Is29April As Boolean
    Public Property Is29May As Boolean
    Public Property Is29June As Boolean
    Public Property Is29July As Boolean
    Public Property Is29Aug As Boolean
    Public Property Is29Sep As Boolean
    Public Property Is29Oct As Boolean
    Public Property Is29Nov As Boolean
    Public Property Is29Dec As Boolean

    Public Property L30_FirstName As String
    Public Property L30_MI As String
    Public Property L30_LastName As String
    Public Property L30_Suffix As String
    Public Property L30_TIN As String
    Public Property Is30AllMonths As Boolean
    Public Property Is30Jan As Boolean
    Public Property Is30Feb As Boolean
    Public Property Is30Mar As Boolean
    Public Property Is30April As Boolean
    Public Property Is30May As Boolean
    Public Property Is30June As Boolean
    Public Property Is30July As Boolean
    Public Property Is30Aug As Boolean
    Public Property Is30Sep As Boolean
    Public Property Is30Oct As Boolean
    Public Property Is30Nov As Boolean
    Public Property Is30Dec As Boolean

    ''' <summary>
    ''' Row L31 follows the same layout, with the same mixed month spellings as the other rows.
    ''' </summary>
    Public Property L31_FirstName As String
    Public Property L31_MI As String
    Public Property L31_LastName As String
    Public Property L31_Suffix As String
    Public Property L31_TIN As String
    Public Property Is31AllMonths As Boolean
    Public Property Is31Jan As Boolean
    Public Property Is31Feb As Boolean
    Public Property Is31Mar As Boolean
    Public Property Is31April As Boolean
    Public Property Is31May As Boolean
    Public Property Is31June As Boolean
    Public Property Is31July As Boolean
    Public Property Is31Aug As Boolean
    Public Property Is31Sep As Boolean
    Public Property Is31Oct As Boolean
    Public Property Is31Nov As Boolean
    Public Property Is31Dec As Boolean

    Public Property L32_FirstName As String
    Public Property L32_MI As String
    Public Property L32_LastName As String
    Public Property L32_Suffix As String
    Public Property L32_TIN As String
    Public Property Is32AllMonths As Boolean
    Public Property Is32Jan As Boolean
    Public Property Is32Feb As Boolean
    Public Property Is32Mar As Boolean
    Public Property Is32April As Boolean
    Public Property Is32May As Boolean
    Public Property Is32June As Boolean
    Public Property Is32July As Boolean
    Public Property Is32Aug As Boolean
    Public Property Is32Sep As Boolean
    Public Property Is32Oct As Boolean
    Public Property Is32Nov As Boolean
    Public Property Is32Dec As Boolean

    Public Property L33_FirstName As String
    Public Property L33_MI As String
    Public Property L33_LastName As String
    Public Property L33_Suffix As String
    Public Property L33_TIN As String
    Public Property Is33AllMonths As Boolean
    Public Property Is33Jan As Boolean
    Public Property Is33Feb As Boolean
    Public Property Is33Mar As Boolean
    Public Property Is33April As Boolean
    Public Property Is33May As Boolean
    Public Property Is33June As Boolean
    Public Property Is33July As Boolean
    Public Property Is33Aug As Boolean
    Public Property Is33Sep As Boolean
    Public Property Is33Oct As Boolean
    Public Property Is33Nov As Boolean
    Public Property Is33Dec As Boolean

    ''' <summary>
    ''' L34 is the last row the class provides, so it holds at most eighteen covered individuals per
    ''' record. A nineteenth has no slot in this type.
    ''' </summary>
    Public Property L34_FirstName As String
    Public Property L34_MI As String
    Public Property L34_LastName As String
    Public Property L34_Suffix As String
    Public Property L34_TIN As String
    Public Property Is34AllMonths As Boolean
    Public Property Is34Jan As Boolean
    Public Property Is34Feb As Boolean
    Public Property Is34Mar As Boolean
    Public Property Is34April As Boolean
    Public Property Is34May As Boolean
    Public Property Is34June As Boolean
    Public Property Is34July As Boolean
    Public Property Is34Aug As Boolean
    Public Property Is34Sep As Boolean
    Public Property Is34Oct As Boolean
    Public Property Is34Nov As Boolean
    Public Property Is34Dec As Boolean


    ''' <summary>
    ''' All status flags are non-nullable Booleans that start False. A new instance therefore reads
    ''' as not void, not corrected, not printed, not e-filed and not finished until code sets them,
    ''' and nothing here prevents contradictory combinations such as IsVoid and IsCorrected both
    ''' True.
    ''' </summary>
    Public Property IsVoid As Boolean
    Public Property IsCorrected As Boolean
    Public Property IsPrinted As Boolean
    ''' <summary>
    ''' A String key, unlike the Long Id and PERSID. It reads Nothing until assigned, so comparisons
    ''' against it must allow for Nothing.
    ''' </summary>
    Public Property ClientId As String
    ''' <summary>
    ''' Set independently of IsPrinted, so a record can be marked both printed and e-filed, or
    ''' neither.
    ''' </summary>
    Public Property IsEFile As Boolean
    ''' <summary>
    ''' Like the other status flags, IsFinished is not derived from any other property. Marking a
    ''' record finished is left entirely to the caller.
    ''' </summary>
    Public Property IsFinished As Boolean
End Class
