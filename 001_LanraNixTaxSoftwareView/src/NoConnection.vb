Option Strict Off
Option Explicit On

Friend Class NoConnection
	Inherits System.Windows.Forms.Form

	Public Sub New()
		InitializeComponent()
		' ControlBox is off before Text gives the window its caption, and Mono then takes the caption
		' out of the client area; setting the client size again keeps the designed one.
		ClientSize = ClientSize
	End Sub

	Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
		Me.Close()
	End Sub
	
	''' <summary>
	''' Load replaces the designer's lbRegister text, so change the message wording here; designer
	''' edits are overwritten.
	''' </summary>
	Private Sub frmNoConnection_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim strMessage As String

        strMessage = "The Registration process is not complete since your PC is not connected to the Internet. "
        strMessage = strMessage & "Click ""Continue"" to use your software NORMALLY."
        lbRegister.Text = strMessage

	End Sub
End Class
