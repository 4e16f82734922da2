' Scans the module's presentations and scenes text files for specific named entries and checks a
' number taken from each entry against the matching EFCs constant. Only on a match are that
' entry's fields stored into Tweaks and the panel controls that edit them enabled. The SkipLines
' helpers move a shared StreamReader past a fixed count of lines: one discards them, the other
' copies them to a StreamWriter. DisplayInitialValues pushes the string values held in Tweaks into
' the panel controls. The two private DisplayTweakValue helpers disable a control whose value
' cannot be shown.
Imports System.IO

Namespace TweakMB
Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' The first line is read before the loop and never tested, and each pass reads one more line.
    ''' At end of file ReadLine gives Nothing and InStr on Nothing returns 0, so the last pass falls
    ''' through both branches and the loop ends.
    ''' </summary>
    Public Sub GetPRESENTATIONSValues()
        ' File.OpenText throws if the file is missing. Any later exception propagates after the
        ' reader is closed.
        Dim tw As StreamReader = File.OpenText(modulePath & "\presentations.txt")
        Try
        Dim tLine As String = tw.ReadLine()
        Dim EFCValue As Integer

        Do While Not tLine Is Nothing
            tLine = tw.ReadLine()

            ' The trailing space means only this exact identifier matches, not a longer name that
            ' begins with the same text.
            If InStr(tLine, "prsnt_budget_report ") > 0 Then
                ' The number to check sits on the line right after the header, so zero lines are
                ' skipped. That line is consumed here and never reaches the loop's own ReadLine.
                tLine = SkipLines(tw, 0)
                ' Field maxFields of that line is parsed; non-numeric text makes Convert.ToInt32
                ' throw, so a malformed entry aborts the scan.
                EFCValue = Convert.ToInt32(DefineFields(tLine, maxFields))

                ' Only on a match are the seven controls enabled and the seven values copied. On a
                ' mismatch they keep whatever state they already had.
                If EFCValue = EFCs.Presentations.prsnt_budget_report Then
                    panTaxInefficiency.numCentersRequiredAverage.Enabled = True
                    panTaxInefficiency.numCentersRequiredGood.Enabled = True
                    panTaxInefficiency.numCentersRequiredPoor.Enabled = True
                    panTaxInefficiency.numMaxInefficiency.Enabled = True
                    panTaxInefficiency.numPercentInefficiencyAverage.Enabled = True
                    panTaxInefficiency.numPercentInefficiencyGood.Enabled = True
                    panTaxInefficiency.numPercentInefficiencyPoor.Enabled = True
                    Tweaks.TaxInefficiency.CentersRequiredAverage = DefineFields(tLine, Tweaks.TaxInefficiency.CentersRequiredAverageField)
                    Tweaks.TaxInefficiency.CentersRequiredGood = DefineFields(tLine, Tweaks.TaxInefficiency.CentersRequiredGoodField)
                    Tweaks.TaxInefficiency.CentersRequiredPoor = DefineFields(tLine, Tweaks.TaxInefficiency.CentersRequiredPoorField)
                    Tweaks.TaxInefficiency.MaxInefficiency = DefineFields(tLine, Tweaks.TaxInefficiency.MaxInefficiencyField)
                    Tweaks.TaxInefficiency.PercentInefficiencyAverage = DefineFields(tLine, Tweaks.TaxInefficiency.PercentInefficiencyAverageField)
                    Tweaks.TaxInefficiency.PercentInefficiencyGood = DefineFields(tLine, Tweaks.TaxInefficiency.PercentInefficiencyGoodField)
                    Tweaks.TaxInefficiency.PercentInefficiencyPoor = DefineFields(tLine, Tweaks.TaxInefficiency.PercentInefficiencyPoorField)
                End If
            ElseIf InStr(tLine, "prsnt_name_kingdom ") > 0 Then
                ' Here the line to check is the second after the header, so one line is discarded
                ' first.
                tLine = SkipLines(tw, 1)
                EFCValue = Convert.ToInt32(DefineFields(tLine, maxFields))

                ' This branch only ever clears the flag; nothing here sets it to True.
                If EFCValue <> EFCs.Presentations.prsnt_name_kingdom Then
                    okToChangePlayerKingdomColor = False
                End If
            End If
        Loop

        Finally
        tw.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same scan over scenes.txt, but each scene's number is on the header line itself, so no lines
    ''' are skipped. Unlike the presentations scan, a mismatch actively disables the control. A
    ''' scene absent from the file leaves its control unchanged.
    ''' </summary>
    Public Sub GetSCENESValues()
        Dim tw As StreamReader = File.OpenText(modulePath & "\scenes.txt")
        Try
        Dim tLine As String = tw.ReadLine()
        Dim EFCValue As Integer

        Do While Not tLine Is Nothing
            tLine = tw.ReadLine()

            ' Because each name is searched with a trailing space, "scn_random_scene_steppe " does
            ' not match a "scn_random_scene_steppe_forest " line, so the forest variants reach
            ' their own branches despite being tested later.
            If InStr(tLine, "scn_random_scene_steppe ") > 0 Then
                EFCValue = Convert.ToInt32(DefineFields(tLine, maxFields))

                If EFCValue = EFCs.Scenes.scn_random_scene_steppe Then
                    panBattleMapSize.numSteppe.Enabled = True
                    Tweaks.BattleMapSize.Steppe = DefineFields(tLine, Tweaks.BattleMapSize.SteppeField)
                Else
                    panBattleMapSize.numSteppe.Enabled = False
                End If
            ElseIf InStr(tLine, "scn_random_scene_plain ") > 0 Then
                EFCValue = Convert.ToInt32(DefineFields(tLine, maxFields))

                If EFCValue = EFCs.Scenes.scn_random_scene_plain Then
                    panBattleMapSize.numPlain.Enabled = True
                    Tweaks.BattleMapSize.Plain = DefineFields(tLine, Tweaks.BattleMapSize.PlainField)
                Else
                    panBattleMapSize.numPlain.Enabled = False
                End If
            ElseIf InStr(tLine, "scn_random_scene_snow ") > 0 Then
                EFCValue = Convert.ToInt32(DefineFields(tLine, maxFields))

                If EFCValue = EFCs.Scenes.scn_random_scene_snow Then
                    panBattleMapSize.numSnow.Enabled = True
                    Tweaks.BattleMapSize.Snow = DefineFields(tLine, Tweaks.BattleMapSize.SnowField)
                Else
                    panBattleMapSize.numSnow.Enabled = False
                End If
            ElseIf InStr(tLine, "scn_random_scene_desert ") > 0 Then
                EFCValue = Convert.ToInt32(DefineFields(tLine, maxFields))

                If EFCValue = EFCs.Scenes.scn_random_scene_desert Then
                    panBattleMapSize.numDesert.Enabled = True
                    Tweaks.BattleMapSize.Desert = DefineFields(tLine, Tweaks.BattleMapSize.DesertField)
                Else
                    panBattleMapSize.numDesert.Enabled = False
                End If
            ElseIf InStr(tLine, "scn_random_scene_steppe_forest ") > 0 Then
                EFCValue = Convert.ToInt32(DefineFields(tLine, maxFields))

                If EFCValue = EFCs.Scenes.scn_random_scene_steppe_forest Then
                    panBattleMapSize.numSteppeForest.Enabled = True
                    Tweaks.BattleMapSize.SteppeForest = DefineFields(tLine, Tweaks.BattleMapSize.SteppeForestField)
                Else
                    panBattleMapSize.numSteppeForest.Enabled = False
                End If
            ElseIf InStr(tLine, "scn_random_scene_plain_forest ") > 0 Then
                EFCValue = Convert.ToInt32(DefineFields(tLine, maxFields))

                If EFCValue = EFCs.Scenes.scn_random_scene_plain_forest Then
                    panBattleMapSize.numPlainForest.Enabled = True
                    Tweaks.BattleMapSize.PlainForest = DefineFields(tLine, Tweaks.BattleMapSize.PlainForestField)
                Else
                    panBattleMapSize.numPlainForest.Enabled = False
                End If
            ElseIf InStr(tLine, "scn_random_scene_snow_forest ") > 0 Then
                EFCValue = Convert.ToInt32(DefineFields(tLine, maxFields))

                If EFCValue = EFCs.Scenes.scn_random_scene_snow_forest Then
                    panBattleMapSize.numSnowForest.Enabled = True
                    Tweaks.BattleMapSize.SnowForest = DefineFields(tLine, Tweaks.BattleMapSize.SnowForestField)
                Else
                    panBattleMapSize.numSnowForest.Enabled = False
                End If
            ElseIf InStr(tLine, "scn_random_scene_desert_forest ") > 0 Then
                EFCValue = Convert.ToInt32(DefineFields(tLine, maxFields))

                If EFCValue = EFCs.Scenes.scn_random_scene_desert_forest Then
                    panBattleMapSize.numDesertForest.Enabled = True
                    Tweaks.BattleMapSize.DesertForest = DefineFields(tLine, Tweaks.BattleMapSize.DesertForestField)
                Else
                    panBattleMapSize.numDesertForest.Enabled = False
                End If
            End If
        Loop

        Finally
        tw.Close()
        End Try
    End Sub
    Public Sub GetTRIGGERSValues()

    End Sub
    Public Sub GetSKILLSValues()

    End Sub
    Public Sub GetMISSION_TEMPLATESValues()

    End Sub
    ''' <summary>
    ''' Discards linesToSkip lines and returns the next one. A count of 0 returns the very next
    ''' line, a negative count behaves as 0, and Nothing comes back once the file is exhausted.
    ''' Example: with A, B, C pending and linesToSkip 1, A is discarded and B returned.
    ''' </summary>
    Public Function SkipLines(ByVal sr As StreamReader, ByVal linesToSkip As Integer) As String
        Dim i As Integer

        For i = 0 To linesToSkip - 1
            sr.ReadLine()
        Next

        Return sr.ReadLine
    End Function
    ''' <summary>
    ''' Copying variant: currentLine and the next linesToSkip lines go to sw unchanged, and the line
    ''' after them is returned unwritten, so the caller must write it. Example: current X, pending
    ''' A, B, C, linesToSkip 2 writes X, A, B and returns C.
    ''' </summary>
    Public Function SkipLinesWrite(ByVal sr As StreamReader, ByVal sw As StreamWriter, ByVal currentLine As String, ByVal linesToSkip As Integer) As String
        Dim i As Integer = 0

        sw.WriteLine(currentLine)

        Do While i < linesToSkip
            sw.WriteLine(sr.ReadLine)
            i = i + 1
        Loop

        Return sr.ReadLine
    End Function
    ''' <summary>
    ''' Tweaks holds strings, and each Convert throws on non-numeric text. Assigning a
    ''' NumericUpDown.Value outside Minimum..Maximum throws ArgumentOutOfRangeException, so one bad
    ''' value stops every assignment after it.
    ''' </summary>
    Public Sub DisplayInitialValues()
        panArena.numRenown.Value = Convert.ToInt32(Tweaks.TournamentRenown.RenownForWin)
        panArena.numBet1.Value = Convert.ToInt32(Tweaks.TournamentBets.Bet1Amount)
        panArena.numBet2.Value = Convert.ToInt32(Tweaks.TournamentBets.Bet2Amount)
        panArena.numBet3.Value = Convert.ToInt32(Tweaks.TournamentBets.Bet3Amount)
        panArena.numBet4.Value = Convert.ToInt32(Tweaks.TournamentBets.Bet4Amount)
        panArena.numBet5.Value = Convert.ToInt32(Tweaks.TournamentBets.Bet5Amount)
        panPartySize.numBasePartySize.Value = Convert.ToInt32(Tweaks.PartySize.BasePartySize)
        panPartySize.numSizePerLeadership.Value = Convert.ToInt32(Tweaks.PartySize.BonusForLeadership)
        panPartySize.numRenownPerTroop.Value = Convert.ToInt32(Tweaks.PartySize.RenownForMoreTroops)
        panPartySize.numMoraleLostPerHero.Value = Convert.ToInt32(Tweaks.PartyMorale.MoraleNegatedByHeroes)
        panPartySize.numMoralePerLeadershipKing.Value = Convert.ToInt32(Tweaks.PartyMorale.MoraleFromLeadership)

        ' Ticked only when all three strings match exactly; a numerically equal value written
        ' differently, such as "01024", leaves it unticked.
        If Tweaks.CattleMoveSpeed.MoveSpeed = "1024" And Tweaks.CattleMoveSpeed.PathFindingSkill = "10" And Tweaks.CattleMoveSpeed.RidingSkill = "167772160" Then
            panCattle.chkCattleMoveSpeed.Checked = True
        Else
            panCattle.chkCattleMoveSpeed.Checked = False
        End If

        If Tweaks.CattleMoveType.MoveType = "10" Then
            panCattle.chkCattleMoveType.Checked = True
        Else
            panCattle.chkCattleMoveType.Checked = False
        End If

        panVillageImprovements.numBuildSpeed.Value = Convert.ToInt32(Tweaks.VillageImprovementBuildTimes.Divider)
        panVillageImprovements.numDaysAdded.Value = Convert.ToInt32(Tweaks.VillageImprovementBuildTimes.DaysToAdd)

        ' Shows (1 - (subtractFrom - 10) / divider) * 100. Example: subtractFrom 30 and divider 40
        ' give (30 - 10) / 40 = 0.5, so 50 is shown. A divider of "0" throws
        ' DivideByZeroException.
        panVillageImprovements.numEngiEffect.Value = (1 - ((Convert.ToDecimal(Tweaks.VillageImprovementBuildTimes.EngiNumToSubtractFrom) - 10) / Convert.ToDecimal(Tweaks.VillageImprovementBuildTimes.EngiNumDivider))) * 100

        ' Fixed at 10, the same 10 subtracted in the formula above.
        panVillageImprovements.numEngiSkillLevel.Value = 10

        ' Ticked only for values above 1; "1", "0" or a negative value leaves it unticked.
        If Convert.ToInt32(Tweaks.QuestRepeatTimersVillage.EldersRepeat) > 1 Then
            panQuestsVillage.chkEldersRepeat.Checked = True
        Else
            panQuestsVillage.chkEldersRepeat.Checked = False
        End If

        ' Read as Decimal, so a fractional value such as "0.5" is accepted, whereas
        ' Convert.ToInt32 would reject it with FormatException.
        panFoodConsumption.numFoodInterval.Value = Convert.ToDecimal(Tweaks.FoodConsumption.EatingInterval)
        panFoodConsumption.numTroopsFed.Value = Convert.ToInt32(Tweaks.FoodConsumption.TroopsFed)
        panEnemyLordEscapeCaptureRates.numLordEscapeRateAfterBattle.Value = Convert.ToInt32(Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceAfterBattle)
        panEnemyLordEscapeCaptureRates.numCheckInterval.Value = Convert.ToDecimal(Tweaks.EnemyLordEscapeCaptureRates.CheckInterval)

        panEnemyLordEscapeCaptureRates.numLordEscapePartyRate.Value = Convert.ToInt32(Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInParty)
        panEnemyLordEscapeCaptureRates.numLordEscapeTownNoTowerRate.Value = Convert.ToInt32(Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownNoTower)
        panEnemyLordEscapeCaptureRates.numLordEscapeTownWithTowerRate.Value = Convert.ToInt32(Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownWithTower)

        panArena.numMeleeReward1.Value = Convert.ToDecimal(Tweaks.ArenaMeleeRewards.Round1Reward)
        panArena.numMeleeReward2.Value = Convert.ToDecimal(Tweaks.ArenaMeleeRewards.Round2Reward)
        panArena.numMeleeReward3.Value = Convert.ToDecimal(Tweaks.ArenaMeleeRewards.Round3Reward)
        panArena.numMeleeReward4.Value = Convert.ToDecimal(Tweaks.ArenaMeleeRewards.Round4Reward)
        panArena.numMeleeReward5.Value = Convert.ToDecimal(Tweaks.ArenaMeleeRewards.Round5Reward)
    End Sub
    ''' <summary>
    ''' Non-numeric text (FormatException) or a value outside the control's range is swallowed: the
    ''' control is disabled and keeps its old value. Convert.ToDecimal on Nothing yields 0 rather
    ''' than failing.
    ''' </summary>
    Private Sub DisplayTweakValue(ByRef curCtrl As NumericUpDown, ByVal tweakValue As String)
        Try
            curCtrl.Value = Convert.ToDecimal(tweakValue)
        Catch
            curCtrl.Enabled = False
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern for combo boxes: any exception from setting Text disables the box instead of
    ''' propagating.
    ''' </summary>
    Private Sub DisplayTweakValueCbo(ByRef curCtrl As ComboBox, ByVal tweakValue As String)
        Try
            curCtrl.Text = tweakValue
        Catch
            curCtrl.Enabled = False
            Exit Sub
        End Try
    End Sub
End Class
End Namespace
