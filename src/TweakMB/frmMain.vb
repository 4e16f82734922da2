' The form lays out a tweak editor: a tree menu on one side and a stack of panels, one of which is
' brought to the front for each menu entry. On load, AddAllPanels runs first and the second root
' node of the tree is then expanded. SetInitialValues resets a kingdom colour flag and two faction
' colour save-compatibility flags, then calls a fixed sequence of Get...Values routines. Menu
' selection depends on the shared moduleLoaded flag. When it is False, every entry except "Getting
' Started" is refused, the selection is moved back to the first root node, and an error message is
' shown.
Namespace TweakMB
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declaring these controls WithEvents is what lets the Handles clauses below attach to them;
    ''' treeMenu drives all panel switching through its AfterSelect event.
    ''' </summary>
    Friend WithEvents treeMenu As System.Windows.Forms.TreeView
    Friend WithEvents btnSaveChanges As System.Windows.Forms.Button
    Friend WithEvents lblMainTitle As System.Windows.Forms.Label
    Friend WithEvents lblCurrentModule As System.Windows.Forms.Label
    Friend WithEvents btnLoadModuleVanilla As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnLoadModuleWarband As System.Windows.Forms.Button
    Friend WithEvents lblCurrentTweakDB As System.Windows.Forms.Label
    Friend WithEvents lblCurrentTweakDBName As System.Windows.Forms.Label
    Friend WithEvents lblCurrentModuleName As System.Windows.Forms.Label
    Friend WithEvents btnLoadModuleWFAS As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents btnOpenTweakViewer As System.Windows.Forms.Button
    Friend WithEvents btnExportAll As System.Windows.Forms.Button
    Friend WithEvents btnImport As System.Windows.Forms.Button

#Region "Viewer"
    ''' <summary>
    ''' This handler runs on the form's Load event, which is raised once before the form is first
    ''' shown, so the panels are added before the user can pick anything from the menu.
    ''' </summary>
    Private Sub TextFromFile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' AddAllPanels is called before any node is touched, so the panels exist by the time a
        ' selection can bring one of them to the front.
        AddAllPanels()

        ' Nodes(1) is the second root node, so the tree must already hold at least two top-level
        ' nodes at load time; otherwise the index throws. Only that node's children are revealed.
        treeMenu.Nodes(1).Expand()
    End Sub
#End Region

#Region "Variables"

#End Region

    ''' <summary>
    ''' This is public, so its caller decides when it runs; nothing in this file calls it. It sets
    ''' flags first and then reads values, so each Get routine runs with these flags already set.
    ''' </summary>
    Public Sub SetInitialValues()
        ' The flag is set to True before the Get routines run, so any of them that check it see it
        ' as enabled.
        okToChangePlayerKingdomColor = True

        ' Both faction colour save-compatibility switches are forced off on every call, which
        ' discards whatever state was left by an earlier call.
        With Tweaks
            .FactionColors.FactionColorSaveCompatEnabled = False
            .FactionColors.okToEnableFactionColorSaveCompat = False
        End With

        ' The Get routines run strictly in this order. If one throws, the ones after it do not run
        ' and their values are left as they were.
        GetMENUValues()
        GetTROOPSValues()
        GetSCRIPTSValues()
        GetPARTY_TEMPLATESValues()
        GetCONVERSATIONValues()
        GetSIMPLE_TRIGGERSValues()
        GetFACTIONSValues()
        GetITEM_KINDSValuesTEST()
        GetPRESENTATIONSValues()
        GetSCENESValues()
        GetTRIGGERSValues()
        GetSKILLSValues()
        GetMISSION_TEMPLATESValues()
    End Sub

