''' <summary>
''' Double-clicking completes the action named by act against shared state set by earlier forms,
''' opens a result form and closes itself.
''' </summary>
Public Class processed

    ''' <summary>
    ''' Every action first compares pcode with enteredPin, and a mismatch shows sorry.
    ''' </summary>
    Private Sub processed_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        ' Any other act value does nothing and leaves this form open.
        If act = "withdraw" Then
            If pcode = enteredPin Then
                ' Withdrawals up to the full balance pass: cash 500 with wcash 500 leaves 0; wcash
                ' 501 opens greater.
                If wcash <= cash Then
                    cash = cash - wcash
                    completed.Show()
                    Me.Close()
                Else
                    greater.Show()
                    Me.Close()
                End If
            Else
                sorry.Show()
                Me.Close()
            End If
        ElseIf act = "pinchange" Then
            If pcode = enteredPin Then
                ' Both new-PIN entries must match before pcode changes.
                If pcode1 = pcode2 Then
                    pcode = pcode1
                    pcode1 = ""
                    pcode2 = ""

                    completed.Show()
                    Me.Close()

                Else
                    ' Both entries are cleared so a retry starts empty.
                    pcode1 = ""
                    pcode2 = ""
                    mismatch.Show()
                    Me.Close()
                End If
            Else
                sorry.Show()
                Me.Close()
            End If

        ElseIf act = "inquiry" Then
            If pcode = enteredPin Then
                inquiry.Show()
                Me.Close()
            Else
                sorry.Show()
                Me.Close()
            End If

        End If
    End Sub

End Class
