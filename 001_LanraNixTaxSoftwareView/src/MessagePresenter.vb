Imports System.Text

Public Class MessagePresenter

    Private _Messages As Dictionary(Of String, String)

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ' ControlBox is off before Text gives the window its caption, and Mono then takes the caption
        ' out of the client area; setting the client size again keeps the designed one.
        ClientSize = ClientSize

    End Sub
    Public Sub New(Messages As Dictionary(Of String, String))

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ' As in New() above.
        ClientSize = ClientSize

        _Messages = Messages

        PopulateUi()


    End Sub

    Private Sub PopulateUi()

        ' Only the values are shown; the keys are ignored.
        lstMessages.DataSource = _Messages.Values.ToList

    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub

    Private Sub btnCopyToClipboard_Click(sender As Object, e As EventArgs) Handles btnCopyToClipboard.Click

        Try
            Dim sb = New StringBuilder
            For Each pair In _Messages
                sb.AppendLine(pair.Value)
            Next

            ' With no messages the text is empty, SetText throws, and the empty Catch leaves the
            ' clipboard unchanged.
            Clipboard.SetText(sb.ToString)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub MessagePresenter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Binding the DataSource selects the first item; this clears it.
        lstMessages.SelectedIndex = -1
    End Sub

    Private Sub lstMessages_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstMessages.SelectedIndexChanged
    End Sub
End Class
