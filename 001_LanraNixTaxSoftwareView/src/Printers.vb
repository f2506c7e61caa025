' Lets the user choose the printer for tax forms and makes it the system default printer. On load
' it lists the installed printers, restores the choice saved under the software title's "Tax Form
' Printer" setting and applies it at once. OK saves and applies the chosen name before closing.
' The late-bound WScript.Network COM object makes each default-printer change.
#Region "Option Statements"
Option Explicit On
#End Region

Imports System.Drawing.Printing
Imports System

Friend Class Printers

#Region "Member Variables"
	Private _CurrMdiHostVM As ViewModel.MdiHostVM
#End Region

#Region "Cancel Button Code"
	Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
		' Closed first: under Mono only closing gives the main window back from ShowDialog.
		Me.Close()
		Me.Dispose()
	End Sub
#End Region

#Region "OK Button Code"
	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		Try
			' A blank or whitespace-only entry skips saving and applying, so the form just closes
			' and the earlier setting stays.
			If Not cboPrinters.Text.Trim() = "" Then
				SaveSetting(ViewModel._BaseVM.SoftwareTitle, "Settings", "Tax Form Printer", cboPrinters.Text)
				'Change the default printer
				With CreateObject("WScript.Network")
					'Change the printer to our user defined printer
					.SetDefaultPrinter(cboPrinters.Text)
				End With
			End If
			Me.Close()
			Me.Dispose()
		Catch ex As Exception
			' Only errors whose message contains this text are reported and close the form; any
			' other error leaves the dialog open.
			If ex.Message.Contains("There is no printer") Then
				MsgBox("Please check if your selected printer is connected.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Printer")
				Me.Close()
				Me.Dispose()
			End If
		End Try
	End Sub
#End Region

#Region "Form Closed Event"
	Private Sub frmTaxPrinter_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
	End Sub
#End Region

#Region "Form Closing Event"
	Private Sub frmTaxPrinter_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
	End Sub
#End Region

#Region "Form Open Event"
	Private Sub frmTaxPrinter_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Try
			For Each sPrinter As String In PrinterSettings.InstalledPrinters
				cboPrinters.Items.Add(sPrinter)
			Next
			' The saved name is set as free text, so it shows even when that printer is no longer
			' installed; any failure in this block is ignored, leaving the entries added so far.
			cboPrinters.Text = GetSetting(ViewModel._BaseVM.SoftwareTitle, "Settings", "Tax Form Printer", "")
			With CreateObject("WScript.Network")
				'Change the default printer.
				.SetDefaultPrinter(cboPrinters.Text)
			End With
		Catch ex As Exception

		End Try
	End Sub
#End Region

End Class
