''' <summary>
''' A double-click on this form shows intro, then closes this form.
''' </summary>
Public Class mismatch

    Private Sub mismatch_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        intro.Show()
        Me.Close()
    End Sub
End Class
