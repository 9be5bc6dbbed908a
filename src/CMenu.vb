Public Class CMenu
    Private Sub BackButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackButton.Click
        ' Closing a dialog only hides it, so Menu can show this default instance again.
        Me.Close()
    End Sub

    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        ' Under Mono the quit message of Application.Exit would only end this dialog's own loop.
        End
    End Sub
End Class
