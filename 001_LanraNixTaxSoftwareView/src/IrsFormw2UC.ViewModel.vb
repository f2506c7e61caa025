' Backs a W-2 entry control by moving values between its text boxes, combo boxes and check boxes
' and one shared IrsFormW2VM. A form is loaded one of two ways. SetNewViewModel fetches payer and
' recipient data for a new entry. SetViewModel also fetches the tax data of an existing
' transaction and fills the tax fields. Save copies the view into the view model, checks that a
' recipient is present, runs W2Validator and only then calls UpdateTaxData. The BChange flag is
' cleared after construction, load, successful save and delete, and Changes reports it.
Imports LanraNix.Common.FormConverter
Imports LanraNix.TaxSoftware.Common
Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation.FormValidation

Partial Public Class IrsFormw2UC
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' CopyViewToVm copies the amount boxes among these with commas removed, and the name, code and
    ''' state-id boxes as typed.
    ''' </summary>
    Public WithEvents txtNonqualifiedPlans As System.Windows.Forms.TextBox
    Public WithEvents txtRecipientNameLast As System.Windows.Forms.TextBox
    Public WithEvents txtSSWages As System.Windows.Forms.TextBox
    Public WithEvents txtControlNumber As System.Windows.Forms.TextBox
    Public WithEvents txtMedicareWagesTips As System.Windows.Forms.TextBox
    Public WithEvents txtDependentCareBenefits As System.Windows.Forms.TextBox
    Public WithEvents txtWages As System.Windows.Forms.TextBox
    Public WithEvents txtOtherLine3 As System.Windows.Forms.TextBox
    Public WithEvents txtOtherLine2 As System.Windows.Forms.TextBox
    Public WithEvents txtOtherLine1 As System.Windows.Forms.TextBox
    Public WithEvents txtFedIncomeTWH As System.Windows.Forms.TextBox
    Public WithEvents txtSSTWH As System.Windows.Forms.TextBox
    Public WithEvents txtMedicareTWH As System.Windows.Forms.TextBox
    Public WithEvents txtAllocatedTips As System.Windows.Forms.TextBox
    Public WithEvents txtSSTips As System.Windows.Forms.TextBox
    Public WithEvents txtVerificationCode As System.Windows.Forms.TextBox
    Public WithEvents txtStateCode1 As System.Windows.Forms.TextBox
    Public WithEvents txtStateId1 As System.Windows.Forms.TextBox
    Public WithEvents txtStateId2 As System.Windows.Forms.TextBox
    Public WithEvents txtStateCode2 As System.Windows.Forms.TextBox
    Public WithEvents txtStateWages2 As System.Windows.Forms.TextBox
    Public WithEvents txtStateWages1 As System.Windows.Forms.TextBox
    Public WithEvents txtStateIncomeTax2 As System.Windows.Forms.TextBox
    Public WithEvents txtStateIncomeTax1 As System.Windows.Forms.TextBox
    Public WithEvents txtLocalWages2 As System.Windows.Forms.TextBox
    Public WithEvents txtLocalWages1 As System.Windows.Forms.TextBox
    Public WithEvents txtLocalIncomeTax2 As System.Windows.Forms.TextBox
    Public WithEvents txtLocalIncomeTax1 As System.Windows.Forms.TextBox
    Public WithEvents txtLocalityName2 As System.Windows.Forms.TextBox
    Public WithEvents txtLocalityName1 As System.Windows.Forms.TextBox
    Public WithEvents txtOtherAmt1 As System.Windows.Forms.TextBox
    Public WithEvents txtOtherAmt2 As System.Windows.Forms.TextBox
    Public WithEvents txtOtherAmt3 As System.Windows.Forms.TextBox

#Region "Properties"
    ' Declare variables
    Public BChange As Boolean = False

    ''' <summary>
    ''' Built by a field initializer, so it exists before New runs InitializeComponent. The same
    ''' instance is reused for every recipient loaded into this control.
    ''' </summary>
    Public _VM As New IrsFormW2VM(_currentRecipientVm)

