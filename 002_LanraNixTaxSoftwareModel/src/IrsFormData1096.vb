''' <summary>
''' Form 1096 summary per filer and form type; FILING P = pending.
''' </summary>
Partial Public Class IrsFormData1096
    Public Property Id As Long
    Public Property FilerId As Long
    ''' <summary>
    ''' These totals are nullable, so Nothing (not computed) differs from a computed 0. A Nothing
    ''' amount must be handled before any addition, because a lifted sum with Nothing yields
    ''' Nothing.
    ''' </summary>
    Public Property TotalFormCount As Nullable(Of Integer)
    Public Property FederalTaxWithheld As Nullable(Of Decimal)
    Public Property TotalReportedAmount As Nullable(Of Decimal)
    ''' <summary>
    ''' Three-state flag: True, False, or Nothing when not answered.
    ''' </summary>
    Public Property IsNonEeCompensationOn1099Misc As Nullable(Of Boolean)
    Public Property FILING As String
    ''' <summary>
    ''' One flag per form type; the flag of the summarised form is 1.
    ''' </summary>
    Public Property IsFiled1098 As Nullable(Of Boolean)
    ''' <summary>
    ''' There are 24 flags, one per form type from 1098 through W2G. Each is nullable, so a flag
    ''' never set reads Nothing, which is distinct from False.
    ''' </summary>
    Public Property IsFiled1098E As Nullable(Of Boolean)
    Public Property IsFiled1098T As Nullable(Of Boolean)
    Public Property IsFiled1099A As Nullable(Of Boolean)
    Public Property IsFiled1099B As Nullable(Of Boolean)
    Public Property IsFiled1099C As Nullable(Of Boolean)
    Public Property IsFiled1099Cap As Nullable(Of Boolean)
    Public Property IsFiled1099Div As Nullable(Of Boolean)
    Public Property IsFiled1099G As Nullable(Of Boolean)
    Public Property IsFiled1099Int As Nullable(Of Boolean)
    Public Property IsFiled1099Ltc As Nullable(Of Boolean)
    Public Property IsFiled1099Misc As Nullable(Of Boolean)
    Public Property IsFiled1099Oid As Nullable(Of Boolean)
    Public Property IsFiled1099Patr As Nullable(Of Boolean)
    Public Property IsFiled1099Q As Nullable(Of Boolean)
    Public Property IsFiled1099R As Nullable(Of Boolean)
    Public Property IsFiled1099S As Nullable(Of Boolean)
    Public Property IsFiled1099Sa As Nullable(Of Boolean)
    Public Property IsFiled3921 As Nullable(Of Boolean)
    Public Property IsFiled3922 As Nullable(Of Boolean)
    Public Property IsFiled5498 As Nullable(Of Boolean)
    Public Property IsFiled5498Esa As Nullable(Of Boolean)
    Public Property IsFiled5498Sa As Nullable(Of Boolean)
    ''' <summary>
    ''' Last flag. The form types are separate properties rather than one code field, so nothing
    ''' here stops more than one flag from being True on a row.
    ''' </summary>
    Public Property IsFiledW2G As Nullable(Of Boolean)
End Class
