' Backs the 1099-MISC entry control: it loads payer, recipient and tax data into a shared view
' model, copies the form fields back into it, and validates and saves them. `SetNewViewModel` and
' `SetViewModel` fill the form and enable it. `Save` pushes the fields into `_VM`, runs the
' 1099-MISC validator, and only then asks `_VM` to update the tax data. `bChange` is the dirty
' flag that callers read through `Changes`, and every load, delete and successful save clears it.
#Region "Imports"

Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.DataAccess
Imports LanraNix.TaxSoftware.ViewModel

#End Region

Partial Public Class IrsForm1099miscUC
    Inherits System.Windows.Forms.UserControl

#Region "Controls"
    Public WithEvents Label52 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents Label57 As System.Windows.Forms.Label
    Public WithEvents Label24_17 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label24_7 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Label24_8 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label24_10 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label51 As System.Windows.Forms.Label
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents Label49 As System.Windows.Forms.Label
    Public WithEvents Label24_14 As System.Windows.Forms.Label
    Public WithEvents Label24_13 As System.Windows.Forms.Label
    Public WithEvents Label50 As System.Windows.Forms.Label
    Public WithEvents Label53 As System.Windows.Forms.Label
    Public WithEvents chkIsSsnRecipient As System.Windows.Forms.CheckBox
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label44 As System.Windows.Forms.Label
    Public WithEvents Label58 As System.Windows.Forms.Label
#End Region

