' A Windows Forms user control edits one 1099-R record and keeps its boxes in sync with a single
' IrsForm1099RVM held in _VM. SetNewViewModel or SetViewModel loads payer, recipient or tax data
' into _VM, fills the controls, stores the filer in payerId and enables the control. Save copies
' every control back into _VM, checks the recipient, payment date and Box 11 year, runs the
' validator and then calls UpdateTaxData to save. The bChange flag marks unsaved edits; loading,
' deleting and saving all clear it.
Partial Public Class IrsForm1099RUC
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Changes reports this flag, so the host can tell whether unsaved edits remain.
    ''' </summary>
    Public bChange As Boolean = False
    ''' <summary>
    ''' This one instance is kept for the life of the control; each load fills it through its
    ''' Retrieve calls rather than building a new one.
    ''' </summary>
    Public _VM As New ViewModel.IrsForm1099RVM(_CurrentRecipientVM)

    Public Property CurrentMdiHostVM() As ViewModel.MdiHostVM
        Get
            Return _CurrMdiHostVM
        End Get
        Set(ByVal value As ViewModel.MdiHostVM)
            _CurrMdiHostVM = value
        End Set
    End Property

    Public Sub New()
        InitializeComponent()
        bChange = False
    End Sub

    ''' <summary>
    ''' Blank input returns False, so an empty box never counts as zero. Otherwise the text is
    ''' trimmed and its commas removed before formatting, so "1,000" is passed as "1000".
    ''' </summary>
    Public Function CheckAmtZero(ByVal Num As String) As Boolean
        If String.IsNullOrEmpty(Num) Then
            Return False
        End If
        If ViewModel.ValidationList.FormatNumber(Num.Trim.Replace(",", String.Empty), True).ToString = "0" Or ViewModel.ValidationList.FormatNumber(Num.Trim.Replace(",", String.Empty), True).ToString = "0.00" Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' The record is deleted through the view model before the controls are cleared. Disabling the
    ''' control blocks edits until a Set method enables it again.
    ''' </summary>
    Public Sub Delete()
        _VM.Delete()

        ResetTaxData()
        ResetPayerAndRecipientData()
        Enabled = False
        bChange = False
    End Sub

    Public Function Changes() As Boolean
        If bChange = True Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns Nothing when this method has already shown a message, the validator's errors when
    ''' there are any, or otherwise the dictionary from UpdateTaxData.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)

        'Copy from view to view model
        CopyViewToVm()

        ' Either a last name or a company name is enough to go on.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtCompanyName.Text) Then
            MsgBox("Please select a recipient first.", MsgBoxStyle.Information, "1099-R")
            Return Nothing
        End If

        Dim oValidator As New ViewModel._1099RValidator

        ' SetNewViewModel puts this placeholder in the box. CopyViewToVm has already copied it
        ' into _VM, so both places are cleared before the date is parsed.
        If dtpPaymentDate.Text = "MM/DD/YYYY" Then
            _VM.PaymentDate = ""
            dtpPaymentDate.Text = ""
        End If

        ' The accepted range runs from 1900-01-01 through 12/31 of SoftwareTaxYear.
        Dim minDate As DateTime = DateTime.Parse("1900-1-1")
        Dim maxDate As DateTime = New DateTime(ViewModel._BaseVM.SoftwareTaxYear, 12, 31)

        Dim result As DateTime


        ' An empty date is allowed; only text that is present but cannot be parsed is rejected.
        If Not String.IsNullOrEmpty(dtpPaymentDate.Text) Then
            If Not DateTime.TryParse(dtpPaymentDate.Text, result) Then
                If Not String.IsNullOrEmpty(dtpPaymentDate.Text) Then
                    MsgBox("Invalid date format in Date of payment.")
                    Return Nothing
                End If
            End If
        End If

        If DateTime.TryParse(dtpPaymentDate.Text, result) Then
            ' A date with no time parses as midnight, so 12/31 of SoftwareTaxYear itself passes.
            If DateTime.Compare(CDate(dtpPaymentDate.Text), maxDate) > 0 Then
                MsgBox("Date of payment has to be on or before 12/31/" & ViewModel._BaseVM.SoftwareTaxYear & ".")

                Return Nothing
            End If

            ' Compare must be below zero to fail, so 01/01/1900 itself passes.
            If DateTime.Compare(result, minDate) < 0 Then
                MsgBox("Date of payment must be after 01/01/1900.")

                Return Nothing
            End If
        End If

        ' Box 11 must fall between 1900 and SoftwareTaxYear, both inclusive; SoftwareTaxYear + 1
        ' is rejected.
        If (Not String.IsNullOrEmpty(txtFirstYearOfRoth.Text)) AndAlso ((Int32.Parse(txtFirstYearOfRoth.Text) > ViewModel._BaseVM.SoftwareTaxYear) Or (Int32.Parse(txtFirstYearOfRoth.Text) < 1900)) Then
            MsgBox("The year in Box 11 is incorrect.", CType(MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, MsgBoxStyle), "1099-R")

            Return Nothing
        End If

        'Allow user to save correction even data is blank or zero 
        If chkIsCorrected.Checked AndAlso CheckAmtZero(txtAmtGrossDistribution.Text) Then
            ' This skips the validator and the under-$10 notice.
            Dim saved As Dictionary(Of String, String) = _VM.UpdateTaxData
            bChange = False
            Return saved
        End If


        ' The notice is informational and the save goes on. A Box 1 of 9.50 shows it, while 0 or
        ' 10 does not.
        If Not String.IsNullOrEmpty(txtAmtGrossDistribution.Text) Then
            If Val(_VM.AmtGrossDistribution) > 0 Then
                If Val(_VM.AmtGrossDistribution) < 10 Then
                    MsgBox("You are not required to file this Form if Box 1 amount is less than $10.00.", MsgBoxStyle.Information, "1099-R")
                End If
            End If
        End If

        ' The validator reads _VM, so it sees the values copied at the start of Save.
        Dim response As Dictionary(Of String, String) = oValidator.Valid(_VM)

        ' When errors come back, nothing is saved and bChange stays as it was.
        If response.Count > 0 Then
            Return response
        Else
            'Copy from view model to db
            If response.Count = 0 Then
                response = _VM.UpdateTaxData()
                ' The change flag is cleared once UpdateTaxData has saved.
                bChange = False
            End If
        End If

        Return response
    End Function

    ''' <summary>
    ''' Used for a new form: payer and recipient are loaded but no tax data, so FillTaxData is not
    ''' called and the date box shows a gray placeholder.
    ''' </summary>
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)

        _VM.RetrievePayerData(filer)
        _VM.RetrieveRecipientData(currentRecipient, filer)

        ResetTaxData()

        FillData()
        ' CopyViewToVm later writes this into _VM.currFilerId.
        payerId = filer
        'Need to set default for this control separately.
        dtpPaymentDate.Text = "MM/DD/YYYY"
        dtpPaymentDate.ForeColor = Color.Gray

        bChange = False
        Enabled = True
    End Sub

    ''' <summary>
    ''' Used for an existing record, identified by recipient, filer and trans. Tax data is loaded,
    ''' and FillTaxData runs after FillData to fill the boxes.
    ''' </summary>
    Public Sub SetViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer, ByRef trans As String)

        _VM.RetrievePayerData(filer)
        _VM.RetrieveTaxData(currentRecipient, filer, trans)

        ResetTaxData()

        FillData()
        FillTaxData()
        payerId = filer

        ' Clearing the flag after the fills leaves the form unchanged, whatever the fill steps
        ' did.
        bChange = False
        Enabled = True

    End Sub

    ''' <summary>
    ''' The colors are applied and the counter and flag reset before SetEventHandlers runs, and the
    ''' year label shows SoftwareTaxYear.
    ''' </summary>
    Private Sub IrsFor1099RUC_Load(eventSender As Object, eventArgs As EventArgs) Handles Me.Load
        Utilities.View.WinForms.Style.ChangeFormColors(Me)

        Utilities.View.WinForms.Style.ChangeControlColors(CType(Me, UserControl))

        mintCount = 0
        bChange = False

        SetEventHandlers()
        lblFormYear.Text = CStr(ViewModel._BaseVM.SoftwareTaxYear)
    End Sub


    ''' <summary>
    ''' Amounts go through CheckAmtField, the distribution code and account number are uppercased,
    ''' and the other text is copied as typed.
    ''' </summary>
    Private Sub CopyViewToVm()
        'Copy the values from the control to corresponding ones in the View model.

        'This is done so that the update function will have the newest values to save.

        _VM.currFilerId = payerId
        ' This takes CheckState, while the other check boxes copy Checked as a Boolean.
        _VM.IsCorrected = chkIsCorrected.CheckState
        _VM.AmtGrossDistribution = ViewModel.ValidationList.CheckAmtField(txtAmtGrossDistribution.Text)
        _VM.AmtTaxable = ViewModel.ValidationList.CheckAmtField(txtAmtTaxable.Text)
        _VM.AmtCapitalGain = ViewModel.ValidationList.CheckAmtField(txtAmtCapitalGain.Text)
        _VM.AmtFederalTax = ViewModel.ValidationList.CheckAmtField(txtAmtFederalTax.Text)
        _VM.AmtInsurance = ViewModel.ValidationList.CheckAmtField(txtAmtInsurance.Text)
        _VM.AmtSecurities = ViewModel.ValidationList.CheckAmtField(txtAmtSecurities.Text)
        _VM.DistributionCode = UCase(txtDistributionCode.Text)
        _VM.AmtOther = ViewModel.ValidationList.CheckAmtField(txtAmtOther.Text)
        _VM.PercentOther = txtPercentOther.Text
        _VM.YourPercentage = txtYourPercentage.Text
        _VM.AmtToIRR = ViewModel.ValidationList.CheckAmtField(txtAmtToIRR.Text)
        _VM.AmtTotalContribution = ViewModel.ValidationList.CheckAmtField(txtAmtTotalContribution.Text)
        _VM.FirstYearOfRoth = txtFirstYearOfRoth.Text
        _VM.StateTaxWithheld1 = ViewModel.ValidationList.CheckAmtField(txtStateTaxWithheld1.Text)
        _VM.StateTaxWithheld2 = ViewModel.ValidationList.CheckAmtField(txtStateTaxWithheld2.Text)
        _VM.StateIdNo1 = txtStateIdNo1.Text
        _VM.StateIdNo2 = txtStateIdNo2.Text
        _VM.StateDistribution1 = ViewModel.ValidationList.CheckAmtField(txtStateDistribution1.Text)
        _VM.StateDistribution2 = ViewModel.ValidationList.CheckAmtField(txtStateDistribution2.Text)
        _VM.LocalTaxWithheld1 = ViewModel.ValidationList.CheckAmtField(txtLocalTaxWithheld1.Text)
        _VM.LocalTaxWithheld2 = ViewModel.ValidationList.CheckAmtField(txtLocalTaxWithheld2.Text)
        _VM.LocalDistribution1 = ViewModel.ValidationList.CheckAmtField(txtLocalDistribution1.Text)
        _VM.LocalDistribution2 = ViewModel.ValidationList.CheckAmtField(txtLocalDistribution2.Text)
        _VM.Local1 = txtLocal1.Text
        _VM.Local2 = txtLocal2.Text
        _VM.State1 = txtState1.Text
        _VM.State2 = txtState2.Text
        _VM.AccountNumber = txtAccountNumber.Text.ToUpper
        _VM.IsNotDetermined = chkIsNotDetermined.Checked
        _VM.IsTotalDistribution = chkIsTotalDistribution.Checked
        _VM.IsIRASEPSIMPLE = chkIsIRASEPSIMPLE.Checked
        _VM.IsFATCA = chkIsFATCA.Checked
        _VM.IsVoid = chkIsVoid.Checked
        ' The raw text is copied, placeholder included; Save clears the placeholder afterward.
        _VM.PaymentDate = dtpPaymentDate.Text

    End Sub

End Class
