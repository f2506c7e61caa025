''' <summary>
''' Holds one flat, mutable record of values and does nothing beyond storing them. Every public
''' property reads and writes its own private backing field directly, with no validation, conversion
''' or change notification, so a later read returns exactly what a caller assigned. Most amounts
''' come in Reported/Correct pairs typed Decimal?, which keeps a missing figure (Nothing) distinct
''' from an explicit zero. Codes, years, identifiers and names are kept as String. No property
''' depends on another, so populating the record in any order is fine, but keeping a Reported value
''' consistent with its Correct partner is left to the code that fills and reads the record.
''' </summary>
Public Class viewFormW2CPerRecipientPerFiler
''' <summary>
''' COMPFEDID is a Long, so it reads 0 on a fresh instance, and a stored 0 cannot be told apart from
''' a value that was never assigned. Being numeric, it cannot keep leading zeros or separators,
''' unlike the String FEDERALID below.
''' </summary>
Public Property COMPFEDID() As Long
   Get
      Return _COMPFEDID
   End Get
   Set(ByVal value As Long)
      _COMPFEDID = value
   End Set
End Property
Private _COMPFEDID As Long

''' <summary>
''' No trimming or length limit is applied here. An unassigned name reads as Nothing, so callers
''' that concatenate, measure or compare P_NAME must handle Nothing as well as real text.
''' </summary>
Public Property P_NAME() As String
   Get
      Return _P_NAME
   End Get
   Set(ByVal value As String)
      _P_NAME = value
   End Set
End Property
Private _P_NAME As String

''' <summary>
''' P_NAME2 is independent of P_NAME; setting one never clears or copies into the other.
''' </summary>
Public Property P_NAME2() As String
   Get
      Return _P_NAME2
   End Get
   Set(ByVal value As String)
      _P_NAME2 = value
   End Set
End Property
Private _P_NAME2 As String

''' <summary>
''' Location accepts any string as given and has no fixed relationship to the address, city or state
''' properties that follow.
''' </summary>
Public Property Location() As String
   Get
      Return _Location
   End Get
   Set(ByVal value As String)
      _Location = value
   End Set
End Property
Private _Location As String

''' <summary>
''' FEDERALID is a String, so dashes, spaces or leading zeros survive exactly as assigned. Comparing
''' it with the numeric COMPFEDID therefore needs an explicit conversion by the caller, for example
''' stripping the separators before parsing.
''' </summary>
Public Property FEDERALID() As String
   Get
      Return _FEDERALID
   End Get
   Set(ByVal value As String)
      _FEDERALID = value
   End Set
End Property
Private _FEDERALID As String

''' <summary>
''' The two address lines are separate slots. Nothing moves text from P_ADDRLN2 into P_ADDRLN1 when
''' the first is left Nothing, so a reader printing them must skip an empty first line itself.
''' </summary>
Public Property P_ADDRLN1() As String
   Get
      Return _P_ADDRLN1
   End Get
   Set(ByVal value As String)
      _P_ADDRLN1 = value
   End Set
End Property
Private _P_ADDRLN1 As String

Public Property P_ADDRLN2() As String
   Get
      Return _P_ADDRLN2
   End Get
   Set(ByVal value As String)
      _P_ADDRLN2 = value
   End Set
End Property
Private _P_ADDRLN2 As String

''' <summary>
''' City and state are free text. No abbreviation list or length check applies, so a full state name
''' and a two-letter code are both accepted.
''' </summary>
Public Property FilerCity() As String
   Get
      Return _FilerCity
   End Get
   Set(ByVal value As String)
      _FilerCity = value
   End Set
End Property
Private _FilerCity As String


Public Property FilerState() As String
   Get
      Return _FilerState
   End Get
   Set(ByVal value As String)
      _FilerState = value
   End Set
End Property
Private _FilerState As String


''' <summary>
''' Phone keeps whatever formatting the caller supplies; digits, punctuation and extensions are not
''' normalised.
''' </summary>
Public Property Phone() As String
   Get
      Return _Phone
   End Get
   Set(ByVal value As String)
      _Phone = value
   End Set
End Property
Private _Phone As String

''' <summary>
''' PERSID is a Long defaulting to 0, so code that looks a record up by this value should treat 0 as
''' not set rather than as a real key.
''' </summary>
Public Property PERSID() As Long
   Get
      Return _PERSID
   End Get
   Set(ByVal value As Long)
      _PERSID = value
   End Set
