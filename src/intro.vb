''' <summary>
''' Enter in txt_pin stores its text in enteredPin without checking it, then opens menus and closes.
''' </summary>
Public Class intro

    Private Sub txt_pin_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_pin.KeyDown
        If e.KeyCode = Keys.Enter Then
            enteredPin = txt_pin.Text
            menus.Show()
            Me.Close()
        End If
    End Sub
End Class
