' Shows a notice window as an MDI child, choosing its size and text by which notice panel is
' visible when it loads. Two check boxes mirror choices read from PopupMessage on load:
' CheckTestPrint drives chkDoNotShow and CheckCorrection drives chkCorrNotice, and a true value
' leaves the box clear. Every close path runs FormClosing, which writes chkDoNotShow back through
' UpdateTestPrintMsg. The correction button also writes chkCorrNotice through UpdateCorrectMsg
' before closing. A checked box is shown in bold red by its change handler.
Option Strict Off
Option Explicit On
Imports LanraNix.TaxSoftware.ViewModel
Partial Friend Class RollOverMsg
	Inherits System.Windows.Forms.Form
    Private _vm As PopupMessage
    Private _currMdiHostVm As MdiHostVM
    ''' <summary>
    ''' Builds the designer controls and a fresh PopupMessage; neither argument is stored by this
    ''' constructor.
    ''' </summary>
    Public Sub New(ByVal currentMdiHostVm As MdiHostVM, Optional ByVal currentFiler As FilerVm = Nothing)
        InitializeComponent()
        _vm = New PopupMessage
    End Sub
    Private Sub chkCorrNotice_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkCorrNotice.CheckStateChanged
        ' CheckState 1 is Checked; any other state, including Indeterminate, restores regular
        ' black text.
        If chkCorrNotice.CheckState = 1 Then
            chkCorrNotice.Font = New Font(chkCorrNotice.Font, FontStyle.Bold)
            chkCorrNotice.ForeColor = Color.Red
        Else
            chkCorrNotice.Font = New Font(chkCorrNotice.Font, FontStyle.Regular)
            chkCorrNotice.ForeColor = Color.Black
        End If
    End Sub

    Private Sub chkDoNotShow_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDoNotShow.CheckStateChanged
        If chkDoNotShow.CheckState = 1 Then
            chkDoNotShow.Font = New Font(chkDoNotShow.Font, FontStyle.Bold)
            chkDoNotShow.ForeColor = Color.Red
        Else
            chkDoNotShow.Font = New Font(chkDoNotShow.Font, FontStyle.Regular)
            chkDoNotShow.ForeColor = Color.Black
        End If
    End Sub
	
	''' <summary>
	''' Close raises FormClosing, so the test-print choice is saved on this path as well.
	''' </summary>
	Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
		
        picTestPrint.Left = 527
		
		If TaxPrint.cboTaxForm.Text = "1095-B" OrElse TaxPrint.cboTaxForm.Text = "1095-C" Then
			If TaxPrint.optPortrait.Checked = True Or TaxPrint.optLandscape.Checked = True Then
			End If
		End If
		
		Me.Close()
		
	End Sub
    Private Sub cmdCorrection_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCorrection.Click
        Dim valChk As String

        ' The saved value is the inverse of the box: unchecked stores "1" and checked stores "0",
        ' matching how Load reads CheckCorrection back.
        If chkCorrNotice.CheckState = 0 Then
            valChk = "1"
        Else
            valChk = "0"
        End If
        Dim objPopup As New PopupMessage
        objPopup.UpdateCorrectMsg(valChk)
        picCorrection.Left = 520
        ' Closing also runs FormClosing, so both choices are saved when this button is used.
        Me.Close()

    End Sub
	
	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        ' Hiding first does not skip saving, because Close still raises FormClosing.
        Me.Hide()
        Me.Close()
	End Sub

	Private Sub frmRollOverMsg_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' MdiHost is used as the host form's default instance, so the notice opens inside that
        ' window.
        Me.MdiParent = MdiHost
        Me.BringToFront()
        ' The saved choices are loaded whichever notice shows, since closing saves the test-print
        ' box back.
        Dim objPopup As New PopupMessage
        If objPopup.CheckTestPrint = True Then
            chkDoNotShow.CheckState = 0
        Else
            chkDoNotShow.CheckState = 1
            chkDoNotShow.Font = New Font(chkDoNotShow.Font, FontStyle.Bold)
            chkDoNotShow.ForeColor = Color.Red
        End If
        If objPopup.CheckCorrection = True Then
            chkCorrNotice.CheckState = 0
        Else
            chkCorrNotice.CheckState = 1
            chkCorrNotice.Font = New Font(chkDoNotShow.Font, FontStyle.Bold)
            chkCorrNotice.ForeColor = Color.Red
        End If
        ' The e-file notice needs the larger 540 by 300 size; the ACA one keeps the size its caller
        ' gave. The other notices use the smaller size.
        If picEfileMsg.Visible = True Then
            Me.Size = New Size(540, 300)
            Me.StartPosition = FormStartPosition.CenterParent
        ElseIf pnlEfileACAmsg.Visible = False Then
            Me.Size = New Size(460, 260)
            Me.Top = 0
            DisplayMessageCorrection()
        End If
    End Sub
    Private Sub DisplayMessageCorrection()
        Dim strText As String = "You have selected to file a correction form.  This form type CANNOT be e-filed through the software.  "
        strText = strText & "It must be paper filed or filed directly on the e-file site."

        With msgCorr_1
            .Text = strText
            ' InStr is 1-based, hence the minus one for the 0-based SelectionStart; "CANNOT"
            ' begins at character 62, so the selection covers characters 61 to 66 and only that
            ' word turns bold.
            .SelectionStart = InStr(.Text, "CANNOT", CompareMethod.Binary) - 1
            .SelectionLength = Len("CANNOT")
            .SelectionFont = New Font(.Font, FontStyle.Bold)
            ' Collapsing the selection afterwards keeps the bold formatting but leaves no text
            ' highlighted.
            .SelectionStart = 0
            .SelectionLength = 0
        End With

        Dim strCorrText As String = "NOTE:  If you are e-filing your forms and have not yet e-filed this form, you will need to uncheck "
        strCorrText = strCorrText & "the CORRECTED box prior to e-filing."

        With msgCorr_2
            .Text = strCorrText
            ' Searching the text for itself returns 1, so the selection starts at 0 and spans the
            ' whole note, making all of it bold and red.
            .SelectionStart = InStr(.Text, strCorrText, CompareMethod.Binary) - 1
            .SelectionLength = Len(strCorrText)
            .SelectionFont = New Font(.Font, FontStyle.Bold)
            .SelectionColor = Color.Red
            .SelectionStart = 0
            .SelectionLength = 0
        End With
        
    End Sub
    Private Sub lblWebLink_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblWeblink.Click
        ' Opens the help article with the system's default handler for web addresses.
        System.Diagnostics.Process.Start("https://help.example/entries/82598159-How-to-File-a-Correction-Form-on-the-E-file-Site-from-the-Software")
    End Sub
	
	Private Sub RollOverMsg_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim mdihostVm As New MdiHostVM
        If picEfileMsg.Visible = True Then
            picEfileMsg.Visible = False
        End If
        ' Hides the e-file picture and restores the default notice size before the choice is
        ' saved.
        Me.Size = New Size(460, 258)
        Dim valChk As String

        ' Same inversion as the correction box: a cleared box stores "1", a checked one stores
        ' "0".
        If chkDoNotShow.CheckState = 0 Then
            valChk = "1"
        Else
            valChk = "0"
        End If

        Dim objPopup As New PopupMessage
        objPopup.UpdateTestPrintMsg(valChk)
    End Sub
End Class
