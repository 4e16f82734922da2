' Returns the tweak panels' controls to a neutral state, replaces the Tweak settings object, and
' writes the edited module text files. Saving runs in a fixed order. BackupFiles is called first,
' and only when continueSave is True afterwards are the thirteen TEMP files built, copied over
' their live names in modulePath, and then deleted. The three load buttons differ only in the
' warbandModule and wfasModule flags they set before handing off to panSettings.LoadModule, whose
' result lands in loadSuccessful. Small helpers turn hex strings into integers and back, and map
' attribute names to the numbers 0–3 or 16–19.
Namespace TweakMB
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the panel controls back to a starting state, mostly by assigning 0 or False one control
    ''' at a time. A NumericUpDown throws ArgumentOutOfRangeException when Value is set outside
    ''' Minimum..Maximum. For that reason, spinners whose Minimum is above zero are set to their
    ''' Minimum instead of 0. A newly added spinner with a positive Minimum has to follow that
    ''' pattern, or this method throws partway through and leaves only the earlier controls reset.
    ''' Only the controls named here, plus the direct children walked in the loops, are touched.
    ''' </summary>
    Public Sub ResetAllControlValues()
        'Arena
        panArena.numBet1.Value = 0
        panArena.numBet2.Value = 0
        panArena.numBet3.Value = 0
        panArena.numBet4.Value = 0
        panArena.numBet5.Value = 0
        panArena.numMeleeReward1.Value = 0
        panArena.numMeleeReward2.Value = 0
        panArena.numMeleeReward3.Value = 0
        panArena.numMeleeReward4.Value = 0
        panArena.numMeleeReward5.Value = 0
        panArena.numRenown.Value = 0
        panArena.numRelationGainedWithTown.Value = 0
        panArena.numXPGained.Value = 0

        'Cattle
        panCattle.chkCattleMoveType.Checked = False
        panCattle.chkCattleMoveSpeed.Checked = False

        'Enemy Lord Escape/Capture Rates
        panEnemyLordEscapeCaptureRates.numCheckInterval.Value = 0
        panEnemyLordEscapeCaptureRates.numLordEscapePartyRate.Value = 0
        panEnemyLordEscapeCaptureRates.numLordEscapeRateAfterBattle.Value = 0
        panEnemyLordEscapeCaptureRates.numLordEscapeTownNoTowerRate.Value = 0
        panEnemyLordEscapeCaptureRates.numLordEscapeTownWithTowerRate.Value = 0

        'Food Consumption
        panFoodConsumption.numFoodInterval.Value = 0
        panFoodConsumption.numTroopsFed.Value = 0

        'Party Size
        For Each she As Object In panPartySize.Controls
            If TypeOf (she) Is NumericUpDown Then
                ' Passes 0 together with the control's own Minimum to GetMax rather than assigning
                ' a literal as the per-control lines do, since the loop cannot know which spinners
                ' have a positive Minimum.
                she.value = GetMax(0, she.minimum)
            ElseIf TypeOf (she) Is CheckBox Then
                she.checked = False
            End If
        Next

        'Village Improvements
        panVillageImprovements.numBuildSpeed.Value = 0
        panVillageImprovements.numDaysAdded.Value = 0
        panVillageImprovements.numEngiEffect.Value = 0
        panVillageImprovements.numEngiSkillLevel.Value = 0

        'Troop Recruitment
        panTroopRecruitment.numLargeRecruitmentAdd.Value = 0
        ' numLargeRecruitmentDivider, numSetVillageRelation and numRelationPerTier are reset to
        ' their Minimum rather than 0, because assigning 0 to a spinner whose Minimum is higher
        ' throws. If a Minimum is negative, this gives that negative value rather than 0.
        panTroopRecruitment.numLargeRecruitmentDivider.Value = panTroopRecruitment.numLargeRecruitmentDivider.Minimum
        panTroopRecruitment.numMaxTroopsSmallRecruitment.Value = 0
        panTroopRecruitment.numMinRelationForLargeRecruitment.Value = 0
        panTroopRecruitment.numMinTroopRecruitment.Value = 0
        panTroopRecruitment.numSetVillageRelation.Value = panTroopRecruitment.numSetVillageRelation.Minimum
        panTroopRecruitment.numRelationPerTier.Value = panTroopRecruitment.numRelationPerTier.Minimum
        panTroopRecruitment.numChanceOfGettingHigherTier.Value = 0

        'Battle Prisoners
        panPrisoners.chkTavernKeepersBuyPrisoners.Checked = False
        panPrisoners.numPrisonerSellValue.Value = 0
        panPrisoners.numPrisonersPerLeadership.Value = 0
        panPrisoners.numPrisonerLordRansomChance.Value = 0
        panPrisoners.numPrisonerLordRansomTimer.Value = 0

        'Ammo
        panAmmo.numArenaArrows.Value = 0
        panAmmo.numArenaArrows2.Value = 0
        panAmmo.numArrows.Value = 0
        panAmmo.numBarbedArrows.Value = 0
        panAmmo.numBodkinArrows.Value = 0
        panAmmo.numBolts.Value = 0
        panAmmo.numDarts.Value = 0
        panAmmo.numHeavyThrowingAxes.Value = 0
        panAmmo.numJarids.Value = 0
        panAmmo.numJavelins.Value = 0
        panAmmo.numKhergitArrows.Value = 0
        panAmmo.numLightThrowingAxes.Value = 0
        panAmmo.numPracticeArrows.Value = 0
        panAmmo.numPracticeArrows2.Value = 0
        panAmmo.numPracticeBolts.Value = 0
        panAmmo.numPracticeBolts2.Value = 0
        panAmmo.numPracticeDaggers.Value = 0
        panAmmo.numPracticeDaggers2.Value = 0
        panAmmo.numPracticeJavelins.Value = 0
        panAmmo.numSteelBolts.Value = 0
        panAmmo.numThrowingAxes.Value = 0
        panAmmo.numThrowingDaggers.Value = 0
        panAmmo.numThrowingKnives.Value = 0
        panAmmo.numThrowingSpears.Value = 0
        panAmmo.numTutorialArrows.Value = 0
        panAmmo.numTutorialBolts.Value = 0
        panAmmo.numTutorialDaggers.Value = 0
        panAmmo.numWarDarts.Value = 0
        panAmmo.numCartridges.Value = 0

        'Troop Wages
        panTroopWages.numBaseWageModifier.Value = panTroopWages.numBaseWageModifier.Minimum
        panTroopWages.numCompanionMultiplier.Value = 0
        panTroopWages.numGarrisonDivider.Value = panTroopWages.numGarrisonDivider.Minimum
        panTroopWages.numMercenaryModifier.Value = panTroopWages.numMercenaryModifier.Minimum
        panTroopWages.numMountedModifier.Value = panTroopWages.numMountedModifier.Minimum
        panTroopWages.numReductionPerLeadership.Value = 0

        'Reputation/Lord Relation (Page 2)
        panReputationLord2.numAskForPardonAccept.Value = 0
        panReputationLord2.numAskForPardonReject.Value = 0
        panReputationLord2.numCaptureLordAccept.Value = 0
        panReputationLord2.numCaptureLordSuccess.Value = 0
        panReputationLord2.numCollectDebtAccept.Value = 0
        panReputationLord2.numCollectDebtSuccess.Value = 0
        panReputationLord2.numCollectTaxesAccept.Value = 0
        panReputationLord2.numCollectTaxesFailed.Value = 0
        panReputationLord2.numCollectTaxesSuccess.Value = 0
        panReputationLord2.numDeliverMessageEnemySuccess.Value = 0
        panReputationLord2.numDeliverMessageFriendSuccess.Value = 0
        panReputationLord2.numDeliverMessageReject.Value = 0
        panReputationLord2.numKillFugitiveAccept.Value = 0
        panReputationLord2.numKillFugitiveFailed.Value = 0
        panReputationLord2.numKillFugitiveSuccessNoReward.Value = 0
        panReputationLord2.numKillFugitiveSuccessReward.Value = 0
        panReputationLord2.numKillMerchantLetGo.Value = 0
        panReputationLord2.numKillMerchantSuccess.Value = 0
        panReputationLord2.numTrainTroopsAccept.Value = 0
        panReputationLord2.numTrainTroopsSuccess.Value = 0

        'Reputation/Lord Relation (Page 3)
        panReputationLord3.numBattleAttackFriend.Value = 0
        panReputationLord3.numBattleAvoid.Value = 0
        panReputationLord3.numBattleCallOffAttack.Value = 0
        panReputationLord3.numBattleSurrenderOrDie.Value = 0
        panReputationLord3.numBringCattleAccept.Value = 0
        panReputationLord3.numBringCattleSuccess.Value = 0
        panReputationLord3.numCaptureLordFree.Value = 0
        panReputationLord3.numCaptureLordPrisoner.Value = 0
        panReputationLord3.numJoinClaimant.Value = 0
        panReputationLord3.numLendCompanion.Value = 0
        panReputationLord3.numReportForCampaign.Value = 0
        panReputationLord3.numRescueLordFree.Value = 0
        panReputationLord3.numRescueLordPrisoner.Value = 0
        panReputationLord3.numScoutAccept.Value = 0
        panReputationLord3.numScoutSuccess.Value = 0

        'Tax Inefficiency
        panTaxInefficiency.numCentersRequiredAverage.Value = 0
        panTaxInefficiency.numCentersRequiredGood.Value = 0
        panTaxInefficiency.numCentersRequiredPoor.Value = 0
        panTaxInefficiency.numMaxInefficiency.Value = 0
        panTaxInefficiency.numPercentInefficiencyAverage.Value = 0
        panTaxInefficiency.numPercentInefficiencyGood.Value = 0
        panTaxInefficiency.numPercentInefficiencyPoor.Value = 0

        'Fief Income
        panFiefIncome.numBaseIncomeTown.Value = 0
        panFiefIncome.numBaseIncomeVillage.Value = 0
        panFiefIncome.numBaseIncomeCastle.Value = 0
        ' numDivider on this page resets to its Minimum rather than 0, like the troop recruitment
        ' divider above.
        panFiefIncome.numDivider.Value = panFiefIncome.numDivider.Minimum

        'Assigning Fiefs To Others
        panAssigningFiefs.numRelationGained.Value = 0
        panAssigningFiefs.numMinChange.Value = 0
        panAssigningFiefs.numMaxChange.Value = 0

        'Misc. Options
        panMisc.chkDisableStatLoss.Checked = False
        panMisc.numHoursToReadBook.Value = panMisc.numHoursToReadBook.Minimum
        panMisc.numMercenariesAvailableMin.Value = 0
        panMisc.numMercenariesAvailableMax.Value = 0
        panMisc.numMercenaryContractLengthInitial.Value = 0
        panMisc.numMercenaryContractLengthRenew.Value = 0
        panMisc.numRunAwayTime.Value = 0

        'Sieges
        panSieges.numLadderDivider.Value = panSieges.numLadderDivider.Minimum
        panSieges.numSiegeTowerMultiplier.Value = panSieges.numSiegeTowerMultiplier.Minimum
        panSieges.numSiegeTowerSpeedMultiplier.Value = panSieges.numSiegeTowerSpeedMultiplier.Minimum

        'Battle Map Size
        panBattleMapSize.numDesert.Value = panBattleMapSize.numDesert.Minimum
        panBattleMapSize.numDesertForest.Value = panBattleMapSize.numDesertForest.Minimum
        panBattleMapSize.numPlain.Value = panBattleMapSize.numPlain.Minimum
        panBattleMapSize.numPlainForest.Value = panBattleMapSize.numPlainForest.Minimum
        panBattleMapSize.numSnow.Value = panBattleMapSize.numSnow.Minimum
        panBattleMapSize.numSnowForest.Value = panBattleMapSize.numSnowForest.Minimum
        panBattleMapSize.numSteppe.Value = panBattleMapSize.numSteppe.Minimum
        panBattleMapSize.numSteppeForest.Value = panBattleMapSize.numSteppeForest.Minimum

        'Honor/Quests
        panHonorQuests.numCauseProvocation.Value = 0
        panHonorQuests.numDefeatBandits1.Value = 0
        panHonorQuests.numDefeatBandits2.Value = 0
        panHonorQuests.numDuelFailed.Value = 0
        panHonorQuests.numDuelSuccessNoReward.Value = 0
        panHonorQuests.numDuelSuccessReward.Value = 0
        panHonorQuests.numHuntDownFugitive.Value = 0
        panHonorQuests.numIncriminateRefuseSacrifice1.Value = 0
        panHonorQuests.numIncriminateRefuseSacrifice2.Value = 0
        panHonorQuests.numIncriminateReject.Value = 0
        panHonorQuests.numIncriminateSuccess.Value = 0
        panHonorQuests.numIntrigueAcceptBlame.Value = 0
        panHonorQuests.numIntrigueDeflectBlame.Value = 0
        panHonorQuests.numJoinFaction.Value = 0
        panHonorQuests.numMakePeace.Value = 0

        'Bandit Infestations
        panBanditInfestations.numBanditsMultiplier.Value = 0
        panBanditInfestations.numChanceForInfestation.Value = 0
        panBanditInfestations.numFarmersMax.Value = 0
        panBanditInfestations.numFarmersMin.Value = 0

        'Improvement Effects
        panImprovementEffects.numMillInitialProsperityIncrease.Value = 0
        panImprovementEffects.numMillPermanentProsperityIncrease.Value = 0
        panImprovementEffects.numSchoolRelationGained.Value = 0
        panImprovementEffects.numSchoolRelationGainInterval.Value = 0
        panImprovementEffects.numWatchTowerAdditionalLootingTime.Value = 0
        panImprovementEffects.numWatchTowerSpottingDistance.Value = 0

        'Recruit Prisoners
        panRecruitPrisoners.numModifier.Value = 0
        panRecruitPrisoners.numMoraleLost.Value = 0
        panRecruitPrisoners.numRecruitInterval.Value = 0

        'AI Lords
        panAILords.numBasePartySize.Value = 0
        panAILords.numBonusSizeForLeader.Value = 0
        panAILords.numBonusSizeForMarshall.Value = 0
        panAILords.numBonusSizeForEachCastle.Value = 0
        panAILords.numDivider.Value = 0
        panAILords.numLevelModifier.Value = 0
        panAILords.numRenownPerTroop.Value = 0
        panAILords.numSizePerLeadership.Value = 0

        'Prosperity (Village)
        panProsperityVillage.numCompleteDeliverCattle.Value = 0
        panProsperityVillage.numCompleteDeliverGrain.Value = 0
        panProsperityVillage.numFarmerGain.Value = 0
        panProsperityVillage.numFarmerGainChance.Value = 0
        panProsperityVillage.numGoldPerIncrease.Value = 0
        panProsperityVillage.numInfestedWithBandits.Value = 0
        panProsperityVillage.numLooted.Value = 0
        panProsperityVillage.numMinimumGold.Value = 0

        'Prosperity (General)
        panProsperityGeneral.numCaravanCheck1.Value = 0
        panProsperityGeneral.numCaravanCheck2.Value = 0
        panProsperityGeneral.numConqueredPlayerInvolved.Value = 0
        panProsperityGeneral.numConqueredPlayerNotInvolved.Value = 0
        panProsperityGeneral.numLossUnderSiege.Value = 0
        panProsperityGeneral.numLossUnderSiegeChance.Value = 0

        'How Fiefs Are Awarded
        panHowFiefsAreAwarded.num1Controversy.Value = 0
        panHowFiefsAreAwarded.num1RelationAssignedToSelf.Value = 0
        panHowFiefsAreAwarded.num2Controversy.Value = 0
        panHowFiefsAreAwarded.num2RenownPerCenterPoint.Value = 0
        panHowFiefsAreAwarded.num3Controversy.Value = 0
        panHowFiefsAreAwarded.num3MinimumRelationship.Value = 0
        panHowFiefsAreAwarded.num3RenownPerCenterPoint.Value = 0
        panHowFiefsAreAwarded.num4Controversy.Value = 0
        panHowFiefsAreAwarded.num4MinimumRelationship.Value = 0
        panHowFiefsAreAwarded.numNotAwardedCompensation.Value = 0
        panHowFiefsAreAwarded.numScoreTown.Value = 0
        panHowFiefsAreAwarded.numScoreVillageCastle.Value = 0

        'Tournament Frequency
        panTournamentFrequency.numChanceOfGettingTournament.Value = 0
        panTournamentFrequency.numMaxDays.Value = 0
        panTournamentFrequency.numMinDays.Value = 0
        panTournamentFrequency.numThresholdForAddingTournament.Value = 0

        'enterprise detail
        For Each wc As Object In panEnterpriseDetail.Controls
            If TypeOf (wc) Is NumericUpDown Then
                wc.value = GetMax(0, wc.minimum)
            End If
        Next

        'enterprise price
        For Each wc As Object In panEnterprisePrices.Controls
            If TypeOf (wc) Is NumericUpDown Then
                wc.value = GetMax(0, wc.minimum)
            End If
        Next

        'enterprise start
        For Each wc As Object In panEnterpriseStart.Controls
            If TypeOf (wc) Is NumericUpDown Then
                wc.value = GetMax(0, wc.minimum)
            End If
        Next

        'manage companions
        For Each wc As Object In panCompanionManagement.Controls
            If TypeOf (wc) Is CheckBox Then
                wc.checked = False
            End If
        Next
    End Sub
    ''' <summary>
    ''' Discards the current settings by binding Tweaks to a brand-new Tweak, so the tweak values go
    ''' back to whatever a freshly constructed Tweak holds. Any other variable still holding the old
    ''' instance keeps seeing the old values. ResetAllControlValues does not touch Tweaks, so
    ''' resetting the form and resetting the settings are separate calls.
    ''' </summary>
    Public Sub ResetAllTweakValues()
        'Create a new instance of the tweaks class
        Tweaks = Nothing
        Tweaks = New Tweak
    End Sub

    ''' <summary>
    ''' Writes all edited module files, passing okToBackupConversation straight to BackupFiles.
    ''' Nothing here catches exceptions. If a Create call or a copy throws, the later steps and the
    ''' success message are skipped, and TEMP files already written stay in modulePath.
    ''' </summary>
    Public Sub SaveAllFiles(ByVal okToBackupConversation As Boolean)
        'The order in which the files are saved is slightly important.

        BackupFiles(okToBackupConversation)

        'If everything checks out so far, start building the TEMP files in the module folder.

        If continueSave = True Then
            ' All thirteen Create calls finish before CopyFilesOver runs, so an exception during
            ' this phase happens before any live file in modulePath is overwritten by a copy.
            CreateMENUS()
            CreateCONVERSATION()
            CreatePARTY_TEMPLATES()
            CreateSCRIPTS()
            CreateSIMPLE_TRIGGERS()
            CreateTROOPS()
            CreateFACTIONS()
            CreateITEM_KINDS_TEST()
            CreatePRESENTATIONS()
            CreateSCENES()
            CreateTRIGGERS()
            CreateSKILLS()
            CreateMISSION_TEMPLATES()

            'copy the TEMP files over old files, getting rid of the TEMP at the end of the filename.
            CopyFilesOver()
            ' Deleting has to come after the copies, because the TEMP files are the copy sources.
            DeleteTempFiles()

            'It may seem stupid, but it's a nice bit of user feedback.
            MsgBox("Save completed successfully!", MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Overwrites each live module file in modulePath with its TEMP counterpart, one at a time, in
    ''' the same order as the Create calls. FileCopy replaces an existing destination and throws if
    ''' a TEMP source is missing or a destination is locked. With no Try here, a failure midway
    ''' leaves the earlier files already replaced and the later ones unchanged. Each path is
    ''' modulePath plus a backslash and the file name.
    ''' </summary>
    Public Sub CopyFilesOver()
        FileCopy(modulePath & "\menusTEMP.txt", modulePath & "\menus.txt")
        FileCopy(modulePath & "\conversationTEMP.txt", modulePath & "\conversation.txt")
        FileCopy(modulePath & "\party_templatesTEMP.txt", modulePath & "\party_templates.txt")
        FileCopy(modulePath & "\scriptsTEMP.txt", modulePath & "\scripts.txt")
        FileCopy(modulePath & "\simple_triggersTEMP.txt", modulePath & "\simple_triggers.txt")
        FileCopy(modulePath & "\troopsTEMP.txt", modulePath & "\troops.txt")
        FileCopy(modulePath & "\factionsTEMP.txt", modulePath & "\factions.txt")
        ' The item kinds pair is item_kinds1TEMP.txt to item_kinds1.txt. The names in this list
        ' must match the files the Create methods produce and the ones DeleteTempFiles removes.
        FileCopy(modulePath & "\item_kinds1TEMP.txt", modulePath & "\item_kinds1.txt")
        FileCopy(modulePath & "\presentationsTEMP.txt", modulePath & "\presentations.txt")
        FileCopy(modulePath & "\scenesTEMP.txt", modulePath & "\scenes.txt")
        FileCopy(modulePath & "\triggersTEMP.txt", modulePath & "\triggers.txt")
        FileCopy(modulePath & "\skillsTEMP.txt", modulePath & "\skills.txt")
        FileCopy(modulePath & "\mission_templatesTEMP.txt", modulePath & "\mission_templates.txt")
    End Sub

    ''' <summary>
    ''' Removes the thirteen TEMP files after a save. All deletions share one Try with an empty
    ''' Catch, so the first delete that throws, for example on a file that is absent, ends the
    ''' method quietly. The TEMP files listed after it are then left in place.
    ''' </summary>
    Public Sub DeleteTempFiles()
        Try
            My.Computer.FileSystem.DeleteFile(modulePath & "\menusTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath & "\conversationTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath & "\party_templatesTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath & "\scriptsTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath & "\simple_triggersTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath & "\troopsTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath & "\factionsTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath & "\item_kinds1TEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath & "\presentationsTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath & "\scenesTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath & "\triggersTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath & "\skillsTEMP.txt")
            My.Computer.FileSystem.DeleteFile(modulePath & "\mission_templatesTEMP.txt")
        Catch
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shows the About form modally, with this form as owner, through the VB default form
        ' instance; the handler does not return until that dialog is closed.
        About.ShowDialog(Me)
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        About.ShowDialog(Me)
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Selects the first root node of treeMenu; Nodes(0) throws ArgumentOutOfRangeException if
        ' the tree has no nodes.
        treeMenu.SelectedNode = treeMenu.Nodes(0)
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        MsgBox("Sorry! The help menu is still a work in progress!", MsgBoxStyle.Exclamation)
    End Sub

    Private Sub btnLoadModule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadModuleVanilla.Click
        ' Each load handler sets warbandModule and wfasModule before calling
        ' panSettings.LoadModule, and at most one of the two is ever True. This button leaves both
        ' False, the Warband button sets only warbandModule, and the WFAS button sets only
        ' wfasModule.
        warbandModule = False
        wfasModule = False
        loadSuccessful = panSettings.LoadModule()
    End Sub

    Private Sub btnLoadModuleWarband_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadModuleWarband.Click
        warbandModule = True
        wfasModule = False
        ' The value returned by LoadModule is stored in loadSuccessful, replacing the result of
        ' any earlier load.
        loadSuccessful = panSettings.LoadModule()
    End Sub

    Private Sub btnLoadModuleWFAS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadModuleWFAS.Click
        warbandModule = False
        wfasModule = True
        loadSuccessful = panSettings.LoadModule()
    End Sub

    ''' <summary>
    ''' Parses a base-16 string: "1A" gives 26 and "FF" gives 255. Convert.ToInt32 with base 16
    ''' reads up to eight hex digits as a 32-bit two's-complement pattern, so "FFFFFFFF" gives -1,
    ''' and it also accepts a leading 0x.
    ''' </summary>
    Public Function ConvertHexToDecimal(ByVal hex As String) As Integer
        Try
            Return Convert.ToInt32(hex, 16)
        Catch ex As Exception
            ' Any parse failure, such as a non-hex character, an empty string or more than eight
            ' digits, returns 0, which callers cannot tell apart from a real "0".
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Formats an Integer as uppercase hex with no prefix or padding: 26 gives "1A", 0 gives "0",
    ''' and -1 gives "FFFFFFFF", which ConvertHexToDecimal turns back into -1.
    ''' </summary>
    Public Function ConvertDecimalToHex(ByVal int As Integer) As String
        Return int.ToString("X")
    End Function

    ''' <summary>
    ''' Maps a skill number string to an attribute name. The two accepted values for each name are
    ''' 16 apart, 0–3 and 16–19, matching what ConvertSkillTextToNum returns with isPartySkill False
    ''' and True. The match is on the exact string, so "17" gives "Agility" but "017" or " 17" fall
    ''' through to an empty string, as does any other number.
    ''' </summary>
    Public Function ConvertSkillNumToText(ByVal skillNum As String) As String
        If skillNum = "0" Or skillNum = "16" Then
            Return "Strength"
        ElseIf skillNum = "1" Or skillNum = "17" Then
            Return "Agility"
        ElseIf skillNum = "2" Or skillNum = "18" Then
            Return "Intelligence"
        ElseIf skillNum = "3" Or skillNum = "19" Then
            Return "Charisma"
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Inverse of ConvertSkillNumToText: isPartySkill selects the code 16 higher, so
    ''' ("Intelligence", False) gives 2 and ("Intelligence", True) gives 18. Round trip example:
    ''' ("Agility", True) gives 17, and ConvertSkillNumToText("17") gives "Agility" again. The name
    ''' must match one of the four literals exactly.
    ''' </summary>
    Public Function ConvertSkillTextToNum(ByVal skillText As String, ByVal isPartySkill As Boolean) As Integer
        If skillText = "Strength" Then
            If Not isPartySkill Then
                Return 0
            Else
                Return 16
            End If
        ElseIf skillText = "Agility" Then
            If Not isPartySkill Then
                Return 1
            Else
                Return 17
            End If
        ElseIf skillText = "Intelligence" Then
            If Not isPartySkill Then
                Return 2
            Else
                Return 18
            End If
        ElseIf skillText = "Charisma" Then
            If Not isPartySkill Then
                Return 3
            Else
                Return 19
            End If
        Else
            ' Unrecognised text returns 0, the same value as ("Strength", False), so an unknown
            ' name is silently treated as Strength even when isPartySkill is True.
            Return 0
        End If
    End Function

End Class
End Namespace
