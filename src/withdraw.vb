''' <summary>
''' Enter in TextBox1 converts its text to a Double in wcash, then opens processed and closes; text
''' that is not a number makes that conversion throw.
''' </summary>
Public Class withdraw

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            wcash = TextBox1.Text
            processed.Show()
            Me.Close()
        End If
    End Sub
End Class
