' The saved options keeptop and hidenews, as the options window shows them and Form1 applies them.
<TestFixture>
Public Class OptionsTests

    ''' <summary>
    ''' Writes both settings and drops the options window's default instance, so the next reference
    ''' to MyProject.Forms.options builds a new form rather than reusing one whose boxes were set by
    ''' an earlier test.
    ''' </summary>
    Private Sub Save(keeptop As Boolean, hidenews As Boolean)
        MySettings.Default.keeptop = keeptop
        MySettings.Default.hidenews = hidenews
        MyProject.Forms.options = Nothing
    End Sub

    <TestCase(True)>
    <TestCase(False)>
    Public Sub CheckBoxesShowSettings(saved As Boolean)
        ' Both options get the same value, so a True case needs both boxes ticked and a False case
        ' needs both clear.
        Save(saved, saved)
        Assert.AreEqual(saved, MyProject.Forms.options.keeptop.Checked)
        Assert.AreEqual(saved, MyProject.Forms.options.hidenews.Checked)
    End Sub

    <TestCase(True)>
    <TestCase(False)>
    Public Sub LoadAppliesKeepOnTopAndHideNews(saved As Boolean)
        Save(saved, saved)
        ' Form1 is reopened after saving, so its load sees the new values.
        ShowFresh()
        Assert.AreEqual(saved, MyProject.Forms.Form1.TopMost)
        Assert.AreEqual(Not saved, MyProject.Forms.cfrnews.Visible)
    End Sub

    <Test>
    Public Sub TickingAppliesAtOnceAndKeepsTheChoice()
        Save(False, False)
        ShowFresh()
        MyProject.Forms.options.Show()
        MyProject.Forms.options.keeptop.Checked = True
        MyProject.Forms.options.hidenews.Checked = True
        ' Ticking takes effect while the options window stays open, and both choices are written
        ' to the saved settings at once.
        Assert.IsTrue(MyProject.Forms.Form1.TopMost)
        Assert.IsFalse(MyProject.Forms.cfrnews.Visible)
        Assert.IsTrue(MySettings.Default.keeptop And MySettings.Default.hidenews)
        ' Unticking shows the news window again, so each change is applied, not just the first.
        MyProject.Forms.options.hidenews.Checked = False
        Assert.IsTrue(MyProject.Forms.cfrnews.Visible)
    End Sub
End Class
