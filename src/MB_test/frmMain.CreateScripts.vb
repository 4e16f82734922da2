' Copies scripts.txt from modulePath to scriptsTEMP.txt one line at a time, and puts values from
' the form's tweak panels into the lines that hold known script names. Each line is tested against
' a chain of script-name keys. On the first key found, the line goes to SkipLinesWrite along with
' both streams. The string it returns is then edited by a series of UpdateFields calls, each
' naming a field identifier held in Tweaks and the new text. Most edits happen only while the
' matching control is Enabled, so a disabled control leaves the source value in place.
' Save-compatibility state kept on Tweaks.EnterpriseDetails carries over from one run to the next,
' and it decides whether extra text is inserted or removed.
Imports System.IO
Imports System.Math
Namespace MB_test
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Call this only after modulePath names the folder that holds scripts.txt and the panels hold
    ''' their values. The result is left in scriptsTEMP.txt beside it, and the StreamWriter
    ''' overwrites any existing file of that name.
    ''' </summary>
    Public Sub CreateSCRIPTS()
        ' This is opened before the Try, so a missing scripts.txt throws here before any output
        ' file is created.
        Dim FileInMSW As StreamReader = File.OpenText(modulePath & "\scripts.txt")
        Dim LineText As String
        ' This is also created ahead of the Try. Once the loop has started, the Finally below
        ' closes both streams, whether the method ends normally or by an exception from a helper
        ' or a conversion.
        Dim FileOutMSW As New StreamWriter(modulePath & "\scriptsTEMP.txt")
        Try
        ' This is a character offset, used only when the save-compatibility text is spliced into
        ' the process_player_enterprise line.
        Dim LineIndex As Integer

        ' The first line is copied through unchanged and is never tested against the keys below.
        ' On an empty file ReadLine gives Nothing, WriteLine then writes only a line break, and
        ' the loop body never runs.
        LineText = FileInMSW.ReadLine
        FileOutMSW.WriteLine(LineText)

        ' The test sees the line read on the previous pass. After the last real line, the body
        ' runs once more with Nothing: InStr gives 0 for Nothing, no branch matches, and
        ' nothing is written before the loop exits.
        Do While Not LineText Is Nothing
            ' Each pass reads one line. The If/ElseIf chain below picks at most one branch, so
            ' when a line holds two keys only the earlier test in the chain applies.
            LineText = FileInMSW.ReadLine

            ' Every key ends in a space, so a longer script name that shares the prefix does not
            ' match. InStr is 1-based and returns 0 when the key is absent, hence the > 0 tests.
            If InStr(LineText, "game_get_party_companion_limit ") > 0 Then
                ' SkipLinesWrite gets both streams and the matched line. The string it returns,
                ' not the matched one, is what the field updates edit and what the writer gets at
                ' the bottom of the loop. Every call in this method passes 0 as the last argument.
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                ' Each setting is applied only while its control is Enabled; a disabled control
                ' leaves the field as found in the source. Format(Value, "0") turns the Decimal
                ' into a whole-number string, so 30 becomes "30". The calls are chained: each one
                ' takes the line the previous one returned.
                If panPartySize.numBasePartySize.Enabled Then LineText = UpdateFields(LineText, Tweaks.PartySize.BasePartySizeField, Format(panPartySize.numBasePartySize.Value, "0"))
                If panPartySize.numSizePerLeadership.Enabled Then LineText = UpdateFields(LineText, Tweaks.PartySize.BonusForLeadershipField, Format(panPartySize.numSizePerLeadership.Value, "0"))
                If panPartySize.numRenownPerTroop.Enabled Then LineText = UpdateFields(LineText, Tweaks.PartySize.RenownForMoreTroopsField, Format(panPartySize.numRenownPerTroop.Value, "0"))

            ElseIf InStr(LineText, "get_player_party_morale_values ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                ' Each of these three morale edits depends only on its own control, so any subset
                ' of them may change on a given run.
                If panPartySize.numMoraleLostPerHero.Enabled Then LineText = UpdateFields(LineText, Tweaks.PartyMorale.MoraleNegatedByHeroesField, Format(panPartySize.numMoraleLostPerHero.Value, "0"))
                ' King and non-king leadership morale go to separate fields, so either one can be
                ' changed without the other.
                If panPartySize.numMoralePerLeadershipKing.Enabled Then LineText = UpdateFields(LineText, Tweaks.PartyMorale.MoraleFromLeadershipKingField, Format(panPartySize.numMoralePerLeadershipKing.Value, "0"))
                If panPartySize.numMoralePerLeadershipNotKing.Enabled Then LineText = UpdateFields(LineText, Tweaks.PartyMorale.MoraleFromLeadershipField, Format(panPartySize.numMoralePerLeadershipNotKing.Value, "0"))

            ElseIf InStr(LineText, "get_random_quest ") > 0 Or InStr(LineText, "get_quest ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                ' The three village quest intervals come first. Like every setting in this branch,
                ' they are written only into the line that SkipLinesWrite returned.
                If panQuestsVillage.numIntervalDeliverGrain.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestRepeatTimersVillage.GrainDeliveryField, Format(panQuestsVillage.numIntervalDeliverGrain.Value, "0"))
                If panQuestsVillage.numIntervalDeliverCattle.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestRepeatTimersVillage.CattleDeliveryField, Format(panQuestsVillage.numIntervalDeliverCattle.Value, "0"))
                If panQuestsVillage.numIntervalTrainVillagers.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestRepeatTimersVillage.TrainVillagersField, Format(panQuestsVillage.numIntervalTrainVillagers.Value, "0"))

                ' There are seven mayor quest settings, each gated separately by its own control.
                If panQuestsMayor.numDeliverWineToTown.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsMayor.DeliverWineToTownField, Format(panQuestsMayor.numDeliverWineToTown.Value, "0"))
                If panQuestsMayor.numTroublesomeBandits.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsMayor.TroublesomeBanditsField, Format(panQuestsMayor.numTroublesomeBandits.Value, "0"))
                If panQuestsMayor.numKidnappedGirl.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsMayor.KidnappedGirlField, Format(panQuestsMayor.numKidnappedGirl.Value, "0"))
                If panQuestsMayor.numMoveCattle.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsMayor.MoveCattleField, Format(panQuestsMayor.numMoveCattle.Value, "0"))
                If panQuestsMayor.numPersuadePeace.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsMayor.PersuadePeaceField, Format(panQuestsMayor.numPersuadePeace.Value, "0"))
                If panQuestsMayor.numDealWithLooters.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsMayor.DealWithLootersField, Format(panQuestsMayor.numDealWithLooters.Value, "0"))
                If panQuestsMayor.numDealWithNightBandits.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsMayor.DealWithNightBanditsField, Format(panQuestsMayor.numDealWithNightBandits.Value, "0"))

                ' The three lady quest settings follow the same rule: Enabled decides, and the
                ' value is copied as a whole number.
                If panQuestsLady.numDeliverMessageToPrisonerLord.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsLady.DeliverMessageToPrisonerLordField, Format(panQuestsLady.numDeliverMessageToPrisonerLord.Value, "0"))
                If panQuestsLady.numDuelForLady.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsLady.DuelForLadyField, Format(panQuestsLady.numDuelForLady.Value, "0"))
                If panQuestsLady.numRescueLord.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsLady.RescueLordField, Format(panQuestsLady.numRescueLord.Value, "0"))

                ' The sixteen lord quest settings are independent. Each is gated only by its own
                ' control's Enabled state.
                If panQuestsLord.numBringBackSerfs.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsLord.BringBackSerfsField, Format(panQuestsLord.numBringBackSerfs.Value, "0"))
                If panQuestsLord.numCaptureEnemyLord.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsLord.CaptureEnemyLordField, Format(panQuestsLord.numCaptureEnemyLord.Value, "0"))
                If panQuestsLord.numCapturePrisoners.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsLord.CapturePrisonersField, Format(panQuestsLord.numCapturePrisoners.Value, "0"))
                If panQuestsLord.numCollectDebt.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsLord.CollectDebtField, Format(panQuestsLord.numCollectDebt.Value, "0"))
                If panQuestsLord.numCollectTaxes.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsLord.CollectTaxesField, Format(panQuestsLord.numCollectTaxes.Value, "0"))
                If panQuestsLord.numDeliverMessage.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsLord.DeliverMessageField, Format(panQuestsLord.numDeliverMessage.Value, "0"))
                If panQuestsLord.numEscortLady.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsLord.EscortLadyField, Format(panQuestsLord.numEscortLady.Value, "0"))
                If panQuestsLord.numFollowSpy.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsLord.FollowSpyField, Format(panQuestsLord.numFollowSpy.Value, "0"))
                If panQuestsLord.numHuntDownFugitive.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsLord.HuntDownFugitiveField, Format(panQuestsLord.numHuntDownFugitive.Value, "0"))
                If panQuestsLord.numIncriminateCommander.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsLord.IncriminateCommanderField, Format(panQuestsLord.numIncriminateCommander.Value, "0"))
                If panQuestsLord.numKillMerchant.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsLord.KillMerchantField, Format(panQuestsLord.numKillMerchant.Value, "0"))
                If panQuestsLord.numLendCompanion.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsLord.LendCompanionField, Format(panQuestsLord.numLendCompanion.Value, "0"))
                If panQuestsLord.numLendSurgeon.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsLord.LendSurgeonField, Format(panQuestsLord.numLendSurgeon.Value, "0"))
                If panQuestsLord.numMeetSpy.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsLord.MeetSpyField, Format(panQuestsLord.numMeetSpy.Value, "0"))
                If panQuestsLord.numRaidCaravan.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsLord.RaidCaravanField, Format(panQuestsLord.numRaidCaravan.Value, "0"))
                If panQuestsLord.numTrainTroops.Enabled Then LineText = UpdateFields(LineText, Tweaks.QuestsLord.TrainTroopsField, Format(panQuestsLord.numTrainTroops.Value, "0"))

            ElseIf InStr(LineText, "cf_check_hero_can_escape_from_player ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                ' The after-battle escape rate is the only setting read for this script.
                If panEnemyLordEscapeCaptureRates.numLordEscapeRateAfterBattle.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceAfterBattleField, Format(panEnemyLordEscapeCaptureRates.numLordEscapeRateAfterBattle.Value, "0"))

            ElseIf InStr(LineText, "update_volunteer_troops_in_village ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)


                ' Seven recruitment settings are written into the single line returned above.
                If panTroopRecruitment.numMinRelationForLargeRecruitment.Enabled Then LineText = UpdateFields(LineText, Tweaks.TroopRecruitment.MinRelationForLargeRecruitmentField, Format(panTroopRecruitment.numMinRelationForLargeRecruitment.Value, "0"))
                If panTroopRecruitment.numMaxTroopsSmallRecruitment.Enabled Then LineText = UpdateFields(LineText, Tweaks.TroopRecruitment.MaxTroopsSmallRecruitmentField, Format(panTroopRecruitment.numMaxTroopsSmallRecruitment.Value, "0"))
                If panTroopRecruitment.numMinTroopRecruitment.Enabled Then LineText = UpdateFields(LineText, Tweaks.TroopRecruitment.MinTroopsField, Format(panTroopRecruitment.numMinTroopRecruitment.Value, "0"))
                ' The divider and add values are plain whole numbers here. Unlike the wage and
                ' price settings further down, no inversion is applied.
                If panTroopRecruitment.numLargeRecruitmentDivider.Enabled Then LineText = UpdateFields(LineText, Tweaks.TroopRecruitment.LargeRecruitmentDividerField, Format(panTroopRecruitment.numLargeRecruitmentDivider.Value, "0"))
                If panTroopRecruitment.numLargeRecruitmentAdd.Enabled Then LineText = UpdateFields(LineText, Tweaks.TroopRecruitment.LargeRecruitmentAddField, Format(panTroopRecruitment.numLargeRecruitmentAdd.Value, "0"))
                If panTroopRecruitment.numRelationPerTier.Enabled Then LineText = UpdateFields(LineText, Tweaks.TroopRecruitment.RelationPerTierField, Format(panTroopRecruitment.numRelationPerTier.Value, "0"))
                If panTroopRecruitment.numChanceOfGettingHigherTier.Enabled Then LineText = UpdateFields(LineText, Tweaks.TroopRecruitment.ChanceOfGettingHigherTierField, Format(panTroopRecruitment.numChanceOfGettingHigherTier.Value, "0"))


            ElseIf InStr(LineText, "game_get_party_prisoner_limit ") > 0 Then
                ' Prisoner settings are split across three scripts, so panPrisoners is read in
                ' this branch, in the next one and in the ransom branch further down.
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                If panPrisoners.numPrisonersPerLeadership.Enabled Then LineText = UpdateFields(LineText, Tweaks.Prisoners.PrisonersPerLeadershipField, Format(panPrisoners.numPrisonersPerLeadership.Value, "0"))

            ElseIf InStr(LineText, "game_get_prisoner_price ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                ' The sell value is copied directly. The tavern keeper switch on the next line is
                ' independent of it.
                If panPrisoners.numPrisonerSellValue.Enabled Then LineText = UpdateFields(LineText, Tweaks.Prisoners.PrisonerSellValueField, Format(panPrisoners.numPrisonerSellValue.Value, "0"))
                ' This one is gated by Checked, not Enabled, and it writes the fixed
                ' TavernKeepersBuyPrisonersID from Tweaks. With the box cleared nothing is
                ' written, so whatever the source line holds stays.
                If panPrisoners.chkTavernKeepersBuyPrisoners.Checked Then LineText = UpdateFields(LineText, Tweaks.Prisoners.TavernKeepersBuyPrisonersField, Tweaks.Prisoners.TavernKeepersBuyPrisonersID)

            ElseIf InStr(LineText, "game_start ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                ' When the checkbox is enabled, both states are written: "1" for checked and "0"
                ' otherwise. Clearing the box therefore writes 0 rather than leaving the field
                ' alone.
                If panCompanionManagement.chkDisableCompanionInteraction.Enabled Then
                    If panCompanionManagement.chkDisableCompanionInteraction.Checked = True Then
                        LineText = UpdateFields(LineText, Tweaks.CompanionManagement.DisableCompanionInteractionField, "1")
                    Else
                        LineText = UpdateFields(LineText, Tweaks.CompanionManagement.DisableCompanionInteractionField, "0")
                    End If
                End If

            ElseIf InStr(LineText, "spawn_bandits ") > 0 Then
                ' Party counts for seven bandit types share this one script line.
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)


                ' There is one field per bandit type, each copied as a whole number.
                If panPartySizeBandits.numDesertBanditsParties.Enabled Then LineText = UpdateFields(LineText, Tweaks.BanditPartySizes.DesertBanditsPartiesField, Format(panPartySizeBandits.numDesertBanditsParties.Value, "0"))
                If panPartySizeBandits.numForestBanditsParties.Enabled Then LineText = UpdateFields(LineText, Tweaks.BanditPartySizes.ForestBanditsPartiesField, Format(panPartySizeBandits.numForestBanditsParties.Value, "0"))
                If panPartySizeBandits.numLootersParties.Enabled Then LineText = UpdateFields(LineText, Tweaks.BanditPartySizes.LootersPartiesField, Format(panPartySizeBandits.numLootersParties.Value, "0"))
                If panPartySizeBandits.numMountainBanditsParties.Enabled Then LineText = UpdateFields(LineText, Tweaks.BanditPartySizes.MountainBanditsPartiesField, Format(panPartySizeBandits.numMountainBanditsParties.Value, "0"))
                If panPartySizeBandits.numSeaRaidersParties.Enabled Then LineText = UpdateFields(LineText, Tweaks.BanditPartySizes.SeaRaidersPartiesField, Format(panPartySizeBandits.numSeaRaidersParties.Value, "0"))
                If panPartySizeBandits.numSteppeBanditsParties.Enabled Then LineText = UpdateFields(LineText, Tweaks.BanditPartySizes.SteppeBanditsPartiesField, Format(panPartySizeBandits.numSteppeBanditsParties.Value, "0"))
                If panPartySizeBandits.numTundraBanditsParties.Enabled Then LineText = UpdateFields(LineText, Tweaks.BanditPartySizes.TundraBanditsPartiesField, Format(panPartySizeBandits.numTundraBanditsParties.Value, "0"))

            ElseIf InStr(LineText, "offer_ransom_amount_to_player_for_prisoners_in_party ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                If panPrisoners.numPrisonerLordRansomChance.Enabled Then LineText = UpdateFields(LineText, Tweaks.Prisoners.PrisonerLordRansomChanceField, Format(panPrisoners.numPrisonerLordRansomChance.Value, "0"))

            ElseIf InStr(LineText, "game_get_troop_wage ") > 0 Then
                ' The wage settings are split between two scripts: five controls feed this one,
                ' and the garrison divider goes to calculate_player_faction_wage.
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                ' The base wage field takes CalcBaseWageModifier, a value computed by the panel,
                ' rather than a control's Value. It is still formatted as a whole number.
                If panTroopWages.numBaseWageModifier.Enabled Then LineText = UpdateFields(LineText, Tweaks.TroopWages.BaseWageDividerField, Format(panTroopWages.CalcBaseWageModifier, "0"))
                ' The companion multiplier and the leadership reduction are copied straight,
                ' unlike the mercenary and mounted percentages between them.
                If panTroopWages.numCompanionMultiplier.Enabled Then LineText = UpdateFields(LineText, Tweaks.TroopWages.CompanionMultiplierField, Format(panTroopWages.numCompanionMultiplier.Value, "0"))
                If panTroopWages.numMercenaryModifier.Enabled Then
                    ' The percentage input v is turned into a divider. Fix(100 / v * 100)
                    ' truncates toward zero, so v = 80 gives 125 and v = 300 gives 33. The control
                    ' value must be nonzero. The matching multiplier is then pinned at "100".
                    LineText = UpdateFields(LineText, Tweaks.TroopWages.MercenaryDividerField, Format(Fix(100 / panTroopWages.numMercenaryModifier.Value * 100), "0"))
                    LineText = UpdateFields(LineText, Tweaks.TroopWages.MercenaryMultiplierField, "100")
                End If
                If panTroopWages.numMountedModifier.Enabled Then
                    ' The same inversion is used for mounted troops: v = 150 gives Fix(66.67) =
                    ' 66, and the multiplier field is again set to "100".
                    LineText = UpdateFields(LineText, Tweaks.TroopWages.MountedDividerField, Format(Fix(100 / panTroopWages.numMountedModifier.Value * 100), "0"))
                    LineText = UpdateFields(LineText, Tweaks.TroopWages.MountedMuliplierField, "100")
                End If
                If panTroopWages.numReductionPerLeadership.Enabled Then LineText = UpdateFields(LineText, Tweaks.TroopWages.ReductionPerLeadershipField, Format(panTroopWages.numReductionPerLeadership.Value, "0"))

            ElseIf InStr(LineText, "calculate_player_faction_wage ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                ' The garrison divider is copied without any inversion, unlike the mercenary and
                ' mounted dividers.
                If panTroopWages.numGarrisonDivider.Enabled Then LineText = UpdateFields(LineText, Tweaks.TroopWages.GarrisonDividerField, Format(panTroopWages.numGarrisonDivider.Value, "0"))

            ElseIf InStr(LineText, "give_center_to_lord ") > 0 Then
                ' There are three fief settings, and only the maximum is adjusted before writing.
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)


                If panAssigningFiefs.numRelationGained.Enabled Then LineText = UpdateFields(LineText, Tweaks.AssigningFiefs.RelationGainedField, Format(panAssigningFiefs.numRelationGained.Value, "0"))
                If panAssigningFiefs.numMinChange.Enabled Then LineText = UpdateFields(LineText, Tweaks.AssigningFiefs.MinChangeField, Format(panAssigningFiefs.numMinChange.Value, "0"))
                ' The maximum is written one higher than shown, so a control value of 5 is stored
                ' as 6. The minimum above is copied unchanged.
                If panAssigningFiefs.numMaxChange.Enabled Then LineText = UpdateFields(LineText, Tweaks.AssigningFiefs.MaxChangeField, Format(panAssigningFiefs.numMaxChange.Value + 1, "0"))

            ElseIf InStr(LineText, "update_mercenary_units_of_towns ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                If panMisc.numMercenariesAvailableMin.Enabled Then LineText = UpdateFields(LineText, Tweaks.Misc.MercenariesAvailableMinField, Format(panMisc.numMercenariesAvailableMin.Value, "0"))
                ' This uses the same +1 as the fief maximum: a minimum of 2 and a maximum of 4 on
                ' the panel become 2 and 5 in the script.
                If panMisc.numMercenariesAvailableMax.Enabled Then LineText = UpdateFields(LineText, Tweaks.Misc.MercenariesAvailableMaxField, Format(panMisc.numMercenariesAvailableMax.Value + 1, "0"))


            ElseIf InStr(LineText, "event_kingdom_make_peace_with_kingdom ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                ' Right-to-rule values are spread across three scripts: peace here, the aborted
                ' dispute under abort_quest and marriage under courtship_event_bride_marry_groom.
                If panRightToRule.numMakePeace.Enabled Then LineText = UpdateFields(LineText, Tweaks.RightToRule.MakePeaceField, Format(panRightToRule.numMakePeace.Value, "0"))

            ElseIf InStr(LineText, "abort_quest ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                ' One script line serves two panels: the aborted-dispute value from panRightToRule
                ' and the join-faction value from panHonorQuests.
                If panRightToRule.numResolveDisputeAborted.Enabled Then LineText = UpdateFields(LineText, Tweaks.RightToRule.ResolveDisputeAbortedField, Format(panRightToRule.numResolveDisputeAborted.Value, "0"))
                If panHonorQuests.numJoinFaction.Enabled Then LineText = UpdateFields(LineText, Tweaks.HonorQuests.JoinFactionField, Format(panHonorQuests.numJoinFaction.Value, "0"))

            ElseIf InStr(LineText, "cf_siege_assign_men_to_belfry ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                ' The siege tower speed multiplier is copied as a whole number with no scaling.
                If panSieges.numSiegeTowerSpeedMultiplier.Enabled Then LineText = UpdateFields(LineText, Tweaks.Sieges.SiegeTowerSpeedMultiplierField, Format(panSieges.numSiegeTowerSpeedMultiplier.Value, "0"))

            ElseIf InStr(LineText, "activate_player_faction ") > 0 And InStr(LineText, "deactivate_player_faction ") <= 0 Then
                ' When okToChangePlayerKingdomColor is False, the branch does nothing at all, not
                ' even SkipLinesWrite, so the matched line itself is written unchanged below.
                If okToChangePlayerKingdomColor Then
                    LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)
                    ' ConvertColorToInt turns the preview box's BackColor into an integer. The
                    ' inner Format makes a whole-number string, and the outer Format, given no
                    ' style, passes that string through. There is no Enabled check here; the guard
                    ' above is the only condition.
                    LineText = UpdateFields(LineText, Tweaks.FactionColors.PlayerKingdomColor_ScriptsField, Format(Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorPlayerKingdomBox.BackColor), "0")))
                End If

            ElseIf InStr(LineText, "faction_follows_controversial_policy ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                ' Five honour settings for faction policy follow, each gated by its own control.
                If panHonorOther.numAttackNoProvocation.Enabled Then LineText = UpdateFields(LineText, Tweaks.HonorOther.AttackNoProvocationField, Format(panHonorOther.numAttackNoProvocation.Value, "0"))
                If panHonorOther.numIgnoreProvocation.Enabled Then LineText = UpdateFields(LineText, Tweaks.HonorOther.IgnoreProvocationField, Format(panHonorOther.numIgnoreProvocation.Value, "0"))
                If panHonorOther.numDeclareWar.Enabled Then LineText = UpdateFields(LineText, Tweaks.HonorOther.DeclareWarField, Format(panHonorOther.numDeclareWar.Value, "0"))
                If panHonorOther.numBreakTruce.Enabled Then LineText = UpdateFields(LineText, Tweaks.HonorOther.BreakTruceField, Format(panHonorOther.numBreakTruce.Value, "0"))
                If panHonorOther.numMakePeace.Enabled Then LineText = UpdateFields(LineText, Tweaks.HonorOther.MakePeaceField, Format(panHonorOther.numMakePeace.Value, "0"))

            ElseIf InStr(LineText, "update_villages_infested_by_bandits ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                ' Two panels share this script: the infestation chance from panBanditInfestations
                ' and the village prosperity effect from panProsperityVillage.
                If panBanditInfestations.numChanceForInfestation.Enabled Then LineText = UpdateFields(LineText, Tweaks.BanditInfestations.ChanceForInfestationField, Format(panBanditInfestations.numChanceForInfestation.Value, "0"))

                If panProsperityVillage.numInfestedWithBandits.Enabled Then LineText = UpdateFields(LineText, Tweaks.ProsperityVillage.InfestedWithBanditsField, Format(panProsperityVillage.numInfestedWithBandits.Value, "0"))

            ElseIf InStr(LineText, "get_center_ideal_prosperity ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                ' The improvement settings span three scripts: the mill value here, watch tower
                ' spotting under process_alarms, and looting time under process_village_raids.
                If panImprovementEffects.numMillPermanentProsperityIncrease.Enabled Then LineText = UpdateFields(LineText, Tweaks.ImprovementEffects.MillPermanentProsperityIncreaseField, Format(panImprovementEffects.numMillPermanentProsperityIncrease.Value, "0"))

            ElseIf InStr(LineText, "process_alarms ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                If panImprovementEffects.numWatchTowerSpottingDistance.Enabled Then LineText = UpdateFields(LineText, Tweaks.ImprovementEffects.WatchTowerSpottingDistanceField, Format(panImprovementEffects.numWatchTowerSpottingDistance.Value, "0"))

            ElseIf InStr(LineText, "process_village_raids ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                ' The entered value v is stored as WatchTowerAdditionalLootingTimeDivider / v *
                ' 100 in Double arithmetic, and the "0" format rounds it. Doubling v halves the
                ' stored number, so the field moves opposite to the control.
                If panImprovementEffects.numWatchTowerAdditionalLootingTime.Enabled Then LineText = UpdateFields(LineText, Tweaks.ImprovementEffects.WatchTowerAdditionalLootingTimeField, Format(Tweaks.ImprovementEffects.WatchTowerAdditionalLootingTimeDivider / Convert.ToDouble(panImprovementEffects.numWatchTowerAdditionalLootingTime.Value) * 100, "0"))

            ElseIf InStr(LineText, "decide_run_away_or_not ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                If panMisc.numRunAwayTime.Enabled Then LineText = UpdateFields(LineText, Tweaks.Misc.RunAwayTimerField, Format(panMisc.numRunAwayTime.Value, "0"))

            ElseIf InStr(LineText, "party_get_ideal_size ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                ' Eight AI lord party-size settings follow. Only the level modifier is changed
                ' before writing.
                If panAILords.numBasePartySize.Enabled Then LineText = UpdateFields(LineText, Tweaks.AILords.BasePartySizeField, Format(panAILords.numBasePartySize.Value, "0"))
                If panAILords.numBonusSizeForLeader.Enabled Then LineText = UpdateFields(LineText, Tweaks.AILords.BonusSizeForLeaderField, Format(panAILords.numBonusSizeForLeader.Value, "0"))
                If panAILords.numBonusSizeForMarshall.Enabled Then LineText = UpdateFields(LineText, Tweaks.AILords.BonusSizeForMarshallField, Format(panAILords.numBonusSizeForMarshall.Value, "0"))
                If panAILords.numBonusSizeForEachCastle.Enabled Then LineText = UpdateFields(LineText, Tweaks.AILords.BonusSizeForEachCastleField, Format(panAILords.numBonusSizeForEachCastle.Value, "0"))
                If panAILords.numDivider.Enabled Then LineText = UpdateFields(LineText, Tweaks.AILords.DividerField, Format(panAILords.numDivider.Value, "0"))
                ' The level modifier is offset by 80 before writing, so a panel value of 10 is
                ' stored as 90 and -20 as 60.
                If panAILords.numLevelModifier.Enabled Then LineText = UpdateFields(LineText, Tweaks.AILords.LevelModifierField, Format(panAILords.numLevelModifier.Value + 80, "0"))
                If panAILords.numRenownPerTroop.Enabled Then LineText = UpdateFields(LineText, Tweaks.AILords.RenownPerTroopField, Format(panAILords.numRenownPerTroop.Value, "0"))
                If panAILords.numSizePerLeadership.Enabled Then LineText = UpdateFields(LineText, Tweaks.AILords.SizePerLeadershipField, Format(panAILords.numSizePerLeadership.Value, "0"))

            ElseIf InStr(LineText, "village_set_state ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                ' Village prosperity settings span three scripts: infestation above, looting here
                ' and merchant gold in the next branch.
                If panProsperityVillage.numLooted.Enabled Then LineText = UpdateFields(LineText, Tweaks.ProsperityVillage.LootedField, Format(panProsperityVillage.numLooted.Value, "0"))

            ElseIf InStr(LineText, "refresh_village_merchant_inventory ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                If panProsperityVillage.numMinimumGold.Enabled Then LineText = UpdateFields(LineText, Tweaks.ProsperityVillage.MinimumGoldField, Format(panProsperityVillage.numMinimumGold.Value, "0"))
                ' One panel value feeds two fields, GoldPerIncreaseField and
                ' GoldPerIncreaseRemovedField, so whenever the control is enabled both get the
                ' same number.
                If panProsperityVillage.numGoldPerIncrease.Enabled Then
                    LineText = UpdateFields(LineText, Tweaks.ProsperityVillage.GoldPerIncreaseField, Format(panProsperityVillage.numGoldPerIncrease.Value, "0"))
                    LineText = UpdateFields(LineText, Tweaks.ProsperityVillage.GoldPerIncreaseRemovedField, Format(panProsperityVillage.numGoldPerIncrease.Value, "0"))
                End If

            ElseIf InStr(LineText, "process_sieges ") > 0 Then
                ' General prosperity settings are spread over three scripts: sieges here, then
                ' simulated battles, then merchant trade.
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                ' The chance is stored as Fix(100 / v), truncated: v = 25 gives 4 and v = 30 gives
                ' 3. v must not be 0. The loss amount on the next line is copied unchanged.
                If panProsperityGeneral.numLossUnderSiegeChance.Enabled Then LineText = UpdateFields(LineText, Tweaks.ProsperityGeneral.LossUnderSiegeChanceField, Format(Fix(100 / panProsperityGeneral.numLossUnderSiegeChance.Value), "0"))
                If panProsperityGeneral.numLossUnderSiege.Enabled Then LineText = UpdateFields(LineText, Tweaks.ProsperityGeneral.LossUnderSiegeField, Format(panProsperityGeneral.numLossUnderSiege.Value, "0"))

            ElseIf InStr(LineText, "game_event_simulate_battle ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                If panProsperityGeneral.numConqueredPlayerNotInvolved.Enabled Then LineText = UpdateFields(LineText, Tweaks.ProsperityGeneral.ConqueredPlayerNotInvolvedField, Format(panProsperityGeneral.numConqueredPlayerNotInvolved.Value, "0"))

            ElseIf InStr(LineText, "do_merchant_town_trade ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                ' Two caravan check values are copied as they are, each behind its own control.
                If panProsperityGeneral.numCaravanCheck1.Enabled Then LineText = UpdateFields(LineText, Tweaks.ProsperityGeneral.CaravanCheck1Field, Format(panProsperityGeneral.numCaravanCheck1.Value, "0"))
                If panProsperityGeneral.numCaravanCheck2.Enabled Then LineText = UpdateFields(LineText, Tweaks.ProsperityGeneral.CaravanCheck2Field, Format(panProsperityGeneral.numCaravanCheck2.Value, "0"))

            ElseIf InStr(LineText, "npc_decision_checklist_take_stand_on_issue ") > 0 Then
                ' In this checklist several settings have a second field. Where a Field2 exists,
                ' both get the same value in the same step.
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)


                If panHowFiefsAreAwarded.num1Controversy.Enabled Then
                    LineText = UpdateFields(LineText, Tweaks.HowFiefsAreAwarded.Step1ControversyField, Format(panHowFiefsAreAwarded.num1Controversy.Value, "0"))
                    LineText = UpdateFields(LineText, Tweaks.HowFiefsAreAwarded.Step1ControversyField2, Format(panHowFiefsAreAwarded.num1Controversy.Value, "0"))
                End If
                If panHowFiefsAreAwarded.num1RelationAssignedToSelf.Enabled Then LineText = UpdateFields(LineText, Tweaks.HowFiefsAreAwarded.Step1RelationAssignedToSelfField, Format(panHowFiefsAreAwarded.num1RelationAssignedToSelf.Value, "0"))
                If panHowFiefsAreAwarded.num2Controversy.Enabled Then LineText = UpdateFields(LineText, Tweaks.HowFiefsAreAwarded.Step2ControversyField, Format(panHowFiefsAreAwarded.num2Controversy.Value, "0"))
                ' Step 2 fixes the divider at "40" and writes the multiplier as Fix(40 / v * 100),
                ' so v = 50 gives 80 and v = 30 gives Fix(133.3) = 133. v must be nonzero.
                If panHowFiefsAreAwarded.num2RenownPerCenterPoint.Enabled Then
                    LineText = UpdateFields(LineText, Tweaks.HowFiefsAreAwarded.Step2RenownPerCenterPointDividerField, "40")
                    LineText = UpdateFields(LineText, Tweaks.HowFiefsAreAwarded.Step2RenownPerCenterPointMultiplierField, Format(Fix(40 / panHowFiefsAreAwarded.num2RenownPerCenterPoint.Value * 100), "0"))
                End If

                If panHowFiefsAreAwarded.num3Controversy.Enabled Then
                    LineText = UpdateFields(LineText, Tweaks.HowFiefsAreAwarded.Step3ControversyField, Format(panHowFiefsAreAwarded.num3Controversy.Value, "0"))
                    LineText = UpdateFields(LineText, Tweaks.HowFiefsAreAwarded.Step3ControversyField2, Format(panHowFiefsAreAwarded.num3Controversy.Value, "0"))
                End If
                If panHowFiefsAreAwarded.num3MinimumRelationship.Enabled Then
                    LineText = UpdateFields(LineText, Tweaks.HowFiefsAreAwarded.Step3MinimumRelationshipField, Format(panHowFiefsAreAwarded.num3MinimumRelationship.Value, "0"))
                    LineText = UpdateFields(LineText, Tweaks.HowFiefsAreAwarded.Step3MinimumRelationshipField2, Format(panHowFiefsAreAwarded.num3MinimumRelationship.Value, "0"))
                End If
                ' Step 3 fixes the divider at "30" but scales the other way, 30 * v / 100 without
                ' Fix, so v = 150 gives 45 and v = 250 gives 75. Any fraction is rounded by the
                ' "0" format instead of being truncated.
                If panHowFiefsAreAwarded.num3RenownPerCenterPoint.Enabled Then
                    LineText = UpdateFields(LineText, Tweaks.HowFiefsAreAwarded.Step3RenownPerCenterPointDividerField, "30")
                    LineText = UpdateFields(LineText, Tweaks.HowFiefsAreAwarded.Step3RenownPerCenterPointMultiplierField, Format(30 * panHowFiefsAreAwarded.num3RenownPerCenterPoint.Value / 100, "0"))
                End If
                ' Controversy and minimum relationship are both duplicated into Field2 for step 4,
                ' as they are for step 3.
                If panHowFiefsAreAwarded.num4Controversy.Enabled Then
                    LineText = UpdateFields(LineText, Tweaks.HowFiefsAreAwarded.Step4ControversyField, Format(panHowFiefsAreAwarded.num4Controversy.Value, "0"))
                    LineText = UpdateFields(LineText, Tweaks.HowFiefsAreAwarded.Step4ControversyField2, Format(panHowFiefsAreAwarded.num4Controversy.Value, "0"))
                End If
                If panHowFiefsAreAwarded.num4MinimumRelationship.Enabled Then
                    LineText = UpdateFields(LineText, Tweaks.HowFiefsAreAwarded.Step4MinimumRelationshipField, Format(panHowFiefsAreAwarded.num4MinimumRelationship.Value, "0"))
                    LineText = UpdateFields(LineText, Tweaks.HowFiefsAreAwarded.Step4MinimumRelationshipField2, Format(panHowFiefsAreAwarded.num4MinimumRelationship.Value, "0"))
                End If

                ' The town and village/castle scores are single fields, copied as whole numbers.
                If panHowFiefsAreAwarded.numScoreTown.Enabled Then LineText = UpdateFields(LineText, Tweaks.HowFiefsAreAwarded.ScoreTownField, Format(panHowFiefsAreAwarded.numScoreTown.Value, "0"))
                If panHowFiefsAreAwarded.numScoreVillageCastle.Enabled Then LineText = UpdateFields(LineText, Tweaks.HowFiefsAreAwarded.ScoreVillageCastleField, Format(panHowFiefsAreAwarded.numScoreVillageCastle.Value, "0"))

            ElseIf InStr(LineText, "courtship_event_bride_marry_groom ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                ' Marriage is the third right-to-rule value, alongside the peace and
                ' aborted-dispute values above.
                If panRightToRule.numGetMarried.Enabled Then LineText = UpdateFields(LineText, Tweaks.RightToRule.GetMarriedField, Format(panRightToRule.numGetMarried.Value, "0"))

            ElseIf InStr(LineText, "initialize_item_info ") > 0 Then
                ' The enterprise table has nine enterprise kinds, each with four settings (initial
                ' cost, overhead, input, output), for 36 fields in all. Each field is gated by its
                ' own control.
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                If panEnterpriseDetail.numBakeryInitialCost.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.BakeryInitialCostField, Format(panEnterpriseDetail.numBakeryInitialCost.Value, "0"))
                If panEnterpriseDetail.numBreweryInitialCost.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.BreweryInitialCostField, Format(panEnterpriseDetail.numBreweryInitialCost.Value, "0"))
                If panEnterpriseDetail.numTanneryInitialCost.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.TanneryInitialCostField, Format(panEnterpriseDetail.numTanneryInitialCost.Value, "0"))
                If panEnterpriseDetail.numWinePressInitialCost.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.WinePressInitialCostField, Format(panEnterpriseDetail.numWinePressInitialCost.Value, "0"))
                If panEnterpriseDetail.numOilPressInitialCost.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.OilPressInitialCostField, Format(panEnterpriseDetail.numOilPressInitialCost.Value, "0"))
                If panEnterpriseDetail.numIronworksInitialCost.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.IronworksInitialCostField, Format(panEnterpriseDetail.numIronworksInitialCost.Value, "0"))
                If panEnterpriseDetail.numWeaveryVelvetInitialCost.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.WeaveryVelvetInitialCostField, Format(panEnterpriseDetail.numWeaveryVelvetInitialCost.Value, "0"))
                If panEnterpriseDetail.numWeaveryWoolInitialCost.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.WeaveryWoolInitialCostField, Format(panEnterpriseDetail.numWeaveryWoolInitialCost.Value, "0"))
                If panEnterpriseDetail.numWeaveryLinenInitialCost.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.WeaveryLinenInitialCostField, Format(panEnterpriseDetail.numWeaveryLinenInitialCost.Value, "0"))

                ' Overheads follow the same order of nine kinds as the initial costs above.
                If panEnterpriseDetail.numBakeryOverhead.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.BakeryOverheadField, Format(panEnterpriseDetail.numBakeryOverhead.Value, "0"))
                If panEnterpriseDetail.numBreweryOverhead.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.BreweryOverheadField, Format(panEnterpriseDetail.numBreweryOverhead.Value, "0"))
                If panEnterpriseDetail.numTanneryOverhead.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.TanneryOverheadField, Format(panEnterpriseDetail.numTanneryOverhead.Value, "0"))
                If panEnterpriseDetail.numWinePressOverhead.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.WinePressOverheadField, Format(panEnterpriseDetail.numWinePressOverhead.Value, "0"))
                If panEnterpriseDetail.numOilPressOverhead.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.OilPressOverheadField, Format(panEnterpriseDetail.numOilPressOverhead.Value, "0"))
                If panEnterpriseDetail.numIronworksOverhead.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.IronworksOverheadField, Format(panEnterpriseDetail.numIronworksOverhead.Value, "0"))
                If panEnterpriseDetail.numWeaveryVelvetOverhead.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.WeaveryVelvetOverheadField, Format(panEnterpriseDetail.numWeaveryVelvetOverhead.Value, "0"))
                If panEnterpriseDetail.numWeaveryWoolOverhead.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.WeaveryWoolOverheadField, Format(panEnterpriseDetail.numWeaveryWoolOverhead.Value, "0"))
                If panEnterpriseDetail.numWeaveryLinenOverhead.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.WeaveryLinenOverheadField, Format(panEnterpriseDetail.numWeaveryLinenOverhead.Value, "0"))

                ' The input amounts again cover the nine kinds, each copied as a whole number.
                If panEnterpriseDetail.numBakeryInput.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.BakeryInputField, Format(panEnterpriseDetail.numBakeryInput.Value, "0"))
                If panEnterpriseDetail.numBreweryInput.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.BreweryInputField, Format(panEnterpriseDetail.numBreweryInput.Value, "0"))
                If panEnterpriseDetail.numTanneryInput.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.TanneryInputField, Format(panEnterpriseDetail.numTanneryInput.Value, "0"))
                If panEnterpriseDetail.numWinePressInput.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.WinePressInputField, Format(panEnterpriseDetail.numWinePressInput.Value, "0"))
                If panEnterpriseDetail.numOilPressInput.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.OilPressInputField, Format(panEnterpriseDetail.numOilPressInput.Value, "0"))
                If panEnterpriseDetail.numIronworksInput.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.IronworksInputField, Format(panEnterpriseDetail.numIronworksInput.Value, "0"))
                If panEnterpriseDetail.numWeaveryVelvetInput.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.WeaveryVelvetInputField, Format(panEnterpriseDetail.numWeaveryVelvetInput.Value, "0"))
                If panEnterpriseDetail.numWeaveryWoolInput.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.WeaveryWoolInputField, Format(panEnterpriseDetail.numWeaveryWoolInput.Value, "0"))
                If panEnterpriseDetail.numWeaveryLinenInput.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.WeaveryLinenInputField, Format(panEnterpriseDetail.numWeaveryLinenInput.Value, "0"))

                ' The output amounts complete the table, with the same gating per control.
                If panEnterpriseDetail.numBakeryOutput.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.BakeryOutputField, Format(panEnterpriseDetail.numBakeryOutput.Value, "0"))
                If panEnterpriseDetail.numBreweryOutput.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.BreweryOutputField, Format(panEnterpriseDetail.numBreweryOutput.Value, "0"))
                If panEnterpriseDetail.numTanneryOutput.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.TanneryOutputField, Format(panEnterpriseDetail.numTanneryOutput.Value, "0"))
                If panEnterpriseDetail.numWinePressOutput.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.WinePressOutputField, Format(panEnterpriseDetail.numWinePressOutput.Value, "0"))
                If panEnterpriseDetail.numOilPressOutput.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.OilPressOutputField, Format(panEnterpriseDetail.numOilPressOutput.Value, "0"))
                If panEnterpriseDetail.numIronworksOutput.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.IronworksOutputField, Format(panEnterpriseDetail.numIronworksOutput.Value, "0"))
                If panEnterpriseDetail.numWeaveryVelvetOutput.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.WeaveryVelvetOutputField, Format(panEnterpriseDetail.numWeaveryVelvetOutput.Value, "0"))
                If panEnterpriseDetail.numWeaveryWoolOutput.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.WeaveryWoolOutputField, Format(panEnterpriseDetail.numWeaveryWoolOutput.Value, "0"))
                If panEnterpriseDetail.numWeaveryLinenOutput.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.WeaveryLinenOutputField, Format(panEnterpriseDetail.numWeaveryLinenOutput.Value, "0"))

            ElseIf InStr(LineText, "process_player_enterprise ") > 0 Then
                ' The price settings come first and use SaveCompatFieldModifier as it stands
                ' before the toggle below. If the toggle changes it in this pass, the new index
                ' affects only later runs.
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                ' Each price is entered as a value v and stored as 1000 / v * 100, rounded by "0":
                ' v = 200 gives 500 and v = 300 gives 333. The field is chosen by passing
                ' SaveCompatFieldModifier, which this method sets to 0 or 3.
                If panEnterprisePrices.numOutputX.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterprisePrices(Tweaks.EnterpriseDetails.SaveCompatFieldModifier), Format(1000 / panEnterprisePrices.numOutputX.Value * 100, "0"))
                If panEnterprisePrices.numInputX.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterprisePrices.InputXField(Tweaks.EnterpriseDetails.SaveCompatFieldModifier), Format(1000 / panEnterprisePrices.numInputX.Value * 100, "0"))
                If panEnterprisePrices.numInput2X.Enabled Then LineText = UpdateFields(LineText, Tweaks.EnterprisePrices.Input2XField(Tweaks.EnterpriseDetails.SaveCompatFieldModifier), Format(1000 / panEnterprisePrices.numInput2X.Value * 100, "0"))

                ' The save-compatibility state lives on Tweaks.EnterpriseDetails and lasts beyond
                ' this call. Text is added only when the box is checked and SaveCompatAdded is
                ' False, and removed only when the box is unchecked and it is True. The other two
                ' combinations change nothing, so repeated runs never insert twice.
                If panEnterpriseDetail.chkSavegameCompat.Enabled Then
                    If panEnterpriseDetail.chkSavegameCompat.Checked And Not Tweaks.EnterpriseDetails.SaveCompatAdded Then 'add the save compat lines
                        'update the num lines field
                        Tweaks.EnterpriseDetails.SaveCompatStatementCount = Format(Convert.ToInt32(Tweaks.EnterpriseDetails.SaveCompatStatementCount) + 1, "0")
                        ' SaveCompatStatementCount is kept as a string. It is parsed, raised by
                        ' one and formatted back above, then parsed again here to write the field,
                        ' so a count of "7" becomes "8".
                        LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.SaveCompatStatementCountField, Format(Convert.ToInt32(Tweaks.EnterpriseDetails.SaveCompatStatementCount), "0"))

                        'insert the new lines
                        LineIndex = 4
                        ' The text is spliced in at character offset 4 of the returned line. A
                        ' line shorter than four characters would make Insert throw.
                        LineText = LineText.Insert(LineIndex, Tweaks.EnterpriseDetails.SaveCompatText)

                        'set the flag so no dups are inserted, and set the modifier for the X fields
                        Tweaks.EnterpriseDetails.SaveCompatAdded = True
                        ' Index 3 is what the three price field lookups above receive on later
                        ' runs.
                        Tweaks.EnterpriseDetails.SaveCompatFieldModifier = 3

                    ElseIf Not panEnterpriseDetail.chkSavegameCompat.Checked And Tweaks.EnterpriseDetails.SaveCompatAdded Then 'remove the save compat lines
                        'update the num lines field
                        Tweaks.EnterpriseDetails.SaveCompatStatementCount = Format(Convert.ToInt32(Tweaks.EnterpriseDetails.SaveCompatStatementCount) - 1, "0")
                        ' This mirrors the add path: "8" goes back to "7" before the field is
                        ' written.
                        LineText = UpdateFields(LineText, Tweaks.EnterpriseDetails.SaveCompatStatementCountField, Format(Convert.ToInt32(Tweaks.EnterpriseDetails.SaveCompatStatementCount), "0"))

                        'remove the added lines
                        LineText = LineText.Replace(Tweaks.EnterpriseDetails.SaveCompatText, "")

                        'reset the flag so no dups are inserted, and reset the modifier for the X fields
                        Tweaks.EnterpriseDetails.SaveCompatAdded = False
                        ' With the text gone, the price field lookups go back to index 0.
                        Tweaks.EnterpriseDetails.SaveCompatFieldModifier = 0
                    End If
                End If

            ElseIf InStr(LineText, "start_adventuring_raise_skills ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                ' The value is written only when the control is enabled and
                ' EFCs.Scripts.start_adventuring_raise_skills is above zero. And evaluates both
                ' sides.
                If panHonorOther.numSelectNobleBackground.Enabled And EFCs.Scripts.start_adventuring_raise_skills > 0 Then LineText = UpdateFields(LineText, Tweaks.HonorOther.SelectNobleBackgroundField, Format(panHonorOther.numSelectNobleBackground.Value, "0"))

            ElseIf InStr(LineText, "post_battle_personality_clash_check ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                ' There is no Enabled check, so this field is written every time the branch runs:
                ' "999999" when the box is checked and "0" otherwise.
                If panCompanionManagement.chkDisablePostBattleComplaints.Checked Then LineText = UpdateFields(LineText, Tweaks.CompanionManagement.DisablePostBattleComplaintsField, "999999") Else LineText = UpdateFields(LineText, Tweaks.CompanionManagement.DisablePostBattleComplaintsField, "0")

            ElseIf InStr(LineText, "cf_food_consumption ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                ' The food consumption script has this one setting.
                If panFoodConsumption.numTroopsFed.Enabled Then LineText = UpdateFields(LineText, Tweaks.FoodConsumption.TroopsFedField, Format(panFoodConsumption.numTroopsFed.Value, "0"))

            ElseIf InStr(LineText, "refresh_center_inventories ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                ' Goods, armour, weapons and horses each have their own refresh script. Each
                ' branch writes a threshold, a minimum and a maximum, copied unchanged.
                If panMerchants.numGoodsThreshold.Enabled Then LineText = UpdateFields(LineText, Tweaks.Merchants.GoodsThresholdField, Format(panMerchants.numGoodsThreshold.Value, "0"))
                If panMerchants.numGoodsMin.Enabled Then LineText = UpdateFields(LineText, Tweaks.Merchants.GoodsMinField, Format(panMerchants.numGoodsMin.Value, "0"))
                If panMerchants.numGoodsMax.Enabled Then LineText = UpdateFields(LineText, Tweaks.Merchants.GoodsMaxField, Format(panMerchants.numGoodsMax.Value, "0"))

            ElseIf InStr(LineText, "refresh_center_armories ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                If panMerchants.numArmorThreshold.Enabled Then LineText = UpdateFields(LineText, Tweaks.Merchants.ArmorThresholdField, Format(panMerchants.numArmorThreshold.Value, "0"))
                If panMerchants.numArmorMin.Enabled Then LineText = UpdateFields(LineText, Tweaks.Merchants.ArmorMinField, Format(panMerchants.numArmorMin.Value, "0"))
                If panMerchants.numArmorMax.Enabled Then LineText = UpdateFields(LineText, Tweaks.Merchants.ArmorMaxField, Format(panMerchants.numArmorMax.Value, "0"))

            ElseIf InStr(LineText, "refresh_center_weaponsmiths ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                If panMerchants.numWeaponsThreshold.Enabled Then LineText = UpdateFields(LineText, Tweaks.Merchants.WeaponsThresholdField, Format(panMerchants.numWeaponsThreshold.Value, "0"))
                If panMerchants.numWeaponsMin.Enabled Then LineText = UpdateFields(LineText, Tweaks.Merchants.WeaponsMinField, Format(panMerchants.numWeaponsMin.Value, "0"))
                If panMerchants.numWeaponsMax.Enabled Then LineText = UpdateFields(LineText, Tweaks.Merchants.WeaponsMaxField, Format(panMerchants.numWeaponsMax.Value, "0"))

            ElseIf InStr(LineText, "refresh_center_stables ") > 0 Then
                LineText = SkipLinesWrite(FileInMSW, FileOutMSW, LineText, 0)

                If panMerchants.numHorseThreshold.Enabled Then LineText = UpdateFields(LineText, Tweaks.Merchants.HorseThresholdField, Format(panMerchants.numHorseThreshold.Value, "0"))
                If panMerchants.numHorseMin.Enabled Then LineText = UpdateFields(LineText, Tweaks.Merchants.HorseMinField, Format(panMerchants.numHorseMin.Value, "0"))
                If panMerchants.numHorseMax.Enabled Then LineText = UpdateFields(LineText, Tweaks.Merchants.HorseMaxField, Format(panMerchants.numHorseMax.Value, "0"))

            End If

            ' Whatever LineText holds after the chain is written here: the edited line, or the
            ' line as read when no key matched. A Nothing value is never passed to the writer.
            If LineText IsNot Nothing Then FileOutMSW.WriteLine(LineText)
        Loop
        Finally
        ' Closing the writer flushes its buffer. Without this, scriptsTEMP.txt could be left short
        ' of its last lines.
        FileInMSW.Close()
        FileOutMSW.Close()
        End Try
    End Sub

End Class
End Namespace