End Property
Private _PERSID As Long

''' <summary>
''' YearCorrected is an Integer with no range check. It defaults to 0, and values such as 0 or 99
''' are stored just like a four-digit year.
''' </summary>
Public Property YearCorrected() As Integer
   Get
      Return _YearCorrected
   End Get
   Set(ByVal value As Integer)
      _YearCorrected = value
   End Set
End Property
Private _YearCorrected As Integer

''' <summary>
''' This flag defaults to False and is not derived from ReportedSSN or ReportedName. The flag and
''' those two strings can disagree unless the populating code sets them together.
''' </summary>
Public Property IsCorrectedNameOrSSN() As Boolean
   Get
      Return _IsCorrectedNameOrSSN
   End Get
   Set(ByVal value As Boolean)
      _IsCorrectedNameOrSSN = value
   End Set
End Property
Private _IsCorrectedNameOrSSN As Boolean

''' <summary>
''' ReportedSSN is stored unmasked and unformatted, exactly as assigned; any masking or digit check
''' must happen outside this class.
''' </summary>
Public Property ReportedSSN() As String
   Get
      Return _ReportedSSN
   End Get
   Set(ByVal value As String)
      _ReportedSSN = value
   End Set
End Property
Private _ReportedSSN As String

''' <summary>
''' ReportedName is separate from P_NAME and P_NAME2. Changing one never updates the others.
''' </summary>
Public Property ReportedName() As String
   Get
      Return _ReportedName
   End Get
   Set(ByVal value As String)
      _ReportedName = value
   End Set
End Property
Private _ReportedName As String


''' <summary>
''' The money properties start here. Each is Decimal?, so Nothing means not supplied. Visual Basic
''' lifted arithmetic propagates Nothing: with WagesReported = 1000 and WagesCorrect = Nothing,
''' WagesCorrect - WagesReported is Nothing, not -1000. Use GetValueOrDefault or If(x, 0) where a
''' zero is wanted.
''' </summary>
Public Property WagesReported() As Decimal?
   Get
      Return _WagesReported
   End Get
   Set(ByVal value As Decimal?)
      _WagesReported = value
   End Set
End Property
Private _WagesReported As Decimal?

''' <summary>
''' WagesCorrect is stored independently of WagesReported; equal values are allowed and nothing
''' marks the pair as changed or unchanged.
''' </summary>
Public Property WagesCorrect() As Decimal?
   Get
      Return _WagesCorrect
   End Get
   Set(ByVal value As Decimal?)
      _WagesCorrect = value
   End Set
End Property
Private _WagesCorrect As Decimal?

''' <summary>
''' The federal tax pair is not linked to the wage pair above. Setting FederalTaxCorrect never
''' recalculates from WagesCorrect or the reverse.
''' </summary>
Public Property FederalTaxReported() As Decimal?
   Get
      Return _FederalTaxReported
   End Get
   Set(ByVal value As Decimal?)
      _FederalTaxReported = value
   End Set
End Property
Private _FederalTaxReported As Decimal?

Public Property FederalTaxCorrect() As Decimal?
   Get
      Return _FederalTaxCorrect
   End Get
   Set(ByVal value As Decimal?)
      _FederalTaxCorrect = value
   End Set
End Property
Private _FederalTaxCorrect As Decimal?

''' <summary>
''' The social security wage and tax pairs are four independent slots. SStaxCorrect is not computed
''' from SSwagesCorrect, so any rate or ceiling check has to be done by the caller.
''' </summary>
Public Property SSwagesReported() As Decimal?
   Get
      Return _SSwagesReported
   End Get
   Set(ByVal value As Decimal?)
      _SSwagesReported = value
   End Set
End Property
Private _SSwagesReported As Decimal?

Public Property SSwagesCorrect() As Decimal?
   Get
      Return _SSwagesCorrect
   End Get
   Set(ByVal value As Decimal?)
      _SSwagesCorrect = value
   End Set
End Property
Private _SSwagesCorrect As Decimal?

''' <summary>
''' A Nothing tax beside a set wage, such as SSwagesCorrect = 5000 with SStaxCorrect = Nothing, is a
''' valid state for this class and is kept as is.
''' </summary>
Public Property SStaxReported() As Decimal?
   Get
      Return _SStaxReported
   End Get
   Set(ByVal value As Decimal?)
      _SStaxReported = value
   End Set
End Property
Private _SStaxReported As Decimal?

Public Property SStaxCorrect() As Decimal?
   Get
      Return _SStaxCorrect
   End Get
   Set(ByVal value As Decimal?)
      _SStaxCorrect = value
   End Set
End Property
Private _SStaxCorrect As Decimal?


''' <summary>
''' The Medicare wage and tax pairs follow the same pattern as the social security ones: four
''' nullable slots with no derived values and no cross-checks.
''' </summary>
Public Property MedicareWagesReported() As Decimal?
   Get
      Return _MedicareWagesReported
   End Get
   Set(ByVal value As Decimal?)
      _MedicareWagesReported = value
   End Set
End Property
Private _MedicareWagesReported As Decimal?

Public Property MedicareWagesCorrect() As Decimal?
   Get
      Return _MedicareWagesCorrect
   End Get
   Set(ByVal value As Decimal?)
      _MedicareWagesCorrect = value
   End Set
End Property
Private _MedicareWagesCorrect As Decimal?

Public Property MedicareTaxReported() As Decimal?
   Get
      Return _MedicareTaxReported
   End Get
   Set(ByVal value As Decimal?)
      _MedicareTaxReported = value
   End Set
End Property
Private _MedicareTaxReported As Decimal?

Public Property MedicareTaxCorrect() As Decimal?
   Get
      Return _MedicareTaxCorrect
   End Get
   Set(ByVal value As Decimal?)
      _MedicareTaxCorrect = value
   End Set
End Property
Private _MedicareTaxCorrect As Decimal?

''' <summary>
''' Tip amounts are stored apart from the wage figures. Nothing adds SStipsCorrect into
''' SSwagesCorrect or compares the two.
''' </summary>
Public Property SStipsReported() As Decimal?
   Get
      Return _SStipsReported
   End Get
   Set(ByVal value As Decimal?)
      _SStipsReported = value
   End Set
End Property
Private _SStipsReported As Decimal?

Public Property SStipsCorrect() As Decimal?
   Get
      Return _SStipsCorrect
   End Get
   Set(ByVal value As Decimal?)
      _SStipsCorrect = value
   End Set
End Property
Private _SStipsCorrect As Decimal?

''' <summary>
''' The allocated tips pair is independent of the SStips pair; both may be set, both Nothing, or any
''' mix.
''' </summary>
Public Property AllocatedTipsReported() As Decimal?
   Get
      Return _AllocatedTipsReported
   End Get
   Set(ByVal value As Decimal?)
      _AllocatedTipsReported = value
   End Set
End Property
Private _AllocatedTipsReported As Decimal?

Public Property AllocatedTipsCorrect() As Decimal?
   Get
      Return _AllocatedTipsCorrect
   End Get
   Set(ByVal value As Decimal?)
      _AllocatedTipsCorrect = value
   End Set
End Property
Private _AllocatedTipsCorrect As Decimal?

''' <summary>
''' Dependent care and nonqualified plan amounts use the same Reported/Correct Decimal? pattern,
''' with Nothing meaning not supplied.
''' </summary>
Public Property DependentCareReported() As Decimal?
   Get
      Return _DependentCareReported
   End Get
   Set(ByVal value As Decimal?)
      _DependentCareReported = value
   End Set
End Property
Private _DependentCareReported As Decimal?

Public Property DependentCareCorrect() As Decimal?
   Get
      Return _DependentCareCorrect
   End Get
   Set(ByVal value As Decimal?)
      _DependentCareCorrect = value
   End Set
End Property
Private _DependentCareCorrect As Decimal?

Public Property NonqualifiedPlansReported() As Decimal?
   Get
      Return _NonqualifiedPlansReported
   End Get
   Set(ByVal value As Decimal?)
      _NonqualifiedPlansReported = value
   End Set
End Property
Private _NonqualifiedPlansReported As Decimal?

Public Property NonqualifiedPlansCorrect() As Decimal?
   Get
      Return _NonqualifiedPlansCorrect
   End Get
   Set(ByVal value As Decimal?)
      _NonqualifiedPlansCorrect = value
   End Set
End Property
Private _NonqualifiedPlansCorrect As Decimal?


''' <summary>
''' Four lettered code slots, A to D, each with a Reported and a Correct code. A slot is tied to its
''' amount and year properties only by the shared letter in the name. Nothing enforces that a code
''' has a matching amount, that codes are unique across slots, or that slot A is filled before slot
''' B.
''' </summary>
Public Property ReportedCodeA() As String
   Get
      Return _ReportedCodeA
   End Get
   Set(ByVal value As String)
      _ReportedCodeA = value
   End Set
End Property
Private _ReportedCodeA As String

Public Property CorrectCodeA() As String
   Get
      Return _CorrectCodeA
   End Get
   Set(ByVal value As String)
      _CorrectCodeA = value
   End Set
End Property
Private _CorrectCodeA As String

Public Property ReportedCodeB() As String
   Get
      Return _ReportedCodeB
   End Get
   Set(ByVal value As String)
      _ReportedCodeB = value
   End Set
End Property
Private _ReportedCodeB As String

Public Property CorrectCodeB() As String
   Get
      Return _CorrectCodeB
   End Get
   Set(ByVal value As String)
      _CorrectCodeB = value
   End Set
End Property
Private _CorrectCodeB As String

''' <summary>
''' Code strings are not upper-cased or trimmed, so " d" and "D" are stored as different values.
''' </summary>
Public Property ReportedCodeC() As String
   Get
      Return _ReportedCodeC
   End Get
   Set(ByVal value As String)
      _ReportedCodeC = value
   End Set
