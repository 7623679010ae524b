' Opens the main window the way Sub Main does, through My.Application.
Friend Class MainWindow
    Inherits RuneCalc.My.MyApplication

    Shared Function Open() As RuneCalc.Form1
        Dim app = New MainWindow()
        app.OnCreateMainForm()
        app.MainForm.Show()
        Application.DoEvents()
        Return app.MainForm
    End Function
End Class
