' Greys out the input controls on the form's setting panels so the user cannot edit them. Most
' controls are reached through each panel's named NumericUpDown or CheckBox fields, one assignment
' per control. For panPartySize, the three enterprise panels and panCompanionManagement, it
' instead loops over the panel's Controls collection and filters by type. Each step sets Enabled
' to False only, and nothing here sets any control back to True.
Namespace TweakMB
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The assignments do not depend on each other, so their order does not matter, and calling the
    ''' method again changes nothing. If any panel field were Nothing, the resulting
    ''' NullReferenceException would stop the method partway, leaving the earlier controls disabled
    ''' and the later ones still editable.
    ''' </summary>
    Public Sub DisableAllControls()
        ' Disabling a NumericUpDown blocks user input but keeps its Value, so the numbers stay on
        ' screen and code can still read or set them.
        panArena.numBet1.Enabled = False
        panArena.numBet2.Enabled = False
        panArena.numBet3.Enabled = False
        panArena.numBet4.Enabled = False
        panArena.numBet5.Enabled = False
        panArena.numMeleeReward1.Enabled = False
        panArena.numMeleeReward2.Enabled = False
        panArena.numMeleeReward3.Enabled = False
        panArena.numMeleeReward4.Enabled = False
        panArena.numMeleeReward5.Enabled = False
        panArena.numMeleeToDefeat1.Enabled = False
        panArena.numMeleeToDefeat2.Enabled = False
        panArena.numMeleeToDefeat3.Enabled = False
        panArena.numMeleeToDefeat4.Enabled = False
        ' Arena controls are listed by name, so a new control added to panArena stays enabled
        ' unless a line for it is added here.
        panArena.numRenown.Enabled = False
        panArena.numRelationGainedWithTown.Enabled = False
        panArena.numXPGained.Enabled = False

        ' A disabled CheckBox keeps its Checked state, so these options still show their current
        ' setting while locked.
        panCattle.chkCattleMoveType.Enabled = False
        panCattle.chkCattleMoveSpeed.Enabled = False
        panEnemyLordEscapeCaptureRates.numCheckInterval.Enabled = False
        panEnemyLordEscapeCaptureRates.numLordEscapePartyRate.Enabled = False
        panEnemyLordEscapeCaptureRates.numLordEscapeRateAfterBattle.Enabled = False
        panEnemyLordEscapeCaptureRates.numLordEscapeTownNoTowerRate.Enabled = False
        panEnemyLordEscapeCaptureRates.numLordEscapeTownWithTowerRate.Enabled = False
        panFoodConsumption.numFoodInterval.Enabled = False
        panFoodConsumption.numTroopsFed.Enabled = False
        ' Only direct children of panPartySize are visited, so a control inside a nested GroupBox
        ' or Panel is not reached. Both NumericUpDown and CheckBox match, and other types such as
        ' labels are left alone. For example, a Label, two NumericUpDowns and a CheckBox end up as
        ' three disabled inputs and an unchanged label. VB names are case-insensitive, so the
        ' lowercase enabled reaches the Enabled property.
        For Each c In panPartySize.Controls : If TypeOf c Is NumericUpDown Or TypeOf c Is CheckBox Then c.enabled = False
        Next

        ' The village improvement and recruitment controls below are also named one by one, so
        ' their coverage depends on this list matching the panels.
        panVillageImprovements.numBuildSpeed.Enabled = False
        panVillageImprovements.numDaysAdded.Enabled = False
        panVillageImprovements.numEngiEffect.Enabled = False
        panVillageImprovements.numEngiSkillLevel.Enabled = False
        panTroopRecruitment.numLargeRecruitmentAdd.Enabled = False
        panTroopRecruitment.numLargeRecruitmentDivider.Enabled = False
        panTroopRecruitment.numMaxTroopsSmallRecruitment.Enabled = False
        panTroopRecruitment.numMinRelationForLargeRecruitment.Enabled = False
        panTroopRecruitment.numMinTroopRecruitment.Enabled = False
        panTroopRecruitment.numSetVillageRelation.Enabled = False
        panTroopRecruitment.numRelationPerTier.Enabled = False
        panTroopRecruitment.numChanceOfGettingHigherTier.Enabled = False
        ' All four prisoner settings are locked together with the recruitment block, so no
        ' prisoner value stays editable on its own.
        panPrisoners.numPrisonerSellValue.Enabled = False
        panPrisoners.numPrisonersPerLeadership.Enabled = False
        panPrisoners.numPrisonerLordRansomChance.Enabled = False
        panPrisoners.numPrisonerLordRansomTimer.Enabled = False

        ' The ammo panel has many similar NumericUpDowns but is listed field by field rather than
        ' looped. Any control on panAmmo that is missing from this list keeps accepting input.
        panAmmo.numArenaArrows.Enabled = False
        panAmmo.numArenaArrows2.Enabled = False
        panAmmo.numArrows.Enabled = False
        panAmmo.numBarbedArrows.Enabled = False
        panAmmo.numBodkinArrows.Enabled = False
        panAmmo.numBolts.Enabled = False
        panAmmo.numDarts.Enabled = False
        panAmmo.numHeavyThrowingAxes.Enabled = False
        panAmmo.numJarids.Enabled = False
        panAmmo.numJavelins.Enabled = False
        panAmmo.numKhergitArrows.Enabled = False
        panAmmo.numLightThrowingAxes.Enabled = False
        panAmmo.numPracticeArrows.Enabled = False
        panAmmo.numPracticeArrows2.Enabled = False
        panAmmo.numPracticeBolts.Enabled = False
        panAmmo.numPracticeBolts2.Enabled = False
        panAmmo.numPracticeDaggers.Enabled = False
        panAmmo.numPracticeDaggers2.Enabled = False
        panAmmo.numPracticeJavelins.Enabled = False
        panAmmo.numSteelBolts.Enabled = False
        panAmmo.numThrowingAxes.Enabled = False
        panAmmo.numThrowingDaggers.Enabled = False
        panAmmo.numThrowingKnives.Enabled = False
        panAmmo.numThrowingSpears.Enabled = False
        panAmmo.numTutorialArrows.Enabled = False
        panAmmo.numTutorialBolts.Enabled = False
        panAmmo.numTutorialDaggers.Enabled = False
        panAmmo.numWarDarts.Enabled = False
        panAmmo.numCartridges.Enabled = False

        ' Wage and tax settings are separate panels but are disabled in one run, so both appear
        ' locked at once.
        panTroopWages.numBaseWageModifier.Enabled = False
        panTroopWages.numCompanionMultiplier.Enabled = False
        panTroopWages.numGarrisonDivider.Enabled = False
        panTroopWages.numMercenaryModifier.Enabled = False
        panTroopWages.numMountedModifier.Enabled = False
        panTroopWages.numReductionPerLeadership.Enabled = False
        panTaxInefficiency.numCentersRequiredAverage.Enabled = False
        panTaxInefficiency.numCentersRequiredGood.Enabled = False
        panTaxInefficiency.numCentersRequiredPoor.Enabled = False
        panTaxInefficiency.numMaxInefficiency.Enabled = False
        panTaxInefficiency.numPercentInefficiencyAverage.Enabled = False
        panTaxInefficiency.numPercentInefficiencyGood.Enabled = False
        panTaxInefficiency.numPercentInefficiencyPoor.Enabled = False

        ' The name numDivider appears on both panFiefIncome and panAILords. These are separate
        ' fields of different panels, and each is disabled on its own line.
        panFiefIncome.numBaseIncomeTown.Enabled = False
        panFiefIncome.numBaseIncomeVillage.Enabled = False
        panFiefIncome.numBaseIncomeCastle.Enabled = False
        panFiefIncome.numDivider.Enabled = False
        panFiefIncome.numProsperity.Enabled = False
        panAssigningFiefs.numRelationGained.Enabled = False
        panAssigningFiefs.numMinChange.Enabled = False
        panAssigningFiefs.numMaxChange.Enabled = False
        ' panMisc mixes one CheckBox with NumericUpDowns, and both kinds are disabled by name here
        ' rather than through a type filter.
        panMisc.chkDisableStatLoss.Enabled = False
        panMisc.numHoursToReadBook.Enabled = False
        panMisc.numMercenariesAvailableMin.Enabled = False
        panMisc.numMercenariesAvailableMax.Enabled = False
        panMisc.numMercenaryContractLengthInitial.Enabled = False
        panMisc.numMercenaryContractLengthRenew.Enabled = False
        panMisc.numRunAwayTime.Enabled = False

        panSieges.numEngiSkill.Enabled = False
        panSieges.numLadderDivider.Enabled = False
        panSieges.numSiegeTowerMultiplier.Enabled = False
        panSieges.numSiegeTowerSpeedMultiplier.Enabled = False

        ' Each terrain entry, forested or not, has its own control, and all eight are named
        ' explicitly.
        panBattleMapSize.numDesert.Enabled = False
        panBattleMapSize.numDesertForest.Enabled = False
        panBattleMapSize.numPlain.Enabled = False
        panBattleMapSize.numPlainForest.Enabled = False
        panBattleMapSize.numSnow.Enabled = False
        panBattleMapSize.numSnowForest.Enabled = False
        panBattleMapSize.numSteppe.Enabled = False
        panBattleMapSize.numSteppeForest.Enabled = False

        ' The honor quest values are disabled by name, which keeps fields such as the two
        ' DefeatBandits and two IncriminateRefuseSacrifice controls distinct.
        panHonorQuests.numCauseProvocation.Enabled = False
        panHonorQuests.numDefeatBandits1.Enabled = False
        panHonorQuests.numDefeatBandits2.Enabled = False
        panHonorQuests.numDuelFailed.Enabled = False
        panHonorQuests.numDuelSuccessNoReward.Enabled = False
        panHonorQuests.numDuelSuccessReward.Enabled = False
        panHonorQuests.numHuntDownFugitive.Enabled = False
        panHonorQuests.numIncriminateRefuseSacrifice1.Enabled = False
        panHonorQuests.numIncriminateRefuseSacrifice2.Enabled = False
        panHonorQuests.numIncriminateReject.Enabled = False
        panHonorQuests.numIncriminateSuccess.Enabled = False
        panHonorQuests.numIntrigueAcceptBlame.Enabled = False
        panHonorQuests.numIntrigueDeflectBlame.Enabled = False
        panHonorQuests.numJoinFaction.Enabled = False
        panHonorQuests.numMakePeace.Enabled = False

        panBanditInfestations.numBanditsMultiplier.Enabled = False
        panBanditInfestations.numChanceForInfestation.Enabled = False
        panBanditInfestations.numFarmersMax.Enabled = False
        panBanditInfestations.numFarmersMin.Enabled = False
        panImprovementEffects.numMillInitialProsperityIncrease.Enabled = False
        panImprovementEffects.numMillPermanentProsperityIncrease.Enabled = False
        panImprovementEffects.numSchoolRelationGained.Enabled = False
        panImprovementEffects.numSchoolRelationGainInterval.Enabled = False
        panImprovementEffects.numWatchTowerAdditionalLootingTime.Enabled = False
        panImprovementEffects.numWatchTowerSpottingDistance.Enabled = False

        panRecruitPrisoners.numModifier.Enabled = False
        panRecruitPrisoners.numMoraleLost.Enabled = False
        panRecruitPrisoners.numRecruitInterval.Enabled = False

        ' The AI lord party size inputs are all locked together, so none of them can be edited on
        ' its own.
        panAILords.numBasePartySize.Enabled = False
        panAILords.numBonusSizeForLeader.Enabled = False
        panAILords.numBonusSizeForMarshall.Enabled = False
        panAILords.numBonusSizeForEachCastle.Enabled = False
        panAILords.numDivider.Enabled = False
        panAILords.numLevelModifier.Enabled = False
        panAILords.numRenownPerTroop.Enabled = False
        panAILords.numSizePerLeadership.Enabled = False

        panProsperityVillage.numCompleteDeliverCattle.Enabled = False
        panProsperityVillage.numCompleteDeliverGrain.Enabled = False
        panProsperityVillage.numFarmerGain.Enabled = False
        panProsperityVillage.numFarmerGainChance.Enabled = False
        panProsperityVillage.numGoldPerIncrease.Enabled = False
        panProsperityVillage.numInfestedWithBandits.Enabled = False
        panProsperityVillage.numLooted.Enabled = False
        panProsperityVillage.numMinimumGold.Enabled = False

        panProsperityGeneral.numCaravanCheck1.Enabled = False
        panProsperityGeneral.numCaravanCheck2.Enabled = False
        panProsperityGeneral.numConqueredPlayerInvolved.Enabled = False
        panProsperityGeneral.numConqueredPlayerNotInvolved.Enabled = False
        panProsperityGeneral.numLossUnderSiege.Enabled = False
        panProsperityGeneral.numLossUnderSiegeChance.Enabled = False

        ' Fields with prefixes num1 to num4 on panHowFiefsAreAwarded are listed individually, and
        ' each prefix group is disabled together with the shared score controls.
        panHowFiefsAreAwarded.num1Controversy.Enabled = False
        panHowFiefsAreAwarded.num1RelationAssignedToSelf.Enabled = False
        panHowFiefsAreAwarded.num2Controversy.Enabled = False
        panHowFiefsAreAwarded.num2RenownPerCenterPoint.Enabled = False
        panHowFiefsAreAwarded.num3Controversy.Enabled = False
        panHowFiefsAreAwarded.num3MinimumRelationship.Enabled = False
        panHowFiefsAreAwarded.num3RenownPerCenterPoint.Enabled = False
        panHowFiefsAreAwarded.num4Controversy.Enabled = False
        panHowFiefsAreAwarded.num4MinimumRelationship.Enabled = False
        panHowFiefsAreAwarded.numNotAwardedCompensation.Enabled = False
        panHowFiefsAreAwarded.numScoreTown.Enabled = False
        panHowFiefsAreAwarded.numScoreVillageCastle.Enabled = False
        panTournamentFrequency.numChanceOfGettingTournament.Enabled = False
        panTournamentFrequency.numMaxDays.Enabled = False
        panTournamentFrequency.numMinDays.Enabled = False
        panTournamentFrequency.numThresholdForAddingTournament.Enabled = False
        ' The enterprise loops match NumericUpDown only, so any CheckBox on these three panels
        ' stays enabled. Nested containers are not searched.
        For Each c In panEnterpriseDetail.Controls : If TypeOf c Is NumericUpDown Then c.enabled = False
        Next
        For Each c In panEnterprisePrices.Controls : If TypeOf c Is NumericUpDown Then c.enabled = False
        Next
        For Each c In panEnterpriseStart.Controls : If TypeOf c Is NumericUpDown Then c.enabled = False
        Next
        ' panCompanionManagement is filtered to CheckBox only, so any NumericUpDown placed
        ' directly on that panel keeps accepting input.
        For Each c In panCompanionManagement.Controls : If TypeOf c Is CheckBox Then c.enabled = False
        Next
    End Sub

End Class
End Namespace
