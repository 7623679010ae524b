''' <summary>
''' Turns the form into a menu-driven launcher that shows remote Flash calculators inside one
''' embedded web browser control and also starts two Windows accessory programs. The browser control
''' is the only state the handlers share, and each navigation replaces whatever page it was showing.
''' Every skill handler sends the same calculator program a query and differs only in the skill name
''' it passes. Each tool handler loads its own Flash file instead. No handler depends on another
''' having run first, so menu items can be added or removed independently as long as each keeps its
''' Handles clause matching a designer control.
''' </summary>
Public Class Form1

    Private Sub Calculator_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles webbrowser1.DocumentCompleted

    End Sub

    Private Sub AgilityToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AgilityToolStripMenuItem.Click
        ' Navigate only starts the request and returns at once; the page loads asynchronously, and
        ' the control raises DocumentCompleted when it finishes. The calcName value in the query
        ' selects which skill the shared calculator shows, so here Agility is passed and the same
        ' calculator file opens on that skill.
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Agility")
    End Sub

    Private Sub AttackToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AttackToolStripMenuItem.Click
        ' Only the calcName value differs from the other skill handlers, so adding a skill means a
        ' new menu item plus a handler that copies this line with that skill's name substituted.
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Attack")
    End Sub

    Private Sub ConstructionToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ConstructionToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Construction")
    End Sub

    Private Sub CookingToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CookingToolStripMenuItem.Click
        ' Choosing another skill while a page is still loading starts a new navigation that
        ' replaces the pending one, so rapid clicks leave the last chosen skill showing.
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Cooking")
    End Sub

    Private Sub CraftingToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CraftingToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Crafting")
    End Sub

    Private Sub DefenceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DefenceToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Defence")
    End Sub

    Private Sub FarmingToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FarmingToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Farming")
    End Sub

    Private Sub FiremakingToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FiremakingToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Firemaking")
    End Sub

    Private Sub FishingToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FishingToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Fishing")
    End Sub

    Private Sub FletchingToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FletchingToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Fletching")
    End Sub

    Private Sub HerbloreToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HerbloreToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Herblore")
    End Sub

    Private Sub HitpointsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HitpointsToolStripMenuItem.Click
        ' The skill name is sent exactly as written, with no encoding step, so names must stay
        ' plain single words such as Hitpoints; a space or ampersand would change how the query is
        ' read.
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Hitpoints")
    End Sub

    Private Sub HunterToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HunterToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Hunter")
    End Sub

    Private Sub MagicToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MagicToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Magic")
    End Sub

    Private Sub MiningToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MiningToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Mining")
    End Sub

    Private Sub PrayerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrayerToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Prayer")
    End Sub

    Private Sub RangedToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RangedToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Ranged")
    End Sub

    Private Sub RunecraftingToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RunecraftingToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Runecrafting")
    End Sub

    Private Sub SlayerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SlayerToolStripMenuItem.Click
        ' Slayer follows the same query pattern as the other skills, so the calculator file is
        ' reused and only the selected table changes.
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Slayer")
    End Sub

    Private Sub SmithingToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SmithingToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Smithing")
    End Sub

    Private Sub StrengthToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles StrengthToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Strength")
    End Sub

    Private Sub RuneHQSkillCalculatorsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RuneHQSkillCalculatorsToolStripMenuItem.Click

    End Sub

    Private Sub SummoningToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SummoningToolStripMenuItem.Click
        ' Summoning sits between other handlers rather than in alphabetical order; placement in
        ' the file has no effect, because the Handles clause alone binds each handler to its menu
        ' item.
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Summoning")
    End Sub

    Private Sub ThievingToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ThievingToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Thieving")
    End Sub

    Private Sub WoodcuttingToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles WoodcuttingToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/c.swf?calc=SkillsCalculator&calcName=Woodcutting")
    End Sub


    Private Sub CombatExperienceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CombatExperienceToolStripMenuItem.Click
        ' Tool calculators carry no query string, so the Flash file name alone decides which tool
        ' the browser shows.
        webbrowser1.Navigate("http://runehq.com//calculators/rs2/CombatExperienceCalculator.swf")
    End Sub

    Private Sub CombatLevelToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CombatLevelToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/CombatLevelCalculator.swf")
    End Sub

    Private Sub EnergyRestorationToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EnergyRestorationToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/EnergyRestorationCalculator.swf")
    End Sub

    Private Sub EquipmentBonusAndMaxHitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EquipmentBonusAndMaxHitToolStripMenuItem.Click
        ' One Flash file serves this combined equipment-bonus and max-hit menu item, so both
        ' results come from the same loaded page.
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/eC.swf")
    End Sub

    Private Sub HousePlannerToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HousePlannerToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/HousePlanner.swf")
    End Sub

    Private Sub MaxHitMeleeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MaxHitMeleeToolStripMenuItem.Click
        ' Melee and ranged max hit are separate files, so each menu item loads a distinct
        ' calculator rather than passing a mode parameter.
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/WarriorMaxHitCalculator.swf")
    End Sub

    Private Sub MaxHitRangedToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MaxHitRangedToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/RangedMaxHitCalculator.swf")
    End Sub

    Private Sub MiscellaniaManagementToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MiscellaniaManagementToolStripMenuItem.Click
        ' The address is passed as it stands, like every other tool entry, so changing where a
        ' calculator lives means editing only this literal.
        webbrowser1.Navigate("http://runehq.com/MiscellaniaManagementCalculator.swf")
    End Sub

    Private Sub PestControlExperienceToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PestControlExperienceToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/PestControlCalculator.swf")
    End Sub

    Private Sub PrayerDrainRateToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PrayerDrainRateToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/PrayerDrainCalculator.swf")
    End Sub

    Private Sub PyramidPlunderToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PyramidPlunderToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/PyramidPlunderCalculator.swf")
    End Sub

    Private Sub QuestRequirementsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles QuestRequirementsToolStripMenuItem.Click
        ' Quest requirements, like the other tools, are shown in the same browser control, so
        ' opening one replaces any skill calculator the user was working in.
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/QuestRequirementsCalculator.swf")
    End Sub

    Private Sub RogueTraderToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RogueTraderToolStripMenuItem.Click
        webbrowser1.Navigate("http://runehq.com/calculators/rs2/RogueTraderCalculator.swf")
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' MsgBox is modal and blocks the form until it is dismissed; the text is a fixed literal,
        ' so the version shown must be edited here by hand.
        MsgBox("RuneCalc (Version 1.0) by Alex Sample TM - Information from RuneHQ website - I am in no way affiliated with RuneHQ/Jagex")
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Shell starts the program asynchronously with its default window style and returns a
        ' process ID that is discarded here; because the path is absolute, Shell raises
        ' FileNotFoundException if the program is not at that location.
        Shell("C:\Windows\system32\calc.exe")
    End Sub

    Private Sub UpdateToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles UpdateToolStripMenuItem.Click
        ' Update checking is only a page load into the same browser, replacing any open
        ' calculator; this code itself neither downloads nor installs anything.
        webbrowser1.Navigate("http://www.updates.example/RC/Update.html")
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Uses the same Shell call as Button1, so a missing program at this absolute path raises
        ' the same exception, and each click starts another independent instance rather than
        ' focusing an existing one.
        Shell("C:\Windows\system32\notepad.exe")
    End Sub
End Class
