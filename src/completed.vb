''' <summary>
''' Double-clicking the form shows please when the shared act is "withdraw", otherwise intro, then
''' closes it.
''' </summary>
Public Class completed

    Private Sub completed_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DoubleClick
        If act = "withdraw" Then
            please.Show()
            Close()
        Else
            intro.Show()
            Close()
        End If
    End Sub
End Class
