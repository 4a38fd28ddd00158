''' <summary>
''' Loads the balance from cash into TextBox1 as text; a double-click opens completed and closes
''' this screen.
''' </summary>
Public Class inquiry

    Private Sub inquiry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = cash
    End Sub

    Private Sub inquiry_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        completed.Show()
        Me.Close()
    End Sub
End Class
