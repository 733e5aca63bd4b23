' Each checkbox, bound to a saved setting, applies its change at once to another form: keeptop sets
' Form1.TopMost and hidenews hides or shows cfrnews.
Public Class options

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub keeptop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles keeptop.CheckedChanged
        If keeptop.Checked = True Then
            Form1.TopMost = True
        End If
        If keeptop.Checked = False Then
            Form1.TopMost = False
        End If
    End Sub

    ''' <summary>
    ''' This also runs during construction when the saved setting is on, because setting Checked
    ''' raises this event.
    ''' </summary>
    Private Sub hidenews_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hidenews.CheckedChanged
        If hidenews.Checked = True Then
            cfrnews.Hide()
        End If
        If hidenews.Checked = False Then
            cfrnews.Show()
        End If
    End Sub
End Class
