Partial Public Class IrsFormData1094C
    Public Property Id As Long
    ''' <summary>
    ''' Non-nullable Long, so a new instance holds 0 until it is assigned and can never be left as
    ''' Nothing.
    ''' </summary>
    Public Property FilerId As Long
    ''' <summary>
    ''' The filer contact name is stored as four separate strings, so any display or export has to
    ''' join them itself, and each may be Nothing.
    ''' </summary>
    Public Property FilerContactFirstName As String
    Public Property FilerContactMI As String
    Public Property FilerContactLastName As String
    Public Property FilerContactSuffix As String
    ''' <summary>
    ''' The provider block keeps name, EIN, street, city, state, postal code, contact name parts and
    ''' phone as separate strings, and this class enforces no format on any of them.
    ''' </summary>
    Public Property ProviderName As String
    Public Property ProviderEin As String
    Public Property ProviderStreet As String
    Public Property ProviderCity As String
    Public Property ProviderState As String
    Public Property ProviderPostal As String
    Public Property ProviderContactFirstName As String
    Public Property ProviderContactMI As String
    Public Property ProviderContactLastName As String
    Public Property ProviderContactSuffix As String
    Public Property ProviderPhone As String
    ''' <summary>
    ''' TotalFormCount is a plain Integer that defaults to 0, whereas TotalFormForALE further down
    ''' is nullable and stays Nothing until set.
    ''' </summary>
    Public Property TotalFormCount As Integer
    ''' <summary>
    ''' This and the plain Booleans IsQualifyingOffer through Is98percent default to False, so an
    ''' unchecked box and a value never set look the same.
    ''' </summary>
    Public Property IsAuthoritative As Boolean
    Public Property TotalFormForALE As Nullable(Of Integer)
    ''' <summary>
    ''' Nullable Boolean, so Nothing can record that the question was not answered, apart from a
    ''' False answer.
    ''' </summary>
    Public Property IsMemberALEgroup As Nullable(Of Boolean)
    Public Property IsQualifyingOffer As Boolean
    Public Property IsSection4980h As Boolean
    Public Property Is98percent As Boolean
    Public Property ContactTitle As String
    ''' <summary>
    ''' The Part 3 grid has one AllMonths row plus one row per month. Each row has the same five
    ''' fields (EssentialOffer, Section4980hCount, ALEmemberCount, AggregatedGroup,
    ''' Section4980hRelief), giving 13 rows and 65 properties, all nullable.
    ''' </summary>
    Public Property P3AllMonthsEssentialOffer As Nullable(Of Boolean)
    Public Property P3AllMonthsSection4980hCount As Nullable(Of Integer)
    Public Property P3AllMonthsALEmemberCount As Nullable(Of Integer)
    Public Property P3AllMonthsAggregatedGroup As Nullable(Of Boolean)
    Public Property P3AllMonthsSection4980hRelief As Nullable(Of Boolean)
    ''' <summary>
    ''' Month prefixes are not uniform (Jan, Feb, Mar, April, May, June, July, Aug, Sep, Oct, Nov,
    ''' Dec), so code that builds these property names by pattern must use each prefix as written.
    ''' </summary>
    Public Property P3JanEssentialOffer As Nullable(Of Boolean)
    ''' <summary>
    ''' Counts are Nullable Integer, so Nothing and 0 differ: a month with no count entered stays
    ''' Nothing rather than reading as zero.
    ''' </summary>
    Public Property P3JanSection4980hCount As Nullable(Of Integer)
    Public Property P3JanALEmemberCount As Nullable(Of Integer)
    Public Property P3JanAggregatedGroup As Nullable(Of Boolean)
    Public Property P3JanSection4980hRelief As Nullable(Of Boolean)
    Public Property P3FebEssentialOffer As Nullable(Of Boolean)
    Public Property P3FebSection4980hCount As Nullable(Of Integer)
    Public Property P3FebALEmemberCount As Nullable(Of Integer)
    Public Property P3FebAggregatedGroup As Nullable(Of Boolean)
    Public Property P3FebSection4980hRelief As Nullable(Of Boolean)
    Public Property P3MarEssentialOffer As Nullable(Of Boolean)
    Public Property P3MarSection4980hCount As Nullable(Of Integer)
    Public Property P3MarALEmemberCount As Nullable(Of Integer)
    Public Property P3MarAggregatedGroup As Nullable(Of Boolean)
    Public Property P3MarSection4980hRelief As Nullable(Of Boolean)
    Public Property P3AprilEssentialOffer As Nullable(Of Boolean)
    Public Property P3AprilSection4980hCount As Nullable(Of Integer)
    Public Property P3AprilALEmemberCount As Nullable(Of Integer)
    Public Property P3AprilAggregatedGroup As Nullable(Of Boolean)
    Public Property P3AprilSection4980hRelief As Nullable(Of Boolean)
    Public Property P3MayEssentialOffer As Nullable(Of Boolean)
    Public Property P3MaySection4980hCount As Nullable(Of Integer)
    Public Property P3MayALEmemberCount As Nullable(Of Integer)
    Public Property P3MayAggregatedGroup As Nullable(Of Boolean)
    Public Property P3MaySection4980hRelief As Nullable(Of Boolean)
    Public Property P3JuneEssentialOffer As Nullable(Of Boolean)
    Public Property P3JuneSection4980hCount As Nullable(Of Integer)
    Public Property P3JuneALEmemberCount As Nullable(Of Integer)
    Public Property P3JuneAggregatedGroup As Nullable(Of Boolean)
    Public Property P3JuneSection4980hRelief As Nullable(Of Boolean)
    Public Property P3JulyEssentialOffer As Nullable(Of Boolean)
    Public Property P3JulySection4980hCount As Nullable(Of Integer)
    Public Property P3JulyALEmemberCount As Nullable(Of Integer)
    Public Property P3JulyAggregatedGroup As Nullable(Of Boolean)
    Public Property P3JulySection4980hRelief As Nullable(Of Boolean)
    Public Property P3AugEssentialOffer As Nullable(Of Boolean)
    Public Property P3AugSection4980hCount As Nullable(Of Integer)
    Public Property P3AugALEmemberCount As Nullable(Of Integer)
    Public Property P3AugAggregatedGroup As Nullable(Of Boolean)
    Public Property P3AugSection4980hRelief As Nullable(Of Boolean)
    Public Property P3SepEssentialOffer As Nullable(Of Boolean)
    Public Property P3SepSection4980hCount As Nullable(Of Integer)
    Public Property P3SepALEmemberCount As Nullable(Of Integer)
    Public Property P3SepAggregatedGroup As Nullable(Of Boolean)
    Public Property P3SepSection4980hRelief As Nullable(Of Boolean)
    Public Property P3OctEssentialOffer As Nullable(Of Boolean)
    ''' <summary>
    ''' Written with a lower-case s, unlike the other months. VB code reads it under any casing, but
    ''' reflection or binding by a name string is case-sensitive and needs this exact spelling.
    ''' </summary>
    Public Property P3Octsection4980hCount As Nullable(Of Integer)
    Public Property P3OctALEmemberCount As Nullable(Of Integer)
    Public Property P3OctAggregatedGroup As Nullable(Of Boolean)
    Public Property P3OctSection4980hRelief As Nullable(Of Boolean)
    Public Property P3NovEssentialOffer As Nullable(Of Boolean)
    Public Property P3NovSection4980hCount As Nullable(Of Integer)
    Public Property P3NovALEmemberCount As Nullable(Of Integer)
    Public Property P3NovAggregatedGroup As Nullable(Of Boolean)
    Public Property P3NovSection4980hRelief As Nullable(Of Boolean)
    Public Property P3DecEssentialOffer As Nullable(Of Boolean)
    Public Property P3DecSection4980hCount As Nullable(Of Integer)
    Public Property P3DecALEmemberCount As Nullable(Of Integer)
    Public Property P3DecAggregatedGroup As Nullable(Of Boolean)
    Public Property P3DecSection4980hRelief As Nullable(Of Boolean)
    ''' <summary>
    ''' The Part 4 list holds Name and EIN pairs numbered L36 through L65, which is 30 slots. There
    ''' is no slot beyond L65, so a 31st entry cannot be stored on this row.
    ''' </summary>
    Public Property P4L36Name As String
    ''' <summary>
    ''' EIN is a plain String, so leading zeros and any dashes are kept exactly as entered.
    ''' </summary>
    Public Property P4L36EIN As String
    Public Property P4L37Name As String
    Public Property P4L37EIN As String
    Public Property P4L38Name As String
    Public Property P4L38EIN As String
    Public Property P4L39Name As String
    Public Property P4L39EIN As String
    Public Property P4L40Name As String
    Public Property P4L40EIN As String
    Public Property P4L41Name As String
    Public Property P4L41EIN As String
    Public Property P4L42Name As String
    Public Property P4L42EIN As String
    Public Property P4L43Name As String
    Public Property P4L43EIN As String
    Public Property P4L44Name As String
    Public Property P4L44EIN As String
    Public Property P4L45Name As String
    Public Property P4L45EIN As String
    Public Property P4L46Name As String
    Public Property P4L46EIN As String
    Public Property P4L47Name As String
    Public Property P4L47EIN As String
    Public Property P4L48Name As String
    Public Property P4L48EIN As String
    Public Property P4L49Name As String
    Public Property P4L49EIN As String
    Public Property P4L50Name As String
    Public Property P4L50EIN As String
    Public Property P4L51Name As String
    Public Property P4L51EIN As String
    Public Property P4L52Name As String
    Public Property P4L52EIN As String
    Public Property P4L53Name As String
    Public Property P4L53EIN As String
    Public Property P4L54Name As String
    Public Property P4L54EIN As String
    Public Property P4L55Name As String
    Public Property P4L55EIN As String
    Public Property P4L56Name As String
    Public Property P4L56EIN As String
    Public Property P4L57Name As String
    Public Property P4L57EIN As String
    Public Property P4L58Name As String
    Public Property P4L58EIN As String
    Public Property P4L59Name As String
    Public Property P4L59EIN As String
    Public Property P4L60Name As String
    Public Property P4L60EIN As String
    Public Property P4L61Name As String
    Public Property P4L61EIN As String
    Public Property P4L62Name As String
    Public Property P4L62EIN As String
    Public Property P4L63Name As String
    Public Property P4L63EIN As String
    Public Property P4L64Name As String
    Public Property P4L64EIN As String
    Public Property P4L65Name As String
    Public Property P4L65EIN As String
    ''' <summary>
    ''' Plain Boolean defaulting to False, while IsReserved below is nullable, so the two cannot be
    ''' read the same way.
    ''' </summary>
    Public Property IsCorrected As Boolean
    ''' <summary>
    ''' Free-text status code; this class puts no limit on its values.
    ''' </summary>
    Public Property FILING As String
    Public Property IsReserved As Nullable(Of Boolean)
    ''' <summary>
    ''' String field beside the nullable IsReserved flag. Nothing here links one to the other, so
    ''' setting one leaves the other unchanged.
    ''' </summary>
    Public Property ProviderReserved As String
End Class
