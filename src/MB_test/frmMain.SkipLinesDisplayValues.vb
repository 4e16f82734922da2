Namespace MB_test
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public Function SkipLines(ByVal sr As IO.StreamReader, ByVal linesToSkip As Integer) As String
        'Reads and disposes a given number of lines in the passed StreamReader
        For i = 0 To linesToSkip - 1
            sr.ReadLine()
        Next

        ' Consumes linesToSkip + 1 lines and returns the last one, or Nothing at end of stream.
        Return sr.ReadLine()
    End Function

    Public Function SkipLinesWrite(ByVal sr As IO.StreamReader, ByVal sw As IO.StreamWriter, ByVal currentLine As String, ByVal linesToSkip As Integer) As String
        'Similar to the above function. Reads a specified number of lines from the given StreamReader, but not only does it dispose of the lines
        'It also writes the lines to the given StreamWriter
        Dim i As Integer = 0

        'We have to write currentLine to the file, and then start on the next line of reader
        sw.WriteLine(currentLine)

        Do Until i >= (linesToSkip)
            ' Past the end of the stream ReadLine returns Nothing, and WriteLine then writes an
            ' empty line.
            sw.WriteLine(sr.ReadLine())
            i = i + 1
        Loop

        ' The returned line is not written. The caller has to pass it back as currentLine, or it
        ' is dropped from the output.
        Return sr.ReadLine()
    End Function

    Public Sub DisplayInitialValues()
        'This is a long sub, but it's really just a list of values
        'The user will be able to change the values being displayed here with the various uc* controls
        'On this form. This is the starting point the values to be displayed.
        'First -- Arena user control:
        panArena.numRenown.Value = Convert.ToInt32(Tweaks.TournamentRenown.RenownForWin)
        ' Convert.ToInt32 throws on fractional or non-numeric text. A value outside the control's
        ' Minimum and Maximum throws ArgumentOutOfRangeException.
        panArena.numBet1.Value = Convert.ToInt32(Tweaks.TournamentBets.Bet1Amount)
        panArena.numBet2.Value = Convert.ToInt32(Tweaks.TournamentBets.Bet2Amount)
        panArena.numBet3.Value = Convert.ToInt32(Tweaks.TournamentBets.Bet3Amount)
        panArena.numBet4.Value = Convert.ToInt32(Tweaks.TournamentBets.Bet4Amount)
        panArena.numBet5.Value = Convert.ToInt32(Tweaks.TournamentBets.Bet5Amount)
        'Party Size UC:
        panPartySize.numBasePartySize.Value = Convert.ToInt32(Tweaks.PartySize.BasePartySize)
        panPartySize.numSizePerLeadership.Value = Convert.ToInt32(Tweaks.PartySize.BonusForLeadership)
        panPartySize.numRenownPerTroop.Value = Convert.ToInt32(Tweaks.PartySize.RenownForMoreTroops)
        panPartySize.numMoraleLostPerHero.Value = Convert.ToInt32(Tweaks.PartyMorale.MoraleNegatedByHeroes)
        panPartySize.numMoralePerLeadershipKing.Value = Convert.ToInt32(Tweaks.PartyMorale.MoraleFromLeadership)
        'Cattle UC:
        'Cattle - MoveSpeed and PathFindingSkill set to 1024 (MoveSpeed) and 10 (PathFindingSkill) --- Two skill increases...
        'And RidingSkill set to 167772160
        If ((Tweaks.CattleMoveSpeed.MoveSpeed = "1024") And (Tweaks.CattleMoveSpeed.PathFindingSkill = "10") And (Tweaks.CattleMoveSpeed.RidingSkill = "167772160")) Then
            panCattle.chkCattleMoveSpeed.Checked = True
        Else
            panCattle.chkCattleMoveSpeed.Checked = False
        End If
        'Cattle - MoveType set to 10 (CanSwim | CanClimb)
        If (Tweaks.CattleMoveType.MoveType = "10") Then
            panCattle.chkCattleMoveType.Checked = True
        Else
            panCattle.chkCattleMoveType.Checked = False
        End If
        'Village UC:
        panVillageImprovements.numBuildSpeed.Value = Convert.ToInt32(Tweaks.VillageImprovementBuildTimes.Divider)
        panVillageImprovements.numDaysAdded.Value = Convert.ToInt32(Tweaks.VillageImprovementBuildTimes.DaysToAdd)
        ' Percent shown for the Engineering skill at level 10, which matches the level set on the
        ' next line. With EngiNumToSubtractFrom 20 and EngiNumDivider 40, (20 - 10) / 40 = 0.25,
        ' shown as 75. A divider of 0 throws DivideByZeroException.
        panVillageImprovements.numEngiEffect.Value = (1 - ((Convert.ToDecimal(Tweaks.VillageImprovementBuildTimes.EngiNumToSubtractFrom) - 10) / Convert.ToDecimal(Tweaks.VillageImprovementBuildTimes.EngiNumDivider))) * 100
        ' Must stay equal to the 10 subtracted in the line above, or the shown percent stops
        ' matching this level.
        panVillageImprovements.numEngiSkillLevel.Value = 10
        panQuestsVillage.numIntervalDeliverGrain.Value = Convert.ToInt32(Tweaks.QuestRepeatTimersVillage.GrainDelivery)
        panQuestsVillage.numIntervalDeliverCattle.Value = Convert.ToInt32(Tweaks.QuestRepeatTimersVillage.CattleDelivery)
        panQuestsVillage.numIntervalTrainVillagers.Value = Convert.ToInt32(Tweaks.QuestRepeatTimersVillage.TrainVillagers)
        ' Only values above 1 check the box; 0, 1 or negatives leave it unchecked.
        If Convert.ToInt32(Tweaks.QuestRepeatTimersVillage.EldersRepeat) > 1 Then
            panQuestsVillage.chkEldersRepeat.Checked = True
        Else
            panQuestsVillage.chkEldersRepeat.Checked = False
        End If

        'Food Consumption UC
        panFoodConsumption.numFoodInterval.Value = Convert.ToDecimal(Tweaks.FoodConsumption.EatingInterval)
        panFoodConsumption.numTroopsFed.Value = Convert.ToInt32(Tweaks.FoodConsumption.TroopsFed)

        'Lords
        panEnemyLordEscapeCaptureRates.numLordEscapeRateAfterBattle.Value = Convert.ToInt32(Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceAfterBattle)
        panEnemyLordEscapeCaptureRates.numCheckInterval.Value = Convert.ToDecimal(Tweaks.EnemyLordEscapeCaptureRates.CheckInterval)
        panEnemyLordEscapeCaptureRates.numLordEscapePartyRate.Value = Convert.ToInt32(Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInParty)
        panEnemyLordEscapeCaptureRates.numLordEscapeTownNoTowerRate.Value = Convert.ToInt32(Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownNoTower)
        panEnemyLordEscapeCaptureRates.numLordEscapeTownWithTowerRate.Value = Convert.ToInt32(Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownWithTower)

        'Arena Melee Rewards
        panArena.numMeleeReward1.Value = Convert.ToDecimal(Tweaks.ArenaMeleeRewards.Round1Reward)
        panArena.numMeleeReward2.Value = Convert.ToDecimal(Tweaks.ArenaMeleeRewards.Round2Reward)
        panArena.numMeleeReward3.Value = Convert.ToDecimal(Tweaks.ArenaMeleeRewards.Round3Reward)
        panArena.numMeleeReward4.Value = Convert.ToDecimal(Tweaks.ArenaMeleeRewards.Round4Reward)
        panArena.numMeleeReward5.Value = Convert.ToDecimal(Tweaks.ArenaMeleeRewards.Round5Reward)
    End Sub
End Class
End Namespace
