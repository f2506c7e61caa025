Namespace ViewModel.Validation.FormValidation

    ''' <summary>
    ''' Checks of a W-2 before it is saved. An empty dictionary means valid.
    ''' </summary>
    Public Class W2Validator

        ''' <summary>
        ''' Uses the same key contract as the other validators. Amounts are keyed by a short box id
        ''' such as "1", "12a" or "16b", which the code and state checks look up later.
        ''' </summary>
        Public Function Valid(ByVal vm As IrsFormW2VM) As Dictionary(Of String, String)
            Dim messages As New Dictionary(Of String, String)
            If vm.CurrRecipientVm Is Nothing OrElse String.IsNullOrWhiteSpace(vm.CurrRecipientVm.TaxId) Then
                messages.Add("Validation employee SSN|rfin", "The employee's social security number is missing. Click the employee to enter it.")
            End If

            Dim amounts As New Dictionary(Of String, Decimal)
            For Each box In {Tuple.Create("1", "Box 1 Wages, tips, other compensation", vm.Wages),
                             Tuple.Create("2", "Box 2 Federal income tax withheld", vm.FedIncomeTWH),
                             Tuple.Create("3", "Box 3 Social security wages", vm.SSWages),
                             Tuple.Create("4", "Box 4 Social security tax withheld", vm.SSTWH),
                             Tuple.Create("5", "Box 5 Medicare wages and tips", vm.MedicareWagesTips),
                             Tuple.Create("6", "Box 6 Medicare tax withheld", vm.MedicareTWH),
                             Tuple.Create("7", "Box 7 Social security tips", vm.SSTips),
                             Tuple.Create("8", "Box 8 Allocated tips", vm.AllocatedTips),
                             Tuple.Create("10", "Box 10 Dependent care benefits", vm.DependentCareBenefits),
                             Tuple.Create("11", "Box 11 Nonqualified plans", vm.NonqualifiedPlans),
                             Tuple.Create("12a", "Box 12a", vm.AmtA), Tuple.Create("12b", "Box 12b", vm.AmtB),
                             Tuple.Create("12c", "Box 12c", vm.AmtC), Tuple.Create("12d", "Box 12d", vm.AmtD),
                             Tuple.Create("14a", "Box 14 line 1", vm.OtherAmtLine1), Tuple.Create("14b", "Box 14 line 2", vm.OtherAmtLine2),
                             Tuple.Create("14c", "Box 14 line 3", vm.OtherAmtLine3),
                             Tuple.Create("16a", "Box 16 State wages (line 1)", vm.StateWages1), Tuple.Create("16b", "Box 16 State wages (line 2)", vm.StateWages2),
                             Tuple.Create("17a", "Box 17 State income tax (line 1)", vm.StateIncome1), Tuple.Create("17b", "Box 17 State income tax (line 2)", vm.StateIncome2),
                             Tuple.Create("18a", "Box 18 Local wages (line 1)", vm.LocalWages1), Tuple.Create("18b", "Box 18 Local wages (line 2)", vm.LocalWages2),
                             Tuple.Create("19a", "Box 19 Local income tax (line 1)", vm.LocalIncome1), Tuple.Create("19b", "Box 19 Local income tax (line 2)", vm.LocalIncome2)}
                Dim text = ValidationList.CheckAmtField(box.Item3)
                ' Blank boxes are skipped. Out-of-range text gets a message and is left out of
                ' amounts, so the later checks treat that box as not entered.
                If text = String.Empty Then Continue For
                Dim amount As Decimal
                If Not ValidationList.IsAmountInRange(text, amount) Then
                    messages.Add("Validation amount|box" & box.Item1, box.Item2 & " must be an amount from 0.00 to 99,999,999,999.99.")
                Else
                    amounts(box.Item1) = amount
                End If
            Next
            ' At least one amount must be above zero, so a form whose boxes hold only 0.00 fails.
            ' The message is dropped when a range error is already listed.
            If Not amounts.Values.Any(Function(a) a > 0) AndAlso Not messages.Keys.Any(Function(k) k.StartsWith("Validation amount")) Then
                messages.Add("Validation no amount|box1", "Enter at least one amount.")
            End If

            ' Boxes 3 and 4 are compared with the vm's limit amounts after conversion by CDec. The
            ' message text shows the SocialWages and SocialTax values instead.
            If amounts.ContainsKey("3") AndAlso amounts("3") > CDec(vm.SocalWagesAmount) Then
                messages.Add("Validation social security wages|box3", "Box 3 Social security wages cannot exceed " & vm.SocialWages & " for " & _BaseVM.SoftwareTaxYear & ".")
            End If
            If amounts.ContainsKey("4") AndAlso amounts("4") > CDec(vm.SocialTaxAmount) Then
                messages.Add("Validation social security tax|box4", "Box 4 Social security tax withheld cannot exceed " & vm.SocialTax & ".")
            End If

            ' Box 12: a code and its amount go together.
            For Each line In {Tuple.Create("12a", vm.CodeA), Tuple.Create("12b", vm.CodeB), Tuple.Create("12c", vm.CodeC), Tuple.Create("12d", vm.CodeD)}
                Dim hasCode = Not String.IsNullOrWhiteSpace(line.Item2)
                ' hasAmount needs a nonzero value, so code D with 0.00 asks for an amount unless
                ' that box already has a range message. Any non-blank code text is accepted here,
                ' unlike in the W-2c check.
                Dim hasAmount = amounts.ContainsKey(line.Item1) AndAlso amounts(line.Item1) <> 0
                If hasCode AndAlso Not hasAmount AndAlso Not messages.ContainsKey("Validation amount|box" & line.Item1) Then
                    messages.Add("Validation box 12 amount|box" & line.Item1, "Box " & line.Item1 & ": enter the amount for code " & line.Item2 & ".")
                ElseIf hasAmount AndAlso Not hasCode Then
                    messages.Add("Validation box 12 code|box" & line.Item1, "Box " & line.Item1 & ": choose the code for the amount.")
                End If
            Next

            ' Boxes 15 to 20: state amounts need the state and the employer's state ID, local amounts
            ' the locality.
            For Each row In {Tuple.Create("1", vm.StateCode1, vm.StateId1, vm.LocalityName1), Tuple.Create("2", vm.StateCode2, vm.StateId2, vm.LocalityName2)}
                ' Row 1 maps to the "a" ids and row 2 to the "b" ids. For example, row 2 looks up
                ' "16b" and "17b" for state amounts and "18b" and "19b" for local amounts.
                Dim line = If(row.Item1 = "1", "a", "b")
                Dim hasState = amounts.ContainsKey("16" & line) OrElse amounts.ContainsKey("17" & line)
                ' An entered state amount, even 0.00, needs the state. A state without an ID is
                ' flagged even when no amounts are entered. Each row adds at most one of these two
                ' messages.
                If hasState AndAlso String.IsNullOrWhiteSpace(row.Item2) Then
                    messages.Add("Validation state code|state" & row.Item1, "Box 15 (line " & row.Item1 & "): enter the state of the state wages and tax.")
                ElseIf Not String.IsNullOrWhiteSpace(row.Item2) AndAlso String.IsNullOrWhiteSpace(row.Item3) Then
                    messages.Add("Validation state id|stateid" & row.Item1, "Box 15 (line " & row.Item1 & "): enter the employer's state ID number for " & row.Item2 & ".")
                End If
                ' Local amounts need the locality name. This is checked apart from the state, so
                ' one row can produce both messages.
                If (amounts.ContainsKey("18" & line) OrElse amounts.ContainsKey("19" & line)) AndAlso String.IsNullOrWhiteSpace(row.Item4) Then
                    messages.Add("Validation locality|locality" & row.Item1, "Box 20 (line " & row.Item1 & "): enter the locality name of the local wages and tax.")
                End If
            Next
            Return messages
        End Function

    End Class

End Namespace
