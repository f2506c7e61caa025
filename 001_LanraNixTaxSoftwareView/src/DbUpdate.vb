' A progress window that starts DbUpdateVm.Update on a background thread when it loads, moves each
' progress value onto ProgressBar1 through the UI thread, and stays open until that update ends,
' then reports any error and closes itself.
Imports LanraNix.TaxSoftware.ViewModel.Forms.Popups

Public Class DbUpdate
    Private _update As DbUpdateVm
    Private _finished As Boolean = False

    Public Sub New()
        InitializeComponent()
        ' ControlBox is off before Text gives the window its caption, and Mono then takes the caption
        ' out of the client area; setting the client size again keeps the designed one.
        ClientSize = ClientSize
    End Sub

    Private Sub DbUpdate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        _update = New DbUpdateVm
        ' Subscribing before the update starts means no early progress value is lost.
        AddHandler _update.ValueChanged, AddressOf ProgressBar_ValueChanged
        Dim asyncStart As New Action(AddressOf _update.Update)

        asyncStart.BeginInvoke(AddressOf AsyncCallback, asyncStart)
    End Sub

    Private Function AsyncCallback(ar As IAsyncResult) As AsyncCallback
        Dim asyncStart As Action = DirectCast(ar.AsyncState, Action)
        Dim failure As Exception = Nothing
        Try
            ' EndInvoke rethrows any exception from Update; it is kept here and shown later on the
            ' UI thread.
            asyncStart.EndInvoke(ar)
        Catch ex As Exception
            failure = ex
        End Try

        Dim method As New MethodInvoker(
            Sub()
                If failure IsNot Nothing Then
                    MessageBox.Show(Me, failure.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
                ' This is set before Close, or DbUpdate_FormClosing would cancel the close.
                _finished = True
                Me.Close()
            End Sub)
        If Me.InvokeRequired Then
            Me.Invoke(method)
        Else
            method.Invoke()
        End If
    End Function

    Private Sub ProgressBar_ValueChanged(sender As Object, e As DbUpdateVm.ValueEventArgs)
        Dim method As New MethodInvoker(
            Sub()
                ProgressBar1.Value = e.Value
            End Sub)
        If Me.InvokeRequired Then
            ProgressBar1.Invoke(method)
        Else
            method.Invoke()
        End If
    End Sub

    Private Sub DbUpdate_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Every close, including the user's, is refused until the update has finished.
        If _finished Then
            e.Cancel = False
        Else
            e.Cancel = True
        End If
    End Sub
End Class
