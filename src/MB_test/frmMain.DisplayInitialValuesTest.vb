' Loads the values held under Tweaks into the controls of the form's settings panels, so each
' panel shows the current setting. Each numeric read is converted and assigned inside its own Try.
' A failed conversion or an out-of-range Value disables just that control, and the method goes on
' to the next one. Some values are reshaped on the way in: turned into percentages, reduced by
' one, offset by a constant, cut out of a hex string, or passed through helpers such as
' RemoveDecimals, GetMax and ConvertSkillNumToText. Check boxes are set from string or Boolean
' flags, and a few label refresh calls run only after the values they read have been assigned.
Namespace MB_test
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing, so its whole result is the state of the panel
    ''' controls afterwards. Panels are filled in a fixed order. The few steps that depend on
    ''' earlier ones come after the assignments they follow: the label refreshes on the recruitment,
    ''' wage and recruit-prisoner panels, and the Enabled override for the player kingdom colour.
    ''' This method never sets a numeric control's Enabled back to True, so a control it greys out
    ''' is not re-enabled by running it again.
    ''' </summary>
    Public Sub DisplayInitialValuesTEST()


        ' Convert.ToInt32 runs before the assignment, so Value receives a whole number. If the
        ' stored value is text with a fraction such as 12.5, Convert.ToInt32 throws a
        ' FormatException and the Catch greys out numRenown. A stored floating-point number would
        ' instead be rounded to an integer before it reaches the control.
        Try
            With panArena
                .numRenown.Value = Convert.ToInt32(Tweaks.TournamentRenown.RenownForWin)
            End With

        Catch : panArena.numRenown.Enabled = False
        End Try

        ' Each tournament renown setting has its own Try, so an unreadable RenownForWin above does
        ' not stop RelationGainedWithTown from loading. Only the control whose read failed is
        ' disabled.
        Try
            With panArena
                .numRelationGainedWithTown.Value = Convert.ToInt32(Tweaks.TournamentRenown.RelationGainedWithTown)
            End With

        Catch : panArena.numRelationGainedWithTown.Enabled = False
        End Try

        Try
            With panArena
                .numXPGained.Value = Convert.ToInt32(Tweaks.TournamentRenown.XPGained)
            End With

        Catch : panArena.numXPGained.Enabled = False
        End Try

        ' The five bet amounts are loaded in five separate blocks. If Bet3Amount fails, for
        ' example because it lies above numBet3.Maximum, numBet3 is greyed out while numBet4 and
        ' numBet5 are still read and filled.
        Try
            With panArena
                .numBet1.Value = Convert.ToInt32(Tweaks.TournamentBets.Bet1Amount)
            End With

        Catch : panArena.numBet1.Enabled = False
        End Try

        Try
            With panArena
                .numBet2.Value = Convert.ToInt32(Tweaks.TournamentBets.Bet2Amount)
            End With

        Catch : panArena.numBet2.Enabled = False
        End Try

        Try
            With panArena
                .numBet3.Value = Convert.ToInt32(Tweaks.TournamentBets.Bet3Amount)
            End With

        Catch : panArena.numBet3.Enabled = False
        End Try

        Try
            With panArena
                .numBet4.Value = Convert.ToInt32(Tweaks.TournamentBets.Bet4Amount)
            End With

        Catch : panArena.numBet4.Enabled = False
        End Try

        Try
            With panArena
                .numBet5.Value = Convert.ToInt32(Tweaks.TournamentBets.Bet5Amount)
            End With

        Catch : panArena.numBet5.Enabled = False
        End Try

        ' The party size panel gets three party size values followed by three morale values. All
        ' six pass through Convert.ToInt32, so each reaches its control as a whole number or the
        ' control is disabled.
        Try
            With panPartySize
                .numBasePartySize.Value = Convert.ToInt32(Tweaks.PartySize.BasePartySize)
            End With

        Catch : panPartySize.numBasePartySize.Enabled = False
        End Try

        Try
            With panPartySize
                .numSizePerLeadership.Value = Convert.ToInt32(Tweaks.PartySize.BonusForLeadership)
            End With

        Catch : panPartySize.numSizePerLeadership.Enabled = False
        End Try

        Try
            With panPartySize
                .numRenownPerTroop.Value = Convert.ToInt32(Tweaks.PartySize.RenownForMoreTroops)
            End With

        Catch : panPartySize.numRenownPerTroop.Enabled = False
        End Try

        ' The morale values are read from Tweaks.PartyMorale but shown on panPartySize next to the
        ' party size controls, so this one panel draws on two groups of settings.
        Try
            With panPartySize
                .numMoraleLostPerHero.Value = Convert.ToInt32(Tweaks.PartyMorale.MoraleNegatedByHeroes)
            End With

        Catch : panPartySize.numMoraleLostPerHero.Enabled = False
        End Try

        Try
            With panPartySize
                .numMoralePerLeadershipKing.Value = Convert.ToInt32(Tweaks.PartyMorale.MoraleFromLeadershipKing)
            End With

        Catch : panPartySize.numMoralePerLeadershipKing.Enabled = False
        End Try

        Try
            With panPartySize
                .numMoralePerLeadershipNotKing.Value = Convert.ToInt32(Tweaks.PartyMorale.MoraleFromLeadership)
            End With

        Catch : panPartySize.numMoralePerLeadershipNotKing.Enabled = False
        End Try


        ' This is a three-way test. Exactly "0" clears the box and exactly "1" ticks it. Any other
        ' text, such as "2" or an empty string, greys out the check box and leaves its Checked
        ' state as it was. The companion flags at the end of the method use a two-way test
        ' instead, where anything but "0" ticks the box.
        If Tweaks.CompanionManagement.DisableCompanionInteraction = "0" Then
            With panCompanionManagement
                .chkDisableCompanionInteraction.Checked = False
            End With
        ElseIf Tweaks.CompanionManagement.DisableCompanionInteraction = "1" Then
            With panCompanionManagement
                .chkDisableCompanionInteraction.Checked = True
            End With
        Else : panCompanionManagement.chkDisableCompanionInteraction.Enabled = False
        End If


        ' The bandit party min/max reads from here down are each read in their own Try. A value
        ' that will not convert, or that falls outside the control's range, greys out only that
        ' control, and every later section is still filled.
        Try
            With panPartySizeBandits
                ' Min and Max are loaded independently and nothing here compares them. A stored
                ' pair such as Min 20 and Max 10 loads into both controls unchanged, as long as
                ' each value lies inside its own control's range.
                .numLootersMin.Value = Convert.ToInt32(Tweaks.BanditPartySizes.LootersMin)
            End With
        Catch : panPartySizeBandits.numLootersMin.Enabled = False
        End Try

        Try
            With panPartySizeBandits
                .numLootersMax.Value = Convert.ToInt32(Tweaks.BanditPartySizes.LootersMax)
            End With
        Catch : panPartySizeBandits.numLootersMax.Enabled = False
        End Try

        Try
            With panPartySizeBandits
                .numManhuntersMin.Value = Convert.ToInt32(Tweaks.BanditPartySizes.ManhuntersMin)
            End With
        Catch : panPartySizeBandits.numManhuntersMin.Enabled = False
        End Try

        Try
            With panPartySizeBandits
                .numManhuntersMax.Value = Convert.ToInt32(Tweaks.BanditPartySizes.ManhuntersMax)
            End With
        Catch : panPartySizeBandits.numManhuntersMax.Enabled = False
        End Try

        Try
            With panPartySizeBandits
                .numSteppeBanditsMin.Value = Convert.ToInt32(Tweaks.BanditPartySizes.SteppeBanditsMin)
            End With
        Catch : panPartySizeBandits.numSteppeBanditsMin.Enabled = False
        End Try

        Try
            With panPartySizeBandits
                .numSteppeBanditsMax.Value = Convert.ToInt32(Tweaks.BanditPartySizes.SteppeBanditsMax)
            End With
        Catch : panPartySizeBandits.numSteppeBanditsMax.Enabled = False
        End Try

        Try
            With panPartySizeBandits
                .numForestBanditsMin.Value = Convert.ToInt32(Tweaks.BanditPartySizes.ForestBanditsMin)
            End With
        Catch : panPartySizeBandits.numForestBanditsMin.Enabled = False
        End Try
        Try
            With panPartySizeBandits
                .numForestBanditsMax.Value = Convert.ToInt32(Tweaks.BanditPartySizes.ForestBanditsMax)
            End With
        Catch : panPartySizeBandits.numForestBanditsMax.Enabled = False
        End Try

        Try
            With panPartySizeBandits
                .numMountainBanditsMin.Value = Convert.ToInt32(Tweaks.BanditPartySizes.MountainBanditsMin)
            End With
        Catch : panPartySizeBandits.numMountainBanditsMin.Enabled = False
        End Try


        Try
            With panPartySizeBandits
                .numMountainBanditsMax.Value = Convert.ToInt32(Tweaks.BanditPartySizes.MountainBanditsMax)
            End With
        Catch : panPartySizeBandits.numMountainBanditsMax.Enabled = False
        End Try


        Try
            With panPartySizeBandits
                ' The sea raider sizes come from fields named SeaRaidersBanditsMin and
                ' SeaRaidersBanditsMax, while the controls leave out the word Bandits. These
                ' assignments are the only link between them.
                .numSeaRaidersMin.Value = Convert.ToInt32(Tweaks.BanditPartySizes.SeaRaidersBanditsMin)
            End With
        Catch : panPartySizeBandits.numSeaRaidersMin.Enabled = False
        End Try

        Try
            With panPartySizeBandits
                .numSeaRaidersMax.Value = Convert.ToInt32(Tweaks.BanditPartySizes.SeaRaidersBanditsMax)
            End With
        Catch : panPartySizeBandits.numSeaRaidersMax.Enabled = False
        End Try


        ' Troop recruitment is read in a Try per control, like the bandit sizes above. Any
        ' conversion or range failure greys out only that control.
        Try
            With panTroopRecruitment
                ' The recruitment values go through Convert.ToDecimal rather than Convert.ToInt32.
                ' A stored fraction such as 2.5 therefore reaches the control as 2.5 and fails
                ' only if it falls outside the control's Minimum and Maximum.
                .numMinRelationForLargeRecruitment.Value = Convert.ToDecimal(Tweaks.TroopRecruitment.MinRelationForLargeRecruitment)
            End With
        Catch : panTroopRecruitment.numMinRelationForLargeRecruitment.Enabled = False
        End Try


        Try
            With panTroopRecruitment
                .numMaxTroopsSmallRecruitment.Value = Convert.ToDecimal(Tweaks.TroopRecruitment.MaxTroopsSmallRecruitment)
            End With
        Catch : panTroopRecruitment.numMaxTroopsSmallRecruitment.Enabled = False
        End Try


        Try
            With panTroopRecruitment
                ' MinTroops is shown on numMinTroopRecruitment. Like its neighbours it is set
                ' without clamping, so a value below Minimum or above Maximum greys the control
                ' out.
                .numMinTroopRecruitment.Value = Convert.ToDecimal(Tweaks.TroopRecruitment.MinTroops)
            End With
        Catch : panTroopRecruitment.numMinTroopRecruitment.Enabled = False
        End Try


        Try
            With panTroopRecruitment
                ' The stored value goes through GetMax together with the control's own Minimum before
                ' it is assigned. Nothing here limits it against Maximum, and a result above Maximum
                ' greys out the control.
                .numRelationPerTier.Value = Convert.ToDecimal(GetMax(Tweaks.TroopRecruitment.RelationPerTier, panTroopRecruitment.numRelationPerTier.Minimum))
            End With
        Catch : panTroopRecruitment.numRelationPerTier.Enabled = False
        End Try

        Try
            With panTroopRecruitment
                ' The higher-tier chance is passed through as read, with no percentage scaling, so
                ' a stored 20 shows as 20.
                .numChanceOfGettingHigherTier.Value = Convert.ToDecimal(Tweaks.TroopRecruitment.ChanceOfGettingHigherTier)
            End With
        Catch : panTroopRecruitment.numChanceOfGettingHigherTier.Enabled = False
        End Try

        Try
            With panTroopRecruitment
                ' Values below the control's Minimum are raised to Minimum instead of throwing. Values
                ' above Maximum are not handled this way and still throw, which greys out the
                ' control.
                If Convert.ToDecimal(Tweaks.TroopRecruitment.LargeRecruitmentDivider) >= .numLargeRecruitmentDivider.Minimum Then
                    .numLargeRecruitmentDivider.Value = Convert.ToDecimal(Tweaks.TroopRecruitment.LargeRecruitmentDivider)
                Else
                    ' Worked case: with numLargeRecruitmentDivider.Minimum at 1 and a stored
                    ' divider of 0, the test fails and Value becomes 1, so the control stays
                    ' enabled. The stored value is converted twice, once for the test and once for
                    ' the assignment. A conversion failure inside the test is caught by the same
                    ' Catch.
                    .numLargeRecruitmentDivider.Value = .numLargeRecruitmentDivider.Minimum
                End If
            End With
        Catch : panTroopRecruitment.numLargeRecruitmentDivider.Enabled = False
        End Try


        Try
            With panTroopRecruitment
                .numLargeRecruitmentAdd.Value = Convert.ToDecimal(Tweaks.TroopRecruitment.LargeRecruitmentAdd)
            End With
        Catch : panTroopRecruitment.numLargeRecruitmentAdd.Enabled = False
        End Try

        With panTroopRecruitment
            ' This call comes after every recruitment assignment above, so it runs only once all
            ' of them have been tried. A greyed-out recruitment control still holds its earlier
            ' Value when it runs.
            .UpdateLabelsBottom()
        End With



        ' The box is ticked only when all three stored strings exactly match the literal texts. If
        ' any one differs, even by spacing, the box is cleared. VB's And evaluates all three
        ' comparisons without short-circuiting. Unlike the companion interaction flag, an unknown
        ' value never disables this check box.
        If Tweaks.CattleMoveSpeed.MoveSpeed = "1024" And Tweaks.CattleMoveSpeed.PathFindingSkill = "10" And Tweaks.CattleMoveSpeed.RidingSkill = "167772160" Then
            With panCattle
                .chkCattleMoveSpeed.Checked = True
            End With
        Else
            With panCattle
                .chkCattleMoveSpeed.Checked = False
            End With
        End If

        ' MoveType must equal the literal "10" for the box to be ticked. Any other text clears it,
        ' and the check box stays enabled either way.
        If Tweaks.CattleMoveType.MoveType = "10" Then
            With panCattle
                .chkCattleMoveType.Checked = True
            End With
        Else
            With panCattle
                .chkCattleMoveType.Checked = False
            End With
        End If


        Try
            With panVillageImprovements
                ' The village improvement build times are shown as stored, Divider on
                ' numBuildSpeed and DaysToAdd on numDaysAdded, each as a whole number from
                ' Convert.ToInt32.
                .numBuildSpeed.Value = Convert.ToInt32(Tweaks.VillageImprovementBuildTimes.Divider)
            End With
        Catch : panVillageImprovements.numBuildSpeed.Enabled = False
        End Try

        Try
            With panVillageImprovements
                .numDaysAdded.Value = Convert.ToInt32(Tweaks.VillageImprovementBuildTimes.DaysToAdd)
            End With
        Catch : panVillageImprovements.numDaysAdded.Enabled = False
        End Try

        Try
            With panVillageImprovements
                ' The effect is shown as a percentage derived from two stored numbers. Worked
                ' case: with EngiNumToSubtractFrom 20 and EngiNumDivider 100, (20 - 10) / 100 is
                ' 0.1, and (1 - 0.1) * 100 gives 90. A divider of 0 makes the Decimal division
                ' throw, and a result outside the control's range throws on assignment. Either way
                ' numEngiEffect is greyed out.
                .numEngiEffect.Value = (1 - ((Convert.ToDecimal(Tweaks.VillageImprovementBuildTimes.EngiNumToSubtractFrom) - 10) / Convert.ToDecimal(Tweaks.VillageImprovementBuildTimes.EngiNumDivider))) * 100
            End With
        Catch : panVillageImprovements.numEngiEffect.Enabled = False
        End Try
        Try
            With panVillageImprovements
                ' The skill level control is always set to the constant 10, the same number
                ' subtracted in the effect formula just above. It reads no stored value. The Try
                ' only matters if 10 lies outside the control's range.
                .numEngiSkillLevel.Value = 10
            End With
        Catch : panVillageImprovements.numEngiSkillLevel.Enabled = False
        End Try

        Try
            With panQuestsVillage
                ' The three village quest repeat timers are whole numbers from Convert.ToInt32.
                ' Each is assigned in its own Try, so one bad timer leaves the other two loaded.
                .numIntervalDeliverGrain.Value = Convert.ToInt32(Tweaks.QuestRepeatTimersVillage.GrainDelivery)
            End With
        Catch : panQuestsVillage.numIntervalDeliverGrain.Enabled = False
        End Try


        Try
            With panQuestsVillage
                .numIntervalDeliverCattle.Value = Convert.ToInt32(Tweaks.QuestRepeatTimersVillage.CattleDelivery)
            End With
        Catch : panQuestsVillage.numIntervalDeliverCattle.Enabled = False
        End Try

        Try
            With panQuestsVillage
                .numIntervalTrainVillagers.Value = Convert.ToInt32(Tweaks.QuestRepeatTimersVillage.TrainVillagers)
            End With
        Catch : panQuestsVillage.numIntervalTrainVillagers.Enabled = False
        End Try


        Try
            With panQuestsMayor
                ' The mayor quest values use Convert.ToDecimal, so fractional stored values arrive
                ' unrounded. Each of the seven values is loaded, and disabled on failure,
                ' independently.
                .numDeliverWineToTown.Value = Convert.ToDecimal(Tweaks.QuestsMayor.DeliverWineToTown)
            End With
        Catch : panQuestsMayor.numDeliverWineToTown.Enabled = False
        End Try

        Try
            With panQuestsMayor
                .numTroublesomeBandits.Value = Convert.ToDecimal(Tweaks.QuestsMayor.TroublesomeBandits)
            End With
        Catch : panQuestsMayor.numTroublesomeBandits.Enabled = False
        End Try

        Try
            With panQuestsMayor
                .numKidnappedGirl.Value = Convert.ToDecimal(Tweaks.QuestsMayor.KidnappedGirl)
            End With
        Catch : panQuestsMayor.numKidnappedGirl.Enabled = False
        End Try

        Try
            With panQuestsMayor
                .numMoveCattle.Value = Convert.ToDecimal(Tweaks.QuestsMayor.MoveCattle)
            End With
        Catch : panQuestsMayor.numMoveCattle.Enabled = False
        End Try

        Try
            With panQuestsMayor
                .numPersuadePeace.Value = Convert.ToDecimal(Tweaks.QuestsMayor.PersuadePeace)
            End With
        Catch : panQuestsMayor.numPersuadePeace.Enabled = False
        End Try

        Try
            With panQuestsMayor
                .numDealWithLooters.Value = Convert.ToDecimal(Tweaks.QuestsMayor.DealWithLooters)
            End With
        Catch : panQuestsMayor.numDealWithLooters.Enabled = False
        End Try

        Try
            With panQuestsMayor
                .numDealWithNightBandits.Value = Convert.ToDecimal(Tweaks.QuestsMayor.DealWithNightBandits)
            End With
        Catch : panQuestsMayor.numDealWithNightBandits.Enabled = False
        End Try

        ' The elders repeat value is read without a Try. The box is ticked only for a number above
        ' 1: a stored "0" or "1" clears it and "2" ticks it. If Convert.ToInt32 throws here, the
        ' exception leaves the method and none of the later panels are filled.
        If Convert.ToInt32(Tweaks.QuestRepeatTimersVillage.EldersRepeat) > 1 Then
            With panQuestsVillage
                .chkEldersRepeat.Checked = True
            End With
        Else
            With panQuestsVillage
                .chkEldersRepeat.Checked = False
            End With
        End If

        Try
            ' The food interval goes through RemoveDecimals first, so Convert.ToDecimal works on
            ' RemoveDecimals' output rather than on the raw stored value.
            panFoodConsumption.numFoodInterval.Value = Convert.ToDecimal(RemoveDecimals(Tweaks.FoodConsumption.EatingInterval))
        Catch ex As Exception : panFoodConsumption.numFoodInterval.Enabled = False
            ' This is the only Catch in the method that keeps the exception. Besides greying out
            ' numFoodInterval, it appends the full exception text from ToString, stack trace
            ' included, to the log text box between line breaks. Every other failure in this
            ' method shows up only as a disabled control.
            panLog.txtLog.Text += vbNewLine & ex.ToString & vbNewLine
        End Try

        Try
            With panFoodConsumption
                ' TroopsFed goes through Convert.ToInt32 and is whole-number only. The food
                ' interval above goes through RemoveDecimals and Convert.ToDecimal instead.
                .numTroopsFed.Value = Convert.ToInt32(Tweaks.FoodConsumption.TroopsFed)
            End With
        Catch : panFoodConsumption.numTroopsFed.Enabled = False
        End Try


        Try
            With panEnemyLordEscapeCaptureRates
                ' The escape rates are read as whole numbers: after battle, in party, and in towns
                ' with and without a tower. The check interval between them goes through
                ' RemoveDecimals and Convert.ToDecimal instead.
                .numLordEscapeRateAfterBattle.Value = Convert.ToInt32(Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceAfterBattle)
            End With
        Catch : panEnemyLordEscapeCaptureRates.numLordEscapeRateAfterBattle.Enabled = False
        End Try

        Try
            With panEnemyLordEscapeCaptureRates
                .numCheckInterval.Value = Convert.ToDecimal(RemoveDecimals(Tweaks.EnemyLordEscapeCaptureRates.CheckInterval))
            End With
        Catch : panEnemyLordEscapeCaptureRates.numCheckInterval.Enabled = False
        End Try

        Try
            With panEnemyLordEscapeCaptureRates
                ' The Catch body sits on its own line here rather than after a colon, but it works
                ' the same way: only numLordEscapePartyRate is disabled.
                .numLordEscapePartyRate.Value = Convert.ToInt32(Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInParty)
            End With
        Catch
            panEnemyLordEscapeCaptureRates.numLordEscapePartyRate.Enabled = False
        End Try

        Try
            With panEnemyLordEscapeCaptureRates
                .numLordEscapeTownNoTowerRate.Value = Convert.ToInt32(Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownNoTower)
            End With
        Catch
            panEnemyLordEscapeCaptureRates.numLordEscapeTownNoTowerRate.Enabled = False
        End Try

        Try
            With panEnemyLordEscapeCaptureRates
                .numLordEscapeTownWithTowerRate.Value = Convert.ToInt32(Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownWithTower)
            End With
        Catch
            panEnemyLordEscapeCaptureRates.numLordEscapeTownWithTowerRate.Enabled = False
        End Try

        Try
            With panArena
                ' The arena melee rewards cover five rounds, and the to-defeat counts that follow
                ' cover rounds one to four only. Each of the nine values is loaded in its own Try.
                .numMeleeReward1.Value = Convert.ToDecimal(Tweaks.ArenaMeleeRewards.Round1Reward)
            End With
        Catch : panArena.numMeleeReward1.Enabled = False
        End Try

        Try
            With panArena
                .numMeleeReward2.Value = Convert.ToDecimal(Tweaks.ArenaMeleeRewards.Round2Reward)
            End With
        Catch : panArena.numMeleeReward2.Enabled = False
        End Try

        Try
            With panArena
                .numMeleeReward3.Value = Convert.ToDecimal(Tweaks.ArenaMeleeRewards.Round3Reward)
            End With
        Catch : panArena.numMeleeReward3.Enabled = False
        End Try

        Try
            With panArena
                .numMeleeReward4.Value = Convert.ToDecimal(Tweaks.ArenaMeleeRewards.Round4Reward)
            End With
        Catch : panArena.numMeleeReward4.Enabled = False
        End Try

        Try
            With panArena
                .numMeleeReward5.Value = Convert.ToDecimal(Tweaks.ArenaMeleeRewards.Round5Reward)
            End With
        Catch : panArena.numMeleeReward5.Enabled = False
        End Try

        Try
            With panArena
                .numMeleeToDefeat1.Value = Convert.ToDecimal(Tweaks.ArenaMeleeRewards.Round1ToDefeat)
            End With
        Catch : panArena.numMeleeToDefeat1.Enabled = False
        End Try

        Try
            With panArena
                .numMeleeToDefeat2.Value = Convert.ToDecimal(Tweaks.ArenaMeleeRewards.Round2ToDefeat)
            End With
        Catch : panArena.numMeleeToDefeat2.Enabled = False
        End Try

        Try
            With panArena
                .numMeleeToDefeat3.Value = Convert.ToDecimal(Tweaks.ArenaMeleeRewards.Round3ToDefeat)
            End With
        Catch : panArena.numMeleeToDefeat3.Enabled = False
        End Try

        Try
            With panArena
                .numMeleeToDefeat4.Value = Convert.ToDecimal(Tweaks.ArenaMeleeRewards.Round4ToDefeat)
            End With
        Catch : panArena.numMeleeToDefeat4.Enabled = False
        End Try

        Try
            With panPrisoners
                ' The prisoner sell value and prisoners per leadership go through
                ' Convert.ToDecimal with no rescaling, so the controls show the stored numbers as
                ' they are.
                .numPrisonerSellValue.Value = Convert.ToDecimal(Tweaks.Prisoners.PrisonerSellValue)
            End With
        Catch : panPrisoners.numPrisonerSellValue.Enabled = False
        End Try

        Try
            With panPrisoners
                .numPrisonersPerLeadership.Value = Convert.ToDecimal(Tweaks.Prisoners.PrisonersPerLeadership)
            End With
        Catch : panPrisoners.numPrisonersPerLeadership.Enabled = False
        End Try


        ' TavernKeepersBuyPrisoners is compared with True, so only a true flag ticks the box and a
        ' false flag clears it. The check box is never disabled here.
        If Tweaks.Prisoners.TavernKeepersBuyPrisoners = True Then
            With panPrisoners
                .chkTavernKeepersBuyPrisoners.Checked = True
            End With
        Else
            With panPrisoners
                .chkTavernKeepersBuyPrisoners.Checked = False
            End With
        End If

        ' The village and mayor quest panels each have their own chkAddMeetToMenu, driven by
        ' separate flags. This one reads QuestRepeatTimersVillage.AddMeetToMenuAdded, and the next
        ' block reads QuestsMayor.AddMeetToMenuAdded.
        If Tweaks.QuestRepeatTimersVillage.AddMeetToMenuAdded = True Then
            With panQuestsVillage
                .chkAddMeetToMenu.Checked = True
            End With
        Else
            With panQuestsVillage
                .chkAddMeetToMenu.Checked = False
            End With
        End If

        If Tweaks.QuestsMayor.AddMeetToMenuAdded = True Then
            With panQuestsMayor
                .chkAddMeetToMenu.Checked = True
            End With
        Else
            With panQuestsMayor
                .chkAddMeetToMenu.Checked = False
            End With
        End If

        ' The party count per bandit type is read with a Try. A failure here disables only that
        ' control, as with the bandit min/max reads near the top of the method.
        Try
            With panPartySizeBandits
                ' The seven party counts go through Convert.ToDecimal, while the bandit Min and
                ' Max sizes near the top go through Convert.ToInt32. A fractional party count
                ' therefore reaches its control unrounded.
                .numDesertBanditsParties.Value = Convert.ToDecimal(Tweaks.BanditPartySizes.DesertBanditsParties)
            End With
        Catch : panPartySizeBandits.numDesertBanditsParties.Enabled = False
        End Try

        Try
            With panPartySizeBandits
                .numForestBanditsParties.Value = Convert.ToDecimal(Tweaks.BanditPartySizes.ForestBanditsParties)
            End With
        Catch : panPartySizeBandits.numForestBanditsParties.Enabled = False
        End Try

        Try
            With panPartySizeBandits
                .numLootersParties.Value = Convert.ToDecimal(Tweaks.BanditPartySizes.LootersParties)
            End With
        Catch : panPartySizeBandits.numLootersParties.Enabled = False
        End Try

        Try
            With panPartySizeBandits
                .numMountainBanditsParties.Value = Convert.ToDecimal(Tweaks.BanditPartySizes.MountainBanditsParties)
            End With
        Catch : panPartySizeBandits.numMountainBanditsParties.Enabled = False
        End Try

        Try
            With panPartySizeBandits
                .numSeaRaidersParties.Value = Convert.ToDecimal(Tweaks.BanditPartySizes.SeaRaidersParties)
            End With
        Catch : panPartySizeBandits.numSeaRaidersParties.Enabled = False
        End Try

        Try
            With panPartySizeBandits
                .numSteppeBanditsParties.Value = Convert.ToDecimal(Tweaks.BanditPartySizes.SteppeBanditsParties)
            End With
        Catch : panPartySizeBandits.numSteppeBanditsParties.Enabled = False
        End Try

        Try
            With panPartySizeBandits
                .numTundraBanditsParties.Value = Convert.ToDecimal(Tweaks.BanditPartySizes.TundraBanditsParties)
            End With
        Catch : panPartySizeBandits.numTundraBanditsParties.Enabled = False
        End Try


        ' Desert and tundra sizes are read with a Try, like the other bandit sizes. An unreadable
        ' desert or tundra size greys out its own control and does not stop the method.
        Try
            With panPartySizeBandits
                .numDesertBanditsMin.Value = Convert.ToDecimal(Tweaks.BanditPartySizes.DesertBanditsMin)
            End With
        Catch : panPartySizeBandits.numDesertBanditsMin.Enabled = False
        End Try

        Try
            With panPartySizeBandits
                .numDesertBanditsMax.Value = Convert.ToDecimal(Tweaks.BanditPartySizes.DesertBanditsMax)
            End With
        Catch : panPartySizeBandits.numDesertBanditsMax.Enabled = False
        End Try


        Try
            With panPartySizeBandits
                .numTundraBanditsMin.Value = Convert.ToDecimal(Tweaks.BanditPartySizes.TundraBanditsMin)
            End With
        Catch : panPartySizeBandits.numTundraBanditsMin.Enabled = False
        End Try

        Try
            With panPartySizeBandits
                .numTundraBanditsMax.Value = Convert.ToDecimal(Tweaks.BanditPartySizes.TundraBanditsMax)
            End With
        Catch : panPartySizeBandits.numTundraBanditsMax.Enabled = False
        End Try

        Try
            With panPartySizeBandits
                ' SpawnTime goes through RemoveDecimals before conversion. The food interval, the
                ' lord escape check interval and the ransom timer get the same treatment.
                .numSpawnTime.Value = Convert.ToDecimal(RemoveDecimals(Tweaks.BanditPartySizes.SpawnTime))
            End With
        Catch : panPartySizeBandits.numSpawnTime.Enabled = False
        End Try

        Try
            With panPartySize
                ' The pay troops timer belongs to PartySize and is shown on panPartySize. It is
                ' filled here, well after the other party size controls near the top, and uses
                ' RemoveDecimals like the spawn time.
                .numPayTroopsTimer.Value = Convert.ToDecimal(RemoveDecimals(Tweaks.PartySize.PayTroopsTimer))
            End With
        Catch : panPartySize.numPayTroopsTimer.Enabled = False
        End Try


        ' Only "0" and "1" are handled. Any other value, including an empty string, falls through
        ' both tests, so the check box keeps its current Checked state and stays enabled. The
        ' companion interaction box near the top is greyed out in that case instead.
        If Tweaks.CompanionManagement.WeHangDeserters = "0" Then
            With panCompanionManagement
                .chkWeHangDeserters.Checked = False
            End With
        ElseIf Tweaks.CompanionManagement.WeHangDeserters = "1" Then
            With panCompanionManagement
                .chkWeHangDeserters.Checked = True
            End With
        End If

        Try
            With panPrisoners
                ' The ransom chance is converted directly, while the ransom timer after it goes
                ' through RemoveDecimals first.
                .numPrisonerLordRansomChance.Value = Convert.ToDecimal(Tweaks.Prisoners.PrisonerLordRansomChance)
            End With
        Catch : panPrisoners.numPrisonerLordRansomChance.Enabled = False
        End Try

        Try
            With panPrisoners
                .numPrisonerLordRansomTimer.Value = Convert.ToDecimal(RemoveDecimals(Tweaks.Prisoners.PrisonerLordRansomTimer))
            End With
        Catch : panPrisoners.numPrisonerLordRansomTimer.Enabled = False
        End Try

        ' SetDefaultColors runs before any stored colour is applied. The colour Try blocks below
        ' have empty Catch clauses. When a stored colour cannot be read, the labels keep the
        ' colour they had after this call and are not disabled.
        panFactionColors.SetDefaultColors()

        Try
            With panFactionColors
                ' Each stored colour is converted twice, once for the box's BackColor and once for
                ' the text's ForeColor, so both labels of a faction show the same colour. If the
                ' first line throws, the second line is skipped as well.
                .lblCurrentColorPlayerPartyBox.BackColor = .ConvertIntToColor(Convert.ToInt32(Tweaks.FactionColors.PlayerPartyColor))
                .lblCurrentColorPlayerPartyText.ForeColor = .ConvertIntToColor(Convert.ToInt32(Tweaks.FactionColors.PlayerPartyColor))
            End With
        Catch
        End Try

        Try
            With panFactionColors
                ' The player kingdom colour is applied here even though the
                ' okToChangePlayerKingdomColor test near the end may later disable these labels.
                .lblCurrentColorPlayerKingdomBox.BackColor = .ConvertIntToColor(Convert.ToInt32(Tweaks.FactionColors.PlayerKingdomColor))
                .lblCurrentColorPlayerKingdomText.ForeColor = .ConvertIntToColor(Convert.ToInt32(Tweaks.FactionColors.PlayerKingdomColor))
            End With
        Catch
        End Try

        Try
            With panFactionColors
                ' The built-in faction colours follow the same pattern, one Try per faction. A bad
                ' value for one faction leaves the other factions' colours loaded.
                .lblCurrentColorSwadiaBox.BackColor = .ConvertIntToColor(Convert.ToInt32(Tweaks.FactionColors.SwadiaColor))
                .lblCurrentColorSwadiaText.ForeColor = .ConvertIntToColor(Convert.ToInt32(Tweaks.FactionColors.SwadiaColor))
            End With
        Catch
        End Try


        Try
            With panFactionColors
                .lblCurrentColorVaegirsBox.BackColor = .ConvertIntToColor(Convert.ToInt32(Tweaks.FactionColors.VaegirsColor))
                .lblCurrentColorVaegirsText.ForeColor = .ConvertIntToColor(Convert.ToInt32(Tweaks.FactionColors.VaegirsColor))
            End With
        Catch
        End Try

        Try
            With panFactionColors
                .lblCurrentColorKhergitKhanateBox.BackColor = .ConvertIntToColor(Convert.ToInt32(Tweaks.FactionColors.KhergitKhanateColor))
                .lblCurrentColorKhergitKhanateText.ForeColor = .ConvertIntToColor(Convert.ToInt32(Tweaks.FactionColors.KhergitKhanateColor))
            End With
        Catch
        End Try

        Try
            With panFactionColors
                .lblCurrentColorNordsBox.BackColor = .ConvertIntToColor(Convert.ToInt32(Tweaks.FactionColors.NordsColor))
                .lblCurrentColorNordsText.ForeColor = .ConvertIntToColor(Convert.ToInt32(Tweaks.FactionColors.NordsColor))
            End With
        Catch
        End Try

        Try
            With panFactionColors
                .lblCurrentColorRhodoksBox.BackColor = .ConvertIntToColor(Convert.ToInt32(Tweaks.FactionColors.RhodoksColor))
                .lblCurrentColorRhodoksText.ForeColor = .ConvertIntToColor(Convert.ToInt32(Tweaks.FactionColors.RhodoksColor))
            End With
        Catch
        End Try

        Try
            With panFactionColors
                .lblCurrentColorSarranidSultanateBox.BackColor = .ConvertIntToColor(Convert.ToInt32(Tweaks.FactionColors.SarranidSultanateColor))
                .lblCurrentColorSarranidSultanateText.ForeColor = .ConvertIntToColor(Convert.ToInt32(Tweaks.FactionColors.SarranidSultanateColor))
            End With
        Catch
        End Try

        Try
            With panFactionColors
                .lblCurrentColorOutlawsBox.BackColor = .ConvertIntToColor(Convert.ToInt32(Tweaks.FactionColors.OutlawsColor))
                .lblCurrentColorOutlawsText.ForeColor = .ConvertIntToColor(Convert.ToInt32(Tweaks.FactionColors.OutlawsColor))
            End With
        Catch
        End Try

        Try
            With panFactionColors
                .lblCurrentColorDesertersBox.BackColor = .ConvertIntToColor(Convert.ToInt32(Tweaks.FactionColors.DesertersColor))
                .lblCurrentColorDesertersText.ForeColor = .ConvertIntToColor(Convert.ToInt32(Tweaks.FactionColors.DesertersColor))
            End With
        Catch
        End Try

        Try
            With panFactionColors
                .lblCurrentColorManhuntersBox.BackColor = .ConvertIntToColor(Convert.ToInt32(Tweaks.FactionColors.ManhuntersColor))
                .lblCurrentColorManhuntersText.ForeColor = .ConvertIntToColor(Convert.ToInt32(Tweaks.FactionColors.ManhuntersColor))
            End With
        Catch
        End Try


        Try
            With panAmmo
                ' Every ammo count is a whole number from Convert.ToInt32. Each count sits in its
                ' own Try, so a count outside its control's range greys out only that control.
                .numArenaArrows.Value = Convert.ToInt32(Tweaks.Ammo.ArenaArrows)
            End With
        Catch : panAmmo.numArenaArrows.Enabled = False
        End Try

        Try
            With panAmmo
                ' ArenaArrows and ArenaArrows2 are separate stored values with separate controls.
                ' The second is not derived from the first.
                .numArenaArrows2.Value = Convert.ToInt32(Tweaks.Ammo.ArenaArrows2)
            End With
        Catch : panAmmo.numArenaArrows2.Enabled = False
        End Try

        Try
            With panAmmo
                .numArrows.Value = Convert.ToInt32(Tweaks.Ammo.Arrows)
            End With
        Catch : panAmmo.numArrows.Enabled = False
        End Try

        Try
            With panAmmo
                .numBarbedArrows.Value = Convert.ToInt32(Tweaks.Ammo.BarbedArrows)
            End With
        Catch : panAmmo.numBarbedArrows.Enabled = False
        End Try

        Try
            With panAmmo
                .numBodkinArrows.Value = Convert.ToInt32(Tweaks.Ammo.BodkinArrows)
            End With
        Catch : panAmmo.numBodkinArrows.Enabled = False
        End Try

        Try
            With panAmmo
                .numBolts.Value = Convert.ToInt32(Tweaks.Ammo.Bolts)
            End With
        Catch : panAmmo.numBolts.Enabled = False
        End Try

        Try
            With panAmmo
                .numDarts.Value = Convert.ToInt32(Tweaks.Ammo.Darts)
            End With
        Catch : panAmmo.numDarts.Enabled = False
        End Try

        Try
            With panAmmo
                .numHeavyThrowingAxes.Value = Convert.ToInt32(Tweaks.Ammo.HeavyThrowingAxes)
            End With
        Catch : panAmmo.numHeavyThrowingAxes.Enabled = False
        End Try

        Try
            With panAmmo
                .numJarids.Value = Convert.ToInt32(Tweaks.Ammo.Jarids)
            End With
        Catch : panAmmo.numJarids.Enabled = False
        End Try

        Try
            With panAmmo
                .numJavelins.Value = Convert.ToInt32(Tweaks.Ammo.Javelins)
            End With
        Catch : panAmmo.numJavelins.Enabled = False
        End Try

        Try
            With panAmmo
                .numKhergitArrows.Value = Convert.ToInt32(Tweaks.Ammo.KhergitArrows)
            End With
        Catch : panAmmo.numKhergitArrows.Enabled = False
        End Try

        Try
            With panAmmo
                .numLightThrowingAxes.Value = Convert.ToInt32(Tweaks.Ammo.LightThrowingAxes)
            End With
        Catch : panAmmo.numLightThrowingAxes.Enabled = False
        End Try


        Try
            With panAmmo
                .numPracticeArrows.Value = Convert.ToInt32(Tweaks.Ammo.PracticeArrows)
            End With
        Catch : panAmmo.numPracticeArrows.Enabled = False
        End Try

        Try
            With panAmmo
                ' The practice ammo pairs, such as PracticeArrows and PracticeArrows2, are read
                ' separately and can hold different values.
                .numPracticeArrows2.Value = Convert.ToInt32(Tweaks.Ammo.PracticeArrows2)
            End With
        Catch : panAmmo.numPracticeArrows2.Enabled = False
        End Try

        Try
            With panAmmo
                .numPracticeBolts.Value = Convert.ToInt32(Tweaks.Ammo.PracticeBolts)
            End With
        Catch : panAmmo.numPracticeBolts.Enabled = False
        End Try
        Try
            With panAmmo
                .numPracticeBolts2.Value = Convert.ToInt32(Tweaks.Ammo.PracticeBolts2)
            End With
        Catch : panAmmo.numPracticeBolts2.Enabled = False
        End Try

        Try
            With panAmmo
                .numPracticeDaggers.Value = Convert.ToInt32(Tweaks.Ammo.PracticeDaggers)
            End With
        Catch : panAmmo.numPracticeDaggers.Enabled = False
        End Try

        Try
            With panAmmo
                .numPracticeDaggers2.Value = Convert.ToInt32(Tweaks.Ammo.PracticeDaggers2)
            End With
        Catch : panAmmo.numPracticeDaggers2.Enabled = False
        End Try

        Try
            With panAmmo
                .numPracticeJavelins.Value = Convert.ToInt32(Tweaks.Ammo.PracticeJavelins)
            End With
        Catch : panAmmo.numPracticeJavelins.Enabled = False
        End Try

        Try
            With panAmmo
                .numSteelBolts.Value = Convert.ToInt32(Tweaks.Ammo.SteelBolts)
            End With
        Catch : panAmmo.numSteelBolts.Enabled = False
        End Try

        Try
            With panAmmo
                .numThrowingAxes.Value = Convert.ToInt32(Tweaks.Ammo.ThrowingAxes)
            End With
        Catch : panAmmo.numThrowingAxes.Enabled = False
        End Try

        Try
            With panAmmo
                .numThrowingDaggers.Value = Convert.ToInt32(Tweaks.Ammo.ThrowingDaggers)
            End With
        Catch : panAmmo.numThrowingDaggers.Enabled = False
        End Try

        Try
            With panAmmo
                .numThrowingKnives.Value = Convert.ToInt32(Tweaks.Ammo.ThrowingKnives)
            End With
        Catch : panAmmo.numThrowingKnives.Enabled = False
        End Try

        Try
            With panAmmo
                .numThrowingSpears.Value = Convert.ToInt32(Tweaks.Ammo.ThrowingSpears)
            End With
        Catch : panAmmo.numThrowingSpears.Enabled = False
        End Try

        Try
            With panAmmo
                .numTutorialArrows.Value = Convert.ToInt32(Tweaks.Ammo.TutorialArrows)
            End With
        Catch : panAmmo.numTutorialArrows.Enabled = False
        End Try

        Try
            With panAmmo
                .numTutorialBolts.Value = Convert.ToInt32(Tweaks.Ammo.TutorialBolts)
            End With
        Catch : panAmmo.numTutorialBolts.Enabled = False
        End Try


        Try
            With panAmmo
                .numTutorialDaggers.Value = Convert.ToInt32(Tweaks.Ammo.TutorialDaggers)
            End With
        Catch : panAmmo.numTutorialDaggers.Enabled = False
        End Try


        Try
            With panAmmo
                .numWarDarts.Value = Convert.ToInt32(Tweaks.Ammo.WarDarts)
            End With
        Catch : panAmmo.numWarDarts.Enabled = False
        End Try

        Try
            With panAmmo
                ' Cartridges is the last ammo value and follows the same Convert.ToInt32 pattern
                ' as the arrows and bolts above.
                .numCartridges.Value = Convert.ToInt32(Tweaks.Ammo.Cartridges)
            End With
        Catch : panAmmo.numCartridges.Enabled = False
        End Try

        Try
            With panTroopWages
                ' The base wage is shown as 25 divided by the stored divider, as a percentage.
                ' Worked case: a divider of 25 gives 25 / 25 * 100 = 100, and a divider of 50
                ' gives 50. VB's / yields a Double here, so a divider of 0 gives Infinity.
                ' Convert.ToDecimal rejects Infinity with an OverflowException, and the control is
                ' greyed out.
                .numBaseWageModifier.Value = Convert.ToDecimal((25 / Convert.ToInt32(Tweaks.TroopWages.BaseWageDivider)) * 100)
            End With
        Catch : panTroopWages.numBaseWageModifier.Enabled = False
        End Try

        Try
            With panTroopWages
                ' The mounted wage is shown as multiplier over divider in percent, truncated
                ' toward zero by Fix. Worked case: multiplier 3 and divider 2 give 1.5 * 100 =
                ' 150, and multiplier 1 and divider 3 give 33.33, which Fix cuts to 33. Both
                ' operands are Decimal, so a zero divider throws DivideByZeroException and the
                ' Catch disables the control.
                .numMountedModifier.Value = Convert.ToDecimal(Fix((Convert.ToDecimal(Tweaks.TroopWages.MountedMuliplier) / Convert.ToDecimal(Tweaks.TroopWages.MountedDivider)) * 100))
            End With
        Catch : panTroopWages.numMountedModifier.Enabled = False
        End Try

        Try
            With panTroopWages
                ' The mercenary wage uses the same multiplier-over-divider percentage as the
                ' mounted wage, so multiplier 5 and divider 4 show as 125.
                .numMercenaryModifier.Value = Convert.ToDecimal(Fix((Convert.ToDecimal(Tweaks.TroopWages.MercenaryMultiplier) / Convert.ToDecimal(Tweaks.TroopWages.MercenaryDivider)) * 100))
            End With
        Catch : panTroopWages.numMercenaryModifier.Enabled = False
        End Try

        Try
            With panTroopWages
                ' The companion multiplier, garrison divider and reduction per leadership are
                ' shown as stored. They get no percentage conversion, unlike the three wage
                ' modifiers above.
                .numCompanionMultiplier.Value = Convert.ToDecimal(Tweaks.TroopWages.CompanionMultiplier)
            End With
        Catch : panTroopWages.numCompanionMultiplier.Enabled = False
        End Try

        Try
            With panTroopWages
                .numGarrisonDivider.Value = Convert.ToDecimal(Tweaks.TroopWages.GarrisonDivider)
            End With
        Catch : panTroopWages.numGarrisonDivider.Enabled = False
        End Try

        Try
            With panTroopWages
                .numReductionPerLeadership.Value = Convert.ToDecimal(Tweaks.TroopWages.ReductionPerLeadership)
            End With
        Catch : panTroopWages.numReductionPerLeadership.Enabled = False
        End Try

        ' Both label refreshes run after all six wage controls have been tried. They see the
        ' values just loaded, or the earlier Value of any control that was greyed out. They are
        ' outside any Try, so an exception from either would leave the method.
        panTroopWages.UpdateLabelsDefault()
        panTroopWages.UpdateLabelsCurrent()

        Try
            With panReputationVillage
                ' The village reputation changes are shown as stored Decimal values. A negative
                ' value loads only if the control's Minimum reaches below zero; otherwise the
                ' Catch greys the control out.
                .numDeliverCattleAccept.Value = Convert.ToDecimal(Tweaks.ReputationVillage.DeliverCattleAccept())
            End With
        Catch : panReputationVillage.numDeliverCattleAccept.Enabled = False
        End Try

        Try
            With panReputationVillage
                .numDeliverCattleSuccess.Value = Convert.ToDecimal(Tweaks.ReputationVillage.DeliverCattleSuccess())
            End With
        Catch : panReputationVillage.numDeliverCattleSuccess.Enabled = False
        End Try

        Try
            With panReputationVillage
                .numDeliverGrainAccept.Value = Convert.ToDecimal(Tweaks.ReputationVillage.DeliverGrainAccept())
            End With
        Catch : panReputationVillage.numDeliverGrainAccept.Enabled = False
        End Try

        Try
            With panReputationVillage
                .numDeliverGrainSuccess.Value = Convert.ToDecimal(Tweaks.ReputationVillage.DeliverGrainSuccess())
            End With
        Catch : panReputationVillage.numDeliverGrainSuccess.Enabled = False
        End Try

        Try
            With panReputationVillage
                .numTrainPeasantsAccept.Value = Convert.ToDecimal(Tweaks.ReputationVillage.TrainPeasantsAccept())
            End With
        Catch : panReputationVillage.numTrainPeasantsAccept.Enabled = False
        End Try

        Try
            With panReputationTown
                ' The ten town reputation values load one per Try. The bring-peace accept and
                ' decline amounts go to separate controls and are not compared with each other.
                .numBringPeaceAcceptMoney.Value = Convert.ToDecimal(Tweaks.ReputationTown.BringPeaceAcceptMoney())
            End With
        Catch : panReputationTown.numBringPeaceAcceptMoney.Enabled = False
        End Try

        Try
            With panReputationTown
                .numBringPeaceDeclineMoney.Value = Convert.ToDecimal(Tweaks.ReputationTown.BringPeaceDeclineMoney())
            End With
        Catch : panReputationTown.numBringPeaceDeclineMoney.Enabled = False
        End Try

        Try
            With panReputationTown
                .numBuyDrinks.Value = Convert.ToDecimal(Tweaks.ReputationTown.BuyDrinks())
            End With
        Catch : panReputationTown.numBuyDrinks.Enabled = False
        End Try

        Try
            With panReputationTown
                .numDeliverWineSuccess.Value = Convert.ToDecimal(Tweaks.ReputationTown.DeliverWineSuccess)
            End With
        Catch : panReputationTown.numDeliverWineSuccess.Enabled = False
        End Try

        Try
            With panReputationTown
                .numEscortCaravanSuccess.Value = Convert.ToDecimal(Tweaks.ReputationTown.EscortCaravanSuccess)
            End With
        Catch : panReputationTown.numEscortCaravanSuccess.Enabled = False
        End Try

        Try
            With panReputationTown
                .numKidnappedGirlSuccess.Value = Convert.ToDecimal(Tweaks.ReputationTown.KidnappedGirlSuccess)
            End With
        Catch : panReputationTown.numKidnappedGirlSuccess.Enabled = False
        End Try

        Try
            With panReputationTown
                .numLootersSuccess.Value = Convert.ToDecimal(Tweaks.ReputationTown.LootersSuccess())
            End With
        Catch : panReputationTown.numLootersSuccess.Enabled = False
        End Try

        Try
            With panReputationTown
                .numMoveCattleSuccess.Value = Convert.ToDecimal(Tweaks.ReputationTown.MoveCattleSuccess)
            End With
        Catch : panReputationTown.numMoveCattleSuccess.Enabled = False
        End Try

        Try
            With panReputationTown
                .numNightBanditsSuccess.Value = Convert.ToDecimal(Tweaks.ReputationTown.NightBanditsSuccess)
            End With
        Catch : panReputationTown.numNightBanditsSuccess.Enabled = False
        End Try


        Try
            With panReputationTown
                .numTroublesomeBanditsSuccess.Value = Convert.ToDecimal(Tweaks.ReputationTown.TroublesomeBanditsSuccess())
            End With
        Catch : panReputationTown.numTroublesomeBanditsSuccess.Enabled = False
        End Try

        Try
            With panReputationLady
                ' The lady reputation values come in order: duel accept, failed, reject and
                ' success, then the escort and rescue successes. Each is converted to Decimal as
                ' stored.
                .numDuelAccept.Value = Convert.ToDecimal(Tweaks.ReputationLady.DuelAccept)
            End With
        Catch : panReputationLady.numDuelAccept.Enabled = False
        End Try

        Try
            With panReputationLady
                .numDuelFailed.Value = Convert.ToDecimal(Tweaks.ReputationLady.DuelFailed)
            End With
        Catch : panReputationLady.numDuelFailed.Enabled = False
        End Try

        Try
            With panReputationLady
                .numDuelReject.Value = Convert.ToDecimal(Tweaks.ReputationLady.DuelReject)
            End With
        Catch : panReputationLady.numDuelReject.Enabled = False
        End Try

        Try
            With panReputationLady
                .numDuelSuccess.Value = Convert.ToDecimal(Tweaks.ReputationLady.DuelSuccess)
            End With
        Catch : panReputationLady.numDuelSuccess.Enabled = False
        End Try

        Try
            With panReputationLady
                .numEscortLadySuccess.Value = Convert.ToDecimal(Tweaks.ReputationLady.EscortLadySuccess())
            End With
        Catch : panReputationLady.numEscortLadySuccess.Enabled = False
        End Try

        Try
            With panReputationLady
                .numRescueLordSuccess.Value = Convert.ToDecimal(Tweaks.ReputationLady.RescueLordSuccess())
            End With
        Catch : panReputationLady.numRescueLordSuccess.Enabled = False
        End Try

        Try
            With panReputationLord1
                ' panReputationLord1, panReputationLord2 and panReputationLord3 all read from the
                ' single Tweaks.ReputationLord group. The split into three panels lies only in
                ' which control each value is written to.
                .numDealWithBanditsAccept.Value = Convert.ToDecimal(Tweaks.ReputationLord.DealWithBanditsAccept)
            End With
        Catch : panReputationLord1.numDealWithBanditsAccept.Enabled = False
        End Try

        Try
            With panReputationLord1
                .numDealWithBanditsFailed.Value = Convert.ToDecimal(Tweaks.ReputationLord.DealWithBanditsFailed)
            End With
        Catch : panReputationLord1.numDealWithBanditsFailed.Enabled = False
        End Try

        Try
            With panReputationLord1
                .numDealWithBanditsSuccess.Value = Convert.ToDecimal(Tweaks.ReputationLord.DealWithBanditsSuccess)
            End With
        Catch : panReputationLord1.numDealWithBanditsSuccess.Enabled = False
        End Try

        Try
            With panReputationLord1
                .numFollowSpyAccept.Value = Convert.ToDecimal(Tweaks.ReputationLord.FollowSpyAccept)
            End With
        Catch : panReputationLord1.numFollowSpyAccept.Enabled = False
        End Try

        Try
            With panReputationLord1
                .numFollowSpyCaptureBoth.Value = Convert.ToDecimal(Tweaks.ReputationLord.FollowSpyCaptureBoth)
            End With
        Catch : panReputationLord1.numFollowSpyCaptureBoth.Enabled = False
        End Try

        Try
            With panReputationLord1
                .numFollowSpyCaptureFacilitator.Value = Convert.ToDecimal(Tweaks.ReputationLord.FollowSpyCaptureFacilitator)
            End With
        Catch : panReputationLord1.numFollowSpyCaptureFacilitator.Enabled = False
        End Try

        Try
            With panReputationLord1
                .numFollowSpyCaptureNeither.Value = Convert.ToDecimal(Tweaks.ReputationLord.FollowSpyCaptureNeither)
            End With
        Catch : panReputationLord1.numFollowSpyCaptureNeither.Enabled = False
        End Try

        Try
            With panReputationLord1
                .numFollowSpyCaptureSpy.Value = Convert.ToDecimal(Tweaks.ReputationLord.FollowSpyCaptureSpy)
            End With
        Catch : panReputationLord1.numFollowSpyCaptureSpy.Enabled = False
        End Try

        Try
            With panReputationLord1
                .numIncriminateCommanderAccept.Value = Convert.ToDecimal(Tweaks.ReputationLord.IncriminateCommanderAccept)
            End With
        Catch : panReputationLord1.numIncriminateCommanderAccept.Enabled = False
        End Try

        Try
            With panReputationLord1
                .numIncriminateCommanderFailed.Value = Convert.ToDecimal(Tweaks.ReputationLord.IncriminateCommanderFailed)
            End With
        Catch : panReputationLord1.numIncriminateCommanderFailed.Enabled = False
        End Try

        Try
            With panReputationLord1
                .numIncriminateCommanderReject.Value = Convert.ToDecimal(Tweaks.ReputationLord.IncriminateCommanderReject)
            End With
        Catch : panReputationLord1.numIncriminateCommanderReject.Enabled = False
        End Try

        Try
            With panReputationLord1
                .numIncriminateCommanderSuccess.Value = Convert.ToDecimal(Tweaks.ReputationLord.IncriminateCommanderSuccess())
            End With
        Catch : panReputationLord1.numIncriminateCommanderSuccess.Enabled = False
        End Try

        Try
            With panReputationLord1
                .numMeetSpyAccept.Value = Convert.ToDecimal(Tweaks.ReputationLord.MeetSpyAccept)
            End With
        Catch : panReputationLord1.numMeetSpyAccept.Enabled = False
        End Try

        Try
            With panReputationLord1
                .numMeetSpySuccess.Value = Convert.ToDecimal(Tweaks.ReputationLord.MeetSpySuccess)
            End With
        Catch : panReputationLord1.numMeetSpySuccess.Enabled = False
        End Try

        Try
            With panReputationLord1
                .numRaidCaravanSuccess.Value = Convert.ToDecimal(Tweaks.ReputationLord.RaidCaravanSuccess)
            End With
        Catch : panReputationLord1.numRaidCaravanSuccess.Enabled = False
        End Try

        Try
            With panReputationLord1
                .numSerfsFailed.Value = Convert.ToDecimal(Tweaks.ReputationLord.SerfsFailed)
            End With
        Catch : panReputationLord1.numSerfsFailed.Enabled = False
        End Try

        Try
            With panReputationLord1
                .numSerfsLetGo.Value = Convert.ToDecimal(Tweaks.ReputationLord.SerfsLetGo)
            End With
        Catch : panReputationLord1.numSerfsLetGo.Enabled = False
        End Try

        Try
            With panReputationLord1
                .numSerfsSuccess.Value = Convert.ToDecimal(Tweaks.ReputationLord.SerfsSuccess())
            End With
        Catch : panReputationLord1.numSerfsSuccess.Enabled = False
        End Try

        Try
            With panReputationLord2
                ' The second lord panel covers pardon, capture, debt, taxes, messages, fugitives,
                ' merchant and training outcomes, all read from Tweaks.ReputationLord.
                .numAskForPardonAccept.Value = Convert.ToDecimal(Tweaks.ReputationLord.AskForPardonAccept)
            End With
        Catch : panReputationLord2.numAskForPardonAccept.Enabled = False
        End Try

        Try
            With panReputationLord2
                .numAskForPardonReject.Value = Convert.ToDecimal(Tweaks.ReputationLord.AskForPardonReject)
            End With
        Catch : panReputationLord2.numAskForPardonReject.Enabled = False
        End Try

        Try
            With panReputationLord2
                .numCaptureLordAccept.Value = Convert.ToDecimal(Tweaks.ReputationLord.CaptureLordAccept)
            End With
        Catch : panReputationLord2.numCaptureLordAccept.Enabled = False
        End Try

        Try
            With panReputationLord2
                .numCaptureLordSuccess.Value = Convert.ToDecimal(Tweaks.ReputationLord.CaptureLordSuccess)
            End With
        Catch : panReputationLord2.numCaptureLordSuccess.Enabled = False
        End Try

        Try
            With panReputationLord2
                .numCollectDebtAccept.Value = Convert.ToDecimal(Tweaks.ReputationLord.CollectDebtAccept)
            End With
        Catch : panReputationLord2.numCollectDebtAccept.Enabled = False
        End Try

        Try
            With panReputationLord2
                .numCollectDebtSuccess.Value = Convert.ToDecimal(Tweaks.ReputationLord.CollectDebtSuccess())
            End With
        Catch : panReputationLord2.numCollectDebtSuccess.Enabled = False
        End Try

        Try
            With panReputationLord2
                .numCollectTaxesAccept.Value = Convert.ToDecimal(Tweaks.ReputationLord.CollectTaxesAccept)
            End With
        Catch : panReputationLord2.numCollectTaxesAccept.Enabled = False
        End Try

        Try
            With panReputationLord2
                .numCollectTaxesFailed.Value = Convert.ToDecimal(Tweaks.ReputationLord.CollectTaxesFailed)
            End With
        Catch : panReputationLord2.numCollectTaxesFailed.Enabled = False
        End Try

        Try
            With panReputationLord2
                .numCollectTaxesSuccess.Value = Convert.ToDecimal(Tweaks.ReputationLord.CollectTaxesSuccess)
            End With
        Catch : panReputationLord2.numCollectTaxesSuccess.Enabled = False
        End Try

        Try
            With panReputationLord2
                .numDeliverMessageEnemySuccess.Value = Convert.ToDecimal(Tweaks.ReputationLord.DeliverMessageEnemySuccess)
            End With
        Catch : panReputationLord2.numDeliverMessageEnemySuccess.Enabled = False
        End Try

        Try
            With panReputationLord2
                .numDeliverMessageFriendSuccess.Value = Convert.ToDecimal(Tweaks.ReputationLord.DeliverMessageFriendSuccess())
            End With
        Catch : panReputationLord2.numDeliverMessageFriendSuccess.Enabled = False
        End Try

        Try
            With panReputationLord2
                .numDeliverMessageReject.Value = Convert.ToDecimal(Tweaks.ReputationLord.DeliverMessageReject())
            End With
        Catch : panReputationLord2.numDeliverMessageReject.Enabled = False
        End Try

        Try
            With panReputationLord2
                .numKillFugitiveAccept.Value = Convert.ToDecimal(Tweaks.ReputationLord.KillFugitiveAccept)
            End With
        Catch : panReputationLord2.numKillFugitiveAccept.Enabled = False
        End Try

        Try
            With panReputationLord2
                .numKillFugitiveFailed.Value = Convert.ToDecimal(Tweaks.ReputationLord.KillFugitiveFailed)
            End With
        Catch : panReputationLord2.numKillFugitiveFailed.Enabled = False
        End Try


        Try
            With panReputationLord2
                .numKillFugitiveSuccessNoReward.Value = Convert.ToDecimal(Tweaks.ReputationLord.KillFugitiveSuccessNoReward)
            End With
        Catch : panReputationLord2.numKillFugitiveSuccessNoReward.Enabled = False
        End Try

        Try
            With panReputationLord2
                .numKillFugitiveSuccessReward.Value = Convert.ToDecimal(Tweaks.ReputationLord.KillFugitiveSuccessReward)
            End With
        Catch : panReputationLord2.numKillFugitiveSuccessReward.Enabled = False
        End Try


        Try
            With panReputationLord2
                .numKillMerchantLetGo.Value = Convert.ToDecimal(Tweaks.ReputationLord.KillMerchantLetGo)
            End With
        Catch : panReputationLord2.numKillMerchantLetGo.Enabled = False
        End Try

        Try
            With panReputationLord2
                .numKillMerchantSuccess.Value = Convert.ToDecimal(Tweaks.ReputationLord.KillMerchantSuccess)
            End With
        Catch : panReputationLord2.numKillMerchantSuccess.Enabled = False
        End Try

        Try
            With panReputationLord2
                .numTrainTroopsAccept.Value = Convert.ToDecimal(Tweaks.ReputationLord.TrainTroopsAccept())
            End With
        Catch : panReputationLord2.numTrainTroopsAccept.Enabled = False
        End Try


        Try
            With panReputationLord2
                .numTrainTroopsSuccess.Value = Convert.ToDecimal(Tweaks.ReputationLord.TrainTroopsSuccess)
            End With
        Catch : panReputationLord2.numTrainTroopsSuccess.Enabled = False
        End Try


        Try
            With panReputationLord3
                ' The third lord panel takes the battle, cattle, captured lord, claimant,
                ' companion, campaign, rescue and scout values.
                .numBattleAttackFriend.Value = Convert.ToDecimal(Tweaks.ReputationLord.BattleAttackFriend)
            End With
        Catch : panReputationLord3.numBattleAttackFriend.Enabled = False
        End Try

        Try
            With panReputationLord3
                .numBattleAvoid.Value = Convert.ToDecimal(Tweaks.ReputationLord.BattleAvoid)
            End With
        Catch : panReputationLord3.numBattleAvoid.Enabled = False
        End Try


        Try
            With panReputationLord3
                .numBattleCallOffAttack.Value = Convert.ToDecimal(Tweaks.ReputationLord.BattleCallOffAttack)
            End With
        Catch : panReputationLord3.numBattleCallOffAttack.Enabled = False
        End Try

        Try
            With panReputationLord3
                .numBattleSurrenderOrDie.Value = Convert.ToDecimal(Tweaks.ReputationLord.BattleSurrenderOrDie)
            End With
        Catch : panReputationLord3.numBattleSurrenderOrDie.Enabled = False
        End Try


        Try
            With panReputationLord3
                .numBringCattleAccept.Value = Convert.ToDecimal(Tweaks.ReputationLord.BringCattleAccept)
            End With
        Catch : panReputationLord3.numBringCattleAccept.Enabled = False
        End Try

        Try
            With panReputationLord3
                .numBringCattleSuccess.Value = Convert.ToDecimal(Tweaks.ReputationLord.BringCattleSuccess)
            End With
        Catch : panReputationLord3.numBringCattleSuccess.Enabled = False
        End Try


        Try
            With panReputationLord3
                .numCaptureLordFree.Value = Convert.ToDecimal(Tweaks.ReputationLord.CaptureLordFree)
            End With
        Catch : panReputationLord3.numCaptureLordFree.Enabled = False
        End Try

        Try
            With panReputationLord3
                .numCaptureLordPrisoner.Value = Convert.ToDecimal(Tweaks.ReputationLord.CaptureLordPrisoner)
            End With
        Catch : panReputationLord3.numCaptureLordPrisoner.Enabled = False
        End Try

        Try
            With panReputationLord3
                .numJoinClaimant.Value = Convert.ToDecimal(Tweaks.ReputationLord.JoinClaimant)
            End With
        Catch : panReputationLord3.numJoinClaimant.Enabled = False
        End Try

        Try
            With panReputationLord3
                .numLendCompanion.Value = Convert.ToDecimal(Tweaks.ReputationLord.LendCompanion)
            End With
        Catch : panReputationLord3.numLendCompanion.Enabled = False
        End Try

        Try
            With panReputationLord3
                .numReportForCampaign.Value = Convert.ToDecimal(Tweaks.ReputationLord.ReportForCampaign)
            End With
        Catch : panReputationLord3.numReportForCampaign.Enabled = False
        End Try

        Try
            With panReputationLord3
                .numRescueLordFree.Value = Convert.ToDecimal(Tweaks.ReputationLord.RescueLordFree)
            End With
        Catch : panReputationLord3.numRescueLordFree.Enabled = False
        End Try


        Try
            With panReputationLord3
                .numRescueLordPrisoner.Value = Convert.ToDecimal(Tweaks.ReputationLord.RescueLordPrisoner)
            End With
        Catch : panReputationLord3.numRescueLordPrisoner.Enabled = False
        End Try

        Try
            With panReputationLord3
                .numScoutAccept.Value = Convert.ToDecimal(Tweaks.ReputationLord.ScoutAccept)
            End With
        Catch : panReputationLord3.numScoutAccept.Enabled = False
        End Try

        Try
            With panReputationLord3
                .numScoutSuccess.Value = Convert.ToDecimal(Tweaks.ReputationLord.ScoutSuccess)
            End With
        Catch : panReputationLord3.numScoutSuccess.Enabled = False
        End Try

        Try
            With panTaxInefficiency
                ' The tax inefficiency thresholds and percentages are shown unchanged. Each centre
                ' count and each percentage has its own Try, so a bad Good threshold does not
                ' block the Average or Poor one.
                .numCentersRequiredAverage.Value = Convert.ToDecimal(Tweaks.TaxInefficiency.CentersRequiredAverage)
            End With
        Catch : panTaxInefficiency.numCentersRequiredAverage.Enabled = False
        End Try

        Try
            With panTaxInefficiency
                .numCentersRequiredGood.Value = Convert.ToDecimal(Tweaks.TaxInefficiency.CentersRequiredGood)
            End With
        Catch : panTaxInefficiency.numCentersRequiredGood.Enabled = False
        End Try

        Try
            With panTaxInefficiency
                .numCentersRequiredPoor.Value = Convert.ToDecimal(Tweaks.TaxInefficiency.CentersRequiredPoor)
            End With
        Catch : panTaxInefficiency.numCentersRequiredPoor.Enabled = False
        End Try

        Try
            With panTaxInefficiency
                .numMaxInefficiency.Value = Convert.ToDecimal(Tweaks.TaxInefficiency.MaxInefficiency)
            End With
        Catch : panTaxInefficiency.numMaxInefficiency.Enabled = False
        End Try


        Try
            With panTaxInefficiency
                .numPercentInefficiencyAverage.Value = Convert.ToDecimal(Tweaks.TaxInefficiency.PercentInefficiencyAverage)
            End With
        Catch : panTaxInefficiency.numPercentInefficiencyAverage.Enabled = False
        End Try

        Try
            With panTaxInefficiency
                .numPercentInefficiencyGood.Value = Convert.ToDecimal(Tweaks.TaxInefficiency.PercentInefficiencyGood)
            End With
        Catch : panTaxInefficiency.numPercentInefficiencyGood.Enabled = False
        End Try


        Try
            With panTaxInefficiency
                .numPercentInefficiencyPoor.Value = Convert.ToDecimal(Tweaks.TaxInefficiency.PercentInefficiencyPoor)
            End With
        Catch : panTaxInefficiency.numPercentInefficiencyPoor.Enabled = False
        End Try

        Try
            With panFiefIncome
                ' numAdditionCalc is filled from MultiplierForCalc and numDividerCalc from
                ' DividerForCalc, both shown as stored.
                .numAdditionCalc.Value = Convert.ToDecimal(Tweaks.FiefIncome.MultiplierForCalc)
            End With
        Catch : panFiefIncome.numAdditionCalc.Enabled = False
        End Try

        Try
            With panFiefIncome
                .numDividerCalc.Value = Convert.ToDecimal(Tweaks.FiefIncome.DividerForCalc)
            End With
        Catch : panFiefIncome.numDividerCalc.Enabled = False
        End Try

        Try
            With panFiefIncome
                ' The base incomes for villages, towns and castles load as stored Decimal values,
                ' one per Try.
                .numBaseIncomeVillage.Value = Convert.ToDecimal(Tweaks.FiefIncome.BaseIncomeVillage)
            End With
        Catch : panFiefIncome.numBaseIncomeVillage.Enabled = False
        End Try

        Try
            With panFiefIncome
                .numBaseIncomeTown.Value = Convert.ToDecimal(Tweaks.FiefIncome.BaseIncomeTown)
            End With
        Catch : panFiefIncome.numBaseIncomeTown.Enabled = False
        End Try

        Try
            With panFiefIncome
                .numBaseIncomeCastle.Value = Convert.ToDecimal(Tweaks.FiefIncome.BaseIncomeCastle)
            End With
        Catch : panFiefIncome.numBaseIncomeCastle.Enabled = False
        End Try


        Try
            With panFiefIncome
                ' The divider control shows a value derived from two stored numbers: 100 divided
                ' by Divider, times DividerForCalc. Worked case: Divider 50 and DividerForCalc 2
                ' give (100 / 50) * 2 = 4. DividerForCalc is multiplied without an explicit
                ' conversion. A zero Divider throws in the Decimal division, which greys out
                ' numDivider.
                .numDivider.Value = ((100 / Convert.ToDecimal(Tweaks.FiefIncome.Divider)) * (Tweaks.FiefIncome.DividerForCalc))
            End With
        Catch : panFiefIncome.numDivider.Enabled = False
        End Try

        Try
            With panAssigningFiefs
                ' The relation gained and the minimum change are shown as stored.
                .numRelationGained.Value = Convert.ToDecimal(Tweaks.AssigningFiefs.RelationGained)
            End With
        Catch : panAssigningFiefs.numRelationGained.Enabled = False
        End Try

        Try
            With panAssigningFiefs
                .numMinChange.Value = Convert.ToDecimal(Tweaks.AssigningFiefs.MinChange)
            End With
        Catch : panAssigningFiefs.numMinChange.Enabled = False
        End Try

        Try
            With panAssigningFiefs
                ' The maximum is shown one below the stored value, so a stored MaxChange of 5
                ' appears as 4. The subtraction happens after the Decimal conversion. A stored
                ' value equal to the control's Minimum would come out one below it and throw on
                ' assignment.
                .numMaxChange.Value = Convert.ToDecimal(Tweaks.AssigningFiefs.MaxChange) - 1
            End With
        Catch : panAssigningFiefs.numMaxChange.Enabled = False
        End Try

        ' The box is ticked when DisableStatLossFlag equals 0 and cleared for any other value, so
        ' a stored 1 leaves it unticked. The check box is never disabled here.
        If Tweaks.Misc.DisableStatLossFlag = 0 Then
            With panMisc
                .chkDisableStatLoss.Checked = True
            End With
        Else
            With panMisc
                .chkDisableStatLoss.Checked = False
            End With
        End If

        Try
            With panMisc
                ' Reading hours are shown as 1000 divided by the stored value. Worked case: a
                ' stored 100 shows as 10, and 250 shows as 4. A stored 0 makes the Decimal
                ' division throw and greys out the control.
                .numHoursToReadBook.Value = (1000 / Convert.ToDecimal(Tweaks.Misc.HoursToReadBook))
            End With
        Catch : panMisc.numHoursToReadBook.Enabled = False
        End Try

        Try
            With panQuestsLady
                ' The lady quest values are shown as stored. Each is read through a member call
                ' with empty parentheses and converted to Decimal.
                .numDeliverMessageToPrisonerLord.Value = Convert.ToDecimal(Tweaks.QuestsLady.DeliverMessageToPrisonerLord())
            End With
        Catch : panQuestsLady.numDeliverMessageToPrisonerLord.Enabled = False
        End Try

        Try
            With panQuestsLady
                .numDuelForLady.Value = Convert.ToDecimal(Tweaks.QuestsLady.DuelForLady())
            End With
        Catch : panQuestsLady.numDuelForLady.Enabled = False
        End Try

        Try
            With panQuestsLady
                .numRescueLord.Value = Convert.ToDecimal(Tweaks.QuestsLady.RescueLord())
            End With
        Catch : panQuestsLady.numRescueLord.Enabled = False
        End Try

        Try
            With panQuestsLord
                ' Sixteen lord quest values follow, one per control on panQuestsLord. Each is
                ' converted to Decimal and disabled only on its own failure.
                .numBringBackSerfs.Value = Convert.ToDecimal(Tweaks.QuestsLord.BringBackSerfs)
            End With
        Catch : panQuestsLord.numBringBackSerfs.Enabled = False
        End Try

        Try
            With panQuestsLord
                .numCaptureEnemyLord.Value = Convert.ToDecimal(Tweaks.QuestsLord.CaptureEnemyLord)
            End With
        Catch : panQuestsLord.numCaptureEnemyLord.Enabled = False
        End Try

        Try
            With panQuestsLord
                .numCapturePrisoners.Value = Convert.ToDecimal(Tweaks.QuestsLord.CapturePrisoners)
            End With
        Catch : panQuestsLord.numCapturePrisoners.Enabled = False
        End Try

        Try
            With panQuestsLord
                .numCollectDebt.Value = Convert.ToDecimal(Tweaks.QuestsLord.CollectDebt)
            End With
        Catch : panQuestsLord.numCollectDebt.Enabled = False
        End Try

        Try
            With panQuestsLord
                .numCollectTaxes.Value = Convert.ToDecimal(Tweaks.QuestsLord.CollectTaxes)
            End With
        Catch : panQuestsLord.numCollectTaxes.Enabled = False
        End Try

        Try
            With panQuestsLord
                .numDeliverMessage.Value = Convert.ToDecimal(Tweaks.QuestsLord.DeliverMessage)
            End With
        Catch : panQuestsLord.numDeliverMessage.Enabled = False
        End Try

        Try
            With panQuestsLord
                .numEscortLady.Value = Convert.ToDecimal(Tweaks.QuestsLord.EscortLady)
            End With
        Catch : panQuestsLord.numEscortLady.Enabled = False
        End Try

        Try
            With panQuestsLord
                .numFollowSpy.Value = Convert.ToDecimal(Tweaks.QuestsLord.FollowSpy)
            End With
        Catch : panQuestsLord.numFollowSpy.Enabled = False
        End Try

        Try
            With panQuestsLord
                .numHuntDownFugitive.Value = Convert.ToDecimal(Tweaks.QuestsLord.HuntDownFugitive)
            End With
        Catch : panQuestsLord.numHuntDownFugitive.Enabled = False
        End Try

        Try
            With panQuestsLord
                .numIncriminateCommander.Value = Convert.ToDecimal(Tweaks.QuestsLord.IncriminateCommander)
            End With
        Catch : panQuestsLord.numIncriminateCommander.Enabled = False
        End Try

        Try
            With panQuestsLord
                .numKillMerchant.Value = Convert.ToDecimal(Tweaks.QuestsLord.KillMerchant)
            End With
        Catch : panQuestsLord.numKillMerchant.Enabled = False
        End Try

        Try
            With panQuestsLord
                .numLendCompanion.Value = Convert.ToDecimal(Tweaks.QuestsLord.LendCompanion)
            End With
        Catch : panQuestsLord.numLendCompanion.Enabled = False
        End Try

        Try
            With panQuestsLord
                .numLendSurgeon.Value = Convert.ToDecimal(Tweaks.QuestsLord.LendSurgeon)
            End With
        Catch : panQuestsLord.numLendSurgeon.Enabled = False
        End Try

        Try
            With panQuestsLord
                .numMeetSpy.Value = Convert.ToDecimal(Tweaks.QuestsLord.MeetSpy)
            End With
        Catch : panQuestsLord.numMeetSpy.Enabled = False
        End Try

        Try
            With panQuestsLord
                .numRaidCaravan.Value = Convert.ToDecimal(Tweaks.QuestsLord.RaidCaravan)
            End With
        Catch : panQuestsLord.numRaidCaravan.Enabled = False
        End Try

        Try
            With panQuestsLord
                .numTrainTroops.Value = Convert.ToDecimal(Tweaks.QuestsLord.TrainTroops)
            End With
        Catch : panQuestsLord.numTrainTroops.Enabled = False
        End Try

        Try
            With panMisc
                ' The mercenary minimum is shown as stored, while the maximum below is shown one
                ' lower.
                .numMercenariesAvailableMin.Value = Convert.ToDecimal(Tweaks.Misc.MercenariesAvailableMin)
            End With
        Catch : panMisc.numMercenariesAvailableMin.Enabled = False
        End Try

        Try
            With panMisc
                ' Here the one is subtracted before Convert.ToDecimal runs, unlike MaxChange
                ' above. A stored maximum of 10 appears as 9.
                .numMercenariesAvailableMax.Value = Convert.ToDecimal(Tweaks.Misc.MercenariesAvailableMax - 1)
            End With
        Catch : panMisc.numMercenariesAvailableMax.Enabled = False
        End Try

        Try
            With panRightToRule
                ' The right to rule gains for companion returns, peace, recruiting, disputes and
                ' marriage are shown as stored.
                .numCompanionReturnsSpreadWord.Value = Convert.ToDecimal(Tweaks.RightToRule.CompanionReturnsSpreadWord)
            End With
        Catch : panRightToRule.numCompanionReturnsSpreadWord.Enabled = False
        End Try


        Try
            With panRightToRule
                .numCompanionReturnsWithLetter.Value = Convert.ToDecimal(Tweaks.RightToRule.CompanionReturnsWithLetter)
            End With
        Catch : panRightToRule.numCompanionReturnsWithLetter.Enabled = False
        End Try


        Try
            With panRightToRule
                .numMakePeace.Value = Convert.ToDecimal(Tweaks.RightToRule.MakePeace)
            End With
        Catch : panRightToRule.numMakePeace.Enabled = False
        End Try

        Try
            With panRightToRule
                .numRecruitLord.Value = Convert.ToDecimal(Tweaks.RightToRule.RecruitLord)
            End With
        Catch : panRightToRule.numRecruitLord.Enabled = False
        End Try

        Try
            With panRightToRule
                .numResolveDisputeAborted.Value = Convert.ToDecimal(Tweaks.RightToRule.ResolveDisputeAborted)
            End With
        Catch : panRightToRule.numResolveDisputeAborted.Enabled = False
        End Try


        Try
            With panRightToRule
                .numGetMarried.Value = Convert.ToDecimal(Tweaks.RightToRule.GetMarried)
            End With
        Catch : panRightToRule.numGetMarried.Enabled = False
        End Try

        Try
            With panSieges
                ' The siege tower speed, ladder divider and tower multiplier are loaded without
                ' rescaling, so a fractional multiplier reaches its control as a fraction.
                .numSiegeTowerSpeedMultiplier.Value = Convert.ToDecimal(Tweaks.Sieges.SiegeTowerSpeedMultiplier)
            End With
        Catch : panSieges.numSiegeTowerSpeedMultiplier.Enabled = False
        End Try

        Try
            With panSieges
                .numLadderDivider.Value = Convert.ToDecimal(Tweaks.Sieges.LadderDivider)
            End With
        Catch : panSieges.numLadderDivider.Enabled = False
        End Try

        Try
            With panSieges

                .numSiegeTowerMultiplier.Value = Convert.ToDecimal(Tweaks.Sieges.SiegeTowerMultiplier)
            End With
        Catch : panSieges.numSiegeTowerMultiplier.Enabled = False
        End Try


        Try
            With panBattleMapSize
                ' The map size is cut out of a longer stored string. Substring takes five
                ' characters starting at SteppeStartPos, ConvertHexToDecimal turns them into a
                ' number, and that number is converted to Decimal. If the start position plus five
                ' runs past the end of the string, Substring throws ArgumentOutOfRangeException
                ' and numSteppe is greyed out. For a string of length 10, any start position above
                ' 5 fails.
                .numSteppe.Value = Convert.ToDecimal(ConvertHexToDecimal(Tweaks.BattleMapSize.Steppe.Substring(Tweaks.BattleMapSize.SteppeStartPos, 5)))
            End With
        Catch : panBattleMapSize.numSteppe.Enabled = False
        End Try

        Try
            With panBattleMapSize
                ' Each terrain has its own string and start position, so the map sizes are cut
                ' independently. A bad plain string does not affect the snow one.
                .numPlain.Value = Convert.ToDecimal(ConvertHexToDecimal(Tweaks.BattleMapSize.Plain.Substring(Tweaks.BattleMapSize.PlainStartPos, 5)))
            End With
        Catch : panBattleMapSize.numPlain.Enabled = False
        End Try

        Try
            With panBattleMapSize
                .numSnow.Value = Convert.ToDecimal(ConvertHexToDecimal(Tweaks.BattleMapSize.Snow.Substring(Tweaks.BattleMapSize.SnowStartPos, 5)))
            End With
        Catch : panBattleMapSize.numSnow.Enabled = False
        End Try
        Try
            With panBattleMapSize
                .numDesert.Value = Convert.ToDecimal(ConvertHexToDecimal(Tweaks.BattleMapSize.Desert.Substring(Tweaks.BattleMapSize.DesertStartPos, 5)))
            End With
        Catch : panBattleMapSize.numDesert.Enabled = False
        End Try

        Try
            With panBattleMapSize
                .numSteppeForest.Value = Convert.ToDecimal(ConvertHexToDecimal(Tweaks.BattleMapSize.SteppeForest.Substring(Tweaks.BattleMapSize.SteppeForestStartPos, 5)))
            End With
        Catch : panBattleMapSize.numSteppeForest.Enabled = False
        End Try

        Try
            With panBattleMapSize
                .numPlainForest.Value = Convert.ToDecimal(ConvertHexToDecimal(Tweaks.BattleMapSize.PlainForest.Substring(Tweaks.BattleMapSize.PlainForestStartPos, 5)))
            End With
        Catch : panBattleMapSize.numPlainForest.Enabled = False
        End Try

        Try
            With panBattleMapSize
                .numSnowForest.Value = Convert.ToDecimal(ConvertHexToDecimal(Tweaks.BattleMapSize.SnowForest.Substring(Tweaks.BattleMapSize.SnowForestStartPos, 5)))
            End With
        Catch : panBattleMapSize.numSnowForest.Enabled = False
        End Try

        Try
            With panBattleMapSize
                .numDesertForest.Value = Convert.ToDecimal(ConvertHexToDecimal(Tweaks.BattleMapSize.DesertForest.Substring(Tweaks.BattleMapSize.DesertForestStartPos, 5)))
            End With
        Catch : panBattleMapSize.numDesertForest.Enabled = False
        End Try

        Try
            With panMerchants
                ' Each merchant category has Max, Min and Threshold values, with Max loaded first.
                ' Nothing here checks that Min is at most Max; each value is bound only by its own
                ' control's range.
                .numArmorMax.Value = Convert.ToDecimal(Tweaks.Merchants.ArmorMax)
            End With
        Catch : panMerchants.numArmorMax.Enabled = False
        End Try

        Try
            With panMerchants
                .numArmorMin.Value = Convert.ToDecimal(Tweaks.Merchants.ArmorMin)
            End With
        Catch : panMerchants.numArmorMin.Enabled = False
        End Try

        Try
            With panMerchants
                .numArmorThreshold.Value = Convert.ToDecimal(Tweaks.Merchants.ArmorThreshold)
            End With
        Catch : panMerchants.numArmorThreshold.Enabled = False
        End Try

        Try
            With panMerchants
                .numGoodsMax.Value = Convert.ToDecimal(Tweaks.Merchants.GoodsMax)
            End With
        Catch : panMerchants.numGoodsMax.Enabled = False
        End Try

        Try
            With panMerchants
                .numGoodsMin.Value = Convert.ToDecimal(Tweaks.Merchants.GoodsMin)
            End With
        Catch : panMerchants.numGoodsMin.Enabled = False
        End Try

        Try
            With panMerchants
                .numGoodsThreshold.Value = Convert.ToDecimal(Tweaks.Merchants.GoodsThreshold)
            End With
        Catch : panMerchants.numGoodsThreshold.Enabled = False
        End Try


        Try
            With panMerchants
                .numHorseMax.Value = Convert.ToDecimal(Tweaks.Merchants.HorseMax)
            End With
        Catch : panMerchants.numHorseMax.Enabled = False
        End Try

        Try
            With panMerchants
                .numHorseMin.Value = Convert.ToDecimal(Tweaks.Merchants.HorseMin)
            End With
        Catch : panMerchants.numHorseMin.Enabled = False
        End Try


        Try
            With panMerchants
                .numHorseThreshold.Value = Convert.ToDecimal(Tweaks.Merchants.HorseThreshold)
            End With
        Catch : panMerchants.numHorseThreshold.Enabled = False
        End Try

        Try
            With panMerchants
                .numWeaponsMax.Value = Convert.ToDecimal(Tweaks.Merchants.WeaponsMax)
            End With
        Catch : panMerchants.numWeaponsMax.Enabled = False
        End Try

        Try
            With panMerchants
                .numWeaponsMin.Value = Convert.ToDecimal(Tweaks.Merchants.WeaponsMin)
            End With
        Catch : panMerchants.numWeaponsMin.Enabled = False
        End Try

        Try
            With panMerchants
                .numWeaponsThreshold.Value = Convert.ToDecimal(Tweaks.Merchants.WeaponsThreshold)
            End With
        Catch : panMerchants.numWeaponsThreshold.Enabled = False
        End Try


        ' This test runs after the colour reads, so it decides whether the player kingdom labels
        ' are enabled whether or not their colour loaded. True enables the current box and both
        ' default boxes, and False disables all three.
        If okToChangePlayerKingdomColor = True Then
            With panFactionColors
                .lblCurrentColorPlayerKingdomBox.Enabled = True
                .lblDefaultColorPlayerKingdomBox.Enabled = True
                .lblDefaultColorPlayerKingdomBox2.Enabled = True
            End With
        Else
            With panFactionColors
                .lblCurrentColorPlayerKingdomBox.Enabled = False
                .lblDefaultColorPlayerKingdomBox.Enabled = False
                .lblDefaultColorPlayerKingdomBox2.Enabled = False
            End With
        End If

        Try
            ' The honour blocks assign directly, without a With. Each control still has its own
            ' Try and its own disable on failure.
            panHonorOther.numAbandonCauseOfPretender.Value = Convert.ToDecimal(Tweaks.HonorOther.AbandonCauseOfPretender)
        Catch
            panHonorOther.numAbandonCauseOfPretender.Enabled = False
        End Try

        Try
            panHonorOther.numAllowDefeatedLordFree.Value = Convert.ToDecimal(Tweaks.HonorOther.AllowDefeatedLordFree)
        Catch
            panHonorOther.numAllowDefeatedLordFree.Enabled = False
        End Try

        Try
            panHonorOther.numAllowPrisonerLordFree.Value = Convert.ToDecimal(Tweaks.HonorOther.AllowPrisonerLordFree)
        Catch
            panHonorOther.numAllowPrisonerLordFree.Enabled = False
        End Try

        Try
            panHonorOther.numAttackNoProvocation.Value = Convert.ToDecimal(Tweaks.HonorOther.AttackNoProvocation)
        Catch
            panHonorOther.numAttackNoProvocation.Enabled = False
        End Try

        Try
            panHonorOther.numBreakTruce.Value = Convert.ToDecimal(Tweaks.HonorOther.BreakTruce)
        Catch
            panHonorOther.numBreakTruce.Enabled = False
        End Try

        Try
            panHonorOther.numConfirmRansomDemand.Value = Convert.ToDecimal(Tweaks.HonorOther.ConfirmRansomDemand)
        Catch
            panHonorOther.numConfirmRansomDemand.Enabled = False
        End Try

        Try
            panHonorOther.numDeclareWar.Value = Convert.ToDecimal(Tweaks.HonorOther.DeclareWar)
        Catch
            panHonorOther.numDeclareWar.Enabled = False
        End Try
        Try
            panHonorOther.numIgnoreProvocation.Value = Convert.ToDecimal(Tweaks.HonorOther.IgnoreProvocation)
        Catch
            panHonorOther.numIgnoreProvocation.Enabled = False
        End Try

        Try
            panHonorOther.numMakePeace.Value = Convert.ToDecimal(Tweaks.HonorOther.MakePeace)
        Catch
            panHonorOther.numMakePeace.Enabled = False
        End Try

        Try
            panHonorOther.numRejectRansom.Value = Convert.ToDecimal(Tweaks.HonorOther.RejectRansom)
        Catch
            panHonorOther.numRejectRansom.Enabled = False
        End Try

        Try
            panHonorOther.numSelectNobleBackground.Value = Convert.ToDecimal(Tweaks.HonorOther.SelectNobleBackground)
        Catch
            panHonorOther.numSelectNobleBackground.Enabled = False
        End Try

        Try
            panHonorQuests.numCauseProvocation.Value = Convert.ToDecimal(Tweaks.HonorQuests.CauseProvocation)
        Catch
            panHonorQuests.numCauseProvocation.Enabled = False
        End Try

        Try
            ' DefeatBandits1 and DefeatBandits2 are separate stored values with separate controls,
            ' as are the two IncriminateRefuseSacrifice values further down.
            panHonorQuests.numDefeatBandits1.Value = Convert.ToDecimal(Tweaks.HonorQuests.DefeatBandits1)
        Catch
            panHonorQuests.numDefeatBandits1.Enabled = False
        End Try

        Try
            panHonorQuests.numDefeatBandits2.Value = Convert.ToDecimal(Tweaks.HonorQuests.DefeatBandits2)
        Catch
            panHonorQuests.numDefeatBandits2.Enabled = False
        End Try

        Try
            panHonorQuests.numDuelFailed.Value = Convert.ToDecimal(Tweaks.HonorQuests.DuelFailed)
        Catch
            panHonorQuests.numDuelFailed.Enabled = False
        End Try

        Try
            panHonorQuests.numDuelSuccessNoReward.Value = Convert.ToDecimal(Tweaks.HonorQuests.DuelSuccessNoReward)
        Catch
            panHonorQuests.numDuelSuccessNoReward.Enabled = False
        End Try

        Try
            panHonorQuests.numDuelSuccessReward.Value = Convert.ToDecimal(Tweaks.HonorQuests.DuelSuccessReward)
        Catch
            panHonorQuests.numDuelSuccessReward.Enabled = False
        End Try

        Try
            panHonorQuests.numHuntDownFugitive.Value = Convert.ToDecimal(Tweaks.HonorQuests.HuntDownFugitive)
        Catch
            panHonorQuests.numHuntDownFugitive.Enabled = False

        End Try
        Try
            panHonorQuests.numIncriminateRefuseSacrifice1.Value = Convert.ToDecimal(Tweaks.HonorQuests.IncriminateRefuseSacrifice1)
        Catch
            panHonorQuests.numIncriminateRefuseSacrifice1.Enabled = False
        End Try

        Try
            panHonorQuests.numIncriminateRefuseSacrifice2.Value = Convert.ToDecimal(Tweaks.HonorQuests.IncriminateRefuseSacrifice2)
        Catch
            panHonorQuests.numIncriminateRefuseSacrifice2.Enabled = False
        End Try

        Try
            panHonorQuests.numIncriminateReject.Value = Convert.ToDecimal(Tweaks.HonorQuests.IncriminateReject)
        Catch
            panHonorQuests.numIncriminateReject.Enabled = False
        End Try

        Try
            panHonorQuests.numIncriminateSuccess.Value = Convert.ToDecimal(Tweaks.HonorQuests.IncriminateSuccess)
        Catch
            panHonorQuests.numIncriminateSuccess.Enabled = False
        End Try

        Try
            panHonorQuests.numIntrigueAcceptBlame.Value = Convert.ToDecimal(Tweaks.HonorQuests.IntrigueAcceptBlame)
        Catch
            panHonorQuests.numIntrigueAcceptBlame.Enabled = False
        End Try

        Try
            panHonorQuests.numIntrigueDeflectBlame.Value = Convert.ToDecimal(Tweaks.HonorQuests.IntrigueDeflectBlame)
        Catch
            panHonorQuests.numIntrigueDeflectBlame.Enabled = False
        End Try

        Try
            panHonorQuests.numJoinFaction.Value = Convert.ToDecimal(Tweaks.HonorQuests.JoinFaction)
        Catch
            panHonorQuests.numJoinFaction.Enabled = False
        End Try

        Try
            panHonorQuests.numMakePeace.Value = Convert.ToDecimal(Tweaks.HonorQuests.MakePeace)
        Catch
            panHonorQuests.numMakePeace.Enabled = False
        End Try

        Try
            ' The initial and renewed mercenary contract lengths are shown as stored.
            panMisc.numMercenaryContractLengthInitial.Value = Convert.ToDecimal(Tweaks.Misc.MercenaryContractLengthInitial)
        Catch
            panMisc.numMercenaryContractLengthInitial.Enabled = False
        End Try

        Try
            panMisc.numMercenaryContractLengthRenew.Value = Convert.ToDecimal(Tweaks.Misc.MercenaryContractLengthRenew)
        Catch
            panMisc.numMercenaryContractLengthRenew.Enabled = False
        End Try

        Try
            ' Each skill has two controls: a numeric one filled here from the skill value, and a
            ' combo box filled further down from the matching BaseStat value. Every numeric skill
            ' read comes before the combo reads.
            panSkills.numAthletics.Value = Convert.ToDecimal(Tweaks.Skills.Athletics)
        Catch
            panSkills.numAthletics.Enabled = False
        End Try

        Try
            panSkills.numEngineer.Value = Convert.ToDecimal(Tweaks.Skills.Engineer)
        Catch
            panSkills.numEngineer.Enabled = False
        End Try

        Try
            panSkills.numFirstAid.Value = Convert.ToDecimal(Tweaks.Skills.FirstAid)
        Catch
            panSkills.numFirstAid.Enabled = False
        End Try


        Try
            panSkills.numHorseArchery.Value = Convert.ToDecimal(Tweaks.Skills.HorseArchery)
        Catch
            panSkills.numHorseArchery.Enabled = False
        End Try


        Try
            panSkills.numInventoryManagement.Value = Convert.ToDecimal(Tweaks.Skills.InventoryManagement)
        Catch
            panSkills.numInventoryManagement.Enabled = False
        End Try

        Try
            panSkills.numIronflesh.Value = Convert.ToDecimal(Tweaks.Skills.Ironflesh)
        Catch
            panSkills.numIronflesh.Enabled = False
        End Try

        Try
            panSkills.numLeadership.Value = Convert.ToDecimal(Tweaks.Skills.Leadership)
        Catch
            panSkills.numLeadership.Enabled = False
        End Try

        Try
            panSkills.numLooting.Value = Convert.ToDecimal(Tweaks.Skills.Looting)
        Catch
            panSkills.numLooting.Enabled = False
        End Try

        Try
            panSkills.numPathfinding.Value = Convert.ToDecimal(Tweaks.Skills.Pathfinding)
        Catch
            panSkills.numPathfinding.Enabled = False
        End Try


        Try
            panSkills.numPersuasion.Value = Convert.ToDecimal(Tweaks.Skills.Persuasion)
        Catch
            panSkills.numPersuasion.Enabled = False
        End Try

        Try
            panSkills.numPowerDraw.Value = Convert.ToDecimal(Tweaks.Skills.PowerDraw)
        Catch
            panSkills.numPowerDraw.Enabled = False
        End Try

        Try
            panSkills.numPowerStrike.Value = Convert.ToDecimal(Tweaks.Skills.PowerStrike)
        Catch
            panSkills.numPowerStrike.Enabled = False
        End Try

        Try
            panSkills.numPowerThrow.Value = Convert.ToDecimal(Tweaks.Skills.PowerThrow)
        Catch
            panSkills.numPowerThrow.Enabled = False
        End Try

        Try
            panSkills.numPrisonerManagement.Value = Convert.ToDecimal(Tweaks.Skills.PrisonerManagement)
        Catch
            panSkills.numPrisonerManagement.Enabled = False
        End Try

        Try
            panSkills.numRiding.Value = Convert.ToDecimal(Tweaks.Skills.Riding)
        Catch
            panSkills.numRiding.Enabled = False
        End Try

        Try
            panSkills.numShield.Value = Convert.ToDecimal(Tweaks.Skills.Shield)
        Catch
            panSkills.numShield.Enabled = False
        End Try

        Try
            panSkills.numSpotting.Value = Convert.ToDecimal(Tweaks.Skills.Spotting)
        Catch
            panSkills.numSpotting.Enabled = False
        End Try

        Try
            panSkills.numSurgery.Value = Convert.ToDecimal(Tweaks.Skills.Surgery)
        Catch
            panSkills.numSurgery.Enabled = False
        End Try

        Try
            panSkills.numTactics.Value = Convert.ToDecimal(Tweaks.Skills.Tactics)
        Catch
            panSkills.numTactics.Enabled = False
        End Try


        Try
            panSkills.numTracking.Value = Convert.ToDecimal(Tweaks.Skills.Tracking)
        Catch
            panSkills.numTracking.Enabled = False
        End Try

        Try
            panSkills.numTrade.Value = Convert.ToDecimal(Tweaks.Skills.Trade)
        Catch
            panSkills.numTrade.Enabled = False
        End Try

        Try
            panSkills.numTrainer.Value = Convert.ToDecimal(Tweaks.Skills.Trainer)
        Catch
            panSkills.numTrainer.Enabled = False
        End Try

        Try
            panSkills.numWeaponMaster.Value = Convert.ToDecimal(Tweaks.Skills.WeaponMaster)
        Catch
            panSkills.numWeaponMaster.Enabled = False
        End Try

        Try
            panSkills.numWoundTreatment.Value = Convert.ToDecimal(Tweaks.Skills.WoundTreatment)
        Catch
            panSkills.numWoundTreatment.Enabled = False
        End Try


        Try
            ' The combo box text comes from ConvertSkillNumToText applied to the stored base stat,
            ' and the result is written to Text rather than chosen by index. An exception from the
            ' helper or from setting Text greys out just that combo box.
            panSkills.cboAthletics.Text = ConvertSkillNumToText(Tweaks.Skills.AthleticsBaseStat)
        Catch
            panSkills.cboAthletics.Enabled = False
        End Try

        Try
            panSkills.cboEngineer.Text = ConvertSkillNumToText(Tweaks.Skills.EngineerBaseStat)
        Catch
            panSkills.cboEngineer.Enabled = False
        End Try

        Try
            panSkills.cboFirstAid.Text = ConvertSkillNumToText(Tweaks.Skills.FirstAidBaseStat)
        Catch
            panSkills.cboFirstAid.Enabled = False
        End Try


        Try
            panSkills.cboHorseArchery.Text = ConvertSkillNumToText(Tweaks.Skills.HorseArcheryBaseStat)
        Catch
            panSkills.cboHorseArchery.Enabled = False
        End Try


        Try
            panSkills.cboInventoryManagement.Text = ConvertSkillNumToText(Tweaks.Skills.InventoryManagementBaseStat)
        Catch
            panSkills.cboInventoryManagement.Enabled = False
        End Try

        Try
            panSkills.cboIronflesh.Text = ConvertSkillNumToText(Tweaks.Skills.IronfleshBaseStat)
        Catch
            panSkills.cboIronflesh.Enabled = False
        End Try

        Try
            panSkills.cboLeadership.Text = ConvertSkillNumToText(Tweaks.Skills.LeadershipBaseStat)
        Catch
            panSkills.cboLeadership.Enabled = False
        End Try

        Try
            panSkills.cboLooting.Text = ConvertSkillNumToText(Tweaks.Skills.LootingBaseStat)
        Catch
            panSkills.cboLooting.Enabled = False
        End Try

        Try
            panSkills.cboPathfinding.Text = ConvertSkillNumToText(Tweaks.Skills.PathfindingBaseStat)
        Catch
            panSkills.cboPathfinding.Enabled = False
        End Try


        Try
            panSkills.cboPersuasion.Text = ConvertSkillNumToText(Tweaks.Skills.PersuasionBaseStat)
        Catch
            panSkills.cboPersuasion.Enabled = False
        End Try

        Try
            panSkills.cboPowerDraw.Text = ConvertSkillNumToText(Tweaks.Skills.PowerDrawBaseStat)
        Catch
            panSkills.cboPowerDraw.Enabled = False
        End Try

        Try
            panSkills.cboPowerStrike.Text = ConvertSkillNumToText(Tweaks.Skills.PowerStrikeBaseStat)
        Catch
            panSkills.cboPowerStrike.Enabled = False
        End Try

        Try
            panSkills.cboPowerThrow.Text = ConvertSkillNumToText(Tweaks.Skills.PowerThrowBaseStat)
        Catch
            panSkills.cboPowerThrow.Enabled = False
        End Try

        Try
            panSkills.cboPrisonerManagement.Text = ConvertSkillNumToText(Tweaks.Skills.PrisonerManagementBaseStat)
        Catch
            panSkills.cboPrisonerManagement.Enabled = False
        End Try

        Try
            panSkills.cboRiding.Text = ConvertSkillNumToText(Tweaks.Skills.RidingBaseStat)
        Catch
            panSkills.cboRiding.Enabled = False
        End Try

        Try
            panSkills.cboShield.Text = ConvertSkillNumToText(Tweaks.Skills.ShieldBaseStat)
        Catch
            panSkills.cboShield.Enabled = False
        End Try

        Try
            panSkills.cboSpotting.Text = ConvertSkillNumToText(Tweaks.Skills.SpottingBaseStat)
        Catch
            panSkills.cboSpotting.Enabled = False
        End Try

        Try
            panSkills.cboSurgery.Text = ConvertSkillNumToText(Tweaks.Skills.SurgeryBaseStat)
        Catch
            panSkills.cboSurgery.Enabled = False
        End Try

        Try
            panSkills.cboTactics.Text = ConvertSkillNumToText(Tweaks.Skills.TacticsBaseStat)
        Catch
            panSkills.cboTactics.Enabled = False
        End Try


        Try
            panSkills.cboTracking.Text = ConvertSkillNumToText(Tweaks.Skills.TrackingBaseStat)
        Catch
            panSkills.cboTracking.Enabled = False
        End Try

        Try
            panSkills.cboTrade.Text = ConvertSkillNumToText(Tweaks.Skills.TradeBaseStat)
        Catch
            panSkills.cboTrade.Enabled = False
        End Try

        Try
            panSkills.cboTrainer.Text = ConvertSkillNumToText(Tweaks.Skills.TrainerBaseStat)
        Catch
            panSkills.cboTrainer.Enabled = False
        End Try


        Try
            panSkills.cboWeaponMaster.Text = ConvertSkillNumToText(Tweaks.Skills.WeaponMasterBaseStat)
        Catch
            panSkills.cboWeaponMaster.Enabled = False
        End Try

        Try
            panSkills.cboWoundTreatment.Text = ConvertSkillNumToText(Tweaks.Skills.WoundTreatmentBaseStat)
        Catch
            panSkills.cboWoundTreatment.Enabled = False
        End Try


        Try
            ' The multiplier control shows the ratio of two stored values. Worked case:
            ' BanditsMultiplier 3 and BanditsDivider 2 give 1.5. A zero divider ends in an
            ' exception, either from the division or from converting a non-finite result, and the
            ' control is greyed out.
            panBanditInfestations.numBanditsMultiplier.Value = Convert.ToDecimal(Tweaks.BanditInfestations.BanditsMultiplier / Tweaks.BanditInfestations.BanditsDivider)
        Catch
            panBanditInfestations.numBanditsMultiplier.Enabled = False
        End Try

        Try
            panBanditInfestations.numChanceForInfestation.Value = Convert.ToDecimal(Tweaks.BanditInfestations.ChanceForInfestation)
        Catch
            panBanditInfestations.numChanceForInfestation.Enabled = False
        End Try

        Try
            ' The farmers minimum is shown as stored, while the maximum below is shown one lower.
            panBanditInfestations.numFarmersMin.Value = Convert.ToDecimal(Tweaks.BanditInfestations.FarmersMin)
        Catch
            panBanditInfestations.numFarmersMin.Enabled = False
        End Try

        Try
            ' The one is subtracted before conversion, so a stored FarmersMax of 8 appears as 7.
            panBanditInfestations.numFarmersMax.Value = Convert.ToDecimal(Tweaks.BanditInfestations.FarmersMax - 1)
        Catch
            panBanditInfestations.numFarmersMax.Enabled = False
        End Try

        Try
            panImprovementEffects.numMillInitialProsperityIncrease.Value = Convert.ToDecimal(Tweaks.ImprovementEffects.MillInitialProsperityIncrease)
        Catch
            panImprovementEffects.numMillInitialProsperityIncrease.Enabled = False
        End Try

        Try
            panImprovementEffects.numMillPermanentProsperityIncrease.Value = Convert.ToDecimal(Tweaks.ImprovementEffects.MillPermanentProsperityIncrease)
        Catch
            panImprovementEffects.numMillPermanentProsperityIncrease.Enabled = False
        End Try

        Try
            panImprovementEffects.numSchoolRelationGained.Value = Convert.ToDecimal(Tweaks.ImprovementEffects.SchoolRelationGained)
        Catch
            panImprovementEffects.numSchoolRelationGained.Enabled = False
        End Try

        Try
            ' The school relation interval goes through RemoveDecimals before conversion, like the
            ' other timers in the method.
            panImprovementEffects.numSchoolRelationGainInterval.Value = Convert.ToDecimal(RemoveDecimals(Tweaks.ImprovementEffects.SchoolRelationGainInterval))
        Catch
            panImprovementEffects.numSchoolRelationGainInterval.Enabled = False
        End Try

        Try
            panImprovementEffects.numWatchTowerSpottingDistance.Value = Convert.ToDecimal(Tweaks.ImprovementEffects.WatchTowerSpottingDistance)
        Catch
            panImprovementEffects.numWatchTowerSpottingDistance.Enabled = False
        End Try

        Try
            Dim addedLootingTime As Double
            ' The added looting time is a percentage of divider over looting time, held in a
            ' Double first. Worked case: divider 1 and looting time 4 give 25. A zero looting time
            ' ends in an exception, either from the division or from Convert.ToDecimal on a
            ' non-finite Double, and the control is greyed out.
            addedLootingTime = (Tweaks.ImprovementEffects.WatchTowerAdditionalLootingTimeDivider / Tweaks.ImprovementEffects.WatchTowerAdditionalLootingTime) * 100
            panImprovementEffects.numWatchTowerAdditionalLootingTime.Value = Convert.ToDecimal(addedLootingTime)
        Catch
            panImprovementEffects.numWatchTowerAdditionalLootingTime.Enabled = False
        End Try


        Try
            ' The recruit prisoner modifier, morale lost and interval are shown as stored.
            panRecruitPrisoners.numModifier.Value = Convert.ToDecimal(Tweaks.RecruitPrisoners.Modifier)
        Catch
            panRecruitPrisoners.numModifier.Enabled = False
        End Try

        Try
            panRecruitPrisoners.numMoraleLost.Value = Convert.ToDecimal(Tweaks.RecruitPrisoners.MoraleLost)
        Catch
            panRecruitPrisoners.numMoraleLost.Enabled = False
        End Try

        Try
            panRecruitPrisoners.numRecruitInterval.Value = Convert.ToDecimal(Tweaks.RecruitPrisoners.RecruitInterval)
        Catch
            panRecruitPrisoners.numRecruitInterval.Enabled = False
        End Try

        ' UpdateLabel runs after all three recruit prisoner controls have been tried, so it sees
        ' the values just loaded. It is not inside a Try.
        panRecruitPrisoners.UpdateLabel()

        Try
            ' RunAwayTimer goes to panMisc here, separate from the misc values read earlier.
            panMisc.numRunAwayTime.Value = Convert.ToDecimal(Tweaks.Misc.RunAwayTimer)
        Catch
            panMisc.numRunAwayTime.Enabled = False
        End Try


        Try
            ' The AI lord party values are shown as stored, apart from the level modifier below.
            panAILords.numBasePartySize.Value = Convert.ToDecimal(Tweaks.AILords.BasePartySize)
        Catch
            panAILords.numBasePartySize.Enabled = False
        End Try

        Try
            panAILords.numBonusSizeForLeader.Value = Convert.ToDecimal(Tweaks.AILords.BonusSizeForLeader)
        Catch
            panAILords.numBonusSizeForLeader.Enabled = False
        End Try


        Try
            panAILords.numBonusSizeForMarshall.Value = Convert.ToDecimal(Tweaks.AILords.BonusSizeForMarshall)
        Catch
            panAILords.numBonusSizeForMarshall.Enabled = False
        End Try


        Try
            panAILords.numBonusSizeForEachCastle.Value = Convert.ToDecimal(Tweaks.AILords.BonusSizeForEachCastle)
        Catch
            panAILords.numBonusSizeForEachCastle.Enabled = False
        End Try

        Try
            panAILords.numDivider.Value = Convert.ToDecimal(Tweaks.AILords.Divider)
        Catch
            panAILords.numDivider.Enabled = False
        End Try


        Try
            ' The level modifier is shown as the stored value minus 80, so a stored 100 appears as
            ' 20 and a stored 80 as 0. A stored value below 80 gives a negative number, which
            ' loads only if the control's Minimum allows it.
            panAILords.numLevelModifier.Value = Convert.ToDecimal(Tweaks.AILords.LevelModifier - 80)
        Catch
            panAILords.numLevelModifier.Enabled = False
        End Try


        Try
            panAILords.numRenownPerTroop.Value = Convert.ToDecimal(Tweaks.AILords.RenownPerTroop)
        Catch
            panAILords.numRenownPerTroop.Enabled = False
        End Try


        Try
            panAILords.numSizePerLeadership.Value = Convert.ToDecimal(Tweaks.AILords.SizePerLeadership)
        Catch
            panAILords.numSizePerLeadership.Enabled = False
        End Try


        Try
            ' The reinforcement values come in four groups: siege with belfry, siege, standard
            ' battle and village raid. Each group has threshold and wave counts for attackers and
            ' defenders, and every value is converted and assigned on its own.
            panReinforcements.numSiegeBelfryThresholdAttackers.Value = Convert.ToDecimal(Tweaks.Reinforcements.SiegeBelfryThresholdAttackers)
        Catch
            panReinforcements.numSiegeBelfryThresholdAttackers.Enabled = False
        End Try


        Try
            panReinforcements.numSiegeBelfryThresholdDefenders.Value = Convert.ToDecimal(Tweaks.Reinforcements.SiegeBelfryThresholdDefenders)
        Catch
            panReinforcements.numSiegeBelfryThresholdDefenders.Enabled = False
        End Try


        Try
            panReinforcements.numSiegeBelfryWavesAttackers.Value = Convert.ToDecimal(Tweaks.Reinforcements.SiegeBelfryWavesAttackers)
        Catch
            panReinforcements.numSiegeBelfryWavesAttackers.Enabled = False
        End Try


        Try
            panReinforcements.numSiegeBelfryWavesDefenders.Value = Convert.ToDecimal(Tweaks.Reinforcements.SiegeBelfryWavesDefenders)
        Catch
            panReinforcements.numSiegeBelfryWavesDefenders.Enabled = False
        End Try


        Try
            panReinforcements.numSiegeThresholdAttackers.Value = Convert.ToDecimal(Tweaks.Reinforcements.SiegeThresholdAttackers)
        Catch
            panReinforcements.numSiegeThresholdAttackers.Enabled = False
        End Try


        Try
            panReinforcements.numSiegeThresholdDefenders.Value = Convert.ToDecimal(Tweaks.Reinforcements.SiegeThresholdDefenders)
        Catch
            panReinforcements.numSiegeThresholdDefenders.Enabled = False
        End Try


        Try
            panReinforcements.numSiegeWavesAttackers.Value = Convert.ToDecimal(Tweaks.Reinforcements.SiegeWavesAttackers)
        Catch
            panReinforcements.numSiegeWavesAttackers.Enabled = False
        End Try


        Try
            panReinforcements.numSiegeWavesDefenders.Value = Convert.ToDecimal(Tweaks.Reinforcements.SiegeWavesDefenders)
        Catch
            panReinforcements.numSiegeWavesDefenders.Enabled = False
        End Try

        Try
            panReinforcements.numStandardBattleThresholdAttackers.Value = Convert.ToDecimal(Tweaks.Reinforcements.StandardBattleThresholdAttackers)
        Catch
            panReinforcements.numStandardBattleThresholdAttackers.Enabled = False
        End Try


        Try
            panReinforcements.numStandardBattleThresholdDefenders.Value = Convert.ToDecimal(Tweaks.Reinforcements.StandardBattleThresholdDefenders)
        Catch
            panReinforcements.numStandardBattleThresholdDefenders.Enabled = False
        End Try


        Try
            panReinforcements.numStandardBattleWavesAttackers.Value = Convert.ToDecimal(Tweaks.Reinforcements.StandardBattleWavesAttackers)
        Catch
            panReinforcements.numStandardBattleWavesAttackers.Enabled = False
        End Try


        Try
            panReinforcements.numStandardBattleWavesDefenders.Value = Convert.ToDecimal(Tweaks.Reinforcements.StandardBattleWavesDefenders)
        Catch
            panReinforcements.numStandardBattleWavesDefenders.Enabled = False
        End Try


        Try
            panReinforcements.numVillageRaidThresholdAttackers.Value = Convert.ToDecimal(Tweaks.Reinforcements.VillageRaidThresholdAttackers)
        Catch
            panReinforcements.numVillageRaidThresholdAttackers.Enabled = False
        End Try


        Try
            panReinforcements.numVillageRaidThresholdDefenders.Value = Convert.ToDecimal(Tweaks.Reinforcements.VillageRaidThresholdDefenders)
        Catch
            panReinforcements.numVillageRaidThresholdDefenders.Enabled = False
        End Try


        Try
            panReinforcements.numVillageRaidWavesAttackers.Value = Convert.ToDecimal(Tweaks.Reinforcements.VillageRaidWavesAttackers)
        Catch
            panReinforcements.numVillageRaidWavesAttackers.Enabled = False
        End Try


        Try
            panReinforcements.numVillageRaidWavesDefenders.Value = Convert.ToDecimal(Tweaks.Reinforcements.VillageRaidWavesDefenders)
        Catch
            panReinforcements.numVillageRaidWavesDefenders.Enabled = False
        End Try


        Try
            ' The village prosperity changes from quests, looting and infestation, and the farmer
            ' and gold figures, are shown as stored.
            panProsperityVillage.numCompleteDeliverCattle.Value = Convert.ToDecimal(Tweaks.ProsperityVillage.CompleteDeliverCattle)
        Catch
            panProsperityVillage.numCompleteDeliverCattle.Enabled = False
        End Try


        Try
            panProsperityVillage.numCompleteDeliverGrain.Value = Convert.ToDecimal(Tweaks.ProsperityVillage.CompleteDeliverGrain)
        Catch
            panProsperityVillage.numCompleteDeliverGrain.Enabled = False
        End Try


        Try
            panProsperityVillage.numLooted.Value = Convert.ToDecimal(Tweaks.ProsperityVillage.Looted)
        Catch
            panProsperityVillage.numLooted.Enabled = False
        End Try


        Try
            panProsperityVillage.numInfestedWithBandits.Value = Convert.ToDecimal(Tweaks.ProsperityVillage.InfestedWithBandits)
        Catch
            panProsperityVillage.numInfestedWithBandits.Enabled = False
        End Try

        Try
            panProsperityVillage.numFarmerGainChance.Value = Convert.ToDecimal(Tweaks.ProsperityVillage.FarmerGainChance)
        Catch
            panProsperityVillage.numFarmerGainChance.Enabled = False
        End Try

        Try
            panProsperityVillage.numFarmerGain.Value = Convert.ToDecimal(Tweaks.ProsperityVillage.FarmerGain)
        Catch
            panProsperityVillage.numFarmerGain.Enabled = False
        End Try


        Try
            panProsperityVillage.numMinimumGold.Value = Convert.ToDecimal(Tweaks.ProsperityVillage.MinimumGold)
        Catch
            panProsperityVillage.numMinimumGold.Enabled = False
        End Try


        Try
            panProsperityVillage.numGoldPerIncrease.Value = Convert.ToDecimal(Tweaks.ProsperityVillage.GoldPerIncrease)
        Catch
            panProsperityVillage.numGoldPerIncrease.Enabled = False
        End Try


        Try
            ' The siege loss chance is shown as 100 divided by the stored value, truncated by Fix.
            ' Worked case: a stored 3 gives 33.33, shown as 33, and a stored 4 gives 25. A stored
            ' 0 ends in an exception and greys out the control.
            panProsperityGeneral.numLossUnderSiegeChance.Value = Convert.ToDecimal(Fix(100 / Tweaks.ProsperityGeneral.LossUnderSiegeChance))
        Catch
            panProsperityGeneral.numLossUnderSiegeChance.Enabled = False
        End Try


        Try
            panProsperityGeneral.numLossUnderSiege.Value = Convert.ToDecimal(Tweaks.ProsperityGeneral.LossUnderSiege)
        Catch
            panProsperityGeneral.numLossUnderSiege.Enabled = False
        End Try


        Try
            panProsperityGeneral.numConqueredPlayerInvolved.Value = Convert.ToDecimal(Tweaks.ProsperityGeneral.ConqueredPlayerInvolved)
        Catch
            panProsperityGeneral.numConqueredPlayerInvolved.Enabled = False
        End Try


        Try
            panProsperityGeneral.numConqueredPlayerNotInvolved.Value = Convert.ToDecimal(Tweaks.ProsperityGeneral.ConqueredPlayerNotInvolved)
        Catch
            panProsperityGeneral.numConqueredPlayerNotInvolved.Enabled = False
        End Try


        Try
            ' CaravanCheck1 and CaravanCheck2 are separate stored values loaded into separate
            ' controls.
            panProsperityGeneral.numCaravanCheck1.Value = Convert.ToDecimal(Tweaks.ProsperityGeneral.CaravanCheck1)
        Catch
            panProsperityGeneral.numCaravanCheck1.Enabled = False
        End Try


        Try
            panProsperityGeneral.numCaravanCheck2.Value = Convert.ToDecimal(Tweaks.ProsperityGeneral.CaravanCheck2)
        Catch
            panProsperityGeneral.numCaravanCheck2.Enabled = False
        End Try


        Try
            ' The fief award steps are read in step order, and each step's controversy and
            ' relationship values are shown as stored.
            panHowFiefsAreAwarded.num1Controversy.Value = Convert.ToDecimal(Tweaks.HowFiefsAreAwarded.Step1Controversy)
        Catch
            panHowFiefsAreAwarded.num1Controversy.Enabled = False
        End Try

        Try
            panHowFiefsAreAwarded.num1RelationAssignedToSelf.Value = Convert.ToDecimal(Tweaks.HowFiefsAreAwarded.Step1RelationAssignedToSelf)
        Catch
            panHowFiefsAreAwarded.num1RelationAssignedToSelf.Enabled = False
        End Try

        Try
            panHowFiefsAreAwarded.num2Controversy.Value = Convert.ToDecimal(Tweaks.HowFiefsAreAwarded.Step2Controversy)
        Catch
            panHowFiefsAreAwarded.num2Controversy.Enabled = False
        End Try

        Try
            ' The step 2 renown per centre point is a percentage with the divider as numerator.
            ' Divider 1 and multiplier 4 give 25. Fix truncates toward zero, so divider 1 and
            ' multiplier 3 give 33.
            panHowFiefsAreAwarded.num2RenownPerCenterPoint.Value = Convert.ToDecimal(Fix(Tweaks.HowFiefsAreAwarded.Step2RenownPerCenterPointDivider / Tweaks.HowFiefsAreAwarded.Step2RenownPerCenterPointMultiplier * 100))
        Catch
            panHowFiefsAreAwarded.num2RenownPerCenterPoint.Enabled = False
        End Try

        Try
            panHowFiefsAreAwarded.num3Controversy.Value = Convert.ToDecimal(Tweaks.HowFiefsAreAwarded.Step3Controversy)
        Catch
            panHowFiefsAreAwarded.num3Controversy.Enabled = False
        End Try

        Try
            panHowFiefsAreAwarded.num3MinimumRelationship.Value = Convert.ToDecimal(Tweaks.HowFiefsAreAwarded.Step3MinimumRelationship)
        Catch
            panHowFiefsAreAwarded.num3MinimumRelationship.Enabled = False
        End Try

        Try
            ' Step 3 divides the multiplier by the divider instead. Multiplier 1 and divider 4
            ' give 25, and multiplier 2 and divider 3 give 66.67, truncated to 66.
            panHowFiefsAreAwarded.num3RenownPerCenterPoint.Value = Convert.ToDecimal(Fix(Tweaks.HowFiefsAreAwarded.Step3RenownPerCenterPointMultiplier / Tweaks.HowFiefsAreAwarded.Step3RenownPerCenterPointDivider * 100))
        Catch
            panHowFiefsAreAwarded.num3RenownPerCenterPoint.Enabled = False
        End Try


        Try
            panHowFiefsAreAwarded.num4Controversy.Value = Convert.ToDecimal(Tweaks.HowFiefsAreAwarded.Step4Controversy)
        Catch
            panHowFiefsAreAwarded.num4Controversy.Enabled = False
        End Try

        Try
            panHowFiefsAreAwarded.num4MinimumRelationship.Value = Convert.ToDecimal(Tweaks.HowFiefsAreAwarded.Step4MinimumRelationship)
        Catch
            panHowFiefsAreAwarded.num4MinimumRelationship.Enabled = False
        End Try


        Try
            ' The compensation and the town and village or castle scores are shown as stored.
            panHowFiefsAreAwarded.numNotAwardedCompensation.Value = Convert.ToDecimal(Tweaks.HowFiefsAreAwarded.NotAwardedCompensation)
        Catch
            panHowFiefsAreAwarded.numNotAwardedCompensation.Enabled = False
        End Try

        Try
            panHowFiefsAreAwarded.numScoreTown.Value = Convert.ToDecimal(Tweaks.HowFiefsAreAwarded.ScoreTown)
        Catch
            panHowFiefsAreAwarded.numScoreTown.Enabled = False
        End Try


        Try
            panHowFiefsAreAwarded.numScoreVillageCastle.Value = Convert.ToDecimal(Tweaks.HowFiefsAreAwarded.ScoreVillageCastle)
        Catch
            panHowFiefsAreAwarded.numScoreVillageCastle.Enabled = False
        End Try


        Try
            panTournamentFrequency.numChanceOfGettingTournament.Value = Convert.ToDecimal(Tweaks.TournamentFrequency.ChanceOfGettingTournament)
        Catch
            panTournamentFrequency.numChanceOfGettingTournament.Enabled = False
        End Try


        Try
            ' The maximum day count is shown one below the stored value, so a stored 30 appears as
            ' 29. The minimum below is shown as stored.
            panTournamentFrequency.numMaxDays.Value = Convert.ToDecimal(Tweaks.TournamentFrequency.MaxDays - 1)
        Catch
            panTournamentFrequency.numMaxDays.Enabled = False
        End Try


        Try
            panTournamentFrequency.numMinDays.Value = Convert.ToDecimal(Tweaks.TournamentFrequency.MinDays)
        Catch
            panTournamentFrequency.numMinDays.Enabled = False
        End Try


        Try
            panTournamentFrequency.numThresholdForAddingTournament.Value = Convert.ToDecimal(Tweaks.TournamentFrequency.ThresholdForAddingTournament)
        Catch
            panTournamentFrequency.numThresholdForAddingTournament.Enabled = False
        End Try


        Try
            ' The enterprise details come in four passes over the same nine enterprises: initial
            ' cost, overhead, input and output. Each value has its own Try.
            panEnterpriseDetail.numBakeryInitialCost.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.BakeryInitialCost)
        Catch
            panEnterpriseDetail.numBakeryInitialCost.Enabled = False
        End Try


        Try
            panEnterpriseDetail.numBreweryInitialCost.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.BreweryInitialCost)
        Catch
            panEnterpriseDetail.numBreweryInitialCost.Enabled = False
        End Try


        Try
            panEnterpriseDetail.numTanneryInitialCost.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.TanneryInitialCost)
        Catch
            panEnterpriseDetail.numTanneryInitialCost.Enabled = False
        End Try


        Try
            panEnterpriseDetail.numWinePressInitialCost.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.WinePressInitialCost)
        Catch
            panEnterpriseDetail.numWinePressInitialCost.Enabled = False
        End Try


        Try
            panEnterpriseDetail.numOilPressInitialCost.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.OilPressInitialCost)
        Catch
            panEnterpriseDetail.numOilPressInitialCost.Enabled = False
        End Try


        Try
            panEnterpriseDetail.numIronworksInitialCost.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.IronworksInitialCost)
        Catch
            panEnterpriseDetail.numIronworksInitialCost.Enabled = False
        End Try


        Try
            panEnterpriseDetail.numWeaveryVelvetInitialCost.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.WeaveryVelvetInitialCost)
        Catch
            panEnterpriseDetail.numWeaveryVelvetInitialCost.Enabled = False
        End Try


        Try
            panEnterpriseDetail.numWeaveryWoolInitialCost.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.WeaveryWoolInitialCost)
        Catch
            panEnterpriseDetail.numWeaveryWoolInitialCost.Enabled = False
        End Try


        Try
            panEnterpriseDetail.numWeaveryLinenInitialCost.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.WeaveryLinenInitialCost)
        Catch
            panEnterpriseDetail.numWeaveryLinenInitialCost.Enabled = False
        End Try


        Try
            ' The overheads follow the same enterprise order as the initial costs.
            panEnterpriseDetail.numBakeryOverhead.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.BakeryOverhead)
        Catch
            panEnterpriseDetail.numBakeryOverhead.Enabled = False
        End Try

        Try
            panEnterpriseDetail.numBreweryOverhead.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.BreweryOverhead)
        Catch
            panEnterpriseDetail.numBreweryOverhead.Enabled = False
        End Try

        Try
            panEnterpriseDetail.numTanneryOverhead.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.TanneryOverhead)
        Catch
            panEnterpriseDetail.numTanneryOverhead.Enabled = False
        End Try

        Try
            panEnterpriseDetail.numWinePressOverhead.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.WinePressOverhead)
        Catch
            panEnterpriseDetail.numWinePressOverhead.Enabled = False
        End Try

        Try
            panEnterpriseDetail.numOilPressOverhead.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.OilPressOverhead)
        Catch
            panEnterpriseDetail.numOilPressOverhead.Enabled = False
        End Try

        Try
            panEnterpriseDetail.numIronworksOverhead.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.IronworksOverhead)
        Catch
            panEnterpriseDetail.numIronworksOverhead.Enabled = False
        End Try

        Try
            panEnterpriseDetail.numWeaveryVelvetOverhead.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.WeaveryVelvetOverhead)
        Catch
            panEnterpriseDetail.numWeaveryVelvetOverhead.Enabled = False
        End Try

        Try
            panEnterpriseDetail.numWeaveryWoolOverhead.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.WeaveryWoolOverhead)
        Catch
            panEnterpriseDetail.numWeaveryWoolOverhead.Enabled = False
        End Try

        Try
            panEnterpriseDetail.numWeaveryLinenOverhead.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.WeaveryLinenOverhead)
        Catch
            panEnterpriseDetail.numWeaveryLinenOverhead.Enabled = False
        End Try


        Try
            ' The inputs follow the same enterprise order, one Try each.
            panEnterpriseDetail.numBakeryInput.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.BakeryInput)
        Catch
            panEnterpriseDetail.numBakeryInput.Enabled = False
        End Try

        Try
            panEnterpriseDetail.numBreweryInput.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.BreweryInput)
        Catch
            panEnterpriseDetail.numBreweryInput.Enabled = False
        End Try

        Try
            panEnterpriseDetail.numTanneryInput.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.TanneryInput)
        Catch
            panEnterpriseDetail.numTanneryInput.Enabled = False
        End Try

        Try
            panEnterpriseDetail.numWinePressInput.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.WinePressInput)
        Catch
            panEnterpriseDetail.numWinePressInput.Enabled = False
        End Try

        Try
            panEnterpriseDetail.numOilPressInput.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.OilPressInput)
        Catch
            panEnterpriseDetail.numOilPressInput.Enabled = False
        End Try

        Try
            panEnterpriseDetail.numIronworksInput.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.IronworksInput)
        Catch
            panEnterpriseDetail.numIronworksInput.Enabled = False
        End Try

        Try
            panEnterpriseDetail.numWeaveryVelvetInput.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.WeaveryVelvetInput)
        Catch
            panEnterpriseDetail.numWeaveryVelvetInput.Enabled = False
        End Try

        Try
            panEnterpriseDetail.numWeaveryWoolInput.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.WeaveryWoolInput)
        Catch
            panEnterpriseDetail.numWeaveryWoolInput.Enabled = False
        End Try

        Try
            panEnterpriseDetail.numWeaveryLinenInput.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.WeaveryLinenInput)
        Catch
            panEnterpriseDetail.numWeaveryLinenInput.Enabled = False
        End Try


        Try
            ' The outputs follow the same enterprise order, one Try each.
            panEnterpriseDetail.numBakeryOutput.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.BakeryOutput)
        Catch
            panEnterpriseDetail.numBakeryOutput.Enabled = False
        End Try

        Try
            panEnterpriseDetail.numBreweryOutput.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.BreweryOutput)
        Catch
            panEnterpriseDetail.numBreweryOutput.Enabled = False
        End Try

        Try
            panEnterpriseDetail.numTanneryOutput.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.TanneryOutput)
        Catch
            panEnterpriseDetail.numTanneryOutput.Enabled = False
        End Try

        Try
            panEnterpriseDetail.numWinePressOutput.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.WinePressOutput)
        Catch
            panEnterpriseDetail.numWinePressOutput.Enabled = False
        End Try

        Try
            panEnterpriseDetail.numOilPressOutput.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.OilPressOutput)
        Catch
            panEnterpriseDetail.numOilPressOutput.Enabled = False
        End Try

        Try
            panEnterpriseDetail.numIronworksOutput.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.IronworksOutput)
        Catch
            panEnterpriseDetail.numIronworksOutput.Enabled = False
        End Try

        Try
            panEnterpriseDetail.numWeaveryVelvetOutput.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.WeaveryVelvetOutput)
        Catch
            panEnterpriseDetail.numWeaveryVelvetOutput.Enabled = False
        End Try

        Try
            panEnterpriseDetail.numWeaveryWoolOutput.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.WeaveryWoolOutput)
        Catch
            panEnterpriseDetail.numWeaveryWoolOutput.Enabled = False
        End Try

        Try
            panEnterpriseDetail.numWeaveryLinenOutput.Value = Convert.ToDecimal(Tweaks.EnterpriseDetails.WeaveryLinenOutput)
        Catch
            panEnterpriseDetail.numWeaveryLinenOutput.Enabled = False
        End Try


        ' The savegame compatibility box is ticked only when SaveCompatAdded is True and cleared
        ' otherwise. It is never disabled.
        If Tweaks.EnterpriseDetails.SaveCompatAdded = True Then
            With panEnterpriseDetail
                .chkSavegameCompat.Checked = True
            End With
        Else : panEnterpriseDetail.chkSavegameCompat.Checked = False
        End If


        Try
            ' The enterprise start relationships and the start time are shown as stored.
            panEnterpriseStart.numRelationshipFaction.Value = Convert.ToDecimal(Tweaks.EnterpriseStart.RelationshipFaction)
        Catch
            panEnterpriseStart.numRelationshipFaction.Enabled = False
        End Try

        Try
            panEnterpriseStart.numRelationshipLord.Value = Convert.ToDecimal(Tweaks.EnterpriseStart.RelationshipLord)
        Catch
            panEnterpriseStart.numRelationshipLord.Enabled = False
        End Try

        Try
            panEnterpriseStart.numRelationshipTown.Value = Convert.ToDecimal(Tweaks.EnterpriseStart.RelationshipTown)
        Catch
            panEnterpriseStart.numRelationshipTown.Enabled = False
        End Try

        Try
            panEnterpriseStart.numTimeToStart.Value = Convert.ToDecimal(Tweaks.EnterpriseStart.TimeToStart)
        Catch
            panEnterpriseStart.numTimeToStart.Enabled = False
        End Try


        Try
            ' The enterprise prices are shown as 1000 divided by the stored value, as a
            ' percentage. Worked case: OutputX 1000 gives 100 and OutputX 500 gives 200. A zero
            ' stored value ends in an exception and greys out the control.
            panEnterprisePrices.numOutputX.Value = Convert.ToDecimal((1000 / Tweaks.EnterprisePrices.OutputX) * 100)
        Catch
            panEnterprisePrices.numOutputX.Enabled = False
        End Try

        Try
            panEnterprisePrices.numInputX.Value = Convert.ToDecimal((1000 / Tweaks.EnterprisePrices.InputX) * 100)
        Catch
            panEnterprisePrices.numInputX.Enabled = False
        End Try

        Try
            panEnterprisePrices.numInput2X.Value = Convert.ToDecimal((1000 / Tweaks.EnterprisePrices.Input2X) * 100)
        Catch
            panEnterprisePrices.numInput2X.Enabled = False
        End Try

        ' The last four companion flags use a two-way test. Exactly "0" clears the box, and any
        ' other text, including "1", "2" or an empty string, ticks it. None of these check boxes
        ' is disabled here.
        If Tweaks.CompanionManagement.DisableMoralityComplaints = "0" Then
            With panCompanionManagement
                .chkDisableMoralityComplaints.Checked = False
            End With
        Else
            With panCompanionManagement
                .chkDisableMoralityComplaints.Checked = True
            End With
        End If


        If Tweaks.CompanionManagement.DisablePersonalityComplaints = "0" Then
            With panCompanionManagement
                .chkDisablePersonalityComplaints.Checked = False
            End With
        Else
            With panCompanionManagement
                .chkDisablePersonalityComplaints.Checked = True
            End With
        End If


        ' PreventCompanionsFromLeaving follows the same rule: "0" clears the box and anything else
        ' ticks it.
        If Tweaks.CompanionManagement.PreventCompanionsFromLeaving = "0" Then
            With panCompanionManagement
                .chkPreventCompanionsFromLeaving.Checked = False
            End With
        Else
            With panCompanionManagement
                .chkPreventCompanionsFromLeaving.Checked = True
            End With
        End If


        If Tweaks.CompanionManagement.DisablePostBattleComplaints = "0" Then
            With panCompanionManagement
                .chkDisablePostBattleComplaints.Checked = False
            End With
        Else
            With panCompanionManagement
                .chkDisablePostBattleComplaints.Checked = True
            End With
        End If


    End Sub

End Class
End Namespace