End Property
Private _ReportedCodeC As String

Public Property CorrectCodeC() As String
   Get
      Return _CorrectCodeC
   End Get
   Set(ByVal value As String)
      _CorrectCodeC = value
   End Set
End Property
Private _CorrectCodeC As String

Public Property ReportedCodeD() As String
   Get
      Return _ReportedCodeD
   End Get
   Set(ByVal value As String)
      _ReportedCodeD = value
   End Set
End Property
Private _ReportedCodeD As String

Public Property CorrectCodeD() As String
   Get
      Return _CorrectCodeD
   End Get
   Set(ByVal value As String)
      _CorrectCodeD = value
   End Set
End Property
Private _CorrectCodeD As String


''' <summary>
''' The amounts for code slots A to D. A code with a Nothing amount, or an amount with a Nothing
''' code, is accepted here without complaint.
''' </summary>
Public Property ReportedAmtA() As Decimal?
   Get
      Return _ReportedAmtA
   End Get
   Set(ByVal value As Decimal?)
      _ReportedAmtA = value
   End Set
End Property
Private _ReportedAmtA As Decimal?

Public Property CorrectAmtA() As Decimal?
   Get
      Return _CorrectAmtA
   End Get
   Set(ByVal value As Decimal?)
      _CorrectAmtA = value
   End Set
