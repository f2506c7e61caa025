Imports System.Globalization

Namespace ViewModel

    ''' <summary>
    ''' Text helpers of the amount boxes on the IRS form controls.
    ''' </summary>
    Public Class ValidationList

        ''' <summary>
        ''' The amount as "#,##0.00". Blank or not a number gives "". Zero gives "0.00" when
        ''' keepZero is set (corrected forms), else "".
        ''' </summary>
        Public Shared Function FormatNumber(ByVal value As Object, ByVal keepZero As Boolean) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return String.Empty
            Dim text As String = value.ToString().Replace(",", "").Trim()
            Dim amount As Decimal
            If text.Length = 0 OrElse Not Decimal.TryParse(text, NumberStyles.Number, CultureInfo.InvariantCulture, amount) Then
                Return String.Empty
            End If
            If amount = 0D Then Return If(keepZero, "0.00", String.Empty)
            Return amount.ToString("#,##0.00", CultureInfo.InvariantCulture)
        End Function

        ''' <summary>
        ''' The box text ready for the view model: trimmed, without "," and "$". Blank stays blank.
        ''' </summary>
        Public Shared Function CheckAmtField(ByVal text As String) As String
            If text Is Nothing Then Return String.Empty
            Return text.Replace(",", "").Replace("$", "").Trim()
        End Function

        ''' <summary>
        ''' True when text (a box text through CheckAmtField) is an amount from 0.00 to
        ''' 99,999,999,999.99, the range of the form validators; amount gets its value.
        ''' </summary>
        Friend Shared Function IsAmountInRange(ByVal text As String, ByRef amount As Decimal) As Boolean
            Return Decimal.TryParse(text, NumberStyles.Number, CultureInfo.InvariantCulture, amount) AndAlso amount >= 0 AndAlso amount <= 99999999999.99D
        End Function

    End Class

End Namespace
