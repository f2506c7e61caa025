' Holds one correction record as a flat set of public properties, with the Id property as the
' entity key. Most amounts and identifiers come as a Reported and Correct pair, so each box holds
' both the earlier figure and the amended one. The class has no methods, so any checks between the
' flags and the amounts must be done by the code that fills or reads it.
Imports System.ComponentModel.DataAnnotations

Public Class TempW3C

    ''' <summary>
    ''' The Key attribute makes Id the primary key, and Long gives it a wider range than the Integer
    ''' keys elsewhere.
    ''' </summary>
    <Key>
    Public Property Id As Long
    ''' <summary>
    ''' Nullable, so a record can be saved before it is tied to any filer.
    ''' </summary>
    Public Property FilerId As Integer?
    Public Property YearCorrected As Integer
    ''' <summary>
    ''' Each Is flag is its own Boolean, and nothing here stops several from being True at once,
    ''' including IsNoneApply alongside another flag.
    ''' </summary>
    Public Property Is941 As Boolean
    Public Property IsMilitary As Boolean
    Public Property Is943 As Boolean
    Public Property Is944 As Boolean
    Public Property IsCT1 As Boolean
    Public Property IsHouseHold As Boolean
    Public Property IsMedicare As Boolean
    Public Property IsNoneApply As Boolean
    Public Property Is501cNon As Boolean
    Public Property IsStateNon501c As Boolean
    Public Property IsState501c As Boolean
    Public Property IsFedGov As Boolean
    Public Property IsSickPay As Boolean
    Public Property TotalFormCount As Integer
    Public Property EinCorrect As String
    Public Property EstablishmentCorrect As String
    Public Property StateIdCorrect As String
    Public Property EinReported As String
    Public Property EstablishmentReported As String
    Public Property StateIdReported As String
    ''' <summary>
    ''' Amounts are Decimal? so an empty box stays Nothing rather than 0. VB's lifted arithmetic
    ''' then returns Nothing, for example WagesCorrect - WagesReported is Nothing if either side is
    ''' Nothing.
    ''' </summary>
    Public Property WagesReported As Decimal?
    Public Property WagesCorrect As Decimal?
    Public Property FederalTaxReported As Decimal?
    Public Property FederalTaxCorrect As Decimal?
    Public Property SSwagesReported As Decimal?
    Public Property SSwagesCorrect As Decimal?
    Public Property SStaxReported As Decimal?
    Public Property SStaxCorrect As Decimal?
    Public Property MedicareWagesReported As Decimal?
    Public Property MedicareWagesCorrect As Decimal?
    Public Property MedicareTaxReported As Decimal?
    Public Property MedicareTaxCorrect As Decimal?
    Public Property SStipsReported As Decimal?
    Public Property SStipsCorrect As Decimal?
    Public Property AllocatedTipsReported As Decimal?
    Public Property AllocatedTipsCorrect As Decimal?
    Public Property DependentCareReported As Decimal?
    Public Property DependentCareCorrect As Decimal?
    Public Property NonqualifiedPlansReported As Decimal?
    Public Property NonqualifiedPlansCorrect As Decimal?
    Public Property DeferredCompReported As Decimal?
    Public Property DeferredCompCorrect As Decimal?
    Public Property ThirdPartyTaxReported As Decimal?
    Public Property ThirdPartyTaxCorrect As Decimal?
    Public Property AmtStateWagesReported As Decimal?
    Public Property AmtStateWagesCorrect As Decimal?
    Public Property AmtStateTaxReported As Decimal?
    Public Property AmtStateTaxCorrect As Decimal?
    Public Property AmtLocalWagesReported As Decimal?
    Public Property AmtLocalWagesCorrect As Decimal?
    Public Property AmtLocalTaxReported As Decimal?
    Public Property AmtLocalTaxCorrect As Decimal?
    Public Property Explanation1 As String
    Public Property Explanation2 As String
    ''' <summary>
    ''' IsYes and IsNo are separate Booleans, so both or neither may be True.
    ''' </summary>
    Public Property IsYes As Boolean
    Public Property IsNo As Boolean
    Public Property ReturnDate As Date?
    Public Property PreparerTitle As String
    Public Property FilingDate As Date?
    Public Property EmployerFaxNum As String
    Public Property FILING As String
    Public Property StateCodeCorrect As String
    Public Property StateCodeReported As String
End Class