End Property
Private _CorrectAmtA As Decimal?

Public Property ReportedAmtB() As Decimal?
   Get
      Return _ReportedAmtB
   End Get
   Set(ByVal value As Decimal?)
      _ReportedAmtB = value
   End Set
End Property
Private _ReportedAmtB As Decimal?

Public Property CorrectAmtB() As Decimal?
   Get
      Return _CorrectAmtB
   End Get
   Set(ByVal value As Decimal?)
      _CorrectAmtB = value
   End Set
End Property
Private _CorrectAmtB As Decimal?

Public Property ReportedAmtC() As Decimal?
   Get
      Return _ReportedAmtC
   End Get
   Set(ByVal value As Decimal?)
      _ReportedAmtC = value
   End Set
End Property
Private _ReportedAmtC As Decimal?

Public Property CorrectAmtC() As Decimal?
   Get
      Return _CorrectAmtC
   End Get
   Set(ByVal value As Decimal?)
      _CorrectAmtC = value
   End Set
End Property
Private _CorrectAmtC As Decimal?

''' <summary>
''' Slot D is the last lettered slot. A fifth code needs a new set of code, amount and year
''' properties, because nothing here is a list.
''' </summary>
Public Property ReportedAmtD() As Decimal?
   Get
      Return _ReportedAmtD
   End Get
   Set(ByVal value As Decimal?)
      _ReportedAmtD = value
   End Set
End Property
Private _ReportedAmtD As Decimal?

Public Property CorrectAmtD() As Decimal?
   Get
      Return _CorrectAmtD
   End Get
   Set(ByVal value As Decimal?)
      _CorrectAmtD = value
   End Set
End Property
Private _CorrectAmtD As Decimal?


