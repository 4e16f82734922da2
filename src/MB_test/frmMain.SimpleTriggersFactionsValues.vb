' Reads two text files from the folder in modulePath and copies tweakable values into the shared
' Tweaks object, enabling the matching controls on the form's panels. Each method scans its file
' line by line and picks a branch by searching the line for a known identifier string. It then
' confirms the line by comparing the integer in field maxFields with the expected id from EFCs
' before it copies any field. Values are taken with DefineFields, using the field index kept
' alongside each Tweaks value. The simple-trigger reader only ever enables controls, while the
' faction reader also disables them on a mismatch.
Namespace MB_test
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scans simple_triggers.txt and, for each recognised trigger line whose id field matches,
    ''' enables the related controls and stores the line's fields in Tweaks. No control is set back
    ''' to disabled here, so a control that was disabled beforehand stays disabled when its line is
    ''' missing or its id does not match. Every line is visited, so when two matching lines for the
    ''' same trigger appear, the later one's values replace the earlier ones. Only four branches
    ''' report to UpdateLog: bandit spawn, troop pay, ransom timer and school relation.
    ''' </summary>
    Public Sub GetSIMPLE_TRIGGERSValues()

        'open file simple_triggers.txt
        Dim sr As System.IO.StreamReader = System.IO.File.OpenText(modulePath & "\simple_triggers.txt")
        ' File.OpenText sits outside the Try, so if the file cannot be opened the exception leaves
        ' at once and Finally never runs with an unopened reader.
        Try
        ' lineId and EFCid are shared by every branch and overwritten on each match; the UpdateLog
        ' calls depend on them still holding the values set by the branch that just ran.
        Dim fileLine As String
        Dim lineId As Integer
        Dim EFCid As Integer

        'loop through each line of the file
        fileLine = sr.ReadLine

        ' The body reads the next line before testing it, so the tests see the file from its
        ' second line onward. When ReadLine returns Nothing at end of file, InStr on Nothing gives
        ' 0, no branch matches, and the While test then stops the loop.
        Do While fileLine IsNot Nothing

            fileLine = sr.ReadLine

            ' InStr returns the 1-based position of the identifier, or 0 when it is absent, so any
            ' line that contains the identifier anywhere enters the branch. Because this is an
            ' ElseIf chain, only the first identifier found is handled for a given line.
            If (InStr(fileLine, LineIDs.SimpleTriggers.Eating) > 0) Or (InStr(fileLine, LineIDs.SimpleTriggers.Eating) > 0) Then

                ' The field at position maxFields must equal the expected id before any value is
                ' taken. If it differs, the controls keep whatever Enabled state they already had
                ' and the Tweaks values are left unchanged. If Convert.ToInt32 cannot convert the
                ' field, it throws, and sr is closed as the method leaves.
                lineId = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCid = EFCs.SimpleTriggers.Eating
                If (lineId = EFCid) Then

                    panFoodConsumption.numFoodInterval.Enabled = True
                    ' With wfasModule set, the troops-fed control keeps its current state and
                    ' TroopsFed is not read, while the eating interval is still taken from the
                    ' same line.
                    If Not wfasModule Then
                        panFoodConsumption.numTroopsFed.Enabled = True
                        Tweaks.FoodConsumption.TroopsFed = DefineFields(fileLine, Tweaks.FoodConsumption.TroopsFedField)
                    End If
                    Tweaks.FoodConsumption.EatingInterval = DefineFields(fileLine, Tweaks.FoodConsumption.EatingIntervalField)

                End If

            ElseIf (InStr(fileLine, LineIDs.SimpleTriggers.LordEscapeRates) > 0) Or (InStr(fileLine, LineIDs.SimpleTriggers.LordEscapeRates) > 0) Then

                lineId = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCid = EFCs.SimpleTriggers.LordEscapeRates
                ' All four escape-rate values come from this one line, each at its own field
                ' index, so a matching line fills the whole group in a single pass.
                If (lineId = EFCid) Then

                    panEnemyLordEscapeCaptureRates.numLordEscapePartyRate.Enabled = True
                    panEnemyLordEscapeCaptureRates.numCheckInterval.Enabled = True
                    panEnemyLordEscapeCaptureRates.numLordEscapeTownNoTowerRate.Enabled = True
                    panEnemyLordEscapeCaptureRates.numLordEscapeTownWithTowerRate.Enabled = True

                    Tweaks.EnemyLordEscapeCaptureRates.CheckInterval = DefineFields(fileLine, Tweaks.EnemyLordEscapeCaptureRates.CheckIntervalField)
                    Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInParty = DefineFields(fileLine, Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInPartyField)
                    Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownNoTower = DefineFields(fileLine, Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownNoTowerField)
                    Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownWithTower = DefineFields(fileLine, Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownWithTowerField)

                End If

            ElseIf (InStr(fileLine, LineIDs.SimpleTriggers.BanditSpawnTime) > 0) Or (InStr(fileLine, LineIDs.SimpleTriggers.BanditSpawnTime) > 0) Then

                ' The same id check guards the spawn-time field; a line that mentions the
                ' identifier but carries another id leaves SpawnTime untouched.
                lineId = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCid = EFCs.SimpleTriggers.BanditSpawnTime
                If (lineId = EFCid) Then

                    panPartySizeBandits.numSpawnTime.Enabled = True
                    Tweaks.BanditPartySizes.SpawnTime = DefineFields(fileLine, Tweaks.BanditPartySizes.SpawnTimeField)

                End If
                ' This call runs whether or not the id matched, passing the current SpawnTime and
                ' the control's Enabled state. After a mismatch, those are whatever earlier code
                ' or an earlier matching line left, and EFCid and lineId differ.
                UpdateLog("Tweaks.BanditPartySizes.SpawnTime", Tweaks.BanditPartySizes.SpawnTime, EFCid, lineId, panPartySizeBandits.numSpawnTime.Enabled)

            ElseIf (InStr(fileLine, LineIDs.SimpleTriggers.PayTroops) > 0) Or (InStr(fileLine, LineIDs.SimpleTriggers.PayTroops) > 0) Then

                lineId = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCid = EFCs.SimpleTriggers.PayTroops
                If (lineId = EFCid) Then

                    panPartySize.numPayTroopsTimer.Enabled = True
                    Tweaks.PartySize.PayTroopsTimer = DefineFields(fileLine, Tweaks.PartySize.PayTroopsTimerField)

                End If
                ' This call also runs after the id check either way. On a mismatch it shows EFCid
                ' and lineId differing, and the timer value is whatever it held before.
                UpdateLog("Tweaks.PartySize.PayTroopsTimer", Tweaks.PartySize.PayTroopsTimer, EFCid, lineId, panPartySize.numPayTroopsTimer.Enabled)

            ElseIf (InStr(fileLine, LineIDs.SimpleTriggers.LordRansomTimer) > 0) Or (InStr(fileLine, LineIDs.SimpleTriggers.LordRansomTimer) > 0) Then

                lineId = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCid = EFCs.SimpleTriggers.LordRansomTimer
                If (lineId = EFCid) Then

                    panPrisoners.numPrisonerLordRansomTimer.Enabled = True
                    Tweaks.Prisoners.PrisonerLordRansomTimer = DefineFields(fileLine, Tweaks.Prisoners.PrisonerLordRansomTimerField)

                End If
                ' The ransom timer is logged the same way, so a line whose id disagrees is still
                ' recorded, along with the control's unchanged Enabled state.
                UpdateLog("Tweaks.Prisoners.PrisonerLordRansomTimer", Tweaks.Prisoners.PrisonerLordRansomTimer, EFCid, lineId, panPrisoners.numPrisonerLordRansomTimer.Enabled)

            ElseIf (InStr(fileLine, LineIDs.SimpleTriggers.FiefIncome) > 0) Then

                lineId = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCid = EFCs.SimpleTriggers.FiefIncome
                If (lineId = EFCid) Then

                    panFiefIncome.numBaseIncomeVillage.Enabled = True
                    panFiefIncome.numBaseIncomeTown.Enabled = True
                    panFiefIncome.numBaseIncomeCastle.Enabled = True
                    panFiefIncome.numDivider.Enabled = True
                    panFiefIncome.numProsperity.Enabled = True

                    ' The three base incomes and the divider are each read from their own field of
                    ' the same fief-income line.
                    Tweaks.FiefIncome.BaseIncomeVillage = DefineFields(fileLine, Tweaks.FiefIncome.BaseIncomeVillageField)
                    Tweaks.FiefIncome.BaseIncomeTown = DefineFields(fileLine, Tweaks.FiefIncome.BaseIncomeTownField)
                    Tweaks.FiefIncome.BaseIncomeCastle = DefineFields(fileLine, Tweaks.FiefIncome.BaseIncomeCastleField)
                    Tweaks.FiefIncome.Divider = DefineFields(fileLine, Tweaks.FiefIncome.DividerField)

                End If

            ElseIf (InStr(fileLine, LineIDs.SimpleTriggers.BookRead) > 0) Then

                lineId = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCid = EFCs.SimpleTriggers.BookRead
                ' Example: if EFCs.SimpleTriggers.BookRead were 7 and the field at maxFields read
                ' 7, the hours control is enabled and HoursToReadBook is stored; if the field read
                ' 8, both stay as they were.
                If (lineId = EFCid) Then

                    panMisc.numHoursToReadBook.Enabled = True
                    Tweaks.Misc.HoursToReadBook = DefineFields(fileLine, Tweaks.Misc.HoursToReadBookField)

                End If

            ElseIf (InStr(fileLine, LineIDs.SimpleTriggers.MillProsperity) > 0) Or (InStr(fileLine, LineIDs.SimpleTriggers.MillProsperity) > 0) Then

                lineId = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCid = EFCs.SimpleTriggers.MillProsperity
                If (lineId = EFCid) Then

                    ' Enabling the control and storing the value happen together, so the control
                    ' is switched on only when the mill value has actually been read.
                    panImprovementEffects.numMillInitialProsperityIncrease.Enabled = True
                    Tweaks.ImprovementEffects.MillInitialProsperityIncrease = DefineFields(fileLine, Tweaks.ImprovementEffects.MillInitialProsperityIncreaseField)

                End If

            ElseIf (InStr(fileLine, LineIDs.SimpleTriggers.SchoolRelation) > 0) Or (InStr(fileLine, LineIDs.SimpleTriggers.SchoolRelation) > 0) Then

                lineId = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCid = EFCs.SimpleTriggers.SchoolRelation
                If (lineId = EFCid) Then

                    panImprovementEffects.numSchoolRelationGainInterval.Enabled = True
                    panImprovementEffects.numSchoolRelationGained.Enabled = True

                    Tweaks.ImprovementEffects.SchoolRelationGainInterval = DefineFields(fileLine, Tweaks.ImprovementEffects.SchoolRelationGainIntervalField)
                    Tweaks.ImprovementEffects.SchoolRelationGained = DefineFields(fileLine, Tweaks.ImprovementEffects.SchoolRelationGainedField)

                End If

                ' Only the gain interval is passed to UpdateLog; SchoolRelationGained comes from
                ' the same line but is not logged.
                UpdateLog("Tweaks.ImprovementEffects.SchoolRelationGainInterval", Tweaks.ImprovementEffects.SchoolRelationGainInterval, EFCid, lineId, panImprovementEffects.numSchoolRelationGainInterval.Enabled)

            ElseIf (InStr(fileLine, LineIDs.SimpleTriggers.FarmerProsperity) > 0) Or (InStr(fileLine, LineIDs.SimpleTriggers.FarmerProsperity) > 0) Then

                lineId = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCid = EFCs.SimpleTriggers.FarmerProsperity
                If (lineId = EFCid) Then

                    ' Chance and gain are enabled and filled together from the farmer line, so the
                    ' pair is either both taken from one line or both left as before.
                    panProsperityVillage.numFarmerGainChance.Enabled = True
                    panProsperityVillage.numFarmerGain.Enabled = True
                    Tweaks.ProsperityVillage.FarmerGainChance = DefineFields(fileLine, Tweaks.ProsperityVillage.FarmerGainChanceField)
                    Tweaks.ProsperityVillage.FarmerGain = DefineFields(fileLine, Tweaks.ProsperityVillage.FarmerGainField)

                End If

            ElseIf (InStr(fileLine, LineIDs.SimpleTriggers.TournamentFrequency) > 0) Or (InStr(fileLine, LineIDs.SimpleTriggers.TournamentFrequency) > 0) Then

                lineId = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCid = EFCs.SimpleTriggers.TournamentFrequency
                If (lineId = EFCid) Then

                    panTournamentFrequency.numChanceOfGettingTournament.Enabled = True
                    panTournamentFrequency.numMaxDays.Enabled = True
                    panTournamentFrequency.numMinDays.Enabled = True
                    panTournamentFrequency.numThresholdForAddingTournament.Enabled = True

                    ' Each of the four tournament values is read from its own field index on the
                    ' one matching line.
                    Tweaks.TournamentFrequency.ChanceOfGettingTournament = DefineFields(fileLine, Tweaks.TournamentFrequency.ChanceOfGettingTournamentField)
                    Tweaks.TournamentFrequency.MaxDays = DefineFields(fileLine, Tweaks.TournamentFrequency.MaxDaysField)
                    Tweaks.TournamentFrequency.MinDays = DefineFields(fileLine, Tweaks.TournamentFrequency.MinDaysField)
                    Tweaks.TournamentFrequency.ThresholdForAddingTournament = DefineFields(fileLine, Tweaks.TournamentFrequency.ThresholdForAddingTournamentField)

                End If

            ElseIf (InStr(fileLine, LineIDs.SimpleTriggers.CompanionManagement) > 0) Then

                lineId = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCid = EFCs.SimpleTriggers.CompanionManagement
                If (lineId = EFCid) Then

                    panCompanionManagement.chkDisableMoralityComplaints.Enabled = True
                    panCompanionManagement.chkDisablePersonalityComplaints.Enabled = True
                    panCompanionManagement.chkPreventCompanionsFromLeaving.Enabled = True

                    ' The three check boxes are enabled together, and each setting comes from its
                    ' own field of the companion line.
                    Tweaks.CompanionManagement.DisableMoralityComplaints = DefineFields(fileLine, Tweaks.CompanionManagement.DisableMoralityComplaintsField)
                    Tweaks.CompanionManagement.DisablePersonalityComplaints = DefineFields(fileLine, Tweaks.CompanionManagement.DisablePersonalityComplaintsField)
                    Tweaks.CompanionManagement.PreventCompanionsFromLeaving = DefineFields(fileLine, Tweaks.CompanionManagement.PreventCompanionsFromLeavingField)

                End If

            End If

        Loop

        Finally
        ' This runs whether the whole file is read or an exception is thrown.
        sr.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Scans factions.txt for a fixed set of faction ids. For each one found, it either enables
    ''' that faction's colour labels and stores the colour from the line, or it disables those
    ''' labels when the id field does not match. Unlike the simple-trigger reader, it turns controls
    ''' off, so when a faction line appears twice the last occurrence decides whether the labels are
    ''' enabled. Tweaks keeps the colour from the last line that matched. Nothing is sent to
    ''' UpdateLog here.
    ''' </summary>
    Public Sub GetFACTIONSValues()

        'open file factions.txt
        Dim sr As System.IO.StreamReader = System.IO.File.OpenText(modulePath & "\factions.txt")
        ' As in the simple-trigger reader, the file is opened before the Try, so Finally only ever
        ' closes a reader that was opened.
        Try
        Dim fileLine As String
        Dim lineId As Integer
        Dim EFCid As Integer

        'loop through each line of the file
        fileLine = sr.ReadLine

        ' This is the same read-ahead loop as above: the first line is consumed before the loop,
        ' and each pass tests the line read at its start. The loop ends after the Nothing returned
        ' at end of file falls through every branch.
        Do While fileLine IsNot Nothing

            fileLine = sr.ReadLine

            ' Each search string ends with a space. For example, "fac_kingdom_1 " then cannot
            ' match inside a line for "fac_kingdom_10 ", where the character after the 1 is a 0
            ' rather than a space.
            If (InStr(fileLine, "fac_outlaws ") > 0) Then
                lineId = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCid = EFCs.Factions.fac_outlaws
                ' Example: if the field at maxFields read 5 and EFCs.Factions.fac_outlaws were 5,
                ' the three outlaw labels are enabled and the colour is stored. If the field read
                ' 6, the labels are disabled and OutlawsColor keeps its previous value.
                If (lineId = EFCid) Then
                    panFactionColors.lblCurrentColorOutlawsBox.Enabled = True
                    panFactionColors.lblDefaultColorOutlawsBox.Enabled = True
                    panFactionColors.lblDefaultColorOutlawsBox2.Enabled = True
                    Tweaks.FactionColors.OutlawsColor = DefineFields(fileLine, Tweaks.FactionColors.OutlawsColorField)
                Else
                    panFactionColors.lblCurrentColorOutlawsBox.Enabled = False
                    panFactionColors.lblDefaultColorOutlawsBox.Enabled = False
                    panFactionColors.lblDefaultColorOutlawsBox2.Enabled = False
                End If

            ElseIf (InStr(fileLine, "fac_player_faction ") > 0) Then
                ' Neither "fac_player_faction " nor "fac_player_supporters_faction " contains the
                ' other, so a line naming one of them enters only its own branch, whatever their
                ' order in the chain.
                lineId = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCid = EFCs.Factions.fac_player_faction
                If (lineId = EFCid) Then
                    panFactionColors.lblCurrentColorPlayerPartyBox.Enabled = True
                    panFactionColors.lblDefaultColorPlayerPartyBox.Enabled = True
                    panFactionColors.lblDefaultColorPlayerPartyBox2.Enabled = True
                    Tweaks.FactionColors.PlayerPartyColor = DefineFields(fileLine, Tweaks.FactionColors.PlayerPartyColorField)
                Else
                    panFactionColors.lblCurrentColorPlayerPartyBox.Enabled = False
                    panFactionColors.lblDefaultColorPlayerPartyBox.Enabled = False
                    panFactionColors.lblDefaultColorPlayerPartyBox2.Enabled = False
                End If

            ElseIf (InStr(fileLine, "fac_player_supporters_faction ") > 0) Then
                lineId = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCid = EFCs.Factions.fac_player_supporters_faction
                If (lineId = EFCid) Then
                    panFactionColors.lblCurrentColorPlayerKingdomBox.Enabled = True
                    panFactionColors.lblDefaultColorPlayerKingdomBox.Enabled = True
                    panFactionColors.lblDefaultColorPlayerKingdomBox2.Enabled = True
                    Tweaks.FactionColors.PlayerKingdomColor = DefineFields(fileLine, Tweaks.FactionColors.PlayerKingdomColorField)
                Else
                    panFactionColors.lblCurrentColorPlayerKingdomBox.Enabled = False
                    panFactionColors.lblDefaultColorPlayerKingdomBox.Enabled = False
                    panFactionColors.lblDefaultColorPlayerKingdomBox2.Enabled = False
                End If

            ElseIf (InStr(fileLine, "fac_kingdom_1 ") > 0) Then
                ' The fac_kingdom_1 to fac_kingdom_6 branches each drive one group of kingdom
                ' labels and one FactionColors value. Thanks to the trailing space, no branch
                ' catches a longer kingdom id that begins the same way.
                lineId = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCid = EFCs.Factions.fac_kingdom_1
                If (lineId = EFCid) Then
                    panFactionColors.lblCurrentColorSwadiaBox.Enabled = True
                    panFactionColors.lblDefaultColorSwadiaBox.Enabled = True
                    panFactionColors.lblDefaultColorSwadiaBox2.Enabled = True
                    Tweaks.FactionColors.SwadiaColor = DefineFields(fileLine, Tweaks.FactionColors.SwadiaColorField)
                Else
                    panFactionColors.lblCurrentColorSwadiaBox.Enabled = False
                    panFactionColors.lblDefaultColorSwadiaBox.Enabled = False
                    panFactionColors.lblDefaultColorSwadiaBox2.Enabled = False
                End If

            ElseIf (InStr(fileLine, "fac_kingdom_2 ") > 0) Then
                lineId = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCid = EFCs.Factions.fac_kingdom_2
                If (lineId = EFCid) Then
                    panFactionColors.lblCurrentColorVaegirsBox.Enabled = True
                    panFactionColors.lblDefaultColorVaegirsBox.Enabled = True
                    panFactionColors.lblDefaultColorVaegirsBox2.Enabled = True
                    Tweaks.FactionColors.VaegirsColor = DefineFields(fileLine, Tweaks.FactionColors.VaegirsColorField)
                Else
                    panFactionColors.lblCurrentColorVaegirsBox.Enabled = False
                    panFactionColors.lblDefaultColorVaegirsBox.Enabled = False
                    panFactionColors.lblDefaultColorVaegirsBox2.Enabled = False
                End If

            ElseIf (InStr(fileLine, "fac_kingdom_3 ") > 0) Then
                lineId = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCid = EFCs.Factions.fac_kingdom_3
                If (lineId = EFCid) Then
                    panFactionColors.lblCurrentColorKhergitKhanateBox.Enabled = True
                    panFactionColors.lblDefaultColorKhergitKhanateBox.Enabled = True
                    panFactionColors.lblDefaultColorKhergitKhanateBox2.Enabled = True
                    Tweaks.FactionColors.KhergitKhanateColor = DefineFields(fileLine, Tweaks.FactionColors.KhergitKhanateColorField)
                Else
                    panFactionColors.lblCurrentColorKhergitKhanateBox.Enabled = False
                    panFactionColors.lblDefaultColorKhergitKhanateBox.Enabled = False
                    panFactionColors.lblDefaultColorKhergitKhanateBox2.Enabled = False
                End If

            ElseIf (InStr(fileLine, "fac_kingdom_4 ") > 0) Then
                lineId = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCid = EFCs.Factions.fac_kingdom_4
                If (lineId = EFCid) Then
                    panFactionColors.lblCurrentColorNordsBox.Enabled = True
                    panFactionColors.lblDefaultColorNordsBox.Enabled = True
                    panFactionColors.lblDefaultColorNordsBox2.Enabled = True
                    Tweaks.FactionColors.NordsColor = DefineFields(fileLine, Tweaks.FactionColors.NordsColorField)
                Else
                    panFactionColors.lblCurrentColorNordsBox.Enabled = False
                    panFactionColors.lblDefaultColorNordsBox.Enabled = False
                    panFactionColors.lblDefaultColorNordsBox2.Enabled = False
                End If

            ElseIf (InStr(fileLine, "fac_kingdom_5 ") > 0) Then
                lineId = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCid = EFCs.Factions.fac_kingdom_5
                If (lineId = EFCid) Then
                    panFactionColors.lblCurrentColorRhodoksBox.Enabled = True
                    panFactionColors.lblDefaultColorRhodoksBox.Enabled = True
                    panFactionColors.lblDefaultColorRhodoksBox2.Enabled = True
                    Tweaks.FactionColors.RhodoksColor = DefineFields(fileLine, Tweaks.FactionColors.RhodoksColorField)
                Else
                    panFactionColors.lblCurrentColorRhodoksBox.Enabled = False
                    panFactionColors.lblDefaultColorRhodoksBox.Enabled = False
                    panFactionColors.lblDefaultColorRhodoksBox2.Enabled = False
                End If

            ElseIf (InStr(fileLine, "fac_kingdom_6 ") > 0) Then
                ' This kingdom has only a current and a default label, so it switches one control
                ' fewer on or off than the other factions do.
                lineId = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCid = EFCs.Factions.fac_kingdom_6
                If (lineId = EFCid) Then
                    panFactionColors.lblCurrentColorSarranidSultanateBox.Enabled = True
                    panFactionColors.lblDefaultColorSarranidSultanateBox.Enabled = True
                    Tweaks.FactionColors.SarranidSultanateColor = DefineFields(fileLine, Tweaks.FactionColors.SarranidSultanateColorField)
                Else
                    panFactionColors.lblCurrentColorSarranidSultanateBox.Enabled = False
                    panFactionColors.lblDefaultColorSarranidSultanateBox.Enabled = False
                End If

            ElseIf (InStr(fileLine, "fac_manhunters ") > 0) Then
                ' The manhunter and deserter branches follow the same enable-or-disable pattern. A
                ' faction id missing from this chain is skipped, and its labels keep their state.
                lineId = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCid = EFCs.Factions.fac_manhunters
                If (lineId = EFCid) Then
                    panFactionColors.lblCurrentColorManhuntersBox.Enabled = True
                    panFactionColors.lblDefaultColorManhuntersBox.Enabled = True
                    panFactionColors.lblDefaultColorManhuntersBox2.Enabled = True
                    Tweaks.FactionColors.ManhuntersColor = DefineFields(fileLine, Tweaks.FactionColors.ManhuntersColorField)
                Else
                    panFactionColors.lblCurrentColorManhuntersBox.Enabled = False
                    panFactionColors.lblDefaultColorManhuntersBox.Enabled = False
                    panFactionColors.lblDefaultColorManhuntersBox2.Enabled = False
                End If

            ElseIf (InStr(fileLine, "fac_deserters ") > 0) Then
                ' This is the last branch in the chain, so a line that contains none of the search
                ' strings is passed over without touching any control or Tweaks value.
                lineId = Convert.ToInt32(DefineFields(fileLine, maxFields))
                EFCid = EFCs.Factions.fac_deserters
                If (lineId = EFCid) Then
                    panFactionColors.lblCurrentColorDesertersBox.Enabled = True
                    panFactionColors.lblDefaultColorDesertersBox.Enabled = True
                    panFactionColors.lblDefaultColorDesertersBox2.Enabled = True
                    Tweaks.FactionColors.DesertersColor = DefineFields(fileLine, Tweaks.FactionColors.DesertersColorField)
                Else
                    panFactionColors.lblCurrentColorDesertersBox.Enabled = False
                    panFactionColors.lblDefaultColorDesertersBox.Enabled = False
                    panFactionColors.lblDefaultColorDesertersBox2.Enabled = False
                End If

            End If

        Loop

        Finally
        ' This runs whether the whole file is read or an exception is thrown.
        sr.Close()
        End Try

    End Sub

End Class
End Namespace
