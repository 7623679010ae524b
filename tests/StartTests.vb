<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Checks that the window is visible and has its title and a 16 by 16 icon.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainWindowOpensWithTitleAndIcon()
        Using form = MainWindow.Open()
            Assert.True(form.Visible)
            Assert.Equal("RuneCalc", form.Text)
            Assert.Equal(New Drawing.Size(16, 16), form.Icon.Size)
        End Using
    End Sub
End Class
