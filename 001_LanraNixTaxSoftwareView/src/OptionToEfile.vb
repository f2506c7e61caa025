' Offers the user e-filing and acts on the answer. OK stops with a message when there is no
' Internet connection. Otherwise it hides the form, closes every MDI child, reads the preparer
' record from the SQLite database named by the TaxSoftwareConnection string, and prepares the
' export payer table. It then opens a modal sign-in or account-creation dialog and closes. No
' stores the "Denied" choice through the view model before disposing, and Later disposes without
' storing anything.
Option Strict On
Option Explicit On


Imports System.Configuration
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities
Imports LanraNix.Utilities.View.WinForms
Public Class OptionToEfile

    ''' <summary>
    ''' Both view models are created new for each instance; because the fields are public, a caller
    ''' can replace them before the form is shown.
    ''' </summary>
    Public CurrMdiHostVm As New MdiHostVM
    Public _vm As New OptionToEfileVm

    Private Sub btnLater_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLater.Click

        Dispose()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        If CurrMdiHostVm.HaveInternetConnection() = False Then
            MsgBox("Unable to connect to the Internet.  " & vbNewLine & _
                   "Please check your Internet connection and try again.", MsgBoxStyle.Information, "E-file")
            Exit Sub
        End If
        Me.Hide()
        ' MdiChildren returns an array, so closing the forms inside the loop does not disturb the
        ' iteration.
        For Each frm As Form In MdiHost.MdiChildren
            frm.Close()
        Next

        Dim strConn As String
        ' The application config must define this connection string; a missing entry makes
        ' ToString throw here.
        strConn = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString
        Dim ds = DBUtils.ExecuteSQLiteDataset(strConn, QueryBuilder.GetPreparer)
        ' Called before either dialog opens, whichever path the preparer row selects.
        CurrMdiHostVm.CreateExportPayerTable()
        ' Only the first row of the preparer query is read. "True" leads to sign-in and anything
        ' else to account creation. An empty result also leads to account creation.
        If ds.Tables(0).Rows.Count > 0 AndAlso ds.Tables(0).Rows(0)("IsUsed").ToString = "True" Then
            If Not String.IsNullOrEmpty(ds.Tables(0).Rows(0)("IsUsed").ToString) Then

                Dim msgResult As New LoginIn(CurrMdiHostVm, MdiHost, "ExportPayerList") With {.StartPosition = FormStartPosition.CenterScreen}
                msgResult.lblLogin.Text = "In order to export your payers and recipients you must log in to your e-file account."
                msgResult.ShowDialog()
            Else
                Dim frm As New CreateAcount(CurrMdiHostVm) With {.getLoginin = "getexport", .StartPosition = FormStartPosition.CenterParent}

                frm.ShowDialog()
            End If
        Else
            Dim frm As New CreateAcount(CurrMdiHostVm) With {.getLoginin = "getexport", .StartPosition = FormStartPosition.CenterParent}

            frm.ShowDialog()
        End If
        ' Closed as well as hidden: under Mono only closing gives the main window back from
        ' ShowDialog.
        Close()
    End Sub

    Private Sub btnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNo.Click
        _vm.UpdateOptionToEfile("Denied")
        Dispose()
    End Sub

End Class
