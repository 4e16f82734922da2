' The panel actions and live helpers.
Public Class PanelTests
    <Fact>
    Public Sub BattleContinuationReplacesMissionTemplatesAfterBackup()
        ' The extra files must be in place before the click, because the replacement file is read
        ' from appPath's Extra Files.
        ModuleLoad.CopyExtraFilesBesideProgram()
        Dim folder As String = ModuleLoad.CopyStandIn("Native")
        Dim before As String() = IO.File.ReadAllLines(Path.Combine(folder, "mission_templates.txt"))
        ModuleLoad.LoadModule(folder, "WARBAND:  Native 1.143")
        Dim panel As ucBattlesContinue = ModuleLoad.MainForm.panBattlesContinue

        ' No answer is given, so each box is closed, but its text is still captured.
        Dim messages = ModuleLoad.AnswerMessageBoxes(Sub() panel.btnEnableBattleContinuation.PerformClick())

        Assert.Contains(messages, Function(text) text.Contains("Tweak enabled successfully!"))
        Dim extraFile As String = Path.Combine(ModuleLoad.MainForm.panSettings.appPath, "Extra Files", "wb_mission_templates_1143.txt")
        ' A byte-for-byte match shows the file was replaced outright, not edited.
        Assert.Equal(IO.File.ReadAllBytes(extraFile), IO.File.ReadAllBytes(Path.Combine(folder, "mission_templates.txt")))
        ' Single fails unless exactly one backup folder was made.
        Dim backup As String = Directory.GetDirectories(Path.Combine(folder, "TweakMB backups")).Single()
        Assert.Equal(before, IO.File.ReadAllLines(Path.Combine(backup, "mission_templates.txt")))
    End Sub

    <Fact>
    Public Sub SiegeLabelsFollowTheirFormula()
        ' No module is loaded, because the labels are recomputed from the number boxes alone.
        Dim panel As ucSieges = ModuleLoad.MainForm.panSieges
        panel.numEngiSkill.Value = 5
        panel.numLadderDivider.Value = 2
        panel.numSiegeTowerMultiplier.Value = 4

        ' Engineering 5, divider 2 and multiplier 4 must give 9 hours for ladders and 40 hours for
        ' siege towers.
        Assert.Equal("9 hours (Default is 6 hours)", panel.lblLadders.Text)
        Assert.Equal("40 hours (Default is 60 hours)", panel.lblSiegeTowers.Text)
    End Sub

    <Fact>
    Public Sub GridCellRefusesANonNumber()
        ModuleLoad.LoadModule(ModuleLoad.CopyStandIn("Native"), "WARBAND:  Native 1.143")
        Dim form As frmMain = ModuleLoad.MainForm
        form.panReputationTown.BringToFront()
        Dim grid As DataGridView = form.panReputationTown.gridRelationTown
        Dim cell As DataGridViewCell = grid.Rows(0).Cells("Relation gain/loss")
        Dim before As Object = cell.Value
        ' The event args constructor is not public, so it is built by reflection from the column
        ' index, row index and the typed text "abc".
        Dim typed As DataGridViewCellValidatingEventArgs = Activator.CreateInstance(GetType(DataGridViewCellValidatingEventArgs), Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, New Object() {cell.ColumnIndex, cell.RowIndex, "abc"}, Nothing)

        ' The grid raises CellValidating as the typed text leaves the cell.
        Dim messages = ModuleLoad.AnswerMessageBoxes(Sub() ModuleLoad.CallPrivate(grid, "OnCellValidating", typed))

        ' The town grid's CellValidating handler passes the event to GridSetup.DoGridValidation,
        ' which shows this box.
        Assert.Contains(messages, Function(text) text.Contains("Amount must be a number!"))
        ' The cell keeps its old value because the rejected text never reaches it.
        Assert.Equal(before, cell.Value)
    End Sub
End Class
