Imports System.Globalization

Namespace ViewModel

    ''' <summary>
    ''' Checks of a 1098 before it is saved. An empty dictionary means valid.
    ''' </summary>
    Public Class _1098Validator

        ''' <summary>
        ''' Each failed check adds one message; its key is "Validation &lt;rule&gt;|&lt;box key&gt;"
        ''' and its value is the text shown. A key is built from the box, so a failed box adds only
        ''' one key.
        ''' </summary>
        Public Function Valid(ByVal vm As IrsForm1098VM) As Dictionary(Of String, String)
            Dim messages As New Dictionary(Of String, String)
            If vm.CurrRecipientVm Is Nothing OrElse String.IsNullOrWhiteSpace(vm.CurrRecipientVm.TaxId) Then
                messages.Add("Validation recipient TIN|rfin", "The recipient's TIN is missing. Click the recipient to enter it.")
            End If

            Dim anyAmount = False
            For Each box In {Tuple.Create("Box 1 Mortgage interest", vm.Mortage, "mortage"),
                             Tuple.Create("Box 2 Outstanding mortgage principal", vm.OutStandingMor, "outstanding"),
                             Tuple.Create("Box 4 Refund of overpaid interest", vm.RefundOverpaid, "overpaid"),
                             Tuple.Create("Box 5 Mortgage insurance premiums", vm.MortgageIns, "insurance"),
                             Tuple.Create("Box 6 Points paid", vm.PointPaid, "points")}
                ' CheckAmtField removes "," and "$" and trims the text. For example, "$1,200.50"
                ' becomes "1200.50", which is in range and sets anyAmount. A blank box is skipped.
                Dim text = ValidationList.CheckAmtField(box.Item2)
                If text = String.Empty Then Continue For
                Dim amount As Decimal
                ' A negative amount such as "-5" fails here, as does text that is not a number,
                ' such as "12a".
                If Not ValidationList.IsAmountInRange(text, amount) Then
                    messages.Add("Validation amount|" & box.Item3, box.Item1 & " must be an amount from 0.00 to 99,999,999,999.99.")
                ElseIf amount > 0 Then
                    ' Only an amount above zero counts as entered. A form whose boxes all hold
                    ' "0.00" still gets the "Enter at least one amount" message below.
                    anyAmount = True
                End If
            Next
            ' The "at least one amount" rule does not apply to a corrected form. It is also left
            ' out when a box already has a bad-amount message, so an unparsable amount is not
            ' reported twice.
            If Not anyAmount AndAlso Not vm.IsCorrected AndAlso Not messages.Keys.Any(Function(k) k.StartsWith("Validation amount")) Then
                messages.Add("Validation no amount|mortage", "Enter at least one amount.")
            End If

            If Not String.IsNullOrWhiteSpace(vm.Origination) Then
                Dim origination As Date
                ' The exact format needs two-digit month and day. "1/5/2020" fails, and so does an
                ' impossible date such as "02/30/2020". Any date after December 31 of the
                ' software's tax year is refused.
                If Not Date.TryParseExact(vm.Origination.Trim(), "MM/dd/yyyy", CultureInfo.InvariantCulture, DateTimeStyles.None, origination) _
                    OrElse origination.Year < 1900 OrElse origination > New Date(_BaseVM.SoftwareTaxYear, 12, 31) Then
                    messages.Add("Validation origination date|origination", "Box 3 Mortgage origination date must be a date MM/DD/YYYY from 1900 to the end of " & _BaseVM.SoftwareTaxYear & ".")
                End If
            End If

            If Not String.IsNullOrWhiteSpace(vm.MortgagedNum) Then
                Dim count As Integer
                ' Default parsing accepts a sign, so "-1" parses but is refused by the count
                ' check. "2.5" does not parse at all.
                If Not Integer.TryParse(vm.MortgagedNum.Trim(), count) OrElse count < 0 Then
                    messages.Add("Validation number of properties|mortgagednum", "Box 9 Number of mortgaged properties must be a whole number.")
                End If
            End If

            ' When AccountNumber is Nothing, it is measured as an empty string.
            If If(vm.AccountNumber, String.Empty).Length > 20 Then
                messages.Add("Validation account number|accountnum", "The account number can have at most 20 characters.")
            End If
            Return messages
        End Function

    End Class

End Namespace
