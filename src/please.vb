''' <summary>
''' Double-clicking the form opens intro and closes this one.
''' </summary>
Public Class please

    Private Sub please_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        intro.Show()
        Me.Close()
    End Sub
End Class
