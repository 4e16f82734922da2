' Reads the module's simple_triggers.txt line by line. When a line contains one of the known
' trigger identifiers, the code copies the tweakable numbers from it into the shared Tweaks
' settings and enables the matching numeric or check box controls on the form's panels. A line is
' used only when the field count reported by DefineFields equals the expected count from EFCs, so
' a line with a different layout leaves its controls and values untouched. Each line goes through
' one If/ElseIf chain, so it feeds at most one group of settings. Some groups also report their
' outcome through UpdateLog.
Imports System.IO

Namespace TweakMB
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "SIMPLE_TRIGGERS"
    ''' <summary>
    ''' Only enables controls and stores values; it never disables anything. A control that was
    ''' disabled beforehand stays disabled when its line is absent or fails the field-count check.
    ''' It needs modulePath, maxFields and wfasModule to be set before it is called.
    ''' </summary>
    Public Sub GetSIMPLE_TRIGGERSValues()
        Dim sr As StreamReader
        Dim triggerLine As String
        ' FieldCount and ExpectedFieldCount are shared by every branch. Each matched branch sets
        ' both before comparing or logging them, so stale values from an earlier line are never
        ' compared.
        Dim FieldCount As Integer
        Dim ExpectedFieldCount As Integer

        ' The reader is opened before the Try block. If the file is missing or the path is bad,
        ' the exception is raised here, and there is no reader for the Finally block to close. The
        ' path joins modulePath and the file name with a backslash.
        sr = File.OpenText(modulePath & "\simple_triggers.txt")
        Try
        ' This first read only decides whether the loop starts. Each pass reads the next line
        ' before matching, so matching begins with the file's second line.
        triggerLine = sr.ReadLine

        While Not triggerLine Is Nothing
            ' At end of file this returns Nothing. InStr gives 0 for a Nothing string, so no
            ' branch matches and the While test then ends the loop. Otherwise InStr returns the
            ' 1-based position of an identifier anywhere in the line, so "> 0" means found, and
            ' CompareMethod.Binary makes the search case-sensitive. Because the tests form an
            ' ElseIf chain, a line containing two identifiers is handled only by the earlier
            ' branch.
            triggerLine = sr.ReadLine
            'food_consumption_interval
            If InStr(triggerLine, LineIDs.SimpleTriggers.Eating, CompareMethod.Binary) > 0 Or _
                InStr(triggerLine, LineIDs.SimpleTriggers.Eating, CompareMethod.Binary) > 0 Then
                'check if line contains the correct amount of fields
                FieldCount = Convert.ToInt32(DefineFields(triggerLine, maxFields))
                ' The result of DefineFields with maxFields, converted to an integer, is taken as
                ' the line's field count and must equal this expected count. For example, if EFCs
                ' expects 5 and the line yields 4, the whole block is skipped and the earlier
                ' tweak values stay. Convert.ToInt32 throws on non-numeric text, and that
                ' exception leaves the method once the Finally block has closed the reader.
                ExpectedFieldCount = EFCs.SimpleTriggers.Eating
                If FieldCount = ExpectedFieldCount Then
                    panFoodConsumption.numFoodInterval.Enabled = True
                    ' TroopsFed is enabled and read only when wfasModule is False. Otherwise its
                    ' control and value are left as they were, while the eating interval below is
                    ' still read.
                    If Not wfasModule Then
                        panFoodConsumption.numTroopsFed.Enabled = True
                        Tweaks.FoodConsumption.TroopsFed = DefineFields(triggerLine, Tweaks.FoodConsumption.TroopsFedField)
                    End If
                    ' Each DefineFields call with a tweak's ...Field setting picks one value out
                    ' of the same line. A later line with the same identifier overwrites these
                    ' values, so the last well-formed line wins.
                    Tweaks.FoodConsumption.EatingInterval = DefineFields(triggerLine, Tweaks.FoodConsumption.EatingIntervalField)
                End If
                'lord_escape_capture_rates
            ElseIf InStr(triggerLine, LineIDs.SimpleTriggers.LordEscapeRates, CompareMethod.Binary) > 0 Or _
                InStr(triggerLine, LineIDs.SimpleTriggers.LordEscapeRates, CompareMethod.Binary) > 0 Then
                'check if line contains the correct amount of fields
                FieldCount = Convert.ToInt32(DefineFields(triggerLine, maxFields))
                ExpectedFieldCount = EFCs.SimpleTriggers.LordEscapeRates
                If FieldCount = ExpectedFieldCount Then
                    ' All four escape-rate controls are enabled together, and all four values are
                    ' read from the one line. The group is therefore either fully loaded or left
                    ' entirely as it was.
                    panEnemyLordEscapeCaptureRates.numLordEscapePartyRate.Enabled = True
                    panEnemyLordEscapeCaptureRates.numCheckInterval.Enabled = True
                    panEnemyLordEscapeCaptureRates.numLordEscapeTownNoTowerRate.Enabled = True
                    panEnemyLordEscapeCaptureRates.numLordEscapeTownWithTowerRate.Enabled = True
                    Tweaks.EnemyLordEscapeCaptureRates.CheckInterval = DefineFields(triggerLine, Tweaks.EnemyLordEscapeCaptureRates.CheckIntervalField)
                    Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInParty = DefineFields(triggerLine, Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInPartyField)
                    Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownNoTower = DefineFields(triggerLine, Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownNoTowerField)
                    Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownWithTower = DefineFields(triggerLine, Tweaks.EnemyLordEscapeCaptureRates.EscapeChanceInTownWithTowerField)
                End If
                'bandit_spawn_chance_percentage
            ElseIf InStr(triggerLine, LineIDs.SimpleTriggers.BanditSpawnTime, CompareMethod.Binary) > 0 Or _
                InStr(triggerLine, LineIDs.SimpleTriggers.BanditSpawnTime, CompareMethod.Binary) > 0 Then
                'do nothing as this is already disabled
                'pay_troops_timer            
            ElseIf InStr(triggerLine, LineIDs.SimpleTriggers.PayTroops, CompareMethod.Binary) > 0 Or _
                InStr(triggerLine, LineIDs.SimpleTriggers.PayTroops, CompareMethod.Binary) > 0 Then
                'check if line contains the correct amount of fields
                FieldCount = Convert.ToInt32(DefineFields(triggerLine, maxFields))
                ExpectedFieldCount = EFCs.SimpleTriggers.PayTroops
                If FieldCount = ExpectedFieldCount Then
                    panPartySize.numPayTroopsTimer.Enabled = True
                    Tweaks.PartySize.PayTroopsTimer = DefineFields(triggerLine, Tweaks.PartySize.PayTroopsTimerField)
                End If
                ' Runs whether or not the count matched. UpdateLog receives the current timer
                ' value, both counts and the control's Enabled state. On a mismatch the log shows
                ' differing counts next to the value kept from before.
                UpdateLog("Tweaks.PartySize.PayTroopsTimer", Tweaks.PartySize.PayTroopsTimer, ExpectedFieldCount, FieldCount, panPartySize.numPayTroopsTimer.Enabled)
                'lord_ransom_timer
            ElseIf InStr(triggerLine, LineIDs.SimpleTriggers.LordRansomTimer, CompareMethod.Binary) > 0 Or _
                InStr(triggerLine, LineIDs.SimpleTriggers.LordRansomTimer, CompareMethod.Binary) > 0 Then
                'check if line contains the correct amount of fields
                FieldCount = Convert.ToInt32(DefineFields(triggerLine, maxFields))
                ExpectedFieldCount = EFCs.SimpleTriggers.LordRansomTimer
                If FieldCount = ExpectedFieldCount Then
                    panPrisoners.numPrisonerLordRansomTimer.Enabled = True
                    Tweaks.Prisoners.PrisonerLordRansomTimer = DefineFields(triggerLine, Tweaks.Prisoners.PrisonerLordRansomTimerField)
                End If
                ' Follows the same logging pattern as the pay-troops timer, outside the count
                ' check. A malformed ransom-timer line is still logged with its counts.
                UpdateLog("Tweaks.Prisoners.PrisonerLordRansomTimer", Tweaks.Prisoners.PrisonerLordRansomTimer, ExpectedFieldCount, FieldCount, panPrisoners.numPrisonerLordRansomTimer.Enabled)
                'village_base_income 
            ElseIf InStr(triggerLine, LineIDs.SimpleTriggers.FiefIncome, CompareMethod.Binary) > 0 Then
                'check if line contains the correct amount of fields
                FieldCount = Convert.ToInt32(DefineFields(triggerLine, maxFields))
                ' This test uses a single InStr call for the fief income identifier. It still
                ' relies on the field-count check before any income value is taken.
                ExpectedFieldCount = EFCs.SimpleTriggers.FiefIncome
                If FieldCount = ExpectedFieldCount Then
                    panFiefIncome.numBaseIncomeVillage.Enabled = True
                    panFiefIncome.numBaseIncomeTown.Enabled = True
                    panFiefIncome.numBaseIncomeCastle.Enabled = True
                    panFiefIncome.numDivider.Enabled = True
                    panFiefIncome.numProsperity.Enabled = True
                    ' The village, town and castle base incomes and the divider all come from
                    ' separate fields of this one line. They are read only after the count check
                    ' has passed.
                    Tweaks.FiefIncome.BaseIncomeVillage = DefineFields(triggerLine, Tweaks.FiefIncome.BaseIncomeVillageField)
                    Tweaks.FiefIncome.BaseIncomeTown = DefineFields(triggerLine, Tweaks.FiefIncome.BaseIncomeTownField)
                    Tweaks.FiefIncome.BaseIncomeCastle = DefineFields(triggerLine, Tweaks.FiefIncome.BaseIncomeCastleField)
                    Tweaks.FiefIncome.Divider = DefineFields(triggerLine, Tweaks.FiefIncome.DividerField)
                End If
                'read_book  
            ElseIf InStr(triggerLine, LineIDs.SimpleTriggers.BookRead, CompareMethod.Binary) > 0 Then
                'check if line contains the correct amount of fields
                FieldCount = Convert.ToInt32(DefineFields(triggerLine, maxFields))
                ExpectedFieldCount = EFCs.SimpleTriggers.BookRead
                If FieldCount = ExpectedFieldCount Then
                    panMisc.numHoursToReadBook.Enabled = True
                    ' The line yields one value, the number of hours to read a book. It is read
                    ' only when the count matches.
                    Tweaks.Misc.HoursToReadBook = DefineFields(triggerLine, Tweaks.Misc.HoursToReadBookField)
                End If
                'mill_initial_prosperity   
            ElseIf InStr(triggerLine, LineIDs.SimpleTriggers.MillProsperity, CompareMethod.Binary) > 0 Or _
                 InStr(triggerLine, LineIDs.SimpleTriggers.MillProsperity, CompareMethod.Binary) > 0 Then
                'check if line contains the correct amount of fields
                FieldCount = Convert.ToInt32(DefineFields(triggerLine, maxFields))
                ExpectedFieldCount = EFCs.SimpleTriggers.MillProsperity
                If FieldCount = ExpectedFieldCount Then
                    panImprovementEffects.numMillInitialProsperityIncrease.Enabled = True
                    ' The mill prosperity increase is the only value taken from its line. It sits
                    ' in the same improvement-effects group as the school settings below.
                    Tweaks.ImprovementEffects.MillInitialProsperityIncrease = DefineFields(triggerLine, Tweaks.ImprovementEffects.MillInitialProsperityIncreaseField)
                End If
                'school_relation_gain_interval? 
            ElseIf InStr(triggerLine, LineIDs.SimpleTriggers.SchoolRelation, CompareMethod.Binary) > 0 Or _
                InStr(triggerLine, LineIDs.SimpleTriggers.SchoolRelation, CompareMethod.Binary) > 0 Then
                'check if line contains the correct amount of fields
                FieldCount = Convert.ToInt32(DefineFields(triggerLine, maxFields))
                ExpectedFieldCount = EFCs.SimpleTriggers.SchoolRelation
                If FieldCount = ExpectedFieldCount Then
                    panImprovementEffects.numSchoolRelationGainInterval.Enabled = True
                    panImprovementEffects.numSchoolRelationGained.Enabled = True
                    ' The gain interval and the relation gained come from two fields of the same
                    ' line and are always loaded together.
                    Tweaks.ImprovementEffects.SchoolRelationGainInterval = DefineFields(triggerLine, Tweaks.ImprovementEffects.SchoolRelationGainIntervalField)
                    Tweaks.ImprovementEffects.SchoolRelationGained = DefineFields(triggerLine, Tweaks.ImprovementEffects.SchoolRelationGainedField)
                End If
                ' The log carries the interval, the two counts and the interval control's Enabled
                ' state. The relation-gained value read above is not passed to UpdateLog.
                UpdateLog("Tweaks.ImprovementEffects.SchoolRelationGainInterval", Tweaks.ImprovementEffects.SchoolRelationGainInterval, ExpectedFieldCount, FieldCount, panImprovementEffects.numSchoolRelationGainInterval.Enabled)
                'tpe_farmer_progress	3	4	farmer_progress_chance farmer_progress_amount
            ElseIf InStr(triggerLine, LineIDs.SimpleTriggers.FarmerProsperity, CompareMethod.Binary) > 0 Or _
                InStr(triggerLine, LineIDs.SimpleTriggers.FarmerProsperity, CompareMethod.Binary) > 0 Then
                'check if line contains the correct amount of fields
                FieldCount = Convert.ToInt32(DefineFields(triggerLine, maxFields))
                ExpectedFieldCount = EFCs.SimpleTriggers.FarmerProsperity
                If FieldCount = ExpectedFieldCount Then
                    panProsperityVillage.numFarmerGainChance.Enabled = True
                    panProsperityVillage.numFarmerGain.Enabled = True
                    ' The chance and the amount are read from their own fields of one line, so
                    ' both controls become usable at the same time.
                    Tweaks.ProsperityVillage.FarmerGainChance = DefineFields(triggerLine, Tweaks.ProsperityVillage.FarmerGainChanceField)
                    Tweaks.ProsperityVillage.FarmerGain = DefineFields(triggerLine, Tweaks.ProsperityVillage.FarmerGainField)
                End If
                'tpe_open_town_tournament	8	9	tournament_chance tournament_prize tournament_threshold 
            ElseIf InStr(triggerLine, LineIDs.SimpleTriggers.TournamentFrequency, CompareMethod.Binary) > 0 Or _
                InStr(triggerLine, LineIDs.SimpleTriggers.TournamentFrequency, CompareMethod.Binary) > 0 Then
                'check if line contains the correct amount of fields
                FieldCount = Convert.ToInt32(DefineFields(triggerLine, maxFields))
                ExpectedFieldCount = EFCs.SimpleTriggers.TournamentFrequency
                If FieldCount = ExpectedFieldCount Then
                    panTournamentFrequency.numChanceOfGettingTournament.Enabled = True
                    panTournamentFrequency.numMaxDays.Enabled = True
                    panTournamentFrequency.numMinDays.Enabled = True
                    panTournamentFrequency.numThresholdForAddingTournament.Enabled = True
                    ' All four tournament values come from a single line. Their controls are
                    ' enabled only in the same step that loads them, so a control never turns on
                    ' without a value behind it.
                    Tweaks.TournamentFrequency.ChanceOfGettingTournament = DefineFields(triggerLine, Tweaks.TournamentFrequency.ChanceOfGettingTournamentField)
                    Tweaks.TournamentFrequency.MaxDays = DefineFields(triggerLine, Tweaks.TournamentFrequency.MaxDaysField)
                    Tweaks.TournamentFrequency.MinDays = DefineFields(triggerLine, Tweaks.TournamentFrequency.MinDaysField)
                    Tweaks.TournamentFrequency.ThresholdForAddingTournament = DefineFields(triggerLine, Tweaks.TournamentFrequency.ThresholdForAddingTournamentField)
                End If
                'companion_management        
            ElseIf InStr(triggerLine, LineIDs.SimpleTriggers.CompanionManagement, CompareMethod.Binary) > 0 Then
                'check if line contains the correct amount of fields
                FieldCount = Convert.ToInt32(DefineFields(triggerLine, maxFields))
                ExpectedFieldCount = EFCs.SimpleTriggers.CompanionManagement
                If FieldCount = ExpectedFieldCount Then
                    panCompanionManagement.chkDisableMoralityComplaints.Enabled = True
                    panCompanionManagement.chkDisablePersonalityComplaints.Enabled = True
                    panCompanionManagement.chkPreventCompanionsFromLeaving.Enabled = True
                    ' CBool turns each field into a flag. Numeric text such as "0" gives False and
                    ' any other number gives True, and "True" or "False" text is also accepted.
                    ' Any other text throws an InvalidCastException, which ends the method after
                    ' the reader is closed.
                    Tweaks.CompanionManagement.DisableMoralityComplaints = CBool(DefineFields(triggerLine, Tweaks.CompanionManagement.DisableMoralityComplaintsField))
                    Tweaks.CompanionManagement.DisablePersonalityComplaints = CBool(DefineFields(triggerLine, Tweaks.CompanionManagement.DisablePersonalityComplaintsField))
                    Tweaks.CompanionManagement.PreventCompanionsFromLeaving = CBool(DefineFields(triggerLine, Tweaks.CompanionManagement.PreventCompanionsFromLeavingField))
                End If
            End If
        End While
        Finally
        ' Close is reached whether or not the loop ends with an exception.
        sr.Close()
        End Try
    End Sub
#End Region

    Public Sub GetFACTIONSValues()

    End Sub
End Class
End Namespace
