''' <summary>
''' Each picture button opens the next screen and closes menus. The first two set act to "withdraw"
''' or "inquiry" before opening account. The third opens pinchange and leaves act as it is here.
''' </summary>
Public Class menus

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        act = "withdraw"
        account.Show()
        Me.Close()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        act = "inquiry"
        account.Show()
        Me.Close()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' pinchange sets act itself.
        pinchange.Show()
        Me.Close()
    End Sub
End Class
