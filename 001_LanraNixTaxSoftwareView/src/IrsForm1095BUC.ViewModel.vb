Imports LanraNix.TaxSoftware.ViewModel

Partial Public Class IrsForm1095BUC
    Inherits UserControl

    ' The Part IV rows of the control are named L17 to L34, while the form, the view model and the
    ' columns number them 23 to 40: control line n is form line n + 6 and _VM.Lines(n - 17).
    Private Const FirstControlLine As Integer = 17
    Private Const LastControlLine As Integer = 34

    Public Property CurrentMdiHostVM() As MdiHostVM
        Get
            Return _CurrMdiHostVM
        End Get
        Set(ByVal value As MdiHostVM)
            _CurrMdiHostVM = value
        End Set
    End Property

    Public bChange As Boolean = False
    Public _VM As New IrsForm1095BVM(_CurrentRecipientVM)

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        bChange = False
        LoadCbbData()
        For n = FirstControlLine To LastControlLine
            AddHandler LineBox(n, "Name").Click, AddressOf LineName_Click
            AddHandler MonthBox(n, "AllMonths").CheckedChanged, AddressOf AllMonths_CheckedChanged
        Next

    End Sub

    Public Sub Delete()

        _VM.Delete()
        ResetTaxData()
        ResetPayerAndRecipientData()
        ' The control stays disabled until SetViewModel or SetNewViewModel loads a recipient.
        Me.Enabled = False
        bChange = False

    End Sub

    Public Function Changes() As Boolean
        Return bChange
    End Function

    ''' <summary>
    ''' Nothing when no recipient is shown, the validation messages, or the result of UpdateTaxData
    ''' (empty) once the form is saved.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)

        CopyViewToVm()

        If String.IsNullOrEmpty(txtRecipientNameFirst.Text) AndAlso String.IsNullOrEmpty(txtRecipientNameLast.Text) Then
            MsgBox("Please select an employee first.", MsgBoxStyle.Information, "1095-B")
            Return Nothing
        End If

        Dim validator As New _1095BValidator()
        Dim _SaveMessages As Dictionary(Of String, String) = validator.Valid(_VM)
        ' On failure nothing is written and bChange stays set.
        If _SaveMessages.Count > 0 Then
            Return _SaveMessages
        End If
        _SaveMessages = _VM.UpdateTaxData()
        bChange = False
        Return _SaveMessages
    End Function

    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)

        _VM.RetrievePayerData(filer)
        _VM.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        payerId = filer
        FillData()
        ShowDatePlaceholder()
        bChange = False
        Me.Enabled = True

    End Sub

    Public Sub SetViewModel(ByRef currentRecipient As Integer,
                            ByRef filer As Integer,
                            ByRef trans As String)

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
    ''' Loads the payer, clears the recipient and the form, and enables the control again.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        _VM.RetrievePayerData(filer)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()
        payerId = filer
        ShowDatePlaceholder()
        bChange = False
        Me.Enabled = True
    End Sub

    Private Sub CopyViewToVm()

        ' payerId is set by SetViewModel, SetNewViewModel and SetNewViewModelByBtn.
        _VM.currFilerId = payerId
        _VM.IsVoid = chkIsVoid.Checked
        _VM.IsCorrected = chkIsCorrected.Checked
        _VM.RecipientDob = DateText(txtRecipientDob)
        ' The items start with their code letter.
        _VM.OriginCoverage = If(cbbCodeA.SelectedIndex < 0, String.Empty, cbbCodeA.Text.Substring(0, 1))
        _VM.IRSBox9 = txtReaserved.Text.Trim()
        _VM.EmployerName = txtEmployerName.Text.Trim()
        _VM.EmployerEin = txtEmployerEin.Text.Trim()
        _VM.EmployerStreet = txtEmployerStreet.Text.Trim()
        _VM.EmployerCity = txtEmployerCity.Text.Trim()
        _VM.EmployerState = txtEmployerState.Text.Trim()
        _VM.EmployerCountry = If(cboCountry.SelectedValue, String.Empty).ToString()
        _VM.EmployerPostal = txtEmployerPostal.Text.Trim()
        For n = FirstControlLine To LastControlLine
            Dim line = _VM.Lines(n - FirstControlLine)
            line.FirstName = LineLabel(n, "FirstName").Text
            line.MI = LineLabel(n, "MI").Text
            line.LastName = LineLabel(n, "LastName").Text
            line.Suffix = LineLabel(n, "Suffix").Text
            line.TIN = LineBox(n, "TIN").Text.Trim()
            line.Dob = DateText(LineBox(n, "Dob"))
            line.AllMonths = MonthBox(n, "AllMonths").Checked
            For m = 0 To 11
                line.Months(m) = MonthBox(n, IrsForm1095BVM.MonthNames(m)).Checked
            Next
        Next

    End Sub

End Class