''' <summary>
''' The per-code year values are Strings, not numbers, so Nothing, an empty string and a year are
''' all distinct states, and any parsing happens outside. Visual Basic identifiers are
''' case-insensitive, so ReportedCodeAyear and ReportedCodeAYear bind to the same property.
''' </summary>
Public Property ReportedCodeAyear() As String
   Get
      Return _ReportedCodeAyear
   End Get
   Set(ByVal value As String)
      _ReportedCodeAyear = value
   End Set
End Property
Private _ReportedCodeAyear As String

Public Property CorrectCodeAyear() As String
   Get
      Return _CorrectCodeAyear
   End Get
   Set(ByVal value As String)
      _CorrectCodeAyear = value
   End Set
End Property
Private _CorrectCodeAyear As String

''' <summary>
''' The B, C and D year properties mirror the A pair: one Reported and one Correct string per slot,
''' linked to their code only by the letter.
''' </summary>
Public Property ReportedCodeBYear() As String
   Get
      Return _ReportedCodeBYear
   End Get
   Set(ByVal value As String)
      _ReportedCodeBYear = value
   End Set
End Property
Private _ReportedCodeBYear As String

Public Property CorrectCodeBYear() As String
   Get
      Return _CorrectCodeBYear
   End Get
   Set(ByVal value As String)
      _CorrectCodeBYear = value
   End Set
End Property
Private _CorrectCodeBYear As String

Public Property ReportedCodeCYear() As String
   Get
      Return _ReportedCodeCYear
   End Get
   Set(ByVal value As String)
      _ReportedCodeCYear = value
   End Set
End Property
Private _ReportedCodeCYear As String

Public Property CorrectCodeCYear() As String
   Get
      Return _CorrectCodeCYear
   End Get
   Set(ByVal value As String)
      _CorrectCodeCYear = value
   End Set
End Property
Private _CorrectCodeCYear As String

Public Property ReportedCodeDYear() As String
   Get
      Return _ReportedCodeDYear
   End Get
   Set(ByVal value As String)
      _ReportedCodeDYear = value
   End Set
End Property
Private _ReportedCodeDYear As String

Public Property CorrectCodeDYear() As String
   Get
      Return _CorrectCodeDYear
   End Get
   Set(ByVal value As String)
      _CorrectCodeDYear = value
   End Set
End Property
Private _CorrectCodeDYear As String


''' <summary>
''' The checkbox-style pairs are plain Boolean, not Boolean?. They default to False, so an unset
''' flag reads the same as an explicit False, unlike the nullable amounts above.
''' </summary>
Public Property IsStatutoryEmployeeReported() As Boolean
   Get
      Return _IsStatutoryEmployeeReported
   End Get
   Set(ByVal value As Boolean)
      _IsStatutoryEmployeeReported = value
   End Set
End Property
Private _IsStatutoryEmployeeReported As Boolean

Public Property IsStatutoryEmployeeCorrect() As Boolean
   Get
      Return _IsStatutoryEmployeeCorrect
   End Get
   Set(ByVal value As Boolean)
      _IsStatutoryEmployeeCorrect = value
   End Set
End Property
Private _IsStatutoryEmployeeCorrect As Boolean

''' <summary>
''' Each Reported flag is independent of its Correct partner. For example, IsRetirementPlanReported
''' = True with IsRetirementPlanCorrect = False simply stores both values.
''' </summary>
Public Property IsRetirementPlanReported() As Boolean
   Get
      Return _IsRetirementPlanReported
   End Get
   Set(ByVal value As Boolean)
      _IsRetirementPlanReported = value
   End Set
End Property
Private _IsRetirementPlanReported As Boolean

Public Property IsRetirementPlanCorrect() As Boolean
   Get
      Return _IsRetirementPlanCorrect
   End Get
   Set(ByVal value As Boolean)
      _IsRetirementPlanCorrect = value
   End Set
End Property
Private _IsRetirementPlanCorrect As Boolean

''' <summary>
''' Same two-flag pattern as above, with no link to any amount property.
''' </summary>
Public Property IsThirdPartySickPayReported() As Boolean
   Get
      Return _IsThirdPartySickPayReported
   End Get
   Set(ByVal value As Boolean)
      _IsThirdPartySickPayReported = value
   End Set
End Property
Private _IsThirdPartySickPayReported As Boolean

Public Property IsThirdPartySickPayCorrect() As Boolean
   Get
      Return _IsThirdPartySickPayCorrect
   End Get
   Set(ByVal value As Boolean)
      _IsThirdPartySickPayCorrect = value
   End Set
