Namespace ViewModel.Validation.FormValidation

    ''' <summary>
    ''' Checks of a 1099-MISC before it is saved. An empty dictionary means valid.
    ''' </summary>
    Public Class _1099MISCValidator

        ''' <summary>
        ''' Every check runs and each problem is collected rather than stopping at the first. The
        ''' text before the bar in a key names the kind of check, and later steps search keys by
        ''' that prefix. Each key is added at most once per call, because Dictionary.Add throws on a
        ''' repeated key.
        ''' </summary>
        Public Function Valid(ByVal vm As IrsForm1099miscVM) As Dictionary(Of String, String)
            Dim messages As New Dictionary(Of String, String)
            ' A missing recipient and a blank TaxId give the same message, so the check never
            ' reads TaxId from a null recipient.
            If vm.CurrRecipientVm Is Nothing OrElse String.IsNullOrWhiteSpace(vm.CurrRecipientVm.TaxId) Then
                messages.Add("Validation recipient TIN|rfin", "The recipient's TIN is missing. Click the recipient to enter it.")
            End If

            ' Boxes 1 to 15b; a form with box 9 checked needs no amount.
            Dim anyAmount = False
            ' Each tuple holds the message label, the entered text and the tag after the bar.
            ' Boxes 16 and 18 are listed only so their range is checked too.
            For Each box In {Tuple.Create("Box 1 Rents", vm.Rents, "rents"),
                             Tuple.Create("Box 2 Royalties", vm.Royalties, "royalties"),
                             Tuple.Create("Box 3 Other income", vm.OtherIncome, "otherincome"),
                             Tuple.Create("Box 4 Federal income tax withheld", vm.FederalTaxWithheld, "federaltax"),
                             Tuple.Create("Box 5 Fishing boat proceeds", vm.FishingBoatProceeds, "fishingboat"),
                             Tuple.Create("Box 6 Medical and health care payments", vm.PmtMedicalAndHealthCare, "medical"),
                             Tuple.Create("Box 7 Nonemployee compensation", vm.NonEmployeeCompensation, "nonemployee"),
                             Tuple.Create("Box 8 Substitute payments in lieu of dividends or interest", vm.PmtSubstituteInLieuOfDivOrInt, "substitute"),
                             Tuple.Create("Box 10 Crop insurance proceeds", vm.CropInsuranceProceeds, "crop"),
                             Tuple.Create("Box 13 Excess golden parachute payments", vm.PmtExcessGoldenParachute, "parachute"),
                             Tuple.Create("Box 14 Gross proceeds paid to an attorney", vm.PmtGrossProceedsToAttorney, "attorney"),
                             Tuple.Create("Box 15a Section 409A deferrals", vm.Section409ADeferrals, "409adeferrals"),
                             Tuple.Create("Box 15b Section 409A income", vm.Section409AIncome, "409aincome"),
                             Tuple.Create("Box 16 State tax withheld (line 1)", vm.StateTaxWithheld1, "statetax1"),
                             Tuple.Create("Box 16 State tax withheld (line 2)", vm.StateTaxWithheld2, "statetax2"),
                             Tuple.Create("Box 18 State income (line 1)", vm.StateIncome1, "stateincome1"),
                             Tuple.Create("Box 18 State income (line 2)", vm.StateIncome2, "stateincome2")}
                Dim text = ValidationList.CheckAmtField(box.Item2)
                ' CheckAmtField gives an empty string for a blank box, and blank boxes are neither
                ' range-checked nor counted.
                If text = String.Empty Then Continue For
                Dim amount As Decimal
                If Not ValidationList.IsAmountInRange(text, amount) Then
                    messages.Add("Validation amount|" & box.Item3, box.Item1 & " must be an amount from 0.00 to 99,999,999,999.99.")
                ElseIf amount > 0 AndAlso Not box.Item3.StartsWith("state") Then
                    anyAmount = True
                End If
            Next
            ' The no-amount message is skipped for a corrected form, when box 9 is checked, and
            ' when an amount is already out of range, so a bad figure is not also reported as
            ' missing.
            If Not anyAmount AndAlso Not vm.IsCorrected AndAlso Not vm.HasPayerMadeDirectSalesGt5000 AndAlso Not messages.Keys.Any(Function(k) k.StartsWith("Validation amount")) Then
                messages.Add("Validation no amount|rents", "Enter at least one amount, or check box 9.")
            End If

            ' Item4 holds both state amounts of the line, so a state amount alone is enough to
            ' require the state code.
            For Each line In {Tuple.Create(1, vm.StateCode1, vm.StateId1, {vm.StateTaxWithheld1, vm.StateIncome1}),
                              Tuple.Create(2, vm.StateCode2, vm.StateId2, {vm.StateTaxWithheld2, vm.StateIncome2})}
                Dim code = If(line.Item2, String.Empty).Trim()
                Dim id = If(line.Item3, String.Empty).Trim()
                ' A code that is present must be exactly two letters after trimming: "ca" passes,
                ' while "C1" and "CAL" fail. A blank code is an error only when the line has a
                ' state number or a non-blank state amount.
                If code <> String.Empty AndAlso Not (code.Length = 2 AndAlso code.All(AddressOf Char.IsLetter)) Then
                    messages.Add("Validation state code|statecode" & line.Item1, "Box 17 State (line " & line.Item1 & ") must be a two-letter state code.")
                ElseIf code = String.Empty AndAlso (id <> String.Empty OrElse line.Item4.Any(Function(a) ValidationList.CheckAmtField(a) <> String.Empty)) Then
                    messages.Add("Validation state code|statecode" & line.Item1, "Box 17 State (line " & line.Item1 & ") is required with a state number or a state amount.")
                End If
                ' The length limit is checked only when the code-without-number case does not
                ' apply, so one line adds at most one state-id message.
                If code <> String.Empty AndAlso id = String.Empty Then
                    messages.Add("Validation state id|stateid" & line.Item1, "Box 17 Payer's state no. (line " & line.Item1 & ") is required with a state code.")
                ElseIf id.Length > 20 Then
                    messages.Add("Validation state id|stateid" & line.Item1, "Box 17 Payer's state no. (line " & line.Item1 & ") can have at most 20 characters.")
                End If
            Next

            ' A null account number counts as empty and passes.
            If If(vm.AccountNumber, String.Empty).Length > 20 Then
                messages.Add("Validation account number|accountnum", "The account number can have at most 20 characters.")
            End If
            Return messages
        End Function

    End Class

End Namespace
