' Returns every settings control on the main form to a blank baseline by writing straight to the
' controls held on each settings panel. Numeric inputs go to 0, or to their own Minimum where the
' code names it, and check boxes are cleared. Named controls are reset one by one first. The
' enterprise and companion panels are then swept generically by walking their child control lists,
' so controls added to those panels are picked up without listing them here.
Namespace MB_test
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works purely by side effect on controls: it returns nothing and touches no settings data
    ''' outside the controls. Each assignment to Value or Checked raises that control's ValueChanged
    ''' or CheckedChanged event when the value actually changes. Any handlers attached to these
    ''' controls therefore run during the reset, one control at a time, in the order written here.
    ''' </summary>
    Public Sub ResetAllControlValues()
        ' Assigning NumericUpDown.Value outside Minimum..Maximum throws
        ' ArgumentOutOfRangeException. Every plain assignment of 0 in this method therefore relies
        ' on 0 lying inside that control's range. A control whose range is raised above 0 has to
        ' switch to the Minimum pattern used further down.
        panArena.numBet1.Value = 0
        panArena.numBet2.Value = 0
        panArena.numBet3.Value = 0
        panArena.numBet4.Value = 0
        panArena.numBet5.Value = 0
        ' Reward slots 1 to 5 are cleared just like the bet slots; each control is independent, so
        ' the order among them does not matter.
        panArena.numMeleeReward1.Value = 0
        panArena.numMeleeReward2.Value = 0
        panArena.numMeleeReward3.Value = 0
        panArena.numMeleeReward4.Value = 0
        panArena.numMeleeReward5.Value = 0
        panArena.numRenown.Value = 0
        panArena.numRelationGainedWithTown.Value = 0
        panArena.numXPGained.Value = 0
        ' Check boxes have no range, so False is always accepted; every flag reset in this method
        ' ends unchecked.
        panCattle.chkCattleMoveType.Checked = False
        panCattle.chkCattleMoveSpeed.Checked = False
        ' The escape and capture settings, including the check interval, are all cleared to zero.
        ' No order is needed among them because nothing here reads one value to set another.
        panEnemyLordEscapeCaptureRates.numCheckInterval.Value = 0
        panEnemyLordEscapeCaptureRates.numLordEscapePartyRate.Value = 0
        panEnemyLordEscapeCaptureRates.numLordEscapeRateAfterBattle.Value = 0
        panEnemyLordEscapeCaptureRates.numLordEscapeTownNoTowerRate.Value = 0
        panEnemyLordEscapeCaptureRates.numLordEscapeTownWithTowerRate.Value = 0
        panFoodConsumption.numFoodInterval.Value = 0
        panFoodConsumption.numTroopsFed.Value = 0
        panPartySize.numBasePartySize.Value = 0
        panPartySize.numMoraleLostPerHero.Value = 0
        panPartySize.numMoralePerLeadershipKing.Value = 0
        panPartySize.numMoralePerLeadershipNotKing.Value = 0
        panPartySize.numRenownPerTroop.Value = 0
        panPartySize.numSizePerLeadership.Value = 0
        panPartySize.numPayTroopsTimer.Value = 0
        ' Bandit limits are written Max before Min for each group. Both end at 0, so every minimum
        ' equals its maximum once the reset finishes.
        panPartySizeBandits.numForestBanditsMax.Value = 0
        panPartySizeBandits.numForestBanditsMin.Value = 0
        panPartySizeBandits.numLootersMax.Value = 0
        panPartySizeBandits.numLootersMin.Value = 0
        panPartySizeBandits.numManhuntersMax.Value = 0
        panPartySizeBandits.numManhuntersMin.Value = 0
        panPartySizeBandits.numMountainBanditsMax.Value = 0
        panPartySizeBandits.numMountainBanditsMin.Value = 0
        panPartySizeBandits.numSeaRaidersMax.Value = 0
        panPartySizeBandits.numSeaRaidersMin.Value = 0
        panPartySizeBandits.numSteppeBanditsMax.Value = 0
        panPartySizeBandits.numSteppeBanditsMin.Value = 0
        panPartySizeBandits.numTundraBanditsMax.Value = 0
        panPartySizeBandits.numTundraBanditsMin.Value = 0
        panPartySizeBandits.numDesertBanditsMax.Value = 0
        panPartySizeBandits.numDesertBanditsMin.Value = 0
        ' Party counts for each bandit group are cleared after all the size limits.
        panPartySizeBandits.numDesertBanditsParties.Value = 0
        panPartySizeBandits.numForestBanditsParties.Value = 0
        panPartySizeBandits.numLootersParties.Value = 0
        panPartySizeBandits.numMountainBanditsParties.Value = 0
        panPartySizeBandits.numSeaRaidersParties.Value = 0
        panPartySizeBandits.numSteppeBanditsParties.Value = 0
        panPartySizeBandits.numTundraBanditsParties.Value = 0
        panPartySizeBandits.numSpawnTime.Value = 0
        ' Mayor quest values are cleared together with this panel's meeting flag below.
        panQuestsMayor.numDealWithLooters.Value = 0
        panQuestsMayor.numDealWithNightBandits.Value = 0
        panQuestsMayor.numDeliverWineToTown.Value = 0
        panQuestsMayor.numKidnappedGirl.Value = 0
        panQuestsMayor.numMoveCattle.Value = 0
        panQuestsMayor.numPersuadePeace.Value = 0
        panQuestsMayor.numTroublesomeBandits.Value = 0
        ' The mayor and village panels each carry their own control named chkAddMeetToMenu, and
        ' both are cleared.
        panQuestsMayor.chkAddMeetToMenu.Checked = False
        panQuestsVillage.numIntervalDeliverCattle.Value = 0
        panQuestsVillage.numIntervalDeliverGrain.Value = 0
        panQuestsVillage.numIntervalTrainVillagers.Value = 0
        panQuestsVillage.chkEldersRepeat.Checked = False
        panQuestsVillage.chkAddMeetToMenu.Checked = False
        panQuestsLady.numDeliverMessageToPrisonerLord.Value = 0
        panQuestsLady.numDuelForLady.Value = 0
        panQuestsLady.numRescueLord.Value = 0
        panQuestsLord.numBringBackSerfs.Value = 0
        panQuestsLord.numCaptureEnemyLord.Value = 0
        panQuestsLord.numCapturePrisoners.Value = 0
        panQuestsLord.numCollectDebt.Value = 0
        panQuestsLord.numCollectTaxes.Value = 0
        panQuestsLord.numDeliverMessage.Value = 0
        panQuestsLord.numEscortLady.Value = 0
        panQuestsLord.numFollowSpy.Value = 0
        panQuestsLord.numHuntDownFugitive.Value = 0
        panQuestsLord.numIncriminateCommander.Value = 0
        panQuestsLord.numKillMerchant.Value = 0
        panQuestsLord.numLendCompanion.Value = 0
        panQuestsLord.numLendSurgeon.Value = 0
        panQuestsLord.numMeetSpy.Value = 0
        panQuestsLord.numRaidCaravan.Value = 0
        panQuestsLord.numTrainTroops.Value = 0
        panVillageImprovements.numBuildSpeed.Value = 0
        panVillageImprovements.numDaysAdded.Value = 0
        panVillageImprovements.numEngiEffect.Value = 0
        panVillageImprovements.numEngiSkillLevel.Value = 0
        panTroopRecruitment.numLargeRecruitmentAdd.Value = 0
        ' The large recruitment divider is set to its Minimum rather than 0. NumericUpDown keeps
        ' Minimum no greater than Maximum, so Minimum is always an accepted Value and this line
        ' cannot throw, whatever range the designer gives the control. With Minimum 1, it ends at
        ' 1.
        panTroopRecruitment.numLargeRecruitmentDivider.Value = panTroopRecruitment.numLargeRecruitmentDivider.Minimum
        panTroopRecruitment.numMaxTroopsSmallRecruitment.Value = 0
        panTroopRecruitment.numMinRelationForLargeRecruitment.Value = 0
        panTroopRecruitment.numMinTroopRecruitment.Value = 0
        ' These relation settings also reset to their Minimum. If Minimum is -100, the control
        ' ends at -100 rather than 0, unlike the neighbouring inputs that are zeroed.
        panTroopRecruitment.numSetVillageRelation.Value = panTroopRecruitment.numSetVillageRelation.Minimum
        panTroopRecruitment.numRelationPerTier.Value = panTroopRecruitment.numRelationPerTier.Minimum
        panTroopRecruitment.numChanceOfGettingHigherTier.Value = 0
        panPrisoners.chkTavernKeepersBuyPrisoners.Checked = False
        panPrisoners.numPrisonerSellValue.Value = 0
        panPrisoners.numPrisonersPerLeadership.Value = 0
        panPrisoners.numPrisonerLordRansomChance.Value = 0
        panPrisoners.numPrisonerLordRansomTimer.Value = 0
        ' Ammo counts for every listed projectile type, including the practice and tutorial
        ' variants, go to 0.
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
        ' The wage modifiers and the garrison divider take their Minimum, while the companion
        ' multiplier and the leadership reduction take 0. The pattern a control uses decides
        ' whether its reset value follows the designer's range.
        panTroopWages.numBaseWageModifier.Value = panTroopWages.numBaseWageModifier.Minimum
        panTroopWages.numCompanionMultiplier.Value = 0
        panTroopWages.numGarrisonDivider.Value = panTroopWages.numGarrisonDivider.Minimum
        panTroopWages.numMercenaryModifier.Value = panTroopWages.numMercenaryModifier.Minimum
        panTroopWages.numMountedModifier.Value = panTroopWages.numMountedModifier.Minimum
        panTroopWages.numReductionPerLeadership.Value = 0
        ' The village, town, lady and three lord reputation panels are reset entirely to 0, so
        ' every one of their ranges must include 0.
        panReputationVillage.numDeliverCattleAccept.Value = 0
        panReputationVillage.numDeliverCattleSuccess.Value = 0
        panReputationVillage.numDeliverGrainAccept.Value = 0
        panReputationVillage.numDeliverGrainSuccess.Value = 0
        panReputationVillage.numTrainPeasantsAccept.Value = 0
        panReputationTown.numBringPeaceAcceptMoney.Value = 0
        panReputationTown.numBringPeaceDeclineMoney.Value = 0
        panReputationTown.numBuyDrinks.Value = 0
        panReputationTown.numDeliverWineSuccess.Value = 0
        panReputationTown.numEscortCaravanSuccess.Value = 0
        panReputationTown.numKidnappedGirlSuccess.Value = 0
        panReputationTown.numLootersSuccess.Value = 0
        panReputationTown.numMoveCattleSuccess.Value = 0
        panReputationTown.numNightBanditsSuccess.Value = 0
        panReputationTown.numTroublesomeBanditsSuccess.Value = 0
        panReputationLady.numDuelAccept.Value = 0
        panReputationLady.numDuelFailed.Value = 0
        panReputationLady.numDuelReject.Value = 0
        panReputationLady.numDuelSuccess.Value = 0
        panReputationLady.numEscortLadySuccess.Value = 0
        panReputationLady.numRescueLordSuccess.Value = 0
        panReputationLord1.numDealWithBanditsAccept.Value = 0
        panReputationLord1.numDealWithBanditsFailed.Value = 0
        panReputationLord1.numDealWithBanditsSuccess.Value = 0
        panReputationLord1.numFollowSpyAccept.Value = 0
        panReputationLord1.numFollowSpyCaptureBoth.Value = 0
        panReputationLord1.numFollowSpyCaptureFacilitator.Value = 0
        panReputationLord1.numFollowSpyCaptureNeither.Value = 0
        panReputationLord1.numFollowSpyCaptureSpy.Value = 0
        panReputationLord1.numIncriminateCommanderAccept.Value = 0
        panReputationLord1.numIncriminateCommanderFailed.Value = 0
        panReputationLord1.numIncriminateCommanderReject.Value = 0
        panReputationLord1.numIncriminateCommanderSuccess.Value = 0
        panReputationLord1.numMeetSpyAccept.Value = 0
        panReputationLord1.numMeetSpySuccess.Value = 0
        panReputationLord1.numRaidCaravanSuccess.Value = 0
        panReputationLord1.numSerfsFailed.Value = 0
        panReputationLord1.numSerfsLetGo.Value = 0
        panReputationLord1.numSerfsSuccess.Value = 0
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
        ' Tax inefficiency thresholds and percentages are cleared together; none is derived from
        ' another here.
        panTaxInefficiency.numCentersRequiredAverage.Value = 0
        panTaxInefficiency.numCentersRequiredGood.Value = 0
        panTaxInefficiency.numCentersRequiredPoor.Value = 0
        panTaxInefficiency.numMaxInefficiency.Value = 0
        panTaxInefficiency.numPercentInefficiencyAverage.Value = 0
        panTaxInefficiency.numPercentInefficiencyGood.Value = 0
        panTaxInefficiency.numPercentInefficiencyPoor.Value = 0
        panFiefIncome.numBaseIncomeTown.Value = 0
        panFiefIncome.numBaseIncomeVillage.Value = 0
        panFiefIncome.numBaseIncomeCastle.Value = 0
        ' Only the divider on the fief income panel uses Minimum; the three base incomes go to 0.
        panFiefIncome.numDivider.Value = panFiefIncome.numDivider.Minimum
        panAssigningFiefs.numRelationGained.Value = 0
        panAssigningFiefs.numMinChange.Value = 0
        panAssigningFiefs.numMaxChange.Value = 0
        panMisc.chkDisableStatLoss.Checked = False
        ' Hours to read a book resets to its Minimum, while the other miscellaneous numbers on
        ' this panel all take 0.
        panMisc.numHoursToReadBook.Value = panMisc.numHoursToReadBook.Minimum
        panMisc.numMercenariesAvailableMin.Value = 0
        panMisc.numMercenariesAvailableMax.Value = 0
        panMisc.numMercenaryContractLengthInitial.Value = 0
        panMisc.numMercenaryContractLengthRenew.Value = 0
        panMisc.numRunAwayTime.Value = 0
        panRightToRule.numCompanionReturnsSpreadWord.Value = 0
        panRightToRule.numCompanionReturnsWithLetter.Value = 0
        panRightToRule.numMakePeace.Value = 0
        panRightToRule.numRecruitLord.Value = 0
        panRightToRule.numResolveDisputeAborted.Value = 0
        panRightToRule.numGetMarried.Value = 0
        ' Every siege value on this panel takes its Minimum rather than 0.
        panSieges.numLadderDivider.Value = panSieges.numLadderDivider.Minimum
        panSieges.numSiegeTowerMultiplier.Value = panSieges.numSiegeTowerMultiplier.Minimum
        panSieges.numSiegeTowerSpeedMultiplier.Value = panSieges.numSiegeTowerSpeedMultiplier.Minimum
        ' All eight battle map size inputs, one per terrain and forest variant, reset to their own
        ' Minimum. They may therefore end at different values if the designer gave them different
        ' ranges.
        panBattleMapSize.numDesert.Value = panBattleMapSize.numDesert.Minimum
        panBattleMapSize.numDesertForest.Value = panBattleMapSize.numDesertForest.Minimum
        panBattleMapSize.numPlain.Value = panBattleMapSize.numPlain.Minimum
        panBattleMapSize.numPlainForest.Value = panBattleMapSize.numPlainForest.Minimum
        panBattleMapSize.numSnow.Value = panBattleMapSize.numSnow.Minimum
        panBattleMapSize.numSnowForest.Value = panBattleMapSize.numSnowForest.Minimum
        panBattleMapSize.numSteppe.Value = panBattleMapSize.numSteppe.Minimum
        panBattleMapSize.numSteppeForest.Value = panBattleMapSize.numSteppeForest.Minimum
        ' Both honor panels are reset entirely to 0.
        panHonorOther.numAbandonCauseOfPretender.Value = 0
        panHonorOther.numAllowDefeatedLordFree.Value = 0
        panHonorOther.numAllowPrisonerLordFree.Value = 0
        panHonorOther.numAttackNoProvocation.Value = 0
        panHonorOther.numBreakTruce.Value = 0
        panHonorOther.numConfirmRansomDemand.Value = 0
        panHonorOther.numDeclareWar.Value = 0
        panHonorOther.numIgnoreProvocation.Value = 0
        panHonorOther.numMakePeace.Value = 0
        panHonorOther.numRejectRansom.Value = 0
        panHonorOther.numSelectNobleBackground.Value = 0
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
        ' Merchant minimum, maximum and threshold values are cleared in groups of three per goods
        ' category.
        panMerchants.numArmorMax.Value = 0
        panMerchants.numArmorMin.Value = 0
        panMerchants.numArmorThreshold.Value = 0
        panMerchants.numGoodsMax.Value = 0
        panMerchants.numGoodsMin.Value = 0
        panMerchants.numGoodsThreshold.Value = 0
        panMerchants.numHorseMax.Value = 0
        panMerchants.numHorseMin.Value = 0
        panMerchants.numHorseThreshold.Value = 0
        panMerchants.numWeaponsMax.Value = 0
        panMerchants.numWeaponsMin.Value = 0
        panMerchants.numWeaponsThreshold.Value = 0
        ' Each skill input is cleared to 0.
        panSkills.numAthletics.Value = 0
        panSkills.numEngineer.Value = 0
        panSkills.numFirstAid.Value = 0
        panSkills.numHorseArchery.Value = 0
        panSkills.numInventoryManagement.Value = 0
        panSkills.numIronflesh.Value = 0
        panSkills.numLeadership.Value = 0
        panSkills.numLooting.Value = 0
        panSkills.numPathfinding.Value = 0
        panSkills.numPersuasion.Value = 0
        panSkills.numPowerDraw.Value = 0
        panSkills.numPowerStrike.Value = 0
        panSkills.numPowerThrow.Value = 0
        panSkills.numPrisonerManagement.Value = 0
        panSkills.numRiding.Value = 0
        panSkills.numShield.Value = 0
        panSkills.numSpotting.Value = 0
        panSkills.numSurgery.Value = 0
        panSkills.numTactics.Value = 0
        panSkills.numTracking.Value = 0
        panSkills.numTrade.Value = 0
        panSkills.numTrainer.Value = 0
        panSkills.numWeaponMaster.Value = 0
        panSkills.numWoundTreatment.Value = 0
        panBanditInfestations.numBanditsMultiplier.Value = 0
        panBanditInfestations.numChanceForInfestation.Value = 0
        panBanditInfestations.numFarmersMax.Value = 0
        panBanditInfestations.numFarmersMin.Value = 0
        panImprovementEffects.numMillInitialProsperityIncrease.Value = 0
        panImprovementEffects.numMillPermanentProsperityIncrease.Value = 0
        panImprovementEffects.numSchoolRelationGained.Value = 0
        panImprovementEffects.numSchoolRelationGainInterval.Value = 0
        panImprovementEffects.numWatchTowerAdditionalLootingTime.Value = 0
        panImprovementEffects.numWatchTowerSpottingDistance.Value = 0
        panRecruitPrisoners.numModifier.Value = 0
        panRecruitPrisoners.numMoraleLost.Value = 0
        panRecruitPrisoners.numRecruitInterval.Value = 0
        panAILords.numBasePartySize.Value = 0
        panAILords.numBonusSizeForLeader.Value = 0
        panAILords.numBonusSizeForMarshall.Value = 0
        panAILords.numBonusSizeForEachCastle.Value = 0
        ' This divider on the AI lords panel is set to 0, not to its Minimum as the dividers on
        ' the recruitment, wage, fief income and siege panels are, so it relies on its range
        ' including 0.
        panAILords.numDivider.Value = 0
        panAILords.numLevelModifier.Value = 0
        panAILords.numRenownPerTroop.Value = 0
        panAILords.numSizePerLeadership.Value = 0
        ' Reinforcement thresholds and wave counts are reset for each battle type, for attackers
        ' and defenders alike.
        panReinforcements.numSiegeThresholdAttackers.Value = 0
        panReinforcements.numSiegeThresholdDefenders.Value = 0
        panReinforcements.numSiegeWavesAttackers.Value = 0
        panReinforcements.numSiegeWavesDefenders.Value = 0
        panReinforcements.numStandardBattleThresholdAttackers.Value = 0
        panReinforcements.numStandardBattleThresholdDefenders.Value = 0
        panReinforcements.numStandardBattleWavesAttackers.Value = 0
        panReinforcements.numStandardBattleWavesDefenders.Value = 0
        panReinforcements.numVillageRaidThresholdAttackers.Value = 0
        panReinforcements.numVillageRaidThresholdDefenders.Value = 0
        panReinforcements.numVillageRaidWavesAttackers.Value = 0
        panReinforcements.numVillageRaidWavesDefenders.Value = 0
        panReinforcements.numSiegeBelfryThresholdAttackers.Value = 0
        panReinforcements.numSiegeBelfryThresholdDefenders.Value = 0
        panReinforcements.numSiegeBelfryWavesAttackers.Value = 0
        panReinforcements.numSiegeBelfryWavesDefenders.Value = 0
        panProsperityVillage.numCompleteDeliverCattle.Value = 0
        panProsperityVillage.numCompleteDeliverGrain.Value = 0
        panProsperityVillage.numFarmerGain.Value = 0
        panProsperityVillage.numFarmerGainChance.Value = 0
        panProsperityVillage.numGoldPerIncrease.Value = 0
        panProsperityVillage.numInfestedWithBandits.Value = 0
        panProsperityVillage.numLooted.Value = 0
        panProsperityVillage.numMinimumGold.Value = 0
        panProsperityGeneral.numCaravanCheck1.Value = 0
        panProsperityGeneral.numCaravanCheck2.Value = 0
        panProsperityGeneral.numConqueredPlayerInvolved.Value = 0
        panProsperityGeneral.numConqueredPlayerNotInvolved.Value = 0
        panProsperityGeneral.numLossUnderSiege.Value = 0
        panProsperityGeneral.numLossUnderSiegeChance.Value = 0
        ' The fief award settings, numbered 1 to 4 in their control names, are all cleared to 0.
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
        ' The tournament day range ends with both MinDays and MaxDays at 0.
        panTournamentFrequency.numChanceOfGettingTournament.Value = 0
        panTournamentFrequency.numMaxDays.Value = 0
        panTournamentFrequency.numMinDays.Value = 0
        panTournamentFrequency.numThresholdForAddingTournament.Value = 0
        ' From here on, panels are swept rather than listed. The loop visits only the direct
        ' children of panEnterpriseDetail, so a NumericUpDown placed inside a nested container on
        ' that panel is not reset. Declaring the loop variable as Object makes the member calls on
        ' it late bound.
        For Each altobj As Object In panEnterpriseDetail.Controls
            ' value and minimum are resolved at run time on the NumericUpDown; case-insensitive
            ' binding maps them to Value and Minimum, and this only compiles with Option Strict
            ' Off. CInt turns the Decimal Minimum into an Integer with banker's rounding, so a
            ' fractional Minimum such as 2.5 becomes 2 before GetMax receives it. A Minimum
            ' outside the Integer range throws OverflowException. Whatever GetMax returns must
            ' still fall inside the control's range, or the assignment throws
            ' ArgumentOutOfRangeException.
            If TypeOf altobj Is NumericUpDown Then altobj.value = GetMax(0, CInt(altobj.minimum))
        Next

        ' The loop above touches only NumericUpDown controls, so this check box on the enterprise
        ' detail panel is cleared by name.
        panEnterpriseDetail.chkSavegameCompat.Checked = False
        ' The price panel is swept the same way: its numeric children get the same GetMax-based
        ' value, and any non-numeric child is left untouched.
        For Each altobj As Object In panEnterprisePrices.Controls
            If TypeOf altobj Is NumericUpDown Then altobj.value = GetMax(0, CInt(altobj.minimum))
        Next

        ' The start panel is swept the same way. The three enterprise loops run one after another
        ' and do not depend on each other's results.
        For Each altobj As Object In panEnterpriseStart.Controls
            If TypeOf altobj Is NumericUpDown Then altobj.value = GetMax(0, CInt(altobj.minimum))
        Next

        ' The companion panel is handled the other way round: only its CheckBox children are
        ' cleared, and any numeric control on it keeps its current value in this method.
        For Each altobj As Object In panCompanionManagement.Controls
            ' checked is late bound like value above. Setting it to False on a box that is already
            ' clear changes nothing and raises no CheckedChanged.
            If TypeOf altobj Is CheckBox Then altobj.checked = False
        Next

    End Sub

End Class
End Namespace
