''' <summary>
''' Enter in TextBox1 stores the new PIN in pcode1, then opens reenter for its confirmation and
''' closes.
''' </summary>
Public Class penter

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            pcode1 = TextBox1.Text
            reenter.Show()
            Me.Close()
        End If
    End Sub
End Class