End Property
Private _IsThirdPartySickPayCorrect As Boolean


''' <summary>
''' Three numbered "Other" slots. Each slot has a label String and a Decimal? amount on both the
''' Reported and Correct sides, giving four properties per slot and twelve in total. A label with a
''' Nothing amount is allowed.
''' </summary>
Public Property OtherLine1Reported() As String
   Get
      Return _OtherLine1Reported
   End Get
   Set(ByVal value As String)
      _OtherLine1Reported = value
   End Set
End Property
Private _OtherLine1Reported As String

Public Property OtherAmt1Reported() As Decimal?
   Get
      Return _OtherAmt1Reported
   End Get
   Set(ByVal value As Decimal?)
      _OtherAmt1Reported = value
   End Set
End Property
Private _OtherAmt1Reported As Decimal?

Public Property OtherLine1Correct() As String
   Get
      Return _OtherLine1Correct
   End Get
   Set(ByVal value As String)
      _OtherLine1Correct = value
   End Set
End Property
Private _OtherLine1Correct As String

Public Property OtherAmt1Correct() As Decimal?
   Get
      Return _OtherAmt1Correct
   End Get
   Set(ByVal value As Decimal?)
      _OtherAmt1Correct = value
   End Set
End Property
Private _OtherAmt1Correct As Decimal?

''' <summary>
''' Slot 2 repeats slot 1's four-property layout.
''' </summary>
Public Property OtherLine2Reported() As String
   Get
      Return _OtherLine2Reported
   End Get
   Set(ByVal value As String)
      _OtherLine2Reported = value
   End Set
End Property
Private _OtherLine2Reported As String

Public Property OtherAmt2Reported() As Decimal?
   Get
      Return _OtherAmt2Reported
   End Get
   Set(ByVal value As Decimal?)
      _OtherAmt2Reported = value
   End Set
End Property
Private _OtherAmt2Reported As Decimal?

Public Property OtherLine2Correct() As String
   Get
      Return _OtherLine2Correct
   End Get
   Set(ByVal value As String)
      _OtherLine2Correct = value
   End Set
End Property
Private _OtherLine2Correct As String

Public Property OtherAmt2Correct() As Decimal?
   Get
      Return _OtherAmt2Correct
   End Get
   Set(ByVal value As Decimal?)
      _OtherAmt2Correct = value
   End Set
End Property
Private _OtherAmt2Correct As Decimal?

''' <summary>
''' Slot 3 is the last "Other" slot; adding a fourth means adding four more properties in the same
''' shape.
''' </summary>
Public Property OtherLine3Reported() As String
   Get
      Return _OtherLine3Reported
   End Get
   Set(ByVal value As String)
      _OtherLine3Reported = value
   End Set
End Property
Private _OtherLine3Reported As String

Public Property OtherAmt3Reported() As Decimal?
   Get
      Return _OtherAmt3Reported
   End Get
   Set(ByVal value As Decimal?)
      _OtherAmt3Reported = value
   End Set
End Property
Private _OtherAmt3Reported As Decimal?

Public Property OtherLine3Correct() As String
   Get
      Return _OtherLine3Correct
   End Get
   Set(ByVal value As String)
      _OtherLine3Correct = value
   End Set
End Property
Private _OtherLine3Correct As String

Public Property OtherAmt3Correct() As Decimal?
   Get
      Return _OtherAmt3Correct
   End Get
   Set(ByVal value As Decimal?)
      _OtherAmt3Correct = value
   End Set
End Property
Private _OtherAmt3Correct As Decimal?

''' <summary>
''' The first state/local slot begins here and runs through LocalityName1Correct: state code, state
''' id, state wages and tax, local wages and tax, and a locality name, each with Reported and
''' Correct sides. All of it is free text or Decimal? with no cross-field checks.
''' </summary>
Public Property StateCode1Reported() As String
   Get
      Return _StateCode1Reported
   End Get
   Set(ByVal value As String)
      _StateCode1Reported = value
   End Set
End Property
Private _StateCode1Reported As String

Public Property StateCode1Correct() As String
   Get
      Return _StateCode1Correct
   End Get
   Set(ByVal value As String)
      _StateCode1Correct = value
   End Set
End Property
Private _StateCode1Correct As String

''' <summary>
''' The state id is a String, so formatting and leading zeros are kept exactly as assigned.
''' </summary>
Public Property StateId1Reported() As String
   Get
      Return _StateId1Reported
   End Get
   Set(ByVal value As String)
      _StateId1Reported = value
   End Set
