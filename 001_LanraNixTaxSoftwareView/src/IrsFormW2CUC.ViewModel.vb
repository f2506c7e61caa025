Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.TaxSoftware.ViewModel.Validation.FormValidation
Imports LanraNix.Utilities

Partial Public Class IrsFormW2CUC
    Inherits UserControl

    Private _CurrMdiHostVM As MdiHostVM
    Private _CurrentRecipientVM As RecipientVM
    Private payerId As Integer

    ''' <summary>
    ''' The boxes 1 to 20 by the IrsFormDataW2c column they show: each text box is named "txt" and
    ''' each check box "chk" before its column (txtWagesReported, chkIsRetirementPlanCorrect).
    ''' </summary>
    Private ReadOnly _boxes As New Dictionary(Of String, TextBox)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly _flags As New Dictionary(Of String, CheckBox)(StringComparer.OrdinalIgnoreCase)

    Public Property CurrentMdiHostVM() As MdiHostVM
        Get
            Return _CurrMdiHostVM
        End Get
        Set(ByVal value As MdiHostVM)
            _CurrMdiHostVM = value
        End Set
    End Property

    Public bChange As Boolean = False
    Public _VM As New IrsFormW2CVM(_CurrentRecipientVM)

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        For Each column In QueryBuilder.W2cAmountColumns.Concat(QueryBuilder.W2cTextColumns)
            _boxes.Add(column, CType(Controls.Find("txt" & column, True)(0), TextBox))
        Next
        For Each column In QueryBuilder.W2cFlagColumns
            _flags.Add(column, CType(Controls.Find("chk" & column, True)(0), CheckBox))
        Next
        bChange = False

    End Sub

    Public Sub Delete()

        _VM.Delete()
        ResetTaxData()
        ResetPayerAndRecipientData()
        ' The control stays disabled until SetViewModel or SetNewViewModel loads an employee.
        Me.Enabled = False
        bChange = False

    End Sub

    Public Function Changes() As Boolean
        Return bChange
    End Function

    ''' <summary>
    ''' Nothing when no employee is shown, the validation messages, or the result of UpdateTaxData
    ''' (empty) once the form is saved.
    ''' </summary>
    Public Function Save() As Dictionary(Of String, String)

        CopyViewToVm()

        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso String.IsNullOrEmpty(txtRecipientAddressCityStateZip.Text) Then
            MsgBox("Please select an employee first.", MsgBoxStyle.Information, "W-2C")
            Return Nothing
        End If

        Dim _SaveMessages As Dictionary(Of String, String) = New W2CValidator().Valid(_VM)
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
    ''' Loads the payer, clears the employee and the form, and enables the control again.
    ''' </summary>
    Public Sub SetNewViewModelByBtn(ByRef filer As Integer)
        _VM.RetrievePayerData(filer)
        FillPayerData()
        ResetOnlyRecipientData()
        ResetTaxData()
        payerId = filer
        bChange = False
        Me.Enabled = True
    End Sub

    Public Sub ResetWithoutRecipient()
        Me.Enabled = False
        ResetPayerAndRecipientData()
        ResetTaxData()
        bChange = False
    End Sub

    Private Sub CopyViewToVm()

        ' payerId is set by SetViewModel, SetNewViewModel and SetNewViewModelByBtn.
        _VM.currFilerId = payerId
        _VM.YearCorrected = txtYearCorrected.Text.Trim()
        _VM.IsCorrectedNameOrSSN = chkIsCorrectedNameOrSSN.Checked
        _VM.ReportedSSN = txtReportedSSN.Text.Trim()
        _VM.ReportedName = txtReportedName.Text.Trim()
        _VM.IsVoid = chkIsVoid.Checked
        ' Amounts lose their thousands separators, e.g. "12,345.67" becomes "12345.67".
        For Each column In QueryBuilder.W2cAmountColumns
            _VM.Boxes(column) = _boxes(column).Text.Replace(",", String.Empty)
        Next
        For Each column In QueryBuilder.W2cTextColumns
            _VM.Boxes(column) = _boxes(column).Text.Trim()
        Next
        For Each column In QueryBuilder.W2cFlagColumns
            _VM.Flags(column) = _flags(column).Checked
        Next

    End Sub

End Class
