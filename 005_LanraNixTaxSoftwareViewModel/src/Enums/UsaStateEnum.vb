Imports System.ComponentModel

Namespace Enums

    ''' <summary>
    ''' US states: the name is the two-letter code sent to the e-file site, the description the
    ''' state's name shown in the list.
    ''' </summary>
    Public Enum UsaStateEnum
        ''' <summary>
        ''' No member has an explicit value, so AL is 0 and each later member is one higher, in the
        ''' order written. A member inserted here would shift the numbers of all the members after
        ''' it. The order follows the state names alphabetically, not the codes. For example, Iowa
        ''' (IA) comes after Indiana (IN).
        ''' </summary>
        <Description("Alabama")>
        [AL]
        <Description("Alaska")>
        [AK]
        <Description("Arizona")>
        [AZ]
        <Description("Arkansas")>
        [AR]
        <Description("California")>
        [CA]
        <Description("Colorado")>
        [CO]
        <Description("Connecticut")>
        [CT]
        <Description("Delaware")>
        [DE]
        ''' <summary>
        ''' DC appears under its name, after Delaware, so the list holds 51 entries: the 50 states
        ''' plus the District.
        ''' </summary>
        <Description("District of Columbia")>
        [DC]
        <Description("Florida")>
        [FL]
        <Description("Georgia")>
        [GA]
        <Description("Hawaii")>
        [HI]
        <Description("Idaho")>
        [ID]
        <Description("Illinois")>
        [IL]
        ''' <summary>
        ''' IN is a Visual Basic keyword, so the square brackets are what let it serve as a member
        ''' name. The same is true of ME and OR, and the brackets are written on every member alike.
        ''' </summary>
        <Description("Indiana")>
        [IN]
        <Description("Iowa")>
        [IA]
        <Description("Kansas")>
        [KS]
        <Description("Kentucky")>
        [KY]
        <Description("Louisiana")>
        [LA]
        <Description("Maine")>
        [ME]
        <Description("Maryland")>
        [MD]
        <Description("Massachusetts")>
        [MA]
        <Description("Michigan")>
        [MI]
        <Description("Minnesota")>
        [MN]
        <Description("Mississippi")>
        [MS]
        <Description("Missouri")>
        [MO]
        <Description("Montana")>
        [MT]
        <Description("Nebraska")>
        [NE]
        <Description("Nevada")>
        [NV]
        <Description("New Hampshire")>
        [NH]
        <Description("New Jersey")>
        [NJ]
        <Description("New Mexico")>
        [NM]
        <Description("New York")>
        [NY]
        <Description("North Carolina")>
        [NC]
        <Description("North Dakota")>
        [ND]
        <Description("Ohio")>
        [OH]
        <Description("Oklahoma")>
        [OK]
        ''' <summary>
        ''' Without the brackets, OR would be read as the Or operator.
        ''' </summary>
        <Description("Oregon")>
        [OR]
        <Description("Pennsylvania")>
        [PA]
        <Description("Rhode Island")>
        [RI]
        <Description("South Carolina")>
        [SC]
        <Description("South Dakota")>
        [SD]
        <Description("Tennessee")>
        [TN]
        <Description("Texas")>
        [TX]
        <Description("Utah")>
        [UT]
        <Description("Vermont")>
        [VT]
        <Description("Virginia")>
        [VA]
        <Description("Washington")>
        [WA]
        <Description("West Virginia")>
        [WV]
        <Description("Wisconsin")>
        [WI]
        <Description("Wyoming")>
        [WY]
    End Enum

End Namespace