End Property
Private _StateId1Reported As String

Public Property StateId1Correct() As String
   Get
      Return _StateId1Correct
   End Get
   Set(ByVal value As String)
      _StateId1Correct = value
   End Set
End Property
Private _StateId1Correct As String

''' <summary>
''' State wages and tax for slot 1 are stored independently of the federal amounts and of each
''' other, so nothing here totals or compares them.
''' </summary>
Public Property AmtStateWages1Reported() As Decimal?
   Get
      Return _AmtStateWages1Reported
   End Get
   Set(ByVal value As Decimal?)
      _AmtStateWages1Reported = value
   End Set
End Property
Private _AmtStateWages1Reported As Decimal?

Public Property AmtStateWages1Correct() As Decimal?
   Get
      Return _AmtStateWages1Correct
   End Get
   Set(ByVal value As Decimal?)
      _AmtStateWages1Correct = value
   End Set
End Property
Private _AmtStateWages1Correct As Decimal?

Public Property AmtStateTax1Reported() As Decimal?
   Get
      Return _AmtStateTax1Reported
   End Get
   Set(ByVal value As Decimal?)
      _AmtStateTax1Reported = value
   End Set
End Property
Private _AmtStateTax1Reported As Decimal?

Public Property AmtStateTax1Correct() As Decimal?
   Get
      Return _AmtStateTax1Correct
   End Get
   Set(ByVal value As Decimal?)
      _AmtStateTax1Correct = value
   End Set