#Region "Fields/Properties"
    ''' <summary>
    ''' Holds the host view model passed in from outside; the getter and setter only store and
    ''' return the backing field.
    ''' </summary>
    Public Property CurrentMdiHostVM As MdiHostVM
        Get
            Return _CurrMdiHostVM
        End Get
        Set(value As MdiHostVM)
            _CurrMdiHostVM = value
        End Set
    End Property

    ''' <summary>
    ''' Dirty flag. It is cleared after a load, a delete, a successful save, and a save attempted
    ''' with no recipient.
    ''' </summary>
    Public bChange As Boolean = False
    ''' <summary>
    ''' Single view model instance that every load, copy, delete and save in this control works on.
    ''' </summary>
    Public _VM As New IrsForm1099miscVM(_CurrentRecipientVM)

#End Region

#Region "Constructors"
    Public Sub New()


        ' This call is required by the Windows Form Designer.
        InitializeComponent()


        bChange = False
    End Sub
#End Region

    ''' <summary>
    ''' Uppercases a state box when focus leaves it. The sender must be a TextBox, or the cast
    ''' throws InvalidCastException.
    ''' </summary>
    Private Sub StateBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        'Upper case all state boxes
        Dim lvValue As TextBox = CType(sender, TextBox)
        Dim j As String = lvValue.Text
        lvValue.Text = UCase(j)
    End Sub

#Region "Functions/Methods"

    ''' <summary>
    ''' Deletes through the view model first, then blanks the form and disables it, so no further
    ''' edits can be made until a `SetViewModel` call enables it again.
    ''' </summary>
    Public Sub Delete()
        _VM.Delete()
        ResetTaxData()
        ResetPayerAndRecipientData()
        Me.Enabled = False
        bChange = False
    End Sub

    ''' <summary>
    ''' Returns the dirty flag as it stands.
    ''' </summary>
    Public Function Changes() As Boolean
        'If anything changed
        If (bChange = True) Then
            Changes = True
        Else
            Changes = False
        End If
    End Function

    ''' <summary>
    ''' A null or empty string returns False. A string whose commas-stripped, trimmed value formats
    ''' as "0" or "0.00" returns True. Otherwise `Val` decides: "-5" gives -5, which is not above
    ''' zero, so it returns True, while any positive leading number returns False.
    ''' </summary>
    Public Function CheckAmtZero(ByVal Num As String) As Boolean
        ' Check for a string that yields decimal 0 number.
        ' if the Num is 0, "0", "0.00" Or " " then
        ' return True
        ' A value less than 0 also returns True.
        If String.IsNullOrEmpty(Num) Then
            Return False
        ElseIf ValidationList.FormatNumber(Num.Trim().Replace(",", String.Empty), True).ToString = "0" Or ValidationList.FormatNumber(Num.Trim().Replace(",", String.Empty), True).ToString = "0.00" Then
            Return True
        ElseIf Val(Num) > 0 Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Returns Nothing when no recipient name is present, the validator's errors when there are
    ''' any, or else the result of `UpdateTaxData`.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)
        ' The view model must hold the current field values before the validator reads it.
        CopyViewToVm()
        'Verify that we have either a first/last name or a company name (is either saved in txtRecipientNameLast or txtCompanyName)
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            MsgBox("Please select a recipient first.", MsgBoxStyle.Information, "1099-MISC")
            bChange = False
            Return Nothing
        End If
        'Validate the current state of the form object)
        Dim result As Dictionary(Of String, String) = _
            New Validation.FormValidation._1099MISCValidator().Valid(_VM)

        ' On validation errors `bChange` stays set, so the form still counts as changed.
        If result.Count > 0 Then
            'Return the Errors to the Activity
            Return result
        End If

        If result.Count = 0 Then
            'Passed the policy validation now run Automapper validations setting Model to Phase2 variables
            result = _VM.UpdateTaxData()
            bChange = False
        End If

        Return result
    End Function

    ''' <summary>
    ''' Loads the payer and the recipient but no tax record, so only the payer and recipient fields
    ''' are filled and the tax boxes stay blank after `ResetTaxData`.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Int32, ByRef filer As Int32)
        _VM.RetrievePayerData(filer)
        _VM.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        FillData()
        ' `payerId` is copied into `_VM.currFilerId` by `CopyViewToVm` on the next save.
        payerId = filer
        bChange = False
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Loads an existing tax record by recipient, filer and `trans`, then fills both the
    ''' payer/recipient fields and the tax fields. The tax fields are cleared first so no values
    ''' from a previous record remain.
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Int32, ByRef filer As Int32, ByRef trans As String)
        _VM.RetrievePayerData(filer)
        _VM.RetrieveTaxData(currentRecipient, filer, trans)
        ResetTaxData()
        FillData()
        FillTaxData()
        payerId = filer
        bChange = False
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' Copies every form field into the view model; most amounts pass through
    ''' `ValidationList.CheckAmtField` first.
    ''' </summary>
    Private Sub CopyViewToVm()
        _VM.currFilerId = payerId
        ' The `CheckState` enum converts to Boolean as nonzero, so both Checked and Indeterminate
        ' become True.
        _VM.HasPayerMadeDirectSalesGt5000 = CType(chkHasPayerMadeDirectSalesGt5000.CheckState, Boolean)
        _VM.IsCorrected = CType(chkIsCorrected.CheckState, Boolean)
        _VM.IsFatcaFilingRequirement = CType(chkIsFatcaFilingRequirement.CheckState, Boolean)
        _VM.IsSecondTaxIdNotice = CType(chkIsSecondTaxIdNotice.CheckState, Boolean)
        _VM.TransId = lblClientId.Text
        ' An empty `lbId` leaves `RecipientId` at its previous value. Non-numeric text makes
        ' `CInt` throw.
        If Not String.IsNullOrEmpty(lbId.Text) Then
            _VM.RecipientId = CInt(lbId.Text)
        End If
        _VM.AccountNumber = txtAccountNumber.Text.ToUpper
        _VM.CropInsuranceProceeds = ValidationList.CheckAmtField(txtCropInsuranceProceeds.Text)
        _VM.FederalTaxWithheld = ValidationList.CheckAmtField(txtFederalTaxWithheld.Text)
        _VM.FishingBoatProceeds = ValidationList.CheckAmtField(txtFishingBoatProceeds.Text)
        _VM.NonEmployeeCompensation = ValidationList.CheckAmtField(txtNonEmployeeCompensation.Text)
        ' Other income, rents and royalties are copied as typed, without going through
        ' `CheckAmtField`.
        _VM.OtherIncome = txtOtherIncome.Text
        _VM.PmtExcessGoldenParachute = ValidationList.CheckAmtField(txtPmtExcessGoldenParachute.Text)
        _VM.PmtGrossProceedsToAttorney = ValidationList.CheckAmtField(txtPmtGrossProceedsToAttorney.Text)
        _VM.PmtMedicalAndHealthCare = ValidationList.CheckAmtField(txtPmtMedicalAndHealthCare.Text)
        _VM.PmtSubstituteInLieuOfDivOrInt = ValidationList.CheckAmtField(txtPmtSubstituteInLieuOfDivOrInt.Text)
        _VM.Rents = txtRents.Text
        _VM.Royalties = txtRoyalties.Text
        _VM.Section409ADeferrals = ValidationList.CheckAmtField(txtSection409ADeferrals.Text)
        _VM.Section409AIncome = ValidationList.CheckAmtField(txtSection409AIncome.Text)
        _VM.StateCode1 = txtStateCode1.Text
        _VM.StateCode2 = txtStateCode2.Text
        _VM.StateId1 = txtStateId1.Text
        _VM.StateId2 = txtStateId2.Text
        _VM.StateIncome1 = ValidationList.CheckAmtField(txtStateIncome1.Text)
        _VM.StateIncome2 = ValidationList.CheckAmtField(txtStateIncome2.Text)
        _VM.StateTaxWithheld1 = ValidationList.CheckAmtField(txtStateTaxWithheld1.Text)
        _VM.StateTaxWithheld2 = ValidationList.CheckAmtField(txtStateTaxWithheld2.Text)
    End Sub

#End Region

End Class
