''' <summary>
''' Clicking PictureBox8 opens withdraw or processed, depending on whether the shared act is
''' "withdraw" or "inquiry", then closes; other act values leave it open.
''' </summary>
Public Class account

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        If act = "withdraw" Then
            withdraw.Show()
            Close()
        ElseIf act = "inquiry" Then
            processed.Show()
            Close()
        End If
    End Sub
End Class
