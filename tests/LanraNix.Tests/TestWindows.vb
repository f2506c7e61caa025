Imports System.Reflection

''' <summary>
''' Drives the program's windows as a user does: events raised on controls, the form lists, the main
''' window and answers to message boxes.
''' </summary>
Friend NotInheritable Class TestWindows

    Private Sub New()

    End Sub

    ''' <summary>
    ''' Calls the control's protected On... method (OnClick, OnLeave, OnKeyPress, OnCellClick) with
    ''' args, as the user's click, key or leaving the control does.
    ''' </summary>
    Public Shared Sub Raise(target As Control, method As String, args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

    ''' <summary>
    ''' Clicks a button through its OnClick, as a click does; unlike PerformClick it does not need a
    ''' button the user could select (one of a hidden main window's MDI child is not).
    ''' </summary>
    Public Shared Sub Click(button As Button)
        Raise(button, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' A new control with its handle created, as the window that holds it creates it.
    ''' </summary>
    Public Shared Function NewControl(Of T As {Control, New})() As T
        Dim control As New T()
        control.CreateControl()
        Return control
    End Function

    ''' <summary>
    ''' The list window of the form type for the payers in the database, shown as the Tax Forms menu
    ''' shows it.
    ''' </summary>
    Public Shared Function ShowDataList(form As IrsFormType) As DataList
        Dim host As New MdiHostVM
        host.GetFilers()
        Dim list As New DataList(host, form)
        list.Show()
        Application.DoEvents()
        Return list
    End Function

    ''' <summary>
    ''' The main window (My.Forms.MdiHost), shown: it starts as the program does.
    ''' </summary>
    Public Shared Function ShowMainWindow() As MdiHost
        Dim host = Global.LanraNix.TaxSoftware.View.My.MyProject.Forms.MdiHost
        host.Show()
        Return host
    End Function

    ''' <summary>
    ''' Disposes the main window and clears My.Forms.MdiHost, so that the next test starts a new one.
    ''' </summary>
    Public Shared Sub CloseMainWindow(host As MdiHost)
        host.Dispose()
        Global.LanraNix.TaxSoftware.View.My.MyProject.Forms.MdiHost = Nothing
    End Sub

    ''' <summary>
    ''' Runs action while a timer answers each message box it opens, and each dialog of the given
    ''' types: the button of the answer's text is clicked, else (or with no answer) the window is
    ''' closed. Returns their captions.
    ''' </summary>
    Public Shared Function Answering(answer As String, action As Action, ParamArray dialogs As Type()) As List(Of String)
        Dim captions As New List(Of String)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm" OrElse dialogs.Contains(f.GetType())).ToList()
                        captions.Add(box.Text)
                        Dim button = If(answer Is Nothing, Nothing, box.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = answer))
                        If button Is Nothing Then box.Close() Else button.PerformClick()
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return captions
    End Function

End Class
