Imports System.IO

Namespace MB_test
Partial Public Class frmMain
    Inherits Form

#Region "GetSCRIPTS"

    ''' <summary>
    ''' Scans scripts.txt in modulePath once, top to bottom. For each known script name, it checks
    ''' the identifier on the line SkipLines returns against the expected EFCs code. Only on a match
    ''' does it enable the related controls and copy that line's settings into Tweaks. Controls are
    ''' disabled here only in the branches that have an Else.
    ''' </summary>
    Public Sub GetSCRIPTSValues()
        ' File.OpenText throws if scripts.txt is missing under modulePath, before any control or
        ' Tweaks value is touched. The text is decoded as UTF-8.
        Dim scripts As StreamReader = File.OpenText(modulePath & "\scripts.txt")
        ' Everything from here to the end of the scan sits inside this Try so that the Finally
        ' block closes the reader on every way out, whether the loop reaches end of file or an
        ' exception is thrown partway through. There is no Catch, so such an exception still
        ' reaches the caller after the file is closed. Controls enabled and Tweaks values loaded
        ' before the exception keep what they were given.
        Try
        ' Holds the line under test. After a matching branch runs, it holds the line SkipLines
        ' returned, and that line supplies the identifier and every setting the branch reads.
        Dim thisLine As String
        ' The identifier parsed from position maxFields of the line SkipLines returns. Each branch
        ' overwrites it before its comparison, so no value from an earlier branch is ever
        ' compared.
        Dim scriptNumber As Integer
        ' The expected identifier for the current branch. Most branches take it from a named
        ' member of EFCs.Scripts. The four merchant branches take it from EFCs.Triggers, and the
        ' process_player_enterprise branch picks it by index.
        Dim scriptCode As Integer
        ' This first read only primes the loop condition. The loop reads again before any name
        ' test, so the first line of the file is never checked for a script name. If the file is
        ' empty, this returns Nothing and the loop body never runs.
        thisLine = scripts.ReadLine
        ' Each matching branch moves the reader on through SkipLines and keeps the line it
        ' returns. The loop then reads again before testing, so that returned line is never
        ' checked for a name, and a script named on it is missed.
        Do While thisLine IsNot Nothing
            ' At end of file this returns Nothing. InStr returns 0 for a Nothing string, so every
            ' branch is skipped and the loop condition ends the scan on the next pass.
            thisLine = scripts.ReadLine
            ' The trailing space in each search text stops a longer name that begins with the same
            ' text from matching. For example, "game_start " does not match "game_start_x". InStr
            ' still matches anywhere in the line, so a longer name that ends with the searched
            ' text does match. Two branches below exclude such names explicitly. The first branch
            ' that matches wins, so keep the order in mind when adding a name that contains
            ' another.
            If InStr(thisLine, "game_get_party_companion_limit ") > 0 Then
                ' The line holding the name is not parsed. The identifier and every setting are
                ' read from the line SkipLines returns.
                thisLine = SkipLines(scripts, 0)
                ' The number at position maxFields must equal the expected identifier before
                ' anything is enabled or loaded. If that field cannot be converted to a whole
                ' number, Convert.ToInt32 throws and the rest of the file goes unread.
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                ' The test is a plain integer equality between the number on the line and the code
                ' held in EFCs. If scripts.txt numbers this script differently from EFCs, this
                ' section stays as it was before the scan.
                scriptCode = EFCs.Scripts.game_get_party_companion_limit
                ' This branch has no Else, so a mismatch changes nothing. The controls keep
                ' whatever Enabled state they already had, and the Tweaks values keep their
                ' previous contents. Only the ransom, controversial policy and four merchant
                ' branches disable their controls on a mismatch.
                If scriptNumber = scriptCode Then
                    ' Within each branch, enabling comes first and loading second. Both steps sit
                    ' behind the identifier check, so in this branch a control is never enabled
                    ' for a script whose identifier did not match.
                    panPartySize.numBasePartySize.Enabled = True
                    panPartySize.numSizePerLeadership.Enabled = True
                    panPartySize.numRenownPerTroop.Enabled = True
                    ' Every value of a script comes from the same line, at the position held in
                    ' its matching Field member.
                    Tweaks.PartySize.BasePartySize = DefineFields(thisLine, Tweaks.PartySize.BasePartySizeField)
                    Tweaks.PartySize.BonusForLeadership = DefineFields(thisLine, Tweaks.PartySize.BonusForLeadershipField)
                    Tweaks.PartySize.RenownForMoreTroops = DefineFields(thisLine, Tweaks.PartySize.RenownForMoreTroopsField)
                End If
            ElseIf InStr(thisLine, "get_player_party_morale_values ") > 0 Then
                ' Same shape as the branch above: move to the line SkipLines returns, read its
                ' identifier at maxFields, and act only on a match. A mismatch leaves these morale
                ' controls and values as they were.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.get_player_party_morale_values
                ' For example, if position maxFields of the returned line holds 42 and
                ' EFCs.Scripts.get_player_party_morale_values is also 42, the block runs. A 41
                ' there skips it entirely, and nothing is disabled.
                If scriptNumber = scriptCode Then
                    panPartySize.numMoralePerLeadershipNotKing.Enabled = True
                    panPartySize.numMoraleLostPerHero.Enabled = True
                    ' These two values are read for every module type. Only the king value below
                    ' depends on warbandModule.
                    Tweaks.PartyMorale.MoraleNegatedByHeroes = DefineFields(thisLine, Tweaks.PartyMorale.MoraleNegatedByHeroesField)
                    Tweaks.PartyMorale.MoraleFromLeadership = DefineFields(thisLine, Tweaks.PartyMorale.MoraleFromLeadershipField)
                    ' The king morale control and value are handled only when warbandModule is
                    ' set. Otherwise both stay as they were.
                    If warbandModule Then
                        panPartySize.numMoralePerLeadershipKing.Enabled = True
                        Tweaks.PartyMorale.MoraleFromLeadershipKing = DefineFields(thisLine, Tweaks.PartyMorale.MoraleFromLeadershipKingField)
                    End If
                End If
            ElseIf (InStr(thisLine, "get_random_quest ") > 0) Or (InStr(thisLine, "get_quest ") > 0) Then
                ' Either name sends the reader here, but the identifier is always compared with
                ' the code for get_random_quest. A line naming get_quest therefore loads values
                ' only when its own identifier equals that code. This branch has no separate
                ' get_quest code.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.get_random_quest
                If scriptNumber = scriptCode Then
                    ' Controls for four panels, covering village, mayor, lady and lord quests, are
                    ' switched on together by this one identifier check.
                    panQuestsVillage.numIntervalDeliverCattle.Enabled = True
                    panQuestsVillage.numIntervalDeliverGrain.Enabled = True
                    panQuestsVillage.numIntervalTrainVillagers.Enabled = True
                    panQuestsMayor.numDealWithLooters.Enabled = True
                    panQuestsMayor.numDealWithNightBandits.Enabled = True
                    panQuestsMayor.numDeliverWineToTown.Enabled = True
                    panQuestsMayor.numKidnappedGirl.Enabled = True
                    panQuestsMayor.numMoveCattle.Enabled = True
                    panQuestsMayor.numPersuadePeace.Enabled = True
                    panQuestsMayor.numTroublesomeBandits.Enabled = True
                    panQuestsLady.numDeliverMessageToPrisonerLord.Enabled = True
                    panQuestsLady.numDuelForLady.Enabled = True
                    panQuestsLady.numRescueLord.Enabled = True
                    panQuestsLord.numBringBackSerfs.Enabled = True
                    panQuestsLord.numCaptureEnemyLord.Enabled = True
                    panQuestsLord.numCapturePrisoners.Enabled = True
                    panQuestsLord.numCollectDebt.Enabled = True
                    panQuestsLord.numCollectTaxes.Enabled = True
                    ' This control is enabled only when warbandModule is set.
                    If warbandModule Then panQuestsLord.numDeliverMessage.Enabled = True
                    panQuestsLord.numEscortLady.Enabled = True
                    panQuestsLord.numFollowSpy.Enabled = True
                    panQuestsLord.numHuntDownFugitive.Enabled = True
                    panQuestsLord.numIncriminateCommander.Enabled = True
                    panQuestsLord.numKillMerchant.Enabled = True
                    panQuestsLord.numLendCompanion.Enabled = True
                    panQuestsLord.numLendSurgeon.Enabled = True
                    panQuestsLord.numMeetSpy.Enabled = True
                    panQuestsLord.numRaidCaravan.Enabled = True
                    panQuestsLord.numTrainTroops.Enabled = True
                    ' The village, mayor, lady and lord quest timers all come from this one line,
                    ' each from the position held in its own Field member. They are loaded on
                    ' every match, whatever warbandModule is.
                    Tweaks.QuestRepeatTimersVillage.GrainDelivery = DefineFields(thisLine, Tweaks.QuestRepeatTimersVillage.GrainDeliveryField)
                    Tweaks.QuestRepeatTimersVillage.CattleDelivery = DefineFields(thisLine, Tweaks.QuestRepeatTimersVillage.CattleDeliveryField)
                    Tweaks.QuestRepeatTimersVillage.TrainVillagers = DefineFields(thisLine, Tweaks.QuestRepeatTimersVillage.TrainVillagersField)
                    Tweaks.QuestsMayor.DeliverWineToTown = DefineFields(thisLine, Tweaks.QuestsMayor.DeliverWineToTownField)
                    Tweaks.QuestsMayor.TroublesomeBandits = DefineFields(thisLine, Tweaks.QuestsMayor.TroublesomeBanditsField)
                    Tweaks.QuestsMayor.KidnappedGirl = DefineFields(thisLine, Tweaks.QuestsMayor.KidnappedGirlField)
                    Tweaks.QuestsMayor.MoveCattle = DefineFields(thisLine, Tweaks.QuestsMayor.MoveCattleField)
                    Tweaks.QuestsMayor.PersuadePeace = DefineFields(thisLine, Tweaks.QuestsMayor.PersuadePeaceField)
                    Tweaks.QuestsMayor.DealWithLooters = DefineFields(thisLine, Tweaks.QuestsMayor.DealWithLootersField)
                    Tweaks.QuestsMayor.DealWithNightBandits = DefineFields(thisLine, Tweaks.QuestsMayor.DealWithNightBanditsField)
                    Tweaks.QuestsLady.DeliverMessageToPrisonerLord = DefineFields(thisLine, Tweaks.QuestsLady.DeliverMessageToPrisonerLordField)
                    Tweaks.QuestsLady.DuelForLady = DefineFields(thisLine, Tweaks.QuestsLady.DuelForLadyField)
                    Tweaks.QuestsLady.RescueLord = DefineFields(thisLine, Tweaks.QuestsLady.RescueLordField)
                    Tweaks.QuestsLord.BringBackSerfs = DefineFields(thisLine, Tweaks.QuestsLord.BringBackSerfsField)
                    Tweaks.QuestsLord.CaptureEnemyLord = DefineFields(thisLine, Tweaks.QuestsLord.CaptureEnemyLordField)
                    Tweaks.QuestsLord.CapturePrisoners = DefineFields(thisLine, Tweaks.QuestsLord.CapturePrisonersField)
                    Tweaks.QuestsLord.CollectDebt = DefineFields(thisLine, Tweaks.QuestsLord.CollectDebtField)
                    Tweaks.QuestsLord.CollectTaxes = DefineFields(thisLine, Tweaks.QuestsLord.CollectTaxesField)
                    ' DealWithBanditsAtVillage, and DeliverMessageEnemyLord two lines down, are
                    ' loaded although this branch enables no control for them. DeliverMessage
                    ' between them is loaded even when warbandModule is clear and its control was
                    ' left as it was.
                    Tweaks.QuestsLord.DealWithBanditsAtVillage = DefineFields(thisLine, Tweaks.QuestsLord.DealWithBanditsAtVillageField)
                    Tweaks.QuestsLord.DeliverMessage = DefineFields(thisLine, Tweaks.QuestsLord.DeliverMessageField)
                    Tweaks.QuestsLord.DeliverMessageEnemyLord = DefineFields(thisLine, Tweaks.QuestsLord.DeliverMessageEnemyLordField)
                    Tweaks.QuestsLord.EscortLady = DefineFields(thisLine, Tweaks.QuestsLord.EscortLadyField)
                    Tweaks.QuestsLord.FollowSpy = DefineFields(thisLine, Tweaks.QuestsLord.FollowSpyField)
                    Tweaks.QuestsLord.HuntDownFugitive = DefineFields(thisLine, Tweaks.QuestsLord.HuntDownFugitiveField)
                    Tweaks.QuestsLord.IncriminateCommander = DefineFields(thisLine, Tweaks.QuestsLord.IncriminateCommanderField)
                    Tweaks.QuestsLord.KillMerchant = DefineFields(thisLine, Tweaks.QuestsLord.KillMerchantField)
                    Tweaks.QuestsLord.LendCompanion = DefineFields(thisLine, Tweaks.QuestsLord.LendCompanionField)
                    Tweaks.QuestsLord.LendSurgeon = DefineFields(thisLine, Tweaks.QuestsLord.LendSurgeonField)
                    Tweaks.QuestsLord.MeetSpy = DefineFields(thisLine, Tweaks.QuestsLord.MeetSpyField)
                    Tweaks.QuestsLord.RaidCaravan = DefineFields(thisLine, Tweaks.QuestsLord.RaidCaravanField)
                    Tweaks.QuestsLord.TrainTroops = DefineFields(thisLine, Tweaks.QuestsLord.TrainTroopsField)
                End If
            ElseIf InStr(thisLine, "cf_check_hero_can_escape_from_player ") > 0 Then
                ' Only the after-battle escape chance comes from this script, so a match affects
                ' one control and one value.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.cf_check_hero_can_escape_from_player
                If scriptNumber = scriptCode Then
                    panEnemyLordEscapeCaptureRates.numLordEscapeRateAfterBattle.Enabled = True
                    Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceAfterBattle = DefineFields(thisLine, Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceAfterBattleField)
                End If
            ElseIf InStr(thisLine, "update_volunteer_troops_in_village ") > 0 Then
                ' The recruitment settings all come from this single script line, so the whole
                ' recruitment panel depends on one identifier check.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.update_volunteer_troops_in_village
                If scriptNumber = scriptCode Then
                    panTroopRecruitment.numLargeRecruitmentAdd.Enabled = True
                    panTroopRecruitment.numLargeRecruitmentDivider.Enabled = True
                    panTroopRecruitment.numMaxTroopsSmallRecruitment.Enabled = True
                    panTroopRecruitment.numMinRelationForLargeRecruitment.Enabled = True
                    panTroopRecruitment.numMinTroopRecruitment.Enabled = True
                    ' numSetVillageRelation is enabled along with the others, but no value for it
                    ' is read from this line. None of the seven reads below is a
                    ' SetVillageRelation value.
                    panTroopRecruitment.numSetVillageRelation.Enabled = True
                    panTroopRecruitment.numRelationPerTier.Enabled = True
                    panTroopRecruitment.numChanceOfGettingHigherTier.Enabled = True
                    Tweaks.TroopRecruitment.MinRelationForLargeRecruitment = DefineFields(thisLine, Tweaks.TroopRecruitment.MinRelationForLargeRecruitmentField)
                    Tweaks.TroopRecruitment.MaxTroopsSmallRecruitment = DefineFields(thisLine, Tweaks.TroopRecruitment.MaxTroopsSmallRecruitmentField)
                    Tweaks.TroopRecruitment.MinTroops = DefineFields(thisLine, Tweaks.TroopRecruitment.MinTroopsField)
                    Tweaks.TroopRecruitment.LargeRecruitmentDivider = DefineFields(thisLine, Tweaks.TroopRecruitment.LargeRecruitmentDividerField)
                    Tweaks.TroopRecruitment.LargeRecruitmentAdd = DefineFields(thisLine, Tweaks.TroopRecruitment.LargeRecruitmentAddField)
                    Tweaks.TroopRecruitment.RelationPerTier = DefineFields(thisLine, Tweaks.TroopRecruitment.RelationPerTierField)
                    Tweaks.TroopRecruitment.ChanceOfGettingHigherTier = DefineFields(thisLine, Tweaks.TroopRecruitment.ChanceOfGettingHigherTierField)
                End If
            ElseIf InStr(thisLine, "game_get_party_prisoner_limit ") > 0 Then
                ' The prisoner limit here and the prisoner price in the next branch each gate a
                ' single control on panPrisoners. The ransom branch further down is the only
                ' branch for this panel that also disables its control on a mismatch.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.game_get_party_prisoner_limit
                If scriptNumber = scriptCode Then
                    panPrisoners.numPrisonersPerLeadership.Enabled = True
                    Tweaks.Prisoners.PrisonersPerLeadership = DefineFields(thisLine, Tweaks.Prisoners.PrisonersPerLeadershipField)
                End If
            ElseIf InStr(thisLine, "game_get_prisoner_price ") > 0 Then
                ' The sell value comes from its own script, so it can be enabled while the
                ' leadership-based limit above stays disabled, and the reverse.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.game_get_prisoner_price
                If scriptNumber = scriptCode Then
                    panPrisoners.numPrisonerSellValue.Enabled = True
                    Tweaks.Prisoners.PrisonerSellValue = DefineFields(thisLine, Tweaks.Prisoners.PrisonerSellValueField)
                End If
            ElseIf InStr(thisLine, "game_start ") > 0 Then
                ' Only the companion interaction checkbox is tied to this script.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.game_start
                If scriptNumber = scriptCode Then
                    ' The control is a checkbox, and the field is stored in Tweaks as DefineFields
                    ' returns it. This method does not set the checkbox's Checked state.
                    panCompanionManagement.chkDisableCompanionInteraction.Enabled = True
                    Tweaks.CompanionManagement.DisableCompanionInteraction = DefineFields(thisLine, Tweaks.CompanionManagement.DisableCompanionInteractionField)
                End If
            ElseIf InStr(thisLine, "spawn_bandits ") > 0 Then
                ' These five bandit controls are enabled for any module type. Which values are
                ' read from the line depends on warbandModule below.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.spawn_bandits
                If scriptNumber = scriptCode Then
                    panPartySizeBandits.numForestBanditsParties.Enabled = True
                    panPartySizeBandits.numLootersParties.Enabled = True
                    panPartySizeBandits.numMountainBanditsParties.Enabled = True
                    panPartySizeBandits.numSeaRaidersParties.Enabled = True
                    panPartySizeBandits.numSteppeBanditsParties.Enabled = True
                    ' Without warbandModule, five bandit types are read. With it, desert and
                    ' tundra parties are added, and all seven are read from the same line.
                    If Not warbandModule Then
                        ' On this path the desert and tundra values are not read, so they keep
                        ' whatever Tweaks held before the scan.
                        Tweaks.BanditPartySizes.ForestBanditsParties = DefineFields(thisLine, Tweaks.BanditPartySizes.ForestBanditsPartiesField)
                        Tweaks.BanditPartySizes.LootersParties = DefineFields(thisLine, Tweaks.BanditPartySizes.LootersPartiesField)
                        Tweaks.BanditPartySizes.MountainBanditsParties = DefineFields(thisLine, Tweaks.BanditPartySizes.MountainBanditsPartiesField)
                        Tweaks.BanditPartySizes.SeaRaidersParties = DefineFields(thisLine, Tweaks.BanditPartySizes.SeaRaidersPartiesField)
                        Tweaks.BanditPartySizes.SteppeBanditsParties = DefineFields(thisLine, Tweaks.BanditPartySizes.SteppeBanditsPartiesField)
                    Else
                        ' Desert and tundra controls are enabled only on this path, so without
                        ' warbandModule they keep whatever state they had before the scan.
                        panPartySizeBandits.numDesertBanditsParties.Enabled = True
                        panPartySizeBandits.numTundraBanditsParties.Enabled = True
                        Tweaks.BanditPartySizes.DesertBanditsParties = DefineFields(thisLine, Tweaks.BanditPartySizes.DesertBanditsPartiesField)
                        Tweaks.BanditPartySizes.ForestBanditsParties = DefineFields(thisLine, Tweaks.BanditPartySizes.ForestBanditsPartiesField)
                        Tweaks.BanditPartySizes.LootersParties = DefineFields(thisLine, Tweaks.BanditPartySizes.LootersPartiesField)
                        Tweaks.BanditPartySizes.MountainBanditsParties = DefineFields(thisLine, Tweaks.BanditPartySizes.MountainBanditsPartiesField)
                        Tweaks.BanditPartySizes.SeaRaidersParties = DefineFields(thisLine, Tweaks.BanditPartySizes.SeaRaidersPartiesField)
                        Tweaks.BanditPartySizes.SteppeBanditsParties = DefineFields(thisLine, Tweaks.BanditPartySizes.SteppeBanditsPartiesField)
                        Tweaks.BanditPartySizes.TundraBanditsParties = DefineFields(thisLine, Tweaks.BanditPartySizes.TundraBanditsPartiesField)
                    End If
                End If
            ElseIf InStr(thisLine, "offer_ransom_amount_to_player_for_prisoners_in_party ") > 0 Then
                ' The ransom chance for a lord held prisoner comes from this script. The branch is
                ' one of those with an Else, so a mismatch turns its control off rather than
                ' leaving it alone.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.offer_ransom_amount_to_player_for_prisoners_in_party
                If scriptNumber = scriptCode Then
                    panPrisoners.numPrisonerLordRansomChance.Enabled = True
                    Tweaks.Prisoners.PrisonerLordRansomChance = DefineFields(thisLine, Tweaks.Prisoners.PrisonerLordRansomChanceField)
                Else
                    ' A mismatch disables this control, so it cannot stay enabled from an earlier
                    ' match in the same file.
                    panPrisoners.numPrisonerLordRansomChance.Enabled = False
                End If
            ElseIf InStr(thisLine, "game_get_troop_wage ") > 0 Then
                ' Wage settings all come from this script. The garrison divider is the one
                ' exception and is read in the next branch.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.game_get_troop_wage
                If scriptNumber = scriptCode Then
                    ' Each control is enabled only when its field position is above zero. A
                    ' position of zero or less leaves that control as it was.
                    If Tweaks.TroopWages.BaseWageDividerField > 0 Then panTroopWages.numBaseWageModifier.Enabled = True
                    If Tweaks.TroopWages.CompanionMultiplierField > 0 Then panTroopWages.numCompanionMultiplier.Enabled = True
                    If Tweaks.TroopWages.MercenaryDividerField > 0 Then panTroopWages.numMercenaryModifier.Enabled = True
                    If Tweaks.TroopWages.MountedDividerField > 0 Then panTroopWages.numMountedModifier.Enabled = True
                    If Tweaks.TroopWages.ReductionPerLeadershipField > 0 Then panTroopWages.numReductionPerLeadership.Enabled = True
                    ' All seven wage reads run on a match, and unlike the enabling above, none of
                    ' them is gated by a position test. MercenaryMultiplier and MountedMuliplier
                    ' have no control enabled in this branch.
                    Tweaks.TroopWages.BaseWageDivider = DefineFields(thisLine, Tweaks.TroopWages.BaseWageDividerField)
                    Tweaks.TroopWages.CompanionMultiplier = DefineFields(thisLine, Tweaks.TroopWages.CompanionMultiplierField)
                    Tweaks.TroopWages.MercenaryDivider = DefineFields(thisLine, Tweaks.TroopWages.MercenaryDividerField)
                    Tweaks.TroopWages.MercenaryMultiplier = DefineFields(thisLine, Tweaks.TroopWages.MercenaryMultiplierField)
                    Tweaks.TroopWages.MountedDivider = DefineFields(thisLine, Tweaks.TroopWages.MountedDividerField)
                    Tweaks.TroopWages.MountedMuliplier = DefineFields(thisLine, Tweaks.TroopWages.MountedMuliplierField)
                    Tweaks.TroopWages.ReductionPerLeadership = DefineFields(thisLine, Tweaks.TroopWages.ReductionPerLeadershipField)
                End If
            ElseIf InStr(thisLine, "calculate_player_faction_wage ") > 0 Then
                ' The garrison divider comes from a separate script, so numGarrisonDivider can be
                ' enabled while the wage panel's other controls stay disabled, and the reverse.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.calculate_player_faction_wage
                If scriptNumber = scriptCode Then
                    panTroopWages.numGarrisonDivider.Enabled = True
                    Tweaks.TroopWages.GarrisonDivider = DefineFields(thisLine, Tweaks.TroopWages.GarrisonDividerField)
                End If
            ElseIf InStr(thisLine, "give_center_to_lord ") > 0 Then
                ' The relation gained from a fief and the minimum and maximum change all come from
                ' one line, so the three controls are enabled together.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.give_center_to_lord
                If scriptNumber = scriptCode Then
                    panAssigningFiefs.numRelationGained.Enabled = True
                    panAssigningFiefs.numMinChange.Enabled = True
                    panAssigningFiefs.numMaxChange.Enabled = True
                    Tweaks.AssigningFiefs.RelationGained = DefineFields(thisLine, Tweaks.AssigningFiefs.RelationGainedField)
                    Tweaks.AssigningFiefs.MinChange = DefineFields(thisLine, Tweaks.AssigningFiefs.MinChangeField)
                    Tweaks.AssigningFiefs.MaxChange = DefineFields(thisLine, Tweaks.AssigningFiefs.MaxChangeField)
                End If
            ElseIf InStr(thisLine, "update_mercenary_units_of_towns ") > 0 Then
                ' The minimum and maximum numbers of mercenaries available are read as a pair from
                ' the same line, so both controls are enabled together.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.update_mercenary_units_of_towns
                If scriptNumber = scriptCode Then
                    panMisc.numMercenariesAvailableMin.Enabled = True
                    panMisc.numMercenariesAvailableMax.Enabled = True
                    Tweaks.Misc.MercenariesAvailableMin = DefineFields(thisLine, Tweaks.Misc.MercenariesAvailableMinField)
                    Tweaks.Misc.MercenariesAvailableMax = DefineFields(thisLine, Tweaks.Misc.MercenariesAvailableMaxField)
                End If
            ElseIf InStr(thisLine, "event_kingdom_make_peace_with_kingdom ") > 0 Then
                ' This MakePeace belongs to RightToRule. The HonorOther MakePeace later in the
                ' scan comes from faction_follows_controversial_policy and is a separate value
                ' with its own control.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.event_kingdom_make_peace_with_kingdom
                If scriptNumber = scriptCode Then
                    panRightToRule.numMakePeace.Enabled = True
                    Tweaks.RightToRule.MakePeace = DefineFields(thisLine, Tweaks.RightToRule.MakePeaceField)
                End If
            ElseIf InStr(thisLine, "abort_quest ") > 0 Then
                ' abort_quest is matched with a trailing space, so a name such as abort_quest_x
                ' does not enter here.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.abort_quest
                If scriptNumber = scriptCode Then
                    panRightToRule.numResolveDisputeAborted.Enabled = True
                    ' abort_quest supplies one value to each of two panels, so both depend on this
                    ' one identifier check.
                    panHonorQuests.numJoinFaction.Enabled = True
                    Tweaks.RightToRule.ResolveDisputeAborted = DefineFields(thisLine, Tweaks.RightToRule.ResolveDisputeAbortedField)
                    Tweaks.HonorQuests.JoinFaction = DefineFields(thisLine, Tweaks.HonorQuests.JoinFactionField)
                End If
            ElseIf InStr(thisLine, "cf_siege_assign_men_to_belfry ") > 0 Then
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.cf_siege_assign_men_to_belfry
                If scriptNumber = scriptCode Then
                    panSieges.numSiegeTowerSpeedMultiplier.Enabled = True
                    Tweaks.Sieges.SiegeTowerSpeedMultiplier = DefineFields(thisLine, Tweaks.Sieges.SiegeTowerSpeedMultiplierField)
                End If
            ElseIf (InStr(thisLine, "activate_player_faction ") > 0) And (InStr(thisLine, "deactivate_player_faction ") <= 0) Then
                ' The second test keeps a line naming deactivate_player_faction out of this
                ' branch, because that name ends with the searched text and InStr alone would
                ' match it.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.activate_player_faction
                ' On a mismatch this branch clears okToChangePlayerKingdomColor; on a match it
                ' leaves the flag alone. The flag must therefore already be True before the scan
                ' for a match to allow the colour change.
                If scriptNumber <> scriptCode Then
                    ' No control or Tweaks value is touched here. This flag is the only effect
                    ' this script has on the scan.
                    okToChangePlayerKingdomColor = False
                End If
            ElseIf InStr(thisLine, "faction_follows_controversial_policy ") > 0 Then
                ' The honor values for attacking without provocation, ignoring provocation,
                ' declaring war, breaking a truce and making peace all come from this script, and
                ' all five share one identifier check.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.faction_follows_controversial_policy
                If scriptNumber = scriptCode Then
                    panHonorOther.numAttackNoProvocation.Enabled = True
                    panHonorOther.numIgnoreProvocation.Enabled = True
                    panHonorOther.numDeclareWar.Enabled = True
                    panHonorOther.numBreakTruce.Enabled = True
                    panHonorOther.numMakePeace.Enabled = True
                    Tweaks.HonorOther.AttackNoProvocation = DefineFields(thisLine, Tweaks.HonorOther.AttackNoProvocationField)
                    Tweaks.HonorOther.IgnoreProvocation = DefineFields(thisLine, Tweaks.HonorOther.IgnoreProvocationField)
                    Tweaks.HonorOther.DeclareWar = DefineFields(thisLine, Tweaks.HonorOther.DeclareWarField)
                    Tweaks.HonorOther.BreakTruce = DefineFields(thisLine, Tweaks.HonorOther.BreakTruceField)
                    Tweaks.HonorOther.MakePeace = DefineFields(thisLine, Tweaks.HonorOther.MakePeaceField)
                Else
                    ' A mismatch disables all five controls, so none of them can stay enabled from
                    ' an earlier match in the same file.
                    panHonorOther.numAttackNoProvocation.Enabled = False
                    panHonorOther.numIgnoreProvocation.Enabled = False
                    panHonorOther.numDeclareWar.Enabled = False
                    panHonorOther.numBreakTruce.Enabled = False
                    panHonorOther.numMakePeace.Enabled = False
                End If
            ElseIf InStr(thisLine, "update_villages_infested_by_bandits ") > 0 Then
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.update_villages_infested_by_bandits
                If scriptNumber = scriptCode Then
                    panBanditInfestations.numChanceForInfestation.Enabled = True
                    ' One script supplies values for two panels, so both are enabled or left alone
                    ' together.
                    panProsperityVillage.numInfestedWithBandits.Enabled = True
                    Tweaks.BanditInfestations.ChanceForInfestation = DefineFields(thisLine, Tweaks.BanditInfestations.ChanceForInfestationField)
                    Tweaks.ProsperityVillage.InfestedWithBandits = DefineFields(thisLine, Tweaks.ProsperityVillage.InfestedWithBanditsField)
                End If
            ElseIf InStr(thisLine, "get_center_ideal_prosperity ") > 0 Then
                ' The improvement effects panel draws on three scripts: this one, process_alarms
                ' and process_village_raids. Each of its three controls can therefore end up
                ' enabled on its own.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.get_center_ideal_prosperity
                If scriptNumber = scriptCode Then
                    panImprovementEffects.numMillPermanentProsperityIncrease.Enabled = True
                    Tweaks.ImprovementEffects.MillPermanentProsperityIncrease = DefineFields(thisLine, Tweaks.ImprovementEffects.MillPermanentProsperityIncreaseField)
                End If
            ElseIf InStr(thisLine, "process_alarms ") > 0 Then
                ' The watchtower spotting distance is gated by the process_alarms identifier
                ' alone.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.process_alarms
                If scriptNumber = scriptCode Then
                    panImprovementEffects.numWatchTowerSpottingDistance.Enabled = True
                    Tweaks.ImprovementEffects.WatchTowerSpottingDistance = DefineFields(thisLine, Tweaks.ImprovementEffects.WatchTowerSpottingDistanceField)
                End If
            ElseIf InStr(thisLine, "process_village_raids ") > 0 Then
                ' The additional looting time is loaded from this script, separately from the
                ' spotting distance above.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.process_village_raids
                If scriptNumber = scriptCode Then
                    panImprovementEffects.numWatchTowerAdditionalLootingTime.Enabled = True
                    Tweaks.ImprovementEffects.WatchTowerAdditionalLootingTime = DefineFields(thisLine, Tweaks.ImprovementEffects.WatchTowerAdditionalLootingTimeField)
                    ' The looting time and its divider are read as a pair, but only one control is
                    ' enabled for them. Both values change on every match.
                    Tweaks.ImprovementEffects.WatchTowerAdditionalLootingTimeDivider = DefineFields(thisLine, Tweaks.ImprovementEffects.WatchTowerAdditionalLootingTimeDividerField)
                End If
            ElseIf (InStr(thisLine, "decide_run_away_or_not ") > 0) And (InStr(thisLine, "orig_decide_run_away_or_not ") <= 0) Then
                ' orig_decide_run_away_or_not ends with the searched text, so the second test
                ' keeps such a line out of this branch.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.decide_run_away_or_not
                If scriptNumber = scriptCode Then
                    panMisc.numRunAwayTime.Enabled = True
                    Tweaks.Misc.RunAwayTimer = DefineFields(thisLine, Tweaks.Misc.RunAwayTimerField)
                End If
            ElseIf InStr(thisLine, "party_get_ideal_size ") > 0 Then
                ' The AI lord party size settings come from this script. The divider, level
                ' modifier, renown per troop and size per leadership controls are enabled for any
                ' module type.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.party_get_ideal_size
                If scriptNumber = scriptCode Then
                    panAILords.numBasePartySize.Enabled = True
                    panAILords.numBonusSizeForLeader.Enabled = True
                    ' These two controls are enabled only when warbandModule is set.
                    If warbandModule Then
                        panAILords.numBonusSizeForMarshall.Enabled = True
                        panAILords.numBonusSizeForEachCastle.Enabled = True
                    End If
                    panAILords.numDivider.Enabled = True
                    panAILords.numLevelModifier.Enabled = True
                    panAILords.numRenownPerTroop.Enabled = True
                    panAILords.numSizePerLeadership.Enabled = True
                    ' BonusSizeForMarshall and BonusSizeForEachCastle, two lines down, are loaded
                    ' on every match, even when warbandModule is clear and their controls were
                    ' left unchanged.
                    Tweaks.AILords.BasePartySize = DefineFields(thisLine, Tweaks.AILords.BasePartySizeField)
                    Tweaks.AILords.BonusSizeForLeader = DefineFields(thisLine, Tweaks.AILords.BonusSizeForLeaderField)
                    Tweaks.AILords.BonusSizeForMarshall = DefineFields(thisLine, Tweaks.AILords.BonusSizeForMarshallField)
                    Tweaks.AILords.BonusSizeForEachCastle = DefineFields(thisLine, Tweaks.AILords.BonusSizeForEachCastleField)
                    Tweaks.AILords.Divider = DefineFields(thisLine, Tweaks.AILords.DividerField)
                    ' This value is read only when its position is above zero. Otherwise
                    ' LevelModifier keeps its previous value.
                    If Tweaks.AILords.LevelModifierField > 0 Then Tweaks.AILords.LevelModifier = DefineFields(thisLine, Tweaks.AILords.LevelModifierField)
                    Tweaks.AILords.RenownPerTroop = DefineFields(thisLine, Tweaks.AILords.RenownPerTroopField)
                    Tweaks.AILords.SizePerLeadership = DefineFields(thisLine, Tweaks.AILords.SizePerLeadershipField)
                End If
            ElseIf InStr(thisLine, "village_set_state ") > 0 Then
                ' The looted-village prosperity value is gated by the village_set_state
                ' identifier.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.village_set_state
                If scriptNumber = scriptCode Then
                    panProsperityVillage.numLooted.Enabled = True
                    Tweaks.ProsperityVillage.Looted = DefineFields(thisLine, Tweaks.ProsperityVillage.LootedField)
                End If
            ElseIf InStr(thisLine, "refresh_village_merchant_inventory ") > 0 Then
                ' MinimumGold and GoldPerIncrease come from the same line and share one identifier
                ' check, so their two controls are enabled together.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.refresh_village_merchant_inventory
                If scriptNumber = scriptCode Then
                    panProsperityVillage.numMinimumGold.Enabled = True
                    panProsperityVillage.numGoldPerIncrease.Enabled = True
                    Tweaks.ProsperityVillage.MinimumGold = DefineFields(thisLine, Tweaks.ProsperityVillage.MinimumGoldField)
                    Tweaks.ProsperityVillage.GoldPerIncrease = DefineFields(thisLine, Tweaks.ProsperityVillage.GoldPerIncreaseField)
                End If
            ElseIf InStr(thisLine, "process_sieges ") > 0 Then
                ' The chance and the amount of prosperity lost under siege are read as a pair from
                ' this line.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.process_sieges
                If scriptNumber = scriptCode Then
                    panProsperityGeneral.numLossUnderSiegeChance.Enabled = True
                    panProsperityGeneral.numLossUnderSiege.Enabled = True
                    Tweaks.ProsperityGeneral.LossUnderSiegeChance = DefineFields(thisLine, Tweaks.ProsperityGeneral.LossUnderSiegeChanceField)
                    Tweaks.ProsperityGeneral.LossUnderSiege = DefineFields(thisLine, Tweaks.ProsperityGeneral.LossUnderSiegeField)
                End If
            ElseIf InStr(thisLine, "game_event_simulate_battle ") > 0 Then
                ' ConqueredPlayerNotInvolved is read here from scripts.txt. Its counterpart for
                ' conquests with the player involved is written to menus.txt by CreateMENUS, in
                ' the menu_castle_taken branch.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.game_event_simulate_battle
                If scriptNumber = scriptCode Then
                    panProsperityGeneral.numConqueredPlayerNotInvolved.Enabled = True
                    Tweaks.ProsperityGeneral.ConqueredPlayerNotInvolved = DefineFields(thisLine, Tweaks.ProsperityGeneral.ConqueredPlayerNotInvolvedField)
                End If
            ElseIf InStr(thisLine, "do_merchant_town_trade ") > 0 Then
                ' Both caravan check values come from the do_merchant_town_trade line, so their
                ' controls share this identifier check.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.do_merchant_town_trade
                If scriptNumber = scriptCode Then
                    panProsperityGeneral.numCaravanCheck1.Enabled = True
                    panProsperityGeneral.numCaravanCheck2.Enabled = True
                    Tweaks.ProsperityGeneral.CaravanCheck1 = DefineFields(thisLine, Tweaks.ProsperityGeneral.CaravanCheck1Field)
                    Tweaks.ProsperityGeneral.CaravanCheck2 = DefineFields(thisLine, Tweaks.ProsperityGeneral.CaravanCheck2Field)
                End If
            ElseIf InStr(thisLine, "npc_decision_checklist_take_stand_on_issue ") > 0 Then
                ' Eleven controls map to thirteen values. Steps 2 and 3 each have one
                ' renown-per-center-point control, but a divider and a multiplier are read from
                ' the line for each of them.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.npc_decision_checklist_take_stand_on_issue
                If scriptNumber = scriptCode Then
                    panHowFiefsAreAwarded.num1Controversy.Enabled = True
                    panHowFiefsAreAwarded.num1RelationAssignedToSelf.Enabled = True
                    panHowFiefsAreAwarded.num2Controversy.Enabled = True
                    panHowFiefsAreAwarded.num2RenownPerCenterPoint.Enabled = True
                    panHowFiefsAreAwarded.num3Controversy.Enabled = True
                    panHowFiefsAreAwarded.num3MinimumRelationship.Enabled = True
                    panHowFiefsAreAwarded.num3RenownPerCenterPoint.Enabled = True
                    panHowFiefsAreAwarded.num4Controversy.Enabled = True
                    panHowFiefsAreAwarded.num4MinimumRelationship.Enabled = True
                    panHowFiefsAreAwarded.numScoreTown.Enabled = True
                    panHowFiefsAreAwarded.numScoreVillageCastle.Enabled = True
                    Tweaks.HowFiefsAreAwarded.Step1Controversy = DefineFields(thisLine, Tweaks.HowFiefsAreAwarded.Step1ControversyField)
                    Tweaks.HowFiefsAreAwarded.Step1RelationAssignedToSelf = DefineFields(thisLine, Tweaks.HowFiefsAreAwarded.Step1RelationAssignedToSelfField)
                    Tweaks.HowFiefsAreAwarded.Step2Controversy = DefineFields(thisLine, Tweaks.HowFiefsAreAwarded.Step2ControversyField)
                    Tweaks.HowFiefsAreAwarded.Step2RenownPerCenterPointDivider = DefineFields(thisLine, Tweaks.HowFiefsAreAwarded.Step2RenownPerCenterPointDividerField)
                    Tweaks.HowFiefsAreAwarded.Step2RenownPerCenterPointMultiplier = DefineFields(thisLine, Tweaks.HowFiefsAreAwarded.Step2RenownPerCenterPointMultiplierField)
                    Tweaks.HowFiefsAreAwarded.Step3Controversy = DefineFields(thisLine, Tweaks.HowFiefsAreAwarded.Step3ControversyField)
                    Tweaks.HowFiefsAreAwarded.Step3MinimumRelationship = DefineFields(thisLine, Tweaks.HowFiefsAreAwarded.Step3MinimumRelationshipField)
                    Tweaks.HowFiefsAreAwarded.Step3RenownPerCenterPointDivider = DefineFields(thisLine, Tweaks.HowFiefsAreAwarded.Step3RenownPerCenterPointDividerField)
                    Tweaks.HowFiefsAreAwarded.Step3RenownPerCenterPointMultiplier = DefineFields(thisLine, Tweaks.HowFiefsAreAwarded.Step3RenownPerCenterPointMultiplierField)
                    Tweaks.HowFiefsAreAwarded.Step4Controversy = DefineFields(thisLine, Tweaks.HowFiefsAreAwarded.Step4ControversyField)
                    Tweaks.HowFiefsAreAwarded.Step4MinimumRelationship = DefineFields(thisLine, Tweaks.HowFiefsAreAwarded.Step4MinimumRelationshipField)
                    Tweaks.HowFiefsAreAwarded.ScoreTown = DefineFields(thisLine, Tweaks.HowFiefsAreAwarded.ScoreTownField)
                    Tweaks.HowFiefsAreAwarded.ScoreVillageCastle = DefineFields(thisLine, Tweaks.HowFiefsAreAwarded.ScoreVillageCastleField)
                End If
            ElseIf InStr(thisLine, "courtship_event_bride_marry_groom ") > 0 Then
                ' The marriage right-to-rule value is gated by this script's identifier alone.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.courtship_event_bride_marry_groom
                If scriptNumber = scriptCode Then
                    panRightToRule.numGetMarried.Enabled = True
                    Tweaks.RightToRule.GetMarried = DefineFields(thisLine, Tweaks.RightToRule.GetMarriedField)
                End If
            ElseIf InStr(thisLine, "initialize_item_info ") > 0 Then
                ' A match enables every NumericUpDown placed directly on panEnterpriseDetail
                ' without naming each one, so a new control placed on that panel is enabled too.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.initialize_item_info
                If scriptNumber = scriptCode Then
                    ' Only NumericUpDown controls that are direct children of the panel are
                    ' enabled, because Controls lists only direct children. Controls inside an
                    ' inner container on the panel are not reached. chkSavegameCompat is not a
                    ' NumericUpDown, so it is left for the process_player_enterprise branch.
                    For Each ctl In panEnterpriseDetail.Controls
                        ' TypeOf ... Is NumericUpDown is true for a NumericUpDown and for any
                        ' class derived from it.
                        If TypeOf (ctl) Is NumericUpDown Then
                            ' ctl is not typed as Control here, so setting Enabled through it
                            ' relies on late binding.
                            ctl.enabled = True
                        End If
                    Next
                    ' Nine enterprise kinds each get four values (initial cost, overhead, input
                    ' and output), giving thirty-six reads from one line. The reads are grouped by
                    ' kind of value, not by enterprise.
                    Tweaks.EnterpriseDetails.BakeryInitialCost = DefineFields(thisLine, Tweaks.EnterpriseDetails.BakeryInitialCostField)
                    Tweaks.EnterpriseDetails.BreweryInitialCost = DefineFields(thisLine, Tweaks.EnterpriseDetails.BreweryInitialCostField)
                    Tweaks.EnterpriseDetails.TanneryInitialCost = DefineFields(thisLine, Tweaks.EnterpriseDetails.TanneryInitialCostField)
                    Tweaks.EnterpriseDetails.WinePressInitialCost = DefineFields(thisLine, Tweaks.EnterpriseDetails.WinePressInitialCostField)
                    Tweaks.EnterpriseDetails.OilPressInitialCost = DefineFields(thisLine, Tweaks.EnterpriseDetails.OilPressInitialCostField)
                    Tweaks.EnterpriseDetails.IronworksInitialCost = DefineFields(thisLine, Tweaks.EnterpriseDetails.IronworksInitialCostField)
                    Tweaks.EnterpriseDetails.WeaveryVelvetInitialCost = DefineFields(thisLine, Tweaks.EnterpriseDetails.WeaveryVelvetInitialCostField)
                    Tweaks.EnterpriseDetails.WeaveryWoolInitialCost = DefineFields(thisLine, Tweaks.EnterpriseDetails.WeaveryWoolInitialCostField)
                    Tweaks.EnterpriseDetails.WeaveryLinenInitialCost = DefineFields(thisLine, Tweaks.EnterpriseDetails.WeaveryLinenInitialCostField)
                    Tweaks.EnterpriseDetails.BakeryOverhead = DefineFields(thisLine, Tweaks.EnterpriseDetails.BakeryOverheadField)
                    Tweaks.EnterpriseDetails.BreweryOverhead = DefineFields(thisLine, Tweaks.EnterpriseDetails.BreweryOverheadField)
                    Tweaks.EnterpriseDetails.TanneryOverhead = DefineFields(thisLine, Tweaks.EnterpriseDetails.TanneryOverheadField)
                    Tweaks.EnterpriseDetails.WinePressOverhead = DefineFields(thisLine, Tweaks.EnterpriseDetails.WinePressOverheadField)
                    Tweaks.EnterpriseDetails.OilPressOverhead = DefineFields(thisLine, Tweaks.EnterpriseDetails.OilPressOverheadField)
                    Tweaks.EnterpriseDetails.IronworksOverhead = DefineFields(thisLine, Tweaks.EnterpriseDetails.IronworksOverheadField)
                    Tweaks.EnterpriseDetails.WeaveryVelvetOverhead = DefineFields(thisLine, Tweaks.EnterpriseDetails.WeaveryVelvetOverheadField)
                    Tweaks.EnterpriseDetails.WeaveryWoolOverhead = DefineFields(thisLine, Tweaks.EnterpriseDetails.WeaveryWoolOverheadField)
                    Tweaks.EnterpriseDetails.WeaveryLinenOverhead = DefineFields(thisLine, Tweaks.EnterpriseDetails.WeaveryLinenOverheadField)
                    Tweaks.EnterpriseDetails.BakeryInput = DefineFields(thisLine, Tweaks.EnterpriseDetails.BakeryInputField)
                    Tweaks.EnterpriseDetails.BreweryInput = DefineFields(thisLine, Tweaks.EnterpriseDetails.BreweryInputField)
                    Tweaks.EnterpriseDetails.TanneryInput = DefineFields(thisLine, Tweaks.EnterpriseDetails.TanneryInputField)
                    Tweaks.EnterpriseDetails.WinePressInput = DefineFields(thisLine, Tweaks.EnterpriseDetails.WinePressInputField)
                    Tweaks.EnterpriseDetails.OilPressInput = DefineFields(thisLine, Tweaks.EnterpriseDetails.OilPressInputField)
                    Tweaks.EnterpriseDetails.IronworksInput = DefineFields(thisLine, Tweaks.EnterpriseDetails.IronworksInputField)
                    Tweaks.EnterpriseDetails.WeaveryVelvetInput = DefineFields(thisLine, Tweaks.EnterpriseDetails.WeaveryVelvetInputField)
                    Tweaks.EnterpriseDetails.WeaveryWoolInput = DefineFields(thisLine, Tweaks.EnterpriseDetails.WeaveryWoolInputField)
                    Tweaks.EnterpriseDetails.WeaveryLinenInput = DefineFields(thisLine, Tweaks.EnterpriseDetails.WeaveryLinenInputField)
                    Tweaks.EnterpriseDetails.BakeryOutput = DefineFields(thisLine, Tweaks.EnterpriseDetails.BakeryOutputField)
                    Tweaks.EnterpriseDetails.BreweryOutput = DefineFields(thisLine, Tweaks.EnterpriseDetails.BreweryOutputField)
                    Tweaks.EnterpriseDetails.TanneryOutput = DefineFields(thisLine, Tweaks.EnterpriseDetails.TanneryOutputField)
                    Tweaks.EnterpriseDetails.WinePressOutput = DefineFields(thisLine, Tweaks.EnterpriseDetails.WinePressOutputField)
                    Tweaks.EnterpriseDetails.OilPressOutput = DefineFields(thisLine, Tweaks.EnterpriseDetails.OilPressOutputField)
                    Tweaks.EnterpriseDetails.IronworksOutput = DefineFields(thisLine, Tweaks.EnterpriseDetails.IronworksOutputField)
                    Tweaks.EnterpriseDetails.WeaveryVelvetOutput = DefineFields(thisLine, Tweaks.EnterpriseDetails.WeaveryVelvetOutputField)
                    Tweaks.EnterpriseDetails.WeaveryWoolOutput = DefineFields(thisLine, Tweaks.EnterpriseDetails.WeaveryWoolOutputField)
                    Tweaks.EnterpriseDetails.WeaveryLinenOutput = DefineFields(thisLine, Tweaks.EnterpriseDetails.WeaveryLinenOutputField)
                End If
            ElseIf InStr(thisLine, "process_player_enterprise ") > 0 Then
                ' The returned line is searched for SaveCompatText before anything else. That one
                ' line therefore decides the modifier and, through it, which identifier and
                ' positions apply.
                thisLine = SkipLines(scripts, 0)
                ' The modifier must be set before the identifier lookup and the price reads,
                ' because all of them are indexed by it. It is 3 when the line holds
                ' SaveCompatText and 0 otherwise, and it stays set even when the identifier then
                ' fails to match.
                If InStr(thisLine, Tweaks.EnterpriseDetails.SaveCompatText) > 0 Then
                    Tweaks.EnterpriseDetails.SaveCompatFieldModifier = 3
                    ' SaveCompatAdded is only ever set to True here. A later pass over a line
                    ' without the text leaves it True.
                    Tweaks.EnterpriseDetails.SaveCompatAdded = True
                Else
                    ' Resetting to 0 on every pass is needed. Without it, a modifier of 3 left by
                    ' an earlier line would carry over to a line that lacks the text.
                    Tweaks.EnterpriseDetails.SaveCompatFieldModifier = 0
                End If
                ' The expected identifier is chosen by the modifier. With SaveCompatText present,
                ' the lookup uses index 3; without it, index 0. The same script can therefore be
                ' checked against two different codes depending on the line's content.
                scriptCode = EFCs.Scripts(Tweaks.EnterpriseDetails.SaveCompatFieldModifier)
                ' The identifier is always read at maxFields, whatever the modifier is, so only
                ' the expected code changes between the two layouts.
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                If scriptNumber = scriptCode Then
                    ' The price panel is handled like the detail panel: every NumericUpDown
                    ' directly on it is enabled on a match, and on a mismatch nothing is disabled.
                    For Each ctl In panEnterprisePrices.Controls
                        If TypeOf (ctl) Is NumericUpDown Then
                            ctl.enabled = True
                        End If
                    Next
                    ' The savegame checkbox is enabled here, not in the enterprise detail loop,
                    ' because that loop only touches NumericUpDown controls.
                    panEnterpriseDetail.chkSavegameCompat.Enabled = True
                    ' For example, a line holding SaveCompatText gives modifier 3, so the
                    ' identifier is compared with EFCs.Scripts(3), OutputX is read at the position
                    ' from Tweaks.EnterprisePrices(3), and InputX at InputXField(3). A line
                    ' without the text uses index 0 throughout.
                    Tweaks.EnterprisePrices.OutputX = DefineFields(thisLine, Tweaks.EnterprisePrices(Tweaks.EnterpriseDetails.SaveCompatFieldModifier))
                    ' The input price positions are also indexed by the modifier, so each setting
                    ' is read from a different place when SaveCompatText is present.
                    Tweaks.EnterprisePrices.InputX = DefineFields(thisLine, Tweaks.EnterprisePrices.InputXField(Tweaks.EnterpriseDetails.SaveCompatFieldModifier))
                    ' Input2X uses its own position member, indexed the same way as InputX.
                    Tweaks.EnterprisePrices.Input2X = DefineFields(thisLine, Tweaks.EnterprisePrices.Input2XField(Tweaks.EnterpriseDetails.SaveCompatFieldModifier))
                    ' This position is not indexed by the modifier, so it is read from the same
                    ' place whether or not SaveCompatText is present.
                    Tweaks.EnterpriseDetails.SaveCompatStatementCount = DefineFields(thisLine, Tweaks.EnterpriseDetails.SaveCompatStatementCountField)
                End If
            ElseIf InStr(thisLine, "start_adventuring_raise_skills ") > 0 Then
                ' The same position member, SelectNobleBackgroundField, is used here on a
                ' scripts.txt line and in CreateMENUS on a menus.txt line. The control
                ' numSelectNobleBackground is enabled here and gates the write there.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.start_adventuring_raise_skills
                If scriptNumber = scriptCode Then
                    panHonorOther.numSelectNobleBackground.Enabled = True
                    Tweaks.HonorOther.SelectNobleBackground = DefineFields(thisLine, Tweaks.HonorOther.SelectNobleBackgroundField)
                End If
            ElseIf InStr(thisLine, "post_battle_personality_clash_check ") > 0 Then
                ' Like the game_start branch, this one enables a checkbox and stores the field as
                ' DefineFields returns it.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.post_battle_personality_clash_check
                If scriptNumber = scriptCode Then
                    panCompanionManagement.chkDisablePostBattleComplaints.Enabled = True
                    Tweaks.CompanionManagement.DisablePostBattleComplaints = DefineFields(thisLine, Tweaks.CompanionManagement.DisablePostBattleComplaintsField)
                End If
            ElseIf InStr(thisLine, "cf_food_consumption ") > 0 Then
                ' The number of troops fed is gated by the cf_food_consumption identifier alone.
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                scriptCode = EFCs.Scripts.cf_food_consumption
                If scriptNumber = scriptCode Then
                    panFoodConsumption.numTroopsFed.Enabled = True
                    Tweaks.FoodConsumption.TroopsFed = DefineFields(thisLine, Tweaks.FoodConsumption.TroopsFedField)
                End If
            ElseIf InStr(thisLine, "refresh_center_inventories ") > 0 Then
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                ' The four merchant refresh branches compare against EFCs.Triggers codes rather
                ' than EFCs.Scripts codes. Unlike most branches, they disable their three controls
                ' on a mismatch, so a later mismatching line undoes an earlier match.
                scriptCode = EFCs.Triggers.Goods
                ' Goods, armor, weapons and horses each have a threshold, a minimum and a maximum.
                ' Each group of three is switched on or off as a unit.
                If scriptNumber = scriptCode Then
                    panMerchants.numGoodsThreshold.Enabled = True
                    panMerchants.numGoodsMin.Enabled = True
                    panMerchants.numGoodsMax.Enabled = True
                    Tweaks.Merchants.GoodsThreshold = DefineFields(thisLine, Tweaks.Merchants.GoodsThresholdField)
                    Tweaks.Merchants.GoodsMin = DefineFields(thisLine, Tweaks.Merchants.GoodsMinField)
                    Tweaks.Merchants.GoodsMax = DefineFields(thisLine, Tweaks.Merchants.GoodsMaxField)
                Else
                    panMerchants.numGoodsThreshold.Enabled = False
                    panMerchants.numGoodsMin.Enabled = False
                    panMerchants.numGoodsMax.Enabled = False
                End If
            ElseIf InStr(thisLine, "refresh_center_armories ") > 0 Then
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                ' Same pattern as the goods branch, compared with EFCs.Triggers.Armor.
                scriptCode = EFCs.Triggers.Armor
                If scriptNumber = scriptCode Then
                    panMerchants.numArmorThreshold.Enabled = True
                    panMerchants.numArmorMin.Enabled = True
                    panMerchants.numArmorMax.Enabled = True
                    Tweaks.Merchants.ArmorThreshold = DefineFields(thisLine, Tweaks.Merchants.ArmorThresholdField)
                    Tweaks.Merchants.ArmorMin = DefineFields(thisLine, Tweaks.Merchants.ArmorMinField)
                    Tweaks.Merchants.ArmorMax = DefineFields(thisLine, Tweaks.Merchants.ArmorMaxField)
                Else
                    panMerchants.numArmorThreshold.Enabled = False
                    panMerchants.numArmorMin.Enabled = False
                    panMerchants.numArmorMax.Enabled = False
                End If
            ElseIf InStr(thisLine, "refresh_center_weaponsmiths ") > 0 Then
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                ' Same pattern again, compared with EFCs.Triggers.Weapons.
                scriptCode = EFCs.Triggers.Weapons
                If scriptNumber = scriptCode Then
                    panMerchants.numWeaponsThreshold.Enabled = True
                    panMerchants.numWeaponsMin.Enabled = True
                    panMerchants.numWeaponsMax.Enabled = True
                    Tweaks.Merchants.WeaponsThreshold = DefineFields(thisLine, Tweaks.Merchants.WeaponsThresholdField)
                    Tweaks.Merchants.WeaponsMin = DefineFields(thisLine, Tweaks.Merchants.WeaponsMinField)
                    Tweaks.Merchants.WeaponsMax = DefineFields(thisLine, Tweaks.Merchants.WeaponsMaxField)
                Else
                    panMerchants.numWeaponsThreshold.Enabled = False
                    panMerchants.numWeaponsMin.Enabled = False
                    panMerchants.numWeaponsMax.Enabled = False
                End If
            ElseIf InStr(thisLine, "refresh_center_stables ") > 0 Then
                thisLine = SkipLines(scripts, 0)
                scriptNumber = Convert.ToInt32(DefineFields(thisLine, maxFields))
                ' The last merchant branch, compared with EFCs.Triggers.Horse. After it, a line
                ' that matches no name passes through the loop unchanged.
                scriptCode = EFCs.Triggers.Horse
                If scriptNumber = scriptCode Then
                    panMerchants.numHorseThreshold.Enabled = True
                    panMerchants.numHorseMin.Enabled = True
                    panMerchants.numHorseMax.Enabled = True
                    Tweaks.Merchants.HorseThreshold = DefineFields(thisLine, Tweaks.Merchants.HorseThresholdField)
                    Tweaks.Merchants.HorseMin = DefineFields(thisLine, Tweaks.Merchants.HorseMinField)
                    Tweaks.Merchants.HorseMax = DefineFields(thisLine, Tweaks.Merchants.HorseMaxField)
                Else
                    panMerchants.numHorseThreshold.Enabled = False
                    panMerchants.numHorseMin.Enabled = False
                    panMerchants.numHorseMax.Enabled = False
                End If
            End If
        Loop
        Finally
            ' Only the reader is closed. The controls and Tweaks values set during the scan stay
            ' as they are for the rest of the form.
            scripts.Close()
        End Try
    End Sub

#End Region

End Class
End Namespace
