' Drives the compact player window. A check box switches the borderless form between a 20-pixel
' strip and its full 96-pixel height, and dragging the background picture moves the form. On load
' it starts a one-second clock and applies the options window's check boxes. Labels exit the
' application, show the info, links and options windows, or open the request page.
Imports System.Drawing.Drawing2D

Public Class Form1


    ''' <summary>
    ''' Min caps the new height, so from any non-negative height checking gives 96 and unchecking
    ''' gives 20; for example, a 20-pixel strip becomes Min(116, 96) = 96.
    ''' </summary>
    Private Sub toggleplayer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toggleplayer.CheckedChanged


        If toggleplayer.Checked Then
            Me.Height = Math.Min(Me.Height + 96, 96)


            Application.DoEvents()

        End If

        If toggleplayer.Checked = False Then
            Me.Height = Math.Min(Me.Height + 20, 20)

        End If

        ' DoEvents lets the resized form repaint before the handler returns.
        Application.DoEvents()

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        Application.Exit()

    End Sub

    ''' <summary>
    ''' Grab point in PictureBox1 coordinates, refreshed on each move while the left button is up.
    ''' </summary>
    Private mPrevPos As Point
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        Dim curDelta As New Drawing.Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Location += curDelta
            ' Moving the form shifts the control under a still cursor by curDelta, so subtracting
            ' it keeps the grab point: pressed at (10,10) and moved to (15,10), the form moves 5
            ' right and mPrevPos stays (10,10).
            mPrevPos = e.Location - curDelta
        Else
            mPrevPos = e.Location
        End If


    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Starts collapsed: the same Min rule turns the designer's 96 into 20.
        Me.Height = Math.Min(Me.Height + 20, 20)
        Timer1.Enabled = True
        Timer1.Interval = 1000
        cfrnews.Show()
        ' keeptop sets always-on-top, and hidenews hides the news window shown just above.
        If options.keeptop.Checked = True Then
            Me.TopMost = True
        End If
        If options.keeptop.Checked = False Then
            Me.TopMost = False
        End If
        If options.hidenews.Checked = True Then
            cfrnews.Hide()
        End If
        If options.hidenews.Checked = False Then
            cfrnews.Show()
        End If
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Dialog1.Show()

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        linksvb.Show()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Runs each second; Now is converted to text in the current culture's format.
        clock.Text = Now()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Process.Start("http://beaconwave.example/radio_files/playlist2.php")
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        options.Show()

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Dialog1.Show()
    End Sub
End Class
