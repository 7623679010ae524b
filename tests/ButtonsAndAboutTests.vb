''' <summary>
''' Checks that the main window's two buttons start the calculator and Notepad, and that the About
''' menu item shows the program text in a message box. The launch test writes marker-touching shell
''' scripts under both slash and backslash forms of the system path inside a temporary folder, then
''' makes that folder the working folder while clicking. It then polls up to ten seconds for the
''' markers. The About test starts a timer before clicking, because the message box holds the click
''' until it closes; the timer reads the box's text and closes it.
''' </summary>
Public Class ButtonsAndAboutTests

    <Fact>
    Public Sub ButtonsStartCalculatorAndNotepad()
        ' Mono finds C:\Windows\system32\calc.exe as a file name in the working folder, then runs it
        ' by the same name with slashes; both names here are scripts that leave a mark.
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        ' For "calc.exe" this gives folder/calc.exe.started, the file the script touches and the
        ' wait loop looks for.
        Dim started = Function(program As String) Path.Combine(folder, program & ".started")
        Directory.CreateDirectory(Path.Combine(folder, "C:/Windows/system32"))
        For Each program In {"calc.exe", "notepad.exe"}
            Dim script = "#!/bin/sh" & vbLf & "touch '" & started(program) & "'" & vbLf
            File.WriteAllText(Path.Combine(folder, "C:/Windows/system32/" & program), script)
            ' On Unix a backslash is an ordinary file name character, so this is one file named
            ' with the whole backslash path, sitting directly in the folder.
            File.WriteAllText(Path.Combine(folder, "C:\Windows\system32\" & program), script)
        Next
        ' The scripts can only run once they are executable, and WaitForExit makes sure chmod has
        ' finished before any click.
        Process.Start("chmod", "-R +x """ & folder & """").WaitForExit()
        Dim before = Environment.CurrentDirectory
        Environment.CurrentDirectory = folder
        Try
            Using form = MainWindow.Open()
                form.Button1.PerformClick()
                form.Button2.PerformClick()
            End Using
        Finally
            ' Restoring in Finally keeps a failed click from leaving later tests in the temporary
            ' folder.
            Environment.CurrentDirectory = before
        End Try
        Dim deadline = Now.AddSeconds(10)
        ' AndAlso binds tighter than OrElse, so the loop ends when both markers exist or once the
        ' deadline passes.
        Do Until File.Exists(started("calc.exe")) AndAlso File.Exists(started("notepad.exe")) OrElse Now > deadline
            Threading.Thread.Sleep(100)
        Loop
        Assert.True(File.Exists(started("calc.exe")), "calculator not started")
        Assert.True(File.Exists(started("notepad.exe")), "Notepad not started")
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramText()
        Using form = MainWindow.Open()
            Dim shown As String = Nothing
            ' A Windows Forms timer ticks through the message loop, which the modal message box
            ' keeps running, so the handler fires while PerformClick is still blocked.
            Using closer = New Timer With {.Interval = 100}
                ' Mono's message box draws its text and keeps it only in a private field.
                AddHandler closer.Tick,
                    Sub()
                        For Each box As Form In Application.OpenForms
                            If box IsNot form Then
                                ' Stopping first keeps a later tick from handling the box a second
                                ' time.
                                closer.Stop()
                                shown = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                                box.Close()
                                Exit For
                            End If
                        Next
                    End Sub
                closer.Start()
                form.AboutToolStripMenuItem.PerformClick()
            End Using
            Assert.Equal("RuneCalc (Version 1.0) by Alex Sample TM - Information from RuneHQ website - I am in no way affiliated with RuneHQ/Jagex", shown)
        End Using
    End Sub
End Class
