''' <summary>
''' Same columns as IrsFormDataW3; rebuilt by QueryBuilder.CreateTempW3.
''' </summary>
Partial Public Class TempW3
    ''' <summary>
    ''' Id and FilerId carry the same keys as on the W-3 class; FilerId may be Nothing.
    ''' </summary>
    Public Property Id As Long
    Public Property FilerId As Nullable(Of Long)
    Public Property ControlNo As String
    ''' <summary>
    ''' Three-state flags. A Nothing flag fails both If flag Then and If Not flag Then, because Not
    ''' Nothing is still Nothing, so test HasValue or use GetValueOrDefault when the difference
    ''' matters.
    ''' </summary>
    Public Property is941 As Nullable(Of Boolean)
    Public Property isMilitary As Nullable(Of Boolean)
    Public Property is943 As Nullable(Of Boolean)
    Public Property is944 As Nullable(Of Boolean)
    Public Property isCT1 As Nullable(Of Boolean)
    Public Property isHousehold As Nullable(Of Boolean)
    Public Property isMedicare As Nullable(Of Boolean)
    Public Property isNoneApply As Nullable(Of Boolean)
    Public Property is501c As Nullable(Of Boolean)
    Public Property isNon501c As Nullable(Of Boolean)
    Public Property isStateLocal As Nullable(Of Boolean)
    Public Property isFederal As Nullable(Of Boolean)
    Public Property IsSickPay As Nullable(Of Boolean)
    ''' <summary>
    ''' A nullable count of W-2 forms.
    ''' </summary>
    Public Property W2Num As Nullable(Of Integer)
    Public Property Establishment As String
    Public Property OtherEIN As String
    Public Property OfficeOnly As String
    Public Property EmployerFaxNum As String
    ''' <summary>
    ''' Because the property names and types match IrsFormDataW3 one for one, values can be moved
    ''' between the two by name; adding a property to one class without the other breaks that match.
    ''' </summary>
    Public Property SumWages As Nullable(Of Decimal)
    Public Property SumFedIncomeTWH As Nullable(Of Decimal)
    Public Property SumSSWages As Nullable(Of Decimal)
    Public Property SumSSTWH As Nullable(Of Decimal)
    Public Property SumMedicareWagesTips As Nullable(Of Decimal)
    Public Property SumMedicareTWH As Nullable(Of Decimal)
    Public Property SumSSTips As Nullable(Of Decimal)
    Public Property SumAllocatedTips As Nullable(Of Decimal)
    Public Property SumDependentCareBenefits As Nullable(Of Decimal)
    Public Property SumNonqualifiedPlans As Nullable(Of Decimal)
    Public Property SumDeferred As Nullable(Of Decimal)
    ''' <summary>
    ''' Free text, while the amount that follows is a nullable Decimal.
    ''' </summary>
    Public Property ThirdPartySickPay As String
    Public Property AmtThirdPartyIncomeTax As Nullable(Of Decimal)
    ''' <summary>
    ''' A single state slot and a single local slot.
    ''' </summary>
    Public Property StateCode As String
    Public Property StateId As String
    Public Property SumStateWages As Nullable(Of Decimal)
    Public Property SumStateTax As Nullable(Of Decimal)
    Public Property SumLocalWages As Nullable(Of Decimal)
    Public Property SumLocalTax As Nullable(Of Decimal)
    ''' <summary>
    ''' Nullable, like the matching W-3 property, so there are three states here too.
    ''' </summary>
    Public Property IsEfile As Nullable(Of Boolean)
End Class
