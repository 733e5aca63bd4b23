' The info and links windows that Form1's labels open.
<TestFixture>
Public Class WindowsTests

    <SetUp>
    Public Sub Start()
        ' Each test clicks labels on a new Form1.
        ShowFresh()
    End Sub

    <Test>
    Public Sub InfoLabelsShowDialogAndOkCloses()
        ' Label2 and Label7 both open Dialog1, so the second pass checks that a label shows it
        ' again after OK has closed it.
        For Each label In {MyProject.Forms.Form1.Label2, MyProject.Forms.Form1.Label7}
            Raise(label, "OnClick", EventArgs.Empty)
            Dim info = MyProject.Forms.Dialog1
            Assert.IsTrue(info.Visible)
            info.OK_Button.PerformClick()
            Assert.IsFalse(info.Visible)
        Next
    End Sub

    <Test>
    Public Sub LinksShowsButtonsThatOpenTheirPages()
        Raise(MyProject.Forms.Form1.Label3, "OnClick", EventArgs.Empty)
        Dim links = MyProject.Forms.linksvb
        Assert.IsTrue(links.Visible)
        ' Each button must pass its own page's address to Process.Start.
        Assert.IsTrue(Opens("http://www.beaconwave.example", AddressOf links.Button1.PerformClick))
        Assert.IsTrue(Opens("http://www.beaconwave.example/forums", AddressOf links.Button2.PerformClick))
        Assert.IsTrue(Opens("http://beaconwave.example/radio_files/playlist2.php", AddressOf links.Button3.PerformClick))
    End Sub
End Class