#End Region
    ''' <summary>
    ''' LoadCbbData is called after InitializeComponent so the combo boxes it fills already exist.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        Me.InitializeComponent()
        BChange = False
        LoadCbbData()

    End Sub


    ''' <summary>
    ''' After the view model deletes the record, the fields are reset and the control is disabled.
    ''' Only SetNewViewModel or SetViewModel enables it again.
    ''' </summary>
    Public Sub Delete()

        _VM.Delete()
        ResetTaxData()
        ResetPayerAndRecipientData()
        Me.Enabled = False

        BChange = False
    End Sub
    ''' <summary>
    ''' Reports the BChange dirty flag unchanged.
    ''' </summary>
    Public Function Changes() As Boolean
        If BChange Then
            Return True
        End If

        Return False

    End Function
    ''' <summary>
    ''' Has three outcomes that callers must handle. It returns Nothing when no recipient is
    ''' present, a non-empty validation dictionary when checks fail, and otherwise the dictionary
    ''' from UpdateTaxData.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        Dim ret As Dictionary(Of String, String)

        ' Copying must come first so the recipient check and the validator see the current screen
        ' values.
        CopyViewToVm()

        ' Check whether the recipient is empty
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            ' Reached only when both the last-name box and the city/state/zip box are empty;
            ' filling either one lets the save continue.
            MsgBox("Please select a recipient first.", MsgBoxStyle.Information, "W-2")
            Return Nothing
        End If

        Dim w2Validator As New W2Validator
        ret = w2Validator.Valid(_VM)

        ' Failed validation returns without saving and leaves BChange set, so Changes still
        ' reports unsaved edits.
        If ret.Count > 0 Then
            Return ret
        End If


        ' Always true at this point, because a non-empty result has already returned.
        If ret.Count = 0 Then
            ' BChange is cleared whatever UpdateTaxData puts in its returned dictionary.
            ret = _VM.UpdateTaxData()
            BChange = False
        End If

        Return ret
    End Function
    ''' <summary>
    ''' The ByRef arguments are only read here. Tax fields are reset before FillData, and filer is
    ''' kept in payerId so that CopyViewToVm can later store it as currFilerId.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)


        _VM.RetrievePayerData(filer)
        _VM.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        FillData()
        payerId = filer
        BChange = False
        Me.Enabled = True


    End Sub
    ''' <summary>
    ''' Differs from SetNewViewModel by loading the tax data of transaction trans and showing it
    ''' with FillTaxData after FillData.
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)

        _VM.RetrievePayerData(filer)
        _VM.RetrieveTaxData(currentRecipient, filer, trans)
        ResetTaxData()
        FillData()
        FillTaxData()
        payerId = filer
        BChange = False
        Me.Enabled = True


    End Sub


    ''' <summary>
    ''' Only commas are stripped from amounts, so "1,234.56" becomes "1234.56", while spaces or
    ''' other symbols stay for the validator to judge.
    ''' </summary>
    Private Sub CopyViewToVm()
        _VM.currFilerId = Me.payerId
        _VM.ControlNo = txtControlNumber.Text

        _VM.Wages = txtWages.Text.Replace(",", String.Empty)
        _VM.FedIncomeTWH = txtFedIncomeTWH.Text.Replace(",", String.Empty)
        _VM.SSWages = txtSSWages.Text.Replace(",", String.Empty)
        _VM.SSTWH = txtSSTWH.Text.Replace(",", String.Empty)
        _VM.MedicareWagesTips = txtMedicareWagesTips.Text.Replace(",", String.Empty)
        _VM.MedicareTWH = txtMedicareTWH.Text.Replace(",", String.Empty)
        _VM.SSTips = txtSSTips.Text.Replace(",", String.Empty)
        _VM.AllocatedTips = txtAllocatedTips.Text.Replace(",", String.Empty)
        ' The verification code is trimmed of surrounding spaces rather than stripped of commas.
        _VM.VerificationCode = txtVerificationCode.Text.Trim()
        _VM.DependentCareBenefits = txtDependentCareBenefits.Text.Replace(",", String.Empty)
        _VM.NonqualifiedPlans = txtNonqualifiedPlans.Text.Replace(",", String.Empty)

        ' Index 0 and -1 (no selection) both give an empty code, and only index 1 or higher passes
        ' SelectedValue on as text. The same rule holds for codes B to D.
        If cbbCodeA.SelectedIndex < 1 Then
            _VM.CodeA = String.Empty
        Else
            _VM.CodeA = cbbCodeA.SelectedValue.ToString()
        End If

        If cbbCodeB.SelectedIndex < 1 Then
            _VM.CodeB = String.Empty
        Else
            _VM.CodeB = cbbCodeB.SelectedValue.ToString()
        End If

        If cbbCodeC.SelectedIndex < 1 Then
            _VM.CodeC = String.Empty
        Else
            _VM.CodeC = cbbCodeC.SelectedValue.ToString()
        End If

        If cbbCodeD.SelectedIndex < 1 Then
            _VM.CodeD = String.Empty
        Else
            _VM.CodeD = cbbCodeD.SelectedValue.ToString()
        End If

        ' The code amounts are copied even when their code combo is empty.
        _VM.AmtA = txtAmtA.Text.Replace(",", String.Empty)
        _VM.AmtB = txtAmtB.Text.Replace(",", String.Empty)
        _VM.AmtC = txtAmtC.Text.Replace(",", String.Empty)
        _VM.AmtD = txtAmtD.Text.Replace(",", String.Empty)


        ' CheckState is assigned, so Unchecked, Checked and Indeterminate reach the view model as
        ' three distinct states.
        _VM.IsStatutoryEmployee = cbIsStatutoryEmployee.CheckState
        _VM.IsRetirementPlan = cbIsRetirementPlan.CheckState
        _VM.IsThirdPartySickPay = cbIsThirdPartySickPay.CheckState

        _VM.OtherLine1 = txtOtherLine1.Text
        _VM.OtherAmtLine1 = txtOtherAmt1.Text.Replace(",", String.Empty)
        _VM.OtherLine2 = txtOtherLine2.Text
        _VM.OtherAmtLine2 = txtOtherAmt2.Text.Replace(",", String.Empty)
        _VM.OtherLine3 = txtOtherLine3.Text
        _VM.OtherAmtLine3 = txtOtherAmt3.Text.Replace(",", String.Empty)

        _VM.StateCode1 = txtStateCode1.Text
        _VM.StateCode2 = txtStateCode2.Text

        ' State Id
        _VM.StateId1 = txtStateId1.Text
        _VM.StateId2 = txtStateId2.Text

        ' State Wages
        _VM.StateWages1 = txtStateWages1.Text.Replace(",", String.Empty)
        _VM.StateWages2 = txtStateWages2.Text.Replace(",", String.Empty)

        ' State  Incomes
        _VM.StateIncome1 = txtStateIncomeTax1.Text.Replace(",", String.Empty)
        _VM.StateIncome2 = txtStateIncomeTax2.Text.Replace(",", String.Empty)

        ' LocalWage
        _VM.LocalWages1 = txtLocalWages1.Text.Replace(",", String.Empty)
        _VM.LocalWages2 = txtLocalWages2.Text.Replace(",", String.Empty)

        ' LocalIncome
        _VM.LocalIncome1 = txtLocalIncomeTax1.Text.Replace(",", String.Empty)
        _VM.LocalIncome2 = txtLocalIncomeTax2.Text.Replace(",", String.Empty)

        ' LocalityName
        _VM.LocalityName1 = txtLocalityName1.Text.Replace(",", String.Empty)
        _VM.LocalityName2 = txtLocalityName2.Text.Replace(",", String.Empty)

        ' The void flag is taken from its check box state in the same way as the other flags.
        _VM.IsVoid = cbIsVoid.CheckState

    End Sub
End Class
