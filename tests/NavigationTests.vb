' Needs MONO_BROWSER_ENGINE=webkit and the stand-in engine of stubs/mono-webkit, as the README's
' test command sets them.
Public Class NavigationTests

    ' Clicks the item and returns the address the browser finished loading.
    Private Shared Function Loads(form As RuneCalc.Form1, item As ToolStripMenuItem) As String
        Dim loaded As String = Nothing
        ' Each call adds a new handler that sets only its own local, so handlers from earlier
        ' calls cannot change this result.
        AddHandler form.webbrowser1.DocumentCompleted, Sub(s, e) loaded = e.Url.OriginalString
        item.PerformClick()
        ' One pass of pending messages lets the load finish and raise DocumentCompleted; if it has
        ' not fired yet, Nothing is returned and the assertion fails.
        Application.DoEvents()
        Return loaded
    End Function

    <Fact>
    Public Sub SkillCalculatorsLoadTheirPages()
        Using form = MainWindow.Open()
            ' The three skill items share one page and differ only in the calcName value.
            Assert.Equal("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Agility", Loads(form, form.AgilityToolStripMenuItem))
            Assert.Equal("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Defence", Loads(form, form.DefenceToolStripMenuItem))
            Assert.Equal("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Woodcutting", Loads(form, form.WoodcuttingToolStripMenuItem))
        End Using
    End Sub

    <Fact>
    Public Sub SpecialCalculatorsLoadTheirPages()
        Using form = MainWindow.Open()
            ' OriginalString keeps the address as navigated, so the double slash must match
            ' exactly.
            Assert.Equal("http://runehq.com//calculators/rs2/CombatExperienceCalculator.swf", Loads(form, form.CombatExperienceToolStripMenuItem))
            Assert.Equal("http://runehq.com/calculators/rs2/PrayerDrainCalculator.swf", Loads(form, form.PrayerDrainRateToolStripMenuItem))
        End Using
    End Sub

    <Fact>
    Public Sub UpdateLoadsTheUpdatePage()
        Using form = MainWindow.Open()
            Assert.Equal("http://www.updates.example/RC/Update.html", Loads(form, form.UpdateToolStripMenuItem))
        End Using
    End Sub
End Class
