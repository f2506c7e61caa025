''' <summary>
''' Notice shown when a form is marked Corrected: the amount boxes were cleared for the corrected
''' values.
''' </summary>
Public Class CorrectMessage

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub
End Class
