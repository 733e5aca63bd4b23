' What the strip window does, through Form1 as the program's start shows it.
<TestFixture>
Public Class StripTests

    <SetUp>
    Public Sub Start()
        ' Each test starts from a new Form1 and news window, so a height or location left by an
        ' earlier test cannot carry over.
        ShowFresh()
    End Sub

    <Test>
    Public Sub LoadCollapsesToStripAndStartsClock()
        Dim strip = MyProject.Forms.Form1
        Assert.AreEqual(20, strip.Height)
        ' Gives the message loop time to set the clock; its text must parse as a date within 3
        ' seconds of now.
        Pump(1500)
        Assert.That(Date.Parse(strip.clock.Text), Iz.EqualTo(Date.Now).Within(3).Seconds)
    End Sub

    <Test>
    Public Sub TogglePlayerGrowsAndShrinks()
        Dim strip = MyProject.Forms.Form1
        strip.toggleplayer.Checked = True
        ' Ticking toggleplayer grows the window from 20 to 96 pixels, and unticking returns it to
        ' 20.
        Assert.AreEqual(96, strip.Height)
        strip.toggleplayer.Checked = False
        Assert.AreEqual(20, strip.Height)
    End Sub

    <Test>
    Public Sub LeftDragOnPictureMovesFormAndKeepsGrabPoint()
        Dim strip = MyProject.Forms.Form1
        Dim start = strip.Location
        ' A move with no button held only records the grab point, (10,10), and leaves the form
        ' where it was.
        Raise(strip.PictureBox1, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 10, 10, 0))
        Assert.AreEqual(start, strip.Location)
        ' The form follows, so the still-held cursor stands at the same point of the picture again.
        Raise(strip.PictureBox1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 15, 12, 0))
        Raise(strip.PictureBox1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 15, 12, 0))
        ' Each held move at (15,12) shifts the form by its offset from the grab point, (5,2), so
        ' two moves add up to (10,4).
        Assert.AreEqual(start + New Size(10, 4), strip.Location)
    End Sub

    <Test>
    Public Sub RequestsOpensPlaylist()
        ' Clicking Label4 must pass the same playlist address to Process.Start as the links
        ' window's third button.
        Assert.IsTrue(Opens("http://beaconwave.example/radio_files/playlist2.php",
                            Sub() Raise(MyProject.Forms.Form1.Label4, "OnClick", EventArgs.Empty)))
    End Sub
End Class
