''' <summary>
''' Double-clicking the form shows intro and then closes it.
''' </summary>
Public Class cancelled

    Private Sub cancelled_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick
        intro.Show()
        Close()
    End Sub
End Class
