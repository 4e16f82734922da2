' Copies three module text files under modulePath (simple_triggers.txt, troops.txt and
' factions.txt) line by line into TEMP files beside them, and rewrites fields on the lines that
' the settings panels target. Each method opens a reader on the source and a writer on the TEMP
' file, then copies the first line unchanged. It then reads each later line, tests it with InStr
' against identifying strings and passes any match through UpdateFields once for each Enabled
' panel control, before writing the line out. A disabled control leaves its field as read, so only
' part of a panel can be applied. The methods read nothing from one another, and each closes its
' own reader and writer in a Finally block.
Imports System.IO

Namespace MB_test
Partial Public Class frmMain

    Inherits System.Windows.Forms.Form

#Region " Create / Update Files "


    ''' <summary>
    ''' Builds simple_triggersTEMP.txt from simple_triggers.txt. The trigger tests form one nested
    ''' If/Else chain, so only the first case in chain order whose Warband or Vanilla identifier
    ''' InStr finds handles a line. A line holding two identifiers gets only the earlier case's
    ''' edits. Fief income, book reading and companion complaints are tested against LineIDsWarband
    ''' only.
    ''' </summary>
    Public Sub CreateSIMPLE_TRIGGERS()

        ' A New StreamWriter on this path replaces any existing TEMP file rather than appending to
        ' it.
        Dim path As String = modulePath & "\simple_triggers.txt"
        Dim pathTemp As String = modulePath & "\simple_triggersTEMP.txt"

        ' The reader is opened before the writer, so if simple_triggers.txt is missing,
        ' File.OpenText throws before any TEMP file is created.
        Dim srSimpleTriggers As StreamReader = File.OpenText(path)
        Dim swSimpleTriggersTemp As New StreamWriter(pathTemp)
        Try

        Dim strSimpleTriggers As String

        ' The first line is copied before the loop and is never tested against an identifier. For
        ' an empty source, ReadLine gives Nothing, WriteLine writes only a line break and the loop
        ' body never runs.
        strSimpleTriggers = srSimpleTriggers.ReadLine

        'Here we are updating fields from each of the panels
        'You don't need to update every field in every panel
        'Reference the Tweak class for all the fields you can change in this section
        'Include the Tweak section of the call in the If...Then statement as well
        swSimpleTriggersTemp.WriteLine(strSimpleTriggers)
        ' On the last pass ReadLine gives Nothing. InStr returns 0 for Nothing, so no branch
        ' changes it, and it is not written before the loop ends.
        Do Until strSimpleTriggers Is Nothing

            ' Reading at the top of the loop means each pass tests the line after the one written
            ' on the previous pass.
            strSimpleTriggers = srSimpleTriggers.ReadLine

            ' InStr returns the 1-based position of the identifier or 0, so > 0 means the
            ' identifier appears anywhere in the line.
            If InStr(strSimpleTriggers, LineIDsWarband.SimpleTriggers.Eating) > 0 Or _
            InStr(strSimpleTriggers, LineIDsVanilla.SimpleTriggers.Eating) > 0 Then
                'simple-triggers.txt - text file triggers section - eating (0000) 
                'potential settings found in panFoodConsumption
                If panFoodConsumption.numFoodInterval.Enabled Then
                    ' Fix truncates toward zero and six zero decimals are appended, so a control
                    ' value of 2.7 is written as 2.000000, not 3. Every interval-style field in
                    ' this method uses this form.
                    strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.FoodConsumption.EatingIntervalField, Format(Fix(panFoodConsumption.numFoodInterval.Value), "0") + ".000000")
                End If
                ' When wfasModule is set, the troops-fed field keeps its read value even if its
                ' control is enabled; only the eating interval is applied.
                If Not wfasModule Then
                    If panFoodConsumption.numTroopsFed.Enabled Then
                        ' Format with "0" rounds instead of truncating, so 4.6 is written as 5,
                        ' unlike the Fix-based interval fields.
                        strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.FoodConsumption.TroopsFedField, Format(panFoodConsumption.numTroopsFed.Value, "0"))
                    End If
                End If
            Else

                ' Each of the four lord-escape fields is guarded by its own control's Enabled
                ' flag, so any subset of them can change on the same line.
                If InStr(strSimpleTriggers, LineIDsWarband.SimpleTriggers.LordEscapeRates) > 0 Or _
                InStr(strSimpleTriggers, LineIDsVanilla.SimpleTriggers.LordEscapeRates) > 0 Then
                    'simple-triggers.txt - text file triggers section - lord escape rates (2500) 
                    'potential settings found in panLordEscapeRates
                    If panEnemyLordEscapeCaptureRates.numCheckInterval.Enabled Then
                        strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.EnemyLordEscapeCaptureRates.CheckIntervalField, Format(Fix(panEnemyLordEscapeCaptureRates.numCheckInterval.Value), "0") + ".000000")
                    End If
                    If panEnemyLordEscapeCaptureRates.numLordEscapePartyRate.Enabled Then
                        ' The escape chances are written as whole numbers with no decimal suffix,
                        ' unlike the check interval above.
                        strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInPartyField, Format(panEnemyLordEscapeCaptureRates.numLordEscapePartyRate.Value, "0"))
                    End If
                    If panEnemyLordEscapeCaptureRates.numLordEscapeTownNoTowerRate.Enabled Then
                        strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownNoTowerField, Format(panEnemyLordEscapeCaptureRates.numLordEscapeTownNoTowerRate.Value, "0"))
                    End If
                    If panEnemyLordEscapeCaptureRates.numLordEscapeTownWithTowerRate.Enabled Then
                        strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownWithTowerField, Format(panEnemyLordEscapeCaptureRates.numLordEscapeTownWithTowerRate.Value, "0"))
                    End If
                Else

                    ' Bandit spawn time has a single field, written in the same truncated .000000
                    ' form as the other intervals.
                    If InStr(strSimpleTriggers, LineIDsWarband.SimpleTriggers.BanditSpawnTime) > 0 Or _
                    InStr(strSimpleTriggers, LineIDsVanilla.SimpleTriggers.BanditSpawnTime) > 0 Then
                        'simple-triggers.txt - text file triggers section - new bandit spawn time (1540) 
                        'potential settings found in panPartySizeBandits
                        If panPartySizeBandits.numSpawnTime.Enabled Then
                            strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.BanditPartySizes.SpawnTimeField, Format(Fix(panPartySizeBandits.numSpawnTime.Value), "0") + ".000000")
                        End If
                    Else

                        ' Only the pay-troops timer is changed on this line; it follows the
                        ' truncated interval format.
                        If InStr(strSimpleTriggers, LineIDsWarband.SimpleTriggers.PayTroops) > 0 Or _
                        InStr(strSimpleTriggers, LineIDsVanilla.SimpleTriggers.PayTroops) > 0 Then
                            'simple-triggers.txt - text file triggers section - pay continuous time (1800)
                            'potential settings found in panPartySize
                            If panPartySize.numPayTroopsTimer.Enabled Then
                                strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.PartySize.PayTroopsTimerField, Format(Fix(panPartySize.numPayTroopsTimer.Value), "0") + ".000000")
                            End If
                        Else

                            ' The ransom timer is the only field changed on this line, in the same
                            ' truncated interval format.
                            If InStr(strSimpleTriggers, LineIDsWarband.SimpleTriggers.LordRansomTimer) > 0 Or _
                            InStr(strSimpleTriggers, LineIDsVanilla.SimpleTriggers.LordRansomTimer) > 0 Then
                                'simple-triggers.txt - text file triggers section - prisoner lord ransom (1665)
                                'potential settings found in panPrisoners
                                If panPrisoners.numPrisonerLordRansomTimer.Enabled Then
                                    strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.Prisoners.PrisonerLordRansomTimerField, Format(Fix(panPrisoners.numPrisonerLordRansomTimer.Value), "0") + ".000000")
                                End If
                            Else

                                ' LineIDsVanilla is not consulted here, so this case fires only on
                                ' lines containing the Warband fief-income identifier. Other lines
                                ' fall through to the book test.
                                If InStr(strSimpleTriggers, LineIDsWarband.SimpleTriggers.FiefIncome) > 0 Then
                                    'simple-triggers.txt - text file triggers section - daily fiefs income (1750)
                                    'potential settings found in panFiefIncome
                                    If panFiefIncome.numBaseIncomeVillage.Enabled Then
                                        ' Village, town and castle base incomes are separate
                                        ' fields on the same line, each rounded to a whole number.
                                        strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.FiefIncome.BaseIncomeVillageField, Format(panFiefIncome.numBaseIncomeVillage.Value, "0"))
                                    End If
                                    If panFiefIncome.numBaseIncomeTown.Enabled Then
                                        strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.FiefIncome.BaseIncomeTownField, Format(panFiefIncome.numBaseIncomeTown.Value, "0"))
                                    End If
                                    If panFiefIncome.numBaseIncomeCastle.Enabled Then
                                        strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.FiefIncome.BaseIncomeCastleField, Format(panFiefIncome.numBaseIncomeCastle.Value, "0"))
                                    End If
                                    ' The displayed value is first divided by 100, and
                                    ' DividerForCalc is then divided by that result. If
                                    ' DividerForCalc were 50, a display of 100 gives 50 / 1 = 50
                                    ' and a display of 200 gives 50 / 2 = 25, so raising the
                                    ' display lowers the stored divider. A display of 0 makes
                                    ' Decimal.Divide throw DivideByZeroException, and the Finally
                                    ' then closes both files.
                                    If panFiefIncome.numDivider.Enabled Then
                                        'for vanilla the divider constant is 50; to go from the number displayed to calculate the value needed, we multiply definition by 100/50 or divide the 50 by the value display and then divide by 100 since the numeric control is only 1 decimal point long
                                        strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.FiefIncome.DividerField, Format(Decimal.Divide(Tweaks.FiefIncome.DividerForCalc, Decimal.Divide(panFiefIncome.numDivider.Value, 100)), "0"))
                                    End If
                                Else

                                    ' As with fief income, only the Warband identifier is tested
                                    ' for the book-reading line.
                                    If InStr(strSimpleTriggers, LineIDsWarband.SimpleTriggers.BookRead) > 0 Then
                                        'simple-triggers.txt - text file triggers section - books read each day (1800) 
                                        'potential settings found in panMisc
                                        If panMisc.numHoursToReadBook.Enabled Then
                                            ' The field holds 1000 divided by the hours shown,
                                            ' rounded. For example, 8 hours writes 125 and 3 hours
                                            ' writes 333 (from 333.33).
                                            strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.Misc.HoursToReadBookField, Format(1000 / panMisc.numHoursToReadBook.Value, "0"))
                                        End If
                                    Else

                                        ' The mill case changes one field, the initial prosperity
                                        ' increase, as a rounded whole number.
                                        If InStr(strSimpleTriggers, LineIDsWarband.SimpleTriggers.MillProsperity) > 0 Or _
                                        InStr(strSimpleTriggers, LineIDsVanilla.SimpleTriggers.MillProsperity) > 0 Then
                                            'simple-triggers.txt - text file triggers section (2500) - Mill prosperity change 
                                            'potential settings found in panImprovementEffects
                                            If panImprovementEffects.numMillInitialProsperityIncrease.Enabled Then
                                                strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.ImprovementEffects.MillInitialProsperityIncreaseField, Format(panImprovementEffects.numMillInitialProsperityIncrease.Value, "0"))
                                            End If
                                        Else

                                            ' The school line carries two settings: the relation
                                            ' gained, as a rounded integer, and the gain interval,
                                            ' in truncated .000000 form.
                                            If InStr(strSimpleTriggers, LineIDsWarband.SimpleTriggers.SchoolRelation) > 0 Or _
                                            InStr(strSimpleTriggers, LineIDsVanilla.SimpleTriggers.SchoolRelation) > 0 Then
                                                'simple-triggers.txt - text file triggers section - school relation (1650)
                                                'potential settings found in panImprovementEffects
                                                If panImprovementEffects.numSchoolRelationGained.Enabled Then
                                                    strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.ImprovementEffects.SchoolRelationGainedField, Format(panImprovementEffects.numSchoolRelationGained.Value, "0"))
                                                End If
                                                If panImprovementEffects.numSchoolRelationGainInterval.Enabled Then
                                                    strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.ImprovementEffects.SchoolRelationGainIntervalField, Format(Fix(panImprovementEffects.numSchoolRelationGainInterval.Value), "0") + ".000000")
                                                End If
                                            Else

                                                ' Farmer gain chance and farmer gain are independent
                                                ' fields on the same line, each applied only if its
                                                ' own control is enabled.
                                                If InStr(strSimpleTriggers, LineIDsWarband.SimpleTriggers.FarmerProsperity) > 0 Or _
                                                InStr(strSimpleTriggers, LineIDsVanilla.SimpleTriggers.FarmerProsperity) > 0 Then
                                                    'simple-triggers.txt - text file triggers section - farmers (1645) 
                                                    'potential settings found in panProsperityVillage
                                                    If panProsperityVillage.numFarmerGainChance.Enabled Then
                                                        strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.ProsperityVillage.FarmerGainChanceField, Format(panProsperityVillage.numFarmerGainChance.Value, "0"))
                                                    End If
                                                    If panProsperityVillage.numFarmerGain.Enabled Then
                                                        strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.ProsperityVillage.FarmerGainField, Format(panProsperityVillage.numFarmerGain.Value, "0"))
                                                    End If
                                                Else

                                                    ' Four tournament fields live on this line. Min
                                                    ' days, chance and threshold are written as shown,
                                                    ' while max days is adjusted below.
                                                    If InStr(strSimpleTriggers, LineIDsWarband.SimpleTriggers.TournamentFrequency) > 0 Or _
                                                                                        InStr(strSimpleTriggers, LineIDsVanilla.SimpleTriggers.TournamentFrequency) > 0 Then
                                                        'simple-triggers.txt - text file triggers section - new tournament occurance (1600)
                                                        'potential settings found in panTournamentFrequency
                                                        If panTournamentFrequency.numChanceOfGettingTournament.Enabled Then
                                                            strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.TournamentFrequency.ChanceOfGettingTournamentField, Format(panTournamentFrequency.numChanceOfGettingTournament.Value, "0"))
                                                        End If
                                                        If panTournamentFrequency.numMaxDays.Enabled Then
                                                            ' The max-days field stores one more than the number
                                                            ' shown, so a display of 10 writes 11, while min
                                                            ' days is written unchanged.
                                                            strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.TournamentFrequency.MaxDaysField, Format(panTournamentFrequency.numMaxDays.Value + 1, "0"))
                                                        End If
                                                        If panTournamentFrequency.numMinDays.Enabled Then
                                                            strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.TournamentFrequency.MinDaysField, Format(panTournamentFrequency.numMinDays.Value, "0"))
                                                        End If
                                                        If panTournamentFrequency.numThresholdForAddingTournament.Enabled Then
                                                            strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.TournamentFrequency.ThresholdForAddingTournamentField, Format(panTournamentFrequency.numThresholdForAddingTournament.Value, "0"))
                                                        End If
                                                    Else

                                                        ' The companion case is tested against
                                                        ' LineIDsWarband only and is the last test in the
                                                        ' chain, so a line matching none of the identifiers
                                                        ' is written as read.
                                                        If InStr(strSimpleTriggers, LineIDsWarband.SimpleTriggers.CompanionManagement) > 0 Then
                                                            'simple-triggers.txt - text file triggers section - monthly complaints from Companions
                                                            'potential settings found in panCompanionManagement
                                                            If panCompanionManagement.chkDisableMoralityComplaints.Enabled Then
                                                                ' A checked box writes 999999 and an unchecked one
                                                                ' writes 0. An enabled but unchecked box therefore
                                                                ' resets the field instead of keeping the file's
                                                                ' value, and all three companion options use the
                                                                ' same pair of values.
                                                                If panCompanionManagement.chkDisableMoralityComplaints.Checked Then
                                                                    strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.CompanionManagement.DisableMoralityComplaintsField, "999999")
                                                                Else
                                                                    strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.CompanionManagement.DisableMoralityComplaintsField, "0")
                                                                End If
                                                            End If
                                                            If panCompanionManagement.chkDisablePersonalityComplaints.Enabled Then
                                                                If panCompanionManagement.chkDisablePersonalityComplaints.Checked Then
                                                                    strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.CompanionManagement.DisablePersonalityComplaintsField, "999999")
                                                                Else
                                                                    strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.CompanionManagement.DisablePersonalityComplaintsField, "0")
                                                                End If
                                                            End If
                                                            If panCompanionManagement.chkPreventCompanionsFromLeaving.Enabled Then
                                                                If panCompanionManagement.chkPreventCompanionsFromLeaving.Checked Then
                                                                    strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.CompanionManagement.PreventCompanionsFromLeavingField, "999999")
                                                                Else
                                                                    strSimpleTriggers = UpdateFields(strSimpleTriggers, Tweaks.CompanionManagement.PreventCompanionsFromLeavingField, "0")
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If

            ' Every line is written whether or not it changed, so the TEMP file keeps the source's
            ' line order and count.
            If strSimpleTriggers IsNot Nothing Then swSimpleTriggersTemp.WriteLine(strSimpleTriggers)
        Loop

        Finally
        ' The Finally closes both files even when an UpdateFields call or a division throws
        ' midway, in which case the TEMP file holds only the lines written so far. Closing the
        ' writer also flushes its buffered lines.
        srSimpleTriggers.Close()
        swSimpleTriggersTemp.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Builds troopsTEMP.txt from troops.txt, changing only the cattle troop's record and only
    ''' while panCattle.chkCattleMoveSpeed is Enabled. The move speed is edited on the trp_cattle
    ''' line. SkipLinesWrite is then given the reader, writer and current line, and the riding and
    ''' path-finding fields are edited on the line it returns. The skip count, and whether a fixed
    ''' line is inserted, depend on warbandModule.
    ''' </summary>
    Public Sub CreateTROOPS()

        Dim path As String = modulePath & "\troops.txt"
        Dim pathTemp As String = modulePath & "\troopsTEMP.txt"

        ' As in the other methods, a missing troops.txt makes File.OpenText throw before
        ' troopsTEMP.txt is opened.
        Dim srTroop As StreamReader = File.OpenText(path)
        Dim swTroopTemp As New StreamWriter(pathTemp)
        Try

        Dim strTroop As String

        strTroop = srTroop.ReadLine

        ' The first line of troops.txt is copied unchanged and never searched for the cattle
        ' identifier.
        swTroopTemp.WriteLine(strTroop)
        Do Until strTroop Is Nothing

            strTroop = srTroop.ReadLine

            ' The trailing space in "trp_cattle " keeps this from matching a longer identifier
            ' that merely begins with trp_cattle, such as one followed by an underscore.
            If InStr(strTroop, "trp_cattle ") > 0 Then
                If panCattle.chkCattleMoveSpeed.Enabled = True Then
                    ' Checked sets move speed to 1024 and both skills to 10. Unchecked writes 0
                    ' into the same fields, so an enabled but unchecked box resets the cattle
                    ' values rather than keeping the file's.
                    If panCattle.chkCattleMoveSpeed.Checked = True Then
                        If Not warbandModule Then
                            strTroop = UpdateFields(strTroop, Tweaks.CattleMoveSpeed.MoveSpeedField, "1024")
                            ' strTroop becomes whatever SkipLinesWrite returns with a count of 3,
                            ' so the two skill edits below apply to that line, not to the
                            ' trp_cattle line.
                            strTroop = SkipLinesWrite(srTroop, swTroopTemp, strTroop, 3)
                            strTroop = UpdateFields(strTroop, Tweaks.CattleMoveSpeed.RidingSkillField, "167772160") '10 in hex
                            strTroop = UpdateFields(strTroop, Tweaks.CattleMoveSpeed.PathFindingSkillField, "10")
                        Else
                            strTroop = UpdateFields(strTroop, Tweaks.CattleMoveSpeed.MoveSpeedField, "1024")
                            ' Warband files use a skip count of 2 here instead of 3, followed by
                            ' the extra fixed-line step below.
                            strTroop = SkipLinesWrite(srTroop, swTroopTemp, strTroop, 2)
                            ' The line returned by the skip of 2 is discarded and replaced
                            ' outright with this fixed text. That text is handed to SkipLinesWrite
                            ' with a count of 0, and the skills are then edited on the line that
                            ' call returns.
                            strTroop = " 62 67 60 68 63 72 0"
                            strTroop = SkipLinesWrite(srTroop, swTroopTemp, strTroop, 0)
                            strTroop = UpdateFields(strTroop, Tweaks.CattleMoveSpeed.RidingSkillField, "167772160") '10 in hex
                            strTroop = UpdateFields(strTroop, Tweaks.CattleMoveSpeed.PathFindingSkillField, "10")
                        End If
                    Else
                        If Not warbandModule Then
                            ' The unchecked branch mirrors the checked one step for step; only the
                            ' values differ.
                            strTroop = UpdateFields(strTroop, Tweaks.CattleMoveSpeed.MoveSpeedField, "0")
                            strTroop = SkipLinesWrite(srTroop, swTroopTemp, strTroop, 3)
                            strTroop = UpdateFields(strTroop, Tweaks.CattleMoveSpeed.RidingSkillField, "0")
                            strTroop = UpdateFields(strTroop, Tweaks.CattleMoveSpeed.PathFindingSkillField, "0")
                        Else
                            strTroop = UpdateFields(strTroop, Tweaks.CattleMoveSpeed.MoveSpeedField, "0")
                            strTroop = SkipLinesWrite(srTroop, swTroopTemp, strTroop, 2)
                            ' In the unchecked Warband branch, a row of 60s takes the place of the
                            ' checked branch's fixed line.
                            strTroop = " 60 60 60 60 60 60 0"
                            strTroop = SkipLinesWrite(srTroop, swTroopTemp, strTroop, 0)
                            strTroop = UpdateFields(strTroop, Tweaks.CattleMoveSpeed.RidingSkillField, "0")
                            strTroop = UpdateFields(strTroop, Tweaks.CattleMoveSpeed.PathFindingSkillField, "0")
                        End If
                    End If
                End If
            End If

            ' This write also outputs the line last returned by SkipLinesWrite, so the edited
            ' skill line reaches the TEMP file here like any other. The Nothing at end of file is
            ' not written.
            If strTroop IsNot Nothing Then swTroopTemp.WriteLine(strTroop)
        Loop

        Finally
        ' Closing in the Finally releases both files even if SkipLinesWrite or UpdateFields
        ' throws, which would leave troopsTEMP.txt holding only the lines written so far.
        srTroop.Close()
        swTroopTemp.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Builds factionsTEMP.txt from factions.txt. The color field of each recognised faction line
    ''' is replaced with the BackColor of the matching label on panFactionColors, converted by
    ''' ConvertColorToInt. Each line changes only while its label is Enabled, and, as in the other
    ''' methods, the first line is copied without being tested.
    ''' </summary>
    Public Sub CreateFACTIONS()

        Dim path As String = modulePath & "\factions.txt"
        Dim pathTemp As String = modulePath & "\factionsTEMP.txt"

        Dim srFactions As StreamReader = File.OpenText(path)
        Dim swFactionsTemp As New StreamWriter(pathTemp)
        Try

        Dim strFaction As String

        strFaction = srFactions.ReadLine

        swFactionsTemp.WriteLine(strFaction) 'to make sure that the resulting file is the same length when viewed in notepad as the original
        Do Until strFaction Is Nothing

            strFaction = srFactions.ReadLine

            ' The three bandit factions share one Outlaws color, so all three lines get the same
            ' value. Every search string ends with a space, which stops fac_kingdom_1 from
            ' matching a line for a longer name such as fac_kingdom_10.
            If InStr(strFaction, "fac_outlaws ") > 0 Or _
               InStr(strFaction, "fac_mountain_bandits ") > 0 Or _
               InStr(strFaction, "fac_forest_bandits ") > 0 Then
                If panFactionColors.lblCurrentColorOutlawsBox.Enabled Then
                    ' Format with "0" writes the integer from ConvertColorToInt with no group
                    ' separators or decimals.
                    strFaction = UpdateFields(strFaction, Tweaks.FactionColors.OutlawsColorField, Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorOutlawsBox.BackColor), "0"))
                End If
            Else

                ' As in the other chains, only the first identifier found decides which color a
                ' line receives.
                If InStr(strFaction, "fac_player_faction ") > 0 Then
                    If panFactionColors.lblCurrentColorPlayerPartyBox.Enabled Then
                        strFaction = UpdateFields(strFaction, Tweaks.FactionColors.PlayerPartyColorField, Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorPlayerPartyBox.BackColor), "0"))
                    End If
                Else

                    If InStr(strFaction, "fac_player_supporters_faction ") > 0 Then
                        If panFactionColors.lblCurrentColorPlayerKingdomBox.Enabled Then
                            strFaction = UpdateFields(strFaction, Tweaks.FactionColors.PlayerKingdomColorField, Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorPlayerKingdomBox.BackColor), "0"))
                        End If
                    Else

                        ' Kingdoms are matched by number, and each number maps to one label and
                        ' one Tweaks field. Renumbering kingdoms in the source file therefore
                        ' changes which color each one receives.
                        If InStr(strFaction, "fac_kingdom_1 ") > 0 Then
                            If panFactionColors.lblCurrentColorSwadiaBox.Enabled Then
                                strFaction = UpdateFields(strFaction, Tweaks.FactionColors.SwadiaColorField, Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorSwadiaBox.BackColor), "0"))
                            End If
                        Else

                            If InStr(strFaction, "fac_kingdom_2 ") > 0 Then
                                If panFactionColors.lblCurrentColorVaegirsBox.Enabled Then
                                    strFaction = UpdateFields(strFaction, Tweaks.FactionColors.VaegirsColorField, Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorVaegirsBox.BackColor), "0"))
                                End If
                            Else

                                If InStr(strFaction, "fac_kingdom_3 ") > 0 Then
                                    If panFactionColors.lblCurrentColorKhergitKhanateBox.Enabled Then
                                        strFaction = UpdateFields(strFaction, Tweaks.FactionColors.KhergitKhanateColorField, Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorKhergitKhanateBox.BackColor), "0"))
                                    End If
                                Else

                                    If InStr(strFaction, "fac_kingdom_4 ") > 0 Then
                                        If panFactionColors.lblCurrentColorNordsBox.Enabled Then
                                            strFaction = UpdateFields(strFaction, Tweaks.FactionColors.NordsColorField, Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorNordsBox.BackColor), "0"))
                                        End If
                                    Else

                                        If InStr(strFaction, "fac_kingdom_5 ") > 0 Then
                                            If panFactionColors.lblCurrentColorRhodoksBox.Enabled Then
                                                strFaction = UpdateFields(strFaction, Tweaks.FactionColors.RhodoksColorField, Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorRhodoksBox.BackColor), "0"))
                                            End If
                                        Else

                                            If InStr(strFaction, "fac_kingdom_6 ") > 0 Then
                                                If panFactionColors.lblCurrentColorSarranidSultanateBox.Enabled Then
                                                    strFaction = UpdateFields(strFaction, Tweaks.FactionColors.SarranidSultanateColorField, Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorSarranidSultanateBox.BackColor), "0"))
                                                End If
                                            Else

                                                ' Manhunters and deserters each have their own label
                                                ' and field, separate from the shared Outlaws color.
                                                If InStr(strFaction, "fac_manhunters ") > 0 Then
                                                    If panFactionColors.lblCurrentColorManhuntersBox.Enabled Then
                                                        strFaction = UpdateFields(strFaction, Tweaks.FactionColors.ManhuntersColorField, Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorManhuntersBox.BackColor), "0"))
                                                    End If
                                                Else

                                                    ' Deserters is the last test; any line matching none
                                                    ' of the faction identifiers is written as read.
                                                    If InStr(strFaction, "fac_deserters ") > 0 Then
                                                        If panFactionColors.lblCurrentColorDesertersBox.Enabled Then
                                                            strFaction = UpdateFields(strFaction, Tweaks.FactionColors.DesertersColorField, Format(panFactionColors.ConvertColorToInt(panFactionColors.lblCurrentColorDesertersBox.BackColor), "0"))
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If

            ' The final Nothing from ReadLine is not written, so the TEMP file has the same number
            ' of lines as the source.
            If strFaction IsNot Nothing Then swFactionsTemp.WriteLine(strFaction)
        Loop

        Finally
        ' Closing in the Finally flushes and releases factionsTEMP.txt even if a color conversion
        ' throws partway, leaving only the lines written before the failure.
        srFactions.Close()
        swFactionsTemp.Close()
        End Try

    End Sub


#End Region

End Class
End Namespace
