' The other editions' tweak databases, each through the program's own load of its stand-in module.
Public Class EditionTests
    <Fact>
    Public Sub MountAndBladeNativeLoadsItsValues()
        ' warband:=False, with wfas left at its default False, marks the module as neither Warband
        ' nor WF&S before the load runs.
        ModuleLoad.LoadModule(ModuleLoad.CopyStandIn("MB_Native"), "M&B:  Native 1.011", warband:=False)
        Dim form As frmMain = ModuleLoad.MainForm

        Assert.Equal(70D, form.panEnemyLordEscapeCaptureRates.numLordEscapeRateAfterBattle.Value)
        ' The second argument reads the Detail column instead of the default Disabled Reason
        ' column.
        Assert.Equal("Warband only", ModuleLoad.DisabledReasonOf("EnterpriseStart_RelationshipFaction", "Detail"))
        ' Battle continuation stays disabled for this edition, while the WF&S test below expects
        ' it enabled.
        Assert.False(form.panBattlesContinue.btnEnableBattleContinuation.Enabled)
    End Sub

    <Fact>
    Public Sub WithFireAndSwordNativeLoadsItsValues()
        ' wfas:=True together with warband:=False marks the module as WF&S for the load.
        ModuleLoad.LoadModule(ModuleLoad.CopyStandIn("WFS_Native"), "WF&S:  Native 1.143", warband:=False, wfas:=True)
        Dim form As frmMain = ModuleLoad.MainForm

        ' A WF&S-only party size, which Warband's table lists as not supported.
        Assert.True(form.panPartySize.numBasePartySizeGood.Enabled)
        Assert.Equal(12D, form.panPartySize.numBasePartySizeGood.Value)
        Assert.True(form.panBattlesContinue.btnEnableBattleContinuation.Enabled)
        ' Choose-quest-from-menu stays disabled in WF&S, even though battle continuation is
        ' enabled.
        Assert.False(form.panChooseQuestFromMenu.btnEnableChooseQuestFromMenu.Enabled)
    End Sub

    <Fact>
    Public Sub FlorisModPack240LoadsItsValues()
        ' The default flags, warband True and wfas False, load this copy as a Warband module.
        ModuleLoad.LoadModule(ModuleLoad.CopyStandIn("Floris"), "WARBAND:  Floris Mod Pack 2.40")

        Assert.Equal(65D, ModuleLoad.MainForm.panTaxInefficiency.numMaxInefficiency.Value)
        Assert.True(ModuleLoad.MainForm.panTaxInefficiency.numMaxInefficiency.Enabled)
    End Sub
End Class
