' Copies the settings held in the shared Tweaks object into the controls of each tweak panel on
' the main form, one region per panel, so the form shows the current values. Most values go
' straight to a NumericUpDown through DisplayTweakValue. Others are reshaped first: a
' multiplier/divider pair becomes a percentage, a stored upper bound is lowered by one, or a
' five-character hex slice of a string becomes a number. Flag strings and booleans become checkbox
' states, and where a derived value can't be computed its control is disabled instead of filled.
' Everything runs in one sequential method, so an exception raised outside the Try blocks ends it
' and leaves every later panel unfilled.
Namespace TweakMB
Partial Public Class frmMain
    Inherits Form

#Region "Display Initial Tweaks Values"

    ''' <summary>
    ''' Fills the panels in a fixed top-to-bottom order. Calls such as UpdateLabelsBottom,
    ''' UpdateLabelsDefault, UpdateLabelsCurrent and UpdateLabel come only after the controls of
    ''' their own panel have been assigned. Convert calls, Substring calls and DisplayTweakValue
    ''' calls outside a Try are unguarded, so a bad stored value in an early region stops all the
    ''' regions below it.
    ''' </summary>
    Public Sub DisplayInitialValuesTEST()

#Region "ArenaMain"

        ' Each DisplayTweakValue call pairs one NumericUpDown with one Tweaks field. Where a field
        ' needs reshaping, the expression is built in the argument itself, so the value shown can
        ' differ from the stored one.
        DisplayTweakValue(panArena.numRenown, Tweaks.TournamentRenown.RenownForWin)
        DisplayTweakValue(panArena.numRelationGainedWithTown, Tweaks.TournamentRenown.RelationGainedWithTown)
        DisplayTweakValue(panArena.numXPGained, Tweaks.TournamentRenown.XPGained)

        DisplayTweakValue(panArena.numBet1, Tweaks.TournamentBets.Bet1Amount)
        DisplayTweakValue(panArena.numBet2, Tweaks.TournamentBets.Bet2Amount)
        DisplayTweakValue(panArena.numBet3, Tweaks.TournamentBets.Bet3Amount)
        DisplayTweakValue(panArena.numBet4, Tweaks.TournamentBets.Bet4Amount)
        DisplayTweakValue(panArena.numBet5, Tweaks.TournamentBets.Bet5Amount)

        DisplayTweakValue(panArena.numMeleeReward1, Tweaks.ArenaMeleeRewards.Round1Reward)
        DisplayTweakValue(panArena.numMeleeReward2, Tweaks.ArenaMeleeRewards.Round2Reward)
        DisplayTweakValue(panArena.numMeleeReward3, Tweaks.ArenaMeleeRewards.Round3Reward)
        DisplayTweakValue(panArena.numMeleeReward4, Tweaks.ArenaMeleeRewards.Round4Reward)
        DisplayTweakValue(panArena.numMeleeReward5, Tweaks.ArenaMeleeRewards.Round5Reward)

        ' Rewards run from round 1 to round 5, but only rounds 1 to 4 have a to-defeat control
        ' here.
        DisplayTweakValue(panArena.numMeleeToDefeat1, Tweaks.ArenaMeleeRewards.Round1ToDefeat)
        DisplayTweakValue(panArena.numMeleeToDefeat2, Tweaks.ArenaMeleeRewards.Round2ToDefeat)
        DisplayTweakValue(panArena.numMeleeToDefeat3, Tweaks.ArenaMeleeRewards.Round3ToDefeat)
        DisplayTweakValue(panArena.numMeleeToDefeat4, Tweaks.ArenaMeleeRewards.Round4ToDefeat)

#End Region

#Region "PartySize"

        ' Each party-size quantity has a base control plus Average, Good and Poor variants, and
        ' each reads its own field. The unsuffixed controls for leadership and troop renown read
        ' BonusForLeadership and RenownForMoreTroops rather than a matching name.
        DisplayTweakValue(panPartySize.numBasePartySize, Tweaks.PartySize.BasePartySize)
        DisplayTweakValue(panPartySize.numBasePartySizeAverage, Tweaks.PartySize.BasePartySizeAverage)
        DisplayTweakValue(panPartySize.numBasePartySizeGood, Tweaks.PartySize.BasePartySizeGood)
        DisplayTweakValue(panPartySize.numBasePartySizePoor, Tweaks.PartySize.BasePartySizePoor)

        DisplayTweakValue(panPartySize.numSizePerLeadership, Tweaks.PartySize.BonusForLeadership)
        DisplayTweakValue(panPartySize.numSizePerLeadershipAverage, Tweaks.PartySize.SizePerLeadershipAverage)
        DisplayTweakValue(panPartySize.numSizePerLeadershipGood, Tweaks.PartySize.SizePerLeadershipGood)
        DisplayTweakValue(panPartySize.numSizePerLeadershipPoor, Tweaks.PartySize.SizePerLeadershipPoor)

        DisplayTweakValue(panPartySize.numRenownPerTroop, Tweaks.PartySize.RenownForMoreTroops)
        DisplayTweakValue(panPartySize.numRenownPerTroopAverage, Tweaks.PartySize.RenownPerTroopAverage)
        DisplayTweakValue(panPartySize.numRenownPerTroopGood, Tweaks.PartySize.RenownPerTroopGood)
        DisplayTweakValue(panPartySize.numRenownPerTroopPoor, Tweaks.PartySize.RenownPerTroopPoor)

        ' These three controls sit on the party-size panel but read from the separate
        ' Tweaks.PartyMorale group.
        DisplayTweakValue(panPartySize.numMoraleLostPerHero, Tweaks.PartyMorale.MoraleNegatedByHeroes)
        DisplayTweakValue(panPartySize.numMoralePerLeadershipKing, Tweaks.PartyMorale.MoraleFromLeadershipKing)
        DisplayTweakValue(panPartySize.numMoralePerLeadershipNotKing, Tweaks.PartyMorale.MoraleFromLeadership)

        ' The timer value goes through RemoveDecimals before display. The same is done below for
        ' the food interval, lord escape check interval, ransom timer and school relation
        ' interval.
        DisplayTweakValue(panPartySize.numPayTroopsTimer, RemoveDecimals(Tweaks.PartySize.PayTroopsTimer))

#End Region

#Region "CompanionManagement"

        ' Three outcomes: "0" clears the box, "1" ticks it, and any other string disables the
        ' checkbox, leaving its Checked state untouched. The string comparison is exact, so " 1"
        ' counts as "any other string".
        If Tweaks.CompanionManagement.DisableCompanionInteraction = "0" Then
            panCompanionManagement.chkDisableCompanionInteraction.Checked = False
        ElseIf Tweaks.CompanionManagement.DisableCompanionInteraction = "1" Then
            panCompanionManagement.chkDisableCompanionInteraction.Checked = True
        Else
            panCompanionManagement.chkDisableCompanionInteraction.Enabled = False
        End If

        ' Only "0" and "1" are handled. Any other value leaves this checkbox as it was and still
        ' enabled, unlike the interaction checkbox above.
        If Tweaks.CompanionManagement.WeHangDeserters = "0" Then
            panCompanionManagement.chkWeHangDeserters.Checked = False
        ElseIf Tweaks.CompanionManagement.WeHangDeserters = "1" Then
            panCompanionManagement.chkWeHangDeserters.Checked = True
        End If

        ' This and the three checkboxes below treat only the exact string "0" as unchecked. Every
        ' other value, such as "1" or "2", ticks the box.
        If Tweaks.CompanionManagement.DisableMoralityComplaints = "0" Then
            panCompanionManagement.chkDisableMoralityComplaints.Checked = False
        Else
            panCompanionManagement.chkDisableMoralityComplaints.Checked = True
        End If

        If Tweaks.CompanionManagement.DisablePersonalityComplaints = "0" Then
            panCompanionManagement.chkDisablePersonalityComplaints.Checked = False
        Else
            panCompanionManagement.chkDisablePersonalityComplaints.Checked = True
        End If

        If Tweaks.CompanionManagement.PreventCompanionsFromLeaving = "0" Then
            panCompanionManagement.chkPreventCompanionsFromLeaving.Checked = False
        Else
            panCompanionManagement.chkPreventCompanionsFromLeaving.Checked = True
        End If

        If Tweaks.CompanionManagement.DisablePostBattleComplaints = "0" Then
            panCompanionManagement.chkDisablePostBattleComplaints.Checked = False
        Else
            panCompanionManagement.chkDisablePostBattleComplaints.Checked = True
        End If

#End Region

        ' nothing to restore in the PartySizeBandits tab

#Region "TroopRecruitment"

        ' The recruitment values fill their controls first; the label refresh at the end of this
        ' region comes after all of them.
        DisplayTweakValue(panTroopRecruitment.numMinRelationForLargeRecruitment, Tweaks.TroopRecruitment.MinRelationForLargeRecruitment)
        DisplayTweakValue(panTroopRecruitment.numMaxTroopsSmallRecruitment, Tweaks.TroopRecruitment.MaxTroopsSmallRecruitment)
        DisplayTweakValue(panTroopRecruitment.numMinTroopRecruitment, Tweaks.TroopRecruitment.MinTroops)
        ' The stored RelationPerTier is passed to GetMax along with the control's own Minimum,
        ' converted from Decimal to Int32. The displayed value therefore depends on both the
        ' stored number and the control's lower limit.
        DisplayTweakValue(panTroopRecruitment.numRelationPerTier, GetMax(Tweaks.TroopRecruitment.RelationPerTier, Convert.ToInt32(panTroopRecruitment.numRelationPerTier.Minimum)))
        DisplayTweakValue(panTroopRecruitment.numChanceOfGettingHigherTier, Tweaks.TroopRecruitment.ChanceOfGettingHigherTier)
        DisplayTweakValue(panTroopRecruitment.numLargeRecruitmentAdd, Tweaks.TroopRecruitment.LargeRecruitmentAdd)
        ' The divider is set on the control directly rather than through DisplayTweakValue. It is
        ' compared against the control's Minimum first, and a stored value below the minimum is
        ' shown as the minimum. Only the lower bound is handled here. Convert.ToDecimal runs
        ' outside any Try, so a non-numeric stored value ends the whole method at this point.
        If Convert.ToDecimal(Tweaks.TroopRecruitment.LargeRecruitmentDivider) >= panTroopRecruitment.numLargeRecruitmentDivider.Minimum Then
            panTroopRecruitment.numLargeRecruitmentDivider.Value = Convert.ToDecimal(Tweaks.TroopRecruitment.LargeRecruitmentDivider)
        Else
            panTroopRecruitment.numLargeRecruitmentDivider.Value = panTroopRecruitment.numLargeRecruitmentDivider.Minimum ' the saved value is out of range for the NumericUpDown
        End If
        ' Runs only after every recruitment control, the divider included, has its value.
        panTroopRecruitment.UpdateLabelsBottom()

#End Region

#Region "Cattle"

        ' The box is ticked only when all three stored strings equal these exact literals at once.
        ' If any one of them differs, even by formatting, the box is cleared.
        If Tweaks.CattleMoveSpeed.MoveSpeed = "1024" And Tweaks.CattleMoveSpeed.PathFindingSkill = "10" And Tweaks.CattleMoveSpeed.RidingSkill = "167772160" Then
            panCattle.chkCattleMoveSpeed.Checked = True
        Else
            panCattle.chkCattleMoveSpeed.Checked = False
        End If

        ' Ticked only for the exact string "10"; every other move type clears it.
        If Tweaks.CattleMoveType.MoveType = "10" Then
            panCattle.chkCattleMoveType.Checked = True
        Else
            panCattle.chkCattleMoveType.Checked = False
        End If

#End Region

#Region "VillageImprovements"

        ' The build-speed divider and the added days are shown unchanged.
        DisplayTweakValue(panVillageImprovements.numBuildSpeed, Tweaks.VillageImprovementBuildTimes.Divider)
        DisplayTweakValue(panVillageImprovements.numDaysAdded, Tweaks.VillageImprovementBuildTimes.DaysToAdd)

        Try
            ' Shows the engineering effect as a percentage: (1 - (EngiNumToSubtractFrom - 10) /
            ' EngiNumDivider) * 100. For example, 60 and 100 give (1 - 50/100) * 100 = 50. A zero
            ' divider makes the Decimal division throw, and a non-numeric string makes
            ' Convert.ToDecimal throw. Either way the control is disabled rather than the method
            ' failing.
            DisplayTweakValue(panVillageImprovements.numEngiEffect, (1 - ((Convert.ToDecimal(Tweaks.VillageImprovementBuildTimes.EngiNumToSubtractFrom) - 10) / Convert.ToDecimal(Tweaks.VillageImprovementBuildTimes.EngiNumDivider))) * 100)
        Catch ex As Exception
            panVillageImprovements.numEngiEffect.Enabled = False
        End Try
        ' The skill level control is always reset to 10 and is not read from Tweaks.
        panVillageImprovements.numEngiSkillLevel.Value = 10

#End Region

#Region "QuestsVillage"

        ' Ticked when the stored repeat value is greater than 1, so "1" or "0" clears it and "2"
        ' ticks it. Convert.ToInt32 is unguarded here, so a non-numeric value ends the method.
        If Convert.ToInt32(Tweaks.QuestRepeatTimersVillage.EldersRepeat) > 1 Then
            panQuestsVillage.chkEldersRepeat.Checked = True
        Else
            panQuestsVillage.chkEldersRepeat.Checked = False
        End If

        ' AddMeetToMenuAdded is a boolean that maps directly onto the checkbox. The mayor quests
        ' region below does the same with its own flag.
        If Tweaks.QuestRepeatTimersVillage.AddMeetToMenuAdded = True Then
            panQuestsVillage.chkAddMeetToMenu.Checked = True
        Else
            panQuestsVillage.chkAddMeetToMenu.Checked = False
        End If

#End Region

#Region "QuestsMayor"

        If Tweaks.QuestsMayor.AddMeetToMenuAdded = True Then
            panQuestsMayor.chkAddMeetToMenu.Checked = True
        Else
            panQuestsMayor.chkAddMeetToMenu.Checked = False
        End If

#End Region

#Region "FoodConsumption"

        ' The food interval goes through RemoveDecimals before display; the number of troops fed
        ' is shown as stored.
        DisplayTweakValue(panFoodConsumption.numFoodInterval, RemoveDecimals(Tweaks.FoodConsumption.EatingInterval))
        DisplayTweakValue(panFoodConsumption.numTroopsFed, Tweaks.FoodConsumption.TroopsFed)

#End Region

#Region "EnemyLordEscapeCaptureRates"

        ' Three escape chances and the check interval go in as stored; only the interval is passed
        ' through RemoveDecimals first.
        DisplayTweakValue(panEnemyLordEscapeCaptureRates.numLordEscapeRateAfterBattle, Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceAfterBattle)
        DisplayTweakValue(panEnemyLordEscapeCaptureRates.numCheckInterval, RemoveDecimals(Tweaks.EnemyLordEscapeCaptureRates.CheckInterval))
        DisplayTweakValue(panEnemyLordEscapeCaptureRates.numLordEscapePartyRate, Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInParty)
        DisplayTweakValue(panEnemyLordEscapeCaptureRates.numLordEscapeTownNoTowerRate, Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownNoTower)
        DisplayTweakValue(panEnemyLordEscapeCaptureRates.numLordEscapeTownWithTowerRate, Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownWithTower)

#End Region

#Region "Prisoners"

        ' The sale value, per-leadership count and ransom chance are shown directly, and the
        ' ransom timer goes through RemoveDecimals.
        DisplayTweakValue(panPrisoners.numPrisonerSellValue, Tweaks.Prisoners.PrisonerSellValue)
        DisplayTweakValue(panPrisoners.numPrisonersPerLeadership, Tweaks.Prisoners.PrisonersPerLeadership)
        DisplayTweakValue(panPrisoners.numPrisonerLordRansomChance, Tweaks.Prisoners.PrisonerLordRansomChance)
        DisplayTweakValue(panPrisoners.numPrisonerLordRansomTimer, RemoveDecimals(Tweaks.Prisoners.PrisonerLordRansomTimer))

        ' The boolean maps straight onto the checkbox.
        If Tweaks.Prisoners.TavernKeepersBuyPrisoners = True Then
            panPrisoners.chkTavernKeepersBuyPrisoners.Checked = True
        Else
            panPrisoners.chkTavernKeepersBuyPrisoners.Checked = False
        End If

#End Region

#Region "TroopWages"

        Try
            ' Shows the base wage as a percentage of 25: 25 / divider * 100. A divider of 25 shows
            ' 100, and 50 shows 50. VB's / on integers yields a Double, so a zero divider gives
            ' Infinity. Convert.ToDecimal then throws OverflowException, which lands in the Catch
            ' and disables the control.
            DisplayTweakValue(panTroopWages.numBaseWageModifier, Convert.ToDecimal(25 / Convert.ToInt32(Tweaks.TroopWages.BaseWageDivider) * 100))
        Catch ex As Exception
            panTroopWages.numBaseWageModifier.Enabled = False
        End Try

        Try
            ' The mounted percentage is multiplier / divider * 100, truncated toward zero. For
            ' example, 3 and 2 give 150, while 1 and 3 give 33.33, shown as 33. A zero divider or
            ' a non-numeric string throws and disables the control.
            DisplayTweakValue(panTroopWages.numMountedModifier, Convert.ToDecimal(Fix(((Convert.ToDecimal(Tweaks.TroopWages.MountedMuliplier) / Convert.ToDecimal(Tweaks.TroopWages.MountedDivider)) * 100))))
        Catch ex As Exception
            panTroopWages.numMountedModifier.Enabled = False
        End Try

        Try
            ' Same formula as the mounted modifier, applied to the mercenary multiplier and
            ' divider pair.
            DisplayTweakValue(panTroopWages.numMercenaryModifier, Convert.ToDecimal(Fix(((Convert.ToDecimal(Tweaks.TroopWages.MercenaryMultiplier) / Convert.ToDecimal(Tweaks.TroopWages.MercenaryDivider)) * 100))))
        Catch ex As Exception
            panTroopWages.numMercenaryModifier.Enabled = False
        End Try

        ' The companion multiplier, garrison divider and per-leadership reduction are shown
        ' without conversion.
        DisplayTweakValue(panTroopWages.numCompanionMultiplier, Tweaks.TroopWages.CompanionMultiplier)
        DisplayTweakValue(panTroopWages.numGarrisonDivider, Tweaks.TroopWages.GarrisonDivider)
        DisplayTweakValue(panTroopWages.numReductionPerLeadership, Tweaks.TroopWages.ReductionPerLeadership)

        ' update labels with default values and then with current values
        panTroopWages.UpdateLabelsDefault()
        panTroopWages.UpdateLabelsCurrent()

#End Region

#Region "ReputationLord"

        ' The lord reputation values are split across two panels, panReputationLord2 and
        ' panReputationLord3. Each control reads the ReputationLord field of the same name.
        DisplayTweakValue(panReputationLord2.numAskForPardonAccept, Tweaks.ReputationLord.AskForPardonAccept)
        DisplayTweakValue(panReputationLord2.numAskForPardonReject, Tweaks.ReputationLord.AskForPardonReject)
        DisplayTweakValue(panReputationLord2.numCaptureLordAccept, Tweaks.ReputationLord.CaptureLordAccept)
        DisplayTweakValue(panReputationLord2.numCaptureLordSuccess, Tweaks.ReputationLord.CaptureLordSuccess)
        DisplayTweakValue(panReputationLord2.numCollectDebtAccept, Tweaks.ReputationLord.CollectDebtAccept)
        DisplayTweakValue(panReputationLord2.numCollectDebtSuccess, Tweaks.ReputationLord.CollectDebtSuccess)
        DisplayTweakValue(panReputationLord2.numCollectTaxesAccept, Tweaks.ReputationLord.CollectTaxesAccept)
        DisplayTweakValue(panReputationLord2.numCollectTaxesFailed, Tweaks.ReputationLord.CollectTaxesFailed)
        DisplayTweakValue(panReputationLord2.numCollectTaxesSuccess, Tweaks.ReputationLord.CollectTaxesSuccess)
        DisplayTweakValue(panReputationLord2.numDeliverMessageEnemySuccess, Tweaks.ReputationLord.DeliverMessageEnemySuccess)
        DisplayTweakValue(panReputationLord2.numDeliverMessageFriendSuccess, Tweaks.ReputationLord.DeliverMessageFriendSuccess)
        DisplayTweakValue(panReputationLord2.numDeliverMessageReject, Tweaks.ReputationLord.DeliverMessageReject)
        DisplayTweakValue(panReputationLord2.numKillFugitiveAccept, Tweaks.ReputationLord.KillFugitiveAccept)
        DisplayTweakValue(panReputationLord2.numKillFugitiveFailed, Tweaks.ReputationLord.KillFugitiveFailed)
        DisplayTweakValue(panReputationLord2.numKillFugitiveSuccessNoReward, Tweaks.ReputationLord.KillFugitiveSuccessNoReward)
        DisplayTweakValue(panReputationLord2.numKillFugitiveSuccessReward, Tweaks.ReputationLord.KillFugitiveSuccessReward)
        DisplayTweakValue(panReputationLord2.numKillMerchantLetGo, Tweaks.ReputationLord.KillMerchantLetGo)
        DisplayTweakValue(panReputationLord2.numKillMerchantSuccess, Tweaks.ReputationLord.KillMerchantSuccess)
        DisplayTweakValue(panReputationLord2.numTrainTroopsAccept, Tweaks.ReputationLord.TrainTroopsAccept)
        DisplayTweakValue(panReputationLord2.numTrainTroopsSuccess, Tweaks.ReputationLord.TrainTroopsSuccess)

        ' The second reputation panel holds the battle, cattle, claimant, companion, campaign,
        ' rescue and scout outcomes.
        DisplayTweakValue(panReputationLord3.numBattleAttackFriend, Tweaks.ReputationLord.BattleAttackFriend)
        DisplayTweakValue(panReputationLord3.numBattleAvoid, Tweaks.ReputationLord.BattleAvoid)
        DisplayTweakValue(panReputationLord3.numBattleCallOffAttack, Tweaks.ReputationLord.BattleCallOffAttack)
        DisplayTweakValue(panReputationLord3.numBattleSurrenderOrDie, Tweaks.ReputationLord.BattleSurrenderOrDie)
        DisplayTweakValue(panReputationLord3.numBringCattleAccept, Tweaks.ReputationLord.BringCattleAccept)
        DisplayTweakValue(panReputationLord3.numBringCattleSuccess, Tweaks.ReputationLord.BringCattleSuccess)
        DisplayTweakValue(panReputationLord3.numCaptureLordFree, Tweaks.ReputationLord.CaptureLordFree)
        DisplayTweakValue(panReputationLord3.numCaptureLordPrisoner, Tweaks.ReputationLord.CaptureLordPrisoner)
        DisplayTweakValue(panReputationLord3.numJoinClaimant, Tweaks.ReputationLord.JoinClaimant)
        DisplayTweakValue(panReputationLord3.numLendCompanion, Tweaks.ReputationLord.LendCompanion)
        DisplayTweakValue(panReputationLord3.numReportForCampaign, Tweaks.ReputationLord.ReportForCampaign)
        DisplayTweakValue(panReputationLord3.numRescueLordFree, Tweaks.ReputationLord.RescueLordFree)
        DisplayTweakValue(panReputationLord3.numRescueLordPrisoner, Tweaks.ReputationLord.RescueLordPrisoner)
        DisplayTweakValue(panReputationLord3.numScoutAccept, Tweaks.ReputationLord.ScoutAccept)
        DisplayTweakValue(panReputationLord3.numScoutSuccess, Tweaks.ReputationLord.ScoutSuccess)

#End Region

#Region "TaxInefficiency"

        ' The centers required and the inefficiency percentages each come in Average, Good and
        ' Poor variants, plus one overall maximum.
        DisplayTweakValue(panTaxInefficiency.numCentersRequiredAverage, Tweaks.TaxInefficiency.CentersRequiredAverage)
        DisplayTweakValue(panTaxInefficiency.numCentersRequiredGood, Tweaks.TaxInefficiency.CentersRequiredGood)
        DisplayTweakValue(panTaxInefficiency.numCentersRequiredPoor, Tweaks.TaxInefficiency.CentersRequiredPoor)

        DisplayTweakValue(panTaxInefficiency.numMaxInefficiency, Tweaks.TaxInefficiency.MaxInefficiency)

        DisplayTweakValue(panTaxInefficiency.numPercentInefficiencyAverage, Tweaks.TaxInefficiency.PercentInefficiencyAverage)
        DisplayTweakValue(panTaxInefficiency.numPercentInefficiencyGood, Tweaks.TaxInefficiency.PercentInefficiencyGood)
        DisplayTweakValue(panTaxInefficiency.numPercentInefficiencyPoor, Tweaks.TaxInefficiency.PercentInefficiencyPoor)

#End Region

#Region "FiefIncome"

        ' numAdditionCalc reads MultiplierForCalc, not a field named for addition.
        DisplayTweakValue(panFiefIncome.numAdditionCalc, Tweaks.FiefIncome.MultiplierForCalc)
        DisplayTweakValue(panFiefIncome.numDividerCalc, Tweaks.FiefIncome.DividerForCalc)

        DisplayTweakValue(panFiefIncome.numBaseIncomeVillage, Tweaks.FiefIncome.BaseIncomeVillage)
        DisplayTweakValue(panFiefIncome.numBaseIncomeTown, Tweaks.FiefIncome.BaseIncomeTown)
        DisplayTweakValue(panFiefIncome.numBaseIncomeCastle, Tweaks.FiefIncome.BaseIncomeCastle)

        Try
            ' The displayed divider is (100 / Divider) * DividerForCalc. For example, a stored
            ' Divider of 50 with DividerForCalc 2 shows 4. A zero or non-numeric Divider throws,
            ' and the control is disabled.
            DisplayTweakValue(panFiefIncome.numDivider, (100 / Convert.ToDecimal(Tweaks.FiefIncome.Divider)) * Tweaks.FiefIncome.DividerForCalc)
        Catch ex As Exception
            panFiefIncome.numDivider.Enabled = False
        End Try

#End Region

#Region "AssigningFiefs"

        ' The relation gained and minimum change are shown as stored.
        DisplayTweakValue(panAssigningFiefs.numRelationGained, Tweaks.AssigningFiefs.RelationGained)
        DisplayTweakValue(panAssigningFiefs.numMinChange, Tweaks.AssigningFiefs.MinChange)
        ' The control shows one less than the stored maximum, so a stored 11 appears as 10. A
        ' value read back from this control is one below what Tweaks holds. The mercenary, farmer
        ' and tournament day maximums below follow the same rule.
        DisplayTweakValue(panAssigningFiefs.numMaxChange, (Tweaks.AssigningFiefs.MaxChange) - 1)

#End Region

#Region "Misc"

        Try
            ' Shows 1000 divided by the stored value: 20 displays as 50, and 40 as 25. A zero or
            ' non-numeric value disables the control.
            DisplayTweakValue(panMisc.numHoursToReadBook, (1000 / Convert.ToDecimal(Tweaks.Misc.HoursToReadBook)))
        Catch ex As Exception
            panMisc.numHoursToReadBook.Enabled = False
        End Try

        DisplayTweakValue(panMisc.numMercenariesAvailableMin, Tweaks.Misc.MercenariesAvailableMin)
        ' Stored maximum minus one, as with the fief change maximum.
        DisplayTweakValue(panMisc.numMercenariesAvailableMax, (Tweaks.Misc.MercenariesAvailableMax) - 1)
        DisplayTweakValue(panMisc.numMercenaryContractLengthInitial, Tweaks.Misc.MercenaryContractLengthInitial)
        DisplayTweakValue(panMisc.numMercenaryContractLengthRenew, Tweaks.Misc.MercenaryContractLengthRenew)
        DisplayTweakValue(panMisc.numRunAwayTime, Tweaks.Misc.RunAwayTimer)

        ' The mapping is inverted: a flag of 0 ticks the box, and any other number clears it.
        If Tweaks.Misc.DisableStatLossFlag = 0 Then
            panMisc.chkDisableStatLoss.Checked = True
        Else
            panMisc.chkDisableStatLoss.Checked = False
        End If

#End Region

        ' show nothing in the QuestsLady or QuestsLord tabs

#Region "RightToRule"

        ' nothing to restore in the RightToRule tab

#End Region

#Region "Sieges"

        ' The three siege numbers are shown as stored.
        DisplayTweakValue(panSieges.numSiegeTowerSpeedMultiplier, Tweaks.Sieges.SiegeTowerSpeedMultiplier)
        DisplayTweakValue(panSieges.numLadderDivider, Tweaks.Sieges.LadderDivider)
        DisplayTweakValue(panSieges.numSiegeTowerMultiplier, Tweaks.Sieges.SiegeTowerMultiplier)

#End Region

#Region "BattleMapSize"

        ' Takes five characters of each terrain string, starting at its stored start position, and
        ' passes them to ConvertHexToDecimal for display. Substring throws
        ' ArgumentOutOfRangeException when the start plus five runs past the end of the string.
        ' None of these eight calls is in a Try, so such a string ends the method before the later
        ' regions are filled.
        DisplayTweakValue(panBattleMapSize.numSteppe, ConvertHexToDecimal(Tweaks.BattleMapSize.Steppe.Substring(Tweaks.BattleMapSize.SteppeStartPos, 5)))
        DisplayTweakValue(panBattleMapSize.numPlain, ConvertHexToDecimal(Tweaks.BattleMapSize.Plain.Substring(Tweaks.BattleMapSize.PlainStartPos, 5)))
        DisplayTweakValue(panBattleMapSize.numSnow, ConvertHexToDecimal(Tweaks.BattleMapSize.Snow.Substring(Tweaks.BattleMapSize.SnowStartPos, 5)))
        DisplayTweakValue(panBattleMapSize.numDesert, ConvertHexToDecimal(Tweaks.BattleMapSize.Desert.Substring(Tweaks.BattleMapSize.DesertStartPos, 5)))

        ' The forest variants use their own strings and start positions, in the same way as the
        ' open terrains above.
        DisplayTweakValue(panBattleMapSize.numSteppeForest, ConvertHexToDecimal(Tweaks.BattleMapSize.SteppeForest.Substring(Tweaks.BattleMapSize.SteppeForestStartPos, 5)))
        DisplayTweakValue(panBattleMapSize.numPlainForest, ConvertHexToDecimal(Tweaks.BattleMapSize.PlainForest.Substring(Tweaks.BattleMapSize.PlainForestStartPos, 5)))
        DisplayTweakValue(panBattleMapSize.numSnowForest, ConvertHexToDecimal(Tweaks.BattleMapSize.SnowForest.Substring(Tweaks.BattleMapSize.SnowForestStartPos, 5)))
        DisplayTweakValue(panBattleMapSize.numDesertForest, ConvertHexToDecimal(Tweaks.BattleMapSize.DesertForest.Substring(Tweaks.BattleMapSize.DesertForestStartPos, 5)))

#End Region

        ' nothing to restore in the Merchants tab
        ' nothing to restore in the HonorOther tab

#Region "HonorQuests"

        ' Each honor quest control reads the HonorQuests field of the same name, unchanged.
        DisplayTweakValue(panHonorQuests.numCauseProvocation, Tweaks.HonorQuests.CauseProvocation)
        DisplayTweakValue(panHonorQuests.numDefeatBandits1, Tweaks.HonorQuests.DefeatBandits1)
        DisplayTweakValue(panHonorQuests.numDefeatBandits2, Tweaks.HonorQuests.DefeatBandits2)
        DisplayTweakValue(panHonorQuests.numDuelFailed, Tweaks.HonorQuests.DuelFailed)
        DisplayTweakValue(panHonorQuests.numDuelSuccessNoReward, Tweaks.HonorQuests.DuelSuccessNoReward)
        DisplayTweakValue(panHonorQuests.numDuelSuccessReward, Tweaks.HonorQuests.DuelSuccessReward)
        DisplayTweakValue(panHonorQuests.numHuntDownFugitive, Tweaks.HonorQuests.HuntDownFugitive)
        DisplayTweakValue(panHonorQuests.numIncriminateRefuseSacrifice1, Tweaks.HonorQuests.IncriminateRefuseSacrifice1)
        DisplayTweakValue(panHonorQuests.numIncriminateRefuseSacrifice2, Tweaks.HonorQuests.IncriminateRefuseSacrifice2)
        DisplayTweakValue(panHonorQuests.numIncriminateReject, Tweaks.HonorQuests.IncriminateReject)
        DisplayTweakValue(panHonorQuests.numIncriminateSuccess, Tweaks.HonorQuests.IncriminateSuccess)
        DisplayTweakValue(panHonorQuests.numIntrigueAcceptBlame, Tweaks.HonorQuests.IntrigueAcceptBlame)
        DisplayTweakValue(panHonorQuests.numIntrigueDeflectBlame, Tweaks.HonorQuests.IntrigueDeflectBlame)
        DisplayTweakValue(panHonorQuests.numJoinFaction, Tweaks.HonorQuests.JoinFaction)
        DisplayTweakValue(panHonorQuests.numMakePeace, Tweaks.HonorQuests.MakePeace)

#End Region

        ' nothing to restore in the Skills tab

#Region "BanditInfestations"

        Try
            ' Shows the bandit multiplier divided by the bandit divider. If that division or the
            ' display call throws, the control is disabled.
            DisplayTweakValue(panBanditInfestations.numBanditsMultiplier, Tweaks.BanditInfestations.BanditsMultiplier / Tweaks.BanditInfestations.BanditsDivider)
        Catch ex As Exception
            panBanditInfestations.numBanditsMultiplier.Enabled = False
        End Try
        DisplayTweakValue(panBanditInfestations.numChanceForInfestation, Tweaks.BanditInfestations.ChanceForInfestation)
        DisplayTweakValue(panBanditInfestations.numFarmersMin, Tweaks.BanditInfestations.FarmersMin)
        ' The farmer maximum is shown one below its stored value.
        DisplayTweakValue(panBanditInfestations.numFarmersMax, Tweaks.BanditInfestations.FarmersMax - 1)

#End Region

#Region "ImprovementEffects"

        ' The mill, school and watchtower values are shown directly; only the school interval goes
        ' through RemoveDecimals first.
        DisplayTweakValue(panImprovementEffects.numMillInitialProsperityIncrease, Tweaks.ImprovementEffects.MillInitialProsperityIncrease)
        DisplayTweakValue(panImprovementEffects.numMillPermanentProsperityIncrease, Tweaks.ImprovementEffects.MillPermanentProsperityIncrease)
        DisplayTweakValue(panImprovementEffects.numSchoolRelationGained, Tweaks.ImprovementEffects.SchoolRelationGained)
        DisplayTweakValue(panImprovementEffects.numSchoolRelationGainInterval, RemoveDecimals(Tweaks.ImprovementEffects.SchoolRelationGainInterval))
        DisplayTweakValue(panImprovementEffects.numWatchTowerSpottingDistance, Tweaks.ImprovementEffects.WatchTowerSpottingDistance)

        Try
            ' The looting time is shown as divider / time * 100, so 1 and 2 give 50. The result is
            ' set on the control's Value directly. A zero time yields Infinity or NaN, which
            ' Convert.ToDecimal rejects with OverflowException. A result outside the control's
            ' Minimum to Maximum range makes the Value setter throw. Both cases fall into the
            ' Catch, which disables the control.
            Dim percent As Double = Tweaks.ImprovementEffects.WatchTowerAdditionalLootingTimeDivider / Tweaks.ImprovementEffects.WatchTowerAdditionalLootingTime * 100
            panImprovementEffects.numWatchTowerAdditionalLootingTime.Value = Convert.ToDecimal(percent)
        Catch
            panImprovementEffects.numWatchTowerAdditionalLootingTime.Enabled = False
        End Try

#End Region

#Region "RecruitPrisoners"

        DisplayTweakValue(panRecruitPrisoners.numModifier, Tweaks.RecruitPrisoners.Modifier)
        DisplayTweakValue(panRecruitPrisoners.numMoraleLost, Tweaks.RecruitPrisoners.MoraleLost)
        DisplayTweakValue(panRecruitPrisoners.numRecruitInterval, Tweaks.RecruitPrisoners.RecruitInterval)
        ' Runs after the modifier, morale loss and interval controls are set.
        panRecruitPrisoners.UpdateLabel()

#End Region

#Region "AILords"

        ' The AI lord size values are shown as stored; only the level modifier below is offset.
        DisplayTweakValue(panAILords.numBasePartySize, Tweaks.AILords.BasePartySize)
        DisplayTweakValue(panAILords.numBonusSizeForLeader, Tweaks.AILords.BonusSizeForLeader)
        DisplayTweakValue(panAILords.numBonusSizeForMarshall, Tweaks.AILords.BonusSizeForMarshall)
        DisplayTweakValue(panAILords.numBonusSizeForEachCastle, Tweaks.AILords.BonusSizeForEachCastle)
        DisplayTweakValue(panAILords.numDivider, Tweaks.AILords.Divider)
        DisplayTweakValue(panAILords.numRenownPerTroop, Tweaks.AILords.RenownPerTroop)
        DisplayTweakValue(panAILords.numSizePerLeadership, Tweaks.AILords.SizePerLeadership)
        ' The offset subtracted from the stored level modifier depends on warbandModule. A stored
        ' 100 shows 20 when it is True and 10 when it is False.
        If warbandModule = True Then
            DisplayTweakValue(panAILords.numLevelModifier, (Tweaks.AILords.LevelModifier) - 80)
        Else
            DisplayTweakValue(panAILords.numLevelModifier, (Tweaks.AILords.LevelModifier) - 90)
        End If

#End Region

        ' nothing to restore in the Reinforcements tab

#Region "ProsperityVillage"

        ' Every village prosperity control reads its field unchanged.
        DisplayTweakValue(panProsperityVillage.numCompleteDeliverCattle, Tweaks.ProsperityVillage.CompleteDeliverCattle)
        DisplayTweakValue(panProsperityVillage.numCompleteDeliverGrain, Tweaks.ProsperityVillage.CompleteDeliverGrain)
        DisplayTweakValue(panProsperityVillage.numLooted, Tweaks.ProsperityVillage.Looted)
        DisplayTweakValue(panProsperityVillage.numInfestedWithBandits, Tweaks.ProsperityVillage.InfestedWithBandits)
        DisplayTweakValue(panProsperityVillage.numFarmerGainChance, Tweaks.ProsperityVillage.FarmerGainChance)
        DisplayTweakValue(panProsperityVillage.numFarmerGain, Tweaks.ProsperityVillage.FarmerGain)
        DisplayTweakValue(panProsperityVillage.numMinimumGold, Tweaks.ProsperityVillage.MinimumGold)
        DisplayTweakValue(panProsperityVillage.numGoldPerIncrease, Tweaks.ProsperityVillage.GoldPerIncrease)

#End Region

#Region "ProsperityGeneral"

        Try
            ' Shows 100 divided by the stored chance, truncated toward zero: 3 shows 33, and 4
            ' shows 25. A zero or invalid value disables the control.
            DisplayTweakValue(panProsperityGeneral.numLossUnderSiegeChance, Fix(100 / Tweaks.ProsperityGeneral.LossUnderSiegeChance))
        Catch ex As Exception
            panProsperityGeneral.numLossUnderSiegeChance.Enabled = False
        End Try
        DisplayTweakValue(panProsperityGeneral.numLossUnderSiege, Tweaks.ProsperityGeneral.LossUnderSiege)
        DisplayTweakValue(panProsperityGeneral.numConqueredPlayerInvolved, Tweaks.ProsperityGeneral.ConqueredPlayerInvolved)
        DisplayTweakValue(panProsperityGeneral.numConqueredPlayerNotInvolved, Tweaks.ProsperityGeneral.ConqueredPlayerNotInvolved)
        DisplayTweakValue(panProsperityGeneral.numCaravanCheck1, Tweaks.ProsperityGeneral.CaravanCheck1)
        DisplayTweakValue(panProsperityGeneral.numCaravanCheck2, Tweaks.ProsperityGeneral.CaravanCheck2)

#End Region

#Region "HowFiefsAreAwarded"

        ' Steps 1 to 4 of fief awarding each show a controversy value. Steps 3 and 4 also show a
        ' minimum relationship.
        DisplayTweakValue(panHowFiefsAreAwarded.num1Controversy, Tweaks.HowFiefsAreAwarded.Step1Controversy)
        DisplayTweakValue(panHowFiefsAreAwarded.num1RelationAssignedToSelf, Tweaks.HowFiefsAreAwarded.Step1RelationAssignedToSelf)

        DisplayTweakValue(panHowFiefsAreAwarded.num2Controversy, Tweaks.HowFiefsAreAwarded.Step2Controversy)
        Try
            ' Step 2 shows divider / multiplier * 100, truncated toward zero, so a divider of 1
            ' and a multiplier of 3 show 33. Step 3 below puts the multiplier on top instead. Keep
            ' each formula with its own step when changing either.
            DisplayTweakValue(panHowFiefsAreAwarded.num2RenownPerCenterPoint, Fix((Tweaks.HowFiefsAreAwarded.Step2RenownPerCenterPointDivider / Tweaks.HowFiefsAreAwarded.Step2RenownPerCenterPointMultiplier) * 100))
        Catch ex As Exception
            panHowFiefsAreAwarded.num2RenownPerCenterPoint.Enabled = False
        End Try

        DisplayTweakValue(panHowFiefsAreAwarded.num3Controversy, Tweaks.HowFiefsAreAwarded.Step3Controversy)
        DisplayTweakValue(panHowFiefsAreAwarded.num3MinimumRelationship, Tweaks.HowFiefsAreAwarded.Step3MinimumRelationship)
        Try
            ' Step 3 shows multiplier / divider * 100, truncated: a multiplier of 3 over a divider
            ' of 2 shows 150. A failure disables only this control.
            DisplayTweakValue(panHowFiefsAreAwarded.num3RenownPerCenterPoint, Fix((Tweaks.HowFiefsAreAwarded.Step3RenownPerCenterPointMultiplier / Tweaks.HowFiefsAreAwarded.Step3RenownPerCenterPointDivider) * 100))
        Catch ex As Exception
            panHowFiefsAreAwarded.num3RenownPerCenterPoint.Enabled = False
        End Try

        DisplayTweakValue(panHowFiefsAreAwarded.num4Controversy, Tweaks.HowFiefsAreAwarded.Step4Controversy)
        DisplayTweakValue(panHowFiefsAreAwarded.num4MinimumRelationship, Tweaks.HowFiefsAreAwarded.Step4MinimumRelationship)

        ' The compensation and the town and village/castle scores are shown as stored.
        DisplayTweakValue(panHowFiefsAreAwarded.numNotAwardedCompensation, Tweaks.HowFiefsAreAwarded.NotAwardedCompensation)

        DisplayTweakValue(panHowFiefsAreAwarded.numScoreTown, Tweaks.HowFiefsAreAwarded.ScoreTown)
        DisplayTweakValue(panHowFiefsAreAwarded.numScoreVillageCastle, Tweaks.HowFiefsAreAwarded.ScoreVillageCastle)

#End Region

#Region "TournamentFrequency"

        DisplayTweakValue(panTournamentFrequency.numChanceOfGettingTournament, Tweaks.TournamentFrequency.ChanceOfGettingTournament)
        ' The maximum days are shown one below the stored value; the minimum days are shown as
        ' stored.
        DisplayTweakValue(panTournamentFrequency.numMaxDays, Tweaks.TournamentFrequency.MaxDays - 1)
        DisplayTweakValue(panTournamentFrequency.numMinDays, Tweaks.TournamentFrequency.MinDays)
        DisplayTweakValue(panTournamentFrequency.numThresholdForAddingTournament, Tweaks.TournamentFrequency.ThresholdForAddingTournament)

#End Region

        ' nothing to restore in the EnterpriseDetail tab

#Region "EnterpriseStart"

        ' The relationship requirements and the start time are shown unchanged.
        DisplayTweakValue(panEnterpriseStart.numRelationshipFaction, Tweaks.EnterpriseStart.RelationshipFaction)
        DisplayTweakValue(panEnterpriseStart.numRelationshipLord, Tweaks.EnterpriseStart.RelationshipLord)
        DisplayTweakValue(panEnterpriseStart.numRelationshipTown, Tweaks.EnterpriseStart.RelationshipTown)
        DisplayTweakValue(panEnterpriseStart.numTimeToStart, Tweaks.EnterpriseStart.TimeToStart)

#End Region

#Region "EnterprisePrices"

        Try
            ' Each price control shows (1000 / stored value) * 100, so 1000 shows 100 and 500
            ' shows 200. Each of the three values has its own Try, so one bad value disables only
            ' its own control.
            DisplayTweakValue(panEnterprisePrices.numOutputX, (1000 / Tweaks.EnterprisePrices.OutputX) * 100)
        Catch ex As Exception
            panEnterprisePrices.numOutputX.Enabled = False
        End Try
        Try
            DisplayTweakValue(panEnterprisePrices.numInputX, (1000 / Tweaks.EnterprisePrices.InputX) * 100)
        Catch ex As Exception
            panEnterprisePrices.numInputX.Enabled = False
        End Try
        Try
            DisplayTweakValue(panEnterprisePrices.numInput2X, (1000 / Tweaks.EnterprisePrices.Input2X) * 100)
        Catch ex As Exception
            panEnterprisePrices.numInput2X.Enabled = False
        End Try

#End Region

    End Sub

#End Region

End Class
End Namespace
