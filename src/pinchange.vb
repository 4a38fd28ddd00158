''' <summary>
''' A picture click sets act to "pinchange", opens penter and closes this form.
''' </summary>
Public Class pinchange

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        act = "pinchange"
        penter.Show()
        Me.Close()
    End Sub
End Class
