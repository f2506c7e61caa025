Imports System.Globalization

Namespace ViewModel

    ''' <summary>
    ''' Checks of a 1099-R before it is saved. An empty dictionary means valid.
    ''' </summary>
    Public Class _1099RValidator

        ''' <summary>
        ''' The box 7 codes of the IRS guide.
        ''' </summary>
        Private Const DistributionCodes As String = "123456789ABCDEFGHJKLMNPQRSTUW"

        ''' <summary>
        ''' The pairs of codes the IRS guide lets stand together in box 7 (either order).
        ''' </summary>
        Private Shared ReadOnly CodePairs As String() = {"18", "1B", "1D", "1K", "1L", "1M", "1P", "28", "2B", "2D", "2K", "2L",
            "2M", "2P", "3D", "48", "4A", "4B", "4D", "4G", "4H", "4K", "4L", "4M", "4P", "6W", "7A", "7B", "7D", "7K", "7L",
            "7M", "8B", "8J", "8K", "BG", "BL", "BM", "BP", "BU", "CD", "GK", "JP"}

        ''' <summary>
        ''' Messages use the same "Validation &lt;rule&gt;|&lt;box key&gt;" keys as the other
        ''' validators. The amount pass fills values, and the rules below work only from those
        ''' parsed amounts.
        ''' </summary>
        Public Function Valid(ByVal vm As IrsForm1099RVM) As Dictionary(Of String, String)
            Dim messages As New Dictionary(Of String, String)
            If vm.CurrRecipientVm Is Nothing OrElse String.IsNullOrWhiteSpace(vm.CurrRecipientVm.TaxId) Then
                messages.Add("Validation recipient TIN|rfin", "The recipient's TIN is missing. Click the recipient to enter it.")
            End If

            ' Only boxes that parse and are in range are stored here. Blank or invalid boxes are
            ' missing, so the checks below treat them as not entered.
            Dim values As New Dictionary(Of String, Decimal)
            For Each box In vm.Amounts()
                Dim text = ValidationList.CheckAmtField(box.Value)
                If text = String.Empty Then Continue For
                Dim amount As Decimal
                If Not ValidationList.IsAmountInRange(text, amount) Then
                    messages.Add("Validation amount|" & box.Key, BoxName(box.Key) & " must be an amount from 0.00 to 99,999,999,999.99.")
                Else
                    values(box.Key) = amount
                End If
            Next

            ' Box 1 is required unless the form is corrected. A blank or "0.00" Box 1 gets this
            ' message. An invalid Box 1 already has its own message, so this one is skipped.
            If Not vm.IsCorrected AndAlso Not messages.ContainsKey("Validation amount|AmtGrossDistribution") AndAlso
                (Not values.ContainsKey("AmtGrossDistribution") OrElse values("AmtGrossDistribution") = 0) Then
                messages.Add("Validation gross distribution|AmtGrossDistribution", "Enter the Box 1 Gross distribution.")
            End If
            ' The comparison runs only when both boxes hold valid amounts. For example, gross
            ' 1000.00 with taxable 1200.00 adds this message.
            If values.ContainsKey("AmtTaxable") AndAlso values.ContainsKey("AmtGrossDistribution") AndAlso values("AmtTaxable") > values("AmtGrossDistribution") Then
                messages.Add("Validation taxable amount|AmtTaxable", "Box 2a Taxable amount cannot be more than Box 1 Gross distribution.")
            End If

            ' Spaces are trimmed and letters made upper case before matching. For example, " g4 "
            ' becomes "G4".
            Dim code = If(vm.DistributionCode, String.Empty).Trim().ToUpper()
            If code = String.Empty Then
                messages.Add("Validation distribution code|DistributionCode", "Enter the Box 7 Distribution code.")
            ElseIf code.Length > 2 OrElse code.Any(Function(c) DistributionCodes.IndexOf(c) < 0) Then
                messages.Add("Validation distribution code|DistributionCode", "Box 7 Distribution code must be one or two of the codes 1-9, A-H, J-N, P-U and W.")
            ElseIf code.Length = 2 AndAlso Not CodePairs.Contains(code) AndAlso Not CodePairs.Contains(StrReverse(code)) Then
                messages.Add("Validation distribution code|DistributionCode", "Box 7 Distribution codes " & code(0) & " and " & code(1) & " cannot be used together on one form.")
            End If

            For Each box In {Tuple.Create("Box 8 percentage", vm.PercentOther, "PercentOther"),
                             Tuple.Create("Box 9a Your percentage of total distribution", vm.YourPercentage, "YourPercentage")}
                If String.IsNullOrWhiteSpace(box.Item2) Then Continue For
                Dim percent As Integer
                ' With NumberStyles.None there can be no sign, decimal point or inner spaces. So
                ' "-5", "50.5" and "50%" all fail, which is why the text is trimmed first. The
                ' parse already rules out values below 0, so only the upper bound of 100 needs a
                ' test.
                If Not Integer.TryParse(box.Item2.Trim(), NumberStyles.None, CultureInfo.InvariantCulture, percent) OrElse percent > 100 Then
                    messages.Add("Validation percentage|" & box.Item3, box.Item1 & " must be a whole number from 0 to 100.")
                End If
            Next

            ' When AccountNumber is Nothing, it counts as having length 0.
            If If(vm.AccountNumber, String.Empty).Length > 20 Then
                messages.Add("Validation account number|AccountNumber", "The account number can have at most 20 characters.")
            End If
            Return messages
        End Function

        ''' <summary>
        ''' Maps an amount key from vm.Amounts to the box label used in messages. The numbered state
        ''' and local keys share one label. Any key not listed, including unknown ones, falls to
        ''' "Box 19 Local distribution".
        ''' </summary>
        Private Shared Function BoxName(ByVal column As String) As String
            Select Case column
                Case "AmtGrossDistribution" : Return "Box 1 Gross distribution"
                Case "AmtTaxable" : Return "Box 2a Taxable amount"
                Case "AmtCapitalGain" : Return "Box 3 Capital gain"
                Case "AmtFederalTax" : Return "Box 4 Federal income tax withheld"
                Case "AmtInsurance" : Return "Box 5 Employee contributions"
                Case "AmtSecurities" : Return "Box 6 Net unrealized appreciation"
                Case "AmtOther" : Return "Box 8 Other"
                Case "AmtTotalContribution" : Return "Box 9b Total employee contributions"
                Case "AmtToIRR" : Return "Box 10 Amount allocable to IRR"
                Case "StateTaxWithheld1", "StateTaxWithheld2" : Return "Box 14 State tax withheld"
                Case "StateDistribution1", "StateDistribution2" : Return "Box 16 State distribution"
                Case "LocalTaxWithheld1", "LocalTaxWithheld2" : Return "Box 17 Local tax withheld"
                Case Else : Return "Box 19 Local distribution"
            End Select
        End Function

    End Class

End Namespace
