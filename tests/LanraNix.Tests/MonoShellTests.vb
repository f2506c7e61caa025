Imports System.Threading

''' <summary>
''' The main window under Mono: going from one window to the next through its menus.
''' </summary>
Public Class MonoShellTests

    ''' <summary>
    ''' Manage Payers &amp; Recipients is open and has a paint pending, as when the Tax Forms menu
    ''' closes over it; choosing 1098 through the main window's own handler disposes it and opens
    ''' the 1098 list, and the main window goes on running.
    ''' </summary>
    <Fact>
    Public Sub TaxFormChosenWhileManageIsOpenOpensItsListAndKeepsTheMainWindow()
        TestDatabase.CreateRegistered()
        TestDatabase.NewPayer(New MdiHostVM, "Acme Corp", "12-3456789")

        ' A fault in the message loop is thrown on into the test, which it then fails.
        Dim onFault As ThreadExceptionEventHandler = Sub(sender, e) Throw e.Exception
        AddHandler Application.ThreadException, onFault
        Dim host = Global.LanraNix.TaxSoftware.View.My.MyProject.Forms.MdiHost
        Dim closing = False
        AddHandler host.FormClosing, Sub() closing = True
        Try
            host.Show()
            host.mnuManageFilersAndRecipients.PerformClick()
            Dim manage = host.MdiChildren.OfType(Of ManagePayersAndRecipients)().Single()
            Application.DoEvents()
            manage.Invalidate()

            host.mnu1098.PerformClick()
            For i = 1 To 10
                Application.DoEvents()
                Thread.Sleep(20)
            Next

            Assert.True(manage.IsDisposed)
            Assert.Equal(IrsFormType.Form1098, host.MdiChildren.OfType(Of DataList)().Single().SelectedIrsForm)
            Assert.False(closing)
        Finally
            RemoveHandler Application.ThreadException, onFault
            TestWindows.CloseMainWindow(host)
        End Try
    End Sub

End Class
