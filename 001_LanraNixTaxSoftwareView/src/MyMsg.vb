''' <summary>
''' A message box with up to three buttons of the caller's captions: button1 answers Yes, button2
''' No and button3 Cancel. An empty caption leaves its button out; closing the box answers Cancel.
''' </summary>
Public Class MyMsg

    ''' <summary>
    ''' Chooses the icon: Question and CriticalFlag show the question and error icons, cAO the
    ''' information icon, and every other value the exclamation icon.
    ''' </summary>
    Public Enum FlagType
        cAO
        vbExclamation
        Question
        CriticalFlag
        mbs_exclamation
    End Enum

    ''' <summary>
    ''' Its ordinal is the index of the default button: mbs_button1 is 0 for button1,
    ''' vbDefaultButton2 is 1 and DefaultButton3 is 2.
    ''' </summary>
    Public Enum DefaultButton
        mbs_button1
        vbDefaultButton2
        DefaultButton3
    End Enum

    ''' <summary>
    ''' Builds the dialog at run time and returns Yes, No or Cancel. left and top are screen
    ''' coordinates, used when either is above zero. timeout is in milliseconds and closes the box
    ''' when above zero. owner is used only if it is a window.
    ''' </summary>
    Public Shared Function xMsgBox(prompt As String, title As String, flags As FlagType, defButton As DefaultButton,
                                   left As Integer, top As Integer, button1 As String, button2 As String, button3 As String,
                                   owner As Object, timeout As Integer) As MsgBoxResult
        Using box As New Form With {.Text = title, .FormBorderStyle = FormBorderStyle.FixedDialog, .MaximizeBox = False,
                                    .MinimizeBox = False, .ShowInTaskbar = False, .AutoSize = True,
                                    .AutoSizeMode = AutoSizeMode.GrowAndShrink, .Padding = New Padding(12)}
            Dim layout As New FlowLayoutPanel With {.FlowDirection = FlowDirection.TopDown, .AutoSize = True, .Dock = DockStyle.Fill}
            Dim icon As Drawing.Icon = If(flags = FlagType.Question, Drawing.SystemIcons.Question,
                                          If(flags = FlagType.CriticalFlag, Drawing.SystemIcons.Error,
                                          If(flags = FlagType.cAO, Drawing.SystemIcons.Information, Drawing.SystemIcons.Exclamation)))
            Dim row As New FlowLayoutPanel With {.AutoSize = True}
            row.Controls.Add(New PictureBox With {.Image = icon.ToBitmap(), .SizeMode = PictureBoxSizeMode.AutoSize})
            ' A maximum width of 420 with height 0 makes a long prompt wrap onto more lines
            ' instead of widening the box.
            row.Controls.Add(New Label With {.Text = prompt, .AutoSize = True, .MaximumSize = New Drawing.Size(420, 0)})
            layout.Controls.Add(row)
            Dim buttons As New FlowLayoutPanel With {.AutoSize = True, .Anchor = AnchorStyles.Right}
            Dim captions = {button1, button2, button3}
            Dim results = {MsgBoxResult.Yes, MsgBoxResult.No, MsgBoxResult.Cancel}
            For i = 0 To 2
                ' Skipped buttons keep their index, so a DefaultButton that names a skipped button
                ' sets no AcceptButton.
                If String.IsNullOrEmpty(captions(i)) Then Continue For
                ' DialogResult OK closes the modal box once the click handler below has stored
                ' this button's answer in box.Tag; the dialog result itself is never read.
                Dim button As New Button With {.Text = captions(i), .DialogResult = DialogResult.OK, .Tag = results(i)}
                AddHandler button.Click, Sub(sender, e) box.Tag = CType(sender, Button).Tag
                buttons.Controls.Add(button)
                If i = CInt(defButton) Then box.AcceptButton = button
            Next
            layout.Controls.Add(buttons)
            box.Controls.Add(layout)
            If left > 0 OrElse top > 0 Then
                box.StartPosition = FormStartPosition.Manual
                box.Location = New Drawing.Point(left, top)
            Else
                box.StartPosition = FormStartPosition.CenterScreen
            End If
            If timeout > 0 Then
                Dim timer As New Timer With {.Interval = timeout}
                AddHandler timer.Tick, Sub()
                                           timer.Stop()
                                           box.Close()
                                       End Sub
                timer.Start()
            End If
            ' Preset to Cancel, so closing by the title bar or by the timer returns Cancel.
            box.Tag = MsgBoxResult.Cancel
            box.ShowDialog(TryCast(owner, IWin32Window))
            Return CType(box.Tag, MsgBoxResult)
        End Using
    End Function

    ''' <summary>
    ''' Frees memory no longer used.
    ''' </summary>
    Public Shared Sub FlushMemory()
        ' Forces a full collection and then blocks until the finalizers it queued have run.
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

End Class
