' Each checkbox, bound to a saved setting, applies its change at once to another form: op2 sets
' Form1.TopMost and op1 hides or shows cfrnews.
Public Class options

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub op2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles op2.CheckedChanged
        If op2.Checked = True Then
            Form1.TopMost = True
        End If
        If op2.Checked = False Then
            Form1.TopMost = False
        End If
    End Sub

    ''' <summary>
    ''' This also runs during construction when the saved setting is on, because setting Checked
    ''' raises this event.
    ''' </summary>
    Private Sub op1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles op1.CheckedChanged
        If op1.Checked = True Then
            cfrnews.Hide()
        End If
        If op1.Checked = False Then
            cfrnews.Show()
        End If
    End Sub
End Class
