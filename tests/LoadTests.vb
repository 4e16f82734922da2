' Load Module (Warband) -> Native 1.143 on a copy of stubs/modules/Native fills the panels
' from the tweak database, and a tweak whose line doesn't fit is listed as disabled.
Public Class LoadTests
    Private Const Native As String = "WARBAND:  Native 1.143"

    <Fact>
    Public Sub LoadShowsModuleValuesOnPanels()
        ModuleLoad.LoadModule(ModuleLoad.CopyStandIn("Native"), Native)
        Dim form As frmMain = ModuleLoad.MainForm

        Assert.Contains("Module loaded successfully!", Global.My.MyProject.Forms.LoadingProgress.txtLoadingProgress.Text)
        ' A standard number box, on the line after its Line ID.
        Assert.True(form.panTaxInefficiency.numMaxInefficiency.Enabled)
        Assert.Equal(65D, form.panTaxInefficiency.numMaxInefficiency.Value)
        ' A checkbox tweak.
        Assert.True(form.panCompanionManagement.chkWeHangDeserters.Enabled)
        Assert.True(form.panCompanionManagement.chkWeHangDeserters.Checked)
        ' A grid row, with its original value kept beside it.
        Dim looters As DataRow = ModuleLoad.LootersRow(form)
        Assert.Equal("5", looters.Item("Relation gain/loss").ToString())
        Assert.Equal("5", looters.Item("Relation gain/loss (original)").ToString())
        ' A calculation tweak: multiplier 5 / divider 3 shows as 166 percent.
        Assert.Equal(166D, form.panTroopWages.numMountedModifier.Value)
        ' A row the first commit holds no fact for is listed, and its control stays disabled.
        Assert.Equal("Tweak not supported", ModuleLoad.DisabledReasonOf("BattleMisc_MaxPossibleRenown"))
        Assert.False(form.panBattleMisc.numMaxPossibleRenown.Enabled)
    End Sub

    <Fact>
    Public Sub LineWithWrongFieldCountDisablesItsTweak()
        Dim folder As String = ModuleLoad.CopyStandIn("Native")
        Dim scripts As String = Path.Combine(folder, "scripts.txt")
        Dim lines As String() = IO.File.ReadAllLines(scripts)
        Dim anchor As Integer = Array.FindIndex(lines, Function(line) line.Contains("cf_check_hero_can_escape_from_player "))
        lines(anchor + 1) &= " 0"
        IO.File.WriteAllLines(scripts, lines)

        ModuleLoad.LoadModule(folder, Native)

        Assert.Equal("Actual field count <> expected", ModuleLoad.DisabledReasonOf("EnemyLordEscape_EscapeChanceAfterBattle"))
        Assert.False(ModuleLoad.MainForm.panEnemyLordEscapeCaptureRates.numLordEscapeRateAfterBattle.Enabled)
    End Sub

    <Fact>
    Public Sub MissingLineIDDisablesItsTweak()
        Dim folder As String = ModuleLoad.CopyStandIn("Native")
        ModuleLoad.ReplaceInFile(Path.Combine(folder, "scripts.txt"), "cf_check_hero_can_escape_from_player ", "cf_renamed_script ")

        ModuleLoad.LoadModule(folder, Native)

        Assert.Equal("Line ID not found in module", ModuleLoad.DisabledReasonOf("EnemyLordEscape_EscapeChanceAfterBattle"))
        Assert.False(ModuleLoad.MainForm.panEnemyLordEscapeCaptureRates.numLordEscapeRateAfterBattle.Enabled)
    End Sub

    <Fact>
    Public Sub OtherWarbandVersionLoadsWithNothingToTweak()
        ModuleLoad.LoadModule(ModuleLoad.CopyStandIn("Native"), "WARBAND:  Diplomacy 4.1")

        Assert.Contains("Module loaded successfully!", Global.My.MyProject.Forms.LoadingProgress.txtLoadingProgress.Text)
        Assert.False(ModuleLoad.MainForm.panTaxInefficiency.numMaxInefficiency.Enabled)
    End Sub
End Class