End Property
Private _AmtStateTax1Correct As Decimal?

 ''' <summary>
 ''' The local amounts for slot 1 sit beside the state amounts but do not depend on them; a locality
 ''' can have amounts with a Nothing state code.
 ''' </summary>
 Public Property AmtLocalWages1Reported() As Decimal?
     Get
         Return _AmtLocalWages1Reported
     End Get
     Set(ByVal value As Decimal?)
         _AmtLocalWages1Reported = value
     End Set
 End Property
 Private _AmtLocalWages1Reported As Decimal?

 Public Property AmtLocalWages1Correct() As Decimal?
     Get
         Return _AmtLocalWages1Correct
     End Get
     Set(ByVal value As Decimal?)
         _AmtLocalWages1Correct = value
     End Set
 End Property
 Private _AmtLocalWages1Correct As Decimal?

 Public Property AmtLocalTax1Reported() As Decimal?
     Get
         Return _AmtLocalTax1Reported
     End Get
     Set(ByVal value As Decimal?)
         _AmtLocalTax1Reported = value
     End Set
 End Property
 Private _AmtLocalTax1Reported As Decimal?

 Public Property AmtLocalTax1Correct() As Decimal?
     Get
         Return _AmtLocalTax1Correct
     End Get
     Set(ByVal value As Decimal?)
         _AmtLocalTax1Correct = value
     End Set
 End Property
 Private _AmtLocalTax1Correct As Decimal?

 ''' <summary>
 ''' The locality name pairs with the slot 1 local amounts only through the "1" in its name.
 ''' </summary>
 Public Property LocalityName1Reported() As String
     Get
         Return _LocalityName1Reported
     End Get
     Set(ByVal value As String)
         _LocalityName1Reported = value
     End Set
 End Property
 Private _LocalityName1Reported As String

 Public Property LocalityName1Correct() As String
     Get
         Return _LocalityName1Correct
     End Get
     Set(ByVal value As String)
         _LocalityName1Correct = value
     End Set
 End Property
 Private _LocalityName1Correct As String

 ''' <summary>
 ''' The second state/local slot mirrors slot 1 property for property. The two slots share no
 ''' storage, so setting StateCode2Correct never affects slot 1.
 ''' </summary>
 Public Property StateCode2Reported() As String
     Get
         Return _StateCode2Reported
     End Get
     Set(ByVal value As String)
         _StateCode2Reported = value
     End Set
 End Property
 Private _StateCode2Reported As String

 Public Property StateCode2Correct() As String
     Get
         Return _StateCode2Correct
     End Get
     Set(ByVal value As String)
         _StateCode2Correct = value
     End Set
 End Property
 Private _StateCode2Correct As String

 Public Property StateId2Reported() As String
     Get
         Return _StateId2Reported
     End Get
     Set(ByVal value As String)
         _StateId2Reported = value
     End Set
 End Property
 Private _StateId2Reported As String

 Public Property StateId2Correct() As String
     Get
         Return _StateId2Correct
     End Get
     Set(ByVal value As String)
         _StateId2Correct = value
     End Set
 End Property
 Private _StateId2Correct As String

 ''' <summary>
 ''' Slot 2 state wage and tax amounts, Decimal? with Nothing meaning not supplied, exactly as in
 ''' slot 1.
 ''' </summary>
 Public Property AmtStateWages2Reported() As Decimal?
     Get
         Return _AmtStateWages2Reported
     End Get
     Set(ByVal value As Decimal?)
         _AmtStateWages2Reported = value
     End Set
 End Property
 Private _AmtStateWages2Reported As Decimal?

 Public Property AmtStateWages2Correct() As Decimal?
     Get
         Return _AmtStateWages2Correct
     End Get
     Set(ByVal value As Decimal?)
         _AmtStateWages2Correct = value
     End Set
 End Property
 Private _AmtStateWages2Correct As Decimal?

 Public Property AmtStateTax2Reported() As Decimal?
     Get
         Return _AmtStateTax2Reported
     End Get
     Set(ByVal value As Decimal?)
         _AmtStateTax2Reported = value
     End Set
 End Property
 Private _AmtStateTax2Reported As Decimal?

 Public Property AmtStateTax2Correct() As Decimal?
     Get
         Return _AmtStateTax2Correct
     End Get
     Set(ByVal value As Decimal?)
         _AmtStateTax2Correct = value
     End Set
 End Property
 Private _AmtStateTax2Correct As Decimal?

 ''' <summary>
 ''' Slot 2 local amounts; a third state or locality would need a new numbered set, because there is
 ''' no collection.
 ''' </summary>
 Public Property AmtLocalWages2Reported() As Decimal?
     Get
         Return _AmtLocalWages2Reported
     End Get
     Set(ByVal value As Decimal?)
         _AmtLocalWages2Reported = value
     End Set
 End Property
 Private _AmtLocalWages2Reported As Decimal?

 Public Property AmtLocalWages2Correct() As Decimal?
     Get
         Return _AmtLocalWages2Correct
     End Get
     Set(ByVal value As Decimal?)
         _AmtLocalWages2Correct = value
     End Set
 End Property
 Private _AmtLocalWages2Correct As Decimal?

 Public Property AmtLocalTax2Reported() As Decimal?
     Get
         Return _AmtLocalTax2Reported
     End Get
     Set(ByVal value As Decimal?)
         _AmtLocalTax2Reported = value
     End Set
 End Property
 Private _AmtLocalTax2Reported As Decimal?

 Public Property AmtLocalTax2Correct() As Decimal?
     Get
         Return _AmtLocalTax2Correct
     End Get
     Set(ByVal value As Decimal?)
         _AmtLocalTax2Correct = value
     End Set
 End Property
 Private _AmtLocalTax2Correct As Decimal?

 ''' <summary>
 ''' The slot 2 locality names complete the second slot.
 ''' </summary>
 Public Property LocalityName2Reported() As String
     Get
         Return _LocalityName2Reported
     End Get
     Set(ByVal value As String)
         _LocalityName2Reported = value
     End Set
 End Property
 Private _LocalityName2Reported As String

 Public Property LocalityName2Correct() As String
     Get
         Return _LocalityName2Correct
     End Get
     Set(ByVal value As String)
         _LocalityName2Correct = value
     End Set
 End Property
 Private _LocalityName2Correct As String

 ''' <summary>
 ''' ClientId is a String and is not linked to COMPFEDID or PERSID; the class does not check that
 ''' these identifiers belong together.
 ''' </summary>
 Public Property ClientId() As String
   Get
      Return _ClientId
   End Get
   Set(ByVal value As String)
      _ClientId = value
   End Set
End Property
Private _ClientId As String

 ''' <summary>
 ''' IsFinished defaults to False and is set only by callers. Setting it True does not make the
 ''' record read-only: every other setter still accepts changes afterward.
 ''' </summary>
 Public Property IsFinished() As Boolean
     Get
         Return _IsFinished
     End Get
     Set(ByVal value As Boolean)
         _IsFinished = value
     End Set
 End Property
 Private _IsFinished As Boolean
End Class
