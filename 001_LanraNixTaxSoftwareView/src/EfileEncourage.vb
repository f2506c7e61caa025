' Offers the user an e-file path. On confirm it checks Internet access, hides itself, closes every
' MDI child of MdiHost, then reads a preparer record from the SQLite database named by the
' TaxSoftwareConnection string. Depending on that record's IsUsed flag it opens LoginIn or
' CreateAcount as a modal dialog. Both buttons then call checkPopUp, which saves the "don't show
' again" choice through the view model when its checkbox is ticked, before the form closes and
' disposes itself.
Imports System.Configuration
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

Public Class EfileEncourage
    Public CurrMdiHostVm As MdiHostVM = New MdiHostVM
    Public _VM As EfileEncourageVm = New EfileEncourageVm

    Private Sub btnEfile_Click(sender As System.Object, e As System.EventArgs) Handles btnEfile.Click

        ' Checked before anything is hidden or closed, so a failed connection leaves this form and
        ' the MDI children untouched.
        If CurrMdiHostVm.HaveInternetConnection() = False Then
            MsgBox("Unable to connect to the Internet." & vbCrLf &
                   "Please check your Internet connection and try again.", MsgBoxStyle.Information, "E-file")
            Return
        End If

        Me.Hide()
        For Each child As Form In MdiHost.MdiChildren
            child.Close()
        Next

        Dim tn As String = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString()
        Dim dsEFin As DataSet = DBUtils.ExecuteSQLiteDataset(tn, QueryBuilder.GetPreparer)
        ' Expects at least one row in the first table. An IsUsed value of "True" leads to login,
        ' while any other value, including an empty one, leads to account creation.
        If dsEFin.Tables(0).Rows(0)("IsUsed").ToString() = "True" Then
            If String.IsNullOrEmpty(dsEFin.Tables(0).Rows(0)("IsUsed").ToString()) = False Then
                Dim frmLoginIn As New LoginIn(CurrMdiHostVm, MdiHost, String.Empty) With {
                    .StartPosition = FormStartPosition.CenterParent
                }
                frmLoginIn.ShowDialog()
            Else
                Dim frmCreateAcount As New CreateAcount(CurrMdiHostVm) With {
                    .getLoginin = "getLoginin",
                    .StartPosition = FormStartPosition.CenterParent
                }
                frmCreateAcount.ShowDialog()
            End If
        Else
            Dim frmCreateAcount As New CreateAcount(CurrMdiHostVm) With {
                .getLoginin = "getLoginin",
                .StartPosition = FormStartPosition.CenterParent
            }
            frmCreateAcount.ShowDialog()
        End If

        Call checkPopUp()
        ' Closed first: under Mono only closing gives the main window back from ShowDialog.
        Close()
        Dispose()
    End Sub
    ''' <summary>
    ''' Shared by both buttons, so the opt-out is saved whether the user e-files or cancels.
    ''' </summary>
    Private Sub checkPopUp()
        If cbIsNotShow.Checked Then
            _VM.UpdateEfilePopUp()
        End If
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Call checkPopUp()
        Close()
        Dispose()
    End Sub

    Private Sub EfileEncourage_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    End Sub

End Class
