''' <summary>
''' PictureBox5 sets the shared act to "withdraw" and copies TextBox1's text into wcash before
''' opening processed, while PictureBox6 opens cancelled; both then close the form.
''' </summary>
Public Class greater

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        act = "withdraw"
        wcash = TextBox1.Text
        processed.Show()
        Close()
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        cancelled.Show()
        Close()
    End Sub
End Class
