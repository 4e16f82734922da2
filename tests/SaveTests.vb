' Save Changes, Export and Import on a temp copy of stubs/modules/Native.
Public Class SaveTests
    ''' <summary>
    ''' The same module type string LoadTests loads.
    ''' </summary>
    Private Const Native As String = "WARBAND:  Native 1.143"
    ''' <summary>
    ''' The trailing space stops FieldOfLine's Contains from matching a longer ID that starts the
    ''' same way.
    ''' </summary>
    Private Const LootersLine As String = "dlga_mayor_looters_quest_destroyed_2:close_window "
    Private Const DesertersLine As String = "dlga_companion_quitting_response:companion_quitting_no "

    <Fact>
    Public Sub SaveWritesChangedValuesAfterBackupAndReloadShowsThem()
        Dim folder As String = ModuleLoad.CopyStandIn("Native")
        Dim conversation As String = Path.Combine(folder, "conversation.txt")
        Dim conversationBefore As String() = IO.File.ReadAllLines(conversation)
        ' Kept as raw bytes to prove that a file with no tweak changes is not rewritten at all.
        Dim menusBefore As Byte() = IO.File.ReadAllBytes(Path.Combine(folder, "menus.txt"))
        ModuleLoad.LoadModule(folder, Native)
        Dim form As frmMain = ModuleLoad.MainForm

        ' One edit of each kind follows: a number box, a grid row, a checkbox and a calculation
        ' tweak.
        form.panTaxInefficiency.numMaxInefficiency.Value = 70
        ModuleLoad.LootersRow(form).Item("Relation gain/loss") = 7
        form.panCompanionManagement.chkWeHangDeserters.Checked = False
        form.panTroopWages.numMountedModifier.Value = 200
        ' Yes answers the save confirmation. Single below also checks that it was the only box
        ' shown.
        Dim messages = ModuleLoad.AnswerMessageBoxes(Sub() form.btnSaveChanges.PerformClick(), DialogResult.Yes)

        Assert.Contains("Are you sure you want to save these changes?", messages.Single())

        Assert.Contains("Tweaks saved successfully!", Global.My.MyProject.Forms.LoadingProgress.txtLoadingProgress.Text)
        ' Field 1237 on the line after prsnt_budget_report holds the maximum tax inefficiency.
        Assert.Equal("70", ModuleLoad.FieldOfLine(Path.Combine(folder, "presentations.txt"), "prsnt_budget_report ", 1, 1237))
        ' The looters relation sits on the Line ID's own line (skip 0), at field 42.
        Assert.Equal("7", ModuleLoad.FieldOfLine(conversation, LootersLine, 0, 42))
        ' The unchecked deserters checkbox is written as 0 in field 8.
        Assert.Equal("0", ModuleLoad.FieldOfLine(conversation, DesertersLine, 0, 8))
        Dim scripts As String = Path.Combine(folder, "scripts.txt")
        ' Fields 66 and 70 hold the mounted wage multiplier and divider. 200 percent only needs
        ' their ratio to be 2, e.g. 2/1 or 10/5. LoadTests reads 5/3 as 166.
        Assert.Equal(2D, CDec(ModuleLoad.FieldOfLine(scripts, "game_get_troop_wage ", 1, 66)) / CDec(ModuleLoad.FieldOfLine(scripts, "game_get_troop_wage ", 1, 70)))
        ' Lines and files with no change stay as they were.
        Dim conversationAfter As String() = IO.File.ReadAllLines(conversation)
        Assert.Equal(conversationBefore.Length, conversationAfter.Length)
        ' Exactly two lines differ: the looters line and the deserters line.
        Assert.Equal(2, Enumerable.Range(0, conversationBefore.Length).Count(Function(i) conversationBefore(i) <> conversationAfter(i)))
        ' Byte equality shows menus.txt, with no tweak changed, was left untouched.
        Assert.Equal(menusBefore, IO.File.ReadAllBytes(Path.Combine(folder, "menus.txt")))
        ' The backup holds the files as they were before the save.
        Dim backup As String = Directory.GetDirectories(Path.Combine(folder, "TweakMB backups")).Single()
        ' The backup holds conversation.txt as it was before the save.
        Assert.Equal(conversationBefore, IO.File.ReadAllLines(Path.Combine(backup, "conversation.txt")))
        ' The reload shows the saved values.
        Assert.Equal(70D, form.panTaxInefficiency.numMaxInefficiency.Value)
        ' These checks read the form after the save's own reload, without another LoadModule.
        Assert.Equal("7", ModuleLoad.LootersRow(form).Item("Relation gain/loss").ToString())
        Assert.False(form.panCompanionManagement.chkWeHangDeserters.Checked)
        Assert.Equal(200D, form.panTroopWages.numMountedModifier.Value)
    End Sub

    <Fact>
    Public Sub UncheckingMeetToMenuEntryThatEndsItsLineRemovesItAndLowersTheCount()
        Dim folder As String = ModuleLoad.CopyStandIn("Native")
        Dim menus As String = Path.Combine(folder, "menus.txt")
        ' Appending after this entry makes mno_village_elder_meeting the last entry on its line.
        Dim lastEntry As String = "mno_stand_in_village_b  0  Stand-in_option_B.  0  . "
        ModuleLoad.ReplaceInFile(menus, lastEntry, lastEntry & "mno_village_elder_meeting  0  Meet_with_the_Village_Elder.  0  . ")
        ' Field 523 of the menu_village line is read before the load, so it already counts the
        ' appended entry.
        Dim countBefore As Integer = CInt(ModuleLoad.FieldOfLine(menus, "menu_village ", 0, 523))
        ModuleLoad.LoadModule(folder, Native)
        Dim form As frmMain = ModuleLoad.MainForm
        ' The load finds the appended entry, so the checkbox starts checked.
        Assert.True(form.panQuestsVillage.chkAddMeetToMenu.Checked)

        form.panQuestsVillage.chkAddMeetToMenu.Checked = False
        ModuleLoad.AnswerMessageBoxes(Sub() form.btnSaveChanges.PerformClick(), DialogResult.Yes)

        Dim lines As String() = IO.File.ReadAllLines(menus)
        ' The entries sit on the line after the one starting with menu_village.
        Assert.DoesNotContain("mno_village_elder_meeting", lines(Array.FindIndex(lines, Function(line) line.StartsWith("menu_village ")) + 1))
        ' Removing the entry must lower the count by exactly one.
        Assert.Equal(countBefore - 1, CInt(ModuleLoad.FieldOfLine(menus, "menu_village ", 0, 523)))
    End Sub

    <Fact>
    Public Sub SaveWithZeroSiegeProsperityLossChanceStillWritesTheOtherChanges()
        Dim folder As String = ModuleLoad.CopyStandIn("Native")
        ModuleLoad.LoadModule(folder, Native)
        Dim form As frmMain = ModuleLoad.MainForm
        ' A zero chance is the edge case here. The assertions only check that the save completes
        ' and still writes the other change.
        form.panProsperityGeneral.numLossUnderSiegeChance.Value = 0
        form.panTaxInefficiency.numMaxInefficiency.Value = 70

        ModuleLoad.AnswerMessageBoxes(Sub() form.btnSaveChanges.PerformClick(), DialogResult.Yes)

        Assert.Contains("Tweaks saved successfully!", Global.My.MyProject.Forms.LoadingProgress.txtLoadingProgress.Text)
        Assert.Equal("70", ModuleLoad.FieldOfLine(Path.Combine(folder, "presentations.txt"), "prsnt_budget_report ", 1, 1237))
    End Sub

    <Fact>
    Public Sub ExportThenImportIntoFreshLoadRestoresValues()
        ModuleLoad.LoadModule(ModuleLoad.CopyStandIn("Native"), Native)
        Dim form As frmMain = ModuleLoad.MainForm
        form.panTaxInefficiency.numMaxInefficiency.Value = 70
        ModuleLoad.LootersRow(form).Item("Relation gain/loss") = 7
        form.panCompanionManagement.chkWeHangDeserters.Checked = False
        ' An opaque colour with RGB 1, 2, 3, unlikely to match any colour already in the module.
        form.panFactionColors.lblPlayerFactionColor.BackColor = Drawing.Color.FromArgb(255, 1, 2, 3)
        ' GetTempFileName creates an empty file that WriteToFile then fills.
        Dim exportFile As String = Path.GetTempFileName()
        Dim exporter As New TweakExporter
        ' The export steps run through their private members, skipping the save dialog. tweakData
        ' is taken from the database the last load filled.
        ModuleLoad.SetPrivate(exporter, "tweakData", LoadedTweakData())
        ModuleLoad.CallPrivate(exporter, "AddHeaderInfo")
        ModuleLoad.CallPrivate(exporter, "AddTweakValues")
        ModuleLoad.CallPrivate(exporter, "AddTweakValuesSpecial")
        ModuleLoad.CallPrivate(exporter, "WriteToFile", exportFile)

        ' A fresh copy is loaded into the same form, so 65 confirms that the exported 70 is gone
        ' before the import.
        ModuleLoad.LoadModule(ModuleLoad.CopyStandIn("Native"), Native)
        Assert.Equal(65D, form.panTaxInefficiency.numMaxInefficiency.Value)
        Import(exportFile)

        Assert.Equal(70D, form.panTaxInefficiency.numMaxInefficiency.Value)
        Assert.Equal("7", ModuleLoad.LootersRow(form).Item("Relation gain/loss").ToString())
        Assert.False(form.panCompanionManagement.chkWeHangDeserters.Checked)
        Assert.Equal(Drawing.Color.FromArgb(255, 1, 2, 3), form.panFactionColors.lblPlayerFactionColor.BackColor)
    End Sub

    <Fact>
    Public Sub ImportEndingOnASectionHeaderKeepsTheValuesAbove()
        ModuleLoad.LoadModule(ModuleLoad.CopyStandIn("Native"), Native)
        Dim importFile As String = Path.GetTempFileName()
        ' The file ends on a section header with no values after it. The value under the earlier
        ' header must still be applied.
        IO.File.WriteAllLines(importFile, {"# STANDARD TWEAK VALUES", "TaxInefficiency_MaxInefficiency = 70", "", "# FACTION COLOR VALUES"})

        Import(importFile)

        Assert.Equal(70D, ModuleLoad.MainForm.panTaxInefficiency.numMaxInefficiency.Value)
    End Sub

    <Fact>
    Public Sub ImportWithoutSectionHeadersChangesNothing()
        ModuleLoad.LoadModule(ModuleLoad.CopyStandIn("Native"), Native)
        Dim importFile As String = Path.GetTempFileName()
        ' Neither line sits under a # section header, so neither is imported and 65 and 5 remain.
        IO.File.WriteAllLines(importFile, {"TaxInefficiency_MaxInefficiency = 70", "ReputationTown_LootersSuccess = 7"})

        Import(importFile)

        Assert.Equal(65D, ModuleLoad.MainForm.panTaxInefficiency.numMaxInefficiency.Value)
        Assert.Equal("5", ModuleLoad.LootersRow(ModuleLoad.MainForm).Item("Relation gain/loss").ToString())
    End Sub

    ' What MasterTweakImporter does once its open-file dialog has given the file.
    Private Shared Sub Import(ByVal file As String)
        Dim form As frmMain = ModuleLoad.MainForm
        Dim importer As New TweakImporter
        ' importText receives the file's lines, as it would after the dialog.
        ModuleLoad.SetPrivate(importer, "importText", IO.File.ReadAllLines(file))
        ModuleLoad.CallPrivate(importer, "ImportStandardTweaks")
        ' Each call passes a section header, the grid it fills and a column name. The sections are
        ' handled in this fixed order.
        ModuleLoad.CallPrivate(importer, "ImportSpecialGridTweaks", "AMMO VALUES", form.panItemTest.gridAmmo, "Ammo name")
        ModuleLoad.CallPrivate(importer, "ImportSpecialGridTweaks", "RELOAD VALUES", form.panReloadTest.gridReload, "Weapon name")
        ModuleLoad.CallPrivate(importer, "ImportSpecialGridTweaks", "SKILLS VALUES", form.panSkills.gridSkills, "Skill name")
        ModuleLoad.CallPrivate(importer, "ImportSpecialGridTweaks", "BANDIT PARTY SIZE VALUES", form.panPartySizeBandits.gridPartyTemplates, "Party name")
        ' Faction colours use their own import step, though its arguments match the grid sections.
        ModuleLoad.CallPrivate(importer, "ImportFactionColorTweaks", "FACTION COLOR VALUES", form.panFactionColors.gridFactionColors, "Faction Name")
    End Sub

    Private Shared Function LoadedTweakData() As TweakLibrary
        ' TweakData is a private shared field of DatabaseTest, so Nothing is passed as the target
        ' object.
        Return GetType(DatabaseTest).GetField("TweakData", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
    End Function
End Class
