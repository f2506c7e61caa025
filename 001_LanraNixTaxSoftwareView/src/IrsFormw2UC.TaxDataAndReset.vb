' Manages the tax-data side of a W-2 entry user control: wiring input events, loading one saved
' record into the boxes, auto-filling withholding amounts and clearing fields. SetEventHandlers
' attaches shared handlers, and because AutoBox_Leave is attached before AmtBox_Leave on the same
' boxes, a Leave event runs AutoBox_Leave first. FillTaxData reads row 0 of _BaseIrsFormVM.DtTax
' and formats money columns through GetNumEmpty. LoadCbbData fills the four code lists that
' FillTaxData searches with FindString, so it should run first. ResetWithoutRecipient disables the
' control and empties payer, recipient and tax fields before clearing BChange.
Imports LanraNix.Utilities
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel

Partial Public Class IrsFormw2UC
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Public fields, so code outside this control can read and write these boxes directly;
    ''' ResetPayerAndRecipientData empties them.
    ''' </summary>
    Public WithEvents txtRecipientNameMiddleInitial As System.Windows.Forms.TextBox
    Public WithEvents txtRecipientNameFirst As System.Windows.Forms.TextBox
    Public WithEvents txtRecipientNameSuffix As System.Windows.Forms.TextBox
    Public WithEvents txtFilerName As System.Windows.Forms.TextBox
    Public WithEvents txtFilerAddressLine1 As System.Windows.Forms.TextBox
    Public WithEvents txtFilerAddressLine2 As System.Windows.Forms.TextBox
    Public WithEvents txtFilerAddressCityStateZip As System.Windows.Forms.TextBox
    Public WithEvents txtFilerPhone As System.Windows.Forms.TextBox
    Public WithEvents txtFilerEIN As System.Windows.Forms.TextBox
    Public WithEvents txtRecipientAddressLine1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Leave handler for the social security wage, social security tax and Medicare wage boxes. It
    ''' fills the matching withholding box from the wage just entered and caps the two social
    ''' security amounts at limits held by _VM. Members of sender are reached through late binding
    ''' on Object, so sender must expose Text and Name.
    ''' </summary>
    Private Sub AutoBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim IncomeAuto As Decimal
        Dim FormatAuto As String
        ' An empty or whitespace box counts as zero.
        If String.IsNullOrWhiteSpace(sender.text) Then
            IncomeAuto = 0.0
        Else
            ' FormatNumber on the text with commas removed is used as a test: the text is parsed
            ' into IncomeAuto only when that test gives a non-blank result, otherwise IncomeAuto
            ' stays zero.
            FormatAuto = ValidationList.FormatNumber(sender.text.Replace(",", String.Empty), False)
            If Not String.IsNullOrWhiteSpace(FormatAuto) Then
                FormatAuto = ValidationList.FormatNumber(sender.text, False)
                IncomeAuto = CDec(FormatAuto.Replace(",", String.Empty))
            Else
                IncomeAuto = 0.0
            End If
        End If
        ' The same test is repeated, so none of the auto-fill below runs for a box FormatNumber
        ' rejects or for a blank box.
        FormatAuto = ValidationList.FormatNumber(sender.text.Replace(",", String.Empty), False)
        If Not String.IsNullOrWhiteSpace(FormatAuto) Then
            ' From here FormatAuto holds IncomeAuto re-formatted, and that is the value compared
            ' with the caps below.
            FormatAuto = ValidationList.FormatNumber(IncomeAuto, False)
            If sender.name = "txtSSWages" AndAlso Not String.IsNullOrEmpty(sender.text) Then
                ' Wages above _VM.SocalWagesAmount trigger a reminder and are replaced by that
                ' amount, so the tax computed next uses the capped figure.
                If Not String.IsNullOrWhiteSpace(FormatAuto) AndAlso CDbl(FormatAuto) > Me._VM.SocalWagesAmount Then
                    MsgBox("Year " & _BaseVM.SoftwareTaxYear & " Maximum Social security Earnings Taxable is " & _VM.SocialWages, MsgBoxStyle.Information, "Reminder")
                    Me.txtSSWages.Text = ValidationList.FormatNumber(Me._VM.SocalWagesAmount, False)
                End If
                ' Social security tax is wages times 0.062; for example 50,000.00 gives 3,100.00.
                ' Decimal.Parse needs the box to hold a number once its commas are removed.
                ' Setting Text here raises TextChanged on txtSSTWH, which SetEventHandlers routes
                ' to TextBox_TextChanged.
                Me.txtSSTWH.Text = ValidationList.FormatNumber(Convert.ToDouble(Decimal.Parse(Me.txtSSWages.Text.Replace(",", String.Empty))) * 0.062, False)
            End If
            If sender.name = "txtSSTWH" AndAlso Not String.IsNullOrEmpty(sender.text) Then
                ' A tax entry above _VM.SocialTaxAmount is replaced by wages times 0.062; when the
                ' wage box is empty the entry is left as typed after the reminder.
                If Not String.IsNullOrWhiteSpace(FormatAuto) AndAlso CDbl(FormatAuto) > Me._VM.SocialTaxAmount Then
                    MsgBox("Social security tax withheld (Box 4) cannot exceed " & _VM.SocialTax, MsgBoxStyle.Information, "Reminder")
                    If Not String.IsNullOrEmpty(Me.txtSSWages.Text) Then
                        Me.txtSSTWH.Text = ValidationList.FormatNumber(Convert.ToDouble(Decimal.Parse(Me.txtSSWages.Text.Replace(",", String.Empty))) * 0.062, False)
                    End If
                End If
            End If
            If sender.name = "txtMedicareWagesTips" AndAlso Not String.IsNullOrEmpty(sender.text) Then
                ' Medicare tax is Medicare wages times 0.0145; for example 10,000.00 gives 145.00.
                Me.txtMedicareTWH.Text = ValidationList.FormatNumber(Convert.ToDouble(Decimal.Parse(Me.txtMedicareWagesTips.Text.Replace(",", String.Empty))) * 0.0145, False)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Attaches shared handlers to the check boxes, code combos and text boxes. It should run only
    ''' once, because each AddHandler call adds another subscription and a second call would make
    ''' every handler run twice.
    ''' </summary>
    Private Sub SetEventHandlers()
        AddHandler cbIsStatutoryEmployee.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsThirdPartySickPay.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbIsRetirementPlan.CheckedChanged, AddressOf CheckBox_CheckedChanged
        AddHandler cbbCodeA.SelectedValueChanged, AddressOf ComboBox_SelectedValueChanged
        AddHandler cbbCodeB.SelectedValueChanged, AddressOf ComboBox_SelectedValueChanged
        AddHandler cbbCodeC.SelectedValueChanged, AddressOf ComboBox_SelectedValueChanged
        AddHandler cbbCodeD.SelectedValueChanged, AddressOf ComboBox_SelectedValueChanged
        AddHandler txtControlNumber.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtWages.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtFedIncomeTWH.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtSSWages.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtSSTWH.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtMedicareWagesTips.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtMedicareTWH.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtSSTips.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAllocatedTips.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtVerificationCode.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtDependentCareBenefits.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtNonqualifiedPlans.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtA.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtB.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtC.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtAmtD.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOtherLine1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOtherAmt1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOtherLine2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOtherAmt2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOtherLine3.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtOtherAmt3.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateCode1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateCode2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateId1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateId2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateWages1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateWages2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIncomeTax1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtStateIncomeTax2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalWages1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalWages2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalIncomeTax1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalIncomeTax2.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalityName1.TextChanged, AddressOf TextBox_TextChanged
        AddHandler txtLocalityName2.TextChanged, AddressOf TextBox_TextChanged

        ' State code boxes are upper-cased on Leave, so a typed "ca" is stored as "CA".
        AddHandler txtStateCode1.Leave, AddressOf StateBox_Leave
        AddHandler txtStateCode2.Leave, AddressOf StateBox_Leave
        AddHandler txtSSWages.Leave, AddressOf AutoBox_Leave
        AddHandler txtSSTWH.Leave, AddressOf AutoBox_Leave
        AddHandler txtMedicareWagesTips.Leave, AddressOf AutoBox_Leave
        ' AmtBox_Leave is attached after AutoBox_Leave for the social security and Medicare wage
        ' boxes, so it sees any text AutoBox_Leave has just written to the sender.
        AddHandler txtWages.Leave, AddressOf AmtBox_Leave
        AddHandler txtFedIncomeTWH.Leave, AddressOf AmtBox_Leave
        AddHandler txtSSWages.Leave, AddressOf AmtBox_Leave
        AddHandler txtSSTWH.Leave, AddressOf AmtBox_Leave
        AddHandler txtMedicareWagesTips.Leave, AddressOf AmtBox_Leave
        AddHandler txtMedicareTWH.Leave, AddressOf AmtBox_Leave
        AddHandler txtSSTips.Leave, AddressOf AmtBox_Leave
        AddHandler txtAllocatedTips.Leave, AddressOf AmtBox_Leave
        AddHandler txtDependentCareBenefits.Leave, AddressOf AmtBox_Leave
        AddHandler txtNonqualifiedPlans.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtA.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtB.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtC.Leave, AddressOf AmtBox_Leave
        AddHandler txtAmtD.Leave, AddressOf AmtBox_Leave
        AddHandler txtOtherAmt1.Leave, AddressOf AmtBox_Leave
        AddHandler txtOtherAmt2.Leave, AddressOf AmtBox_Leave
        AddHandler txtOtherAmt3.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateWages1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateWages2.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateIncomeTax1.Leave, AddressOf AmtBox_Leave
        AddHandler txtStateIncomeTax2.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalWages1.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalWages2.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalIncomeTax1.Leave, AddressOf AmtBox_Leave
        AddHandler txtLocalIncomeTax2.Leave, AddressOf AmtBox_Leave
    End Sub

    ''' <summary>
    ''' Upper-cases whatever the box holds when focus leaves it; a blank box stays blank.
    ''' </summary>
    Private Sub StateBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Temp As TextBox = CType(sender, TextBox)
        Dim Holder As String = Temp.Text
        Temp.Text = UCase(Holder)
    End Sub

    ''' <summary>
    ''' Copies the first row of DtTax into the form; with no rows nothing changes and cbIsVoid keeps
    ''' its current enabled state. Each Text assignment raises TextChanged, so TextBox_TextChanged
    ''' runs for every filled box if SetEventHandlers has already run.
    ''' </summary>
    Private Sub FillTaxData()
        If (_BaseIrsFormVM.DtTax.Rows.Count > 0) Then
            cbIsVoid.Enabled = True
            ' The record's ClientId column is kept in _VM.TransId.
            _VM.TransId = _BaseIrsFormVM.DtTax.Rows(0).Item("ClientId").ToString
            ' CBool on the column text accepts "True"/"False" or a numeric string.
            cbIsVoid.CheckState = If(CBool(_BaseIrsFormVM.DtTax.Rows(0).Item("IsVoid").ToString), CheckState.Checked, CheckState.Unchecked)
            Me.txtControlNumber.Text = _BaseIrsFormVM.DtTax.Rows(0).Item("ControlNo").ToString
            ' Money columns pass through GetNumEmpty, so an empty value leaves the box blank and a
            ' number such as 1234.5 shows as 1,234.50.
            Me.txtWages.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtWages").ToString)
            Me.txtFedIncomeTWH.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtFedIncomeTWH").ToString)
            Me.txtSSWages.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtSSWages").ToString)
            Me.txtSSTWH.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtSSTWH").ToString)
            Me.txtMedicareWagesTips.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtMedicareWagesTips").ToString)
            Me.txtMedicareTWH.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtMedicareTWH").ToString)
            Me.txtSSTips.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtSSTips").ToString)
            Me.txtAllocatedTips.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtAllocatedTips").ToString)
            Me.txtVerificationCode.Text = _BaseIrsFormVM.DtTax.Rows(0).Item("VerificationCode").ToString
            Me.txtDependentCareBenefits.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtDependentCareBenefits").ToString)
            Me.txtNonqualifiedPlans.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtNonqualifiedPlans").ToString)
            ' FindString finds the first item whose display text starts with the saved code and
            ' returns -1 when none does, which leaves that combo with no selection.
            Me.cbbCodeA.SelectedItem = Nothing
            Me.cbbCodeA.SelectedIndex = Me.cbbCodeA.FindString(_BaseIrsFormVM.DtTax.Rows(0).Item("CodeA").ToString)
            Me.txtAmtA.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtA").ToString)
            Me.cbbCodeB.SelectedIndex = Me.cbbCodeB.FindString(_BaseIrsFormVM.DtTax.Rows(0).Item("CodeB").ToString)
            Me.txtAmtB.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtB").ToString)
            Me.cbbCodeC.SelectedIndex = Me.cbbCodeC.FindString(_BaseIrsFormVM.DtTax.Rows(0).Item("CodeC").ToString)
            Me.txtAmtC.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtC").ToString)
            Me.cbbCodeD.SelectedIndex = Me.cbbCodeD.FindString(_BaseIrsFormVM.DtTax.Rows(0).Item("CodeD").ToString)
            Me.txtAmtD.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtD").ToString)
            ' These three flags are converted directly from the cell value.
            Me.cbIsStatutoryEmployee.CheckState = If(CBool(_BaseIrsFormVM.DtTax.Rows(0).Item("IsStatutoryEmployee")), CheckState.Checked, CheckState.Unchecked)
            Me.cbIsRetirementPlan.CheckState = If(CBool(_BaseIrsFormVM.DtTax.Rows(0).Item("IsRetirementPlan")), CheckState.Checked, CheckState.Unchecked)
            Me.cbIsThirdPartySickPay.CheckState = If(CBool(_BaseIrsFormVM.DtTax.Rows(0).Item("IsThirdPartySickPay")), CheckState.Checked, CheckState.Unchecked)
            Me.txtOtherLine1.Text = _BaseIrsFormVM.DtTax.Rows(0).Item("OtherLine1").ToString.Trim
            Me.txtOtherAmt1.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("OtherAmtLine1").ToString.Trim)
            Me.txtOtherLine2.Text = _BaseIrsFormVM.DtTax.Rows(0).Item("OtherLine2").ToString.Trim
            Me.txtOtherAmt2.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("OtherAmtLine2").ToString.Trim)
            Me.txtOtherLine3.Text = _BaseIrsFormVM.DtTax.Rows(0).Item("OtherLine3").ToString.Trim
            Me.txtOtherAmt3.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("OtherAmtLine3").ToString.Trim)
            ' Saved state codes are upper-cased to match what StateBox_Leave produces for typed
            ' codes.
            Me.txtStateCode1.Text = _BaseIrsFormVM.DtTax.Rows(0).Item("StateCode1").ToString.ToUpper
            Me.txtStateCode2.Text = _BaseIrsFormVM.DtTax.Rows(0).Item("StateCode2").ToString.ToUpper
            Me.txtStateId1.Text = _BaseIrsFormVM.DtTax.Rows(0).Item("StateId1").ToString
            Me.txtStateId2.Text = _BaseIrsFormVM.DtTax.Rows(0).Item("StateId2").ToString
            Me.txtStateWages1.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtStateWages1").ToString)
            Me.txtStateWages2.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtStateWages2").ToString)
            Me.txtStateIncomeTax1.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtStateIncome1").ToString)
            Me.txtStateIncomeTax2.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtStateIncome2").ToString)
            Me.txtLocalWages1.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtLocalWages1").ToString)
            Me.txtLocalWages2.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtLocalWages2").ToString)
            Me.txtLocalIncomeTax1.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtLocalIncome1").ToString)
            Me.txtLocalIncomeTax2.Text = GetNumEmpty(_BaseIrsFormVM.DtTax.Rows(0).Item("AmtLocalIncome2").ToString)
            Me.txtLocalityName1.Text = _BaseIrsFormVM.DtTax.Rows(0).Item("LocalityName1").ToString
            Me.txtLocalityName2.Text = _BaseIrsFormVM.DtTax.Rows(0).Item("LocalityName2").ToString
        End If
    End Sub

    ''' <summary>
    ''' Turns a stored amount into display text: empty input gives an empty string, otherwise commas
    ''' are removed, the text is converted with CDec and shown with group separators and two
    ''' decimals. For example "1234567.5" becomes "1,234,567.50" and "0" becomes "0.00". Text that
    ''' CDec cannot convert raises an exception to the caller.
    ''' </summary>
    Public Function GetNumEmpty(ByVal dbDataNum As String) As String
        If String.IsNullOrEmpty(dbDataNum) Then
            Return ""
        Else
            dbDataNum = Replace(dbDataNum, ",", String.Empty)
            Dim d As Decimal = CDec(dbDataNum)
            Return d.ToString("#,###,###,##0.00")
        End If
    End Function

    ''' <summary>
    ''' Blanks the whole form and disables it, so no input is taken until the control is enabled
    ''' again.
    ''' </summary>
    Public Sub ResetWithoutRecipient()
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        ' BChange is cleared after both reset calls, so any value set while they were clearing
        ' boxes is discarded.
        BChange = False
    End Sub

    ''' <summary>
    ''' Empties every payer and recipient box, including the name parts, SSN and both address
    ''' blocks.
    ''' </summary>
    Private Sub ResetPayerAndRecipientData()
        Me.txtFilerEIN.Text = String.Empty
        Me.txtFilerName.Text = String.Empty
        Me.txtFilerAddressLine1.Text = String.Empty
        Me.txtFilerAddressLine2.Text = String.Empty
        Me.txtFilerAddressCityStateZip.Text = String.Empty
        Me.txtFilerPhone.Text = String.Empty

        Me.txtRecipientAddressLine1.Text = String.Empty
        Me.txtRecipientAddressLine2.Text = String.Empty
        Me.txtRecipientSSN.Text = String.Empty
        Me.txtRecipientNameFirst.Text = String.Empty
        Me.txtRecipientNameMiddleInitial.Text = String.Empty
        Me.txtRecipientNameLast.Text = String.Empty
        Me.txtRecipientNameSuffix.Text = String.Empty

        Me.txtFilerAddressLine1.Text = String.Empty
        Me.txtFilerAddressLine2.Text = String.Empty
        ' Recipient city, state and ZIP are cleared last, after the filer address lines.
        Me.txtRecipientAddressCityStateZip.Text = String.Empty
    End Sub

    ''' <summary>
    ''' Gives each Box 12 code combo a list of W2Box12CodesEnum entries, showing each entry's Value
    ''' and using its Key as the selected value. FillTaxData's FindString matches saved codes
    ''' against this Value text.
    ''' </summary>
    Private Sub LoadCbbData()
        Me.cbbCodeA.DataSource = EnumUtil.GetListEnumDescriptions(Of W2Box12CodesEnum)()
        Me.cbbCodeA.DisplayMember = "Value"
        Me.cbbCodeA.ValueMember = "Key"

        ' Each combo gets the result of its own call; WinForms keeps one current position per
        ' bound list object, so combos bound to one shared list would change selection together.
        Me.cbbCodeB.DataSource = EnumUtil.GetListEnumDescriptions(Of W2Box12CodesEnum)()
        Me.cbbCodeB.DisplayMember = "Value"
        Me.cbbCodeB.ValueMember = "Key"
        Me.cbbCodeC.DataSource = EnumUtil.GetListEnumDescriptions(Of W2Box12CodesEnum)()
        Me.cbbCodeC.DisplayMember = "Value"
        Me.cbbCodeC.ValueMember = "Key"
        Me.cbbCodeD.DataSource = EnumUtil.GetListEnumDescriptions(Of W2Box12CodesEnum)()
        Me.cbbCodeD.DisplayMember = "Value"
        Me.cbbCodeD.ValueMember = "Key"
    End Sub

End Class
