<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.webbrowser1 = New System.Windows.Forms.WebBrowser()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.RuneHQSkillCalculatorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CraftingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AgilityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefenceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MagicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RangedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StrengthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AttackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConstructionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CookingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FarmingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FiremakingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FishingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FletchingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HerbloreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HitpointsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HunterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MiningToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunecraftingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SlayerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SmithingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AndMoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SummoningToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThievingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WoodcuttingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpecialCalculatorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CombatExperienceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CombatLevelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnergyRestorationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EquipmentBonusAndMaxHitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HousePlannerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaxHitMeleeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaxHitRangedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MiscellaniaManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PestControlExperienceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrayerDrainRateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PyramidPlunderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuestRequirementsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RogueTraderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'webbrowser1
        '
        Me.webbrowser1.Location = New System.Drawing.Point(0, 85)
        Me.webbrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.webbrowser1.Name = "webbrowser1"
        Me.webbrowser1.Size = New System.Drawing.Size(733, 583)
        Me.webbrowser1.TabIndex = 0
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RuneHQSkillCalculatorsToolStripMenuItem, Me.AndMoreToolStripMenuItem, Me.SpecialCalculatorsToolStripMenuItem, Me.AboutToolStripMenuItem, Me.UpdateToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(724, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'RuneHQSkillCalculatorsToolStripMenuItem
        '
        Me.RuneHQSkillCalculatorsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AgilityToolStripMenuItem, Me.AttackToolStripMenuItem, Me.ConstructionToolStripMenuItem, Me.CookingToolStripMenuItem, Me.CraftingToolStripMenuItem, Me.DefenceToolStripMenuItem, Me.FarmingToolStripMenuItem, Me.FiremakingToolStripMenuItem, Me.FishingToolStripMenuItem, Me.FletchingToolStripMenuItem, Me.HerbloreToolStripMenuItem, Me.HitpointsToolStripMenuItem, Me.HunterToolStripMenuItem, Me.MagicToolStripMenuItem, Me.MiningToolStripMenuItem, Me.PrayerToolStripMenuItem, Me.RangedToolStripMenuItem, Me.RunecraftingToolStripMenuItem, Me.SlayerToolStripMenuItem, Me.SmithingToolStripMenuItem, Me.StrengthToolStripMenuItem})
        Me.RuneHQSkillCalculatorsToolStripMenuItem.Name = "RuneHQSkillCalculatorsToolStripMenuItem"
        Me.RuneHQSkillCalculatorsToolStripMenuItem.Size = New System.Drawing.Size(102, 20)
        Me.RuneHQSkillCalculatorsToolStripMenuItem.Text = "Skill Calculators"
        '
        'AgilityToolStripMenuItem
        '
        Me.AgilityToolStripMenuItem.Name = "AgilityToolStripMenuItem"
        Me.AgilityToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.AgilityToolStripMenuItem.Text = "Agility"
        '
        'DefenceToolStripMenuItem
        '
        Me.DefenceToolStripMenuItem.Name = "DefenceToolStripMenuItem"
        Me.DefenceToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.DefenceToolStripMenuItem.Text = "Defence"
        '
        'MagicToolStripMenuItem
        '
        Me.MagicToolStripMenuItem.Name = "MagicToolStripMenuItem"
        Me.MagicToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.MagicToolStripMenuItem.Text = "Magic"
        '
        'RangedToolStripMenuItem
        '
        Me.RangedToolStripMenuItem.Name = "RangedToolStripMenuItem"
        Me.RangedToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.RangedToolStripMenuItem.Text = "Ranged"
        '
        'StrengthToolStripMenuItem
        '
        Me.StrengthToolStripMenuItem.Name = "StrengthToolStripMenuItem"
        Me.StrengthToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.StrengthToolStripMenuItem.Text = "Strength"
        '
        'AttackToolStripMenuItem
        '
        Me.AttackToolStripMenuItem.Name = "AttackToolStripMenuItem"
        Me.AttackToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.AttackToolStripMenuItem.Text = "Attack"
        '
        'ConstructionToolStripMenuItem
        '
        Me.ConstructionToolStripMenuItem.Name = "ConstructionToolStripMenuItem"
        Me.ConstructionToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.ConstructionToolStripMenuItem.Text = "Construction"
        '
        'CookingToolStripMenuItem
        '
        Me.CookingToolStripMenuItem.Name = "CookingToolStripMenuItem"
        Me.CookingToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.CookingToolStripMenuItem.Text = "Cooking"
        '
        'CraftingToolStripMenuItem
        '
        Me.CraftingToolStripMenuItem.Name = "CraftingToolStripMenuItem"
        Me.CraftingToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.CraftingToolStripMenuItem.Text = "Crafting"
        '
        'FarmingToolStripMenuItem
        '
        Me.FarmingToolStripMenuItem.Name = "FarmingToolStripMenuItem"
        Me.FarmingToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.FarmingToolStripMenuItem.Text = "Farming"
        '
        'FiremakingToolStripMenuItem
        '
        Me.FiremakingToolStripMenuItem.Name = "FiremakingToolStripMenuItem"
        Me.FiremakingToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.FiremakingToolStripMenuItem.Text = "Firemaking"
        '
        'FishingToolStripMenuItem
        '
        Me.FishingToolStripMenuItem.Name = "FishingToolStripMenuItem"
        Me.FishingToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.FishingToolStripMenuItem.Text = "Fishing"
        '
        'FletchingToolStripMenuItem
        '
        Me.FletchingToolStripMenuItem.Name = "FletchingToolStripMenuItem"
        Me.FletchingToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.FletchingToolStripMenuItem.Text = "Fletching"
        '
        'HerbloreToolStripMenuItem
        '
        Me.HerbloreToolStripMenuItem.Name = "HerbloreToolStripMenuItem"
        Me.HerbloreToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.HerbloreToolStripMenuItem.Text = "Herblore"
        '
        'HitpointsToolStripMenuItem
        '
        Me.HitpointsToolStripMenuItem.Name = "HitpointsToolStripMenuItem"
        Me.HitpointsToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.HitpointsToolStripMenuItem.Text = "Hitpoints"
        '
        'HunterToolStripMenuItem
        '
        Me.HunterToolStripMenuItem.Name = "HunterToolStripMenuItem"
        Me.HunterToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.HunterToolStripMenuItem.Text = "Hunter"
        '
        'MiningToolStripMenuItem
        '
        Me.MiningToolStripMenuItem.Name = "MiningToolStripMenuItem"
        Me.MiningToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.MiningToolStripMenuItem.Text = "Mining"
        '
        'PrayerToolStripMenuItem
        '
        Me.PrayerToolStripMenuItem.Name = "PrayerToolStripMenuItem"
        Me.PrayerToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.PrayerToolStripMenuItem.Text = "Prayer"
        '
        'RunecraftingToolStripMenuItem
        '
        Me.RunecraftingToolStripMenuItem.Name = "RunecraftingToolStripMenuItem"
        Me.RunecraftingToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.RunecraftingToolStripMenuItem.Text = "Runecrafting"
        '
        'SlayerToolStripMenuItem
        '
        Me.SlayerToolStripMenuItem.Name = "SlayerToolStripMenuItem"
        Me.SlayerToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.SlayerToolStripMenuItem.Text = "Slayer"
        '
        'SmithingToolStripMenuItem
        '
        Me.SmithingToolStripMenuItem.Name = "SmithingToolStripMenuItem"
        Me.SmithingToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.SmithingToolStripMenuItem.Text = "Smithing"
        '
        'AndMoreToolStripMenuItem
        '
        Me.AndMoreToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SummoningToolStripMenuItem, Me.ThievingToolStripMenuItem, Me.WoodcuttingToolStripMenuItem})
        Me.AndMoreToolStripMenuItem.Name = "AndMoreToolStripMenuItem"
        Me.AndMoreToolStripMenuItem.Size = New System.Drawing.Size(84, 20)
        Me.AndMoreToolStripMenuItem.Text = "... And more"
        '
        'SummoningToolStripMenuItem
        '
        Me.SummoningToolStripMenuItem.Name = "SummoningToolStripMenuItem"
        Me.SummoningToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.SummoningToolStripMenuItem.Text = "Summoning"
        '
        'ThievingToolStripMenuItem
        '
        Me.ThievingToolStripMenuItem.Name = "ThievingToolStripMenuItem"
        Me.ThievingToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.ThievingToolStripMenuItem.Text = "Thieving"
        '
        'WoodcuttingToolStripMenuItem
        '
        Me.WoodcuttingToolStripMenuItem.Name = "WoodcuttingToolStripMenuItem"
        Me.WoodcuttingToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.WoodcuttingToolStripMenuItem.Text = "Woodcutting"
        '
        'SpecialCalculatorsToolStripMenuItem
        '
        Me.SpecialCalculatorsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CombatExperienceToolStripMenuItem, Me.CombatLevelToolStripMenuItem, Me.EnergyRestorationToolStripMenuItem, Me.EquipmentBonusAndMaxHitToolStripMenuItem, Me.HousePlannerToolStripMenuItem, Me.MaxHitMeleeToolStripMenuItem, Me.MaxHitRangedToolStripMenuItem, Me.MiscellaniaManagementToolStripMenuItem, Me.PestControlExperienceToolStripMenuItem, Me.PrayerDrainRateToolStripMenuItem, Me.PyramidPlunderToolStripMenuItem, Me.QuestRequirementsToolStripMenuItem, Me.RogueTraderToolStripMenuItem})
        Me.SpecialCalculatorsToolStripMenuItem.Name = "SpecialCalculatorsToolStripMenuItem"
        Me.SpecialCalculatorsToolStripMenuItem.Size = New System.Drawing.Size(118, 20)
        Me.SpecialCalculatorsToolStripMenuItem.Text = "Special Calculators"
        '
        'CombatExperienceToolStripMenuItem
        '
        Me.CombatExperienceToolStripMenuItem.Name = "CombatExperienceToolStripMenuItem"
        Me.CombatExperienceToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.CombatExperienceToolStripMenuItem.Text = "Combat Experience"
        '
        'CombatLevelToolStripMenuItem
        '
        Me.CombatLevelToolStripMenuItem.Name = "CombatLevelToolStripMenuItem"
        Me.CombatLevelToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.CombatLevelToolStripMenuItem.Text = "Combat Level"
        '
        'EnergyRestorationToolStripMenuItem
        '
        Me.EnergyRestorationToolStripMenuItem.Name = "EnergyRestorationToolStripMenuItem"
        Me.EnergyRestorationToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.EnergyRestorationToolStripMenuItem.Text = "Energy Restoration"
        '
        'EquipmentBonusAndMaxHitToolStripMenuItem
        '
        Me.EquipmentBonusAndMaxHitToolStripMenuItem.Name = "EquipmentBonusAndMaxHitToolStripMenuItem"
        Me.EquipmentBonusAndMaxHitToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.EquipmentBonusAndMaxHitToolStripMenuItem.Text = "Equipment Bonus and Max Hit"
        '
        'HousePlannerToolStripMenuItem
        '
        Me.HousePlannerToolStripMenuItem.Name = "HousePlannerToolStripMenuItem"
        Me.HousePlannerToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.HousePlannerToolStripMenuItem.Text = "House Planner"
        '
        'MaxHitMeleeToolStripMenuItem
        '
        Me.MaxHitMeleeToolStripMenuItem.Name = "MaxHitMeleeToolStripMenuItem"
        Me.MaxHitMeleeToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.MaxHitMeleeToolStripMenuItem.Text = "Max Hit (Melee)"
        '
        'MaxHitRangedToolStripMenuItem
        '
        Me.MaxHitRangedToolStripMenuItem.Name = "MaxHitRangedToolStripMenuItem"
        Me.MaxHitRangedToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.MaxHitRangedToolStripMenuItem.Text = "Max Hit (Ranged)"
        '
        'MiscellaniaManagementToolStripMenuItem
        '
        Me.MiscellaniaManagementToolStripMenuItem.Name = "MiscellaniaManagementToolStripMenuItem"
        Me.MiscellaniaManagementToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.MiscellaniaManagementToolStripMenuItem.Text = "Miscellania Management"
        '
        'PestControlExperienceToolStripMenuItem
        '
        Me.PestControlExperienceToolStripMenuItem.Name = "PestControlExperienceToolStripMenuItem"
        Me.PestControlExperienceToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.PestControlExperienceToolStripMenuItem.Text = "Pest Control Experience"
        '
        'PrayerDrainRateToolStripMenuItem
        '
        Me.PrayerDrainRateToolStripMenuItem.Name = "PrayerDrainRateToolStripMenuItem"
        Me.PrayerDrainRateToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.PrayerDrainRateToolStripMenuItem.Text = "Prayer Drain Rate"
        '
        'PyramidPlunderToolStripMenuItem
        '
        Me.PyramidPlunderToolStripMenuItem.Name = "PyramidPlunderToolStripMenuItem"
        Me.PyramidPlunderToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.PyramidPlunderToolStripMenuItem.Text = "Pyramid Plunder"
        '
        'QuestRequirementsToolStripMenuItem
        '
        Me.QuestRequirementsToolStripMenuItem.Name = "QuestRequirementsToolStripMenuItem"
        Me.QuestRequirementsToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.QuestRequirementsToolStripMenuItem.Text = "Quest Requirements"
        '
        'RogueTraderToolStripMenuItem
        '
        Me.RogueTraderToolStripMenuItem.Name = "RogueTraderToolStripMenuItem"
        Me.RogueTraderToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.RogueTraderToolStripMenuItem.Text = "Rogue Trader"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(607, 9)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(117, 30)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Calculator"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(459, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Information taken from http://www.runehq.com - RuneCalc desktop application by Alex Sample"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(457, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "___________________________________________________________________________"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 58)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(457, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "___________________________________________________________________________"
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(148, 20)
        Me.UpdateToolStripMenuItem.Text = "Update/Repair RuneCalc"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(607, 45)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(117, 30)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Notepad"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(724, 680)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.webbrowser1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "RuneCalc"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents webbrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents RuneHQSkillCalculatorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AgilityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AttackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConstructionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CookingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CraftingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DefenceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FarmingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FiremakingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FishingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FletchingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HerbloreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HitpointsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HunterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MagicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MiningToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrayerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RangedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunecraftingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SlayerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SmithingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StrengthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AndMoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SummoningToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThievingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WoodcuttingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpecialCalculatorsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CombatExperienceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CombatLevelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnergyRestorationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EquipmentBonusAndMaxHitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HousePlannerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaxHitMeleeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaxHitRangedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MiscellaniaManagementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PestControlExperienceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrayerDrainRateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PyramidPlunderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuestRequirementsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RogueTraderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button2 As System.Windows.Forms.Button

End Class
