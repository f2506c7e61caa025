Public Class EfileMsg

    Public CurrMdiHostVm As New ViewModel.MdiHostVM
    Private Sub btnEfile_Click(sender As Object, e As EventArgs) Handles btnEfile.Click
        ' Are we connected to the Internet?
        If Not CurrMdiHostVm.HaveInternetConnection Then
            MsgBox("Unable to connect to the Internet." + vbNewLine + "Please check your Internet connection and try again.",
                   MsgBoxStyle.Information,
                   "E-file")
            ' The dialog stays open here so the user can retry after reconnecting.
            Exit Sub
        End If
        Me.Hide()
        ' MdiChildren returns an array, so closing children inside the loop does not disturb the
        ' iteration.
        For Each child As Form In MdiHost.MdiChildren
            ' Before opening the efile form, close any other forms that are open
            ' We don't want to have the efile form open, and to also have the topic form open (and tomake a change to it) while not connected to the internet.
            Call child.Close()
        Next

        CurrMdiHostVm.GetData()

        ' Check EFIN
        Dim ConnectionString As String = System.Configuration.ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString()
        Dim dsUpEfin = Utilities.DBUtils.ExecuteSQLiteDataset(ConnectionString, Utilities.QueryBuilder.GetPreparer)
        ' Only the first row of the preparer query is read, and an empty result throws here.
        ' IsUsed "True" leads to sign-in; any other value leads to account creation.
        If dsUpEfin.Tables(0).Rows(0)("IsUsed").ToString() = "True" Then
            If Not String.IsNullOrEmpty(dsUpEfin.Tables(0).Rows(0)("IsUsed").ToString()) Then
                Dim dlg = New LoginIn(CurrMdiHostVm, MdiHost, String.Empty) With {
                    .StartPosition = FormStartPosition.CenterScreen}
                dlg.ShowDialog()
            Else
                Dim dlg = New CreateAcount(CurrMdiHostVm) With {
                    .getLoginin = "getLoginin",
                    .StartPosition = FormStartPosition.CenterParent}
                dlg.ShowDialog()
            End If

        Else
            Dim dlg = New CreateAcount(CurrMdiHostVm) With {
                .getLoginin = "getLoginin",
                .StartPosition = FormStartPosition.CenterParent}
            dlg.ShowDialog()
        End If

        ' This runs only after the modal sign-in or account dialog has returned.
        Me.Close()

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub EfileMsg_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
