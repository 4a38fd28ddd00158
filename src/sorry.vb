''' <summary>
''' Takes a new PIN entry after a failed check and, on Enter, stores it and returns to menus.
''' </summary>
Public Class sorry

    Private Sub sorry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        TextBox1.Focus()

    End Sub

    ''' <summary>
    ''' Clicking the form puts focus back in the text box.
    ''' </summary>
    Private Sub sorry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click
        TextBox1.Focus()
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown

        If e.KeyCode = Keys.Enter Then
            menus.Show()
            ' The retyped PIN replaces enteredPin, which processed compares with pcode.
            enteredPin = TextBox1.Text
            Me.Close()
        End If


    End Sub


End Class
