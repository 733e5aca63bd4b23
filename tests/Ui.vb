' What the tests share: a fresh strip window as the program's start opens it, a user's click or
' mouse move on a control, time for the message loop, and a stand-in for the desktop's opener.
Module Ui

    Sub ShowFresh()
        MyProject.Forms.Form1 = Nothing
        MyProject.Forms.cfrnews = Nothing
        MyProject.Forms.Form1.Show()
        Application.DoEvents()
    End Sub

    ' Raises the control's OnClick or OnMouseMove, as a real click or move does.
    Sub Raise(control As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {e})
    End Sub

    Sub Pump(milliseconds As Integer)
        Dim until = Date.Now.AddMilliseconds(milliseconds)
        Do While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ' Mono runs a file found under the address's own name before it asks xdg-open, so a script at
    ' that path, in a fresh working folder, tells that the click handed this address to Process.Start.
    Function Opens(address As String, click As Action) As Boolean
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim script = Path.Combine(folder, address)
        Directory.CreateDirectory(Path.GetDirectoryName(script))
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "touch ""$0.ran""" & vbLf)
        Process.Start("chmod", "+x """ & script & """").WaitForExit()
        Environment.CurrentDirectory = folder
        click()
        Dim until = Date.Now.AddSeconds(5)
        Do Until File.Exists(script & ".ran") OrElse Date.Now > until
            Threading.Thread.Sleep(50)
        Loop
        Return File.Exists(script & ".ran")
    End Function
End Module
