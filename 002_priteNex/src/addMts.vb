''' <summary>
''' A modal confirm-or-cancel dialog in which each button sets the form's DialogResult, closing a
''' form shown with ShowDialog and returning OK or Cancel to its caller.
''' </summary>
Public Class addMts
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        DialogResult = DialogResult.OK
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        DialogResult = DialogResult.Cancel
    End Sub

    Private Sub addMts_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Escape clicks the cancel button whichever control has focus.
        CancelButton = Button2
    End Sub

    Private Sub addMts_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles Me.PreviewKeyDown
        If e.KeyCode = Keys.Escape Then
            ' Passing Nothing is harmless here because the handler reads neither argument.
            Button2_Click(Nothing, Nothing)
        End If
    End Sub
End Class
