''' <summary>
''' Collects the second new-PIN entry into pcode2 on Enter or double-click, hands off to processed,
''' and shows cancelled if the form closes any other way.
''' </summary>
Public Class reenter
    ''' <summary>
    ''' Marks a submission so FormClosed can tell it from a cancel; stays empty until then.
    ''' </summary>
    Dim submitted As String = ""
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown


        If e.KeyCode = Keys.Enter Then
            pcode2 = TextBox1.Text
            processed.Show()
            ' submitted must be set before Close, because FormClosed reads it.
            submitted = "1"
            Me.Close()
        End If
    End Sub

    Private Sub reenter_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If submitted = "1" Then
            'do nothing
        Else
            cancelled.Show()
        End If
    End Sub

    Private Sub reenter_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick

        pcode2 = TextBox1.Text
        processed.Show()
        submitted = "1"
        Me.Close()
    End Sub
End Class
