' Code-behind for a user control that edits one IRS Form 1098 record held in an IrsForm1098VM.
' SetNewViewModel loads a blank record and SetViewModel loads an existing one; each fetches payer
' data, then recipient or tax data, and then calls ResetTaxData and FillData. Save copies the
' controls into the VM through CopyViewToVm, runs _1098Validator and calls UpdateTaxData only when
' validation returns no messages. The bChange flag is shared state: loading, a successful save and
' Delete all clear it, and Changes reports it. Delete disables the control until one of the load
' methods enables it again.
Option Explicit On

Imports LanraNix.TaxSoftware.ViewModel


Partial Public Class IrsForm1098UC
    Inherits UserControl

    Public WithEvents txtOther2 As TextBox
    Public WithEvents txtOther1 As TextBox
    Public WithEvents Label32 As Label
    Public WithEvents Label35 As Label
    Public WithEvents txtMortgagedNum As TextBox
    Public WithEvents Label38 As Label
    Public WithEvents txtFilerName As TextBox
    Public WithEvents txtFilerAddressLine1 As TextBox
    Public WithEvents txtFilerAddressLine2 As TextBox
    Public WithEvents txtFilerAddressCityStateZip As TextBox
    Public WithEvents txtFilerPhone As TextBox
    Public WithEvents txtRecipientNameSuffix As TextBox
    Public WithEvents txtRecipientNameLast As TextBox
    Public WithEvents txtRecipientNameFirst As TextBox
    Public WithEvents txtRecipientNameMiddleInitial As TextBox
    Public WithEvents txtRecipientAddressLine1 As TextBox
    Public WithEvents txtRecipientAddressLine2 As TextBox
    Public WithEvents Label56 As Label
    Public WithEvents txtRecipientAddressCityStateZip As TextBox
    Public WithEvents Label45 As Label
    Public WithEvents lblTaxCount As Label
    Public WithEvents Label41 As Label
    Public WithEvents lblClientId As TextBox
    Public WithEvents txtCompanyName As TextBox
    Public WithEvents lblEfileMsg As Label
    Public WithEvents dtpOrigination As TextBox
    Public WithEvents txtPropetyDescription4 As TextBox
    Public WithEvents txtPropetyDescription3 As TextBox
    Public WithEvents txtPropetyDescription2 As TextBox
    Public WithEvents txtPropetyDescription1 As TextBox

    Public Property CurrentMdiHostVM() As MdiHostVM
        Get
            Return _CurrMdiHostVM
        End Get
        Set(ByVal value As MdiHostVM)
            _CurrMdiHostVM = value
        End Set
    End Property

    ''' <summary>
    ''' Reported by Changes; the constructor, both load methods, Delete and a successful Save set it
    ''' to False.
    ''' </summary>
    Public bChange As Boolean = False
    ''' <summary>
    ''' Built by a field initializer, which runs before the constructor body, so it takes whatever
    ''' _CurrentRecipientVM holds at construction time.
    ''' </summary>
    Public _VM As New IrsForm1098VM(_CurrentRecipientVM)

    Public Sub New()


        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        bChange = False

    End Sub

    Public Sub Delete()

        ' The VM record is deleted first; then the controls are reset and disabled so stale values
        ' cannot be edited or saved.
        _VM.Delete()
        ResetTaxData()
        ResetPayerAndRecipientData()
        Me.Enabled = False
        bChange = False

    End Sub

    Public Function Changes() As Boolean

        If bChange Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' True for a zero or negative amount, False for empty text or a positive amount (as the 1099-MISC
    ''' copy). Commas are stripped only for the zero check.
    ''' </summary>
    Public Function CheckAmtZero(Num As String) As Boolean
        If String.IsNullOrEmpty(Num) Then
            Return False
        ElseIf (ValidationList.FormatNumber(Num.Trim().Replace(",", System.String.Empty), True).ToString() = "0") _
        Or (ValidationList.FormatNumber(Num.Trim().Replace(",", System.String.Empty), True).ToString() = "0.00") Then
            Return True
        Else
            ' Val reads digits up to the first character it cannot parse, so "-5" gives -5 (True)
            ' and "1,000" gives 1 (False).
            Return Val(Num) <= 0
        End If

    End Function


    Public Function Save() As Dictionary(Of String, String)

        ' The VM is refreshed before any check, so validation always sees the current text of the
        ' controls.
        CopyViewToVm()

        ' The recipient check needs either a last name or a company name. Callers must handle a
        ' Nothing result, which is not the same as an empty dictionary.
        If String.IsNullOrEmpty(txtRecipientNameLast.Text) AndAlso _
            String.IsNullOrEmpty(txtCompanyName.Text) Then

            MsgBox("Please select a recipient first.", MsgBoxStyle.Information, "1098")
            Return Nothing
        End If

        Dim validator As _1098Validator = New _1098Validator()
        ' SetNewViewModel shows "MM/DD/YYYY" as a placeholder, and CopyViewToVm has already copied
        ' it. It is cleared here so the validator sees an empty origination date instead.
        If dtpOrigination.Text = "MM/DD/YYYY" Then
            _VM.Origination = ""
            dtpOrigination.Text = ""
        End If

        Dim _SaveMessages As Dictionary(Of String, String) = validator.Valid(_VM)

        ' When there are validation messages, nothing is saved and bChange keeps its value.
        If _SaveMessages.Count > 0 Then
            Return _SaveMessages
        End If
        If _SaveMessages.Count = 0 Then
            ' After a successful validation, the result of UpdateTaxData replaces the empty
            ' message dictionary that is returned.
            _SaveMessages = _VM.UpdateTaxData()
            bChange = False
        End If
        Return _SaveMessages
    End Function
    Public Sub SetNewViewModel(ByRef currentRecipient As Integer, ByRef filer As Integer)


        _VM.RetrievePayerData(filer)
        _VM.RetrieveRecipientData(currentRecipient, filer)
        ResetTaxData()
        ' CopyViewToVm later writes payerId into currFilerId, so the filer loaded here is the one
        ' that gets saved.
        payerId = filer
        FillData()
        dtpOrigination.Text = "MM/DD/YYYY"
        dtpOrigination.ForeColor = Color.Gray
        bChange = False
        Me.Enabled = True

    End Sub

    Public Sub SetViewModel(ByRef currentRecipient As Integer, _
                            ByRef filer As Integer, _
                            ByRef trans As String)

        _VM.RetrievePayerData(filer)
        ' An existing record is identified by recipient, filer and trans. FillTaxData runs after
        ' FillData, which is not called for a new record.
        _VM.RetrieveTaxData(currentRecipient, filer, trans)
        ResetTaxData()
        FillData()
        FillTaxData()
        payerId = filer
        bChange = False
        Me.Enabled = True

    End Sub

    Private Sub CopyViewToVm()

        _VM.currFilerId = payerId
        _VM.IsCorrected = chkIsCorrected.Checked
        _VM.HasSameAddress = chkHasSameAddress.Checked
        _VM.Mortage = ValidationList.CheckAmtField(txtMortage.Text)
        _VM.OutStandingMor = ValidationList.CheckAmtField(txtOutStandingMor.Text)
        ' IsVoid takes the CheckState value, not the Boolean Checked value used for the other
        ' check boxes.
        _VM.IsVoid = chkIsVoid.CheckState
        _VM.Origination = dtpOrigination.Text
        _VM.RefundOverpaid = ValidationList.CheckAmtField(txtRefundOverpaid.Text)
        _VM.AccountNumber = txtAccontNum.Text.ToUpper()
        _VM.MortgageIns = ValidationList.CheckAmtField(txtMortgageIns.Text)
        _VM.PointPaid = ValidationList.CheckAmtField(txtPointPaid.Text)
        _VM.PropetyDescription1 = txtPropetyDescription1.Text
        _VM.PropetyDescription2 = txtPropetyDescription2.Text
        _VM.PropetyDescription3 = txtPropetyDescription3.Text
        _VM.PropetyDescription4 = txtPropetyDescription4.Text
        _VM.MortgagedNum = txtMortgagedNum.Text
        _VM.Other1 = txtOther1.Text
        _VM.Other2 = txtOther2.Text

    End Sub

End Class
