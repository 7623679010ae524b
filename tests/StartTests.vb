Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    ' Opens the main window the way Sub Main does, through My.Application.
    Private Class App
        Inherits RuneCalc.My.MyApplication

        Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub MainWindowOpensWithTitleAndIcon()
        Dim form = New App().CreateMainForm()
        form.Show()
        Application.DoEvents()
        Assert.True(form.Visible)
        Assert.Equal("RuneCalc", form.Text)
        Assert.Equal(New Drawing.Size(16, 16), form.Icon.Size)
        form.Close()
    End Sub
End Class