#Region "...Menu Item Selected"
    ''' <summary>
    ''' A panel is chosen by comparing SelectedNode.Text against literal captions, so renaming a
    ''' tree node without changing its string here silently breaks its panel. Text that matches no
    ''' branch, such as a category node, leaves the current front panel in place. For example,
    ''' selecting "Sieges" calls panSieges.BringToFront, which moves that panel to the top of its
    ''' container's z-order and so over the others.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treeMenu.AfterSelect
        ' This flag gates the whole menu. Only the Else branch runs until a module has been
        ' loaded.
        If moduleLoaded = True Then
            ' With a module loaded, "Getting Started" shows its own panel. Without one, it is the
            ' only entry that is allowed and nothing is brought forward.
            If treeMenu.SelectedNode.Text = "Getting Started" Then
                panGettingStarted.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Cattle Behavior" Then
                panCattle.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Settings" Then
                panSettings.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Bet Amounts & other options" Then
                panArena.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Your Party" Then
                panPartySize.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Bandit Party Sizes" Then
                panPartySizeBandits.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Bandit Max Parties" Then
                panBanditMaxParties.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Improvements (build time & cost)" Then
                panVillageImprovements.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Village Elder Quests" Then
                panQuestsVillage.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Guild Master Quests" Then
                panQuestsMayor.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Food Consumption" Then
                panFoodConsumption.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Enemy Lords (Escape Rates)" Then
                panEnemyLordEscapeCaptureRates.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Troop Recruitment" Then
                panTroopRecruitment.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Prisoner Management" Then
                panPrisoners.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Faction Colors" Then
                panFactionColors.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Ammo (arrows, bolts, etc)" Then
                panItemTest.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Troop Wages" Then
                panTroopWages.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Village Reputation" Then
                panReputationVillage.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Town Reputation" Then
                panReputationTown.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Lady Reputation" Then
                panReputationLady.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Lord Reputation" Then
                ' Lord reputation is split across three pages, each with its own panel and its own
                ' exact caption.
                panReputationLord1.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Lord Reputation (page 2)" Then
                panReputationLord2.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Lord Reputation (page 3)" Then
                panReputationLord3.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Tax Inefficiency" Then
                panTaxInefficiency.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Fief Income/Rents" Then
                panFiefIncome.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Assigning Fiefs" Then
                panAssigningFiefs.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Miscellaneous" Then
                panMisc.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Lady Quests" Then
                panQuestsLady.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Lord Quests" Then
                panQuestsLord.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Right to Rule" Then
                panRightToRule.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Sieges" Then
                panSieges.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Map Size (Battles)" Then
                panBattleMapSize.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Quest-related Actions" Then
                panHonorQuests.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Honor" Then
                panHonorOther.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Merchants (Money Available)" Then
                panMerchants.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Battle Continuation" Then
                panBattlesContinue.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Skills" Then
                panSkills.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Bandit Infestations" Then
                panBanditInfestations.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Improvements (effects)" Then
                panImprovementEffects.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Recruiting Prisoners" Then
                panRecruitPrisoners.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "AI Lord Parties" Then
                panAILords.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Reinforcements" Then
                panReinforcements.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Prosperity (village-specific)" Then
                panProsperityVillage.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Prosperity (general)" Then
                panProsperityGeneral.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "How Fiefs are Awarded" Then
                panHowFiefsAreAwarded.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Tournament Frequency" Then
                panTournamentFrequency.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Starting an Enterprise" Then
                panEnterpriseStart.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Prices (input/output)" Then
                panEnterprisePrices.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Enterprise Details" Then
                panEnterpriseDetail.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Choose Quest from Menu" Then
                panChooseQuestFromMenu.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Companion Management" Then
                panCompanionManagement.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Shots Before Reloading" Then
                ' The reload and ammo entries map to panels whose names include "Test". The
                ' caption shown to the user is what gets matched, not the panel name.
                panReloadTest.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Improvements (WF&S only; buildings)" Then
                panImprovementsBuildingsWFS.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Misc Battle Options" Then
                panBattleMisc.BringToFront()
            ElseIf treeMenu.SelectedNode.Text = "Resting" Then
                panResting.BringToFront()
            End If
        Else
            ' Any entry other than "Getting Started" is rejected while no module is loaded.
            If treeMenu.SelectedNode.Text <> "Getting Started" Then
                ' Setting SelectedNode raises AfterSelect again, this time for Nodes(0), before
                ' the message box runs. The handler is therefore re-entered with the first root
                ' node's text.
                treeMenu.SelectedNode = treeMenu.Nodes(0)
                ' The message box is modal, so the rejected click finishes only after the user
                ' dismisses it. By then the selection already shows the first root node.
                MsgBox("No module has been loaded! Please click the ""Load Module"" button in the upper-right of this program and select the module you would like to tweak.", MsgBoxStyle.Critical)
            End If
        End If

    End Sub
#End Region
End Class
End Namespace
