' Puts the form into a read-only state by switching off the editable setting controls across its
' many setting panels. The method works in two passes. First, a long run of explicit assignments
' names each control on each panel. Then loops over four panels disable child controls by type
' rather than by name. Each step only clears Enabled, so the values already shown in the controls
' are kept and no other state of the form is touched. Nothing here sets Enabled back to True, and
' calling the method again gives the same result.
Imports System.Resources
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Xml.Serialization

Namespace MB_test
Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' Runs straight through with no branches or error handling. If any panel reference or named
    ''' control is Nothing, the first failing assignment throws NullReferenceException, and every
    ''' control after it keeps its previous state. Apart from that, the order of the assignments has
    ''' no effect, since each line touches only its own control's Enabled flag.
    ''' </summary>
    Sub DisableAllControls()
        ' On the panels handled by explicit lines, each control is reached only through its own
        ' assignment. A control added to one of these panels later stays enabled until a matching
        ' line is added here, unlike the type-scanned panels at the end of the method.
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
        ' The to-defeat series stops at 4, while bets and melee rewards run to 5. That gives 5 + 5
        ' + 4 = 14 numbered arena controls before the three unnumbered ones.
        panArena.numMeleeToDefeat1.Enabled = False
        panArena.numMeleeToDefeat2.Enabled = False
        panArena.numMeleeToDefeat3.Enabled = False
        panArena.numMeleeToDefeat4.Enabled = False
        ' These three bring the arena block to 17 assignments in all.
        panArena.numRenown.Enabled = False
        panArena.numRelationGainedWithTown.Enabled = False
        panArena.numXPGained.Enabled = False
        ' Clearing Enabled leaves each control's current value or checked state untouched, so
        ' whatever was loaded stays visible but can no longer be edited by the user.
        panCattle.chkCattleMoveType.Enabled = False
        panCattle.chkCattleMoveSpeed.Enabled = False
        ' This panel contributes five assignments, all independent of each other. Dropping any one
        ' of them would leave just that control editable.
        panEnemyLordEscapeCaptureRates.numCheckInterval.Enabled = False
        panEnemyLordEscapeCaptureRates.numLordEscapePartyRate.Enabled = False
        panEnemyLordEscapeCaptureRates.numLordEscapeRateAfterBattle.Enabled = False
        panEnemyLordEscapeCaptureRates.numLordEscapeTownNoTowerRate.Enabled = False
        panEnemyLordEscapeCaptureRates.numLordEscapeTownWithTowerRate.Enabled = False
        panFoodConsumption.numFoodInterval.Enabled = False
        panFoodConsumption.numTroopsFed.Enabled = False
        ' Seven controls on the party-size panel, ending with the pay-troops timer, which is
        ' disabled together with the size and morale controls because it lives on the same panel.
        panPartySize.numBasePartySize.Enabled = False
        panPartySize.numMoraleLostPerHero.Enabled = False
        panPartySize.numMoralePerLeadershipKing.Enabled = False
        panPartySize.numMoralePerLeadershipNotKing.Enabled = False
        panPartySize.numRenownPerTroop.Enabled = False
        panPartySize.numSizePerLeadership.Enabled = False
        panPartySize.numPayTroopsTimer.Enabled = False
        ' Eight bandit kinds each have a Max and Min pair, always listed max first, giving 16
        ' assignments before the party counts.
        panPartySizeBandits.numForestBanditsMax.Enabled = False
        panPartySizeBandits.numForestBanditsMin.Enabled = False
        panPartySizeBandits.numLootersMax.Enabled = False
        panPartySizeBandits.numLootersMin.Enabled = False
        panPartySizeBandits.numManhuntersMax.Enabled = False
        panPartySizeBandits.numManhuntersMin.Enabled = False
        panPartySizeBandits.numMountainBanditsMax.Enabled = False
        panPartySizeBandits.numMountainBanditsMin.Enabled = False
        panPartySizeBandits.numSeaRaidersMax.Enabled = False
        panPartySizeBandits.numSeaRaidersMin.Enabled = False
        panPartySizeBandits.numSteppeBanditsMax.Enabled = False
        panPartySizeBandits.numSteppeBanditsMin.Enabled = False
        panPartySizeBandits.numTundraBanditsMax.Enabled = False
        panPartySizeBandits.numTundraBanditsMin.Enabled = False
        panPartySizeBandits.numDesertBanditsMax.Enabled = False
        panPartySizeBandits.numDesertBanditsMin.Enabled = False
        ' Party counts cover seven kinds, not eight: manhunters have min and max controls above
        ' but no parties line. With the spawn timer that follows, 16 + 7 + 1 = 24 controls on this
        ' panel are disabled.
        panPartySizeBandits.numDesertBanditsParties.Enabled = False
        panPartySizeBandits.numForestBanditsParties.Enabled = False
        panPartySizeBandits.numLootersParties.Enabled = False
        panPartySizeBandits.numMountainBanditsParties.Enabled = False
        panPartySizeBandits.numSeaRaidersParties.Enabled = False
        panPartySizeBandits.numSteppeBanditsParties.Enabled = False
        panPartySizeBandits.numTundraBanditsParties.Enabled = False
        panPartySizeBandits.numSpawnTime.Enabled = False
        ' Mayor quest controls, listed alphabetically before the single chkAddMeetToMenu entry.
        panQuestsMayor.numDealWithLooters.Enabled = False
        panQuestsMayor.numDealWithNightBandits.Enabled = False
        panQuestsMayor.numDeliverWineToTown.Enabled = False
        panQuestsMayor.numKidnappedGirl.Enabled = False
        panQuestsMayor.numMoveCattle.Enabled = False
        panQuestsMayor.numPersuadePeace.Enabled = False
        panQuestsMayor.numTroublesomeBandits.Enabled = False
        panQuestsMayor.chkAddMeetToMenu.Enabled = False
        panQuestsVillage.numIntervalDeliverCattle.Enabled = False
        panQuestsVillage.numIntervalDeliverGrain.Enabled = False
        panQuestsVillage.numIntervalTrainVillagers.Enabled = False
        panQuestsVillage.chkEldersRepeat.Enabled = False
        ' This chkAddMeetToMenu is reached through panQuestsVillage, so it is a separate control
        ' from the mayor panel's member of the same name. Disabling one has no effect on the
        ' other, which is why both lines are needed.
        panQuestsVillage.chkAddMeetToMenu.Enabled = False
        ' The lady panel (three controls) and the lord panel (sixteen controls) are each listed
        ' alphabetically, which makes a missing name easy to spot when comparing against the
        ' panel.
        panQuestsLady.numDeliverMessageToPrisonerLord.Enabled = False
        panQuestsLady.numDuelForLady.Enabled = False
        panQuestsLady.numRescueLord.Enabled = False
        panQuestsLord.numBringBackSerfs.Enabled = False
        panQuestsLord.numCaptureEnemyLord.Enabled = False
        panQuestsLord.numCapturePrisoners.Enabled = False
        panQuestsLord.numCollectDebt.Enabled = False
        panQuestsLord.numCollectTaxes.Enabled = False
        panQuestsLord.numDeliverMessage.Enabled = False
        panQuestsLord.numEscortLady.Enabled = False
        panQuestsLord.numFollowSpy.Enabled = False
        panQuestsLord.numHuntDownFugitive.Enabled = False
        panQuestsLord.numIncriminateCommander.Enabled = False
        panQuestsLord.numKillMerchant.Enabled = False
        panQuestsLord.numLendCompanion.Enabled = False
        panQuestsLord.numLendSurgeon.Enabled = False
        panQuestsLord.numMeetSpy.Enabled = False
        panQuestsLord.numRaidCaravan.Enabled = False
        panQuestsLord.numTrainTroops.Enabled = False
        ' Four village improvement controls; nothing else in the method depends on their state.
        panVillageImprovements.numBuildSpeed.Enabled = False
        panVillageImprovements.numDaysAdded.Enabled = False
        panVillageImprovements.numEngiEffect.Enabled = False
        panVillageImprovements.numEngiSkillLevel.Enabled = False
        ' Eight recruitment controls. The large-recruitment add and divider are disabled alongside
        ' the threshold and tier settings, so none of them can be edited on its own while the form
        ' is locked.
        panTroopRecruitment.numLargeRecruitmentAdd.Enabled = False
        panTroopRecruitment.numLargeRecruitmentDivider.Enabled = False
        panTroopRecruitment.numMaxTroopsSmallRecruitment.Enabled = False
        panTroopRecruitment.numMinRelationForLargeRecruitment.Enabled = False
        panTroopRecruitment.numMinTroopRecruitment.Enabled = False
        panTroopRecruitment.numSetVillageRelation.Enabled = False
        panTroopRecruitment.numRelationPerTier.Enabled = False
        panTroopRecruitment.numChanceOfGettingHigherTier.Enabled = False
        ' Four prisoner controls, covering sale value, capacity and the lord ransom chance and
        ' timer.
        panPrisoners.numPrisonerSellValue.Enabled = False
        panPrisoners.numPrisonersPerLeadership.Enabled = False
        panPrisoners.numPrisonerLordRansomChance.Enabled = False
        panPrisoners.numPrisonerLordRansomTimer.Enabled = False
        ' Ammunition has 29 controls, the largest group of single-control names. Numbered pairs
        ' such as numArenaArrows and numArenaArrows2, or numPracticeBolts and numPracticeBolts2,
        ' are distinct controls, and each must be disabled separately.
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
        ' numCartridges follows the alphabetical run that ends at numWarDarts, so it is easy to
        ' overlook when checking this list against the panel.
        panAmmo.numCartridges.Enabled = False
        ' Six wage controls on their own panel.
        panTroopWages.numBaseWageModifier.Enabled = False
        panTroopWages.numCompanionMultiplier.Enabled = False
        panTroopWages.numGarrisonDivider.Enabled = False
        panTroopWages.numMercenaryModifier.Enabled = False
        panTroopWages.numMountedModifier.Enabled = False
        panTroopWages.numReductionPerLeadership.Enabled = False
        ' Reputation settings are spread over six panels (village, town, lady and three lord
        ' panels), each disabled in its own block: 5 + 10 + 6 + 18 + 20 + 15 = 74 assignments in
        ' all.
        panReputationVillage.numDeliverCattleAccept.Enabled = False
        panReputationVillage.numDeliverCattleSuccess.Enabled = False
        panReputationVillage.numDeliverGrainAccept.Enabled = False
        panReputationVillage.numDeliverGrainSuccess.Enabled = False
        panReputationVillage.numTrainPeasantsAccept.Enabled = False
        ' Ten town reputation controls. The two bring-peace entries differ only by the accept or
        ' decline suffix and are separate controls.
        panReputationTown.numBringPeaceAcceptMoney.Enabled = False
        panReputationTown.numBringPeaceDeclineMoney.Enabled = False
        panReputationTown.numBuyDrinks.Enabled = False
        panReputationTown.numDeliverWineSuccess.Enabled = False
        panReputationTown.numEscortCaravanSuccess.Enabled = False
        panReputationTown.numKidnappedGirlSuccess.Enabled = False
        panReputationTown.numLootersSuccess.Enabled = False
        panReputationTown.numMoveCattleSuccess.Enabled = False
        panReputationTown.numNightBanditsSuccess.Enabled = False
        panReputationTown.numTroublesomeBanditsSuccess.Enabled = False
        ' Six lady reputation controls, four of them for the outcomes of the duel.
        panReputationLady.numDuelAccept.Enabled = False
        panReputationLady.numDuelFailed.Enabled = False
        panReputationLady.numDuelReject.Enabled = False
        panReputationLady.numDuelSuccess.Enabled = False
        panReputationLady.numEscortLadySuccess.Enabled = False
        panReputationLady.numRescueLordSuccess.Enabled = False
        ' The first lord panel holds 18 controls. The follow-spy quest alone has five: accept plus
        ' four capture outcomes.
        panReputationLord1.numDealWithBanditsAccept.Enabled = False
        panReputationLord1.numDealWithBanditsFailed.Enabled = False
        panReputationLord1.numDealWithBanditsSuccess.Enabled = False
        panReputationLord1.numFollowSpyAccept.Enabled = False
        panReputationLord1.numFollowSpyCaptureBoth.Enabled = False
        panReputationLord1.numFollowSpyCaptureFacilitator.Enabled = False
        panReputationLord1.numFollowSpyCaptureNeither.Enabled = False
        panReputationLord1.numFollowSpyCaptureSpy.Enabled = False
        panReputationLord1.numIncriminateCommanderAccept.Enabled = False
        panReputationLord1.numIncriminateCommanderFailed.Enabled = False
        panReputationLord1.numIncriminateCommanderReject.Enabled = False
        panReputationLord1.numIncriminateCommanderSuccess.Enabled = False
        panReputationLord1.numMeetSpyAccept.Enabled = False
        panReputationLord1.numMeetSpySuccess.Enabled = False
        panReputationLord1.numRaidCaravanSuccess.Enabled = False
        panReputationLord1.numSerfsFailed.Enabled = False
        panReputationLord1.numSerfsLetGo.Enabled = False
        panReputationLord1.numSerfsSuccess.Enabled = False
        ' The second lord panel holds 20 controls. Kill-fugitive has four outcomes, including
        ' separate reward and no-reward success controls.
        panReputationLord2.numAskForPardonAccept.Enabled = False
        panReputationLord2.numAskForPardonReject.Enabled = False
        panReputationLord2.numCaptureLordAccept.Enabled = False
        panReputationLord2.numCaptureLordSuccess.Enabled = False
        panReputationLord2.numCollectDebtAccept.Enabled = False
        panReputationLord2.numCollectDebtSuccess.Enabled = False
        panReputationLord2.numCollectTaxesAccept.Enabled = False
        panReputationLord2.numCollectTaxesFailed.Enabled = False
        panReputationLord2.numCollectTaxesSuccess.Enabled = False
        panReputationLord2.numDeliverMessageEnemySuccess.Enabled = False
        panReputationLord2.numDeliverMessageFriendSuccess.Enabled = False
        panReputationLord2.numDeliverMessageReject.Enabled = False
        panReputationLord2.numKillFugitiveAccept.Enabled = False
        panReputationLord2.numKillFugitiveFailed.Enabled = False
        panReputationLord2.numKillFugitiveSuccessNoReward.Enabled = False
        panReputationLord2.numKillFugitiveSuccessReward.Enabled = False
        panReputationLord2.numKillMerchantLetGo.Enabled = False
        panReputationLord2.numKillMerchantSuccess.Enabled = False
        panReputationLord2.numTrainTroopsAccept.Enabled = False
        panReputationLord2.numTrainTroopsSuccess.Enabled = False
        ' The third lord panel holds 15 controls, mixing battle conduct with quest outcomes.
        panReputationLord3.numBattleAttackFriend.Enabled = False
        panReputationLord3.numBattleAvoid.Enabled = False
        panReputationLord3.numBattleCallOffAttack.Enabled = False
        panReputationLord3.numBattleSurrenderOrDie.Enabled = False
        panReputationLord3.numBringCattleAccept.Enabled = False
        panReputationLord3.numBringCattleSuccess.Enabled = False
        panReputationLord3.numCaptureLordFree.Enabled = False
        panReputationLord3.numCaptureLordPrisoner.Enabled = False
        panReputationLord3.numJoinClaimant.Enabled = False
        panReputationLord3.numLendCompanion.Enabled = False
        panReputationLord3.numReportForCampaign.Enabled = False
        panReputationLord3.numRescueLordFree.Enabled = False
        panReputationLord3.numRescueLordPrisoner.Enabled = False
        panReputationLord3.numScoutAccept.Enabled = False
        panReputationLord3.numScoutSuccess.Enabled = False
        ' Tax inefficiency uses three levels (poor, average, good), each with a centers-required
        ' and a percent control, plus one maximum: 3 × 2 + 1 = 7.
        panTaxInefficiency.numCentersRequiredAverage.Enabled = False
        panTaxInefficiency.numCentersRequiredGood.Enabled = False
        panTaxInefficiency.numCentersRequiredPoor.Enabled = False
        panTaxInefficiency.numMaxInefficiency.Enabled = False
        panTaxInefficiency.numPercentInefficiencyAverage.Enabled = False
        panTaxInefficiency.numPercentInefficiencyGood.Enabled = False
        panTaxInefficiency.numPercentInefficiencyPoor.Enabled = False
        ' Five fief income controls, with base incomes for town, village and castle listed before
        ' the divider and prosperity controls.
        panFiefIncome.numBaseIncomeTown.Enabled = False
        panFiefIncome.numBaseIncomeVillage.Enabled = False
        panFiefIncome.numBaseIncomeCastle.Enabled = False
        panFiefIncome.numDivider.Enabled = False
        panFiefIncome.numProsperity.Enabled = False
        ' Three controls for fief assignment: the relation gained and a minimum and maximum
        ' change.
        panAssigningFiefs.numRelationGained.Enabled = False
        panAssigningFiefs.numMinChange.Enabled = False
        panAssigningFiefs.numMaxChange.Enabled = False
        ' Seven miscellaneous controls, with chkDisableStatLoss first and the rest numeric-named.
        panMisc.chkDisableStatLoss.Enabled = False
        panMisc.numHoursToReadBook.Enabled = False
        panMisc.numMercenariesAvailableMin.Enabled = False
        panMisc.numMercenariesAvailableMax.Enabled = False
        panMisc.numMercenaryContractLengthInitial.Enabled = False
        panMisc.numMercenaryContractLengthRenew.Enabled = False
        panMisc.numRunAwayTime.Enabled = False
        ' Six right-to-rule controls.
        panRightToRule.numCompanionReturnsSpreadWord.Enabled = False
        panRightToRule.numCompanionReturnsWithLetter.Enabled = False
        panRightToRule.numMakePeace.Enabled = False
        panRightToRule.numRecruitLord.Enabled = False
        panRightToRule.numResolveDisputeAborted.Enabled = False
        panRightToRule.numGetMarried.Enabled = False
        ' Four siege controls, listed alphabetically.
        panSieges.numEngiSkill.Enabled = False
        panSieges.numLadderDivider.Enabled = False
        panSieges.numSiegeTowerMultiplier.Enabled = False
        panSieges.numSiegeTowerSpeedMultiplier.Enabled = False
        ' Four terrain types, each with a plain and a forest variant: 4 × 2 = 8 controls.
        panBattleMapSize.numDesert.Enabled = False
        panBattleMapSize.numDesertForest.Enabled = False
        panBattleMapSize.numPlain.Enabled = False
        panBattleMapSize.numPlainForest.Enabled = False
        panBattleMapSize.numSnow.Enabled = False
        panBattleMapSize.numSnowForest.Enabled = False
        panBattleMapSize.numSteppe.Enabled = False
        panBattleMapSize.numSteppeForest.Enabled = False
        ' Honor settings are split over two panels, with 11 controls here and 15 on the quests
        ' panel.
        panHonorOther.numAbandonCauseOfPretender.Enabled = False
        panHonorOther.numAllowDefeatedLordFree.Enabled = False
        panHonorOther.numAllowPrisonerLordFree.Enabled = False
        panHonorOther.numAttackNoProvocation.Enabled = False
        panHonorOther.numBreakTruce.Enabled = False
        panHonorOther.numConfirmRansomDemand.Enabled = False
        panHonorOther.numDeclareWar.Enabled = False
        panHonorOther.numIgnoreProvocation.Enabled = False
        panHonorOther.numMakePeace.Enabled = False
        panHonorOther.numRejectRansom.Enabled = False
        panHonorOther.numSelectNobleBackground.Enabled = False
        ' The pairs numDefeatBandits1/2 and numIncriminateRefuseSacrifice1/2 are separate
        ' controls. Listing only one of a pair would leave the other editable.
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
        ' Four merchant kinds (armor, goods, horse, weapons), each with a max, min and threshold:
        ' 4 × 3 = 12.
        panMerchants.numArmorMax.Enabled = False
        panMerchants.numArmorMin.Enabled = False
        panMerchants.numArmorThreshold.Enabled = False
        panMerchants.numGoodsMax.Enabled = False
        panMerchants.numGoodsMin.Enabled = False
        panMerchants.numGoodsThreshold.Enabled = False
        panMerchants.numHorseMax.Enabled = False
        panMerchants.numHorseMin.Enabled = False
        panMerchants.numHorseThreshold.Enabled = False
        panMerchants.numWeaponsMax.Enabled = False
        panMerchants.numWeaponsMin.Enabled = False
        panMerchants.numWeaponsThreshold.Enabled = False
        ' The skills panel has two controls per skill: 24 num controls here and 24 cbo controls in
        ' the next block, with matching skill names and order. Adding a skill therefore needs a
        ' line in both blocks, or half of its pair stays enabled.
        panSkills.numAthletics.Enabled = False
        panSkills.numEngineer.Enabled = False
        panSkills.numFirstAid.Enabled = False
        panSkills.numHorseArchery.Enabled = False
        panSkills.numInventoryManagement.Enabled = False
        panSkills.numIronflesh.Enabled = False
        panSkills.numLeadership.Enabled = False
        panSkills.numLooting.Enabled = False
        panSkills.numPathfinding.Enabled = False
        panSkills.numPersuasion.Enabled = False
        panSkills.numPowerDraw.Enabled = False
        panSkills.numPowerStrike.Enabled = False
        panSkills.numPowerThrow.Enabled = False
        panSkills.numPrisonerManagement.Enabled = False
        panSkills.numRiding.Enabled = False
        panSkills.numShield.Enabled = False
        panSkills.numSpotting.Enabled = False
        panSkills.numSurgery.Enabled = False
        panSkills.numTactics.Enabled = False
        panSkills.numTracking.Enabled = False
        panSkills.numTrade.Enabled = False
        panSkills.numTrainer.Enabled = False
        panSkills.numWeaponMaster.Enabled = False
        panSkills.numWoundTreatment.Enabled = False
        ' The cbo half of each skill pair follows the same order as the num block above, so the
        ' two lists can be checked against each other line by line.
        panSkills.cboAthletics.Enabled = False
        panSkills.cboEngineer.Enabled = False
        panSkills.cboFirstAid.Enabled = False
        panSkills.cboHorseArchery.Enabled = False
        panSkills.cboInventoryManagement.Enabled = False
        panSkills.cboIronflesh.Enabled = False
        panSkills.cboLeadership.Enabled = False
        panSkills.cboLooting.Enabled = False
        panSkills.cboPathfinding.Enabled = False
        panSkills.cboPersuasion.Enabled = False
        panSkills.cboPowerDraw.Enabled = False
        panSkills.cboPowerStrike.Enabled = False
        panSkills.cboPowerThrow.Enabled = False
        panSkills.cboPrisonerManagement.Enabled = False
        panSkills.cboRiding.Enabled = False
        panSkills.cboShield.Enabled = False
        panSkills.cboSpotting.Enabled = False
        panSkills.cboSurgery.Enabled = False
        panSkills.cboTactics.Enabled = False
        panSkills.cboTracking.Enabled = False
        panSkills.cboTrade.Enabled = False
        panSkills.cboTrainer.Enabled = False
        panSkills.cboWeaponMaster.Enabled = False
        panSkills.cboWoundTreatment.Enabled = False
        ' Four bandit infestation controls, with the farmer range given as a min and max pair.
        panBanditInfestations.numBanditsMultiplier.Enabled = False
        panBanditInfestations.numChanceForInfestation.Enabled = False
        panBanditInfestations.numFarmersMax.Enabled = False
        panBanditInfestations.numFarmersMin.Enabled = False
        ' Three improvements (mill, school, watch tower), each with two controls: 3 × 2 = 6.
        panImprovementEffects.numMillInitialProsperityIncrease.Enabled = False
        panImprovementEffects.numMillPermanentProsperityIncrease.Enabled = False
        panImprovementEffects.numSchoolRelationGained.Enabled = False
        panImprovementEffects.numSchoolRelationGainInterval.Enabled = False
        panImprovementEffects.numWatchTowerAdditionalLootingTime.Enabled = False
        panImprovementEffects.numWatchTowerSpottingDistance.Enabled = False
        ' Three controls for recruiting prisoners.
        panRecruitPrisoners.numModifier.Enabled = False
        panRecruitPrisoners.numMoraleLost.Enabled = False
        panRecruitPrisoners.numRecruitInterval.Enabled = False
        ' Eight AI lord party-size controls, including separate leader, marshall and per-castle
        ' bonuses.
        panAILords.numBasePartySize.Enabled = False
        panAILords.numBonusSizeForLeader.Enabled = False
        panAILords.numBonusSizeForMarshall.Enabled = False
        panAILords.numBonusSizeForEachCastle.Enabled = False
        panAILords.numDivider.Enabled = False
        panAILords.numLevelModifier.Enabled = False
        panAILords.numRenownPerTroop.Enabled = False
        panAILords.numSizePerLeadership.Enabled = False
        ' Four battle kinds (siege, standard battle, village raid, siege belfry), each with a
        ' threshold and a waves control for both attackers and defenders: 4 × 2 × 2 = 16. The
        ' belfry set comes last rather than next to the plain siege set.
        panReinforcements.numSiegeThresholdAttackers.Enabled = False
        panReinforcements.numSiegeThresholdDefenders.Enabled = False
        panReinforcements.numSiegeWavesAttackers.Enabled = False
        panReinforcements.numSiegeWavesDefenders.Enabled = False
        panReinforcements.numStandardBattleThresholdAttackers.Enabled = False
        panReinforcements.numStandardBattleThresholdDefenders.Enabled = False
        panReinforcements.numStandardBattleWavesAttackers.Enabled = False
        panReinforcements.numStandardBattleWavesDefenders.Enabled = False
        panReinforcements.numVillageRaidThresholdAttackers.Enabled = False
        panReinforcements.numVillageRaidThresholdDefenders.Enabled = False
        panReinforcements.numVillageRaidWavesAttackers.Enabled = False
        panReinforcements.numVillageRaidWavesDefenders.Enabled = False
        panReinforcements.numSiegeBelfryThresholdAttackers.Enabled = False
        panReinforcements.numSiegeBelfryThresholdDefenders.Enabled = False
        panReinforcements.numSiegeBelfryWavesAttackers.Enabled = False
        panReinforcements.numSiegeBelfryWavesDefenders.Enabled = False
        ' Eight village prosperity controls.
        panProsperityVillage.numCompleteDeliverCattle.Enabled = False
        panProsperityVillage.numCompleteDeliverGrain.Enabled = False
        panProsperityVillage.numFarmerGain.Enabled = False
        panProsperityVillage.numFarmerGainChance.Enabled = False
        panProsperityVillage.numGoldPerIncrease.Enabled = False
        panProsperityVillage.numInfestedWithBandits.Enabled = False
        panProsperityVillage.numLooted.Enabled = False
        panProsperityVillage.numMinimumGold.Enabled = False
        ' Six general prosperity controls; the two caravan checks are separate controls.
        panProsperityGeneral.numCaravanCheck1.Enabled = False
        panProsperityGeneral.numCaravanCheck2.Enabled = False
        panProsperityGeneral.numConqueredPlayerInvolved.Enabled = False
        panProsperityGeneral.numConqueredPlayerNotInvolved.Enabled = False
        panProsperityGeneral.numLossUnderSiege.Enabled = False
        panProsperityGeneral.numLossUnderSiegeChance.Enabled = False
        ' Fief award controls are grouped by a leading digit from 1 to 4, and the groups do not
        ' share the same members. Controversy appears in all four, renown per center point only in
        ' 2 and 3, minimum relationship only in 3 and 4, and relation assigned to self only in 1.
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
        ' This is the last explicitly named block; from here on, the method finds controls by
        ' scanning panels.
        panTournamentFrequency.numChanceOfGettingTournament.Enabled = False
        panTournamentFrequency.numMaxDays.Enabled = False
        panTournamentFrequency.numMinDays.Enabled = False
        panTournamentFrequency.numThresholdForAddingTournament.Enabled = False

        ' One Object variable serves all four loops below. Each For Each reassigns it, so a value
        ' left from one loop never affects the next.
        Dim ctrl As Object
        ' The Controls collection lists only direct children. A NumericUpDown placed inside a
        ' nested container on this panel is not reached by this scan.
        For Each ctrl In panEnterpriseDetail.Controls
            ' Every child that is not a NumericUpDown is skipped. TypeOf also accepts classes
            ' derived from NumericUpDown.
            If TypeOf ctrl Is NumericUpDown Then
                ' Because ctrl is typed Object, this set is late-bound: it is resolved by name at
                ' run time, and the lower-case enabled still matches because Visual Basic names
                ' are case-insensitive. Late binding compiles only with Option Strict Off.
                ctrl.enabled = False
            End If
        Next
        ' This control gets its own line because the scan above handles only NumericUpDown
        ' children, so it is disabled whatever its type. Running it after the loop rather than
        ' before makes no difference.
        panEnterpriseDetail.chkSavegameCompat.Enabled = False

        ' The prices panel gets the same type scan, so any NumericUpDown later added directly to
        ' it is disabled with no change to this method, unlike the panels named control by
        ' control.
        For Each ctrl In panEnterprisePrices.Controls
            If TypeOf ctrl Is NumericUpDown Then
                ctrl.enabled = False
            End If
        Next

        ' Unlike the detail panel, no named line follows this scan, so any child of the start
        ' panel that is not a NumericUpDown keeps its Enabled state.
        For Each ctrl In panEnterpriseStart.Controls
            If TypeOf ctrl Is NumericUpDown Then
                ctrl.enabled = False
            End If
        Next
        ' This scan selects CheckBox children instead of NumericUpDown, so numeric or other
        ' controls placed directly on this panel keep their Enabled state.
        For Each ctrl In panCompanionManagement.Controls
            ' TypeOf also matches classes derived from CheckBox. RadioButton is not one of them,
            ' so any radio button here would be left enabled.
            If TypeOf ctrl Is CheckBox Then
                ctrl.enabled = False
            End If
        Next

    End Sub

End Class
End Namespace
