Public Class CMenu
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closing a dialog only hides it, so Menu can show this default instance again.
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Under Mono the quit message of Application.Exit would only end this dialog's own loop.
        End
    End Sub
End Class
