Imports System.Globalization
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.Utilities

Namespace ViewModel.Validation.FormValidation

    ''' <summary>
    ''' Checks of a W-2c before it is saved. An empty dictionary means valid.
    ''' </summary>
    Public Class W2CValidator

        ''' <summary>
        ''' Uses the same key contract as the other form checks, with the W-2c column name after the
        ''' bar. This lets later checks ask whether a column already has a message.
        ''' </summary>
        Public Function Valid(ByVal vm As IrsFormW2CVM) As Dictionary(Of String, String)
            Dim messages As New Dictionary(Of String, String)
            If vm.CurrRecipientVm Is Nothing OrElse String.IsNullOrWhiteSpace(vm.CurrRecipientVm.TaxId) Then
                messages.Add("Validation employee SSN|rfin", "The employee's social security number is missing. Click the employee to enter it.")
            End If

            ' Box c: the year of the form that is corrected, as the W-2c import asks for it.
            Dim year As Integer
            ' NumberStyles.None allows digits only, so " 2023", "+2023" and "2023.0" all fail to
            ' parse. Years from 1900 up to SoftwareTaxYear pass.
            If Not Integer.TryParse(vm.YearCorrected, NumberStyles.None, CultureInfo.InvariantCulture, year) Then
                messages.Add("Validation year corrected|yearcorrected", "Box c: enter the tax year of the W-2 that is corrected.")
            ElseIf year > _BaseVM.SoftwareTaxYear Then
                messages.Add("Validation year corrected|yearcorrected", "Box c: the corrected year cannot be greater than " & _BaseVM.SoftwareTaxYear & ".")
            ElseIf year < 1900 Then
                messages.Add("Validation year corrected|yearcorrected", "Box c: the corrected year must be after 1900.")
            End If

            ' Boxes e, f and g: the previously reported SSN and/or name go with the box e check.
            Dim hasReported = Not String.IsNullOrWhiteSpace(vm.ReportedSSN) OrElse Not String.IsNullOrWhiteSpace(vm.ReportedName)
            ' Box e and the previously reported SSN or name must agree both ways. Box e checked
            ' with both blank gives one message, and box e unchecked with either one filled gives
            ' the other, under a different field tag.
            If vm.IsCorrectedNameOrSSN AndAlso Not hasReported Then
                messages.Add("Validation corrected SSN or name|reportedssn", "Box e is checked: enter the previously reported SSN (f) and/or name (g).")
            ElseIf hasReported AndAlso Not vm.IsCorrectedNameOrSSN Then
                messages.Add("Validation corrected SSN or name|iscorrectednameorssn", "Check box e when the SSN or name was incorrect on the form previously filed.")
            End If
            ' Dashes are removed first, so "123-45-6789" becomes nine digits and passes. Inner
            ' spaces remain and fail the digit test.
            Dim reportedSsn = If(vm.ReportedSSN, String.Empty).Replace("-", String.Empty).Trim()
            If reportedSsn <> String.Empty AndAlso (reportedSsn.Length <> 9 OrElse Not reportedSsn.All(Function(c) Char.IsDigit(c))) Then
                messages.Add("Validation reported SSN|reportedssn", "Box f: the previously reported SSN has 9 digits.")
            End If

            ' Holds in-range amounts, zeros included, keyed by column name with case ignored. This
            ' lets composed names below such as "ReportedAmtA" find their entry whatever the case
            ' in W2cAmountColumns.
            Dim amounts As New Dictionary(Of String, Decimal)(StringComparer.OrdinalIgnoreCase)
            For Each column In QueryBuilder.W2cAmountColumns
                Dim text = ValidationList.CheckAmtField(vm.Box(column))
                ' A blank box is never stored, and ContainsKey below relies on that to tell an
                ' entered box from an empty one.
                If text = String.Empty Then Continue For
                Dim amount As Decimal
                If Not ValidationList.IsAmountInRange(text, amount) Then
                    messages.Add("Validation amount|" & column, BoxName(column) & " must be an amount from 0.00 to 99,999,999,999.99.")
                Else
                    amounts(column) = amount
                End If
            Next
            ' Unlike on the W-2, an entered 0.00 counts here because amounts.Count includes zeros.
            ' With box e checked, a name or SSN correction alone is enough. An amount already out
            ' of range suppresses this message.
            If Not vm.IsCorrectedNameOrSSN AndAlso amounts.Count = 0 AndAlso Not messages.Keys.Any(Function(k) k.StartsWith("Validation amount")) Then
                messages.Add("Validation no amount|WagesReported", "Enter the previously reported and correct amounts of the boxes that are corrected.")
            End If

            ' The box 12 and state checks run once for the previously reported columns and once
            ' for the correct ones. Column names are built from the side, e.g. "CorrectCodeB" and
            ' "CorrectAmtB".
            For Each side In {"Reported", "Correct"}
                ' Box 12: a known code and its amount go together.
                For Each letter In {"A", "B", "C", "D"}
                    Dim code = vm.Box(side & "Code" & letter).Trim().ToUpper()
                    Dim amountColumn = side & "Amt" & letter
                    Dim hasAmount = amounts.ContainsKey(amountColumn) AndAlso amounts(amountColumn) <> 0
                    ' Codes are upper-cased first, so "dd" matches DD. The first name GetNames
                    ' returns for W2Box12CodesEnum is skipped and never accepted. An unknown code
                    ' stops the later branches for that letter.
                    If code <> String.Empty AndAlso Not [Enum].GetNames(GetType(W2Box12CodesEnum)).Skip(1).Contains(code) Then
                        messages.Add("Validation box 12 code|" & side & "Code" & letter, BoxName(amountColumn) & ": " & code & " is not a box 12 code.")
                    ElseIf code <> String.Empty AndAlso Not hasAmount AndAlso Not messages.ContainsKey("Validation amount|" & amountColumn) Then
                        messages.Add("Validation box 12 amount|" & amountColumn, BoxName(amountColumn) & ": enter the amount for code " & code & ".")
                    ElseIf hasAmount AndAlso code = String.Empty Then
                        messages.Add("Validation box 12 code|" & side & "Code" & letter, BoxName(amountColumn) & ": enter the code for the amount.")
                    End If
                Next

                ' Boxes 15 to 20: state amounts need the state and the employer's state ID, local
                ' amounts the locality.
                For Each slot In {"1", "2"}
                    Dim line = " (" & If(side = "Reported", "previously reported", "correct") & ", line " & slot & ")"
                    Dim state = vm.Box("StateCode" & slot & side)
                    ' State wages or tax that are present, even as 0.00, need the state. A state
                    ' needs the employer's state ID whether or not any amounts are entered.
                    If (amounts.ContainsKey("AmtStateWages" & slot & side) OrElse amounts.ContainsKey("AmtStateTax" & slot & side)) AndAlso String.IsNullOrWhiteSpace(state) Then
                        messages.Add("Validation state code|StateCode" & slot & side, "Box 15" & line & ": enter the state of the state wages and tax.")
                    ElseIf Not String.IsNullOrWhiteSpace(state) AndAlso String.IsNullOrWhiteSpace(vm.Box("StateId" & slot & side)) Then
                        messages.Add("Validation state id|StateId" & slot & side, "Box 15" & line & ": enter the employer's state ID number for " & state & ".")
                    End If
                    ' The local check is independent of the state ones, so one line can add both a
                    ' state message and a locality message.
                    If (amounts.ContainsKey("AmtLocalWages" & slot & side) OrElse amounts.ContainsKey("AmtLocalTax" & slot & side)) AndAlso
                       String.IsNullOrWhiteSpace(vm.Box("LocalityName" & slot & side)) Then
                        messages.Add("Validation locality|LocalityName" & slot & side, "Box 20" & line & ": enter the locality name of the local wages and tax.")
                    End If
                Next
            Next
            Return messages
        End Function

        ''' <summary>
        ''' The box of an amount column as the form names it, e.g. "Box 1 (previously reported)".
        ''' </summary>
        Private Shared Function BoxName(ByVal column As String) As String
            Dim side = If(column.Contains("Reported"), "previously reported", "correct")
            Dim box = column.Replace("Reported", String.Empty).Replace("Correct", String.Empty)
            ' The table uses the default case-sensitive comparer. Each column passed in must match
            ' a key exactly once its side word is removed, or the lookup below throws
            ' KeyNotFoundException.
            Dim numbers As New Dictionary(Of String, String) From {
                {"Wages", "1"}, {"FederalTax", "2"}, {"SSwages", "3"}, {"SStax", "4"}, {"MedicareWages", "5"}, {"MedicareTax", "6"},
                {"SStips", "7"}, {"AllocatedTips", "8"}, {"DependentCare", "10"}, {"NonqualifiedPlans", "11"}, {"AmtA", "12a"},
                {"AmtB", "12b"}, {"AmtC", "12c"}, {"AmtD", "12d"}, {"OtherAmt1", "14 line 1"}, {"OtherAmt2", "14 line 2"},
                {"OtherAmt3", "14 line 3"}, {"AmtStateWages1", "16 line 1"}, {"AmtStateTax1", "17 line 1"}, {"AmtLocalWages1", "18 line 1"},
                {"AmtLocalTax1", "19 line 1"}, {"AmtStateWages2", "16 line 2"}, {"AmtStateTax2", "17 line 2"}, {"AmtLocalWages2", "18 line 2"},
                {"AmtLocalTax2", "19 line 2"}}
            Return "Box " & numbers(box) & " (" & side & ")"
        End Function

    End Class

End Namespace
